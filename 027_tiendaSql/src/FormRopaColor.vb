Imports System.Reflection

Namespace tienda_Sql
Public Class FormRopaColor
    Private Sub FormRopaColor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' The grid is bound again after the fill (Mono's grid shows no rows filled after binding, and a click into it
        ' took an empty row and ended the program), as FormOrderPic2013 does.
        ColorDataGridView.DataSource = Nothing
        Me.ColorTableAdapter.Fill(Me.JalvitiaDataSet.Color)
        ColorDataGridView.DataSource = ColorBindingSource
        Call filllistboxwithcolors()
        Dim iColorRgb As Integer
        For Each row As DataGridViewRow In ColorDataGridView.Rows
            Try
                ' Tints are cell styles, not data, so they are redone after each fill or pick. A
                ' DBNull name makes CStr throw, and that row stays untinted.
                Dim toColor As System.Drawing.Color = System.Drawing.Color.FromName(CStr(ColorDataGridView.Rows(iColorRgb).Cells("ColorVB").Value))
                row.Cells(0).Style.BackColor = toColor
                row.Cells(0).Style.SelectionBackColor = toColor
            Catch ex As Exception

            End Try
            iColorRgb += 1
        Next
    End Sub


    Private Sub ColorBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ColorBindingNavigatorSaveItem.Click
        ' Validate then EndEdit push any open cell edit into the table before Update writes it (Mono's Validate does
        ' nothing: the grid ends its edit itself); the grid then shows its rows again from the table (Mono's grid showed
        ' the row committed here twice, and the next colour went into that copy, which no row of the table holds). A row
        ' the table refuses (the grid's new row taken and left empty: Column 'Color' does not allow nulls) is told, as
        ' 尺寸's save does (it ended the program).
        Try
            Me.Validate()
            ColorDataGridView.EndEdit()
            Me.ColorBindingSource.EndEdit()
            Me.ColorBindingSource.ResetBindings(False)
            Me.ColorTableAdapter.Update(Me.JalvitiaDataSet.Color)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ColorDataGridView.CurrentRow.Cells("ColorVB").Value = ComboBox1.Text
        Dim colorpick As System.Drawing.Color = System.Drawing.Color.FromName(ComboBox1.Text)
        Dim iColorRgb As Integer
        Try
            ' A form rejects a transparent back colour, such as the Transparent item or an unknown
            ' name, so the catch keeps the previous one.
            BackColor = colorpick
        Catch ex As Exception

        End Try

        For Each row As DataGridViewRow In ColorDataGridView.Rows
            Try
                colorpick = System.Drawing.Color.FromName(CStr(ColorDataGridView.Rows(iColorRgb).Cells("ColorVB").Value))
                row.Cells(0).Style.BackColor = colorpick
                row.Cells(0).Style.SelectionBackColor = colorpick
            Catch ex As Exception

            End Try
            iColorRgb += 1
        Next
    End Sub

    Private Sub filllistboxwithcolors()
        ' DrawItem only fires in owner-draw mode.
        ComboBox1.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox1.ItemHeight = 15
        ComboBox1.BeginUpdate()
        ComboBox1.Items.Clear()
        For Each pi As PropertyInfo In GetType(System.Drawing.Color).GetProperties(BindingFlags.Public Or BindingFlags.Static)
            ComboBox1.Items.Add(pi.Name)
        Next
        ComboBox1.EndUpdate()
    End Sub

    Private Sub ComboBox1_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox1.DrawItem
        If e.Index < 0 Then
            Return
        End If

        ' 範囲を四角の範囲を短くしておく
        Dim textBounds As Rectangle = e.Bounds

        If (e.State And DrawItemState.Selected) <> 0 Then
            ' 選択されている場合
            e.Graphics.FillRectangle(SystemBrushes.Highlight, textBounds)
        Else
            ' 選択されていない場合
            e.Graphics.FillRectangle(SystemBrushes.Window, textBounds)
        End If

        Dim itemStr As String = CStr(ComboBox1.Items(e.Index))

        ' Colorインスタンスのオーナー描画をする
        Dim br As SolidBrush = New SolidBrush(System.Drawing.Color.FromName(itemStr))

        ' This shrinks the swatch by 16 px on each side and 2 px top and bottom, so a 200×15 item
        ' gives 168×11.
        textBounds.Inflate(-16, -2)

        ' ColorをThe rectangle that bounds the display area for the items in the list
        e.Graphics.FillRectangle(br, textBounds)

        ' 黒枠を指定
        e.Graphics.DrawRectangle(Pens.Black, textBounds)

        ' 文字色を指定
        Dim tColor As Brush
        ' R+G+B runs 0 to 765, and a sum above 384 (about half) gets black text. Yellow
        ' (255,255,0) sums to 510 and gets black; Navy (0,0,128) sums to 128 and gets white.
        If (Convert.ToInt32(br.Color.R) + Convert.ToInt32(br.Color.G) + Convert.ToInt32(br.Color.B)) > 384 Then
            tColor = Brushes.Black
        Else
            tColor = Brushes.White
        End If

        ' 文字色を描画
        e.Graphics.DrawString(itemStr, ComboBox1.Font, tColor, textBounds.X, textBounds.Y)
        br.Dispose()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)
        My.Forms.FormRopaRestore.Show()
        Me.Close()
    End Sub
End Class
End Namespace
