' Closes on the close picture's click and moves the window while the title label or QR picture is
' dragged; the message handling also makes client-area hits act as caption hits.
Namespace tienda_Sql
Public Class FormPhotos
    ''' <summary>
    ''' Mouse-down offset inside the pressed control; (0,0) means no drag is in progress.
    ''' </summary>
    Dim pointStart As New Point(0, 0)
    Private Sub picClose_Click(sender As Object, e As EventArgs) Handles picClose.Click
        Me.Close()
    End Sub
    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case &HD, &HE, &H14, &H4E
                MyBase.WndProc(m)
            Case &H84
                DefWndProc(m)
                ' A client-area hit-test result (1) is reported as caption (2), so the system
                ' itself drags the window.
                If m.Result.ToInt32() = 1 Then m.Result = New IntPtr(2)
            Case &HA3
            Case Else
                MyBase.WndProc(m)
        End Select
    End Sub

    Private Sub lbTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles lbTitle.MouseDown, picQRcode.MouseDown
        With pointStart
            .X = e.X
            .Y = e.Y
        End With
    End Sub

    Private Sub lbTitle_MouseMove(sender As Object, e As MouseEventArgs) Handles lbTitle.MouseMove, picQRcode.MouseMove
        ' Pressed at (10,5) and moved to (14,7), the form shifts by (4,2); a press at X=0 never
        ' drags.
        If pointStart.X > 0 Then Me.Location = Me.Location + CType(e.Location, Size) - CType(pointStart, Size)
    End Sub

    Private Sub lbTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles lbTitle.MouseUp, picQRcode.MouseUp
        pointStart = New Point(0, 0)
    End Sub

End Class
End Namespace
