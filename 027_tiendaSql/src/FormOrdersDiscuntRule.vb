' Links this form's checkboxes to My.MySettings values on load, using OnPropertyChanged so each
' setting follows its box as soon as it is toggled.
Namespace tienda_Sql
Public Class FormOrdersDiscuntRule
    ''' <summary>
    ''' EnableDtoII drives both the first box's Checked and the second box's Enabled, so the second
    ''' box is usable only while that setting is on.
    ''' </summary>
    Private Sub FormOrdersDiscuntRule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        绑定设置项(CheckBox启用折上折II, NameOf(My.MySettings.Default.EnableDtoII), DORVOLIO.Enums.propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)

        绑定设置项(CheckBox星号商品也能打折, NameOf(My.MySettings.Default.EnableDtoII), DORVOLIO.Enums.propertyName绑定.Enabled, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBox星号商品也能打折, NameOf(My.MySettings.Default.EnableDtoIIWithStarProducts), DORVOLIO.Enums.propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
    End Sub
End Class
End Namespace
