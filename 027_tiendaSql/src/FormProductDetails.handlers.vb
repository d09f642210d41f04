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
                Dim dou1 As Double = Convert.ToDouble(DiscountTextBox.Text)

                Dim dou2 As Double = Convert.ToDouble(UnitPriceTextBox.Text)
                TextBox8.Text = Convert.ToString(dou1 * dou2 / 100)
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
        Dim g As Integer = CInt(colorBrush.Color.R) + colorBrush.Color.G + colorBrush.Color.B
        If g > 384 Then
            textBrush = Brushes.Black
        Else
            textBrush = Brushes.White
        End If
        e.Graphics.DrawString(itemText, ComboBox1.Font, textBrush, rect.X, rect.Y)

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

End Class
End Namespace
