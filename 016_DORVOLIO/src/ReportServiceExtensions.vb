Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports System.Xml.Linq
Imports <xmlns:q1="http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v1.2">
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection

Public Module ReportServiceExtensions
    ''' <summary>
    ''' The Italian e-invoice (FatturaPA FPR12) of an order as the new version builds it: the
    ''' document ClassExpToFile.意大利电子发票导出XML writes, read with parameters and written as
    ''' XML under the export folder's XML subfolder. Returns the file, or "" when the order is
    ''' missing. pcNameAndUid names who asks; it is not part of the document.
    ''' </summary>
    <Extension>
    Public Function 导出ItaliaFatturaElettronica(rs As ReportService, OrderID As Integer, 公司信息 As Italia.ClientInfo, pcNameAndUid As String, 条码在名称前 As Boolean) As String
        Dim id As New SqlParameter("@id", OrderID)
        Dim ds = MsSQL.GetDataSet("SELECT FacturaID, CONVERT(VARCHAR(10), OrderDate, 121) AS Fecha, PayMode, cast(Subtotal as decimal(18,2)) AS Total, CustomerID FROM Orders WHERE OrderID = @id", "", {id})
        If ds Is Nothing OrElse ds.Tables(0).Rows.Count = 0 Then Return ""
        Dim o = ds.Tables(0).Rows(0)
        Dim gs = ClassExpToFile.ServiceProvider.GetRequiredService(Of GlobalValue)()
        Dim c = 公司信息
        Dim country = If(c.Country.Length = 0, "IT", c.Country.ToUpper)
        Dim b As DataRow = Nothing
        Dim bt = MsSQL.GetDataSet("SELECT top 1 CompanyName,TaxNumber,TaxNumber2,TaxNumberAtt,emailAtt,Address,PostalCode,City, case when field1 is null then Region else field1 end as Region, Country FROM Customers WHERE CustomerID = @cid", "", {New SqlParameter("@cid", o("CustomerID"))})
        If bt IsNot Nothing AndAlso bt.Tables(0).Rows.Count > 0 Then b = bt.Tables(0).Rows(0)
        Dim bv = Function(col As String, def As String) If(b Is Nothing, def, b(col).ToString())
        Dim buyerCountry = bv("Country", "IT").ToUpper
        If buyerCountry.Length = 0 Then buyerCountry = "IT"
        Dim sdi = bv("TaxNumberAtt", "AAAAAAA").ToUpper.Replace(" ", "")
        Dim pay = o("PayMode").ToString()
        Dim mode = If(pay.Contains("Dinero."), "MP01", If(pay.Contains("Prepago."), "MP05", If(pay.Contains("VISA."), If(gs.appSetting.EInvoiceItaliaVISAcode?.Length = 4, gs.appSetting.EInvoiceItaliaVISAcode, "MP02"), "MP01")))
        Dim it = buyerCountry = "IT"
        Dim lines = MsSQL.GetDataSet($"SELECT row_number() over(order by ID) AS NumeroLinea, {If(条码在名称前, "BarCode + ' ' + ", "")}dbo.fun_del_chinese(ProductName) AS Descrizione, cast(abs(Quantity) as decimal(18,2)) AS Quantita,
  case when PriceBase=0 then 0 else cast(PriceBase/abs(Quantity)/(100-Discount)*100 as decimal(18,2)) end AS PrezzoUnitario,
  case when PriceBase=0 then 0 else cast(Discount as decimal(18,2)) end as Percentuale,
  case when PriceBase=0 then 0 else cast(cast(PriceBase/Quantity/(100-Discount)*100 as decimal(18,2))*Quantity*((100-Discount)/100) as decimal(18,2)) end AS PrezzoTotale,
  {If(it, "cast(Tax*100 as decimal(18,2))", "0.00")} AS AliquotaIVA
FROM [Order Details] WHERE OrderID = @id", "", {New SqlParameter("@id", OrderID)})
        Dim sums = MsSQL.GetDataSet($"SELECT {If(it, "cast(Tax*100 as decimal(18,2))", "0.00")} AS AliquotaIVA,
  cast(sum(case when PriceBase=0 then 0 else cast(PriceBase/Quantity/(100-Discount)*100 as decimal(18,2)) end*Quantity*((100-Discount)/100)) as decimal(18,2)) AS ImponibileImporto,
  {If(it, "cast(sum(case when PriceBase=0 then 0 else cast(PriceBase/Quantity/(100-Discount)*100 as decimal(18,2)) end*Quantity*((100-Discount)/100))*Tax as decimal(18,2))", "0.00")} AS Imposta
FROM [Order Details] WHERE OrderID = @id GROUP BY Tax", "", {New SqlParameter("@id", OrderID)})
        If lines Is Nothing OrElse sums Is Nothing Then Return ""
        Dim numero = o("FacturaID").ToString()
        Dim doc = <q1:FatturaElettronica versione="FPR12">
                      <FatturaElettronicaHeader>
                          <DatiTrasmissione>
                              <IdTrasmittente><IdPaese>IT</IdPaese><IdCodice><%= If(c.MyIdCodice.Length = 0, c.TaxNo, c.MyIdCodice).Replace(" ", "") %></IdCodice></IdTrasmittente>
                              <ProgressivoInvio><%= numero %></ProgressivoInvio>
                              <FormatoTrasmissione>FPR12</FormatoTrasmissione>
                              <CodiceDestinatario><%= If(sdi.Length > 0, sdi, If(it, "0000000", "XXXXXXX")) %></CodiceDestinatario>
                              <%= If(sdi.Length = 0, <PECDestinatario><%= bv("emailAtt", "").Replace(" ", "") %></PECDestinatario>, Nothing) %>
                          </DatiTrasmissione>
                          <CedentePrestatore>
                              <DatiAnagrafici>
                                  <IdFiscaleIVA><IdPaese><%= country %></IdPaese><IdCodice><%= c.TaxNo.Replace(" ", "") %></IdCodice></IdFiscaleIVA>
                                  <CodiceFiscale><%= If(c.TaxNo2.Length > 0, c.TaxNo2, c.TaxNo).Replace(" ", "") %></CodiceFiscale>
                                  <Anagrafica><Denominazione><%= c.CompanyName %></Denominazione></Anagrafica>
                                  <RegimeFiscale>RF01</RegimeFiscale>
                              </DatiAnagrafici>
                              <Sede><Indirizzo><%= c.Adress.Replace("/", ",") %></Indirizzo><CAP><%= c.PostalCode %></CAP><Comune><%= c.City.ToUpper %></Comune><Provincia><%= c.Region.ToUpper.Replace(" ", "") %></Provincia><Nazione><%= country %></Nazione></Sede>
                              <Contatti><Email><%= If(c.MyEmail.Length = 0, c.MyPEC, c.MyEmail) %></Email></Contatti>
                          </CedentePrestatore>
                          <CessionarioCommittente>
                              <DatiAnagrafici>
                                  <IdFiscaleIVA><IdPaese><%= buyerCountry %></IdPaese><IdCodice><%= bv("TaxNumber", "00000000000").Replace(" ", "") %></IdCodice></IdFiscaleIVA>
                                  <%= If(bv("TaxNumber2", "").Length > 0, <CodiceFiscale><%= bv("TaxNumber2", "").Replace(" ", "") %></CodiceFiscale>, Nothing) %>
                                  <Anagrafica><Denominazione><%= bv("CompanyName", "") %></Denominazione></Anagrafica>
                              </DatiAnagrafici>
                              <Sede><Indirizzo><%= bv("Address", "").Replace("/", ",") %></Indirizzo><CAP><%= bv("PostalCode", "") %></CAP><Comune><%= bv("City", "").ToUpper %></Comune><Provincia><%= bv("Region", "").ToUpper.Replace(" ", "") %></Provincia><Nazione><%= buyerCountry %></Nazione></Sede>
                          </CessionarioCommittente>
                      </FatturaElettronicaHeader>
                      <FatturaElettronicaBody>
                          <DatiGenerali>
                              <DatiGeneraliDocumento><TipoDocumento>TD01</TipoDocumento><Divisa>EUR</Divisa><Data><%= o("Fecha") %></Data><Numero><%= numero %></Numero><ImportoTotaleDocumento><%= o("Total") %></ImportoTotaleDocumento></DatiGeneraliDocumento>
                          </DatiGenerali>
                          <DatiBeniServizi>
                              <%= From r As DataRow In lines.Tables(0).Rows Select
                                  <DettaglioLinee>
                                      <NumeroLinea><%= r("NumeroLinea") %></NumeroLinea>
                                      <Descrizione><%= r("Descrizione") %></Descrizione>
                                      <Quantita><%= r("Quantita") %></Quantita>
                                      <PrezzoUnitario><%= r("PrezzoUnitario") %></PrezzoUnitario>
                                      <%= If(CDec(r("Percentuale")) <> 0, <ScontoMaggiorazione><Tipo>SC</Tipo><Percentuale><%= r("Percentuale") %></Percentuale></ScontoMaggiorazione>, Nothing) %>
                                      <PrezzoTotale><%= r("PrezzoTotale") %></PrezzoTotale>
                                      <AliquotaIVA><%= r("AliquotaIVA") %></AliquotaIVA>
                                      <%= If(it, Nothing, <Natura>N3.2</Natura>) %>
                                  </DettaglioLinee> %>
                              <%= From r As DataRow In sums.Tables(0).Rows Select
                                  <DatiRiepilogo>
                                      <AliquotaIVA><%= r("AliquotaIVA") %></AliquotaIVA>
                                      <%= If(it, Nothing, <Natura>N3.2</Natura>) %>
                                      <ImponibileImporto><%= r("ImponibileImporto") %></ImponibileImporto>
                                      <Imposta><%= r("Imposta") %></Imposta>
                                      <EsigibilitaIVA>I</EsigibilitaIVA>
                                      <%= If(it, Nothing, <RiferimentoNormativo>Non Imponibile Art. 41 DL 331/93</RiferimentoNormativo>) %>
                                  </DatiRiepilogo> %>
                          </DatiBeniServizi>
                          <DatiPagamento>
                              <CondizioniPagamento>TP02</CondizioniPagamento>
                              <DettaglioPagamento><ModalitaPagamento><%= mode %></ModalitaPagamento><DataScadenzaPagamento><%= o("Fecha") %></DataScadenzaPagamento><ImportoPagamento><%= o("Total") %></ImportoPagamento></DettaglioPagamento>
                          </DatiPagamento>
                      </FatturaElettronicaBody>
                  </q1:FatturaElettronica>
        Dim file = ClassExpToFile.GenExportFilename($"{country}{c.TaxNo}_{numero}_{buyerCountry.Replace("IT", "")}.xml", ClassExpToFile.ServiceProvider, "XML")
        doc.Save(file)
        Return file
    End Function
End Module
