' Declares the fields of a customer-details form: extra text boxes for a UUID and secondary
' address parts, the add-or-edit mode and customer code, save and sync flags, service fields, and
' the customer record it holds.
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCustomerDetails20
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBoxUUID As TextBox
    Friend WithEvents TextBoxAddressFloorRoomII As TextBox
    Friend WithEvents TextBoxAddressNumberII As TextBox
    Friend WithEvents TextBoxCountryII As TextBox

    Friend 新加 As Boolean '指示是要新加会员还是编辑会员
    Friend Edit_CustomerID As String '这是唯一字符识别码  C01

    Private err_save As Boolean


    Private Sync As Boolean '是否启动同步云数据库

    ''' <summary>
    ''' Protected rather than Private, so forms derived from this one can reach these values and
    ''' services.
    ''' </summary>
    Protected _公共 As GlobalValue
    Protected _logger As ILogger(Of FormCustomer)
    Protected _state As SessionState
    Protected _reportService As ReportService


    Private objOne As Customers
End Class
End Namespace
