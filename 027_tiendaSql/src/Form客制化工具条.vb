' Shows a toolbar form whose buttons forward sales commands to the order form, with colors that
' follow the application settings. On load it binds the form's Top to a Loan instance, sends all
' four buttons to one click handler and applies the colors. Later property changes on the settings
' object apply them again.
Imports DORVOLIO.Enums
Imports DORVOLIO.Extensions
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports DORVOLIO.win.Util
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class Form客制化工具条
    Private WithEvents TestLoan As Loan = Loan.Create
    Private WithEvents _调试 As AppSettingVB = AppSettingVB.Create

    Public Sub CustomerPropertyChanged(sender As Object, e As ComponentModel.PropertyChangedEventArgs) Handles _调试.PropertyChanged
        设定外观主线程()
    End Sub

    Private Sub Form客制化工具条_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AddHandler _调试.PropertyChanged, AddressOf CustomerPropertyChanged

        Me.DataBindings.Add("Top", TestLoan, "Top", True, DataSourceUpdateMode.OnPropertyChanged)
        AddHandler btn前一张.Click, AddressOf btn前一张_Click
        AddHandler btn后一张.Click, AddressOf btn前一张_Click
        AddHandler btn商品.Click, AddressOf btn前一张_Click
        AddHandler btn客户.Click, AddressOf btn前一张_Click


        设定外观主线程()
    End Sub

    Public Sub 设定外观主线程()
        If _调试.Theme > 0 Then
            Me.BackColor = _调试.BackColor
            Me.ForeColor = _调试.ForeColor
        Else
            ' A theme above zero takes both colors from the settings. Otherwise only the
            ' background changes: it is read from the global cache under OrderBG, with the current
            ' color passed as the second argument.
            Me.BackColor = 全局缓存.GetColor("OrderBG", Me.BackColor)
        End If

    End Sub

    Private Sub btn前一张_Click(sender As Object, e As EventArgs)
        If Form_Ordering = True Then
            Dim _Handler As 销售Handler
            ' The button's Tag text names the handler. If Tag is empty or doesn't parse, TryParse
            ' leaves _Handler at the enum's default value, and that value is still executed.
            [Enum].TryParse(Of 销售Handler)(sender.tag?.ToString, _Handler)
            FormOrders.执行Handler(_Handler, "")
        End If
    End Sub


End Class
End Namespace
