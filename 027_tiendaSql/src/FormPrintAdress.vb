Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>Prints a customer's address label (FormCustomerSum, FormCustomers_Adress, the sale screen): name, address, postcode and city, phone.</summary>
Public Class FormPrintAdress
    Inherits System.Windows.Forms.Form

    Public CustomerID As Integer = 0
    Friend WithEvents TextBox1 As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .Font = New Font(SystemFonts.DefaultFont.FontFamily, 12)}
    Friend WithEvents ButtonPrint As New Button With {.Text = "打印", .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "地址"
        Size = New Size(380, 260)
        Controls.Add(TextBox1)
        Controls.Add(ButtonPrint)
    End Sub

    Private Sub FormPrintAdress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet("SELECT CompanyName, ContactName, Address, AddressNumber, PostalCode, City, Region, Phone FROM Customers WHERE CustomerID = @c", "", {New SqlParameter("@c", CustomerID)})
        If ds Is Nothing OrElse ds.Tables(0).Rows.Count = 0 Then Return
        Dim r = ds.Tables(0).Rows(0)
        TextBox1.Text = $"{r("CompanyName")}{vbCrLf}{r("ContactName")}{vbCrLf}{r("Address")} {r("AddressNumber")}{vbCrLf}{r("PostalCode")} {r("City")} {r("Region")}{vbCrLf}Tel. {r("Phone")}"
    End Sub

    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        Using doc As New Printing.PrintDocument
            AddHandler doc.PrintPage, Sub(s, ev) ev.Graphics.DrawString(TextBox1.Text, TextBox1.Font, Brushes.Black, ev.MarginBounds.Location)
            doc.Print()
        End Using
    End Sub
End Class
End Namespace
