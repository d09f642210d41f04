' Declares the controls of a Windows Forms window as WithEvents fields, so any method marked
' Handles on them receives their events, together with private and public fields for paths, upload
' counters, timings and flags that the class's methods share across calls.
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.IO.Compression
Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A typed table adapter for the Suppliers table of jalvitiaDataSet; like the controls, Friend
    ''' makes it reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents SuppliersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.SuppliersTableAdapter
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    ''' <summary>
    ''' Visual Basic accepts non-ASCII identifiers, so these menu item names are used exactly as
    ''' declared.
    ''' </summary>
    Friend WithEvents 临时文件夹ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZIP As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOutOfStock2Status As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStock2StatusNormal As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSyncClientLastOrder As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 服务器图像MD5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents 下载服务器图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FTP设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 批量缩小图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level declares a Private field, the same as Private, so these strings are
    ''' visible only inside this class.
    ''' </summary>
    Dim picpath As String
    Dim picpathexp1 As String
    Dim homepath As String
    Dim ftpPath As String

    'for ftp complite
    Private watch As Stopwatch
    Private Percent As Integer
    Private StopUpload As Boolean


    ''' <summary>
    ''' These counters start at zero when the form is created, since numeric fields default to 0.
    ''' </summary>
    Private uploadsucess As Integer
    Private upload_bigPic As Integer
    Private upload_skip As Integer


    ''' <summary>
    ''' Declared Long rather than Integer, so they can hold values beyond Integer's limit of about
    ''' 2.1 billion.
    ''' </summary>
    Private totalTime2 As Long
    Private totalTime As Long
    Private remindSecounds As Integer

    Dim ftp_process_status As String

    ''' <summary>
    ''' ArrayList stores its elements as Object, so an item read back needs a cast to its actual
    ''' type before use.
    ''' </summary>
    Private PictureBoxArray As ArrayList
    Private LinkBoxArray As ArrayList

    Public pcode As String

    Dim md5listUpdateLocalFile As String
    Dim RecoresUpdateLocalFile As Integer

    ''' <summary>
    ''' Public and separate from the private PhotoSyncNameMd5 below; setting one leaves the other
    ''' unchanged.
    ''' </summary>
    Public productPhotoSyncNameMd5 As Boolean


    Dim Recores1 As Integer
    Dim serverVer As String
    Dim picSizetxt As String
    Dim isloading As Boolean

    Dim PhotoSyncNameMd5 As Boolean

    'build script to scan all local files
    Dim builderScanfile As StringBuilder
    Dim pcount As Integer

    Public retry_updatosUser As Integer
    Dim loadingbg As String
    Dim loadingbgipad As String

    ''' <summary>
    ''' A stream held in a field stays open across method calls until something closes it.
    ''' </summary>
    Dim myStream As System.IO.FileStream
End Class
End Namespace
