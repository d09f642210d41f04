' Computes a running total of SubTotal1 down the customer-log grid, shows it in Suma1 and writes
' it to the suma column of each row's cus_log record. Load fills the grid for the customer in cid,
' which must be set first, then runs the pass and closes the form; Button1 repeats the pass.
Namespace tienda_Sql
Public Class FormCusLog2
    Public cid As Integer
    Private Sub FormCusLog2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Dim SUM1 As Double
        Try
            Me.Cus_logTableAdapter.Fillby(Me.JalvitiaDataSet.cus_log, cid)
            For i As Integer = 0 To Cus_logDataGridView.RowCount - 1
                Try
                    ' A row that fails conversion or update is skipped by the empty catch, keeping
                    ' the prior total; subtotals 10, 5 and 2.5 give 10, 15, 17.5.
                    SUM1 = Convert.ToDouble(Cus_logDataGridView.Rows(i).Cells("SubTotal1").Value) + SUM1
                    Cus_logDataGridView.Rows(i).Cells("Suma1").Value = SUM1
                    SQL_quiry1("Update cus_log set suma=" & SUM1.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where ID=" & Cus_logDataGridView.Rows(i).Cells("ID1").Value.ToString, False, False)
                Catch ex1 As Exception
                End Try
            Next
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim SUM1 As Double
        For i As Integer = 0 To Cus_logDataGridView.RowCount - 1
            Try
                SUM1 = Convert.ToDouble(Cus_logDataGridView.Rows(i).Cells("SubTotal1").Value) + SUM1
                Cus_logDataGridView.Rows(i).Cells("Suma1").Value = SUM1
                SQL_quiry1("Update cus_log set suma=" & SUM1.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where ID=" & Cus_logDataGridView.Rows(i).Cells("ID1").Value.ToString, False, False)
            Catch ex1 As Exception
            End Try
        Next
    End Sub
End Class
End Namespace
