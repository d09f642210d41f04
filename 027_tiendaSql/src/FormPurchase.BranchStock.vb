' Fills the UnitsInStock2 cell in the first row of 商品DGV with another branch's stock for a barcode
' when the PurchaseShowUnitsInStock2 setting is on. The value is fetched asynchronously through
' _reportService, and any exception, including one from the awaited call, blanks that cell.
Imports System.Data.SQLite
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports FreeSql.Internal
Namespace tienda_Sql
Partial Public Class FormPurchase
    Inherits System.Windows.Forms.Form

    <DebuggerStepThrough()>
    Public Async Sub 显示分店2库存(UserCode As String, BarCode As String)

        Try
            If Not _公共.appSetting.PurchaseShowUnitsInStock2 Then Return

            ' A branch is chosen only while 分店选定 is empty: element 1 of App.Fsql多点数据(0) becomes
            ' the selection and element 0 prefixes the column header.
            If String.IsNullOrEmpty(_reportService.分店选定) Then
                Dim qz = App.Fsql多点数据(0)
                If qz IsNot Nothing Then
                    _reportService.分店选定 = qz(1)
                    商品DGV.Columns("UnitsInStock2").HeaderText = qz(0) + "库存"
                Else
                    商品DGV.Columns("UnitsInStock2").HeaderText = "分店库存"
                    商品DGV.Rows(0).Cells.Item("UnitsInStock2").Value = "未设置/连接错误"
                    Return
                End If
            End If

            Dim mydata As DataGridViewCell
            mydata = 商品DGV.Rows(0).Cells("UnitsInStock2")

            '连接远程数据库
            mydata.Value = Await _reportService.显示分店2库存(UserCode, BarCode)
        Catch
            商品DGV.Rows(0).Cells("UnitsInStock2").Value = ""
        End Try
    End Sub

    Private Delegate Sub DelegateA1()

End Class

End Namespace
