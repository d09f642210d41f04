Imports System.Drawing.Drawing2D

Namespace Forms
    ''' <summary>
    ''' A button with rounded corners, used by the search and date bars.
    ''' </summary>
    Public Class RoundButton
        Inherits Button

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Dim r As Integer = Math.Min(8, Math.Min(Width, Height) \ 2)
            If r < 1 Then Return
            Dim path As New GraphicsPath()
            path.AddArc(0, 0, r * 2, r * 2, 180, 90)
            path.AddArc(Width - r * 2, 0, r * 2, r * 2, 270, 90)
            path.AddArc(Width - r * 2, Height - r * 2, r * 2, r * 2, 0, 90)
            path.AddArc(0, Height - r * 2, r * 2, r * 2, 90, 90)
            path.CloseFigure()
            Region = New Region(path)
        End Sub
    End Class
End Namespace
