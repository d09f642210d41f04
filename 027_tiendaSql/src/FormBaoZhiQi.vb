' Loads remote products into the dataset through the table adapter's FillByBaoZhiQi query and
' prints the form's client area. On load, the query runs with the current time as text, the combo
' box fills with the installed printers, and the saved cook printer is preselected. Changing the
' date picker reruns the query for that date. The print button chooses printer, preview or
' EPS-file output from the radio buttons, then prints through PrintForm1 on the printer named in
' the combo box.
Namespace tienda_Sql
Public Class FormBaoZhiQi
    ''' <summary>
    ''' Set True only at the end of the load handler, after the query and printer list are ready.
    ''' </summary>
    Dim loadok As Boolean = False
    Private Sub FormBaoZhiQi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        PrintCookComboBox.Items.Clear()
        Me.ProductsRemoteTableAdapter.FillByBaoZhiQi(Me.JalvitiaDataSet.ProductsRemote, Now.ToString)
        Dim i As Integer
        ' Items are added in InstalledPrinters order, so index i in the next loop selects the
        ' matching combo entry.
        For i = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            PrintCookComboBox.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
        Next i
        ' Defaults to the first printer. The loop below switches to the last printer whose name
        ' contains the saved cook printer name, so with no match the first stays selected.
        If PrintCookComboBox.Items.Count > 0 Then PrintCookComboBox.SelectedIndex = 0
        For i = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            If System.Drawing.Printing.PrinterSettings.InstalledPrinters(i).Contains(My.Settings.PrinterCookName) Then PrintCookComboBox.SelectedIndex = i
        Next i
        loadok = True
    End Sub
    Private Sub ButtonIMP_Click(sender As Object, e As EventArgs) Handles ButtonIMP.Click
        If RadioButton1.Checked = True Then
            PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        ElseIf RadioButton2.Checked = True Then
            PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Else
            Dim savedialog As SaveFileDialog = New SaveFileDialog()
            savedialog.Title = "Save to PostScript file"
            savedialog.AddExtension = True
            savedialog.Filter = "Encapsulated PostScript (*.eps)|"
            savedialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData

            ' Cancelling frees the dialog and returns without printing.
            If savedialog.ShowDialog() <> DialogResult.OK Then
                savedialog.Dispose()
                Exit Sub
            End If

            Dim strPSFilename As String
            ' Appends .eps unless the name already ends with it in any letter case, e.g. "label"
            ' becomes "label.eps" but "A.EPS" is kept.
            strPSFilename = If(savedialog.FileName.EndsWith(".eps", StringComparison.OrdinalIgnoreCase), savedialog.FileName, savedialog.FileName + ".eps")
            PrintForm1.PrintFileName = strPSFilename
            PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToFile

            savedialog.Dispose()

        End If
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 30)
        ' The printer name comes from the combo box text, whichever output mode was chosen above.
        PrintForm1.PrinterSettings.PrinterName = PrintCookComboBox.Text

        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)


    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' Passes only the date part, so the query gets midnight of the picked day as text, unlike
        ' the full current time passed on load.
        Me.ProductsRemoteTableAdapter.FillByBaoZhiQi(Me.JalvitiaDataSet.ProductsRemote, DateTimePicker1.Value.Date.ToString)
    End Sub
End Class
End Namespace
