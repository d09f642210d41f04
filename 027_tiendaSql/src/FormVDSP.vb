' Shows short status texts and alert texts pushed through MVVM Light's default Messenger. The
' constructor registers two handlers and starts the window minimized. Each message sets the label
' text and colour, then restores the window when the text is present or minimizes it when the text
' is empty. Clicking the label or the form minimizes it again, and closing unregisters the
' handlers so a later instance does not get duplicate deliveries.
Imports GalaSoft.MvvmLight.Messaging
Imports Microsoft.Extensions.Logging
Imports DORVOLIO.Services
Imports DORVOLIO.Models
Imports DORVOLIO.Model
Namespace tienda_Sql
Public Class FormVDSP
#Disable Warning BC42105 ' 函数无法将返回值转换为声明的返回类型，因为转换是缩小范围的转换
#Disable Warning BC42016 ' 不允许从类型“Object”隐式转换为“Integer”。
    Protected _公共 As GlobalValue
    Protected _state As SessionState
    Protected _logger As ILogger(Of FormVDSP)

    ''' <summary>
    ''' Receives its dependencies through the constructor and stays minimized until the first
    ''' non-empty message arrives.
    ''' </summary>
    Public Sub New(公共 As GlobalValue, state As SessionState, logger As ILogger(Of FormVDSP))
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用后添加任何初始化。
        注册消息()
        WindowState = FormWindowState.Minimized
        _公共 = 公共
        _state = state
        _logger = logger
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Sub 注册消息()
        '注册Messenger
        Messenger.Default.Register(Of POSDSP)(Me, "MessengerVDSP", Function(_POSDSP As POSDSP)
                                                                       _logger.LogTrace(_POSDSP.msg)
                                                                       ' When 清空 is true the label text is replaced;
                                                                       ' otherwise the message is appended, so label "A"
                                                                       ' plus msg "B" shows "AB".
                                                                       If _POSDSP.清空 = True Then
                                                                           LabelMSG.Text = _POSDSP.msg
                                                                       Else
                                                                           LabelMSG.Text &= _POSDSP.msg
                                                                       End If
                                                                       ' Resets the colour to black so that text written
                                                                       ' after a red alert does not stay red.
                                                                       LabelMSG.ForeColor = Color.Black
                                                                       ' Visibility follows only the incoming msg: an empty
                                                                       ' msg minimizes the window even when appended text
                                                                       ' remains in the label.
                                                                       If String.IsNullOrEmpty(_POSDSP.msg) Then
                                                                           WindowState = FormWindowState.Minimized
                                                                       Else
                                                                           WindowState = FormWindowState.Normal
                                                                       End If
                                                                       Return ""
                                                                   End Function)

        ' Alerts sent with the token "MessengerVDSPAlert" always replace the label text and show
        ' it in red.
        Messenger.Default.Register(Of String)(Me, "MessengerVDSPAlert", Function(message As String)
                                                                            LabelMSG.Text = message
                                                                            LabelMSG.ForeColor = Color.Red
                                                                            If String.IsNullOrEmpty(message) Then
                                                                                WindowState = FormWindowState.Minimized
                                                                            Else
                                                                                WindowState = FormWindowState.Normal
                                                                            End If
                                                                            Return ""
                                                                        End Function)
    End Sub

    Public Sub 注销事件和控件()
        ' Unregister(Me) removes both registrations made for this form instance.
        Messenger.Default.Unregister(Me) '注销MVVM消息服务
    End Sub

    Private Sub FormVDSP_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        注销事件和控件() 'VB.NET窗体关闭时先注销MVVM消息服务，防止二次进入窗体时的重复开启消息通道，同时注销事件和控件
    End Sub

    Private Sub LabelMSG_Click(sender As Object, e As EventArgs) Handles LabelMSG.Click, Me.Click
        WindowState = FormWindowState.Minimized
    End Sub
#Enable Warning BC42016 ' 不允许从类型“Object”隐式转换为“Integer”。
#Enable Warning BC42105 ' 函数无法将返回值转换为声明的返回类型，因为转换是缩小范围的转换
End Class
End Namespace
