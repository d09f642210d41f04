''' <summary>The webcam tool (001): its buttons drive Cam through the webcam DLLs' stand-in, which has no camera.</summary>
Public Class CamTests
    <Fact>
    Public Sub StartGrabAndStopRunWithoutACamera()
        Using f As New WindowsApplication1.Form2()
            f.Show()
            f.ButtonStart.PerformClick()
            Assert.Equal("Start", f.LabelStatus.Text)
            f.ButtonGrab.PerformClick()
            Assert.EndsWith(".bmp", f.LabelStatus.Text)
            f.ButtonStop.PerformClick()
            Assert.Equal("Stop", f.LabelStatus.Text)
        End Using
    End Sub
End Class
