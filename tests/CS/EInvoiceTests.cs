using System;
using System.IO;
using DORVOLIO.Salvador;
using DORVOLIO.TicketBAI;
using Xunit;

public class EInvoiceTests
{
    [Fact]
    public void SalvadorRequestCarriesCodesTaxAndAmountInWords()
    {
        var request = new AltaFacturaRequest
        {
            identificacion = new AltaFacturaRequest.IdentificacionFactura { DTEType = enumSalvadorDTEType.D01_FC_Factura, AmbienteType = enumAmbiente.Pruebas },
            resumen = new AltaFacturaRequest.Resumen
            {
                subTotal = 1250.75m,
                tributos = new System.Collections.Generic.List<AltaFacturaRequest.Tributo> { new AltaFacturaRequest.Tributo { valor = 13m } },
            },
        };

        var json = System.Text.Json.JsonSerializer.Serialize(request, DORVOLIO.Verifac.Utils.Options);

        Assert.Contains("\"tipoDte\": \"01\"", json);
        Assert.Contains("\"ambiente\": \"00\"", json);
        Assert.Contains("\"codigo\": \"20\"", json);
        Assert.Contains("\"descripcion\": \"Impuesto al Valor Agregado 13%\"", json);
        Assert.Equal("MIL DOSCIENTOS CINCUENTA DOLARES CON 75/100", request.resumen.totalLetras);
        Assert.Equal(1, request.identificacion.version);
    }

    [Fact]
    public void SalvadorAmountInWordsSaysTeensAsOneWord()
    {
        Assert.Equal("QUINCE DOLARES 00/100", 15m.NumeroALetras());
    }

    [Fact]
    public void SalvadorServiceStartsWithoutADataFolderAndWritesTheDefaultIssuerAndLogin()
    {
        var data = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data");
        if (Directory.Exists(data)) Directory.Delete(data, true);
        try
        {
            var service = new SalvadorService();

            Assert.Equal("06142911231019", service.Emisor.nit);
            Assert.True(File.Exists(Path.Combine(data, "Salvador_emisor.ini")));
            Assert.True(File.Exists(Path.Combine(data, "Salvador_auth.ini")));
        }
        finally
        {
            if (Directory.Exists(data)) Directory.Delete(data, true);
        }
    }

    [Fact]
    public void SalvadorReceiverCountryNameGivesItsOwnCode()
    {
        var samoa = new AltaFacturaRequest.Receptor { nombrePais = "Samoa Americana" };
        var chagos = new AltaFacturaRequest.Receptor { nombrePais = "Territorio Británico Océano Indico" };

        Assert.Equal("AS", samoa.codPais);
        Assert.Equal("IO", chagos.codPais);
    }

    [Fact]
    public void EcuadorCreditNoteSampleIsSentAsACreditNote()
    {
        var note = EcuadorEInvoice.Demo5();

        Assert.Equal("04", note.CodigoDoc);
        Assert.Equal("001002000000453", note.Documento_modificado.Numero_documento_sustento);
    }
}
