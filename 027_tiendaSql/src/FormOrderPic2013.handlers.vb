Namespace tienda_Sql
Partial Class FormOrderPic2013

    ''' <summary>The first of the four products whose pictures are shown.</summary>
    Private 首张 As Integer

    ''' <summary>
    ''' The products (ProductsRemote, the local Products that the sync brings in) and the categories;
    ''' the first four pictures. The lock (Button1) keeps ButtonReset and the links off.
    ''' </summary>
    Private Sub FormOrderPic2013_Load(sender As Object, e As EventArgs) Handles Me.Load
        CategoriesTableAdapter.Fill(JalvitiaDataSet.Categories)
        ' The list is bound after the fill and the first product made current (Mono's grid shows no
        ' rows filled after binding, and its position stays before the first).
        ProductsRemoteDataGridViewInit.DataSource = Nothing
        ProductsRemoteTableAdapter.Fill(JalvitiaDataSet.ProductsRemote)
        ProductsRemoteDataGridViewInit.DataSource = ProductsBindingSource
        ProductsBindingSource.Position = 0
        ButtonReset.Enabled = Not My.Settings.isLock
        LinkLabelConfig.Enabled = Not My.Settings.isLock
        LinkLabelUpdate.Enabled = Not My.Settings.isLock
        显示图片(0)
    End Sub

    ''' <summary>
    ''' The four products of the page that holds 起: each one's photo file (IsExistPhoto, under
    ''' ProductsPicPath), code and name, and price.
    ''' </summary>
    Private Sub 显示图片(起 As Integer)
        Dim n = ProductsBindingSource.Count
        首张 = (Math.Max(0, Math.Min(起, n - 1)) \ 4) * 4
        Dim pics = {PictureBox1, PictureBox2, PictureBox3, PictureBox4}
        Dim names = {Label1, Label2, Label3, Label4}
        Dim prices = {LabelP1, LabelP2, LabelP3, LabelP4}
        For i = 0 To 3
            Dim r = If(首张 + i < n, CType(ProductsBindingSource(首张 + i), DataRowView), Nothing)
            pics(i).Image = If(r Is Nothing, Nothing, 图片(r))
            names(i).Text = If(r Is Nothing, "", r("UserCode") & " " & r("ProductName"))
            prices(i).Text = If(r Is Nothing, "", String.Format("{0:N2}", r("UnitPrice")))
        Next
    End Sub

    ''' <summary>The product's photo file (UserCode.jpg or BarCode.jpg, also under its supplier's folder); Nothing without one.</summary>
    Private Shared Function 图片(r As DataRowView) As Image
        Dim f = IsExistPhoto(r("UserCode").ToString, r("BarCode").ToString, r("SupplierID").ToString)
        Return If(f = "", Nothing, FileToImage(f))
    End Function

    ''' <summary>The navigator's buttons go four products (a page of pictures) at a time.</summary>
    Private Sub ButtonPage_Click(sender As Object, e As EventArgs) Handles ButtonFirst.Click, ButtonPrevious.Click, ButtonNext.Click, ButtonLast.Click
        ProductsBindingSource.Position = If(sender Is ButtonFirst, 0, If(sender Is ButtonPrevious, 首张 - 4, If(sender Is ButtonNext, 首张 + 4, ProductsBindingSource.Count - 1)))
    End Sub

    ''' <summary>A picture clicked chooses its product: its details above and in the list.</summary>
    Private Sub PictureBox_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click
        Dim i = 首张 + Array.IndexOf({PictureBox1, PictureBox2, PictureBox3, PictureBox4}, sender)
        If i < ProductsBindingSource.Count Then ProductsBindingSource.Position = i
    End Sub

    ''' <summary>
    ''' The chosen product (navigator, list, find or picture): its page of pictures, and its picture
    ''' in the database (Products1) for PicturePictureBox.
    ''' </summary>
    Private Sub ProductsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ProductsBindingSource.PositionChanged
        If ProductsBindingSource.Current Is Nothing Then Exit Sub
        If (ProductsBindingSource.Position \ 4) * 4 <> 首张 Then 显示图片(ProductsBindingSource.Position)
        Products1TableAdapter.Fill(JalvitiaDataSet.Products1, CInt(ProductsBindingSource.Current("ProductID")))
    End Sub

    ''' <summary>The products of the category in CategoryIDComboBox, of the chosen product's supplier, or all.</summary>
    Private Sub 筛选_Click(sender As Object, e As EventArgs) Handles 类别ToolStripMenuItem.Click, 供应商ToolStripMenuItem.Click, 显示全部ToolStripMenuItem.Click
        If sender Is 显示全部ToolStripMenuItem Then
            ProductsBindingSource.RemoveFilter()
        ElseIf sender Is 类别ToolStripMenuItem Then
            ProductsBindingSource.Filter = "CategoryID = " & Val(CategoryIDComboBox.SelectedValue)
        ElseIf ProductsBindingSource.Current IsNot Nothing Then
            ProductsBindingSource.Filter = "SupplierID = " & Val(ProductsBindingSource.Current("SupplierID").ToString)
        End If
        显示图片(ProductsBindingSource.Position)
    End Sub

    ''' <summary>The product of the barcode or code typed (TextBoxFind): it chosen.</summary>
    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        Dim k = TextBoxFind.Text.Trim
        Dim i = ProductsBindingSource.List.Cast(Of DataRowView).ToList.FindIndex(Function(r) r("BarCode").ToString = k OrElse r("UserCode").ToString = k)
        If i < 0 Then
            MsgBox(k & " ?", MsgBoxStyle.Exclamation, msg_1)
            Exit Sub
        End If
        ProductsBindingSource.Position = i
    End Sub

    Private Sub TextBoxFind_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxFind.KeyDown
        If e.KeyCode = Keys.Enter Then ButtonFind.PerformClick()
    End Sub

    ''' <summary>
    ''' The chosen product into the order grid: TextBoxCantidad of it (1 when empty) at its price,
    ''' with its picture; a product already there gets the quantity added.
    ''' </summary>
    Private Sub ButtonADD_Click(sender As Object, e As EventArgs) Handles ButtonADD.Click
        Dim r = TryCast(ProductsBindingSource.Current, DataRowView)
        If r Is Nothing Then Exit Sub
        Dim cant = If(Val(TextBoxCantidad.Text) = 0, 1, Val(TextBoxCantidad.Text))
        Dim fila = ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(x) x.Cells(ProductID.Index).Value.Equals(r("ProductID")))
        If fila Is Nothing Then
            ProductsRemoteDataGridView.Rows.Add(r("ProductID"), If(r("BarCode").ToString = "", r("UserCode"), r("BarCode")), cant, Nothing, If(IsDBNull(r("UnitPrice")), 0D, r("UnitPrice")), 图片(r))
        Else
            fila.Cells(Cantidad.Index).Value = Val(fila.Cells(Cantidad.Index).Value) + cant
        End If
        合计()
    End Sub

    ''' <summary>
    ''' The order grid stored as a new sale (Orders and Order Details, 服务中 as a new ticket is
    ''' kept), the way the direct entry sends its lines (PidI barcodes, or codes where a product has
    ''' none; PidC quantities); its number is shown and the grid emptied.
    ''' </summary>
    Private Sub ButtonADDPerdido_Click(sender As Object, e As EventArgs) Handles ButtonADDPerdido.Click
        If ProductsRemoteDataGridView.RowCount = 0 Then Exit Sub
        ReDim PidI(ProductsRemoteDataGridView.RowCount - 1)
        ReDim PidC(ProductsRemoteDataGridView.RowCount - 1)
        PidCount = 0
        For Each fila As DataGridViewRow In ProductsRemoteDataGridView.Rows
            PidI(PidCount) = fila.Cells(BarCode.Index).Value.ToString
            PidC(PidCount) = Val(fila.Cells(Cantidad.Index).Value)
            PidCount += 1
        Next
        ' The sale screen stores the order's total and its lines' amounts, as it does a returned ticket's.
        OrdersOldFinOrders.打开单据(ClassOrders.NewExport2Orders("图片下单", "服务中", False, Nothing, True, Nothing), "图片下单,保存单据")
        ' Sent on: the next purchase does not take the lines again.
        PidCount = 0
        FormOrders.Close()
        ButtonReset_Click(sender, e)
    End Sub

    ''' <summary>Empties the order grid.</summary>
    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ProductsRemoteDataGridView.Rows.Clear()
        合计()
    End Sub

    ''' <summary>A line's Borra (ColumnDel) takes it out of the order.</summary>
    Private Sub ProductsRemoteDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> ColumnDel.Index Then Exit Sub
        ProductsRemoteDataGridView.Rows.RemoveAt(e.RowIndex)
        合计()
    End Sub

    ''' <summary>The order's lines and total (quantity × price) in LabelTOTAL.</summary>
    Private Sub 合计() Handles ProductsRemoteDataGridView.CellEndEdit
        LabelTOTAL.Text = ProductsRemoteDataGridView.RowCount & " / " & ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow).Sum(Function(x) CDec(Val(x.Cells(Cantidad.Index).Value)) * CDec(x.Cells(price.Index).Value)).ToString("N2")
    End Sub

    ''' <summary>The picture sync (Sync2012) that brings the products and their pictures.</summary>
    Private Sub LinkLabelUpdate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelUpdate.LinkClicked
        FormOrderPIC2010_SyncMod2.Show()
    End Sub

End Class
End Namespace
