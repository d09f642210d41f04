' Fills the form's Sys_log_All table through FillBy1 with a wildcard text pattern, for all
' matching log rows or for one customer id.
Namespace tienda_Sql
Public Class FormCusPuntoReport
    Private Sub FormCusPuntoReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
    Friend Sub allLog()
        Try
            Sys_log_AllTableAdapter.FillBy1(JalvitiaDataSet.Sys_log_All, "%客户PUNTO%")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub SomeOneLog(cid As Integer)
        Try
            ' With cid 5 the pattern is %扣除客户[[]5]%, where [[] matches a literal bracket, so rows
            ' containing 扣除客户[5] match.
            Sys_log_AllTableAdapter.FillBy1(JalvitiaDataSet.Sys_log_All, "%扣除客户[[]" & cid & "]%")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
End Namespace
