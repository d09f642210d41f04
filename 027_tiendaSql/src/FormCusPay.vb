' Shows a report viewer in print-layout mode on load, ignoring any error from that switch.
Imports Microsoft.Reporting.WinForms
Namespace tienda_Sql
Public Class FormCusPay
    Private Sub FormCusPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
