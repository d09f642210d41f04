' Saves the product editor's record and drives keyboard entry of its codes. Pressing OK runs
' ProductSAdd处理 when the user code is empty, then save(), then 保存更多信息. save() tidies the name and
' code fields and triggers the binding navigator's save button. 保存更多信息 then writes the tier
' discount JSON straight to the Products row with the matching ProductID. Enter in most fields
' sends Tab and Up sends Shift+Tab, so the form can be filled from the keyboard; in the user and
' bar code boxes, Enter also appends an EAN check digit. The cancel flag set by the Cancel button
' stops the empty-field prompts in the LostFocus handlers while the form closes.
Imports System.Data.SqlClient
Imports DORVOLIO.vb.EditorTextColor
Imports DORVOLIO.sync

Namespace tienda_Sql
Partial Public Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the tier discount settings as one JSON text in Products.fjson2, keyed by ProductID.
    ''' An empty or non-numeric price box is written as 0. Prices are written with a decimal point.
    ''' </summary>
    Private Sub 保存更多信息()
        ' DiscountRatio is only ever set to True here and is never reset to False, so unchecking
        ' the box leaves any earlier True value in place.
        If CheckBoxDiscountRatio.Checked Then DiscountRatio = True
        ' The text opens with an apostrophe so the whole JSON becomes one SQL string literal. The
        ' Boolean is concatenated as "True" or "False" and stored as a JSON string, giving for
        ' example '{"DiscountRatioOn":"True","DiscountRatio2":5,...}'.
        fjson = "'{""DiscountRatioOn"":""" & CheckBoxDiscountRatio.Checked & """"
        ' InvariantCulture keeps a decimal point in the numbers, so a culture that uses a decimal
        ' comma cannot add extra commas that would break the JSON.
        fjson = fjson & ",""DiscountRatio2"":" & NumericUpDown2.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        fjson = fjson & ",""DiscountRatio3"":" & NumericUpDown3.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        fjson = fjson & ",""DiscountRatio4"":" & NumericUpDown4.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        fjson = fjson & ",""DiscountRatio5"":" & NumericUpDown5.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        fjson = fjson & ",""DiscountRatio6"":" & NumericUpDown6.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        fjson = fjson & ",""DiscountRatio7"":" & NumericUpDown7.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        fjson = fjson & ",""DiscountRatio8"":" & NumericUpDown8.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)

        ' Price boxes are free text, so they go through PriceJson and always produce a valid JSON
        ' number, never an empty value.
        fjson = fjson & ",""DiscountRatioPrice2"":" & PriceJson(UnitPriceTextBox2.Text)
        fjson = fjson & ",""DiscountRatioPrice3"":" & PriceJson(UnitPriceTextBox3.Text)
        fjson = fjson & ",""DiscountRatioPrice4"":" & PriceJson(UnitPriceTextBox4.Text)
        fjson = fjson & ",""DiscountRatioPrice5"":" & PriceJson(UnitPriceTextBox5.Text)

        fjson = fjson & ",""DiscountRatioPrice6"":" & PriceJson(UnitPriceTextBox6.Text)
        fjson = fjson & ",""DiscountRatioPrice7"":" & PriceJson(UnitPriceTextBox7.Text)
        fjson = fjson & ",""DiscountRatioPrice8"":" & PriceJson(UnitPriceTextBox8.Text)

        ' Closes both the JSON object and the SQL literal that was opened with the leading
        ' apostrophe.
        fjson = fjson & "}'"

        ' Apostrophes in the ProductID are doubled so the key stays inside its quoted SQL literal.
        ' The JSON is spliced in unquoted because it already carries its own apostrophes.
        SQL_quiry1("update Products set  [fjson2]=" & fjson & " where [ProductID]='" & ProductIDTextBox.Text.Replace("'", "''") & "'", False, False)

    End Sub
    ''' <summary>
    ''' Parses with the current culture, then writes the number with the invariant culture. For
    ''' example, under a culture whose decimal separator is a comma, "12,5" becomes 12.5 and is
    ''' written as "12.5".
    ''' </summary>
    Private Function PriceJson(ByVal text As String) As String
        Dim v As Decimal
        If Not Decimal.TryParse(text, v) Then v = 0
        Return v.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function
    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        ' The bar code is handed back through Edit_PID before closing, so the caller still gets a
        ' value after a cancel.
        Edit_PID = BarCodeTextBox.Text
        ' Set before Close so the LostFocus handlers that fire while the form closes skip their
        ' empty-field prompts.
        cancel = True
        Me.Close()
    End Sub
    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        ' A product with no user code first goes through ProductSAdd处理, before save() checks
        ' whether the code is empty.
        If UserCodeTextBox.Text.Length = 0 Then ProductSAdd处理()
        ' 保存更多信息 runs after save() even when save() returns early on the position check. Whether
        ' the form closes depends on saveok, which save() itself does not assign.
        save()
        保存更多信息()
        Edit_Usercode = UserCodeTextBox.Text
        If saveok Then Me.Close()
    End Sub
    Private Sub save()
        Try
            ' An empty bar code takes the user code, so both fields hold the same value when only
            ' one was typed.
            If BarCodeTextBox.Text.Length = 0 Then BarCodeTextBox.Text = UserCodeTextBox.Text
        Catch ex As Exception

        End Try

        ' The Spanish branch only shows the message. The other branch also puts a placeholder code
        ' in the box, so saving goes on with a non-empty code.
        If UserCodeTextBox.Text.Length = 0 And cancel = False Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("UserCode no se puede dejar espacio. Err")
            Else
                MsgBox("号码不能为空")
                UserCodeTextBox.Text = "articulo"
            End If
            UserCodeTextBox.Focus()
        End If

        Try
            ProductNameTextBox.Text = ProductNameTextBox.Text.ToUpperInvariant()
        Catch ex As Exception

        End Try


        Try
            ' Besides upper-casing, apostrophes and commas are removed from the codes, so "ab'c,1"
            ' is stored as "ABC1".
            UserCodeTextBox.Text = UserCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try

        Try
            BarCodeTextBox.Text = BarCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try

        ' Persists the application settings before the record save is attempted.
        My.Settings.Save()

        ' When IamLanderix is on and the navigator shows a record position above 600, a message is
        ' shown and the method returns without triggering the save button.
        If My.Settings.IamLanderix And CInt(BindingNavigatorPositionItem.Text) > 600 Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Versión demo de vencimiento, si están satisfechos con el sistema. Por favor regístrese para el distribuidor.")
            Else
                MsgBox("演示版过期，如果您对本系统满意。请向经销商注册. +34 900000000")
            End If
            Exit Sub
        Else
            ' PerformClick runs the binding navigator's save handler, which writes the bound
            ' product row.
            Me.ProductsBindingNavigatorSaveItem.PerformClick()
        End If


    End Sub
    Private Sub TimerChk_Tick(sender As System.Object, e As System.EventArgs) Handles TimerChk.Tick
        ' The timer is disabled first, so this handler runs only once for each time the timer is
        ' enabled.
        Me.TimerChk.Enabled = False
        CategoryIDComboBox.Focus()
        CategoryIDComboBox.DroppedDown = True
        ' The categories are reloaded while the combo is open, so its list shows the current table
        ' contents.
        Me.CategoriesTableAdapter.Fill(Me.JalvitiaDataSet.Categories)
    End Sub
    Private Sub ButtonAddCategory_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddCategory.Click
        FormCategories.ShowDialog()
        ' The categories are reloaded after the modal dialog closes, so any category added there
        ' appears in the combo at once.
        Me.CategoriesTableAdapter.Fill(Me.JalvitiaDataSet.Categories)
        FormCategories.Dispose()
    End Sub
    ''' <summary>
    ''' This is the same check-digit routine as MakeEAN13, except that parse failures are swallowed
    ''' and the result goes to the bar code box. After an exception, the sums keep whatever digits
    ''' were added before the failure.
    ''' </summary>
    Private Sub MakeEAN13B(ByVal Org_ean13 As String)
        Dim res As Integer
        Dim t As Integer
        Dim acum1 As Integer
        Dim acum2 As Integer
        Dim EAN13 As String
        Dim check_digit As Integer
        EAN13 = Org_ean13
        Try
            ' Mid(s.Substring(i),1,1) takes the single character at index i, and the implicit
            ' conversion to Integer turns it into its digit value.
            t = Mid(EAN13.Substring(1), 1, 1)
            acum1 = acum1 + t
            t = Mid(EAN13.Substring(3), 1, 1)
            acum1 = acum1 + t
            t = Mid(EAN13.Substring(5), 1, 1)
            acum1 = acum1 + t
            ' The length decides the weighting. A 12-digit EAN-13 body sums six odd-index and six
            ' even-index digits. A 7-digit EAN-8 body sums indexes 1, 3 and 5 into acum1 and
            ' indexes 0, 2, 4 and 6 into acum2.
            If EAN13.Length = 12 Then
                t = Mid(EAN13.Substring(7), 1, 1)
                acum1 = acum1 + t
                t = Mid(EAN13.Substring(9), 1, 1)
                acum1 = acum1 + t
                t = Mid(EAN13.Substring(11), 1, 1)
                acum1 = acum1 + t
            End If
            t = Mid(EAN13.Substring(0), 1, 1)
            acum2 = acum2 + t
            t = Mid(EAN13.Substring(2), 1, 1)
            acum2 = acum2 + t
            t = Mid(EAN13.Substring(4), 1, 1)
            acum2 = acum2 + t
            If EAN13.Length = 12 Then
                t = Mid(EAN13.Substring(6), 1, 1)
                acum2 = acum2 + t
                t = Mid(EAN13.Substring(8), 1, 1)
                acum2 = acum2 + t
                t = Mid(EAN13.Substring(10), 1, 1)
                acum2 = acum2 + t
            ElseIf EAN13.Length = 7 Then
                t = Mid(EAN13.Substring(6), 1, 1)
                acum2 = acum2 + t
            End If
        Catch ex As Exception

        End Try
        ' EAN-13 weights the odd indexes by 3, and EAN-8 weights the even indexes by 3. For
        ' "1234567": 12 + 16×3 = 60, the check digit is 0, and the result is "12345670".
        If EAN13.Length = 12 Then
            res = acum1 * 3 + acum2
        Else
            res = acum1 + acum2 * 3
        End If
        Dim restxt As String
        restxt = res.ToString
        ' Taking the last character of the sum is res mod 10.
        restxt = Mid(restxt, restxt.Length, 1)
        res = restxt

        check_digit = 10 - res
        ' A last digit of 0 would give 10, so the check digit is folded back to 0.
        If check_digit = 10 Then
            check_digit = 0
        End If
        BarCodeTextBox.Text = Org_ean13 & check_digit
    End Sub
    ''' <summary>
    ''' Appends the check digit to a 12- or 7-digit body and writes the result to the user code box.
    ''' For "123456789012": (2+4+6+8+0+2)×3 + (1+3+5+7+9+1) = 66 + 26 = 92, the last digit 2 gives
    ''' check digit 8, and the code becomes "1234567890128".
    ''' </summary>
    Private Sub MakeEAN13(ByVal Org_ean13 As String)
        Dim res As Integer
        Dim t As Integer
        Dim acum1 As Integer
        Dim acum2 As Integer
        Dim EAN13 As String
        Dim check_digit As Integer
        EAN13 = Org_ean13
        Try
            t = Mid(EAN13.Substring(1), 1, 1)
            acum1 = acum1 + t
            t = Mid(EAN13.Substring(3), 1, 1)
            acum1 = acum1 + t
            t = Mid(EAN13.Substring(5), 1, 1)
            acum1 = acum1 + t
            If EAN13.Length = 12 Then
                t = Mid(EAN13.Substring(7), 1, 1)
                acum1 = acum1 + t
                t = Mid(EAN13.Substring(9), 1, 1)
                acum1 = acum1 + t
                t = Mid(EAN13.Substring(11), 1, 1)
                acum1 = acum1 + t
            End If
            t = Mid(EAN13.Substring(0), 1, 1)
            acum2 = acum2 + t
            t = Mid(EAN13.Substring(2), 1, 1)
            acum2 = acum2 + t
            t = Mid(EAN13.Substring(4), 1, 1)
            acum2 = acum2 + t
            If EAN13.Length = 12 Then
                t = Mid(EAN13.Substring(6), 1, 1)
                acum2 = acum2 + t
                t = Mid(EAN13.Substring(8), 1, 1)
                acum2 = acum2 + t
                t = Mid(EAN13.Substring(10), 1, 1)
                acum2 = acum2 + t
            ElseIf EAN13.Length = 7 Then
                t = Mid(EAN13.Substring(6), 1, 1)
                acum2 = acum2 + t
            End If
        Catch ex As Exception
            ' Rethrowing lets the KeyDown handler report a non-digit or too-short code instead of
            ' building a wrong digit.
            Throw
        End Try
        If EAN13.Length = 12 Then
            res = acum1 * 3 + acum2
        Else
            res = acum1 + acum2 * 3
        End If
        Dim restxt As String
        restxt = res.ToString
        restxt = Mid(restxt, restxt.Length, 1)
        res = restxt

        check_digit = 10 - res
        If check_digit = 10 Then
            check_digit = 0
        End If
        UserCodeTextBox.Text = Org_ean13 & check_digit
    End Sub
    Private Sub UserCodeTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles UserCodeTextBox.KeyDown
        If e.KeyCode = 13 Then
            ' When the setting is on, an empty user code takes the ProductID before the EAN
            ' handling below.
            If My.Settings.ShowPListWhen2SameBarcode And UserCodeTextBox.Text.Length = 0 Then UserCodeTextBox.Text = ProductIDTextBox.Text
            If My.Settings.EAN13 Then
                Dim a As String = UserCodeTextBox.Text
                ' A 4-character entry is prefixed with EAN13First before the length tests, so a
                ' short item number can be extended into a full body.
                If UserCodeTextBox.Text.Length = 4 Then a = My.Settings.EAN13First & a
                Try
                    If a.Length = 12 Or a.Length = 7 Then
                        MakeEAN13(a)
                    ElseIf a.Length = 13 Or a.Length = 8 Then
                        ' For a complete 13- or 8-digit code, the check digit is recomputed from
                        ' the body and written back to the box. Comparing it with the typed value
                        ' shows whether the entered check digit was wrong.
                        If a.Length = 13 Then MakeEAN13(a.Substring(0, 12)) Else If a.Length = 8 Then MakeEAN13(a.Substring(0, 7))
                        If a <> UserCodeTextBox.Text Then
                            If My.Settings.Language = "es-ES" Then
                                MsgBox("El código original barra de formato de error,cambiar [ " & a & " ] a [ " & UserCodeTextBox.Text & " ]")
                            Else
                                MsgBox("原条形码格式错误，已经由[ " & a & " ] 改为 [ " & UserCodeTextBox.Text & " ]")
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
            ' SendWait moves focus to the next control in tab order, which also raises this box's
            ' LostFocus handler.
            SendKeys.SendWait("{TAB}")

            ' Only fills the name when the ProNameSave setting is on and the name box is still
            ' empty.
            If My.Settings.ProNameSave And ProductNameTextBox.Text.Length = 0 Then ProductNameTextBox.Text = My.Settings.ProductNameY1
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub UserCodeTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles UserCodeTextBox.TextChanged

    End Sub
    Private Sub BarCodeTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles BarCodeTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            If BarCodeTextBox.Text.Length = 0 Then BarCodeTextBox.Text = UserCodeTextBox.Text
            If My.Settings.EAN13 Then
                Dim a As String = BarCodeTextBox.Text
                ' Only a 12-digit bar code gets a check digit; other lengths are left as typed.
                If a.Length = 12 Then
                    BarCodeTextBox.Text = CheckCode(a)
                End If
            End If
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' Returns the 12-digit input with its EAN-13 check digit appended, or an empty string for any
    ''' other length. A non-digit character makes Convert.ToInt32 throw.
    ''' </summary>
    Private Function CheckCode(ByVal txt As String) As String
        Dim reCode As String = ""
        If txt.Length = 12 Then
            Dim num1 As Integer = Convert.ToInt32(txt.Substring(0, 1))
            Dim num2 As Integer = Convert.ToInt32(txt.Substring(1, 1))
            Dim num3 As Integer = Convert.ToInt32(txt.Substring(2, 1))
            Dim num4 As Integer = Convert.ToInt32(txt.Substring(3, 1))
            Dim num5 As Integer = Convert.ToInt32(txt.Substring(4, 1))
            Dim num6 As Integer = Convert.ToInt32(txt.Substring(5, 1))
            Dim num7 As Integer = Convert.ToInt32(txt.Substring(6, 1))
            Dim num8 As Integer = Convert.ToInt32(txt.Substring(7, 1))
            Dim num9 As Integer = Convert.ToInt32(txt.Substring(8, 1))
            Dim num10 As Integer = Convert.ToInt32(txt.Substring(9, 1))
            Dim num11 As Integer = Convert.ToInt32(txt.Substring(10, 1))
            Dim num12 As Integer = Convert.ToInt32(txt.Substring(11, 1))

            ' The six digits at odd indexes are weighted by 3 and the six at even indexes by 1,
            ' the same weighting as MakeEAN13 uses for 12 digits.
            Dim v1 As Integer = (num2 + num4 + num6 + num8 + num10 + num12) * 3
            Dim v2 As Integer = num1 + num3 + num5 + num7 + num9 + num11
            Dim v3 As Integer = v1 + v2

            ' Takes the last decimal digit of the weighted sum; for a sum of 92 it is 2, giving
            ' check digit 8.
            Dim v4 As Integer = Convert.ToInt32(v3.ToString().Substring(v3.ToString().Length - 1))
            Dim reCodeNum As String = ""
            If v4 = 0 Then
                reCodeNum = 0
            Else
                reCodeNum = 10 - v4
            End If

            ' reCodeNum is a String, so + concatenates the digit onto the body instead of adding
            ' numbers.
            reCode = txt + reCodeNum
        End If


        Return reCode
    End Function
    Private Sub BarCodeTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles BarCodeTextBox.TextChanged

    End Sub
    Private Sub ProductNameTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ProductNameTextBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Normalizes all three fields whenever the user code box loses focus, so the values look right
    ''' before save() normalizes them again.
    ''' </summary>
    Private Sub PUserCodeTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserCodeTextBox.LostFocus
        Try
            ProductNameTextBox.Text = ProductNameTextBox.Text.ToUpperInvariant()
        Catch ex As Exception

        End Try
        Try
            UserCodeTextBox.Text = UserCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try
        Try
            BarCodeTextBox.Text = BarCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ProductNameTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductNameTextBox.LostFocus
        ' The same empty check as in save(): only the non-Spanish branch puts in a placeholder
        ' name, and in both branches focus returns to the name box.
        If ProductNameTextBox.Text.Length = 0 And cancel = False Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Nombre no se puede dejar espacio. Err")
            Else
                MsgBox("商品名不能为空")
                ProductNameTextBox.Text = "articulo"
            End If
            ProductNameTextBox.Focus()
        End If
        Try
            ProductNameTextBox.Text = ProductNameTextBox.Text.ToUpperInvariant()
        Catch ex As Exception

        End Try
        ' Leaving the name with no user code runs ProductSAdd处理, as the OK button does.
        If UserCodeTextBox.Text.Length = 0 Then ProductSAdd处理()
        Try
            UserCodeTextBox.Text = UserCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try

        Try
            BarCodeTextBox.Text = BarCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try

    End Sub
    Private Sub BarCodeTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BarCodeTextBox.LostFocus


        ' The user code is checked when the bar code box loses focus, because focus can move past
        ' the user code box without it ever being validated.
        If UserCodeTextBox.Text.Length = 0 And cancel = False Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("UserCode no se puede dejar espacio. Err")
            Else
                MsgBox("号码不能为空")
                UserCodeTextBox.Text = "articulo"
            End If
            UserCodeTextBox.Focus()
        End If
        Try
            ProductNameTextBox.Text = ProductNameTextBox.Text.ToUpperInvariant()
        Catch ex As Exception

        End Try
        Try
            UserCodeTextBox.Text = UserCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try

        Try
            BarCodeTextBox.Text = BarCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        Catch ex As Exception

        End Try


    End Sub
    Private Sub ProductName2TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductName2TextBox.GotFocus
        Try
            ' Entering the second name field fills an empty bar code from the user code, as save()
            ' does.
            If BarCodeTextBox.Text = "" Then BarCodeTextBox.Text = UserCodeTextBox.Text
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ProductName2TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ProductName2TextBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub ProductName2TextBox_TextChanged(sender As Object, e As System.EventArgs) Handles ProductName2TextBox.TextChanged

    End Sub
    Private Sub PricePurchaseTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PricePurchaseTextBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub PricePurchaseTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles PricePurchaseTextBox.TextChanged

    End Sub
    Private Sub UnitPriceTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles UnitPriceTextBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub UnitPriceTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles UnitPriceTextBox.TextChanged

    End Sub
    Private Sub ReorderLevelTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ReorderLevelTextBox.KeyDown
        If e.KeyCode = 13 Then
            ' Enter on the reorder level submits the form through the OK button instead of moving
            ' on a field.
            ButtonOK.PerformClick()
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub DiscountTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles ReorderLevelTextBox.TextChanged

    End Sub
    Private Sub QuantityPerUnitTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles QuantityPerUnitTextBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub QuantityPerUnitTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles QuantityPerUnitTextBox.TextChanged

    End Sub
    Private Sub TaxTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TaxTextBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub TaxTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles TaxTextBox.TextChanged

    End Sub
    Private Sub SupplierIDComboBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles SupplierIDComboBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub

    Private Sub SupplierIDComboBox_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SupplierIDComboBox.MouseDown
    End Sub
    Private Sub SupplierIDComboBox_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles SupplierIDComboBox.SelectedIndexChanged

    End Sub
    Private Sub CategoryIDComboBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CategoryIDComboBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub CategoryIDComboBox_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CategoryIDComboBox.SelectedIndexChanged
        Try
            ' Shows the selected category's second name next to the combo. Any exception is
            ' ignored, which leaves TextBoxCategory2 unchanged.
            If CategoryIDComboBox.SelectedValue Is Nothing = False Then TextBoxCategory2.Text = SQL_quiry1("SELECT CategoryName2 FROM Categories where CategoryID=" & CategoryIDComboBox.SelectedValue, True, False)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub DiscontinuedCheckBox_CheckedChanged(sender As Object, e As System.EventArgs) Handles DiscontinuedCheckBox.CheckedChanged

    End Sub
    Private Sub DiscontinuedCheckBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DiscontinuedCheckBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub QuantityTotalTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Like the other entry boxes, Enter moves to the next control and Up moves back one.
    ''' </summary>
    Private Sub UnitsInStockTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles UnitsInStockTextBox.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.SendWait("{TAB}")
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
            Exit Sub
        End If
    End Sub

End Class
End Namespace
