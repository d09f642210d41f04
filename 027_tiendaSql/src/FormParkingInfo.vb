' Shows parking information in a label, choosing Spanish or default text, and closes itself on a
' label click or timer tick.
Namespace tienda_Sql
Public Class FormParkingInfo
    Private Sub FormParkingInfo_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Checked on each activation, not once at load, so a changed language setting shows next
        ' time.
        If My.Settings.Language = "es-ES" Then
            Label1.Text = ClassParking.ParkingInfoES
        Else
            Label1.Text = ClassParking.ParkingInfo
        End If

    End Sub

    Private Sub FormParkingInfo_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Close()

    End Sub
End Class
End Namespace
