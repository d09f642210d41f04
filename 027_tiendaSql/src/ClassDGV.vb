Namespace DORVOLIO
''' <summary>
''' The grid helpers as the returns screen (Form退货管理) calls them: 010's initGV, which gives a new
''' grid, here put into the caller's variable; and a query's rows on a given connection.
''' </summary>
Public Class ClassDGV
    Public Shared Sub initGV(ByRef dgv As DataGridView, name As String, Optional [readOnly] As Boolean = True, Optional location As Point? = Nothing, Optional size As Size? = Nothing, Optional dpi As Double = 1, Optional anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right)
        dgv = DataGridViewCellExtensions.initGV(dgv, name, [readOnly], location, size, dpi, anchor)
    End Sub

    ''' <summary>The rows of the query on the connection (DORVOLIO.vb.MsSQL.GetDataSet); Nothing when it fails.</summary>
    Public Shared Function 连接数据库(sql As String, connectionString As String) As DataTable
        Dim ds = DORVOLIO.vb.MsSQL.GetDataSet(sql, connectionString, Nothing)
        Return If(ds Is Nothing OrElse ds.Tables.Count = 0, Nothing, ds.Tables(0))
    End Function
End Class
End Namespace
