' Chat window over a TCP client. It connects to a fixed server on load, sends a name-tagged
' handshake once connected, and shows an ID taken from the server's CHK reply. Text sent with
' Enter goes out as name, tab, message and shows right-aligned, while other incoming text shows
' left-aligned. Socket events may arrive off the UI thread, so display updates go through Invoke.
Imports DSAPI.网络.Socket传输_Tcp
Namespace tienda_Sql
Public Class FormChatOnline
    Private WithEvents Client As New 客户端

    Private Sub Form1_Load(sender As System.Object,
                           e As System.EventArgs) _
    Handles MyBase.Load

        连接()
        Timer1.Interval = 60000
        Timer1.Enabled = True
        ' An empty name is replaced by the computer name.
        If My.Settings.MyName.Length = 0 Then
            My.Settings.MyName = My.Computer.Name
        End If


    End Sub


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) _
    Handles Timer1.Tick

    End Sub


    Private Sub 连接()
        With Client
            .服务端IP = "203.0.113.10"
            .服务端端口 = 34600 : .连接服务端()
        End With
    End Sub


    Private Sub Client_服务端连接成功() _
   Handles Client.服务端连接成功
        Me.Text = "服务端连接成功"
        ' The handshake is the TextBox1 text, a tab, then CHK. Replies starting with CHK are sent
        ' to the ID label.
        Client.发送文本(TextBox1.Text & vbTab & "CHK", System.Text.Encoding.Default) ' 发送数据
    End Sub

    Private Sub 发送()
        ' Reconnects before sending when the link is down.
        If Not Client.服务器已连接 Then 连接()
        Client.发送文本(TextBox1.Text & vbTab & TextBoxSent.Text, System.Text.Encoding.Default)
        setText(1, TextBoxSent.Text)
        TextBoxSent.Text = ""

    End Sub

    Private Sub Client_出错(出错信息 As String) _
    Handles Client.出错
        Me.Text = "服务端连接出错:" & 出错信息
    End Sub

    Private Sub Client_连接超时() _
    Handles Client.连接超时
        Me.Text = "服务端连接超时"
    End Sub
    Public Delegate Sub setTextGetBack(arg1 As Integer, arg2 As String)
    Private Sub setText(arg1 As Integer, arg2 As String)
        ' Called from socket events, so it re-invokes itself on the UI thread. An arg1 of 1
        ' right-aligns the bubble, and any other value left-aligns it.
        If flpChat.InvokeRequired Then
            Dim d As setTextGetBack = New setTextGetBack(AddressOf setText)
            Me.Invoke(d, New Object() {arg1, arg2})
        Else
            Try
                Dim val = New UcChat()
                val.Width = flpChat.Width - 40
                val.LabelMsg.Text = arg2
                val.LabelMsg.TextAlign = If(arg1 = "1", System.Drawing.ContentAlignment.MiddleRight, System.Drawing.ContentAlignment.MiddleLeft)
                flpChat.Controls.Add(val)
                ' An oversized Y scrolls to the bottom, because WinForms clamps the position.
                flpChat.AutoScrollPosition = New Point(0, 99999)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub


    Public Delegate Sub setLabelIDGetBack(arg2 As String)
    Private Sub setLabelID(arg2 As String)
        If LabelID.InvokeRequired Then
            Dim d As setLabelIDGetBack = New setLabelIDGetBack(AddressOf setLabelID)
            Me.Invoke(d, New Object() {arg2})
        Else
            ' Removes every CHK, leaving the ID.
            LabelID.Text = arg2.Replace("CHK", "")
        End If
    End Sub

    Private Sub Client_收到消息(Bts() As Byte) _
    Handles Client.收到消息
        Dim str = Client.提取有效文本(Bts, System.Text.Encoding.Default)
        If str.StartsWith("CHK") Then
            setLabelID(str)
        Else
            setText(0, str)
        End If

    End Sub

    Private Sub TextBoxSent_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxSent.TextChanged

    End Sub

    Private Sub TextBoxSent_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBoxSent.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key keeps Enter out of the text box. Toggling the timer restarts its
            ' 60-second countdown.
            e.SuppressKeyPress = True
            发送()
            Timer1.Enabled = False
            Timer1.Interval = 60000
            Timer1.Enabled = True
        End If


    End Sub
End Class
End Namespace
