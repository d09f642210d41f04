Imports System.Data.SqlClient
Imports System.IO
Imports DORVOLIO.vb
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports DORVOLIO.Services
Imports DORVOLIO.Extensions
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.uc.nf
Imports My.Resources
Imports My.Resources.Resources
Imports TinyPinyin
Imports System.Runtime.InteropServices.Marshal
Imports DORVOLIO.vb.EditorTextColor
Imports DORVOLIO.sync
Imports System.Math
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Threading
Imports DORVOLIO.win.Util
Imports FreeSql.DataAnnotations
Imports System.Windows
Imports DORVOLIO.Controles
Imports DORVOLIO.EXTENSIONS.Tools
Imports FreeSql
Imports Renci.SshNet.Messages

Namespace tienda_Sql
Partial Class FormProductDetails

    ' The handlers of this form, as its other version FormProductEditor20 has them.

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Clipboard access can throw while another process holds the clipboard. The item then
        ' keeps its previous state.
        Try
            从剪贴板获取图片ToolStripMenuItem.Enabled = Clipboard.ContainsImage
        Catch ex As Exception
        End Try
        Try

            ' Save-as is offered only when a picture is loaded.
            If PicturePictureBox.Image Is Nothing Then
                图片另存为ToolStripMenuItem.Enabled = False
            Else
                图片另存为ToolStripMenuItem.Enabled = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub PicturePictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicturePictureBox.Click

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Reloads the Products table from the database.
        ProductsTableAdapter.Fill(JalvitiaDataSet.Products)
    End Sub

    Private Sub DiscountTextBox_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DiscountTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Focus moves on before the amount is computed. Amount = discount × unit price / 100,
            ' so 15 and 20 give 3.
            SendKeys.SendWait("{TAB}")
            Try
                Dim discount As Double = Convert.ToDouble(DiscountTextBox.Text)

                Dim unitPrice As Double = Convert.ToDouble(UnitPriceTextBox.Text)
                TextBox8.Text = Convert.ToString(discount * unitPrice / 100)
            Catch ex As Exception
            End Try
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")

        End If
    End Sub

    Private Sub ButtonAddSuoolier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddSuoolier.Click

        FormSupplierDetails.ShowDialog()
        ' Refills the suppliers after the dialog closes so a newly added supplier appears in the
        ' list.
        SuppliersTableAdapter.Fill(JalvitiaDataSet.Suppliers)

        FormSupplierDetails.Dispose()

    End Sub

    Private Sub ComboBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox1.DrawItem

        ' Index is -1 when no item is being drawn.
        If e.Index < 0 Then Exit Sub
        Dim rect As Rectangle = e.Bounds
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(SystemBrushes.Highlight, rect)
        Else
            e.Graphics.FillRectangle(SystemBrushes.Window, rect)
        End If
        Dim itemText As String = ComboBox1.Items.Item(e.Index).ToString()
        Dim colorBrush As New SolidBrush(System.Drawing.Color.FromName(itemText))
        ' Shrinks the swatch 16 px per side horizontally and 2 px vertically, leaving the
        ' highlight visible around it.
        rect.Inflate(-16, -2)
        e.Graphics.FillRectangle(colorBrush, rect)
        e.Graphics.DrawRectangle(Pens.Black, rect)
        Dim textBrush As Brush
        ' Text colour is chosen by the sum of R, G and B. Above 384, an average above 128, text is
        ' black. Yellow gives 510 and black text, Navy gives 128 and white text.
        Dim rgbSum As Integer = CInt(colorBrush.Color.R) + colorBrush.Color.G + colorBrush.Color.B
        If rgbSum > 384 Then
            textBrush = Brushes.Black
        Else
            textBrush = Brushes.White
        End If
        e.Graphics.DrawString(itemText, ComboBox1.Font, textBrush, rect.X, rect.Y)
        colorBrush.Dispose()

    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        ' Writes all of My.Settings to disk on every text change.
        My.Settings.Save()
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        If My.Settings.Language = "es-ES" Then


            If MsgBox("Buscar por internet?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Process.Start("http://www.boc.cn/cn/common/whpj.html")
                Catch ex As Exception

                End Try
            End If
        Else

            If MsgBox("上网查汇率吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Process.Start("http://www.boc.cn/cn/common/whpj.html")
                Catch ex As Exception

                End Try
            End If
        End If


    End Sub

    ''' <summary>
    ''' The cancel flag suppresses the empty-field prompts in the LostFocus handlers that fire while
    ''' the form closes.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Edit_PID = BarCodeTextBox.Text
        cancel = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disables itself first so the tick runs once. It opens the category list and then reloads it
    ''' from the database.
    ''' </summary>
    Private Sub TimerChk_Tick(sender As System.Object, e As System.EventArgs) Handles TimerChk.Tick
        Me.TimerChk.Enabled = False
        CategoryIDComboBox.Focus()
        CategoryIDComboBox.DroppedDown = True
        Me.CategoriesTableAdapter.Fill(Me.JalvitiaDataSet.Categories)
    End Sub

    ''' <summary>
    ''' The list is refilled after the dialog closes so categories added there show up. The form's
    ''' default instance is then disposed.
    ''' </summary>
    Private Sub ButtonAddCategory_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddCategory.Click
        FormCategories.ShowDialog()
        Me.CategoriesTableAdapter.Fill(Me.JalvitiaDataSet.Categories)
        FormCategories.Dispose()
    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick




        If DataGridView1.CurrentCell.ColumnIndex = 0 Then


            Dim colord As New ColorDialog()
            colord.AllowFullOpen = True
            colord.ShowHelp = True
            colord.CustomColors = New Integer() {6916092, 15195440, 16107657, 1836924, 3758726, 12566463, 7526079, 7405793, 6945974, 241502, 2296476, 5130294, 3102017, 7324121, 14993507, 11730944}

            Try
                ' Any failure reading the stored value is swallowed, so the dialog still opens
                ' with its default colour.
                colord.Color = System.Drawing.Color.FromName(DataGridView1.CurrentRow.Cells("color").Value)


            Catch ex As Exception

            End Try


            If colord.ShowDialog = DialogResult.OK Then

                ' "color" and "ColorName" both get the ARGB integer, and loadColor rebuilds the
                ' swatch from "color".
                DataGridView1.CurrentRow.Cells("color").Value = colord.Color.ToArgb

                DataGridView1.CurrentRow.Cells("ColorName").Value = colord.Color.ToArgb
                DataGridView1.CurrentRow.Cells(0).Style.BackColor = System.Drawing.Color.FromArgb(DataGridView1.CurrentRow.Cells("color").Value)
                DataGridView1.CurrentRow.Cells(0).Style.SelectionBackColor = colord.Color
                ' ForeColor equals BackColor, so any text in the swatch cell blends into its
                ' colour.
                DataGridView1.CurrentRow.Cells(0).Style.ForeColor = colord.Color

            End If

            colord.Dispose()

        End If


    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick

        If DataGridView1.CurrentCell.ColumnIndex = 2 Then


            Dim colord As New ColorDialog()
            colord.AllowFullOpen = True
            colord.ShowHelp = True
            colord.CustomColors = New Integer() {6916092, 15195440, 16107657, 1836924, 3758726, 12566463, 7526079, 7405793, 6945974, 241502, 2296476, 5130294, 3102017, 7324121, 14993507, 11730944}

            Try
                colord.Color = System.Drawing.Color.FromName(DataGridView1.CurrentRow.Cells("color").Value)


            Catch ex As Exception

            End Try


            If colord.ShowDialog = DialogResult.OK Then

                DataGridView1.CurrentRow.Cells("color").Value = colord.Color.ToArgb

                DataGridView1.CurrentRow.Cells("ColorName").Value = colord.Color.ToArgb
                DataGridView1.CurrentRow.Cells(0).Style.BackColor = System.Drawing.Color.FromArgb(DataGridView1.CurrentRow.Cells("color").Value)
                DataGridView1.CurrentRow.Cells(0).Style.SelectionBackColor = colord.Color
                DataGridView1.CurrentRow.Cells(0).Style.ForeColor = colord.Color

            End If

            colord.Dispose()

        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged


    End Sub

    Private Sub ProductsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProductsBindingNavigatorSaveItem.Click
        ' Saving asks for the purchase right, as FormProductEditor20's save does.
        If AuthoritysOld.Purchase_PricePurchase = False Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Usted no tiene permiso para operar en el menú!", vbInformation, "Control de Acceso")
            Else
                MsgBox("你没有权限操作本菜单！", MsgBoxStyle.Information, "权限控制")
            End If
            Exit Sub
        End If
        Save()
    End Sub

    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        ' The codes kept uppercase and without quotes and commas; a product without a barcode takes its code.
        If BarCodeTextBox.Text.Length = 0 Then BarCodeTextBox.Text = UserCodeTextBox.Text
        UserCodeTextBox.Text = UserCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        BarCodeTextBox.Text = BarCodeTextBox.Text.ToUpperInvariant().Replace("'", "").Replace(",", "")
        ProductsBindingNavigatorSaveItem.PerformClick()
        Edit_Usercode = UserCodeTextBox.Text
        If saveok Then Me.Close()
    End Sub

    Private Sub ButtonAddTAX_Click(sender As Object, e As EventArgs) Handles ButtonAddTAX.Click
        ' The tax is entered as a percent and added to the purchase price; TaxTextBox keeps it as a fraction.
        Try
            Dim TAX As Single
            If My.Settings.Language = "es-ES" Then
                TAX = InputBox("Por favor, introduzca la frecuencia (expresada en porcentaje.) Si agrega un 7%, entre 7 ", " tasa", (My.Settings.DefaultTax * 100).ToString)
            Else
                TAX = InputBox("请输入税率(用百分比表示)．如果加上7％，请输入7", "税率", (My.Settings.DefaultTax * 100).ToString)
            End If
            PricePurchaseTextBox.Text = (Convert.ToDouble(PricePurchaseTextBox.Text) * (1 + TAX / 100)).ToString
            TaxTextBox.Text = Convert.ToString((TAX / 100))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 改变图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 改变图片ToolStripMenuItem.Click
        ' The picture chosen goes into the product's Image (bound) and its MD5 into Picture; Save writes both.
        If OpenFileDialogIMG.ShowDialog() = DialogResult.OK Then
            PicturePictureBox.Image = FileToImage(OpenFileDialogIMG.FileName)
            LabelTimeStampPicture.Text = GetFileMd5Hash(OpenFileDialogIMG.FileName)
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ComboBox1.BackColor = System.Drawing.Color.FromName(ComboBox1.Text)
    End Sub

    Private Sub PriceFactoryTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceFactoryTextBox.TextChanged, PriceTransportTextBox.TextChanged
        ' Cost = factory price / exchange rate + transport: TextBox11 without the transport, TextBox9 with it.
        Try
            If PriceFactoryTextBox.Text.Length = 0 Then PriceFactoryTextBox.Text = "0"
            Dim doubledollar As Double = Convert.ToDouble(PriceFactoryTextBox.Text)
            Dim rate As Double = Convert.ToDouble(My.Settings.exchange_rate)
            Dim biaoyunfei As Double = Convert.ToDouble(PriceTransportTextBox.Text)
            TextBox11.Text = FormatNumber_SaleDiamelBits(Convert.ToString(doubledollar / rate))
            TextBox9.Text = FormatNumber_SaleDiamelBits(((doubledollar / rate) + biaoyunfei).ToString)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        loadColor()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Once per start of the timer.
        Timer1.Enabled = False
        loadColor()
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged, DiscountTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' The product's colours (RichTextBox1: "ARGB<tab>name<tab>quantity*" per colour, as
    ''' FormProductEditor20 keeps them) into the colour grid, each swatch in its colour.
    ''' </summary>
    Private Sub loadColor()
        Try
            DataGridView1.Rows.Clear()
            Dim s() As String = RichTextBox1.Text.Split("*"c)
            For I = 0 To s.Length - 2
                DataGridView1.Rows.Add()
                Dim s2() As String = s(I).Split(ChrW(9))
                DataGridView1.Rows(I).Cells("color").Value = s2(0)
                DataGridView1.Rows(I).Cells("ColorName").Value = s2(1)
                DataGridView1.Rows(I).Cells("Quanty").Value = s2(2)
                DataGridView1.Rows(I).Cells(0).Style.BackColor = System.Drawing.Color.FromArgb(DataGridView1.Rows(I).Cells("color").Value)
                DataGridView1.Rows(I).Cells(0).Style.SelectionBackColor = System.Drawing.Color.FromArgb(DataGridView1.Rows(I).Cells("color").Value)
                DataGridView1.Rows(I).Cells(0).Style.ForeColor = System.Drawing.Color.FromArgb(DataGridView1.Rows(I).Cells("color").Value)
            Next
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
