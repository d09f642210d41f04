' A chat window that hands its work to a SignalRService and shows that service's state through
' data binding. On load it fills in missing chat settings, takes the service from the app's
' service provider, and binds the title, message box, name boxes, grid and picture box to the
' service and its settings. After that, buttons, the Enter key and menu items only call service
' methods: send a chat message, send a file or screenshot, or reconnect. Received files are opened
' from the picture box or the local "files" folder.
Imports System.IO
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.Helpers
Imports DORVOLIO.Services
Imports DORVOLIO.win.Util
Imports FreeSql
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Win32

Namespace tienda_Sql
Public Class FormSignalRClient
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Runs after InitializeComponent because it walks controls that must already exist.
        HiDpiForeachPanelControls(Me)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Assigned in Load, so it stays Nothing until the form has loaded.
    ''' </summary>
    Protected signalRService As SignalRService
    ''' <summary>
    ''' Resolved during field initialization when the form is constructed, so App.serviceProvider
    ''' must already be built by then.
    ''' </summary>
    Protected 公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)

    ''' <summary>
    ''' Defaults are set before binding so the bound name boxes show them; the two-argument If
    ''' replaces only Nothing, so an empty string is kept.
    ''' </summary>
    Private Sub FormSignalRClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        公共.appSetting.ChatUserName = If(公共.appSetting.ChatUserName, Guid.NewGuid().ToString())
        公共.appSetting.GroupName = If(公共.appSetting.GroupName, "testdemo")
        signalRService = App.serviceProvider.GetRequiredService(Of SignalRService)
        绑定设置项(Me, NameOf(Me.signalRService.NewMessage), propertyName绑定.Text, signalRService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(TextBoxSentMessage, NameOf(signalRService.UserMessage), propertyName绑定.Text, signalRService, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(TextBoxUserName, NameOf(AppSetting.ChatUserName), propertyName绑定.Text, signalRService.公共.appSetting, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(TextBoxGroupName, NameOf(AppSetting.GroupName), propertyName绑定.Text, signalRService.公共.appSetting, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(DataGridView1, NameOf(SignalRService.MessagesListBL), propertyName绑定.DataSource, signalRService, DataSourceUpdateMode.OnPropertyChanged, False)
        ' The picture box's Image follows the service's Bmp, with formatting enabled.
        PictureBox1.DataBindings.Add(New Binding(NameOf(PictureBox1.Image), signalRService, NameOf(signalRService.Bmp), True))

        ' Sets the two column titles, fill auto-sizing and full-row selection after the grid's
        ' DataSource is bound.
        Me.DataGridView1.MethodTransGridViewTitle(Nothing, New String() {"user", "message|400"}, Nothing, Nothing, 2, DataGridViewColumnSortMode.Automatic, Nothing, Nothing, "", DataGridViewAutoSizeColumnsMode.Fill, Nothing, 1, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)


    End Sub


    Private Sub ButtonSent_Click(sender As Object, e As EventArgs) Handles ButtonSent.Click
        ' The binding updates on every property change, so the service already holds the typed
        ' text when this runs.
        signalRService.聊天(Nothing)

    End Sub

    Private Sub TextBoxSentMessage_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxSentMessage.KeyDown
        ' Only Enter sends; e.Handled is not set, so the key still reaches the text box.
        If e.KeyCode = Keys.Enter Then
            signalRService.聊天(Nothing)
        End If
    End Sub

    Private Sub 发送文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 发送文件ToolStripMenuItem.Click
        发送文件()
    End Sub

    Private Sub 已接受文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 已接受文件ToolStripMenuItem.Click
        已接受文件()
    End Sub

    Private Sub 已接受文件()
        ' "files" is relative and resolves against the process's current directory; it is created
        ' first so the folder can be opened.
        If Not Directory.Exists("files") Then
            Directory.CreateDirectory("files")
        End If
        Process.Start("files")
    End Sub

    Private Sub 发送文件()
        Dim fileName = openFileDialog()
        signalRService.发送文件(fileName)
    End Sub

    ''' <summary>
    ''' The file chosen to send (the WinForms dialog: under Mono there is no WPF); Nothing when
    ''' the dialog is cancelled.
    ''' </summary>
    Private Function openFileDialog() As String
        Dim dlg = New OpenFileDialog()
        dlg.Filter = "All files (*.*)|*.*"
        If dlg.ShowDialog() = DialogResult.OK Then
            Return dlg.FileName
        End If
        Return Nothing
    End Function

    Private Sub 打开文件()
        ' If ReciveFile is Nothing, ?. gives Nothing, which If treats as False, so nothing opens.
        If signalRService.ReciveFile?.Exists Then
            Process.Start(signalRService.ReciveFile.FullName)
        End If
    End Sub

    Private Sub 连接ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 连接ToolStripMenuItem.Click
        ' Reconnects using this form's shared GlobalValue.
        signalRService.connectAgain(公共)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        打开文件()
    End Sub

    ''' <summary>
    ''' Async Sub because it is an event handler; the capture runs synchronously and only the send
    ''' is awaited.
    ''' </summary>
    Private Async Sub 截屏ToolStripMenuItem_ClickAsync(sender As Object, e As EventArgs) Handles 截屏ToolStripMenuItem.Click
        Dim capture = New CaptureScreen()
        Dim filepath = capture.录屏(公共.UserName)
        Await signalRService.发送截屏(filepath)
    End Sub
End Class
End Namespace
