' Shows a WinForms screen that keeps three database tables (Cart, StockName, TagColor) editable in
' grids and prints labels from them. Two print documents share one preview dialog and one print
' dialog. The first draws a single QR code with its text, taken from Label1 and Label2. The second
' draws up to six stock labels, taken from LabelStockName1 to LabelStockName6, as QR codes or as
' Code 128 barcodes depending on a user setting. The generate helpers must fill those labels
' before any preview or print, because the page handlers read only the labels. Loading creates
' missing tables, and every finished cell edit saves all three tables at once.
Imports System.Drawing.Printing
Imports DORVOLIO.Connector
Imports DORVOLIO.Services.Interfaces
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql

Public Class FormCart


    ''' <summary>
    ''' Previews whatever Label1 and Label2 currently hold; if nothing was generated yet, the page
    ''' comes out blank.
    ''' </summary>
    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles Button打印预览.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends the same single-code page to the printer the user picks; cancelling the dialog prints
    ''' nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, e As EventArgs) Handles Button打印.Click

        PrintDialog1.Document = Me.PrintDocument1
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub pdoc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Empty text means no code was generated yet, so the page is left blank instead of drawing
        ' from an empty label.
        If Label2.Text.Length = 0 Then Return
        PrintDocument1.DefaultPageSettings.Margins.Left = 5
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 5
        PrintDocument1.DefaultPageSettings.Margins.Right = 5
        PrintDocument1.DefaultPageSettings.Margins.Top = 5
        ' The code is drawn as a 370 by 370 square at (20, 20) in page units, so it ends at 390
        ' and the text box starts 40 units lower at 430.
        e.Graphics.DrawImage(Label1.Image, 20, 20, 370, 370)
        Dim rectangle = New RectangleF(20.0F, 430.0F, 900.0F, 500.0F)
        ' LineLimit lays out only whole lines, so a value too long for the 900 by 500 box drops
        ' its last partial line instead of showing it cut in half.
        Dim formatFlags = New StringFormat(StringFormatFlags.LineLimit)
        ' The font size is read from the numeric box at print time, so changing it and previewing
        ' again resizes the text without generating the code again.
        Using printFont As New Font("黑体", CSng(NumericUpDownCartPrintFontSize.Value)), printBrush As New SolidBrush(Color.Black)
            e.Graphics.DrawString(Label2.Text, printFont, printBrush, rectangle, formatFlags)
        End Using
        formatFlags.Dispose()
    End Sub

    ' 生成二维码
    Private Sub makeQRcode(LastCode As String)
        ' Stores the generated image on Label1 and the raw value on Label2, where the single-code
        ' page handler reads them; the 10 is passed straight to the QR service. A failure from the
        ' service is shown in a message box and leaves both labels as they were.
        Try
            Label1.Image = _qrCode.GetQRCode(LastCode, 10)
            Label2.Text = LastCode
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resolved from the application's service provider when the form is built; field initializers
    ''' run before the constructor body, so the service is ready before any handler can call the
    ''' generate helpers.
    ''' </summary>
    Private _qrCode As IQRCodeService = App.serviceProvider.GetRequiredService(Of IQRCodeService)()
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub

    Private Sub FormCart_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' StockName has no fallback here; only TagColor and Cart are created on demand below.
        Me.StockNameTableAdapter.Fill(Me.JalvitiaDataSet.StockName)
        Try
            Me.TagColorTableAdapter.Fill(Me.JalvitiaDataSet.TagColor)
        Catch ex As Exception
            ' A failed fill is taken to mean the table does not exist yet, so it is created with
            ' an identity key starting at 1 and rising by 1.
            SQL_quiry1("CREATE Table TagColor (
    [ColorID] Integer Not NULL PRIMARY KEY  IDENTITY(1, 1),
	[Colorname] nvarchar(128) Not NULL,
    [Colorvalue] nvarchar(128) Not NULL)", False, False)
            ' Each seed row is guarded by a name check, so running this again never inserts a
            ' duplicate colour.
            SQL_quiry1("if not exists(select * from TagColor where Colorname='红')  INSERT INTO [TagColor] (Colorname,Colorvalue) VALUES ('红','#ff0000')", False, False)
            SQL_quiry1("if not exists(select * from TagColor where Colorname='蓝')  INSERT INTO [TagColor] (Colorname,Colorvalue) VALUES ('蓝','#0080ff')", False, False)
            SQL_quiry1("if not exists(select * from TagColor where Colorname='黄')  INSERT INTO [TagColor] (Colorname,Colorvalue) VALUES ('黄','#ffff00')", False, False)
            SQL_quiry1("if not exists(select * from TagColor where Colorname='绿')  INSERT INTO [TagColor] (Colorname,Colorvalue) VALUES ('绿','#00ff40')", False, False)
            ' Fills again after creating and seeding so the grid shows the new rows.
            Me.TagColorTableAdapter.Fill(Me.JalvitiaDataSet.TagColor)
        End Try


        Try
            Me.CartTableAdapter.Fill(Me.JalvitiaDataSet.Cart)
        Catch ex As Exception
            ' Same create-then-fill fallback for Cart; Cartvalue allows NULL and unlimited length,
            ' unlike the fixed-length name columns.
            SQL_quiry1("CREATE Table Cart (
    [CartID] Integer Not NULL PRIMARY KEY  IDENTITY(1, 1),
	[Cartname] nvarchar(128) Not NULL,
    [Cartvalue]nvarchar(max) NULL)", False, False)
            Me.CartTableAdapter.Fill(Me.JalvitiaDataSet.Cart)
        End Try

    End Sub
    ''' <summary>
    ''' Entry point for other code: generates the code for the given value and opens the preview at
    ''' once, so callers need no access to the labels.
    ''' </summary>
    Friend Sub PrintCart(cart As String)
        makeQRcode(cart)
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewCart.CellClick
        ' Only clicks in column 1 of a real row act; the new-row placeholder has no value to
        ' encode.
        If (Not DataGridViewCart.CurrentRow.IsNewRow) AndAlso e.ColumnIndex = 1 Then
            If DataGridViewCart.CurrentCell Is Nothing Then
                ' When no cell is current, the selection moves to column 2 of the first row so
                ' that the row index read below is defined.
                DataGridViewCart.CurrentCell = DataGridViewCart.Item(2, 0)
            End If
            ' The value comes from the ColCartname cell of the current row, not from the clicked
            ' cell.
            makeQRcode(CStr(DataGridViewCart.Rows(DataGridViewCart.CurrentCell.RowIndex).Cells("ColCartname").Value))
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()

        End If
    End Sub

    Private Sub pdoc2_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument2.PrintPage

        '检查是否设置库位标签
        If LabelStockName1.Text.Length = 0 Then Return

        PrintDocument2.DefaultPageSettings.Margins.Left = 5
        PrintDocument2.DefaultPageSettings.Margins.Bottom = 5
        PrintDocument2.DefaultPageSettings.Margins.Right = 5
        PrintDocument2.DefaultPageSettings.Margins.Top = 5

        ' 设置标签上文本的格式
        Dim labelLocation As New StringFormat(StringFormatFlags.NoClip)

        ' The setting picks the layout: unset gives a two-by-three grid of QR labels, set gives
        ' six stacked Code 128 rows.
        If Not My.Settings.PrintStocknameCode128 Then
            '打印 QRCode 在一张标签内打印两个标签
            Dim labelH2W As Integer = 100
            Dim labelH2H As Integer = 30
            Dim labelHMarginLeft As Integer = 30
            'W1 H1 单个标签的最大范围
            Dim labelW1 As Single
            Dim labelH1 As Single
            ' Each cell is half the printable width and a third of its height.
            labelW1 = PrintDocument2.DefaultPageSettings.PrintableArea.Width / 2
            labelH1 = PrintDocument2.DefaultPageSettings.PrintableArea.Height / 3
            'St 2个标签的空白间隔
            Dim St As Single
            ' St is the side of each square QR image: the cell height minus a 100-unit text band
            ' and two 30-unit gaps. For an 800 by 1100 printable area, the cell is 400 by about
            ' 366.67 and St is about 206.67.
            St = labelH1 - labelH2W - labelH2H * 2

            'W
            Dim xMargin = (labelW1 - St) / 2
            ' xMargin, computed just above, centres the image in its cell: (400 − 206.67) / 2 ≈
            ' 96.67 in the example, so the left image sits at about 126.67. Images start 30 units
            ' from the top, and labelHMarginLeft also serves as the left offset.
            Dim yImage As Single = labelHMarginLeft
            ' Text starts at St plus two gaps, about 266.67 in the example, measured from the page
            ' top rather than from the image's offset.
            Dim yText2 = St + labelH2H * 2
            '第一行
            If LabelStockName1.Image IsNot Nothing Then
                ' Each slot is drawn only when its image was generated, so cleared slots stay
                ' empty.
                e.Graphics.DrawImage(LabelStockName1.Image, labelHMarginLeft + xMargin, yImage, St, St)
                e.Graphics.DrawString(LabelStockName1.Text, New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText2, labelW1, labelH2W), labelLocation)
            End If
            If LabelStockName2.Image IsNot Nothing Then
                ' The right column is shifted by one cell width, labelW1.
                e.Graphics.DrawImage(LabelStockName2.Image, labelHMarginLeft + labelW1 + xMargin, yImage, St, St)
                e.Graphics.DrawString(LabelStockName2.Text, New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft + labelW1, yText2, labelW1, labelH2W), labelLocation)
            End If
            ' The next row starts after the text band and one gap, so each row advances by St +
            ' 160, exactly the cell height. In the example, yImage moves from 30 to about 396.67
            ' and the text from 266.67 to about 633.33.
            yImage = yText2 + labelH2W + labelH2H
            yText2 = yImage + St + labelH2H
            '第二行
            If LabelStockName3.Image IsNot Nothing Then
                e.Graphics.DrawImage(LabelStockName3.Image, labelHMarginLeft + xMargin, yImage, St, St)
                e.Graphics.DrawString(LabelStockName3.Text, New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText2, labelW1, labelH2W), labelLocation)
            End If
            If LabelStockName4.Image IsNot Nothing Then
                e.Graphics.DrawImage(LabelStockName4.Image, labelHMarginLeft + labelW1 + xMargin, yImage, St, St)
                e.Graphics.DrawString(LabelStockName4.Text, New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft + labelW1, yText2, labelW1, labelH2W), labelLocation)
            End If
            ' Same one-cell step again for the third row.
            yImage = yText2 + labelH2W + labelH2H
            yText2 = yImage + St + labelH2H
            '第三行
            If LabelStockName5.Image IsNot Nothing Then
                e.Graphics.DrawImage(LabelStockName5.Image, labelHMarginLeft + xMargin, yImage, St, St)
                e.Graphics.DrawString(LabelStockName5.Text, New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText2, labelW1, labelH2W), labelLocation)
            End If
            If LabelStockName6.Image IsNot Nothing Then
                e.Graphics.DrawImage(LabelStockName6.Image, labelHMarginLeft + labelW1 + xMargin, yImage, St, St)
                e.Graphics.DrawString(LabelStockName6.Text, New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft + labelW1, yText2, labelW1, labelH2W), labelLocation)
            End If
        Else
            '打印code128
            Dim labelHeight As Integer = 50
            Dim labelHMarginTop As Integer = 30
            Dim labelHMarginLeft As Integer = 30

            'W1 H1 单个标签的最大范围
            Dim labelW1 As Single
            Dim labelH1 As Single
            labelW1 = PrintDocument2.DefaultPageSettings.PrintableArea.Width
            ' The 30-unit offset is subtracted before the height is split into six rows; 1100
            ' gives about 178.33 per row.
            labelH1 = (PrintDocument2.DefaultPageSettings.PrintableArea.Height - labelHMarginLeft) / 6
            'St 2个标签的空白间隔
            Dim St As Single
            ' St is the barcode band height: the row height less a 50-unit caption band and two
            ' 30-unit gaps, about 68.33 in the example.
            St = labelH1 - labelHeight - labelHMarginTop * 2
            Dim brush = Brushes.White
            Dim yText As Single = labelHMarginLeft
            ' The caption band starts two gaps below the top of the barcode band, at about 128.33
            ' in the example.
            Dim yImage = St + labelHMarginTop * 2

            '第一行
            If LabelStockName1.Text <> "" Then
                ' The barcode is the encoded Text drawn in a Code 128 font; this branch tests Text
                ' rather than Image because barcode labels carry no image.
                e.Graphics.DrawString(LabelStockName1.Text, New Font("Code 128", CSng(NumericUpDownStocknameCode128FontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText, labelW1, St), labelLocation)
                ' A white band is painted for the caption, then the plain value kept in Tag is
                ' written over it as readable text, indented a further 30 units.
                e.Graphics.FillRectangle(brush, labelHMarginLeft, yImage, labelW1, labelHeight)
                e.Graphics.DrawString(CStr(LabelStockName1.Tag), New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft * 2, yImage, labelW1, labelHeight), labelLocation)
            End If
            ' Each row advances by the caption band, a gap, the barcode band and a gap, which
            ' equals the row height: yText goes from 30 to about 208.33.
            yText = yImage + labelHeight + labelHMarginTop
            yImage = yText + St + labelHMarginTop
            '第二行
            If LabelStockName2.Text <> "" Then
                e.Graphics.DrawString(LabelStockName2.Text, New Font("Code 128", CSng(NumericUpDownStocknameCode128FontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText, labelW1, St), labelLocation)
                e.Graphics.FillRectangle(brush, labelHMarginLeft, yImage, labelW1, labelHeight)
                e.Graphics.DrawString(CStr(LabelStockName2.Tag), New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft * 2, yImage, labelW1, labelHeight), labelLocation)
            End If
            yText = yImage + labelHeight + labelHMarginTop
            yImage = yText + St + labelHMarginTop
            '第三行
            If LabelStockName3.Text <> "" Then
                e.Graphics.DrawString(LabelStockName3.Text, New Font("Code 128", CSng(NumericUpDownStocknameCode128FontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText, labelW1, St), labelLocation)
                e.Graphics.FillRectangle(brush, labelHMarginLeft, yImage, labelW1, labelHeight)
                e.Graphics.DrawString(CStr(LabelStockName3.Tag), New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft * 2, yImage, labelW1, labelHeight), labelLocation)
            End If
            yText = yImage + labelHeight + labelHMarginTop
            yImage = yText + St + labelHMarginTop
            '第四行
            If LabelStockName4.Text <> "" Then
                e.Graphics.DrawString(LabelStockName4.Text, New Font("Code 128", CSng(NumericUpDownStocknameCode128FontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText, labelW1, St), labelLocation)
                e.Graphics.FillRectangle(brush, labelHMarginLeft, yImage, labelW1, labelHeight)
                e.Graphics.DrawString(CStr(LabelStockName4.Tag), New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft * 2, yImage, labelW1, labelHeight), labelLocation)
            End If
            yText = yImage + labelHeight + labelHMarginTop
            yImage = yText + St + labelHMarginTop
            '第五行
            If LabelStockName5.Text <> "" Then
                e.Graphics.DrawString(LabelStockName5.Text, New Font("Code 128", CSng(NumericUpDownStocknameCode128FontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText, labelW1, St), labelLocation)
                e.Graphics.FillRectangle(brush, labelHMarginLeft, yImage, labelW1, labelHeight)
                e.Graphics.DrawString(CStr(LabelStockName5.Tag), New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft * 2, yImage, labelW1, labelHeight), labelLocation)
            End If
            yText = yImage + labelHeight + labelHMarginTop
            yImage = yText + St + labelHMarginTop
            '第六行
            If LabelStockName6.Text <> "" Then
                ' In the example, the sixth caption ends at 1070, inside the 1100-unit printable
                ' height.
                e.Graphics.DrawString(LabelStockName6.Text, New Font("Code 128", CSng(NumericUpDownStocknameCode128FontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft, yText, labelW1, St), labelLocation)
                e.Graphics.FillRectangle(brush, labelHMarginLeft, yImage, labelW1, labelHeight)
                e.Graphics.DrawString(CStr(LabelStockName6.Tag), New Font("黑体", CSng(NumericUpDownStockNamePrintFontSize.Value)), New SolidBrush(Color.Black), New RectangleF(labelHMarginLeft * 2, yImage, labelW1, labelHeight), labelLocation)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills only the first stock slot, so slots two to six keep whatever they held before and
    ''' print alongside it.
    ''' </summary>
    Friend Sub PrintStockName(cart As String)
        makeQRcodeStockName(cart, "LabelStockName1")
        PrintPreviewDialog1.Document = PrintDocument2
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub makeQRcodeStockName(LastCode As String, Labeldts As String)
        Try

            '找到控件
            Dim targetLabel As Label = CType(TabPage2.Controls(Labeldts), Label)
            ' The label is found by name among TabPage2's controls; a name not present there fails
            ' on the first assignment and ends in the message box.
            If Not My.Settings.PrintStocknameCode128 Then
                '生成QR码
                targetLabel.Image = _qrCode.GetQRCode(LastCode, 10)
                targetLabel.Text = LastCode
            Else
                ' Clears any earlier QR image so the slot does not carry a stale picture; the Code
                ' 128 page branch tests Text instead.
                targetLabel.Image = Nothing
                '生成code128码
                targetLabel.Font = New Font("Code 128", 20)
                ' Text holds the encoded barcode string shown in the barcode font, while Tag keeps
                ' the raw value for the printed caption.
                targetLabel.Text = BarcodeMaker.StringToCode128(LastCode)
                targetLabel.Tag = LastCode
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridViewStockName_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewStockName.CellContentClick

        ' A click in column 1 of a real row fills all six slots, starting from the current row.
        If (Not DataGridViewStockName.CurrentRow.IsNewRow) AndAlso e.ColumnIndex = 1 Then
            For i As Integer = 0 To 5
                '未到集合最后一个元素时生成标签，否则清空标签
                If Not DataGridViewStockName.CurrentRow.Index + i >= DataGridViewStockName.RowCount - 1 Then
                    makeQRcodeStockName(CStr(DataGridViewStockName.Rows(DataGridViewStockName.CurrentRow.Index + i).Cells("colstock_ID").Value), "LabelStockName" & (1 + i).ToString)
                Else
                    ' Clearing both Image and Text empties the slot for either layout, since one
                    ' tests Image and the other tests Text.
                    CType(TabPage2.Controls("LabelStockName" & (1 + i).ToString), Label).Image = Nothing
                    CType(TabPage2.Controls("LabelStockName" & (1 + i).ToString), Label).Text = Nothing
                End If
            Next
            PrintPreviewDialog1.Document = PrintDocument2
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Previews the stock page as the slots currently stand, without generating anything.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button打印预览2.Click
        PrintPreviewDialog1.Document = PrintDocument2
        PrintPreviewDialog1.ShowDialog()
    End Sub
    ''' <summary>
    ''' Prints the stock page to the chosen printer only when the dialog is confirmed.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button打印2.Click
        PrintDialog1.Document = Me.PrintDocument2
        Dim result = PrintDialog1.ShowDialog()
        If result = DialogResult.OK Then
            PrintDocument2.Print()
        End If
    End Sub

#Region "color_change"

    ''' <summary>
    ''' The dialog opens on the label's current colour. The chosen colour is written back as an HTML
    ''' colour string, which also fires the TextChanged handler below.
    ''' </summary>
    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        ColorDialog1.Color = Label11.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Label11.BackColor = ColorDialog1.Color
            Label11.Text = Drawing.ColorTranslator.ToHtml(ColorDialog1.Color)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the back colour in step with text set by typing or binding; text that cannot be parsed
    ''' as a colour is ignored and the colour stays.
    ''' </summary>
    Private Sub Label11_TextChanged(sender As Object, e As EventArgs) Handles Label11.TextChanged

        If Label11.Text.Length = 0 Then Return
        Try
            Label11.BackColor = ColorTranslator.FromHtml(Label11.Text)
        Catch ex As Exception
        End Try

    End Sub
#End Region

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
    End Sub

    ''' <summary>
    ''' 单元格单击事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewCart.CellContentClick
    End Sub

    ''' <summary>
    ''' Both grids save as soon as a cell edit ends, by clicking the save button in code.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewCart.CellEndEdit, DataGridViewStockName.CellEndEdit
        '结束编辑内容，点击保存按钮
        Me.Button3.PerformClick()
    End Sub
    ''' <summary>
    ''' Validate runs first so the focused control's value reaches its binding source before any
    ''' table is saved.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        '结束编辑
        Me.Validate()
        '保存
        '推车表
        Try
            ' Each table has its own Try, so a failure in one does not stop the others. Errors are
            ' shown in a message box.
            Me.CartBindingSource.EndEdit()
            ' EndEdit commits the row still being edited in the binding source; Update then writes
            ' the table's pending inserts, updates and deletes to the database.
            Me.CartTableAdapter.Update(Me.JalvitiaDataSet.Cart)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        '库位表
        Try

            Me.StockNameBindingSource.EndEdit()
            Me.StockNameTableAdapter.Update(Me.JalvitiaDataSet.StockName)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        '颜色表
        Try

            Me.TagColorBindingSource.EndEdit()
            Me.TagColorTableAdapter.Update(Me.JalvitiaDataSet.TagColor)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Reloads all three tables from the database, with no table-creation fallback here.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '刷新
        Me.StockNameTableAdapter.Fill(Me.JalvitiaDataSet.StockName)
        Me.TagColorTableAdapter.Fill(Me.JalvitiaDataSet.TagColor)
        Me.CartTableAdapter.Fill(Me.JalvitiaDataSet.Cart)
    End Sub
End Class
End Namespace
