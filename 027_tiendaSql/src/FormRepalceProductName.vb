' Bulk-edits product codes, barcodes, prices and names by text replacement or uppercasing, and
' adds prefixes or suffixes to names. When the selected-products box is ticked, it builds a SQL
' SET expression and hands it, with optional start or end text, to FormProduct's 批量替换. Otherwise
' it runs the table adapter's update queries over Products directly, or an uppercase UPDATE
' through SQL_quiry1. Opening the form writes a log entry.
Imports System.Data.SqlClient
Imports Magicodes.IE.Excel
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Namespace tienda_Sql
Public Class FormRepalceProductName
    Inherits Form
    ''' <summary>
    ''' Resolved from the app's service provider when the form is constructed; GetRequiredService
    ''' throws if POSLogService is not registered.
    ''' </summary>
    Protected _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()
    Private Sub FormRepalceProductName_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try
            ' Logging failures are swallowed so the form still opens.
            _log.sale(0, $"--------------{PCNameAndUid()}[系统操作] 打开替换商品名称", 9999D)
        Catch ex As Exception

        End Try


    End Sub
    Private Sub ButtonChange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonChange.Click
        If CheckBox已选择商品.Checked Then
            Dim condition As String = ""
            Dim p起始 As String = Nothing
            Dim p结尾 As String = Nothing
            ' Doubling single quotes keeps the text inside the N'...' literals, e.g. O'Neil
            ' becomes O''Neil.
            Dim orgText As String = TextBoxOrg.Text.Replace("'", "''")
            Dim newText As String = TextBoxNew.Text.Replace("'", "''")
            ' The uppercase checkbox wins over every radio button, in both branches.
            If CheckBox1.Checked Then
                condition = "[BarCode] = upper(BarCode),[UserCode] = upper(UserCode),ProductName=upper(ProductName)"
            ElseIf RadioButtonUsercode.Checked Then
                condition = $"UserCode = REPLACE(UserCode, N'{orgText}',N'{newText}')"
            ElseIf RadioButtonBarcode.Checked Then
                condition = $"BarCode = REPLACE(BarCode, N'{orgText}',N'{newText}')"
            ElseIf RadioButtonPrice.Checked Then
                condition = $"UnitPrice = REPLACE(UnitPrice, N'{orgText}',N'{newText}')"

            ElseIf RadioButtonProductName.Checked Then
                condition = $"ProductName = REPLACE(ProductName, N'{orgText}',N'{newText}')"
            ElseIf RadioButton商品名前缀.Checked Then
                condition = $"ProductName = REPLACE(ProductName, N'{orgText}',N'{newText}')"
                ' The SET expression matches the plain name case; only the raw, unescaped original
                ' text passed as p起始 sets it apart.
                p起始 = TextBoxOrg.Text
            ElseIf RadioButton商品名后缀.Checked Then
                condition = $"ProductName = REPLACE(ProductName, N'{orgText}',N'{newText}')"
                p结尾 = TextBoxOrg.Text
            Else
                MsgBox("功能未完成")
            End If
            ' Condition stays empty only when no option matched, so nothing is sent after the
            ' message.
            If Not String.IsNullOrEmpty(condition) Then
                My.Forms.FormProduct.批量替换(condition, p起始, p结尾, False)
            End If
            ' Closes with No whether or not a replacement was sent.
            Me.DialogResult = Windows.Forms.DialogResult.No
            Me.Close()
            Exit Sub
        Else
            If CheckBox1.Checked Then
                ' Uppercases every product row; the form stays open and shows SQL_quiry1's result.
                MsgBox(SQL_quiry1("UPDATE Products SET [BarCode] = upper(BarCode),[UserCode] = upper(UserCode),ProductName=upper(ProductName)", False, False))
            ElseIf RadioButtonUsercode.Checked Then
                Try
                    ' The third argument wraps the original text in % wildcards, e.g. AB becomes
                    ' %AB%. The form closes only if the update does not throw.
                    Me.ProductsTableAdapter.UpdateQueryRepalceUserCode(TextBoxOrg.Text, TextBoxNew.Text, "%" & TextBoxOrg.Text & "%")
                    Me.Close()
                Catch ex As System.Exception
                    MsgBox(ex.Message)
                End Try
            ElseIf RadioButtonBarcode.Checked Then
                Try
                    Me.ProductsTableAdapter.UpdateQueryReplaceBarCode(TextBoxOrg.Text, TextBoxNew.Text, "%" & TextBoxOrg.Text & "%")
                    Me.Close()
                Catch ex As System.Exception
                    MsgBox(ex.Message)
                End Try
            ElseIf RadioButtonPrice.Checked Then

                Try
                    ' Unlike the code, barcode and name queries, the price query gets no %
                    ' pattern.
                    Me.ProductsTableAdapter.UpdateQueryREPLACEUnitPrice(TextBoxOrg.Text, TextBoxNew.Text)
                    Me.Close()
                Catch ex As System.Exception
                    MsgBox(ex.Message)
                End Try
            ElseIf RadioButtonProductName.Checked Then

                Try
                    Me.ProductsTableAdapter.UpdateQueryRepalceProductName(TextBoxOrg.Text, TextBoxNew.Text, "%" & TextBoxOrg.Text & "%")
                    Me.Close()
                Catch ex As System.Exception
                    MsgBox(ex.Message)
                End Try

            Else
                MsgBox("功能未完成")
            End If
        End If


    End Sub

    Private Sub Button添加_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button添加.Click
        Dim condition As String = ""
        Dim p起始 As String = Nothing
        Dim p结尾 As String = Nothing
        ' Escaped the same way as the replace texts before being embedded in the SQL literal.
        Dim addText As String = TextBox名称添加.Text.Replace("'", "''")
        If RadioButton添加商品名前缀.Checked Then
            ' CONCAT puts the added text first, e.g. 新 and 苹果 give 新苹果.
            condition = $"ProductName = CONCAT(N'{addText}',ProductName)"
        ElseIf RadioButton添加商品名后缀.Checked Then
            condition = $"ProductName = CONCAT(ProductName,N'{addText}')"
        Else
            MsgBox("功能未完成")
        End If
        If Not String.IsNullOrEmpty(condition) Then
            ' p起始 and p结尾 are always Nothing here, since adding needs no start or end text.
            My.Forms.FormProduct.批量替换(condition, p起始, p结尾, False)
        End If
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

End Class
End Namespace
