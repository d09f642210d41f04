' Prints a test label when the Print button is clicked, sending values from the saved settings to
' TSCLIB_DLL.printBarCode.
Namespace tienda_Sql
Public Class FormTSC

    Private Sub print_Click(sender As Object, e As EventArgs) Handles Print.Click
        Try
            ' Disabled during the job so repeated clicks can't start another; Finally re-enables
            ' it even if printing fails.
            Me.Print.Enabled = False
            Call DoPrint()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            Me.Print.Enabled = True
        End Try
    End Sub

    Private Sub DoPrint()

        ' Values go in this fixed order; only the quantity needs converting to a string.
        Dim cmd() As String = {My.Settings.tscTestName, My.Settings.tscTestBarcode, My.Settings.tscTestPrice, CStr(My.Settings.tscTestQty), My.Settings.tscTestUsercode}
        WindowsFormsPrint.TSCLIB_DLL.printBarCode(cmd, Nothing)
    End Sub
End Class
End Namespace
