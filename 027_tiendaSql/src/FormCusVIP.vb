Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' A VIP card's customer (FormCustomerDetails20): name, points (ConsumerOnPurchase), prepaid
''' balance and last purchase of the customer with that VIPID, taken from the customer screen's
''' CustomerVIP when VIPID is not set.
''' </summary>
Public Class FormCusVIP
    Inherits System.Windows.Forms.Form

    Public VIPID As String = ""
    Friend WithEvents LabelInfo As New Label With {.Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 10)}

    Public Sub New()
        Text = "VIP"
        ClientSize = New Size(340, 140)
        Controls.Add(LabelInfo)
    End Sub

    Private Sub FormCusVIP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If VIPID = "" Then VIPID = CustomerVIP
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet("SELECT CustomerID, CompanyName, ConsumerOnPurchase, Prepaid, LastPurchaseDate FROM Customers WHERE VIPID = @v", "", {New SqlParameter("@v", VIPID)})
        If ds Is Nothing OrElse ds.Tables(0).Rows.Count = 0 Then
            LabelInfo.Text = "VIP " & VIPID & ": -"
            Return
        End If
        Dim r = ds.Tables(0).Rows(0)
        LabelInfo.Text = $"VIP      {VIPID}{vbNewLine}[{r("CustomerID")}] {r("CompanyName")}{vbNewLine}Puntos   {r("ConsumerOnPurchase")}{vbNewLine}Prepago  {r("Prepaid")}{vbNewLine}Última   {r("LastPurchaseDate")}"
    End Sub
End Class
End Namespace
