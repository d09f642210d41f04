' Looks up products, shows each product's purchase and sales history with derived totals, and lets
' the user overwrite stock or purchase price. A search button turns the text box into a LIKE
' pattern and fills the product table. Any change to LabelPID's text calls find, which fills both
' history grids by product ID, either with no date limit or within the chosen date range. Total
' then turns the grid rows into quantities, averages and a margin. The stock and price updates are
' raw SQL, and afterwards find2 reloads the same product.
Imports DORVOLIO
Imports DORVOLIO.vb
Namespace tienda_Sql
Public Class FormModiPrice
    Public Sub New()
        ' 初始化设计者支持所必需的。  
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
    Private Sub FormModiPrice_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Selects the first match mode, which makes the search a "contains" pattern.
        ComboBoxSqlType.SelectedIndex = 0
        UcTwoDates1.Btn查询按钮 = ButtonFind
    End Sub

    ''' <summary>
    ''' Reloads the history grids and then refills the product table with only this ID. It is used
    ''' after an update so the edited values are shown again.
    ''' </summary>
    Sub find2(pid As Integer)
        Try
            find(pid)
            Me.ProductsRemoteTableAdapter.FillByPPPID(Me.JalvitiaDataSet.ProductsRemote, pid)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        ' This path hides the status columns; Button1_Click_1 shows them and uses find3 instead.
        Me.D_PurchaseHistoryDataGridView.Columns("Status1").Visible = False
        D_OrdersHistoryDataGridView.Columns("Status2").Visible = False
        If TextBoxFind.Text <> "" Then
            Dim cadena As String = ""
            ' Builds a LIKE pattern from the match mode. For example, "abc" with index 2 gives
            ' "abc%", index 3 gives "%abc", and index 1 uses the text exactly, with no wildcards.
            Select Case ComboBoxSqlType.SelectedIndex
                Case 0
                    cadena = "%" & TextBoxFind.Text & "%"
                Case 1
                    cadena = TextBoxFind.Text
                Case 2
                    cadena = TextBoxFind.Text & "%"
                Case 3
                    cadena = "%" & TextBoxFind.Text
                Case Else
                    cadena = "%" & TextBoxFind.Text & "%"
            End Select
            Try
                ' If LabelPID does not hold an integer, CInt throws, and the empty Catch drops the
                ' error without any message.
                Me.ProductsRemoteTableAdapter.FindSQL(Me.JalvitiaDataSet.ProductsRemote, cadena)
                find(CInt(LabelPID.Text))
            Catch ex As Exception

            End Try


        End If
    End Sub

    ''' <summary>
    ''' Sums purchase quantity and amount, then sales quantity and amount, and derives stock and
    ''' margin. Example: 10 units bought for 50 gives an average cost of 5; 4 sold for 32 gives
    ''' Label20 6, Label18 20 (4×5) and Label19 12 (32−20).
    ''' </summary>
    Private Sub Total()

        Dim total5 As Decimal = 0
        Dim totalager4 As Decimal = 0
        For e As Integer = 0 To Me.D_PurchaseHistoryDataGridView.RowCount - 1
            Try
                ' Cells whose value cannot be added, such as DBNull, throw and are skipped by the
                ' empty Catch.
                total5 += Me.D_PurchaseHistoryDataGridView.Rows(e).Cells("DataGridViewTextBoxColumn16").Value
            Catch ex As System.Exception
            End Try
            Try
                totalager4 += Me.D_PurchaseHistoryDataGridView.Rows(e).Cells("DataGridViewTextBoxColumn18").Value
            Catch ex As Exception
            End Try
        Next
        LabelPC.Text = total5
        LabelPTotal.Text = FormatNumber_SaleDiamelBits(CType(totalager4, Decimal?))
        ' The guard avoids division by zero; with no purchases, Label8 keeps its previous text.
        If total5 <> 0 Then Label8.Text = FormatNumber_SaleDiamelBits(CType(CType(totalager4, Decimal) / total5, Decimal?))
        ' The sales quantity sum is held as an Integer, so each addition is converted back to
        ' Integer.
        Dim totalsalecantidad2 As Integer = 0
        Dim totalsaletotal2 As Decimal = 0
        For e As Integer = 0 To Me.D_OrdersHistoryDataGridView.RowCount - 1
            Try
                totalsalecantidad2 += Me.D_OrdersHistoryDataGridView.Rows(e).Cells("DataGridViewTextBoxColumn6").Value
            Catch ex As System.Exception
            End Try
            Try
                totalsaletotal2 += Me.D_OrdersHistoryDataGridView.Rows(e).Cells("DataGridViewTextBoxColumn8").Value
            Catch ex As Exception
            End Try
        Next
        LabelOC.Text = totalsalecantidad2
        LabelOTotal.Text = FormatNumber_SaleDiamelBits(CType(totalsaletotal2, Decimal?))
        If totalsalecantidad2 <> 0 Then Label9.Text = FormatNumber_SaleDiamelBits(CType(totalsaletotal2 / totalsalecantidad2, Decimal?))
        Try
            Label20.Text = CType(CType(total5, Decimal) - CType(totalsalecantidad2, Decimal), Decimal)
        Catch ex As Exception
        End Try
        ' When total5 is zero, the division on the Label18 line throws. Label14 and Label17 are
        ' already updated at that point, but Label18, Label11 and Label19 keep their old text.
        Try
            Label14.Text = Label8.Text
            Label17.Text = LabelOC.Text
            Label18.Text = FormatNumber_SaleDiamelBits(CType(CType(CType(totalager4, Decimal) / total5, Decimal) * totalsalecantidad2, Decimal?))
            Label11.Text = LabelOTotal.Text
            Label19.Text = FormatNumber_SaleDiamelBits(CType(totalsaletotal2 - (CType(CType(CType(totalager4, Decimal) / total5, Decimal?), Decimal) * totalsalecantidad2), Decimal?))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With CheckBox1 checked, all history for the ID is loaded. Otherwise the range runs from the
    ''' first date returned by GetDates to the second. Any failure is shown in a message box, and
    ''' Total runs only after both fills succeed.
    ''' </summary>
    Sub find(pid As Integer)
        Try
            If CheckBox1.Checked Then
                Me.D_OrdersHistoryTableAdapter.FillByPID(Me.JalvitiaDataSet.D_OrdersHistory, pid)
                Me.D_PurchaseHistoryTableAdapter.FillByPID(Me.JalvitiaDataSet.D_PurchaseHistory, pid)

            Else
                Dim lst As List(Of DateTime) = UcTwoDates1.GetDates
                Me.D_OrdersHistoryTableAdapter.FillByDate(Me.JalvitiaDataSet.D_OrdersHistory, pid, lst(0).FirstSecond, lst(1).LastSecond)
                Me.D_PurchaseHistoryTableAdapter.FillByDate(Me.JalvitiaDataSet.D_PurchaseHistory, pid, lst(0).FirstSecond, lst(1).LastSecond)

            End If
            Total()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        ButtonPuchase.PerformClick()
    End Sub

    Private Sub TextBoxFind_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxFind.KeyDown
        If e.KeyCode = Keys.Enter Then
            ButtonFind.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Fires whenever the product ID label changes. It reloads the history and reformats the two
    ''' price boxes with FormatNumber_SaleDiamelBits. Non-numeric text, such as an empty label,
    ''' throws at CInt and is ignored.
    ''' </summary>
    Private Sub LabelPID_TextChanged(sender As Object, e As EventArgs) Handles LabelPID.TextChanged
        Try
            find(CInt(Me.LabelPID.Text))
            Try
                PricePurchaseTextBox.Text = FormatNumber_SaleDiamelBits(PricePurchaseTextBox.Text)
            Catch ex As System.Exception
            End Try
            Try
                UnitPriceTextBox.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox.Text)
            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try

    End Sub

    Private Sub ButtonOrders_Click(sender As Object, e As EventArgs) Handles ButtonPuchase.Click
        Try
            FormPurchase.Close()
            ' Takes the order ID from the row of the current cell. With no current cell, this
            ' throws and the error branch runs. The shared ID is set after Close and before Show.
            Load_Purcharse_ID = CInt(Me.D_PurchaseHistoryDataGridView.Rows(Me.D_PurchaseHistoryDataGridView.CurrentCell.RowIndex).Cells("PurchaseOrderID").Value)
            FormPurchase.Show()
        Catch ex As Exception
            ' The error text follows the language setting: Spanish for "es-ES", Chinese otherwise.
            If My.Settings.Language = "es-ES" Then
                MsgBox("Error abrir  " & ex.Message)
            Else
                MsgBox("打开单据失败 " & ex.Message)
            End If
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ButtonOrders.PerformClick()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonOrders.Click
        Try
            FormOrders.Close()
            Load_Order_ID = CInt(Me.D_OrdersHistoryDataGridView.Rows(Me.D_OrdersHistoryDataGridView.CurrentCell.RowIndex).Cells("OrdersOrderID").Value)
            ' The order form is opened only when IsLockOrder returns False for this ID.
            If Not ClassOrders.IsLockOrder(Load_Order_ID) Then
                FormOrders.Show()
            End If
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Error abrir  " & ex.Message)
            Else
                MsgBox("打开单据失败 " & ex.Message)
            End If
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' The date picker is disabled while CheckBox1 is checked, because find and find3 ignore
        ' the dates in that case.
        Me.UcTwoDates1.Enabled = Not CheckBox1.Checked
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveNextItem.Click

    End Sub

    ''' <summary>
    ''' Same pattern building as ButtonFind_Click, but it shows the status columns and loads the
    ''' history through find3.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.D_PurchaseHistoryDataGridView.Columns("Status1").Visible = True
        D_OrdersHistoryDataGridView.Columns("Status2").Visible = True
        If TextBoxFind.Text <> "" Then
            Dim cadena As String = ""
            Select Case ComboBoxSqlType.SelectedIndex
                Case 0
                    cadena = "%" & TextBoxFind.Text & "%"
                Case 1
                    cadena = TextBoxFind.Text
                Case 2
                    cadena = TextBoxFind.Text & "%"
                Case 3
                    cadena = "%" & TextBoxFind.Text
                Case Else
                    cadena = "%" & TextBoxFind.Text & "%"
            End Select
            Try
                Me.ProductsRemoteTableAdapter.FindSQL(Me.JalvitiaDataSet.ProductsRemote, cadena)
                find3(CInt(LabelPID.Text))
            Catch ex As Exception

            End Try


        End If
    End Sub


    ''' <summary>
    ''' Mirrors find but calls the "All" variants of each adapter query.
    ''' </summary>
    Sub find3(pid As Integer)
        Try
            If CheckBox1.Checked Then
                Me.D_OrdersHistoryTableAdapter.FillByPIDall(Me.JalvitiaDataSet.D_OrdersHistory, pid)
                Me.D_PurchaseHistoryTableAdapter.FillByPIDall(Me.JalvitiaDataSet.D_PurchaseHistory, pid)

            Else
                Dim lst As List(Of DateTime) = UcTwoDates1.GetDates
                Me.D_OrdersHistoryTableAdapter.FillByDateAll(Me.JalvitiaDataSet.D_OrdersHistory, pid, lst(0).FirstSecond, lst(1).LastSecond)
                Me.D_PurchaseHistoryTableAdapter.FillByDateAll(Me.JalvitiaDataSet.D_PurchaseHistory, pid, lst(0).FirstSecond, lst(1).LastSecond)
            End If

            Total()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label20_Click(sender As Object, e As EventArgs) Handles Label20.Click
        Try
            ' Runs only when the computed stock in Label20 differs from TextBox3 and
            ' AuthoritysOld.DelDB is true. Because this uses And, both sides are always evaluated.
            If TextBox3.Text <> Label20.Text And AuthoritysOld.DelDB Then
                Dim mens = "修改库存吗?"
                If My.Settings.Language = "es-ES" Then
                    mens = "Modificar stock?"
                Else
                End If
                If MsgBox(mens, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim newStock As Decimal
                    Dim productId As Integer
                    ' Label20 is parsed in the current culture and written with InvariantCulture,
                    ' so the SQL always gets a dot decimal, as in 6.5. If parsing fails, nothing
                    ' is written, but the reload still happens.
                    If Decimal.TryParse(Label20.Text, newStock) AndAlso Integer.TryParse(Me.LabelPID.Text, productId) Then
                        SQL_quiry1("UPDATE Products SET [UnitsInStock]=" & newStock.ToString(System.Globalization.CultureInfo.InvariantCulture) & "  WHERE [ProductID] = " & productId.ToString(), False, False)
                    End If
                    find2(CType(Me.LabelPID.Text, Integer))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Only Yes continues; No and Cancel both leave the data unchanged.
        If MsgBox("替换所有单据进价吗?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            Dim newPrice As Decimal
            Dim productId As Integer
            If Decimal.TryParse(Me.PricePurchaseTextBox.Text, newPrice) AndAlso Integer.TryParse(Me.LabelPID.Text, productId) Then
                Dim priceText As String = newPrice.ToString(System.Globalization.CultureInfo.InvariantCulture)
                Dim idText As String = productId.ToString()
                ' The same parsed price is written to the order details purchase price, the
                ' purchase details unit price and the product's purchase price, as three separate
                ' SQL_quiry1 calls.
                SQL_quiry1("UPDATE [Order Details] SET [UnitPricePuchase]=" & priceText & "  WHERE [ProductID] = " & idText, False, False)
                SQL_quiry1("UPDATE [Purchase Details] SET [UnitPrice]=" & priceText & "  WHERE [ProductID] = " & idText, False, False)
                SQL_quiry1("UPDATE Products SET [PricePurchase]=" & priceText & "  WHERE [ProductID] = " & idText, False, False)
            End If
            ' Reloads even when parsing failed, so the view shows what is currently stored.
            find2(CType(Me.LabelPID.Text, Integer))

        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Refills the full product list and clears any search filter.
        Me.ProductsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.ProductsRemote)
    End Sub
End Class
End Namespace
