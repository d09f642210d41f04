' Sets up a product editor and saves it back. On load, the controls' visibility and enabled state
' are set from My.Settings and the AuthoritysOld permission flags. The supplier and category
' lookup tables are filled, then objOne is bound to ProductsBindingSource as a new record
' (ProduceAdd_status) or as an existing product looked up through the FreeSql repository. 刷新商品资料
' then normalizes the numeric text boxes, and 更多信息 reads the discount ratios from the fjson2
' column. Saving pushes the bound control values into objOne, fills in defaults, inserts or
' updates it, and reports the outcome in saveok. objOne, ProduceAdd_status, Edit_PID and oldPrice
' carry state from loading to saving.
Imports System.Data.SqlClient
Imports System.Windows
Imports DORVOLIO.Controles
Imports DORVOLIO.Extensions
Imports DORVOLIO.EXTENSIONS.Tools
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.vb
Imports FreeSql
Imports Newtonsoft.Json.Linq
Imports Renci.SshNet.Messages

Namespace tienda_Sql
Partial Class FormProductEditor20
    Inherits Form

#Region "FormProductEditor20_Load"

    Private Sub FormProductEditor20_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EnableFormatting(Me)
        Try
            ' The empty catch leaves the button's designer text if the setting cannot be read.
            ButtonAddTAX.Text = "+" & My.Settings.Sys_Default_TaxName
        Catch ex As Exception
        End Try

        ' watch is started here and stopped just before 注册消息, so it times the settings, permission
        ' and data-loading work in between.
        watch.Reset()
        watch.Start()
        ' cus_Dordezo makes the remark box read-only and also shows the extra grid, label, rich
        ' text box and button, so these always switch together.
        RemarkRichTextBox.ReadOnly = My.Settings.cus_Dordezo
        DataGridView1.Visible = My.Settings.cus_Dordezo
        Label18.Visible = My.Settings.cus_Dordezo
        RichTextBox1.Visible = My.Settings.cus_Dordezo
        Button2.Visible = My.Settings.cus_Dordezo
        If My.Settings.ShiPinBaoZhiQi Then
            DateTimePicker1.Visible = True
            Label6.Visible = True
            DateTimePicker1.Visible = True
            TextBox7.Visible = True
            Button3.Visible = True
        Else
            DateTimePicker1.Visible = False
            Label6.Visible = False
            TextBox7.Visible = False
            Button3.Visible = False
        End If
        ' Button4 follows the date picker, so it is shown only when ShiPinBaoZhiQi is on.
        Button4.Visible = DateTimePicker1.Visible

        AuthoritysOld.检查权限(当前用户.EmployeeID)
        当前用户 = _UsersDataService.读取权限(当前用户.EmployeeID)

        ' Adding, deleting and the drop-down need Sale_Product_Customer, but saving and OK are
        ' also enabled with only Purchase_PricePurchase.
        BindingNavigatorAddNewItem.Enabled = AuthoritysOld.Sale_Product_Customer
        BindingNavigatorDeleteItem.Enabled = AuthoritysOld.Sale_Product_Customer
        ProductsBindingNavigatorSaveItem.Enabled = AuthoritysOld.Sale_Product_Customer OrElse AuthoritysOld.Purchase_PricePurchase
        ToolStripDropDownButton1.Enabled = AuthoritysOld.Sale_Product_Customer
        ButtonOK.Enabled = AuthoritysOld.Sale_Product_Customer OrElse AuthoritysOld.Purchase_PricePurchase


        BindingNavigatorAddNewItem.Visible = AuthoritysOld.Sale_Product_Customer
        PricePurchaseTextBox.Visible = AuthoritysOld.Purchase_PricePurchase

        ' This overrides the visibility set just above. For example, with Purchase_PricePurchase
        ' true, PurchaseHidePriceBuy true and ReportHide false, the box is hidden; with ReportHide
        ' true it is shown.
        If (AuthoritysOld.Purchase_PricePurchase = False) Or (My.Settings.PurchaseHidePriceBuy And (AuthoritysOld.ReportHide = False)) Then
            PricePurchaseTextBox.Visible = False
        Else
            PricePurchaseTextBox.Visible = True
        End If

        UnitsOnOrderTextBox.Visible = AuthoritysOld.Purchase_PricePurchase
        TextBox4.Visible = AuthoritysOld.Purchase_PricePurchase
        TextBox6.Visible = AuthoritysOld.Purchase_PricePurchase
        TextBox5.Visible = AuthoritysOld.Purchase_PricePurchase
        ButtonSupplierMore.Visible = AuthoritysOld.Purchase_PricePurchase


        ' This only ever shows the item and never hides it.
        If ConfigLocalOld.load_configLocal("EnableForceUpdateProductNameToOrders", "强制更新单据商品名称为当前名称", False, "configLocal") Then
            强制更新单据商品名称为当前名称功能只更新未结账未出库的单子ToolStripMenuItem.Visible = True
        End If

        ' The second-unit box is usable if any of the three double-unit settings is on, and
        ' TextBox1 follows the three-unit settings the same way. The OrderPIC2010_Bulto2 block
        ' below forces both boxes on regardless.
        QuantityPerUnitTextBox.Enabled = My.Settings.DoubleUnits Or My.Settings.DoubleUnitsPur Or My.Settings.ProductListShowUni2

        TextBox1.Enabled = My.Settings.Use3Units Or My.Settings.Use3UnitsPu Or My.Settings.ProductListShowUni3


        UnitsInStockTextBox.ReadOnly = Not My.Settings.StockEdit
        TextBoxUnitsInStock.ReadOnly = Not My.Settings.StockEdit

        D_PurchaseHistoryDataGridView.Columns("PurchaseBultos").Visible = My.Settings.Use3Units
        D_OrdersHistoryDataGridView.Columns("OrdersBultos").Visible = My.Settings.Use3Units

        ' Any language other than "es-ES" gets the Chinese caption; the label is untouched when
        ' OrderProductUseP4Dto is off.
        If My.Settings.OrderProductUseP4Dto Then
            If My.Settings.Language = "es-ES" Then
                Label21.Text = "PrecioRebaja"
            Else
                Label21.Text = "优惠价"
            End If
        End If

        If My.Settings.OrderPIC2010_Bulto2 Then
            Label4.Visible = True
            Label4.Text = "优惠价数量"
            TextBox1.ReadOnly = False
            TextBox1.Enabled = True
            QuantityPerUnitTextBox.Enabled = True

        End If

        If My.Settings.Order2010PIC_showPrice2 Then
            Label24.Text = "尺寸(m³)"
            Label24.Visible = True
        End If

        ' Without Sale_Product_Customer the purchase price is masked with '*' even when the box is
        ' visible.
        If Not AuthoritysOld.Sale_Product_Customer Then
            PricePurchaseTextBox.PasswordChar = "*"c
        End If


        ' The lookup tables are filled before the product is bound, so the supplier and category
        ' combo boxes can be positioned afterwards.
        Me.CategoriesTableAdapter.FillBy(Me.JalvitiaDataSet.Categories)
        Try
            ' Any failure of FillByCN leads to adding an InitCode column to Suppliers and one
            ' retry. A failing ALTER or retry leaves the Load handler, because this sits outside
            ' the later Try.
            Me.SuppliersTableAdapter.FillByCN(Me.JalvitiaDataSet.Suppliers)
        Catch ex As Exception
            MSSqlEzc("  alter table [Suppliers] add InitCode [int] NULL")
            Me.SuppliersTableAdapter.FillByCN(Me.JalvitiaDataSet.Suppliers)
        End Try


        Try


            ' objOne is bound first. In edit mode it is replaced below and bound again.
            ProductsBindingSource.DataSource = objOne
            If ProduceAdd_status Then
                ProductIDTextBox.Visible = False
                Try
                    ' An empty list makes SelectedIndex = 0 throw; the empty catch leaves the
                    ' combo box unselected.
                    SupplierIDComboBox.SelectedIndex = 0
                Catch ex As Exception
                End Try
                Try
                    CategoryIDComboBox.SelectedIndex = 0
                Catch ex As Exception
                End Try

                ProductSAdd处理()
                Try
                    ' If DefaultTax does not convert, both tax boxes keep their bound values.
                    Dim TAX As Double = Convert.ToDouble(My.Settings.DefaultTax)
                    TextBox13.Text = TAX.ToString
                    TaxTextBox.Text = TAX.ToString
                Catch ex As Exception
                End Try

            Else
                Try
                    ' Edit_Usercode wins over Edit_Pcode. If neither is set, the objOne already
                    ' bound stays; a non-numeric Edit_Pcode throws and is swallowed, with the same
                    ' result.
                    If Edit_Usercode IsNot Nothing Then
                        objOne = _state.fsql.GetRepository(Of Products).Where(Function(a) a.UserCode = Edit_Usercode.ToString).ToOne
                    ElseIf Edit_Pcode IsNot Nothing Then
                        objOne = _state.fsql.GetRepository(Of Products).Where(Function(a) a.ProductID = Convert.ToInt32(Edit_Pcode)).ToOne
                    End If

                    ProductsBindingSource.DataSource = objOne
                Catch ex As Exception
                End Try
                刷新商品资料()

                ' 刷新商品资料 has already used Edit_PID for the totals, so clearing it here is safe.
                Edit_Usercode = Nothing
                Edit_PID = Nothing
            End If
            TimerFocus.Enabled = True

        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Load producto de error." & vbCrLf & ex.Message)
            Else
                MsgBox("商品LOAD错误." & vbCrLf & ex.Message)
            End If

        End Try

        ' This runs after the Try, so the colour list is filled even if loading the product
        ' failed.
        filllistboxwithcolors()

        D_PurchaseHistoryDataGridView.Left = 64
        D_OrdersHistoryDataGridView.Left = 64

        Label16.Text = "≈" & My.Settings.Sys_Default_Currency
        Label17.Text = "RMB/" & My.Settings.Sys_Default_Currency
        watch.Stop()
        注册消息()
        新绑定()
    End Sub

    ''' <summary>
    ''' Reloads the order and purchase totals for Edit_PID when ReportHide is set, ignoring failures
    ''' of either fill. It then reformats the price and quantity boxes, captures oldPrice for the
    ''' save, and refreshes the shelf-life and discount data.
    ''' </summary>
    Sub 刷新商品资料()
        If AuthoritysOld.ReportHide Then
            Try
                OrderTOTALTableAdapter.Fill(JalvitiaDataSet.OrderTOTAL, Edit_PID)
            Catch ex As Exception

            End Try
            Try
                PurchaseTOTALTableAdapter.Fill(JalvitiaDataSet.PurchaseTOTAL, Edit_PID)
            Catch ex As Exception

            End Try
        End If

        PricePurchaseTextBox.Text = FormatNumber_SaleDiamelBits(PricePurchaseTextBox.Text).ToString
        格式化(UnitPriceTextBox)
        格式化(UnitPriceTextBox2)
        格式化(UnitPriceTextBox3)
        格式化(UnitPriceTextBox4)
        格式化(UnitPriceTextBox5)
        格式化(UnitPriceTextBox6)
        格式化(UnitPriceTextBox7)
        格式化(UnitPriceTextBox8)

        Try
            ' An empty box becomes "0" first, so the conversion does not throw. The implicit
            ' String-to-Integer conversion rounds: "3.6" becomes "4" and "2.5" becomes "2".
            ' Non-numeric text throws and is left as it was.
            If UnitsOnOrderTextBox.Text.Length = 0 Then UnitsOnOrderTextBox.Text = "0"
            Dim T As Integer = UnitsOnOrderTextBox.Text
            UnitsOnOrderTextBox.Text = T.ToString
        Catch ex As Exception
        End Try

        Try
            If TextBox6.Text.Length = 0 Then TextBox6.Text = "0"
            TextBox6.Text = FormatNumber_SaleDiamelBits(TextBox6.Text)
        Catch ex As Exception
        End Try

        Try
            If TextBox9.Text.Length = 0 Then TextBox9.Text = "0"
            TextBox9.Text = FormatNumber_SaleDiamelBits(TextBox9.Text)
        Catch ex As Exception
        End Try

        Try
            If TextBox5.Text.Length = 0 Then TextBox5.Text = "0"
            TextBox5.Text = FormatNumber_SaleDiamelBits(TextBox5.Text)
        Catch ex As Exception
        End Try

        ' oldPrice is the unit price at load time; the save copies it into UnitPriceTextBox3. A
        ' non-numeric price throws out of this method, which from Load ends in its error message
        ' box.
        If My.Settings.SavePtoP3 Then
            oldPrice = Convert.ToDouble(UnitPriceTextBox.Text)
        End If

        If My.Settings.ShiPinBaoZhiQi Then
            保质期()
        End If
        更多信息()

    End Sub

    Private Sub ProductSAdd处理()
        ' Only when ProductSAdd is on and the search box of FormProduct has text. That text,
        ' upper-cased ("ab12" gives "AB12"), becomes both the user code and the barcode, in the
        ' controls and in objOne. Stock becomes editable even when StockEdit is off.
        If My.Settings.ProductSAdd And
FormProduct.TextBoxFind.Text.Length > 0 Then
            UserCodeTextBox.Text = FormProduct.TextBoxFind.Text.ToUpper
            BarCodeTextBox.Text = FormProduct.TextBoxFind.Text.ToUpper
            TextBoxUnitsInStock.ReadOnly = False
            objOne.UserCode = FormProduct.TextBoxFind.Text.ToUpper
            objOne.BarCode = FormProduct.TextBoxFind.Text.ToUpper
        End If
    End Sub

#End Region

    Private Sub 更多信息()
        Try
            ' Single quotes in the ID are doubled before it is placed in the SQL literal.
            fjson = SQL_quiry1("SELECT  [fjson2]   FROM  [Products] where [ProductID]='" & ProductIDTextBox.Text.Replace("'", "''") & "'", True, False)
            ' Wrapping and then collapsing doubled braces lets both stored forms parse. For
            ' example, "DiscountRatioOn":true becomes {"DiscountRatioOn":true}, and {"a":1}
            ' becomes {{"a":1}} and then {"a":1}.
            fjson = "{" & fjson & "}"
            fjson = fjson.Replace("{{", "{").Replace("}}", "}")
            Dim m As JObject = Newtonsoft.Json.JsonConvert.DeserializeObject(fjson)
            If m IsNot Nothing And m.HasValues Then
                ' The values are assigned in this order; if one cannot be converted or is out of
                ' the NumericUpDown range, the catch skips the rest, which keep their earlier
                ' values.
                CheckBoxDiscountRatio.Checked = m("DiscountRatioOn")
                NumericUpDown2.Value = m("DiscountRatio2")
                NumericUpDown3.Value = m("DiscountRatio3")
                NumericUpDown4.Value = m("DiscountRatio4")
                NumericUpDown5.Value = m("DiscountRatio5")
                NumericUpDown6.Value = m("DiscountRatio6")
                NumericUpDown7.Value = m("DiscountRatio7")
                NumericUpDown8.Value = m("DiscountRatio8")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ProductsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProductsBindingNavigatorSaveItem.Click

        ' saveColor runs before the permission check, so it happens even when the save is refused.
        If My.Settings.cus_Dordezo Then
            saveColor()
        End If
        ' Only Purchase_PricePurchase is checked here, so a user with only Sale_Product_Customer
        ' gets the no-permission message.
        If AuthoritysOld.Purchase_PricePurchase = False Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Usted no tiene permiso para operar en el menú!", vbInformation, "Control de Acceso")
            Else
                MsgBox("你没有权限操作本菜单！", MsgBoxStyle.Information, "权限控制")
            End If

            Exit Sub
        End If
        Try
            TextBoxEditDate.Text = ReplaceStringSQL(DORVOLIO.Tools.NowDate)
            LabeTimeStamp.Text = Now.Ticks.ToString
            ' LastUpdate is stored before the repository write, so it is recorded even if the
            ' insert or update later fails.
            MsSQL.SetSettings("LastUpdate", Now.Ticks.ToString(), "最后更新资料时间")
            If LabelTimeStampPicture.Text.Length = 0 Then
                LabelTimeStampPicture.Text = "xxx"

            End If
            ' When SavePtoP3 is on, the price captured at load is copied into the third price,
            ' unless that price was 0.
            If My.Settings.SavePtoP3 And oldPrice <> 0 Then
                UnitPriceTextBox3.Text = oldPrice.ToString
            End If
            Try
                ' If no status is selected, the first one is chosen; its index is then stored in
                ' NumericUpDown1.
                If ComboBoxStatus.SelectedIndex = -1 Then ComboBoxStatus.SelectedIndex = 0
                NumericUpDown1.Value = ComboBoxStatus.SelectedIndex
            Catch ex As Exception
            End Try

            ' ValidateChildren and EndEdit push the control values (also those save() set, as the
            ' barcode taken from the code) into objOne. The defaults below fill gaps left by
            ' binding, so they must come after this.
            Me.ValidateChildren()

            Me.ProductsBindingSource.EndEdit()

            ' Null purchase price and stock are saved as 0, and a zero unit quantity as 1. For
            ' example, a product with QuantityPerUnit 0 is stored with 1.
            If Not objOne.PricePurchase.HasValue Then objOne.PricePurchase = 0
            If Not objOne.UnitsInStock.HasValue Then objOne.UnitsInStock = 0
            If objOne.QuantityPerUnit = 0 OrElse objOne.QuantityPerUnit = Nothing Then objOne.QuantityPerUnit = 1
            If objOne.QuantityPerUnit2nd = 0 OrElse objOne.QuantityPerUnit2nd = Nothing Then objOne.QuantityPerUnit2nd = 1

            If ProduceAdd_status Then
                _state.fsql.GetRepository(Of Products).Insert(objOne)
                ' Stored: a next save of this editor updates that product.
                ProduceAdd_status = False
            Else
                _state.fsql.GetRepository(Of Products).Update(objOne)
            End If

            ' These direct updates run after the repository write, so they override the dates
            ' objOne held. Val turns a non-numeric ID into 0.
            If LabelDtoStartDate.Visible Or (Not DtoValit) Then
                SQL_quiry1("update Products set  DtoStartDate = Null   where  ProductID=" & CLng(Val(ProductIDTextBox.Text)).ToString, False, False)
            End If

            If LabelDtoExipDate.Visible Or (Not DtoValit) Then
                SQL_quiry1("update Products set  DtoExipDate = Null   where  ProductID=" & CLng(Val(ProductIDTextBox.Text)).ToString, False, False)
            End If

            ' Edit_PID now holds the barcode, which is what the totals fills in 刷新商品资料 use next.
            Edit_PID = objOne.BarCode
            ' saveok tells the caller whether the write succeeded; the catch sets it to False
            ' after showing the error.
            saveok = True
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Añadir producto de error." & vbCrLf & ex.Message)
            Else
                MsgBox("添加商品错误." & vbCrLf & ex.Message)
            End If

            saveok = False
        End Try

    End Sub

    Private Sub ButtonAddTAX_Click(sender As Object, e As EventArgs) Handles ButtonAddTAX.Click
        If My.Settings.Language = "es-ES" Then
            Try
                ' The prompt takes a percentage, defaulting to DefaultTax × 100. With a price of
                ' 100 and an input of 7, the box becomes "107" and TaxTextBox becomes "0.07".
                ' Cancel returns an empty string, which fails the conversion, so nothing changes.
                Dim TAX As Single = InputBox("Por favor, introduzca la frecuencia (expresada en porcentaje.) Si agrega un 7%, entre 7 ", " tasa", (My.Settings.DefaultTax * 100).ToString)
                PricePurchaseTextBox.Text = (Convert.ToDouble(PricePurchaseTextBox.Text) * (1 + TAX / 100)).ToString
                TaxTextBox.Text = Convert.ToString((TAX / 100))
                objOne.PricePurchase = Convert.ToDouble(PricePurchaseTextBox.Text) * (1 + TAX / 100)
            Catch ex As Exception
            End Try
        Else
            Try
                ' This is the same calculation as the Spanish branch, with the prompt in Chinese.
                Dim TAX As Single = InputBox("请输入税率(用百分比表示)．如果加上7％，请输入7", "税率", (My.Settings.DefaultTax * 100).ToString)
                PricePurchaseTextBox.Text = (Convert.ToDouble(PricePurchaseTextBox.Text) * (1 + TAX / 100)).ToString
                TaxTextBox.Text = Convert.ToString((TAX / 100))
                objOne.PricePurchase = Convert.ToDouble(PricePurchaseTextBox.Text) * (1 + TAX / 100)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub FormProductEditor20_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Errors while closing the stream are ignored, so 注销事件和控件 always runs.
            If myStream IsNot Nothing Then
                myStream.Close()
                myStream.Dispose()
            End If

        Catch ex As Exception
        End Try

        注销事件和控件()
    End Sub


    Private Sub FormProductEditor20_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    Private Sub FormProductEditor20_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
        ' The paste and copy shortcuts work only while focus is inside the third tab page; Ctrl+C
        ' also shows a confirmation afterwards.
        If TabControlP.TabPages(2).ContainsFocus = False Then Exit Sub
        If e.KeyValue = Keys.V AndAlso (e.KeyData And Keys.Control) = Keys.Control Then
            从剪贴板获取图片ToolStripMenuItem.PerformClick()
        ElseIf e.KeyValue = Keys.C AndAlso (e.KeyData And Keys.Control) = Keys.Control Then
            复制到剪贴板ToolStripMenuItem.PerformClick()
            MsgBox("copia ok!")
        End If
    End Sub

End Class
End Namespace
