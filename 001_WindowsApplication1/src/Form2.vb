''' <summary>
''' The camera tool's window: shows the capture window of <see cref="Cam"/> and grabs a picture or
''' records a sequence into files beside the program.
''' </summary>
Public Class Form2
    Inherits Form
    Private WithEvents PictureBoxCam As New PictureBox
    Friend WithEvents ButtonStart As New Button
    Friend WithEvents ButtonStop As New Button
    Friend WithEvents ButtonGrab As New Button
    Friend WithEvents ButtonKinescope As New Button
    Friend LabelStatus As New Label
    Friend CamDevice As Cam

    Public Sub New()
        Me.Text = "Cam"
        Me.ClientSize = New Size(340, 320)
        PictureBoxCam.SetBounds(10, 10, 320, 240)
        PictureBoxCam.BorderStyle = BorderStyle.FixedSingle
        Dim x As Integer = 10
        For Each b As Button In {ButtonStart, ButtonStop, ButtonGrab, ButtonKinescope}
            b.SetBounds(x, 258, 75, 25)
            x += 80
        Next
        ButtonStart.Text = "Start"
        ButtonStop.Text = "Stop"
        ButtonGrab.Text = "Grab"
        ButtonKinescope.Text = "Kinescope"
        LabelStatus.SetBounds(10, 290, 320, 20)
        Me.Controls.AddRange(New Control() {PictureBoxCam, ButtonStart, ButtonStop, ButtonGrab, ButtonKinescope, LabelStatus})
    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        CamDevice = New Cam(PictureBoxCam.Handle, 0, 0, PictureBoxCam.Width, PictureBoxCam.Height)
    End Sub

    Private Sub Run(ByVal action As Action, ByVal done As String)
        Try
            action()
            LabelStatus.Text = done
        Catch ex As Exception
            LabelStatus.Text = ex.Message
        End Try
    End Sub

    Private Sub ButtonStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonStart.Click
        Run(AddressOf CamDevice.Start, "Start")
    End Sub

    Private Sub ButtonStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonStop.Click
        Run(AddressOf CamDevice.Stop, "Stop")
    End Sub

    Private Sub ButtonGrab_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonGrab.Click
        Dim path As String = IO.Path.Combine(Application.StartupPath, Now.ToString("yyyyMMddHHmmss") & ".bmp")
        Run(Sub() CamDevice.GrabImage(path), path)
    End Sub

    Private Sub ButtonKinescope_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonKinescope.Click
        If ButtonKinescope.Text = "Kinescope" Then
            Dim path As String = IO.Path.Combine(Application.StartupPath, Now.ToString("yyyyMMddHHmmss") & ".avi")
            Run(Sub() CamDevice.Kinescope(path), path)
            ButtonKinescope.Text = "StopKinescope"
        Else
            Run(AddressOf CamDevice.StopKinescope, "StopKinescope")
            ButtonKinescope.Text = "Kinescope"
        End If
    End Sub

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Run(AddressOf CamDevice.Stop, "Stop")
    End Sub
End Class
