Namespace tienda_Sql
Public Class FormAddStock
    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    ''保存
    Private Sub StockBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StockBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the focused control's text and the row being edited into the
        ' table, or Update misses the last change.
        Me.Validate()
        Me.StockBindingSource.EndEdit()
        Me.StockTableAdapter.Update(Me.WmsDataSet.Stock)
    End Sub

    ''加载数据
    Private Sub FormAddStock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A new entry's empty date leaves the picker as it is and no longer stops the other boxes from showing the entry.
        EnableFormatting(Me)
        '加载数据
        Me.ProductsTableAdapter.Fill(Me.WmsDataSet.Products)
        ' Lookup tables load before Stock so the combo boxes can match each entry's stored value.
        Me.StockNameTableAdapter.Fill(Me.WmsDataSet.StockName)
        Me.StockTableAdapter.Fill(Me.WmsDataSet.Stock)

    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Me.Validate()
        Me.StockBindingSource.EndEdit()
        Me.StockTableAdapter.Update(Me.WmsDataSet.Stock)
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The new entry, which the navigator adds after this, becomes the current one (Mono's AddNew leaves the first entry
    ''' current), and its date is now, not the one of the entry shown before.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        BeginInvoke(Sub()
                        StockBindingSource.MoveLast()
                        DateDateTimePicker.Value = Now
                    End Sub)
    End Sub

    ''查找库位: picks the location typed in 库位编号; a new one is added to StockName first.
    Private Sub ButtonFindStockid_Click(sender As Object, e As EventArgs) Handles ButtonFindStockid.Click
        Dim name As String = StockIdComboBox.Text.Trim()
        If name = "" Then Exit Sub
        Dim found = Me.WmsDataSet.StockName.Select("stock_ID = '" & name.Replace("'", "''") & "'")
        Dim row As jalvitiaDataSet.StockNameRow
        If found.Length > 0 Then
            row = found(0)
        Else
            row = Me.WmsDataSet.StockName.AddStockNameRow(name)
            Me.StockNameTableAdapter.Update(row)
        End If
        StockIdComboBox.SelectedValue = row.id
        StockIdComboBox.DataBindings("SelectedValue").WriteValue()
    End Sub

    ''查找商品: picks the product whose code or name is typed in 商品.
    Private Sub ButtonFindPro_Click(sender As Object, e As EventArgs) Handles ButtonFindPro.Click
        Dim text As String = ProductIDComboBox.Text.Trim().Replace("'", "''")
        Dim found = Me.WmsDataSet.Products.Select("UserCode = '" & text & "' OR ProductName = '" & text & "'")
        If found.Length = 0 Then Exit Sub
        ProductIDComboBox.SelectedValue = found(0)("ProductID")
        ProductIDComboBox.DataBindings("SelectedValue").WriteValue()
    End Sub
End Class
End Namespace
