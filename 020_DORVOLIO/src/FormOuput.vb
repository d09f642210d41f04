''' <summary>
''' Output window: the print server shows its report errors here, one line each.
''' </summary>
Public Class FormOuput

    ''' <summary>Adds a line to the list and selects it; with write set, the line also goes to the log file.</summary>
    Public Sub config_log(ByVal info As String, Optional ByVal write As Boolean = True)
        ListBoxLog.Items.Add(info)
        If write Then ModuleMain.Log(info, "FormOuput")
        ListBoxLog.SelectedItem = info
    End Sub
End Class
