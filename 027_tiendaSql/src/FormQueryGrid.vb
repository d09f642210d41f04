Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' The plain list behind the small report and lookup windows: a tool strip on top, a grid below,
''' and 查询, which fills the grid from one parameterised query (on this database, or on the one
''' of 连接 when it is set).
''' </summary>
Public Class FormQueryGrid
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As New 新行DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend WithEvents 工具栏 As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
    Protected 连接 As String = ""

    Public Sub New()
        Size = New Size(800, 500)
        Controls.Add(DataGridView1)
        Controls.Add(工具栏)
    End Sub

    ''' <summary>Fills the grid; parameters are given as name, value, name, value…</summary>
    Protected Function 查询(sql As String, ParamArray 参数 As Object()) As DataTable
        Dim ps As New List(Of SqlParameter)
        For i = 0 To 参数.Length - 2 Step 2
            ps.Add(New SqlParameter(CStr(参数(i)), If(参数(i + 1), DBNull.Value)))
        Next
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet(sql, 连接, ps.ToArray(), True)
        DataGridView1.DataSource = If(ds Is Nothing, Nothing, ds.Tables(0))
        Return CType(DataGridView1.DataSource, DataTable)
    End Function
End Class
End Namespace
