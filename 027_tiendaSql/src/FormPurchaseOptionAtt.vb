' A small search-and-selection panel that drives FormPurchase. It sends search text to
' FormPurchase.查找号码, and its buttons send codes 1 to 6 to FormPurchase.Selectallitem, keeping no
' state of its own. Every call goes through the FormPurchase default form instance, so it acts on
' whatever that instance currently holds.
Namespace tienda_Sql
Public Class FormPurchaseOptionAtt
    Private Sub FormPurchaseOptionAtt_GotFocus(sender As Object, e As EventArgs) Handles MyBase.GotFocus
        txtFind.SelectAll()
        txtFind.Focus()
    End Sub

    Private Sub FormPurchaseOptionAtt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFind.Focus()
        txtFind.SelectAll()
    End Sub

    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        ' When CheckBoxMoHu is checked, the text is wrapped in % on both sides, so "A12" is sent
        ' as "%A12%", a pattern that a SQL LIKE matches anywhere in a value; otherwise the text is
        ' sent unchanged.
        If CheckBoxMoHu.Checked Then

            ' Empty text sends no search, though focus and selection are still reset below.
            If txtFind.TextLength <> 0 Then
                FormPurchase.查找号码("%" & txtFind.Text & "%")
            End If
        Else
            If txtFind.TextLength <> 0 Then
                FormPurchase.查找号码(txtFind.Text)
            End If

        End If

        ' Refocusing and selecting the text lets the next entry overwrite it.
        txtFind.Focus()
        txtFind.SelectAll()
    End Sub

    Private Sub ButtonSelectAll_Click(sender As Object, e As EventArgs) Handles ButtonSelectAll.Click
        ' Only codes 1 and 2 ask for a Yes/No confirmation, and answering No returns without
        ' calling Selectallitem.
        If MsgBox("全选?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        FormPurchase.Selectallitem(1)
    End Sub

    Private Sub ButtonNegaSelectAll_Click(sender As Object, e As EventArgs) Handles ButtonNegaSelectAll.Click
        If MsgBox("反选?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        FormPurchase.Selectallitem(2)
    End Sub

    ''' <summary>
    ''' Codes 3 to 6 run at once, with no confirmation.
    ''' </summary>
    Private Sub ButtonCancelSelectAll_Click(sender As Object, e As EventArgs) Handles ButtonCancelSelectAll.Click
        FormPurchase.Selectallitem(3)
    End Sub

    Private Sub ButtonHideSelected_Click(sender As Object, e As EventArgs) Handles ButtonHideSelected.Click
        FormPurchase.Selectallitem(4)
    End Sub

    Private Sub ButtonHideUnSelected_Click(sender As Object, e As EventArgs) Handles ButtonHideUnSelected.Click
        FormPurchase.Selectallitem(5)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        FormPurchase.Selectallitem(6)
    End Sub

    Private Sub txtFind_GotFocus(sender As Object, e As EventArgs) Handles txtFind.GotFocus
        txtFind.SelectAll()
    End Sub

    Private Sub txtFind_KeyDown(sender As Object, e As KeyEventArgs) Handles txtFind.KeyDown
        ' Enter goes through PerformClick, so a keyboard search takes the same steps as clicking
        ' ButtonFind.
        If e.KeyCode = Keys.Enter Then
            ButtonFind.PerformClick()
        End If
    End Sub

    Private Sub txtFind_TextChanged(sender As Object, e As EventArgs) Handles txtFind.TextChanged

    End Sub
End Class
End Namespace
