' On load, writes a sale-operation log entry, then fills the dataset's Config table.
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormEmployyeSelect
    ''' <summary>
    ''' Resolved when the form is constructed; GetRequiredService throws if no POSLogService is
    ''' registered.
    ''' </summary>
    Protected _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    Private Sub FormEmployyeSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Logging errors are swallowed here, so the Config fill below still runs.
            _log.sale(0, $"--------------{ModuleMain.PCNameAndUid}[系统操作] 销售，选择销售员", 9999D)
        Catch ex As Exception

        End Try

        Me.ConfigTableAdapter.Fill(Me.JalvitiaDataSet.Config)
    End Sub
End Class
End Namespace
