Imports System.IO
Imports MiniExcelLibs

Namespace tienda_Sql
''' <summary>
''' A sale split by supplier (the sale screen's 按供应商分单输出, FormRemoteLineOffReport): the
''' suppliers of the products of order SplitOrdersBySupOrder_ID, or of the remote lines
''' (OrderDetailsRemote) dated cupdate2sql when cupdate2 is set; picking one lists its products
''' and quantities, 全部导出Excel saves one file per supplier in EXP_BUY_SUP on the desktop.
''' FormSplitPucharseBySup is the same screen for purchases (its handlers still bear this name).
''' </summary>
Public Class FormSplitOrdersBySup
    Inherits FormQueryGrid

    ''' <summary>Non-empty: the remote lines are split, and this is the period's caption.</summary>
    Public cupdate2 As String = ""
    ''' <summary>The condition on OrderDetailsRemote.OrderDate, e.g. " BETWEEN '…' AND '…'".</summary>
    Public cupdate2sql As String = ""
    Friend WithEvents ListBoxSup As New ListBox With {.Dock = DockStyle.Left, .Width = 200}
    Friend WithEvents ButtonExport As New Button With {.Text = "全部导出Excel", .AutoSize = True}
    Private _载入 As Boolean = False

    Public Sub New()
        Text = "按供应商分单"
        Controls.Add(ListBoxSup)
        ListBoxSup.BringToFront()
        DataGridView1.BringToFront()
        工具栏.Controls.Add(ButtonExport)
    End Sub

    Private ReadOnly Property 远程 As Boolean
        Get
            Return cupdate2.Length > 0
        End Get
    End Property

    Private Function 来源() As String
        If 远程 Then Return "FROM OrderDetailsRemote d LEFT JOIN Products p ON d.UserCode = p.UserCode OR d.UserCode = p.BarCode LEFT JOIN Suppliers s ON p.SupplierID = s.SupplierID WHERE d.OrderDate " & cupdate2sql
        Return "FROM [Order Details] d LEFT JOIN Products p ON d.ProductID = p.ProductID LEFT JOIN Suppliers s ON p.SupplierID = s.SupplierID WHERE d.OrderID = @oid"
    End Function

    Private Sub FormSplitOrdersBySup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = "按供应商分单 " & If(远程, cupdate2, "oid:" & SplitOrdersBySupOrder_ID)
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet("SELECT s.SupplierID, s.CompanyName " & 来源() & " GROUP BY s.SupplierID, s.CompanyName ORDER BY s.CompanyName", "",
                                                   {New SqlClient.SqlParameter("@oid", SplitOrdersBySupOrder_ID)}, True)
        If ds Is Nothing Then Return
        ListBoxSup.DisplayMember = "CompanyName"
        ListBoxSup.ValueMember = "SupplierID"
        ListBoxSup.DataSource = ds.Tables(0)
        _载入 = True
        ListBoxSup_SelectedIndexChanged(Nothing, EventArgs.Empty)
    End Sub

    Private Sub ListBoxSup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxSup.SelectedIndexChanged
        If Not _载入 OrElse ListBoxSup.SelectedValue Is Nothing Then Return
        查询("SELECT p.StorageLocation, d.UserCode, d.ProductName, SUM(d.Quantity) AS Quantity " & 来源() & " AND ISNULL(s.SupplierID, 0) = @sid GROUP BY p.StorageLocation, d.UserCode, d.ProductName ORDER BY p.StorageLocation, Quantity DESC",
            "@oid", SplitOrdersBySupOrder_ID, "@sid", If(IsDBNull(ListBoxSup.SelectedValue), 0, ListBoxSup.SelectedValue))
    End Sub

    Private Sub ButtonExport_Click(sender As Object, e As EventArgs) Handles ButtonExport.Click
        Dim dir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), If(远程, "EXP_BUY_SUP_2", "EXP_BUY_SUP"))
        Dim 后缀 = If(远程, "-[Fecha-" & cupdate2 & "]", If(Load_Alb_ID <> 0, "-Alb-" & Load_Alb_ID, "-OID-" & SplitOrdersBySupOrder_ID))
        Directory.CreateDirectory(dir)
        For i = 0 To ListBoxSup.Items.Count - 1
            ListBoxSup.SelectedIndex = i
            If DataGridView1.RowCount = 0 Then Continue For
            Dim name = "供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "") & 后缀
            MiniExcel.SaveAs(Path.Combine(dir, String.Join("_", name.Split(Path.GetInvalidFileNameChars())) & ".xlsx"), CType(DataGridView1.DataSource, DataTable), overwriteFile:=True)
        Next
        Process.Start(dir)
    End Sub
End Class
End Namespace
