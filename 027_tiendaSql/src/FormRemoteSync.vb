' Holds the Windows Forms designer half of a form: two SQL Server connection objects, a stopwatch,
' a tab-character string, a Boolean flag that starts False, and the timer, check boxes, text
' boxes, grid columns and table adapter whose declarations InitializeComponent relies on.
Imports Newtonsoft.Json
Imports FluentFTP
Imports Renci.SshNet
Imports Renci.SshNet.Sftp
Imports Renci.SshNet.Common
Imports System.Threading

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormRemoteSync
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both connections are created with no connection string, so one must be assigned before
    ''' either is opened.
    ''' </summary>
    Dim conTarget As New SqlClient.SqlConnection
    Dim conOrginal As New SqlClient.SqlConnection
    Dim watch As New Stopwatch
    ''' <summary>
    ''' Chr(9) is a tab character, not a line break, despite the field's name.
    ''' </summary>
    Dim CRLF2 As String = Chr(9)

    Dim synsing As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose call, and only if the
            ' container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBoxNoSyncPhoto As CheckBox
    Friend WithEvents CheckBoxUpdateCategories As CheckBox
    Friend WithEvents ButtonLoad2 As Button
    Friend WithEvents LabelCategory As Label
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DDNS1 As DataGridViewTextBoxColumn
    Friend WithEvents SQL1 As DataGridViewTextBoxColumn
    Friend WithEvents Name1 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewButtonColumn
    Friend WithEvents Column3 As DataGridViewButtonColumn
    Friend WithEvents TextBoxQuantityPerUnit2 As TextBox
    Friend WithEvents TextBoxQuantityPerUnit As TextBox
    Friend WithEvents TextBoxStatus As TextBox
    Friend WithEvents UnitPrice2TextBox As TextBox
    Friend WithEvents RemoteStrsTableAdapter As jalvitiaDataSetTableAdapters.RemoteStrsTableAdapter
    Friend WithEvents TextBoxIVA As TextBox
    Friend WithEvents CheckBoxrRemoteStockFiter As CheckBox
    Friend WithEvents DtoTextBox As TextBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBoxOnlySyncCate As CheckBox
    Friend WithEvents GroupBoxOptionSync As GroupBox
    Friend WithEvents TextBoxFjson As Label

End Class
End Namespace
