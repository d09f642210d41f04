' A Windows form that checks the health of the data source named by appSetting.DSID. On load it
' runs the product-table check and lists the returned rows in a grid. Its menu items call the
' connector and report service to back up the product table, run repairs and initialize data. The
' recheck handler and the product_error field together decide when the repair with argument 0 is
' issued.
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Services

Namespace tienda_Sql
''' <summary>
''' 检查系统健康,尤其是表错误以及发票号紊乱
''' </summary>
Public Class FormCheckError
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    Protected _connector As Connector
    Protected _reportService As ReportService

    Public Sub New(dataService As ProductsDataService, 公共 As GlobalValue, state As SessionState, connector As Connector, reportService As ReportService)
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        _公共 = 公共
        _state = state
        _connector = connector
        _reportService = reportService

        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub
    ''' <summary>
    ''' Row count from the previous check. It stays 0 until Load finishes its first check, so that
    ''' first check never issues the repair with argument 0.
    ''' </summary>
    Private product_error As Integer
    Private Sub FormCheckError_Load(sender As Object, e As EventArgs) Handles Me.Load
        再次检查ToolStripMenuItem.PerformClick()
        product_error = dgv商品.Rows.Count
    End Sub

    Private Sub 再次检查ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 再次检查ToolStripMenuItem.Click
        dgv商品.DataSource = _connector.检查商品表(_公共.appSetting.DSID)
        dgv商品 = winformCtrl.MethodTransGridViewTitle(dgv商品)
        请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem.Visible = dgv商品.Rows.Count > 0

        ' This runs only when an earlier check found rows and this one finds none. Setting
        ' product_error to 0 before the nested recheck keeps that recheck from entering this
        ' branch again.
        If product_error > 0 AndAlso dgv商品.Rows.Count = 0 Then
            _connector.修复商品表(_公共.appSetting.DSID, 0)
            product_error = 0
            再次检查ToolStripMenuItem.PerformClick()
            product_error = dgv商品.Rows.Count
        End If
        ' This is called with 1 after every check, including the nested recheck.
        _connector.修复商品表(_公共.appSetting.DSID, 1)
    End Sub

    Private Sub 请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 请打开商品列表手动处理错误或者重复商品信息ToolStripMenuItem.Click
        FormProduct.Show()
        FormProduct.Activate()
    End Sub

    Private Sub 备份商品表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 备份商品表ToolStripMenuItem.Click
        MsgBox(_connector.备份商品表(_公共.appSetting.DSID))
    End Sub

    Private Sub menu修复年复位丢失的发票号_Click(sender As Object, e As EventArgs) Handles menu修复年复位丢失的发票号.Click
        MsgBox("修复记录:" & _reportService.修复年复位丢失的发票号())
    End Sub

    Private Sub 初始化miniApp数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 初始化miniApp数据ToolStripMenuItem.Click
        _connector.初始化miniApp数据(_公共.appSetting.DSID)
        MsgBox("完成")
    End Sub

    Private Sub 修复客户最后消费日期ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 修复客户最后消费日期ToolStripMenuItem.Click
        MsgBox("完成")
        dgv客户.DataSource = _reportService.修复客户最后消费日期(True)
        winformCtrl.MethodTransGridViewTitle(dgv客户)
    End Sub
End Class
End Namespace
