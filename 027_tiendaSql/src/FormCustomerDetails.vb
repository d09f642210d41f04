' Declares the customer details form's control fields as Friend WithEvents members, along with one
' integer field that other code in the assembly can set and read.
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports DORVOLIO.Extensions
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports Microsoft.Extensions.Logging
Imports tienda_Sql.Com.API
Imports tienda_Sql.Util
Imports tienda_Sql.Util.Convert

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCustomerDetails
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets a method with a Handles clause on one of these fields receive that control's
    ''' events, and assigning a new control to the field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents TextBoxAddressII As TextBox
    Friend WithEvents TextBoxCompanyNameII As TextBox
    Friend WithEvents CheckBoxIBEE As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LinkLabelDiscountGroup As LinkLabel
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label35 As Label
    Friend WithEvents TextBoxGroup As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CheckBoxAutApp As CheckBox
    Friend WithEvents Label37 As Label
    Friend WithEvents CheckBoxAppWithTaxNO As CheckBox
    Friend WithEvents TextBoxUSERNAME As TextBox
    Friend WithEvents MaskedTextBoxPW As MaskedTextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents LinkLabel旧版 As LinkLabel

    ''' <summary>
    ''' This field holds zero until some code assigns it.
    ''' </summary>
    Friend Edit_CustomerID As Integer

End Class
End Namespace
