' Wraps the Video for Windows capture window from avicap32.dll so a form can show a live camera
' preview inside a host control, save single frames as bitmap files and record video to a file.
' The constructor only stores the host handle and placement. Start creates the capture child
' window, connects driver 0 and turns preview on, and every other method sends messages to that
' window's handle. Start must therefore run first. Stop disconnects the driver, destroys the
' window and clears the flag so that Start can run again.
Imports System.Runtime.InteropServices
Public Class Cam

    ''' <summary>
    ''' This is the ANSI entry point, so the window name is passed as bytes; it returns a zero
    ''' handle when the window cannot be created.
    ''' </summary>
    Private Declare Function capCreateCaptureWindowA Lib "avicap32.dll" _
   (ByVal lpszWindowName As Byte(), ByVal dwStyle As Integer, _
   ByVal x As Integer, ByVal y As Integer, _
   ByVal nWidth As Integer, ByVal nHeight As Integer, _
   ByVal hWndParent As IntPtr, ByVal nID As Integer) As IntPtr

    ''' <summary>
    ''' Capture messages report success as a nonzero result, which this declaration turns into True.
    ''' </summary>
    Private Declare Function SendMessage Lib "User32.dll" _
        Alias "SendMessage" _
   (ByVal hWnd As IntPtr, ByVal wMsg As Integer, _
   ByVal wParam As Integer, ByVal lParam As Long) As Boolean

    Private Declare Function capGetVideoFormat Lib "avicap32.dll" _
       (ByVal hWnd As IntPtr, ByVal psVideoFormat As IntPtr, _
       ByVal wSize As Integer) As Integer

    Private Declare Function DestroyWindow Lib "User32.dll" _
       (ByVal hWnd As IntPtr) As Boolean

   
    Const WM_USER As Integer = &H400
    Const WS_CHILD As Integer = &H40000000
    Const WS_VISIBLE As Integer = &H10000000
    ''' <summary>
    ''' Capture message IDs are offsets from WM_USER; for example, WM_CAP_DRIVER_CONNECT is
    ''' &amp;H400 + 10 = &amp;H40A and WM_CAP_STOP is &amp;H400 + 68 = &amp;H444.
    ''' </summary>
    Const WM_CAP_START As Integer = WM_USER
    Const WM_CAP_STOP As Integer = WM_CAP_START + 68
    Const WM_CAP_DRIVER_CONNECT As Integer = WM_CAP_START + 10
    Const WM_CAP_DRIVER_DISCONNECT As Integer = WM_CAP_START + 11
    Const WM_CAP_SAVEDIB As Integer = WM_CAP_START + 25
    Const WM_CAP_GRAB_FRAME As Integer = WM_CAP_START + 60
    Const WM_CAP_SEQUENCE As Integer = WM_CAP_START + 62
    Const WM_CAP_FILE_SET_CAPTURE_FILEA As Integer = WM_CAP_START + 20
    Const WM_CAP_SEQUENCE_NOFILE As Integer = WM_CAP_START + 63
    Const WM_CAP_SET_OVERLAY As Integer = WM_CAP_START + 51
    Const WM_CAP_SET_PREVIEW As Integer = WM_CAP_START + 50
    Const WM_CAP_SET_CALLBACK_VIDEOSTREAM As Integer = WM_CAP_START + 6
    Const WM_CAP_SET_CALLBACK_ERROR As Integer = WM_CAP_START + 2
    Const WM_CAP_SET_CALLBACK_STATUSA As Integer = WM_CAP_START + 3
    Const WM_CAP_SET_CALLBACK_FRAME As Integer = WM_CAP_START + 5
    Const WM_CAP_SET_SCALE As Integer = WM_CAP_START + 53
    Const WM_CAP_SET_PREVIEWRATE As Integer = WM_CAP_START + 52

    Public Const WM_CAP_GET_CAPSTREAMPTR = WM_CAP_START + 1
    Public Const WM_CAP_SET_CALLBACK_STATUS = WM_CAP_START + 3
    Public Const WM_CAP_SET_CALLBACK_YIELD = WM_CAP_START + 4
    Public Const WM_CAP_SET_CALLBACK_WAVESTREAM = WM_CAP_START + 7
    Public Const WM_CAP_GET_USER_DATA = WM_CAP_START + 8
    Public Const WM_CAP_SET_USER_DATA = WM_CAP_START + 9
    Public Const WM_CAP_DRIVER_GET_NAME = WM_CAP_START + 12
    Public Const WM_CAP_DRIVER_GET_VERSION = WM_CAP_START + 13
    Public Const WM_CAP_DRIVER_GET_CAPS = WM_CAP_START + 14
    Public Const WM_CAP_FILE_SET_CAPTURE_FILE = WM_CAP_START + 20
    Public Const WM_CAP_FILE_GET_CAPTURE_FILE = WM_CAP_START + 21
    Public Const WM_CAP_FILE_ALLOCATE = WM_CAP_START + 22
    Public Const WM_CAP_FILE_SAVEAS = WM_CAP_START + 23
    Public Const WM_CAP_FILE_SET_INFOCHUNK = WM_CAP_START + 24
    Public Const WM_CAP_FILE_SAVEDIB = WM_CAP_START + 25


    Public Const WM_CAP_EDIT_COPY = WM_CAP_START + 30

    Public Const WM_CAP_SET_AUDIOFORMAT = WM_CAP_START + 35
    Public Const WM_CAP_GET_AUDIOFORMAT = WM_CAP_START + 36
    Public Const WM_CAP_DLG_VIDEOFORMAT = WM_CAP_START + 41
    Public Const WM_CAP_DLG_VIDEOSOURCE = WM_CAP_START + 42
    Public Const WM_CAP_DLG_VIDEODISPLAY = WM_CAP_START + 43
    Public Const WM_CAP_GET_VIDEOFORMAT = WM_CAP_START + 44
    Public Const WM_CAP_SET_VIDEOFORMAT = WM_CAP_START + 45
    Public Const WM_CAP_DLG_VIDEOCOMPRESSION = WM_CAP_START + 46
    Public Const WM_CAP_GET_STATUS = WM_CAP_START + 54
    Public Const WM_CAP_SET_SCROLL = WM_CAP_START + 55
    Public Const WM_CAP_GRAB_FRAME_NOSTOP = WM_CAP_START + 61
    Public Const WM_CAP_SET_SEQUENCE_SETUP = WM_CAP_START + 64
    Public Const WM_CAP_GET_SEQUENCE_SETUP = WM_CAP_START + 65
    Public Const WM_CAP_SET_MCI_DEVICE = WM_CAP_START + 66
    Public Const WM_CAP_GET_MCI_DEVICE = WM_CAP_START + 67
    Public Const WM_CAP_ABORT = WM_CAP_START + 69
    Public Const WM_CAP_SINGLE_FRAME_OPEN = WM_CAP_START + 70
    Public Const WM_CAP_SINGLE_FRAME_CLOSE = WM_CAP_START + 71
    Public Const WM_CAP_SINGLE_FRAME = WM_CAP_START + 72

    'PALETTE Messages  
    Public Const WM_CAP_PAL_OPEN = WM_CAP_START + 80
    Public Const WM_CAP_PAL_SAVE = WM_CAP_START + 81
    Public Const WM_CAP_PAL_PASTE = WM_CAP_START + 82
    Public Const WM_CAP_PAL_AUTOCREATE = WM_CAP_START + 83
    Public Const WM_CAP_PAL_MANUALCREATE = WM_CAP_START + 84
    ' Callback Message IDs  
    Public Const WM_CAP_SET_CALLBACK_CAPCONTROL = WM_CAP_START + 85
    ''' <summary>
    ''' Marks the top of the capture message range, &amp;H400 + 85.
    ''' </summary>
    Public Const WM_CAP_END = WM_CAP_SET_CALLBACK_CAPCONTROL

    ''' <summary>
    ''' Capture window handle: zero until Start creates the window, and the target of every
    ''' SendMessage in this class.
    ''' </summary>
    Dim hWndC As IntPtr
    ''' <summary>
    ''' Start sets this before creating the window, so a failed creation still leaves it True and
    ''' later Start calls return at once until Stop resets it.
    ''' </summary>
    Private bStat As Boolean = False
    Private mControlPtr As IntPtr
    Private mWidth As Integer
    Private mHeight As Integer
    Private mLeft As Integer
    Private mTop As Integer

    ''' <summary>
    ''' Each dialog function shows the driver's own dialog through the capture window and returns
    ''' False when the driver does not offer that dialog.
    ''' </summary>
    Public Function capDlgVideoFormat() As Boolean
        Return SendMessage(hWndC, WM_CAP_DLG_VIDEOFORMAT, 0, 0)
    End Function

    Public Function capDlgVideoSource() As Boolean
        Return SendMessage(hWndC, WM_CAP_DLG_VIDEOSOURCE, 0, 0)
    End Function

    Public Function capDlgVideoDisplay() As Boolean
        Return SendMessage(hWndC, WM_CAP_DLG_VIDEODISPLAY, 0, 0)
    End Function

    Public Function capDlgVideoCompression() As Boolean
        Return SendMessage(hWndC, WM_CAP_DLG_VIDEOCOMPRESSION, 0, 0)
    End Function

    ''' <summary>
    ''' Only records the host window handle and a rectangle relative to that host; no capture window
    ''' exists until Start.
    ''' </summary>
    Public Sub New(ByVal handle As IntPtr, ByVal left As Integer, ByVal top As Integer, ByVal width As Integer, ByVal height As Integer)
        mControlPtr = handle
        mWidth = width
        mHeight = height
        mLeft = left
        mTop = top
    End Sub

    Public Sub Start()
        If bStat Then Exit Sub
        bStat = True
        Dim lpszName As Byte() = New Byte(99) {}
        hWndC = capCreateCaptureWindowA(lpszName, WS_CHILD Or WS_VISIBLE, _
                                        mLeft, mTop, mWidth, mHeight, mControlPtr, 0)
        If hWndC.ToInt32 <> 0 Then
            ' A zero lParam clears the video stream, error and status callbacks, so no managed
            ' delegates have to be kept alive for native code.
            SendMessage(hWndC, WM_CAP_SET_CALLBACK_VIDEOSTREAM, 0, 0)
            SendMessage(hWndC, WM_CAP_SET_CALLBACK_ERROR, 0, 0)
            SendMessage(hWndC, WM_CAP_SET_CALLBACK_STATUSA, 0, 0)
            ' The driver is connected before scale, rate and preview are set, because those
            ' settings act on the connected driver.
            SendMessage(hWndC, WM_CAP_DRIVER_CONNECT, 0, 0)
            ' Scale on stretches the captured image to the window's width and height.
            SendMessage(hWndC, WM_CAP_SET_SCALE, 1, 0)
            ' The preview interval is given in milliseconds: &H42 = 66 ms, about 15 frames per
            ' second.
            SendMessage(hWndC, WM_CAP_SET_PREVIEWRATE, &H42, 0)
            SendMessage(hWndC, WM_CAP_SET_OVERLAY, 1, 0)
            SendMessage(hWndC, WM_CAP_SET_PREVIEW, 1, 0)
        End If
    End Sub

    ''' <summary>
    ''' The driver is disconnected and the capture window destroyed; the next Start creates a new capture window.
    ''' </summary>
    Public Sub [Stop]()
        ' Disconnect is sent before the window is destroyed, because the message needs the window
        ' to still exist.
        SendMessage(hWndC, WM_CAP_DRIVER_DISCONNECT, 0, 0)
        DestroyWindow(hWndC)
        bStat = False
    End Sub

    Public Sub GrabImage(ByVal path As String)
        ' The path becomes a null-terminated ANSI string in unmanaged memory. SendMessage is
        ' synchronous, so the memory can be freed as soon as the save message returns.
        Dim nptr As IntPtr = Marshal.StringToHGlobalAnsi(path)
        ' Writes the frame currently in the capture buffer as a device-independent bitmap at that
        ' path.
        SendMessage(hWndC, WM_CAP_SAVEDIB, 0, nptr.ToInt64)
        Marshal.FreeHGlobal(nptr)
    End Sub

    ''' <summary>
    ''' Names the capture file, then starts streaming capture into it. The path buffer is freed
    ''' after the set-file message returns and before the sequence starts.
    ''' </summary>
    Public Sub Kinescope(ByVal path As String)
        Dim nptr As IntPtr = Marshal.StringToHGlobalAnsi(path)
        SendMessage(hWndC, WM_CAP_FILE_SET_CAPTURE_FILEA, 0, nptr.ToInt64)
        Marshal.FreeHGlobal(nptr)
        SendMessage(hWndC, WM_CAP_SEQUENCE, 0, 0)
    End Sub

    Public Sub StopKinescope()
        ' Ends a sequence begun by Kinescope; the driver stays connected and the window stays
        ' alive until Stop.
        SendMessage(hWndC, WM_CAP_STOP, 0, 0)
    End Sub

End Class
