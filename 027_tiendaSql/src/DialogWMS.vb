' Shows a stock's figures and lets the user pick one of four handling options, returning the
' choice as a DialogResult. The caller must set the public fields before showing the form, because
' Load copies them into the labels only once. Load preselects the option stored in
' My.Settings.DialogWMSOption, and the link label saves the current choice as that default.
Namespace tienda_Sql
Public Class DialogWMS
    Public UinStock As Long = 0
    Public OrderUni As Long = 0
    Public TotalStock As Long = 0
    Public StockId As Long = 0
    Public StockName As String = 0
    ''' <summary>
    ''' Each option maps to its own DialogResult: 0 gives Abort, 1 Cancel, 2 Ignore and 3 No; with
    ''' none checked the result is OK.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If RadioButtonOtherStockID.Checked Then
            DialogResult = DialogResult.Abort
        ElseIf RadioButtonMoveFromOtherStockID.Checked Then
            DialogResult = DialogResult.Cancel
        ElseIf RadioButtonChangeStocktoMaxNowStock.Checked Then
            DialogResult = DialogResult.Ignore
        ElseIf RadioButtonForceDoIt.Checked Then
            DialogResult = DialogResult.No
        Else
            DialogResult = DialogResult.OK
        End If
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub DialogWMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A saved value outside 0 to 3 leaves every button unchecked, so OK then returns OK.
        If My.Settings.DialogWMSOption = 0 Then
            RadioButtonOtherStockID.Checked = True
        ElseIf My.Settings.DialogWMSOption = 1 Then
            RadioButtonMoveFromOtherStockID.Checked = True
        ElseIf My.Settings.DialogWMSOption = 2 Then
            RadioButtonChangeStocktoMaxNowStock.Checked = True
        ElseIf My.Settings.DialogWMSOption = 3 Then
            RadioButtonForceDoIt.Checked = True
        End If
        LabelTotalStock.Text = TotalStock
        LabelUinStock.Text = UinStock
        LabelOrderUni.Text = OrderUni
        LabelStockName.Text = StockName
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Uses the same 0 to 3 numbering Load reads; with nothing checked the stored value is
        ' unchanged but still saved.
        If RadioButtonOtherStockID.Checked Then
            My.Settings.DialogWMSOption = 0
        ElseIf RadioButtonMoveFromOtherStockID.Checked Then
            My.Settings.DialogWMSOption = 1
        ElseIf RadioButtonChangeStocktoMaxNowStock.Checked Then
            My.Settings.DialogWMSOption = 2
        ElseIf RadioButtonForceDoIt.Checked Then
            My.Settings.DialogWMSOption = 3
        End If
        My.Settings.Save()
    End Sub
End Class
End Namespace
