' Shows the log rows for one record number and lets the user step to neighbouring numbers. lOID
' fills the table by that number and remembers it in oid_1. The arrow links open a new window for
' the previous or next number, and the other link reloads the current one.
Imports DORVOLIO
Namespace tienda_Sql
Public Class FormSysLogAll_One_window
    Dim oid_1 As Integer
    Private Sub FormSysLogAll_OID_Load(sender As Object, e As EventArgs) Handles Me.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Public Sub lOID(oid As Integer)
        FormLoading.Show()
        ' DoEvents lets the loading form paint before the fill blocks the UI thread.
        My.Application.DoEvents()
        Try
            Sys_log_AllTableAdapter.FillBy(JalvitiaDataSet.Sys_log_All, oid)
            ' Set only after the fill succeeds, so a failed load keeps the previous number for the
            ' links.
            oid_1 = oid
            Load_Order_ID = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        FormLoading.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2Left.LinkClicked
        Try
            ' With oid_1 = 5, this opens a new window for 4 and leaves this one open.
            Load_Order_ID = oid_1 - 1
            Dim form As New FormSysLogAll_One_window
            form.Show()
            form.Text = form.Text & "  " & Load_Order_ID
            form.lOID(Load_Order_ID)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1Right.LinkClicked
        Try
            Load_Order_ID = oid_1 + 1
            Dim form As New FormSysLogAll_One_window
            form.Show()
            form.Text = form.Text & "  " & Load_Order_ID
            form.lOID(Load_Order_ID)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            lOID(oid_1)
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
