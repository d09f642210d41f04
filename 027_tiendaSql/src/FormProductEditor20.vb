' Declares part of a Windows Forms form: WithEvents fields for its label, text boxes, numeric
' spinners, check boxes, buttons, group boxes, tab page and menu item, plus public string fields
' and protected service and session references. Only field declarations appear here. Nothing in
' this part assigns or reads them, so every value starts as Nothing until other code in the class
' sets it.
Imports Newtonsoft.Json

Imports FreeSql.DataAnnotations

Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.win.Util

Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach to this control's events, and assigning
    ''' a new object to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label多条码助手 As Label
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    ''' <summary>
    ''' These price boxes hold text, so any numeric use has to parse it and deal with empty or
    ''' malformed input.
    ''' </summary>
    Friend WithEvents UnitPriceTextBox8 As TextBox
    Friend WithEvents UnitPriceTextBox7 As TextBox
    Friend WithEvents UnitPriceTextBox6 As TextBox
    Friend WithEvents UnitPriceTextBox5 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CheckBoxDiscountRatio As CheckBox
    ''' <summary>
    ''' A NumericUpDown keeps its Value as a Decimal within Minimum and Maximum, and assigning a
    ''' value outside that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents NumericUpDown6 As NumericUpDown
    Friend WithEvents NumericUpDown5 As NumericUpDown
    Friend WithEvents NumericUpDown4 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents ButtonScan As Button
    Friend WithEvents NumericUpDownWeight As NumericUpDown
    ''' <summary>
    ''' Checked is a Boolean, so each of these boxes gives an on or off flag.
    ''' </summary>
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents NumericUpDown10 As NumericUpDown
    Friend WithEvents NumericUpDown11 As NumericUpDown
    Friend WithEvents CheckBox空箱 As CheckBox
    Friend WithEvents CheckBox浓酒 As CheckBox
    Friend WithEvents CheckBox上传 As CheckBox
    Friend WithEvents TextBoxOptionS2 As TextBox
    Friend WithEvents TextBoxOptionS1 As TextBox
    Friend WithEvents CheckBoxOption8 As CheckBox
    Friend WithEvents CheckBoxOption7 As CheckBox
    Friend WithEvents CheckBoxOption6 As CheckBox
    Friend WithEvents CheckBox需称重 As CheckBox
    Friend WithEvents Button重新计算 As Button
    Friend WithEvents TextBoxUnitPriceTaxExcluded As TextBox
    Friend WithEvents TextBox重量 As TextBox
    Friend WithEvents TextBox品质 As TextBox
    Friend WithEvents TextBox产地 As TextBox
    Friend WithEvents TextBox内部备注 As TextBox
    Friend WithEvents btn定位 As Button
    Friend WithEvents TextBoxLeng2Remark As TextBox

#Region "变量"
    ''' <summary>
    ''' Being Public, this string can be set by any code that holds a reference to the form.
    ''' </summary>
    Public Orders_Format As String
    ''' <summary>
    ''' These strings are Nothing, not empty, until assigned. Calling a method such as Trim on them
    ''' before then throws NullReferenceException.
    ''' </summary>
    Public Edit_Usercode As String
    Public Edit_Pcode As String
    Public Edit_PID As String

#Region "主要变量"

    ''' <summary>
    ''' A FileStream holds an operating-system handle and can block other access to the file until
    ''' it is closed or disposed.
    ''' </summary>
    Private myStream As IO.FileStream

    '↓ 现有对象模式中已添加用于数据处理的ProductsDataService服务
    Protected dataService As ProductsDataService
    '公共变量
    Protected _公共 As GlobalValue
    '全局程序状态
    Protected _state As SessionState
    '用户信息
    Protected _UsersDataService As UsersDataService
#End Region

#End Region

    '自动定位
    Private forceStartScan As Boolean

End Class

End Namespace
