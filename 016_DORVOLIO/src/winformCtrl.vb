' Gathers WinForms helpers: drawing quality for a Graphics, a form background colour from stored
' settings, a ReportViewer bound to one data source, detection and installation of two barcode
' fonts, thread-aware property changes, a progress bar update, and reading a grid row's fjson cell
' into model objects. Grid layout and control translation are passed through to
' DataGridViewExtensions and i18nExtensions. CopyBarcodeFont wraps Chkfonts, so that a failed
' check or install opens the font and program folders for manual copying.
Imports System.ComponentModel
Imports DORVOLIO.vb
Imports DORVOLIO.vb.WindowAPI
Imports DORVOLIO.Extensions
Imports DORVOLIO.Winforms

Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Drawing2D

Imports System.Drawing.Text
Imports System.Drawing.Printing


Public Class winformCtrl

    Private Shared AppPath As String = Application.StartupPath

    Friend Shared resources As System.ComponentModel.ComponentResourceManager

    Public Shared Sub SetGDIHigh(ByVal g As Graphics)

        '防止锯齿
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        '控制图片质量  
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        '减少失真  
        g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

    End Sub

    ''' <summary>
    ''' The colour name comes from the TransString entry of the given settings key; XXXX, empty and
    ''' Transparent leave the background unchanged, and any exception is ignored.
    ''' </summary>
    Public Shared Sub setBackColor(ByVal formA As Object, ByVal BGcfg As String)
        Try
            Dim transs As String = MsSQL.GetSettings(BGcfg, "TransString")
            If transs <> "XXXX" AndAlso transs <> "" AndAlso transs <> "Transparent" Then
                ' formA is typed Object, so BackColor is set by late binding and any object with a
                ' settable BackColor is accepted.
                formA.BackColor = Color.FromName(transs)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds a ReportViewer whose single data source is named ReportDataSourceName; for a local
    ''' report that name has to match the dataset name in the embedded report, or the report cannot
    ''' find its data.
    ''' </summary>
    Public Shared Function init(ByVal ReportDataSourceName As String, ByVal ReportDataSourceDIYValueBindingSource As BindingSource, ByVal Resources As ComponentModel.ComponentResourceManager, ByVal rdlcFileName As String) As ReportViewer
        Dim ReportViewerDIY As New Microsoft.Reporting.WinForms.ReportViewer()
        Dim ReportDataSource1 As New Microsoft.Reporting.WinForms.ReportDataSource()

        ReportViewerDIY.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewerDIY.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ReportViewerDIY.DocumentMapWidth = 48
        ReportDataSource1.Name = ReportDataSourceName
        ReportDataSource1.Value = ReportDataSourceDIYValueBindingSource
        ReportViewerDIY.LocalReport.DataSources.Add(ReportDataSource1)
        ReportViewerDIY.LocalReport.ReportEmbeddedResource = rdlcFileName
        ' Properties stored under the ReportViewerDIY key are applied from the caller's resources
        ' before the name is set, so the Name assignment below takes precedence.
        Resources.ApplyResources(ReportViewerDIY, "ReportViewerDIY")
        ReportViewerDIY.Name = "ReportViewer"
        ReportViewerDIY.BringToFront()

        ' The viewer is returned without a parent; the caller has to add it to a control
        ' collection for it to appear.
        Return ReportViewerDIY

    End Function
    '复制条码字体到系统
    Public Shared Sub CopyBarcodeFont()

        ' Any exception from the font check or the installer lands in the catch below.
        Try
            Chkfonts()

        Catch ex As Exception
            MsgBox("错误：" + vbCrLf + ex.Message & vbCrLf & "系统将打开字体文件夹，手工复制安装字体。")
            ' The Fonts folder is found by replacing system32 in the system folder path, e.g.
            ' C:\Windows\system32 becomes C:\Windows\Fonts; the program folder is opened alongside
            ' it.
            System.Diagnostics.Process.Start(Environment.GetFolderPath(System.Environment.SpecialFolder.System).Replace("system32", "Fonts"))
            System.Diagnostics.Process.Start(AppPath)
        End Try

    End Sub

    '检测并复制条码字体
    Public Shared Sub Chkfonts()
        Dim chk128 As Boolean = False
        Dim chk39 As Boolean = False
        ' InstalledFontCollection lists the families installed at the time it is created.
        Dim myFonts As New InstalledFontCollection() '列出系统已有的字体
        Dim myFontFamilies() As FontFamily = myFonts.Families()
        For Each myFontFamily As FontFamily In myFontFamilies
            If myFontFamily.Name = "C39HrP24DmTt" Then
                chk39 = True
            ElseIf myFontFamily.Name = "Code 128" Then 'Code 128
                chk128 = True
            End If
        Next myFontFamily

        ' The installer runs when either of the two families is missing.
        If Not chk128 Or Not chk39 Then

            MsgBox("需要安装或修复条码字体,修复后请重启本程序再次检测。")

            Try
                ' Old font files are deleted first, each in its own Try, so a missing or locked
                ' file does not stop the install.
                Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(Environment.GetFolderPath(System.Environment.SpecialFolder.System).Replace("system32", "Fonts") & "\C39HrP24DmTt.TTF")
            Catch ex As Exception

            End Try
            Try
                Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(Environment.GetFolderPath(System.Environment.SpecialFolder.System).Replace("system32", "Fonts") & "\code128.ttf")
            Catch ex As Exception

            End Try

            Dim path As String = Environment.GetFolderPath(System.Environment.SpecialFolder.System)

            Dim psi As New System.Diagnostics.ProcessStartInfo()
            ' The installer package is expected in the Fonts subfolder of the program folder;
            ' Process.Start opens it through its file association.
            psi.FileName = AppPath & "\Fonts\SetupFonts.msi"
            Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start(psi)
            p.WaitForInputIdle()

            ' The method blocks until the installer process exits.
            p.WaitForExit()

        End If

    End Sub

    ''' <summary>
    ''' Lays out a grid for display: hidden, shown ("name|width"), number and extra columns,
    ''' sorting, sizing and selection; see FormExtensions.GenDgv, which does the work.
    ''' </summary>
    Public Shared Function MethodTransGridViewTitle(GridViewA As DataGridView, Optional HideColumn As String() = Nothing, Optional ShowColumn As String() = Nothing, Optional NumberColumn As String() = Nothing, Optional AdditionalColumn As String() = Nothing, Optional FormatNumber As Integer = 2, Optional SortMode As DataGridViewColumnSortMode? = Nothing, Optional ReadOnlyColumn As String() = Nothing, Optional FrozenColumn As String() = Nothing, Optional Language As String = "", Optional AutoSizeColumnMode As DataGridViewAutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None, Optional taxlist As Object = Nothing, Optional dpirate As Double = 1, Optional BigFontColumn As String() = Nothing, Optional ShowColumns As Object = Nothing, Optional RowHeight As Integer = 0, Optional ShowNO As Boolean = False, Optional StyleColumn As String() = Nothing, Optional SelectionMode As DataGridViewSelectionMode = DataGridViewSelectionMode.FullRowSelect, Optional IsReadOnly As Boolean = True, Optional AllowUserToAddRows As Boolean = False) As DataGridView
        Return DataGridViewExtensions.MethodTransGridViewTitle(GridViewA, HideColumn, ShowColumn, NumberColumn, AdditionalColumn, FormatNumber, SortMode, ReadOnlyColumn, FrozenColumn, Language, AutoSizeColumnMode, taxlist, dpirate, BigFontColumn, ShowColumns, RowHeight, ShowNO, StyleColumn, SelectionMode, IsReadOnly, AllowUserToAddRows)
    End Function

    ''' <summary>
    ''' Translates a form or panel and its controls (i18nExtensions.TransTitleForeachPanelControls);
    ''' checktitleForce translates the title as checktitle does.
    ''' </summary>
    Public Shared Sub TransTitleForeachPanelControls(Controls1 As Control, Optional Language As String = "", Optional resources As ComponentResourceManager = Nothing, Optional checktitle As Boolean = True, Optional TransDgv As Boolean = True, Optional TransDgvHideCols As Boolean = False, Optional checktitleForce As Boolean = False)
        i18nExtensions.TransTitleForeachPanelControls(Controls1, Language, resources, checktitle OrElse checktitleForce, TransDgv, TransDgvHideCols)
    End Sub

    '通用和界面相关的修改函数
    Public Shared Sub 改UI(ByVal ctrl As Control, ByVal ctrlchilden As Object, ByVal 属性 As Object, ByVal 值 As Object)
        ' Off the UI thread the change is marshalled with Invoke, which waits until the UI thread
        ' has applied it; ctrl serves only for this thread test, while the property is set on
        ' ctrlchilden.
        If ctrl.InvokeRequired Then
            ctrl.Invoke(Sub() Reflections.通过反射获取设置属性值(ctrlchilden, 属性, 值, True))
        Else
            Reflections.通过反射获取设置属性值(ctrlchilden, 属性, 值, True)
        End If
    End Sub

    '通用和界面相关的修改函数
    Public Shared Sub 改UI(ByVal ctrl As System.Windows.Forms.Control, ByVal 属性 As Object, ByVal 值 As Object)
        ' Same as the overload above, but the property is set on ctrl itself.
        If ctrl.InvokeRequired Then
            ctrl.Invoke(Sub() Reflections.通过反射获取设置属性值(ctrl, 属性, 值, True))
        Else
            Reflections.通过反射获取设置属性值(ctrl, 属性, 值, True)
        End If
    End Sub

    Friend Shared Sub 进度条(ProgressBar1 As ProgressBar, ByVal Current As Integer, ByVal Total As Integer)
        ' Maximum is set first so Value is checked against the new range; a Current above Total,
        ' e.g. 5 of 3, still throws ArgumentOutOfRangeException.
        ProgressBar1.Maximum = Total
        ProgressBar1.Value = Current
    End Sub

    Public Shared Function CellToOrderDetailsfJson(dr As System.Windows.Forms.DataGridViewRow) As DORVOLIO.Models.OrderDetailsfJson
        ' Looking up a cell by column name throws ArgumentException when the grid has no fjson
        ' column; that happens before the Try and reaches the caller.
        Dim fJson As String = dr.Cells("fjson").ToString_("")
        Dim o As DORVOLIO.Models.OrderDetailsfJson
        Try
            ' Malformed JSON is caught and replaced with an empty model, and a null result, as an
            ' empty string gives, is replaced by the If below, so the method never returns
            ' Nothing.
            o = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DORVOLIO.Models.OrderDetailsfJson)(fJson)
        Catch ex As Exception
            o = New DORVOLIO.Models.OrderDetailsfJson
        End Try
        Return (If(o, New DORVOLIO.Models.OrderDetailsfJson))
    End Function

    Public Shared Function CellToPurchaseDetailsfJson(dr As System.Windows.Forms.DataGridViewRow) As DORVOLIO.Models.PurchaseDetailsfJson
        Dim fJson As String = dr.Cells("fjson").ToString_("")
        Dim o As DORVOLIO.Models.PurchaseDetailsfJson
        Try
            ' Same rules as CellToOrderDetailsfJson: malformed or empty fjson yields a new empty
            ' PurchaseDetailsfJson.
            o = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DORVOLIO.Models.PurchaseDetailsfJson)(fJson)
        Catch ex As Exception
            o = New DORVOLIO.Models.PurchaseDetailsfJson
        End Try
        Return (If(o, New DORVOLIO.Models.PurchaseDetailsfJson))
    End Function
End Class
