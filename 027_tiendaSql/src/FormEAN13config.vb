' Builds a 13- or 8-digit barcode from the code typed in ComboBoxProducts by computing its check
' digit, and Button1 saves the settings. Button2_Click normalises the input length and passes the
' leading 12 or 7 digits to MakeEAN13, which writes them plus the check digit into
' UserCodeTextBox. Button2_Click then reads that box back to detect a wrong check digit, so
' MakeEAN13 must run before the comparison.
Namespace tienda_Sql
Public Class FormEAN13config

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.Save()
        MsgBox("您的设置已经保存")
    End Sub

    Private Sub FormEAN13config_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills JalvitiaDataSet.Products when the form opens.
        Me.ProductsTableAdapter.Fill(Me.JalvitiaDataSet.Products)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Does nothing unless the EAN13 setting is on.
        If My.Settings.EAN13 = True Then
            Dim ean13str As String
            ean13str = ComboBoxProducts.Text
            ' A 4-character product number gets My.Settings.EAN13First prepended; the result must
            ' still reach one of the lengths below or the error message is shown.
            If ean13str.Length = 4 Then
                ean13str = My.Settings.EAN13First + ean13str
            End If

            Try

                ' At 12 or 7 characters the check digit is missing; at 13 or 8 it is dropped,
                ' recomputed and compared.
                If ean13str.Length = 12 Or ean13str.Length = 7 Then
                    MakeEAN13(ean13str)
                ElseIf ean13str.Length = 13 Or ean13str.Length = 8 Then
                    If ean13str.Length = 13 Then
                        MakeEAN13(ean13str.Substring(0, 12))

                    ElseIf ean13str.Length = 8 Then
                        MakeEAN13(ean13str.Substring(0, 7))
                    End If

                    ' A difference means the entered check digit was wrong.
                    If ean13str <> UserCodeTextBox.Text Then
                        MsgBox("原条形码格式错误，已经由[ " & ean13str & " ] 改为 [ " & Me.UserCodeTextBox.Text & " ]")
                    Else
                    End If
                Else
                    MsgBox("错误:用户商品编号不是4位数字")
                End If
            Catch ex As Exception
                ' Also catches MakeEAN13's rethrow when a character is not a digit.
                MsgBox("EAN13出现错误")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' 生成EAN13条码校验位
    ''' </summary>
    ''' <param name="Org_ean13"></param>
    ''' <remarks></remarks>
    Private Sub MakeEAN13(ByVal Org_ean13 As String)
        Dim odd_sum, even_sum As Integer
        Dim sum_plus, sum_x, Check_int As Integer
        Dim tmp_str_int As Integer
        Dim ean13 As String
        Dim mParam As String

        ean13 = Org_ean13
        Try


            ' Mid(x.Substring(k), 1, 1) is the character at zero-based index k; odd_sum takes the
            ' odd indices, even_sum the even ones.
            tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(1), 1, 1))  '找到第2位
            odd_sum = odd_sum + tmp_str_int
            tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(3), 1, 1))  '找到第4位
            odd_sum = odd_sum + tmp_str_int
            tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(5), 1, 1))  '找到第6位
            odd_sum = odd_sum + tmp_str_int

            If ean13.Length = 12 Then
                tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(7), 1, 1))  '找到第8位
                odd_sum = odd_sum + tmp_str_int

                tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(9), 1, 1))  '找到第10位
                odd_sum = odd_sum + tmp_str_int

                tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(11), 1, 1))  '找到第12位
                odd_sum = odd_sum + tmp_str_int

            End If
            'base 2
            tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(0), 1, 1))  '找到第1位
            even_sum = even_sum + tmp_str_int

            tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(2), 1, 1)) '找到第3位
            even_sum = even_sum + tmp_str_int

            tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(4), 1, 1)) '找到第5位
            even_sum = even_sum + tmp_str_int

            tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(6), 1, 1)) '找到第7位
            even_sum = even_sum + tmp_str_int

            If ean13.Length = 12 Then
                tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(8), 1, 1)) '找到第9位
                even_sum = even_sum + tmp_str_int

                tmp_str_int = Convert.ToInt32(Mid(ean13.Substring(10), 1, 1)) '找到第11位
                even_sum = even_sum + tmp_str_int

            End If
        Catch ex As Exception
            Throw
        End Try
        ' Example 400638133393: odd_sum 23, even_sum 20, sum_plus 23*3+20 = 89.
        If ean13.Length = 12 Then
            sum_plus = odd_sum * 3 + even_sum    '奇数位和x3加上偶数位和
        Else
            sum_plus = odd_sum + even_sum * 3
        End If


        mParam = sum_plus.ToString
        mParam = Mid(mParam, mParam.Length, 1)
        sum_x = Convert.ToInt32(mParam) '取最后1位数字
        ' Last digit 9 gives check 1, so UserCodeTextBox gets 4006381333931; a last digit of 0
        ' yields 10, which is reset to 0 below.
        Check_int = 10 - sum_x  '用10-这个数为Check_int
        If Check_int = 10 Then Check_int = 0
        UserCodeTextBox.Text = Org_ean13 & Check_int

    End Sub
End Class
End Namespace
