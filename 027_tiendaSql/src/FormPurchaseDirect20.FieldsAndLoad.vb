' Partial form class holding the state fields, construction, load and several grid handlers for a
' direct purchase-entry screen. The constructor stores the injected session, logger, data services
' and globals, and Load caches the column collections of the entry and search grids, adds
' row-number painting and runs 初始化. 清空 clears the pending items and the entry grid, and when the
' AutoAddUserCode setting is on it pre-fills the first row from label values, incrementing the
' user code and barcode through NextBarCode and CheckDigit. Cell edits highlight the active cell
' and disable the add buttons, and closing aborts both worker threads.
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Diagnostics.Eventing.Reader
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices.ComTypes
Imports System.Text.RegularExpressions
Imports System.Windows.Forms.AxHost
Imports System.Windows.Interop
Imports DORVOLIO
Imports DORVOLIO.DataBaseHelper
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services
Imports DORVOLIO.uc.nf
Imports DORVOLIO.win.Util
Imports Microsoft
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging
Imports Newtonsoft.Json
Imports Rectangle = System.Drawing.Rectangle

'进货直接输入第二代
Namespace tienda_Sql
Partial Public Class FormPurchaseDirect20
    Inherits System.Windows.Forms.Form

    Private WithEvents ProductName As DataGridViewTextBoxColumn

    Friend CID As Integer = 1
    Dim Save_to_local_Format As String = ""

    Dim conImp As New System.Data.SqlClient.SqlConnection
    Dim watch As New Stopwatch
    Dim watch1 As New Stopwatch
    Dim CRLF2 As String = vbTab
    Dim editadd As Boolean = False
    Dim stop_update As Boolean = False, stop1 As Boolean = False

    ''' <summary>
    ''' Only stores the injected dependencies after the designer layout is built, then rescales
    ''' panel controls for high DPI.
    ''' </summary>
    Public Sub New(state As SessionState, logger As ILogger(Of FormPurchaseDirect20),
                   dataService As ProductsDataService, dataServiceSearch As ProductsDataService, 公共 As GlobalValue)
        InitializeComponent() ' 保留Form Designer的布局方法
        _state = state
        _logger = logger
        Me.dataService = dataService
        _dataServiceSearch = dataServiceSearch
        _公共 = 公共

        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Dim load_ok As Boolean = False

    Dim procceing As Boolean = False


    Dim text2 As String = ""
    Dim mouse As Boolean = False

    Dim AddProduct_usercode As String = ""
    Dim AddProduct_barcode As String = ""
    Dim AddProduct_ProductName As String = "Articulo"
    Dim AddProduct_ProductName2 As String = ""
    Dim CodeReplace As String = """"
    Private AddProduct_Familia As Integer = 1
    Private AddProduct_Familia2 As String = ""
    Private AddProduct_Suppelier As Integer = 1
    Dim AddProduct_Q1 As Integer = 1
    Dim AddProduct_Q2 As Integer = 1

    Dim AddProduct_dto1 As Integer = 0
    Dim AddProduct_remark1 As String = ""

    Dim AddProduct_StorageLocation As String = ""
    Dim AddProduct_StockName As String = ""
    Dim AddProduct_Plength As Double = 0,
        AddProduct_Pwidth As Double = 0, AddProduct_Pheight As Double = 0, AddProduct_Pweight As Double = 0

    ''' <summary>
    ''' Field initializers run in declaration order, so CRLF2 is already vbTab here and the
    ''' delimiter is a tab, not a line break.
    ''' </summary>
    Dim delimiter As String = CRLF2


    Dim allupdate As Boolean = False
    Dim AllStone As Boolean = False
    Dim noAskRepeat As Boolean = False

    Private Sub FormPurchaseDirect20_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        单据 = dgv录入.Columns
        商品 = dgv商品查找.Columns
        ' Row numbers are painted on each repaint instead of being stored in the grid.
        AddHandler dgv录入.RowPostPaint, AddressOf DORVOLIO.DataGridViewExtension.DGV显示序号

        初始化()

    End Sub

    Dim isLive As String = ""

    ''' <summary>
    ''' Returns an Object, which is why callers wrap it in CStr. Input of exactly 12 digits gets an
    ''' EAN-13 check digit appended, 13 digits are returned unchanged without validation, and
    ''' anything else yields an empty string.
    ''' </summary>
    Private Function CheckDigit(ByVal m_BarCode As String)

        Dim CheckSum As Integer
        Dim CheckSumOdd As Integer
        Dim Product As String = m_BarCode

        'Check if it's numeric
        If Regex.IsMatch(m_BarCode, "^\d{12,13}$") Then
            Select Case m_BarCode.Length
                Case 12
                    Dim Counter As Integer
                    For Counter = m_BarCode.Length - 1 To 0 Step -1
                        ' Odd indices (the 2nd, 4th … 12th digits) go to the weight-3 sum and even
                        ' indices to the weight-1 sum.
                        If Counter Mod 2 <> 0 Then
                            CheckSumOdd += CInt(m_BarCode.Substring(Counter, 1))
                        Else
                            CheckSum += CInt(m_BarCode.Substring(Counter, 1))
                        End If
                    Next

                    Dim Digit As Integer
                    ' Example "000000000001": only index 11 is nonzero, so CheckSumOdd is 1,
                    ' giving 10 - (3 Mod 10) = 7 and the result "0000000000017". A sum that is a
                    ' multiple of 10 gives 10, which is mapped to 0.
                    Digit = 10 - ((3 * CheckSumOdd + CheckSum) Mod 10)
                    If (Digit = 10) Then
                        Digit = 0
                    End If

                    Product = m_BarCode & Digit.ToString()

                Case 13
                    Product = m_BarCode

            End Select
        Else
            Product = String.Empty
        End If

        Return Product
    End Function

    ''' <summary>
    ''' Returns the code that follows the given one, keeping leading zeros. For a 13-digit code
    ''' the first 12 digits are incremented and a new check digit is appended.
    ''' </summary>
    Private Function NextBarCode(ByVal code As String) As String
        code = code.Trim()
        Dim isEan13 As Boolean = Regex.IsMatch(code, "^\d{13}$")
        Dim body As String = If(isEan13, code.Substring(0, 12), code)
        ' CDec throws on non-digit text. Padding keeps leading zeros, so "0099" becomes "0100".
        Dim nextBody As String = (CDec(body) + 1).ToString().PadLeft(body.Length, "0"c)
        ' "0000000000017" has body "000000000001", which becomes "000000000002" and then, with a
        ' new check digit, "0000000000024". If the body was "999999999999", the increment grows to
        ' 13 digits and is returned as-is without a check digit.
        If isEan13 AndAlso nextBody.Length = 12 Then
            Return CStr(CheckDigit(nextBody))
        End If
        Return nextBody
    End Function

    Private Sub FormPurchaseDirect20_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Each thread is checked and aborted in its own Try, so a failure on the first one
            ' does not skip the second.
            If mythread0 IsNot Nothing Then
                If mythread0.IsAlive Then
                    mythread0.Abort()
                End If
            End If
        Catch ex As Exception

        End Try
        Try
            If mythread1 IsNot Nothing Then
                If mythread1.IsAlive Then
                    mythread1.Abort()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Dim editIng As Boolean = False
    Dim EditIngColor As Color = Color.Red
    Dim EditIngFont As New Font("Arial Black", 15)


    Dim SetPic As Boolean = False

    Private Sub FormPurchaseDirect20_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

    End Sub

    Dim picpath As String = AppPath & "\Bakup\Photo\"
    Dim asmP1is14 As Integer = 0

    Dim Sales_profit_rate As String = ""

    Dim impSQLFormat As String = "product"
    Dim 最后一个列 As Integer = 0

    Sub 清空()
        Try
            dataService._itemList.Clear()
        Catch ex As Exception

        End Try
        Try
            dgv录入.DataSource = Nothing
            dgv录入.Rows.Clear()
        Catch ex As Exception

        End Try
        Try
            If My.Settings.AutoAddUserCode = True Then
                Try

                Catch ex As Exception

                End Try
                ' Column UnitPrice2 is only made visible in the auto-fill mode.
                ProductsRemoteTableAdapter.FillByTop1(JalvitiaDataSet.ProductsRemote)
                单据("UnitPrice2").Visible = True
                Try
                    ' If the grid has no row here, the outer Catch silently skips all of the
                    ' pre-filling.
                    Dim 行 = dgv录入.Rows(0).Cells
                    ' Each cell is filled in its own Try, so non-numeric label text or a bad
                    ' barcode leaves that one cell empty while the others are still set.
                    Try
                        行("UserCode").Value = CDbl(UserCodeLabel1.Text) + 1
                    Catch ex As Exception

                    End Try
                    Try
                        行("BarCode").Value = NextBarCode(Label2.Text)
                    Catch ex As Exception

                    End Try
                    Try
                        行("ProductName").Value = ProductNameLabel1.Text
                    Catch ex As Exception

                    End Try
                    Try
                        行("UnitPrice").Value = UnitPriceLabel1.Text
                    Catch ex As Exception

                    End Try
                    Try
                        行("PricePurchase").Value = PricePurchaseLabel1.Text
                    Catch ex As Exception

                    End Try
                    Try
                        行("UnitPrice2").Value = UnitPrice2Label1.Text
                    Catch ex As Exception

                    End Try
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ProductsDataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgv录入.CellBeginEdit

        editIng = True
        ' Both add actions stay disabled while a cell is being edited.
        ButtonAdd.Enabled = False
        Button执行添加.Enabled = False

        Try
            ' The cell's previous back color and font are kept in these fields before the orange
            ' highlight replaces them.
            EditIngColor = dgv录入.CurrentCell.Style.BackColor
            EditIngFont = dgv录入.CurrentCell.Style.Font
            dgv录入.CurrentCell.Style.BackColor = Color.Orange
            dgv录入.CurrentCell.Style.Font = New Font("Arial Black", 10)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ProductsDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv录入.CellClick
        Try
            ' Shows the clicked row's position as, for example, "3 / 10"; if there is no current
            ' row, the caption is left unchanged.
            TabPage1.Text = dgv录入.CurrentRow.Index + 1 & " / " & dgv录入.RowCount
        Catch ex As Exception

        End Try

        mouse = True

    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        执行添加()
    End Sub
End Class
End Namespace
