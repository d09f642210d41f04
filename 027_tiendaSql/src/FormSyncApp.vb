' Declares the controls of a Windows Forms window as Friend WithEvents fields, so methods of this
' class can bind their events with Handles clauses, plus private fields that keep two Long
' counters, a status string and a file stream across calls.
Imports DORVOLIO.Extensions
Imports DORVOLIO.Services
Imports FreeSql

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormSyncApp
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
#Region "emep"


#End Region






#Region "db"

#End Region

#Region "云APP版本"

#End Region
#Region "imagedgv"
#End Region


#Region "DataSet"
#End Region

#Region "Combo"

#End Region



















    ''' <summary>
    ''' Because this field is WithEvents, assigning a different control to it moves any
    ''' Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel7 As ToolStripStatusLabel


#Region "202307.03"
    Friend WithEvents TabPage5 As TabPage

    Friend WithEvents Label15 As Label

    Friend WithEvents ToolStripButton8 As ToolStripButton

    Friend WithEvents CheckBox11 As CheckBox


    Friend WithEvents Button3 As Button

#End Region
    Friend WithEvents TabPage6 As TabPage


    Friend WithEvents Label16 As Label

    Friend WithEvents ButtonPresExpProduct As Button

    Friend WithEvents Label17 As Label

    Friend WithEvents ButtonPresExpFamily As Button

    Friend WithEvents TextBoxExpProduct As TextBox

    Friend WithEvents TextBoxExpFamily As TextBox


    Friend WithEvents 导出需要上传的图片ToolStripMenuItem As ToolStripMenuItem

    Friend WithEvents CheckBoxAutoStatusNew As CheckBox


    Friend WithEvents Label18 As Label

    ''' <summary>
    ''' A MaskedTextBox returns Text shaped by its mask and TextMaskFormat settings, so it is not
    ''' always the raw typed characters.
    ''' </summary>
    Friend WithEvents httpUrl As MaskedTextBox


    Friend WithEvents LinkLabel12 As LinkLabel

    Friend WithEvents 用备注字段下载服务器图片ToolStripMenuItem As ToolStripMenuItem

    Friend WithEvents CheckBoxName2CodeName As CheckBox

    Friend WithEvents ButtonPresExpProductExcel As Button
    Friend WithEvents ButtonPresExpFamilyExcel As Button

    Friend WithEvents CheckBoxSyncNoStockInCataNoUpload As CheckBox

    Friend WithEvents ButtonMysql As Button

    Friend WithEvents CheckBoxName1and2 As CheckBox

    Friend WithEvents TabPage2 As TabPage

    Friend WithEvents GroupBox6 As GroupBox

    Friend WithEvents CheckBoxExpExcelCfg1 As CheckBox

    Friend WithEvents ButtonCfgTest As Button


    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents TextBox5 As TextBox


    Friend WithEvents ButtonYunAppExp As Button

    Friend WithEvents Label19 As Label

    Friend WithEvents CheckBox12 As CheckBox


    Friend WithEvents CheckBox13 As CheckBox

    ''' <summary>
    ''' These are instance fields, so both counters start at zero and keep their values for as long
    ''' as the form object exists.
    ''' </summary>
    Private totalTime2 As Long
    Private totalTime As Long
    Private ftp_process_status As String
    ''' <summary>
    ''' The stream stays open across calls until it is closed or disposed, and it is not added to
    ''' the components container.
    ''' </summary>
    Private myStream As System.IO.FileStream

End Class

End Namespace
