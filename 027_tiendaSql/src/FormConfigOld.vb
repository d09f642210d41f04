' Declares, as one part of a partial Windows Forms designer class, the controls of a settings form
' and two kernel32 entry points with their flag constants. Each control is held in a Friend
' WithEvents field, so any code in the assembly can read or set it, and handlers can bind to it
' through Handles clauses. Every field stays Nothing until something assigns it, so touching a
' control before the form's controls are built throws NullReferenceException. The components
' container holds designer-owned components so they can be disposed together with the form. The
' API declarations let the form read a volume's information and open an existing file or device,
' with the constants below supplying the access and creation flags for CreateFile.
Imports System.Data.SqlClient
Imports System.ServiceProcess
Imports Microsoft.Reporting.WinForms

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigOld
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches the Handles-bound handlers from the
    ''' old control and attaches them to the new one, so swapping a control at run time keeps its
    ''' event wiring.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' When a CheckBox has ThreeState set, Checked reports True for both the Checked and
    ''' Indeterminate states, so code that must tell those apart has to read CheckState instead.
    ''' </summary>
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents PrnNifAlways_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A GroupBox is a container: controls placed in it move, hide and disable along with it, and
    ''' radio buttons inside it form their own exclusive set, apart from those in other containers.
    ''' </summary>
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' By default a Label treats an ampersand as a mnemonic marker and underlines the next letter
    ''' instead of showing it, so literal text containing &amp; needs &amp;&amp; or UseMnemonic
    ''' turned off.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, and assigning a value below Minimum or above Maximum
    ''' throws ArgumentOutOfRangeException, so a stored setting must be clamped before it is loaded;
    ''' for example, writing 150 into a control whose Maximum is 100 throws rather than showing 100.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox0NoImp As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A LinkLabel only raises LinkClicked when it is clicked; opening anything is left entirely to
    ''' the handler.
    ''' </summary>
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Controls on a TabPage keep their property values while the page is not selected, so settings
    ''' on a hidden page can still be read and written.
    ''' </summary>
    Friend WithEvents TabPagePuchase As System.Windows.Forms.TabPage
    Friend WithEvents TabPageProductStock As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxUse3UnitsPu As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDoubleUnitsPur As System.Windows.Forms.CheckBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBUnitPrice As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBDiscount As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBTax As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBProductID As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBQuantity As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBProductName As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RemoteSQL_CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents RemoteSyncSupplier_CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents TaxTypeToAllTypeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EditOrdersNoModifySalerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxLockTaxStyle As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' While nothing is chosen, SelectedItem is Nothing and SelectedIndex is -1, so reading the
    ''' chosen font must allow for an empty selection; when the DropDownStyle permits editing, Text
    ''' can also hold typed text that matches no item.
    ''' </summary>
    Friend WithEvents comboxFont As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' RadioButtons with AutoCheck set uncheck each other only when they share the same parent
    ''' container, so which of these four exclude one another depends on where they sit; with
    ''' AutoCheck off, exclusivity has to be enforced in code.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' DateTimePicker.Value can never be Nothing, and setting it outside MinDate or MaxDate throws,
    ''' so a stored date must be checked before it is assigned.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker

    ''' <summary>
    ''' This binds the ANSI entry point, so string arguments are marshalled as ANSI text.
    ''' </summary>
    Private Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Long, ByVal lpMaximumComponentLength As Integer, ByVal lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer

    ''' <summary>
    ''' The hex literal sets the high bit, so as an Integer this holds -2147483648; only the bit
    ''' pattern matters to the API.
    ''' </summary>
    Private Const GENERIC_READ As Integer = &H80000000
    ''' <summary>
    ''' Or-ing the two access constants requests read and write access at once: &amp;H80000000 Or
    ''' &amp;H40000000 gives &amp;HC0000000, which as an Integer is -1073741824, and only that bit
    ''' pattern reaches CreateFile.
    ''' </summary>
    Private Const GENERIC_WRITE As Integer = &H40000000
    ''' <summary>
    ''' With this disposition CreateFile opens only a file or device that already exists and fails
    ''' instead of creating one.
    ''' </summary>
    Private Const OPEN_EXISTING As Integer = 3

    ''' <summary>
    ''' This binds the ANSI entry point, and unlike GetVolumeInformation it is Public, so code
    ''' outside this form can call it.
    ''' </summary>
    Public Declare Function CreateFile Lib "kernel32" Alias "CreateFileA" (ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As Integer, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As Integer) As IntPtr

End Class
End Namespace
