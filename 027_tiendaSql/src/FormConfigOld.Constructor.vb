' Partial Windows form that holds default printer names and OLE DB connection strings as
' per-instance fields; the constructor builds the designer controls and Dispose releases them.
Imports System.Management

Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Drawing.Printing

Namespace tienda_Sql
Partial Public Class FormConfigOld
    Inherits System.Windows.Forms.Form

    Dim PrinterName As String = "SRP-350"
    Dim PrinterCookName As String = "SRP-350"
    ''' <summary>
    ''' Same text as ConnectionStringFront followed by ConnectionStringFrontPath, so a change to one
    ''' should be matched in the others.
    ''' </summary>
    Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=|DataDirectory|\Data\data.mdb"
    Dim ConnectionStringFront As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    Dim ConnectionStringFrontPath As String = "|DataDirectory|\Data\data.mdb"
    Dim AppPath As String = Application.StartupPath
    Dim ConnectionStringSQL As String = "Provider=SQLOLEDB;Data Source=dbhost.example;Integrated Security=SSPI;Initial Catalog=Date"
    ''' <summary>
    ''' Holds the same carriage return and line feed pair as CRLF.
    ''' </summary>
    Dim ENTERWW As String = Chr(13) & Chr(10)
    Dim woshitianshi As Boolean = False
    Dim CRLF As String = vbCr + vbLf

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not from the finalizer; the base
        ' form is disposed in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
End Class
End Namespace
