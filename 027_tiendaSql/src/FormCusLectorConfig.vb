' Lets the user choose the barcode reader's serial port and see scanned codes. Button1 starts the
' reader thread and the timer. Each tick moves the shared barcodeFromSerialPort text into
' ListBox1, restarts the thread if it has stopped, and re-arms itself. Closing saves the chosen
' port and sets stop_readfromserialport, which ends the loop.
Namespace tienda_Sql
Public Class FormCusLectorConfig

    '关闭时保存串口设置并停止读取
    Private Sub FormCusLectorConfig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        My.Settings.LectorSerialPort = DSP_ListBoxSerialPortNames.Text
        My.Settings.Save()
        ' After this, the next tick leaves the timer disabled.
        stop_readfromserialport = True
        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormCusLectorConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' "NO" is always the first choice, ahead of the detected ports.
        DSP_ListBoxSerialPortNames.Items.Add("NO")
        For Each sp As String In My.Computer.Ports.SerialPortNames
            DSP_ListBoxSerialPortNames.Items.Add(sp)
        Next
        DSP_ListBoxSerialPortNames.Text = My.Settings.LectorSerialPort
    End Sub

    Private Sub TimerLectorSerialPort_Tick(sender As Object, e As EventArgs) Handles TimerLectorSerialPort.Tick
        ' The timer stays off while the tick runs, and is turned back on only at the end.
        TimerLectorSerialPort.Enabled = False
        TimerLectorSerialPort.Interval = 30
        If (barcodeFromSerialPort.Length > 0) Then
            ListBox1.Items.Add(barcodeFromSerialPort)
            ' Clearing the buffer keeps the same code from being listed twice.
            barcodeFromSerialPort = ""
        End If
        If (stop_readfromserialport = False) Then
            If (barcodeLoop4.IsAlive = False) Then
                StartBarcodeFromSerialPortT()
            End If
            TimerLectorSerialPort.Enabled = True
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TimerLectorSerialPort.Enabled = True
        StartBarcodeFromSerialPortT()
    End Sub


End Class
End Namespace
