' Shows the rows of a FreeSql table in a paged grid, with menu items for previous and next page,
' refresh, and deleting all TaskList rows. 显示表 stores the query in select1, counts the rows,
' resets 页码 to 1 and works out 总页码. 分页查询 then loads one page of 分页数量 rows and updates the menu
' labels. Loading the form, refreshing and clearing all redisplay TaskList.
Imports System.Data.SQLite
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Helper
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormTaskList
    Private fsql As IFreeSql
    Private _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)
    Private 记录数量 As Long
    Private 页码 As Integer
    Private 总页码 As Integer
    Private 分页数量 As Integer = 30
    ' The clear that the menu's 清除打印列表 names.
    Friend WithEvents Menu清除 As New ToolStripMenuItem("清除")
    Sub New(_fsql As IFreeSql)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        fsql = If(_fsql, _state.fsql)
        MenuStrip1.Items.Add(Menu清除)

        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub
    Private Sub 前一页_Click(sender As Object, e As EventArgs) Handles Menu前一页.Click
        If 页码 <= 1 Then Return
        页码 -= 1
        分页查询()
    End Sub
    Private Sub 后一页_Click(sender As Object, e As EventArgs) Handles Menu后一页.Click
        If 页码 >= 总页码 Then Return
        页码 += 1
        分页查询()
    End Sub
    Public Sub 分页查询()
        Menu前一页.Enabled = Not (页码 = 1)
        ' With zero records 总页码 is 0, so this stays enabled, but 后一页_Click returns early because 1
        ' >= 0.
        Menu后一页.Enabled = Not (页码 = 总页码)
        Menu页码.Text = $"{页码}/{总页码}"
        ' Shows the last row reached, capped at the total: page 2 of 45 rows gives min(60, 45), so
        ' "45/45".
        Menu记录.Text = $"{If(页码 * 分页数量 <= 记录数量, 页码 * 分页数量, 记录数量)}/{记录数量}"
        Dim t = select1.Page(页码, 分页数量).ToList
        Debug.Print($"记录 {t.Count}")
        dgv客户列表.SuspendLayout()
        dgv客户列表.DataSource = t
        dgv客户列表.ResumeLayout()
    End Sub
    Private select1
    Public Sub 显示表(Of T As Class)()
        Dim tableName = GetType(T).Name
        If GetType(T) Is GetType(TaskList) Then
            select1 = fsql.Select(Of TaskList).OrderByDescending(Function(a) a.ID)
        Else
            select1 = fsql.Select(Of T)
        End If
        页码 = 1
        记录数量 = fsql.Select(Of T).Count
        总页码 = Math.Ceiling(记录数量 / 分页数量)
        Debug.Print($"显示表 {tableName} 记录 {记录数量}")
        Text = tableName

        分页查询()

    End Sub
    Private Sub FormTaskList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        显示表(Of TaskList)()
    End Sub

    Private Sub dgv客户列表_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgv客户列表.DataError
    End Sub

    Private Sub Menu刷新_Click(sender As Object, e As EventArgs) Handles Menu刷新.Click
        显示表(Of TaskList)()
    End Sub

    Private Sub Menu清除_Click(sender As Object, e As EventArgs) Handles Menu清除.Click
        ' The "1=1" filter matches every row, and redisplaying afterwards resets the count and
        ' page.
        fsql.Delete(Of TaskList)().Where("1=1").ExecuteAffrows()
        显示表(Of TaskList)()
    End Sub
End Class
End Namespace
