' Resolves a clash between a stored product and incoming values for the same user code. active
' loads the stored row for pid1 and starts TimerPRG, which runs once to colour the new purchase
' price and may decide automatically; TimerTimeOut can count down on the direct-update button and
' then press it. The update buttons copy the chosen prices into tb进货价 and tb销售价, then write
' barcode, name, prices and today's date through _state.FSQL. After the form closes, update_1
' tells whether that write succeeded and update_Action tells whether a decision button ran.
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormProductRepalce
    ''' <summary>
    '''　冲突处理
    ''' </summary>
    Public update_1 As Boolean = False
    ''' <summary>
    ''' Set by btn更新, btn保留 and btn退出, and stays True even when the write later fails.
    ''' </summary>
    Public update_Action As Boolean = False
    Dim aa As String = pid

    ''' <summary>
    ''' Resolved from the application's service provider when the form is constructed; its FSQL
    ''' performs the product write.
    ''' </summary>
    Protected _state As DORVOLIO.Models.SessionState = App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()


    ''' <summary>
    ''' Commits pending edits on the binding source before the table adapter writes the Products
    ''' table back.
    ''' </summary>
    Private Sub ProductsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ProductsBindingSource.EndEdit()
        Me.ProductsTableAdapter.Update(Me.JalvitiaDataSet.Products)

    End Sub

    ''' <summary>
    ''' Persists My.Settings on every close, whichever button closed the form.
    ''' </summary>
    Private Sub FormProductRepalce_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
    End Sub

    Private Sub FormProductRepalce_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles Me.GiveFeedback
    End Sub


    Private Sub FormProductRepalce_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public pid1 As String
    ''' <summary>
    ''' Set pid1 before calling this. It loads the matching product into the data set, stamps
    ''' today's date in ProductName3TextBox and starts TimerPRG for the one-off automatic checks.
    ''' </summary>
    Sub active()
        UserCodeTextBox.Text = pid1
        ProductsTableAdapter.FillByPID(JalvitiaDataSet.Products, UserCodeTextBox.Text, UserCodeTextBox.Text)
        ProductName3TextBox.Text = Now.Date
        Me.TimerPRG.Enabled = True
    End Sub

    ''' <summary>
    ''' Clicking the incoming sale price copies it into the price that will be saved.
    ''' </summary>
    Private Sub UnitPriceTextBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tb新销售价.MouseClick
        Me.tb销售价.Text = Me.tb新销售价.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn更新.Click
        update_Action = True
        Try
            ' This only ever lowers the stored purchase price. With ProductUpdateLowPrice on, a
            ' new 8 against a stored 10 replaces it, while 12, 0 or non-numeric text leaves it
            ' unchanged.
            If My.Settings.ProductUpdateLowPrice AndAlso IsNumeric(Me.tb新进货价.Text) AndAlso IsNumeric(Me.tb进货价.Text) AndAlso CDbl(Me.tb新进货价.Text) < CDbl(Me.tb进货价.Text) AndAlso CDbl(Me.tb新进货价.Text) <> 0 Then Me.tb进货价.Text = Me.tb新进货价.Text

            ' With PPP on, the sale price is purchase price times PPPPrice, so 8 × 1.5 gives 12.
            ' Conversion errors are swallowed and the write still runs with the text the boxes
            ' hold.
            If My.Settings.PPP = True Then
                Me.tb销售价.Text = Me.tb进货价.Text * My.Settings.PPPPrice
            Else
                Me.tb销售价.Text = Me.tb新销售价.Text
            End If
        Catch ex As Exception

        End Try

        Try
            ' Only rows whose UserCode equals the code box are changed. The affected-row count is
            ' not examined, so zero matches still sets update_1 and closes.
            _state.FSQL.Update(Of DORVOLIO.Models.Dto.ProductsLite)().SetDto(New With {.BarCode = BarCodeTextBox.Text, .ProductName = ProductNameTextBox.Text, .PricePurchase = Me.tb进货价.Text, .UnitPrice = Me.tb销售价.Text, .ProductName3 = DateTime.Now.ToString("yyyy-MM-dd")}).Where(Function(a) a.UserCode = UserCodeTextBox.Text).ExecuteAffrows()

            update_1 = True

            Me.Close()
        Catch ex As Exception
            ' On failure the form stays open, and the message plus every value sent is appended to
            ' FormErr.
            FormErr.Show()
            FormErr.RichTextBox1.Text &= vbNewLine & ex.Message & vbNewLine & UserCodeTextBox.Text & vbNewLine & BarCodeTextBox.Text & vbNewLine & ProductNameTextBox.Text & vbNewLine & Me.tb进货价.Text & vbNewLine & Me.tb销售价.Text
        End Try


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn保留.Click
        update_Action = True
        update_1 = False

        Me.Close()
    End Sub

    Private Sub PricePurchaseTextBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tb新进货价.MouseClick
        Me.tb进货价.Text = Me.tb新进货价.Text
    End Sub

    ''' <summary>
    ''' Takes the incoming name and both prices, then runs btn更新, so PPP can still recompute the
    ''' sale price.
    ''' </summary>
    Private Sub ButtonUpdataDritect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn使用新价格更新.Click
        ProductNameTextBox.Text = ProductNameTextBox2.Text
        Me.tb销售价.Text = Me.tb新销售价.Text
        Me.tb进货价.Text = Me.tb新进货价.Text
        btn更新.PerformClick()
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn退出.Click
        update_Action = True
        ' Turning NewImportFuction off is saved immediately, so it stays off after this form
        ' closes.
        My.Settings.NewImportFuction = False
        My.Settings.Save()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter reloads the data set for the typed code; an empty box falls back to pid first.
    ''' </summary>
    Private Sub UserCodeTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UserCodeTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            If UserCodeTextBox.Text.Length = 0 Then
                UserCodeTextBox.Text = pid
            End If
            Me.ProductsTableAdapter.FillByPID(Me.JalvitiaDataSet.Products, UserCodeTextBox.Text, UserCodeTextBox.Text)
        End If
    End Sub

    Private Sub UserCodeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserCodeTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Runs once per active call because it disables itself. With ProductUpdateTimeOutDirect on, a
    ''' checked CheckBoxProductUpdateLowPrice updates at once and skips colouring. Otherwise the
    ''' countdown starts with one-second ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerPRG.Tick
        Me.TimerPRG.Enabled = False

        If My.Settings.ProductUpdateTimeOutDirect Then
            Try
                If Me.CheckBoxProductUpdateLowPrice.Checked Then
                    btn更新.PerformClick()
                    Exit Sub
                Else
                    TimerTimeOut.Interval = 1000
                End If
            Catch ex As Exception
                TimerTimeOut.Interval = 1000
            End Try
            TimerTimeOut.Enabled = True
        End If


        Try
            Dim oldPurchase As Double = CDbl(Me.tb进货价.Text)
            Dim newPurchase As Double = CDbl(Me.tb新进货价.Text)
            ' A lower incoming purchase price turns the new box green, a higher one red.
            If oldPurchase > newPurchase Then
                Me.Text = "商品信息更新[冲突处理]" & "  降价"
                Me.tb新进货价.ForeColor = Color.Green
            ElseIf oldPurchase < newPurchase Then
                Me.Text = "商品信息更新[冲突处理]" & "  涨价"
                Me.tb新进货价.ForeColor = Color.Red
            Else
                Me.tb新进货价.ForeColor = Color.Black
                Dim oldSale As Double = CDbl(Me.tb销售价.Text)
                Dim newSale As Double = CDbl(Me.tb新销售价.Text)
                Me.Text = "商品信息更新[冲突处理]"
                ' If both purchase and sale prices match and ProductUpdateOnlyPriceNoSame is on,
                ' the countdown stops and the stored record is kept automatically.
                If oldSale = newSale And My.Settings.ProductUpdateOnlyPriceNoSame = True Then
                    Me.TimerTimeOut.Enabled = False
                    btn保留.PerformClick()
                End If
            End If

        Catch ex As Exception
            ' Non-numeric price text lands here and only resets the caption.
            Me.Text = "商品信息更新[冲突处理]"
        End Try
    End Sub

    ''' <summary>
    ''' The button caption doubles as the counter. With ProductUpdateTimeOutDirectTime at 3, the
    ''' first tick shows 2, then 1, then 0. The fourth tick restores the label and presses the
    ''' button.
    ''' </summary>
    Private Sub TimerTimeOut_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerTimeOut.Tick
        If Me.btn使用新价格更新.Text = "使用新价格更新" Then
            Me.btn使用新价格更新.Text = My.Settings.ProductUpdateTimeOutDirectTime
        Else
            If Me.btn使用新价格更新.Text = "0" Then
                Me.TimerTimeOut.Enabled = False
                Me.btn使用新价格更新.Text = "使用新价格更新"
                Me.btn使用新价格更新.PerformClick()
                Exit Sub
            End If
        End If

        Me.btn使用新价格更新.Text -= 1
    End Sub

    ''' <summary>
    ''' Only resets the import button caption on FormProduct; this form stays open.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn停止更新.Click
        FormProduct.ToolStripButtonImport.Text = "导入"

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn设置.Click
        ' Shown modally; disposing the default instance lets the next open create a new one.
        FormProductRepalceConfig.ShowDialog()
        FormProductRepalceConfig.Dispose()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

    End Sub

    Private Sub CheckBoxPrice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrice.CheckedChanged

    End Sub

    Private Sub ProductNameTextBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProductNameTextBox2.MouseClick
        ProductNameTextBox.Text = ProductNameTextBox2.Text
    End Sub

    Private Sub ProductNameTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductNameTextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Shared by both purchase boxes: any change reformats both through
    ''' FormatNumber_SaleDiamelBits, ignoring failures.
    ''' </summary>
    Private Sub PricePurchaseTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb新进货价.TextChanged, tb进货价.TextChanged
        Try
            tb进货价.Text = FormatNumber_SaleDiamelBits(tb进货价.Text)
            tb新进货价.Text = FormatNumber_SaleDiamelBits(tb新进货价.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Disables itself and then reformats both sale-price boxes the same way.
    ''' </summary>
    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Timer1.Enabled = False
        Try
            Me.tb销售价.Text = FormatNumber_SaleDiamelBits(Me.tb销售价.Text)
            tb新销售价.Text = FormatNumber_SaleDiamelBits(Me.tb新销售价.Text)
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
