' Binds a checkbox to a settings object, shows each property change in the status bar and the form
' colours, and saves the settings when the apply button is clicked.
Imports System.ComponentModel

Namespace tienda_Sql
Public Class FormConfigNew
    Private WithEvents debugcfg As AppSettingVB = AppSettingVB.Create
    Private Sub FormConfigNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AddHandler debugcfg.PropertyChanged, AddressOf CustomerPropertyChanged
        ' OnPropertyChanged pushes the new value to the settings object on each toggle, not on
        ' validation.
        CheckBox禁用进程本机例外.DataBindings.Add("Checked", debugcfg, "禁用进程本机例外", True, DataSourceUpdateMode.OnPropertyChanged)
    End Sub
    Sub CustomerPropertyChanged(sender As Object, e As PropertyChangedEventArgs) Handles debugcfg.PropertyChanged
        ToolStripStatusLabel1.Text = Now.ToString() & " " & e.PropertyName & " has been changed."
        ' Colours are reapplied after a change to any property, not only after colour properties
        ' change.
        Me.BackColor = debugcfg.BackColor
        Me.ForeColor = debugcfg.ForeColor
    End Sub

    Private Sub Button应用_Click(sender As Object, e As EventArgs) Handles Button应用.Click
        AppSettingVB.SaveSettings()
        全局调试.Log("应用", "", DORVOLIO.Enums.调试级别.信息)
    End Sub

End Class
End Namespace
