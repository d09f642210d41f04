' Edits and previews a compact digit string that encodes A4 invoice print options. The text of
' TextBoxAlbformat is the one shared state: reset pads it and spreads each position onto a
' checkbox or number box. Each control's change handler splices its own digit back into the string
' and calls setFormat, which redraws a sample invoice layout from the string alone. The loading
' flag stops checkbox handlers from writing back during the first reset, and setFormat enables
' Apply only once loading is over. Apply saves settings and disables itself again, and two preset
' buttons replace the string and rerun reset.
Namespace tienda_Sql
Public Class FormConfigA4Factura
    ''' <summary>
    ''' True only until the end of the first reset, which Load calls. Nothing sets it back, so later
    ''' resets from the preset buttons run with every handler active, and each changed control
    ''' writes its digit back and redraws.
    ''' </summary>
    Dim loading As Boolean = True
    Private Sub FormConfigA4Factura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClassOrders prepares this combo box before reset hands it index 21 of the string.
        ClassOrders.初始化过滤格式(ComboBox_CheckBox22_Pname)
        reset()

    End Sub
    ''' <summary>
    ''' Positions 0 and 16 are inverted, so a "0" checks the box. Positions 7–8 and 9–10 are
    ''' two-digit numbers, and 11–14 are single-digit decimal counts. The rest are flags where any
    ''' digit other than "0" checks the box.
    ''' </summary>
    Private Sub reset()
        Try
            ' Padding to 25 gives every index read below a value, so shorter codes such as the
            ' 21-character presets get "0" for the missing positions.
            TextBoxAlbformat.Text = TextBoxAlbformat.Text.PadRight(25, "0")
            CheckBox1_head.Checked = If(TextBoxAlbformat.Text.Substring(0, 1) = "0", True, False)
            CheckBox2_head_s.Checked = If(TextBoxAlbformat.Text.Substring(1, 1) = "0", False, True)
            CheckBox3_cus_s.Checked = If(TextBoxAlbformat.Text.Substring(2, 1) = "0", False, True)
            CheckBox4_tab_s.Checked = If(TextBoxAlbformat.Text.Substring(3, 1) = "0", False, True)
            CheckBox5_tab_d_s.Checked = If(TextBoxAlbformat.Text.Substring(4, 1) = "0", False, True)
            CheckBox6_2codes.Checked = If(TextBoxAlbformat.Text.Substring(5, 1) = "0", False, True)
            CheckBox7_3units.Checked = If(TextBoxAlbformat.Text.Substring(6, 1) = "0", False, True)
            ' Setting a NumericUpDown outside its Minimum/Maximum throws into the outer Catch.
            ' Their ValueChanged handlers have no loading check, so a change here rewrites the
            ' same digits and redraws: "05" becomes 5, which is padded back to "05".
            NumericUpDown0809.Value = Convert.ToDecimal(TextBoxAlbformat.Text.Substring(7, 2))
            NumericUpDown1011.Value = Convert.ToDecimal(TextBoxAlbformat.Text.Substring(9, 2))
            NumericUpDown12_can_d.Value = Convert.ToDecimal(TextBoxAlbformat.Text.Substring(11, 1))
            NumericUpDown13_prc_d.Value = Convert.ToDecimal(TextBoxAlbformat.Text.Substring(12, 1))
            NumericUpDown14_subtotal_d.Value = Convert.ToDecimal(TextBoxAlbformat.Text.Substring(13, 1))
            NumericUpDown15_Total_d.Value = Convert.ToDecimal(TextBoxAlbformat.Text.Substring(14, 1))
            CheckBox16_LineNo.Checked = If(TextBoxAlbformat.Text.Substring(15, 1) = "0", False, True)
            CheckBox17_remark.Checked = If(TextBoxAlbformat.Text.Substring(16, 1) = "0", True, False)
            CheckBox18_pre_ivainc.Checked = If(TextBoxAlbformat.Text.Substring(17, 1) = "0", False, True)
            CheckBox19_logo.Checked = If(TextBoxAlbformat.Text.Substring(18, 1) = "0", False, True)
            CheckBox20_reserva.Checked = If(TextBoxAlbformat.Text.Substring(19, 1) = "0", False, True)
            Try
                CheckBox21_butos.Checked = If(TextBoxAlbformat.Text.Substring(20, 1) = "0", False, True)
            Catch ex As Exception

                TextBoxAlbformat.Text = TextBoxAlbformat.Text.PadRight(23, "0")
            End Try

            ' Option Strict is off, so the one-character string converts to Integer implicitly. A
            ' non-digit throws into the outer Catch.
            Dim filterIndex As Integer = TextBoxAlbformat.Text.Substring(21, 1)
            ' A False result only pads to 23, which leaves a string that already has 25 characters
            ' unchanged.
            If Not ClassOrders.设置过滤格式(filterIndex, ComboBox_CheckBox22_Pname, CheckBox22_Pname) Then
                TextBoxAlbformat.Text = TextBoxAlbformat.Text.PadRight(23, "0")
            End If
            Try
                ' Index 22 is read only when the string has at least 23 characters.
                If Not Len(TextBoxAlbformat.Text) < 23 Then
                    CheckBoxIBEE.Checked = If(TextBoxAlbformat.Text.Substring(22, 1) = "0", False, True)
                End If
            Catch ex As Exception

            End Try
            CheckBox24_计算浓酒.Checked = If(TextBoxAlbformat.Text.Substring(23, 1) = "0", False, True)
            CheckBox25_计算空箱.Checked = If(TextBoxAlbformat.Text.Substring(24, 1) = "0", False, True)
            ' During the Load-time call loading is still True, so the preview is drawn without
            ' enabling Apply. After a preset button it is False, so Apply turns on.
            setFormat()
        Catch ex As Exception
            ' Any failure above marks the window title and pads the string. Controls set before
            ' the failure keep their new values, and the rest keep what they had.
            Text += "  设置有错误，启动安全模式"
            TextBoxAlbformat.Text = TextBoxAlbformat.Text.PadRight(25, "0")
        End Try
        ' This runs whether or not parsing failed, so the handlers work even after an error.
        loading = False
    End Sub
    ''' <summary>
    ''' Redraws the sample layout purely from the string, so it can follow any edit. On failure the
    ''' nested Try blocks pad the string to 23, so a short code still draws the parts before the
    ''' failing index and the next call can read further.
    ''' </summary>
    Private Sub setFormat()
        Try
            LabelLineNo.Visible = If(TextBoxAlbformat.Text.Substring(15, 1) = "0", False, True)

            ' Same inversion as in reset: "0" at index 0 shows the header panel.
            Panel1.Visible = If(TextBoxAlbformat.Text.Substring(0, 1) = "0", True, False)

            Panel1.BorderStyle = If(TextBoxAlbformat.Text.Substring(1, 1) = "0", BorderStyle.None, BorderStyle.FixedSingle)
            Panel2.BorderStyle = If(TextBoxAlbformat.Text.Substring(2, 1) = "0", BorderStyle.None, BorderStyle.FixedSingle)

            Try
                ' Two digits convert implicitly to a size in points, so "12" gives 12 pt. "00" is
                ' replaced by 9, because a Font needs a size above zero.
                Dim num1011 As Integer = TextBoxAlbformat.Text.Substring(9, 2)
                If num1011 = 0 Then num1011 = 9
                Label_NAME.Font = New System.Drawing.Font("宋体", num1011)

                ' All detail labels share the one Font instance just built.
                Label_REF.Font = Label_NAME.Font
                Labe_COD.Font = Label_NAME.Font
                Label_NAME.Font = Label_NAME.Font
                Label_CANTI.Font = Label_NAME.Font
                Label_PRE.Font = Label_NAME.Font
                Label_SUBTOTAL.Font = Label_NAME.Font
            Catch ex As Exception

            End Try
            ' Index 3 borders the header labels, and the others copy Label3's style so they all
            ' switch together.
            Label3.BorderStyle = If(TextBoxAlbformat.Text.Substring(3, 1) = "0", BorderStyle.None, BorderStyle.FixedSingle)
            Label2.BorderStyle = Label3.BorderStyle
            Label15.BorderStyle = Label3.BorderStyle
            Label14.BorderStyle = Label3.BorderStyle
            Label5.BorderStyle = Label3.BorderStyle
            Label4.BorderStyle = Label3.BorderStyle
            LabelIva.BorderStyle = Label3.BorderStyle

            ' Index 4 does the same for the detail row, with Label_CANTI as the source.
            Label_CANTI.BorderStyle = If(TextBoxAlbformat.Text.Substring(4, 1) = "0", BorderStyle.None, BorderStyle.FixedSingle)
            Label_NAME.BorderStyle = Label_CANTI.BorderStyle
            Label_PRE.BorderStyle = Label_CANTI.BorderStyle
            Label_REF.BorderStyle = Label_CANTI.BorderStyle
            Labe_COD.BorderStyle = Label_CANTI.BorderStyle
            Label_SUBTOTAL.BorderStyle = Label_CANTI.BorderStyle
            LabelLineNo.BorderStyle = Label_CANTI.BorderStyle
            LabelIva2.BorderStyle = Label_CANTI.BorderStyle

            ' Index 17 picks price 100 with subtotal 1000, or 82.65 with subtotal 826.50. Both
            ' subtotals are ten times the price. Writing the literal again on each call means
            ' Decimal.Parse with InvariantCulture always gets a "." string, whatever separator
            ' FormatNumber produced last time.
            Label_PRE.Text = If(TextBoxAlbformat.Text.Substring(17, 1) = "0", "82.65", "100")
            Label_SUBTOTAL.Text = If(TextBoxAlbformat.Text.Substring(17, 1) = "0", "826.50", "1000")
            ' Quantity is reformatted from its own previous text. It survives repeated calls
            ' only because the sample value is a whole number: "10" becomes "10.00" at 2
            ' decimals and "10" again at 0. The total is the sample 300.
            Label_CANTI.Text = FormatNumber(Label_CANTI.Text, TextBoxAlbformat.Text.Substring(11, 1), TriState.True, TriState.False, TriState.False)
            ' The digit converts implicitly to the decimal count. The arguments keep a leading
            ' zero, show negatives with a minus sign and skip grouping, and the separator follows
            ' the current culture. With 2 at index 13, the subtotal 1000 shows as 1000, the
            ' separator, then 00.
            Label_PRE.Text = FormatNumber(Decimal.Parse(Label_PRE.Text, System.Globalization.CultureInfo.InvariantCulture), TextBoxAlbformat.Text.Substring(12, 1), TriState.True, TriState.False, TriState.False)
            Label_SUBTOTAL.Text = FormatNumber(Decimal.Parse(Label_SUBTOTAL.Text, System.Globalization.CultureInfo.InvariantCulture), TextBoxAlbformat.Text.Substring(13, 1), TriState.True, TriState.False, TriState.False)
            ' The total is always the sample 300, with its decimals taken from index 14.
            LabelTotal.Text = FormatNumber(300D, TextBoxAlbformat.Text.Substring(14, 1), TriState.True, TriState.False, TriState.False)

            ' The remark is visible unless index 16 is "1", which matches the inverted reading of
            ' CheckBox17_remark in reset.
            LabelRemark.Visible = If(TextBoxAlbformat.Text.Substring(16, 1) = "1", False, True)
            ' Index 20 also sets Label6 below and runs later, so its value wins whenever index 20
            ' exists.
            Label6.Visible = If(TextBoxAlbformat.Text.Substring(6, 1) = "0", False, True)
            ' Index 5 shows the second code column and its header together.
            Labe_COD.Visible = If(TextBoxAlbformat.Text.Substring(5, 1) = "0", False, True)
            Label2.Visible = If(TextBoxAlbformat.Text.Substring(5, 1) = "0", False, True)
            PictureBox1.Visible = If(TextBoxAlbformat.Text.Substring(18, 1) = "0", False, True)
            Try
                ' This throws when the string is shorter than 21 characters, and padding to 23
                ' lets the next call read it.
                Label6.Visible = If(TextBoxAlbformat.Text.Substring(20, 1) = "0", False, True)
            Catch ex As Exception
                TextBoxAlbformat.Text = TextBoxAlbformat.Text.PadRight(23, "0")
            End Try


            Try
                ' The Case values are Integers compared with a one-character string, so "1" and
                ' "2" match by numeric conversion. "0" and any other digit fall to Case Else, and
                ' a non-digit throws into the Catch.
                Select Case TextBoxAlbformat.Text.Substring(21, 1)
                    Case 1
                        Label_NAME.Text = "Ropa chica"
                        CheckBox22_Pname.Checked = True
                    Case 2
                        Label_NAME.Text = "女式衣服"
                        CheckBox22_Pname.Checked = True
                    Case Else
                        Label_NAME.Text = "Ropa chica * 女式衣服"
                        CheckBox22_Pname.Checked = False
                End Select
            Catch ex As Exception
                TextBoxAlbformat.Text = TextBoxAlbformat.Text.PadRight(23, "0")
            End Try
        Catch ex As Exception
            Text += "  设置有错误，启动安全模式"
            TextBoxAlbformat.Text = TextBoxAlbformat.Text.PadRight(23, "0")
        End Try
        If Not loading Then ButtonApply.Enabled = True


    End Sub


    ''' <summary>
    ''' Index 0 is inverted, so a checked box writes "0". With x = 0 the splice is just the new
    ''' digit followed by everything after the first character.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_head.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 0
        TextBoxAlbformat.Text = If(CheckBox1_head.Checked, "0", "1").ToString & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - 1)
        setFormat()
    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2_head_s.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 1
        ' Replaces the one character at x. For x = 1 on a 25-character code, it keeps index 0,
        ' adds the new digit, then the 23 characters from index 2. The string must be longer than
        ' x, or Substring throws.
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & If(CheckBox2_head_s.Checked, "1", "0").ToString & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3_cus_s.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 2
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & If(CheckBox3_cus_s.Checked, "1", "0").ToString & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4_tab_s.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 3
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & If(CheckBox4_tab_s.Checked, "1", "0").ToString & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5_tab_d_s.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 4
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & If(CheckBox5_tab_d_s.Checked, "1", "0").ToString & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6_2codes.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 5
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & If(CheckBox6_2codes.Checked, "1", "0").ToString & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7_3units.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 6
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & If(CheckBox7_3units.Checked, "1", "0").ToString & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub
    ''' <summary>
    ''' Unlike the checkboxes, this has no loading check, so it also runs inside reset. The value is
    ''' written as two characters, so 7 becomes "07" at indices 7–8. The length holds only for
    ''' values 0–99.
    ''' </summary>
    Private Sub NumericUpDown8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown0809.ValueChanged
        Dim x As Integer = 7
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & NumericUpDown0809.Value.ToString.PadLeft(2, "0") & TextBoxAlbformat.Text.Substring(x + 2, TextBoxAlbformat.TextLength - x - 2)
        setFormat()
    End Sub

    Private Sub NumericUpDown9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1011.ValueChanged
        Dim x As Integer = 9
        ' These two digits set the preview font size in setFormat.
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & NumericUpDown1011.Value.ToString.PadLeft(2, "0") & TextBoxAlbformat.Text.Substring(x + 2, TextBoxAlbformat.TextLength - x - 2)
        setFormat()
    End Sub

    Private Sub NumericUpDown10_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown12_can_d.ValueChanged
        Dim x As Integer = 11
        ' The Decimal is added as its own text, so the position stays one character only while the
        ' value is a whole number from 0 to 9.
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & NumericUpDown12_can_d.Value & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub
    Private Sub NumericUpDown11_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown13_prc_d.ValueChanged
        Dim x As Integer = 12
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & NumericUpDown13_prc_d.Value & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub
    Private Sub NumericUpDown12_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown14_subtotal_d.ValueChanged
        Dim x As Integer = 13
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & NumericUpDown14_subtotal_d.Value & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub NumericUpDown13_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown15_Total_d.ValueChanged
        Dim x As Integer = 14
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & NumericUpDown15_Total_d.Value & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub TextBoxAlbformat_TextChanged(sender As Object, e As EventArgs) Handles TextBoxAlbformat.TextChanged
        Try
            ' Showing the length lets the user see whether the code reaches the 25 positions reset
            ' expects.
            LabelFormat.Text = "格式代码(" & TextBoxAlbformat.TextLength & ")"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonSugencia_Click(sender As Object, e As EventArgs) Handles ButtonSugencia.Click
        ' This preset is 21 characters, and reset pads it to 25. It reads "09" at 9–10 for a
        ' 9-point font and 0 quantity decimals at 11. It gives 2 decimals for price, subtotal and
        ' total at 12–14, and zeros everywhere else.
        TextBoxAlbformat.Text = "000000000090222000000"
        reset()
    End Sub

    Private Sub ButtonDefecto_Click(sender As Object, e As EventArgs) Handles ButtonDefecto.Click
        ' After padding, "00" gives the 9-point fallback font and every decimal count is 0. The
        ' inverted positions 0 and 16 leave the header panel and the remark shown.
        TextBoxAlbformat.Text = "000000000000000000000"
        reset()
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click
        ' Saves My.Settings as they stand, redraws, and disables Apply until the next setFormat
        ' after loading turns it back on.
        My.Settings.Save()
        setFormat()

        ButtonApply.Enabled = False
    End Sub

    Private Sub CheckBoxLineNo_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16_LineNo.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 15
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) & If(CheckBox16_LineNo.Checked, "1", "0").ToString & TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17_remark.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 16
        ' Inverted like index 0: a checked box writes "0".
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x) &
            If(CheckBox17_remark.Checked, "0", "1").ToString &
            TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()

    End Sub

    Private Sub TimerAutoNoOnTop_Tick(sender As Object, e As EventArgs) Handles TimerAutoNoOnTop.Tick
        ' Runs once, because the first tick disables the timer before the form stops staying on
        ' top.
        TimerAutoNoOnTop.Enabled = False
        TopMost = False
    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs) Handles Label23.Click

    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18_pre_ivainc.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 17
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x).ToString &
            If(CheckBox18_pre_ivainc.Checked, "1", "0").ToString &
            TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()

    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19_logo.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 18
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x).ToString &
            If(CheckBox19_logo.Checked, "1", "0").ToString &
            TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub CheckBox20_reserva_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20_reserva.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 19
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x).ToString &
            If(CheckBox20_reserva.Checked, "1", "0").ToString &
            TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21_butos.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 20
        ' Appends zeros until index 20 exists, so the splice below works on codes shorter than 21
        ' characters.
        While TextBoxAlbformat.Text.Length <= 20
            TextBoxAlbformat.Text += "0"
        End While
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x).ToString &
            If(CheckBox21_butos.Checked, "1", "0").ToString &
            TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub ComboBox_CheckBox22_Pname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_CheckBox22_Pname.SelectedIndexChanged
        If loading Then Exit Sub
        Dim x As Integer = 21
        ' SelectedIndex is written as text, and the position stays one character only for indexes
        ' 0–9. setFormat shows a single sample name for 1 or 2 and both names for anything else.
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x).ToString &
           ComboBox_CheckBox22_Pname.SelectedIndex.ToString &
           TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()

    End Sub

    Private Sub CheckBoxIBEE_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxIBEE.CheckedChanged
        If loading Then Exit Sub
        Dim x As Integer = 22
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x).ToString &
           If(CheckBoxIBEE.Checked, "1", "0").ToString &
           TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the default instance of FormDetailsTicketTest without closing this form.
        FormDetailsTicketTest.Show()
    End Sub

    Private Sub CheckBox24_计算浓酒_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24_计算浓酒.CheckedChanged, CheckBox25_计算空箱.CheckedChanged
        设置选项(sender)
    End Sub
    ''' <summary>
    ''' CheckBox24 and CheckBox25 share this handler. The sender's Tag holds a one-based position,
    ''' read late-bound because sender is untyped. reset reads these boxes at indices 23 and 24, so
    ''' Tags of 24 and 25 keep the two sides in step. The loop appends zeros until index x exists.
    ''' </summary>
    Sub 设置选项(sender)
        If loading Then Exit Sub
        Dim x As Integer = sender.Tag - 1
        While TextBoxAlbformat.Text.Length <= x
            TextBoxAlbformat.Text += "0"
        End While
        TextBoxAlbformat.Text = TextBoxAlbformat.Text.Substring(0, x).ToString &
           If(sender.Checked, "1", "0").ToString &
           TextBoxAlbformat.Text.Substring(x + 1, TextBoxAlbformat.TextLength - x - 1)
        setFormat()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' TopMost is dropped first so the opened folder window is not held behind this form.
            ' Any failure, such as a missing folder, is ignored.
            TopMost = False
            Process.Start(AppPath & "\Order\A4-Factura")
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
