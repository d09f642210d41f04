' Runs a money-adding session on a Cashlogy connector service from a small window. The caller must
' call init before the form loads, because Load hands dataService to every control setup. Start,
' end and cancel all go through the service's 加钱Command. A session starts as soon as the window is
' shown, and closing cancels one that is still active.
Imports DORVOLIO.DataGridViewExtensions
Imports DORVOLIO.Enums
Imports DORVOLIO.win.Util
Imports CashlogyConnector
Imports CashlogyConnector.CashlogyConnectorService


Namespace tienda_Sql
Public Class FormCashtorAddMoney
    Inherits Form
    Protected dataService As CashlogyConnectorService
    Protected _公共 As DORVOLIO.Services.GlobalValue


    ''' <summary>
    ''' Stores the service and global value that every later handler reads, so it must run before
    ''' the form is shown.
    ''' </summary>
    Public Sub init(_dataService As CashlogyConnectorService, _公共 As DORVOLIO.Services.GlobalValue)
        dataService = _dataService
        Me._公共 = _公共
    End Sub

    Private Sub FormCashtorAddMoney_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        绑定设置项(Label加钱, NameOf(CashlogyConnectorService.MoneyaddIIinfo), propertyName绑定.Text, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(TextBox加钱, NameOf(CashlogyConnectorService.MoneyaddII), propertyName绑定.Text, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(TextBox加钱, NameOf(dataService.IsMoneyAdding), propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Button加钱启动, NameOf(dataService.IsMoneyAddingInv), propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Button加钱结束, NameOf(dataService.IsMoneyAdding), propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Button加钱取消, NameOf(dataService.IsMoneyAdding), propertyName绑定.Enabled, dataService, DataSourceUpdateMode.OnPropertyChanged, False)
        附加多语言菜单(Me, MenuStrip1, Nothing, False, True, False, Nothing)
        TransFrom(Me, False, True, False)
    End Sub

    Private Sub FormCashtorAddMoney_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Runs once the window is shown so the button can be clicked and loading starts right away.
        Button加钱启动.PerformClick()
    End Sub

    Private Sub Button加钱启动_Click(sender As Object, e As EventArgs) Handles Button加钱启动.Click, Button加钱结束.Click, Button加钱取消.Click
        ' All three buttons share this handler and pass their own Tag text, so the Tag picks the
        ' action. A missing command is skipped, and a missing Tag passes Nothing.
        dataService.加钱Command?.Execute(sender.Tag?.ToString)
    End Sub


    Private Sub FormCashtorAddMoney_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing during an active session first clicks the cancel button, which reaches the
        ' service through the same command.
        If dataService.IsMoneyAdding Then
            Button加钱取消.PerformClick()
        End If
    End Sub
End Class
End Namespace
