' Builds a tabbed form whose four grid controls share the injected report service, global values,
' session state and logger; on load each grid initializes itself and supplies its tab's caption.
Imports DORVOLIO.Services
Imports DORVOLIO.Controls.orm
Imports DORVOLIO.Models
Imports Microsoft.Extensions.Logging
Namespace tienda_Sql
Public Class FormSettlements
    Protected _dataService As ReportService
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    Protected _logger As ILogger(Of FormSettlements)
    Protected _connector As Connector

    Sub New(
        dataService As ReportService, 公共 As GlobalValue, state As SessionState, logger As ILogger(Of FormSettlements), connector As Connector)
        InitializeComponent()
        _dataService = dataService
        _公共 = 公共
        _state = state
        _logger = logger
        _connector = connector

        ' Runs after InitializeComponent so that the designer-created controls already exist when
        ' it processes them.
        HiDpiForeachPanelControls(Me)
    End Sub


    Private Sub FormOrdersEdited_load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each 初始化A call returns the caption for its tab, so page index and grid control must stay
        ' paired.
        TabControl1.TabPages(0).Text = UcOrmDgvSalesRecord1.初始化A(_dataService, _公共, _state, _logger)
        TabControl1.TabPages(1).Text = UcOrmDgv2.初始化A(_dataService, _公共, _state, _logger)
        TabControl1.TabPages(2).Text = UcOrmDgv3.初始化A(_dataService, _公共, _state, _logger)
        TabControl1.TabPages(3).Text = UcOrmDgv4.初始化A(_dataService, _公共, _state, _logger)

        ' Runs after the captions above, so if TabPage3 is one of those pages, this text replaces
        ' its earlier caption.
        TabPage3.Text = "ib已创建实例 " & _connector.ib已创建实例()


    End Sub

End Class
End Namespace
