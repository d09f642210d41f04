' Edits the StockName table through a bound grid and keeps two chosen stock names as settings.
' Loading closes FormStockSQL, fills the table and restores both combo boxes, and closing the form
' by any path shows FormStockSQL again. Saving commits pending edits before the table adapter
' writes the table back.
Imports tienda_Sql.ClassLanguageHelper
Imports DORVOLIO.vb.MsSQL

Namespace tienda_Sql
Public Class FormStockName

    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Private Sub StockNameBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StockNameBindingNavigatorSaveItem.Click
        Try
            ' Validating first commits the value of the control being edited, so EndEdit then
            ' pushes it into the current row.
            Me.Validate()
            Me.StockNameBindingSource.EndEdit()
            ' The grid shows its rows again from the table (Mono's grid showed the new row committed here twice, as
            ' 尺寸's save says).
            Me.StockNameBindingSource.ResetBindings(False)
            Me.StockNameTableAdapter.Update(Me.JalvitiaDataSet.StockName)
        Catch ex As Exception
            MsgBox("存入出现错误:" & ex.Message)
        End Try
        ' These run outside the Try, so both settings are stored even when the table update fails.
        SetSettings("TempStockName", ComboBoxTempStockName.Text, "临时库位")
        SetSettings("PreStockName", ComboBoxPreStockName.Text, "预备库位")
    End Sub

    Private Sub FormStockName_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        FormStockSQL.Show()
    End Sub

    Private Sub FormStockName_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HiDpiForeachPanelControls(Me)
        FormStockSQL.Close()
        Me.StockNameTableAdapter.Fill(Me.JalvitiaDataSet.StockName)

        Try
            Dim tempValue As String = GetSettings("TempStockName", "TransString")
            ' When the stored value is "XXXX", the combo box keeps the text it already has.
            If tempValue <> "XXXX" Then ComboBoxTempStockName.Text = tempValue

            tempValue = GetSettings("PreStockName", "TransString")
            If tempValue <> "XXXX" Then ComboBoxPreStockName.Text = tempValue
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonMoveCancel_Click(sender As Object, e As EventArgs) Handles ButtonMoveCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonMove_Click(sender As Object, e As EventArgs) Handles ButtonMove.Click
        ' Saves and then closes, and FormClosed then shows FormStockSQL again.
        StockNameBindingNavigatorSaveItem.PerformClick()
        Me.Close()
    End Sub

    Private Sub ToolStripButtonImp_Click(sender As Object, e As EventArgs) Handles ToolStripButtonImp.Click
        FormStockImp.Show()
    End Sub
End Class
End Namespace
