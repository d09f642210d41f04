Namespace tienda_Sql
Partial Class FormProductDetails
    ''' <summary>
    ''' Fills the category and supplier lists and the product the caller names (Edit_Usercode, else
    ''' Edit_Pcode as its ProductID; 商品编辑 and FormOrders_Style2 set them), or a new product when
    ''' ProduceAdd_status, with the prices in the sale's format, as FormProductEditor20's Load does.
    ''' </summary>
    Private Sub FormProductDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EnableFormatting(Me)
        BindCheckState(DiscontinuedCheckBox)
        Try
            CategoriesTableAdapter.FillBy(JalvitiaDataSet.Categories)
            SuppliersTableAdapter.FillByCN(JalvitiaDataSet.Suppliers)
        Catch ex As Exception
        End Try
        Try
            If ProduceAdd_status Then
                ProductsBindingSource.AddNew()
                TaxTextBox.Text = My.Settings.DefaultTax.ToString
                Exit Sub
            ElseIf Not String.IsNullOrEmpty(Edit_Usercode) Then
                ProductsTableAdapter.FillByUserCode(JalvitiaDataSet.Products, Edit_Usercode)
            ElseIf Not String.IsNullOrEmpty(Edit_Pcode) Then
                ProductsTableAdapter.FillByProductID(JalvitiaDataSet.Products, CInt(Edit_Pcode))
            End If
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Load producto de error." & vbCrLf & ex.Message)
            Else
                MsgBox("商品LOAD错误." & vbCrLf & ex.Message)
            End If
        End Try
        ' A box its tab has not shown yet has no text: it keeps it.
        Try
            PricePurchaseTextBox.Text = FormatNumber_SaleDiamelBits(PricePurchaseTextBox.Text)
        Catch ex As Exception
        End Try
        Try
            UnitPriceTextBox.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox.Text)
            If My.Settings.SavePtoP3 Then oldPrice = CDbl(UnitPriceTextBox.Text)
        Catch ex As Exception
        End Try
        If My.Settings.ShiPinBaoZhiQi Then 保质期()
    End Sub

    ''' <summary>
    ''' Writes the product on the form to Products (ProductsTableAdapter), with the edit date, a new
    ''' timestamp and the status from its box, as FormProductEditor20 saves through its repository.
    ''' saveok tells whether it went.
    ''' </summary>
    Friend Sub Save()
        Try
            TextBoxEditDate.Text = ReplaceStringSQL(DORVOLIO.Tools.NowDate)
            LabeTimeStamp.Text = Now.Ticks.ToString
            DORVOLIO.vb.MsSQL.SetSettings("LastUpdate", Now.Ticks.ToString(), "最后更新资料时间")
            If LabelTimeStampPicture.Text.Length = 0 Then LabelTimeStampPicture.Text = "xxx"
            If My.Settings.SavePtoP3 And oldPrice <> 0 Then UnitPriceTextBox3.Text = oldPrice.ToString
            Try
                If ComboBoxStatus.SelectedIndex = -1 Then ComboBoxStatus.SelectedIndex = 0
                NumericUpDown1.Value = ComboBoxStatus.SelectedIndex
            Catch ex As Exception
            End Try
            Validate()
            ProductsBindingSource.EndEdit()
            ProductsTableAdapter.Update(JalvitiaDataSet.Products)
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

    ''' <summary>Tells when the food's expiry date (TextBox7) is past, in the caption and a message, as FormProductEditor20 does.</summary>
    Private Sub 保质期()
        Try
            Dim d As Date = DORVOLIO.DateTimeExtensions.TransStrToDateTime(TextBox7.Text)
            If d <> Nothing AndAlso Today > d.Date Then
                If My.Settings.Language = "es-ES" Then
                    Text = "expirado"
                    MsgBox("comida expirado. Fecha " & d.ToShortDateString)
                Else
                    Text = "过期"
                    MsgBox("食品过期了.过期日 " & d.ToShortDateString)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Shows the barcode in the Code 39 font (between asterisks) or back as plain text.</summary>
    Private Sub BarCodeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BarCodeTextBox.Font.Name = "宋体" Then
            BarCodeTextBox.Font = New Font("C39HrP24DmTt", 25.0F)
            BarCodeTextBox.Text = "*" & BarCodeTextBox.Text & "*"
        Else
            BarCodeTextBox.Font = New Font("宋体", 9.0F)
            BarCodeTextBox.Text = BarCodeTextBox.Text.Replace("*", "")
        End If
    End Sub
End Class
End Namespace
