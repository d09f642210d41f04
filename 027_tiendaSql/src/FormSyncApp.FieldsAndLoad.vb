' Sets up the form's picture folders from settings on load, then starts two background threads
' that each hand work back to the UI thread with Invoke. One runs Init and the other runs
' Calc_size, which writes web and database image statistics into status labels. Shared fields such
' as the picture paths, counters and flags are set here for the form's other methods.
Imports System.IO
Imports System.Text
Imports System.Threading
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits System.Windows.Forms.Form

    Private picpath$ = ModuleMain.AppPath & "\Bakup\Photo\" '产品图片存放目录，在设置窗体可更改
    Private picpathexp1 As String = ModuleMain.AppPath & "\Bakup\Photo\" '导出产品图片的后台目录，不在设置窗体更改

    Dim ftpPath As String = My.Computer.FileSystem.SpecialDirectories.Desktop() & "\FTP"    'ftp本窗体上传
    Dim watch As New Stopwatch()
    Private Percent As Integer = 0
    Private StopUpload As Boolean = False
    Private uploadsucess As Integer = 0
    Private upload_bigPic As Integer = 0     '超过大小的图片数量
    Private upload_skip As Integer = 0
    Private remindSecounds As Integer = 0
    Dim PictureBoxArray As New ArrayList
    Dim LinkBoxArray As New ArrayList
    Friend pcode As String = ""
    Dim md5listUpdateLocalFile$ = "" 'id为空
    Dim RecoresUpdateLocalFile As Integer = 0
    Friend productPhotoSyncNameMd5 As Boolean = False '导入/更新本地产品图片的时候，使用图片的md5，作为本地图片的文件名，前提1手机已上传就好
    Dim Recores1 As Integer = 0
    Private serverVer$ = ""
    Private picSizetxt As String = ""
    Private isloading As Boolean = True
    Private PhotoSyncNameMd5 As Boolean = True
    Dim builderScanfile As StringBuilder = New StringBuilder()
    Dim pcount As Integer = 999      '清理冗余图片文件
    ''' <summary>
    ''' GetRequiredService throws if POSLogService is not registered, so the form fails at
    ''' construction instead of at first log call.
    ''' </summary>
    Friend _log As POSLogService = CType(App.serviceProvider, IServiceProvider).GetRequiredService(Of POSLogService)()

    ''' <summary>
    ''' Validate commits the current cell, and EndEdit pushes the row into the dataset; only then
    ''' can the adapter's Update see and write the ProductsRemote changes.
    ''' </summary>
    Private Sub ProductsRemoteBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) '保存图片单元数据库表
        Validate()
        Me.ProductsRemoteBindingSource.EndEdit()
        Me.ProductsRemoteTableAdapter.Update(Me.JalvitiaDataSet.ProductsRemote)
    End Sub

    Public Sub New()
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Friend retry_updatosUser As Integer = 0
    Private Sub FormSyncApp_Load(sender As Object, e As EventArgs) Handles Me.Load
        AddHandler ProductsRemoteDataGridView.RowPostPaint, AddressOf DORVOLIO.DataGridViewExtension.DGV显示序号 '显示行序号
        Me.SuppliersTableAdapter.Fill(Me.JalvitiaDataSet.Suppliers)
        ' A trailing backslash is added so file names can be appended directly; an empty setting
        ' keeps the default folder.
        If My.Settings.ProductsPicPath.Length > 0 Then picpath = My.Settings.ProductsPicPath & "\"

        If My.Settings.ProductsPicPathExp.Length > 0 Then picpathexp1 = My.Settings.ProductsPicPathExp & "\"


        ' Both threads are background threads, so they do not keep the process alive after the
        ' form closes; their only job is to Invoke back, which lets Load finish before Init and
        ' Calc_size run.
        Dim o As New Thread(AddressOf Startinit)
        o.IsBackground = True
        o.Start()
        Dim p As New Thread(AddressOf Startcalc_size)
        p.IsBackground = True
        p.Start()
    End Sub
    Private Sub Startcalc_size() '统计图片大小
        Try

            ' Calc_size touches status labels, so it must run on the UI thread; errors such as a
            ' disposed form are swallowed.
            Invoke(New calc_sizeDelegate(AddressOf Calc_size))
        Catch ex As Exception

        End Try
    End Sub
    Dim loadingbg As String = ModuleMain.AppPath & "\Bakup\Photo\home\loadingBG-b.png"
    Dim loadingbgipad As String = ModuleMain.AppPath & "\Bakup\Photo\home\loadingBG-ipad.png"

    Private Sub Calc_size()

        ' Without an upload URL, neither the web file info nor the database sizes are shown.
        If My.Settings.URL_upload_to_web_HttpPath.Length = 0 Then
            ToolStripStatusLabel3.Text = ("未正确设置")
            Exit Sub
        End If
        Try
            ToolStripStatusLabel7.Text = GetHttpFile(My.Settings.URL_upload_to_web_HttpPath & "/files.php", "")
        Catch ex As Exception

        End Try

        Try
            ' 1024*500 is 512,000 bytes (500 KB), and this count and the size sum below
            ' use the same limit, so the two figures cover the same rows.
            Dim jsonResult$ = SQL_quiry1("SELECT count(*) FROM Products where DATALENGTH([Image])>1024*500", True, False) '大于500kb的图片
            Dim picSize500kM$ = SQL_quiry1("SELECT sum( cast(isnull(DATALENGTH([Image]),0) as bigint)  ) as ImageLength   FROM Products where DATALENGTH([Image])>1024*500", True, False) '计算大于500K的图片总体积
            ' SUM over no matching rows returns nothing, which becomes "0" here so the label still
            ' shows a number.
            If picSize500kM.Length = 0 Then picSize500kM = "0"
            Dim picSizeM$ = SQL_quiry1("SELECT sum( cast(isnull(DATALENGTH([Image]),0) as bigint)  ) as ImageLength  FROM Products where DATALENGTH([Image])>0", True, False)  '图片总体积

            ' Byte totals become megabytes, e.g. 5242880 / 1024 / 1024 = 5; "0" and empty are left
            ' as they are.
            If picSizeM <> "0" And picSizeM <> "" Then
                picSizeM = FormatNumber_SaleDiamelBits2(picSizeM / 1024 / 1024)
            End If
            If picSize500kM <> "0" And picSize500kM <> "" Then
                picSize500kM = FormatNumber_SaleDiamelBits2(picSize500kM / 1024 / 1024)
            End If
            ' The label shows total megabytes, then the count of images over 500 KB in brackets,
            ' then their megabytes.
            picSizetxt = "图片" & picSizeM & "M >500k:[" & jsonResult & "]" & picSize500kM & "M"
            ToolStripStatusLabelPsize.Text = picSizetxt
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Startinit()
        Try

            Invoke(New initDelegate(AddressOf Init))
        Catch ex As Exception

        End Try
    End Sub


End Class
End Namespace
