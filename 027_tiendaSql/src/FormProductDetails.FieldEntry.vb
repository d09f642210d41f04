' Handles data entry on the product detail form. Enter moves focus forward by sending Tab, Up
' moves it back with Shift+Tab, and Enter in the reorder level field clicks OK instead. When the
' EAN13 setting is on, Enter in the user code or bar code field appends a computed check digit to
' a 7- or 12-digit code, or recomputes a wrongly entered one. Leaving the user code, name or bar
' code field uppercases all three and strips apostrophes and commas from both codes; an empty name
' or user code brings up a message and pulls focus back. Menu handlers derive sale prices from the
' purchase price and copy, paste or save the product picture.
Namespace tienda_Sql
Partial Public Class FormProductDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes the EAN check digit for a 12-digit (EAN-13) or 7-digit (EAN-8) body and writes body
    ''' plus digit into UserCodeTextBox. Callers pass only these two lengths; any length other than
    ''' 12 is handled as the 7-digit case. Example, 12 digits "400638133393": odd indices give
    ''' 0+6+8+3+3+3=23, even indices give 4+0+3+1+3+9=20, total 23*3+20=89, last digit 9, check
    ''' 10-9=1, result "4006381333931".
    ''' </summary>
    Private Sub MakeEAN13(ByVal Org_ean13 As String)
        Dim impair As Int32
        Dim pair As Int32
        Dim ichiffre As Int32

        Dim ean_13 As String = Org_ean13
        Dim lcCle As String
        Dim lnTotal As Int32
        Dim lnCLe As Int32

        ' A character that is not a digit ends the summing and the error is passed on to the
        ' caller, so no check digit is appended.
        Try
            ' Substring(n) followed by Mid(...,1,1) reads the single character at zero-based index
            ' n, so impair collects the digits at odd indices 1,3,5 (and 7,9,11 for 12 digits).
            ichiffre = Convert.ToInt32(Mid(ean_13.Substring(1), 1, 1))
            impair += ichiffre
            ichiffre = Convert.ToInt32(Mid(ean_13.Substring(3), 1, 1))
            impair += ichiffre
            ichiffre = Convert.ToInt32(Mid(ean_13.Substring(5), 1, 1))
            impair += ichiffre
            If ean_13.Length = 12 Then
                ichiffre = Convert.ToInt32(Mid(ean_13.Substring(7), 1, 1))
                impair += ichiffre

                ichiffre = Convert.ToInt32(Mid(ean_13.Substring(9), 1, 1))
                impair += ichiffre

                ichiffre = Convert.ToInt32(Mid(ean_13.Substring(11), 1, 1))
                impair += ichiffre
            End If
            ' pair collects the digits at even indices 0,2,4,6, plus 8 and 10 when the body has 12
            ' digits; for 7 digits index 6 is the last character.
            ichiffre = Convert.ToInt32(Mid(ean_13.Substring(0), 1, 1))
            pair += ichiffre

            ichiffre = Convert.ToInt32(Mid(ean_13.Substring(2), 1, 1))
            pair += ichiffre

            ichiffre = Convert.ToInt32(Mid(ean_13.Substring(4), 1, 1))
            pair += ichiffre
            ichiffre = Convert.ToInt32(Mid(ean_13.Substring(6), 1, 1))
            pair += ichiffre
            If ean_13.Length = 12 Then

                ichiffre = Convert.ToInt32(Mid(ean_13.Substring(8), 1, 1))
                pair += ichiffre

                ichiffre = Convert.ToInt32(Mid(ean_13.Substring(10), 1, 1))
                pair += ichiffre
            End If

        Catch ex As Exception
            Throw
        End Try


        ' The factor of 3 falls on the odd indices for 12 digits and on the even indices for 7
        ' digits. Example "1234567": impair 2+4+6=12, pair 1+3+5+7=16, total 12+48=60.
        If ean_13.Length = 12 Then
            lnTotal = (impair * 3) + pair
        Else
            lnTotal = impair + (pair * 3)
        End If

        lcCle = lnTotal.ToString
        ' Only the last decimal digit of the total matters. The check digit is 10 minus it, and a
        ' last digit of 0 gives 10, which is folded to 0 (the 60 above yields "12345670").
        lcCle = Mid(lcCle, lcCle.Length, 1)
        lnCLe = Convert.ToInt32(lcCle)
        ichiffre = 10 - lnCLe
        If ichiffre = 10 Then ichiffre = 0
        ' The text box is written only here, after all digits have been read, so a non-digit
        ' leaves the typed code untouched.
        UserCodeTextBox.Text = Org_ean13 & ichiffre
    End Sub

    ''' <summary>
    ''' Enter fills, completes and checks the user code before moving on. A failure inside MakeEAN13
    ''' only shows a message, and focus still advances.
    ''' </summary>
    Private Sub UserCodeTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UserCodeTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With ShowPListWhen2SameBarcode on, an empty user code is filled with the product ID
            ' before any EAN handling.
            If My.Settings.ShowPListWhen2SameBarcode And Me.UserCodeTextBox.Text.Length = 0 Then UserCodeTextBox.Text = ProductIDTextBox.Text
            '--------EAN13---------------
            If My.Settings.EAN13 Then
                Dim NewCode As String
                NewCode = UserCodeTextBox.Text
                ' A 4-character code is prefixed with the EAN13First setting. This is tested on
                ' the box text, so the prefix is applied once per Enter.
                If UserCodeTextBox.Text.Length = 4 Then NewCode = My.Settings.EAN13First & NewCode
                Try
                    ' A 12- or 7-character code is a body without a check digit, so the digit is
                    ' appended.
                    If NewCode.Length = 12 Or NewCode.Length = 7 Then
                        MakeEAN13(NewCode)
                    ElseIf NewCode.Length = 13 Or NewCode.Length = 8 Then
                        If NewCode.Length = 13 Then
                            MakeEAN13(NewCode.Substring(0, 12))
                        ElseIf NewCode.Length = 8 Then
                            MakeEAN13(NewCode.Substring(0, 7))
                        End If
                        ' The box text differs from NewCode only when the recomputed digit did not
                        ' match the typed one; the message shows the old and new code.
                        If NewCode <> UserCodeTextBox.Text Then
                            If My.Settings.Language = "es-ES" Then
                                MsgBox("El código original barra de formato de error,cambiar [ " & NewCode & " ] a [ " & UserCodeTextBox.Text & " ]")
                            Else
                                MsgBox("原条形码格式错误，已经由[ " & NewCode & " ] 改为 [ " & UserCodeTextBox.Text & " ]")
                            End If
                        End If
                    End If
                Catch ex As Exception
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("EAN13 Err")
                    Else
                        MsgBox("EAN13出现错误")
                    End If
                End Try
            End If
            '-------TAB-------------------------
            SendKeys.SendWait("{TAB}")
            ' Runs after focus has been sent forward. When ProNameSave is on, an empty name gets
            ' the stored ProductNameY1 value.
            If My.Settings.ProNameSave And Me.ProductNameTextBox.Text.Length = 0 Then
                ProductNameTextBox.Text = My.Settings.ProductNameY1
            End If
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub UserCodeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserCodeTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Enter in the bar code field first copies the user code into an empty bar code. With EAN13
    ''' on, a 12-character value gets its check digit appended; other lengths are left as typed.
    ''' </summary>
    Private Sub BarCodeTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BarCodeTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Me.BarCodeTextBox.Text.Length = 0 Then BarCodeTextBox.Text = Me.UserCodeTextBox.Text
            '--------------検証記号-----------------
            If My.Settings.EAN13 Then
                Dim ean13Check As String
                ean13Check = BarCodeTextBox.Text
                Try
                    If (ean13Check.Length = 12) Then BarCodeTextBox.Text = CheckCode(ean13Check)
                Catch ex As Exception
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("EAN13 Err")
                    Else
                        MsgBox("EAN13出现错误")
                    End If
                End Try
            End If
            '--------------検証記号-----------------

            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Returns the 12-digit input with its EAN-13 check digit appended, or an empty string for any
    ''' other length. A non-digit makes Convert.ToInt32 throw to the caller. Same example: c2..c12
    ''' even positions (0,6,8,3,3,3) sum 23, times 3 is 69; odd positions sum 20; d=89, dc=9, check
    ''' digit 1. This gives the same result as MakeEAN13 for 12 digits.
    ''' </summary>
    Private Function CheckCode(ByVal txt As String) As String
        'チェックサムを計算する
        CheckCode = ""
        If txt.Length = 12 Then
            Dim c1 As Integer = Convert.ToInt32(txt.Substring(0, 1))
            Dim c2 As Integer = Convert.ToInt32(txt.Substring(1, 1))
            Dim c3 As Integer = Convert.ToInt32(txt.Substring(2, 1))
            Dim c4 As Integer = Convert.ToInt32(txt.Substring(3, 1))
            Dim c5 As Integer = Convert.ToInt32(txt.Substring(4, 1))
            Dim c6 As Integer = Convert.ToInt32(txt.Substring(5, 1))
            Dim c7 As Integer = Convert.ToInt32(txt.Substring(6, 1))
            Dim c8 As Integer = Convert.ToInt32(txt.Substring(7, 1))
            Dim c9 As Integer = Convert.ToInt32(txt.Substring(8, 1))
            Dim c10 As Integer = Convert.ToInt32(txt.Substring(9, 1))
            Dim c11 As Integer = Convert.ToInt32(txt.Substring(10, 1))
            Dim c12 As Integer = Convert.ToInt32(txt.Substring(11, 1))
            Dim w As Integer
            w = ((c2 + c4 + c6 + c8 + c10 + c12) * 3)
            Dim r As Integer
            r = (c1 + c3 + c5 + c7 + c9 + c11)
            Dim d As Integer
            d = w + r
            Dim dc As Integer
            ' The last character of d's decimal text is d mod 10, since d is never negative.
            dc = Convert.ToInt32(d.ToString.Substring(d.ToString.Length - 1))
            Dim checkDigit As String
            If dc = 0 Then
                ' checkDigit is a String, so the integer is converted implicitly and then
                ' concatenated after txt.
                checkDigit = 0
            Else
                checkDigit = 10 - dc
            End If
            CheckCode = txt & checkDigit
        End If
    End Function

    Private Sub BarCodeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BarCodeTextBox.TextChanged

    End Sub

    Private Sub ProductNameTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductNameTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler runs when UserCodeTextBox loses focus. It normalizes the name
    ''' and both codes to invariant uppercase and removes apostrophes and commas from the codes.
    ''' Each step has its own Try, so one failure does not skip the others.
    ''' </summary>
    Private Sub ProductNameTextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserCodeTextBox.LostFocus
        Try
            Me.ProductNameTextBox.Text = ProductNameTextBox.Text.ToUpperInvariant
        Catch ex As Exception

        End Try
        Try
            Me.UserCodeTextBox.Text = UserCodeTextBox.Text.ToUpperInvariant.Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try
        Try
            Me.BarCodeTextBox.Text = BarCodeTextBox.Text.ToUpperInvariant.Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs when the name field loses focus. Unless cancel is set, an empty name shows a message
    ''' and takes focus back. Only the non-Spanish branch also fills in the default "articulo". The
    ''' same normalization as the user code handler follows.
    ''' </summary>
    Private Sub ProductNameTextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductNameTextBox.LostFocus
        If ProductNameTextBox.Text.Length = 0 And cancel = False Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Nombre no se puede dejar espacio. Err")
            Else
                MsgBox("商品名不能为空")
                Me.ProductNameTextBox.Text = "articulo"
            End If
            ProductNameTextBox.Focus()
        End If
        Try
            Me.ProductNameTextBox.Text = ProductNameTextBox.Text.ToUpperInvariant
        Catch ex As Exception

        End Try
        Try
            Me.UserCodeTextBox.Text = UserCodeTextBox.Text.ToUpperInvariant.Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try
        Try
            Me.BarCodeTextBox.Text = BarCodeTextBox.Text.ToUpperInvariant.Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Runs when BarCodeTextBox loses focus, but it checks the user code, not the bar code. An
    ''' empty user code (with cancel False) shows a message and refocuses UserCodeTextBox; only the
    ''' non-Spanish branch fills "articulo".
    ''' </summary>
    Private Sub ProductNameTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BarCodeTextBox.LostFocus
        If UserCodeTextBox.Text.Length = 0 And cancel = False Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("UserCode no se puede dejar espacio. Err")
            Else
                MsgBox("号码不能为空")
                Me.UserCodeTextBox.Text = "articulo"
            End If
            UserCodeTextBox.Focus()
        End If

        Try
            Me.ProductNameTextBox.Text = ProductNameTextBox.Text.ToUpperInvariant
        Catch ex As Exception

        End Try
        Try
            Me.UserCodeTextBox.Text = UserCodeTextBox.Text.ToUpperInvariant.Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try
        Try
            Me.BarCodeTextBox.Text = BarCodeTextBox.Text.ToUpperInvariant.Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ProductNameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductNameTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Entering the second name field copies the user code into an empty bar code field, so a
    ''' product skipped past the bar code still gets one.
    ''' </summary>
    Private Sub ProductName2TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductName2TextBox.GotFocus
        Try
            If Me.BarCodeTextBox.Text = "" Then
                Me.BarCodeTextBox.Text = Me.UserCodeTextBox.Text
            Else

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ProductName2TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductName2TextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub ProductName2TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductName2TextBox.TextChanged

    End Sub

    Private Sub PricePurchaseTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PricePurchaseTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub PricePurchaseTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PricePurchaseTextBox.TextChanged

    End Sub

    Private Sub UnitPriceTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitPriceTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub UnitPriceTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitPriceTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Enter in the reorder level field submits the form through ButtonOK rather than moving to
    ''' another control.
    ''' </summary>
    Private Sub ReorderLevelTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ReorderLevelTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ButtonOK.PerformClick()
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub DiscountTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReorderLevelTextBox.TextChanged

    End Sub

    Private Sub QuantityPerUnitTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles QuantityPerUnitTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub QuantityPerUnitTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuantityPerUnitTextBox.TextChanged

    End Sub

    Private Sub TaxTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TaxTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub TaxTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TaxTextBox.TextChanged

    End Sub
    Private Sub SupplierIDComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SupplierIDComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub SupplierIDComboBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SupplierIDComboBox.MouseDown

    End Sub

    Private Sub SupplierIDComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SupplierIDComboBox.SelectedIndexChanged

    End Sub

    Private Sub CategoryIDComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CategoryIDComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Looks up CategoryName2 for the selected category by inserting SelectedValue into the SQL
    ''' text. A null selection is skipped, and any error leaves TextBoxCategory2 as it was.
    ''' </summary>
    Private Sub CategoryIDComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CategoryIDComboBox.SelectedIndexChanged
        Try
            If Not CategoryIDComboBox.SelectedValue Is Nothing Then
                Me.TextBoxCategory2.Text = SQL_quiry1("SELECT CategoryName2 FROM Categories where CategoryID=" & CategoryIDComboBox.SelectedValue, True, False)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DiscontinuedCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscontinuedCheckBox.CheckedChanged

    End Sub

    Private Sub DiscontinuedCheckBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DiscontinuedCheckBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub QuantityTotalTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub QuantityTotalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UnitsInStockTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitsInStockTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub UnitsInStockTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitsInStockTextBox.TextChanged

    End Sub

    Private Sub UnitsOnOrderTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitsOnOrderTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub UnitsOnOrderTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitsOnOrderTextBox.TextChanged

    End Sub

    Private Sub RemarkTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub RemarkTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBoxEditDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxEditDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub TextBoxEditDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxEditDate.TextChanged

    End Sub

    ''' <summary>
    ''' Delegates picture changing to the 改变图片 menu item. Errors that reach this handler are
    ''' reported as a missing or unreadable file.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonChangePic.Click
        Try
            改变图片ToolStripMenuItem.PerformClick()
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else
                MsgBox("文件不存在或者格式不能识别")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' One-shot timer: it disables itself on the first tick and then sets the initial focus. The
    ''' name field gets focus when ProductSAdd is on and FormProduct's search box holds text;
    ''' otherwise the user code field does.
    ''' </summary>
    Private Sub TimerFocus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFocus.Tick
        TimerFocus.Enabled = False
        If My.Settings.ProductSAdd And FormProduct.TextBoxFind.Text.Length > 0 Then
            ProductNameTextBox.Focus()
        Else
            UserCodeTextBox.Focus()
        End If
        ' Starts Timer1 only when the cus_Dordezo setting is on.
        If My.Settings.cus_Dordezo Then Timer1.Enabled = True
    End Sub

    Private Sub 销售价ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 销售价ToolStripMenuItem.Click
        Try
            Me.UnitPriceTextBox.Text = (Convert.ToDouble(PricePurchaseTextBox.Text) * Convert.ToDouble(InputBox("比率", , "1.4"))).ToString
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same calculation for the second sale price field, with a default ratio of 1.2 (purchase 10
    ''' gives 12).
    ''' </summary>
    Private Sub 销售价ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 销售价ToolStripMenuItem1.Click
        Try
            Me.UnitPriceTextBox2.Text = (Convert.ToDouble(PricePurchaseTextBox.Text) * Convert.ToDouble(InputBox("比率", , "1.2"))).ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UnitPriceTextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitPriceTextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub UnitPriceTextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitPriceTextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Shows FormProductFruta as a dialog. On OK its LinkLabel1 text always becomes the bar code,
    ''' and it becomes the user code only when that is empty. A price of exactly "0" is raised to
    ''' "1". The dialog is disposed whatever the result.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEAN13.Click
        ProductNameTextBox.Focus()
        If FormProductFruta.ShowDialog = Windows.Forms.DialogResult.OK Then
            If UserCodeTextBox.Text.Length = 0 Then
                UserCodeTextBox.Text = FormProductFruta.LinkLabel1.Text
                BarCodeTextBox.Focus()
            End If
            BarCodeTextBox.Text = FormProductFruta.LinkLabel1.Text
            If UnitPriceTextBox.Text = "0" Then UnitPriceTextBox.Text = "1"
            ProductNameTextBox.Focus()
        End If
        FormProductFruta.Dispose()
    End Sub

    Private Sub RemarkRichTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RemarkRichTextBox.KeyDown

    End Sub
    Private Sub RemarkRichTextBox_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RemarkRichTextBox.LinkClicked
        Try
            ' Opens the clicked link with the shell's default handler. Failures are ignored, so a
            ' bad link does nothing.
            System.Diagnostics.Process.Start(e.LinkText)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RemarkRichTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemarkRichTextBox.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub


    Private Sub 复制到剪贴板ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复制到剪贴板ToolStripMenuItem.Click
        Try
            ' An error, for example when no picture is shown, is reported with the exception
            ' message.
            Clipboard.SetImage(PicturePictureBox.Image)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Pastes a clipboard image into the picture box and stamps LabelTimeStampPicture with the MD5
    ''' of that image. Nothing happens when the clipboard holds no image.
    ''' </summary>
    Private Sub 从剪贴板获取图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 从剪贴板获取图片ToolStripMenuItem.Click

        Dim picPath As String
        Dim picPAth2 As String
        Dim picmd5 As String

        Try

            If Clipboard.ContainsImage Then
                PicturePictureBox.Image = Clipboard.GetImage

                ' The tick count is only a placeholder; the hash below overwrites it once it is
                ' computed.
                LabelTimeStampPicture.Text = Now.Ticks.ToString()

                picPath = AppPath & "\Bakup\Photo\"
                picPAth2 = picPath & BarCodeTextBox.Text.Replace("/", "-").Replace("\", "-") & ".jpg"
                ' Each paste gets a unique temp file name from the date plus the current ticks.
                Dim tmppath As String = ModuleMain.AppTempPath & "\temp\pic" & Today.Year & Today.Month & Today.Day & Now.Ticks & ".jpg"
                Try
                    ' The image is written to disk so its hash can be taken from the JPEG bytes.
                    ' If saving fails, the message is shown and the hash step that follows runs
                    ' anyway.
                    PicturePictureBox.Image.Save(tmppath, System.Drawing.Imaging.ImageFormat.Jpeg)
                Catch ex As Exception
                    MsgBox("更新MD5出错")
                End Try
                ' GetFileMd5Hash reads the temp file written above; any error it raises goes to
                ' the outer handler, and the label keeps the tick value.
                picmd5 = DORVOLIO.Tools.GetFileMd5Hash(tmppath)

                LabelTimeStampPicture.Text = picmd5
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the current picture as JPEG under a name chosen in SaveFileDialog, always in JPEG
    ''' format whatever extension is typed. The suggested name is the product name. If that
    ''' assignment fails, the first 10 characters are tried, then the product ID.
    ''' </summary>
    Private Sub 图片另存为ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片另存为ToolStripMenuItem.Click
        Try
            Dim pic2 As Image
            pic2 = PicturePictureBox.Image
            Try
                SaveFileDialog.FileName = ProductNameTextBox.Text
            Catch ex As Exception
                Try
                    ' Remove(10, Length-10) keeps only the first 10 characters. It throws when the
                    ' name is shorter than 10, which falls through to the product ID.
                    SaveFileDialog.FileName = ProductNameTextBox.Text.Remove(10, ProductNameTextBox.Text.Length - 10)
                Catch ex_1 As Exception
                    SaveFileDialog.FileName = ProductIDTextBox.Text
                End Try

            End Try
            If SaveFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Dim file As String = SaveFileDialog.FileName
                pic2.Save(file, System.Drawing.Imaging.ImageFormat.Jpeg)
            End If
            SaveFileDialog.Dispose()

        Catch ex As Exception
            ' Any failure in the first attempt, such as a failed save, retries once with the
            ' 10-character name. Errors in this retry are ignored.
            Try
                Dim pic2 As Image
                pic2 = PicturePictureBox.Image
                SaveFileDialog.FileName = ProductNameTextBox.Text.Remove(10, ProductNameTextBox.Text.Length - 10)
                If SaveFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    Dim file As String = SaveFileDialog.FileName
                    pic2.Save(file, System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
                SaveFileDialog.Dispose()
            Catch ex_1 As Exception

            End Try

        End Try

    End Sub
End Class
End Namespace
