Namespace tienda_Sql
''' <summary>
''' Picks the finished-goods barcodes of an order line: FormFormPreBarcodeRepair (a copy of this
''' screen; its KeyDown still bears this name) in "orders" mode, with one pick row per unit
''' (PCount) and the product's ID and code. The picks end up in 销售静态变量.BarcodeFinished.
''' </summary>
Friend Class FormPreBarcodeMain
    Inherits FormFormPreBarcodeRepair

    Public PUCODE As String = ""

    Public Property PID_PreBarcode As Integer
        Get
            Return PID
        End Get
        Set(value As Integer)
            PID = value
        End Set
    End Property

    Private Sub FormPreBarcodeMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Format = "orders"
        Do While ProductsDataGridView.Rows.Count < PCount
            ProductsDataGridView.Rows.Add()
        Loop
        TextBox1.Text = PUCODE
    End Sub
End Class
End Namespace
