Imports System.Data.SqlClient
Imports System.IO
Imports MiniExcelLibs

Namespace tienda_Sql
''' <summary>
''' An order's detail lines for export (销售 after checkout, FormOrderA4_Exp, FormSentMail):
''' 单据详单 reads the lines of one order, Excel输出 saves the lines read as an .xlsx file in the
''' temporary folder and returns its path. format picks the product name: 0 the line's name,
''' 2 the product's second name, 3 both.
''' </summary>
Public Class ClassOrdersORM
    Private _单据ID As Integer
    Private _详单 As DataTable

    ''' <summary>Reads the order's lines; 模式 and 备注 are the callers' (0 and "": all lines).</summary>
    Public Sub 单据详单(OrderID As Integer, 模式 As Integer, Optional 备注 As String = "", Optional format As Integer = 0)
        Dim 品名 = "od.ProductName"
        If format = 2 Then 品名 = "ISNULL(p.ProductName2, od.ProductName)"
        If format = 3 Then 品名 = "od.ProductName + ' ' + ISNULL(p.ProductName2, '')"
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet(
            $"SELECT od.UserCode, od.BarCode, {品名} AS ProductName, od.Quantity, od.UnitPrice, od.Discount, od.UnitPrice * od.Quantity * (100 - od.Discount) / 100 AS Total " &
            "FROM [Order Details] od LEFT JOIN Products p ON p.ProductID = od.ProductID WHERE od.OrderID = @OrderID", "", {New SqlParameter("@OrderID", OrderID)})
        If ds Is Nothing Then Throw New InvalidOperationException("Order Details " & OrderID)
        _单据ID = OrderID
        _详单 = ds.Tables(0)
    End Sub

    ''' <summary>Saves the lines last read as 前缀.xlsx ("Order" and the order's ID when 前缀 is empty).</summary>
    Public Function Excel输出(前缀 As String, format As Integer) As String
        If _详单 Is Nothing Then Return ""
        Dim file = Path.Combine(Path.GetTempPath(), If(String.IsNullOrEmpty(前缀), "Order" & _单据ID, 前缀) & ".xlsx")
        MiniExcel.SaveAs(file, _详单, overwriteFile:=True)
        Return file
    End Function
End Class
End Namespace
