Imports System.Threading

Namespace tienda_Sql
Partial Class FormRemoteSync

    ' The buttons hand the form's own routines back to the form's thread, which alone touches its
    ' controls, as RemoteStrsDataGridView's columns and 连接ToolStripMenuItem do.

    Private Sub ButtonDownload_Click(sender As Object, e As EventArgs) Handles ButtonDownload.Click
        连接ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ButtonLoad_Click(sender As Object, e As EventArgs) Handles ButtonLoad.Click
        Dim MyThread As Thread = New Thread(New ThreadStart(Sub() Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf loadp))))
        MyThread.IsBackground = True
        MyThread.Start()
    End Sub

    ''' <summary>
    ''' "将下载的数据导入到本地": the downloaded rows go to this shop's database.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim MyThread As Thread = New Thread(New ThreadStart(Sub() Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Save_to_local))))
        MyThread.IsBackground = True
        MyThread.Start()
    End Sub

    ''' <summary>
    ''' "选下载的数据上传到选定点" / "同步到选定点": the downloaded rows go to the site chosen in
    ''' RemoteStrsDataGridView.
    ''' </summary>
    Private Sub ToolStripButtonExport_Click(sender As Object, e As EventArgs) Handles ToolStripButtonExport.Click, ButtonTestConnect.Click
        Dim MyThread As Thread = New Thread(New ThreadStart(Sub() Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Sync_to_local))))
        MyThread.IsBackground = True
        MyThread.Start()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click, ToolStripButton1.Click, ToolStripButton3.Click
        Call New FormRemoteSync().Show()
    End Sub

    ''' <summary>
    ''' The sites (RemoteStrs), categories and suppliers of this shop; the list downloads from this
    ''' shop until a site is connected, every date (1999/1/1) and no filter.
    ''' </summary>
    Private Sub FormRemoteSync_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            RemoteStrsTableAdapter.Fill(JalvitiaDataSet.RemoteStrs)
            CategoriesTableAdapter.Fill(JalvitiaDataSet.Categories)
            SuppliersTableAdapter.Fill(JalvitiaDataSet.Suppliers)
        Catch ex As Exception
            TextBox1.Text = Now & " " & ex.Message & vbCrLf & TextBox1.Text
        End Try
        CategoryIDComboBox.SelectedIndex = -1
        SupplierIDComboBox.SelectedIndex = -1
        DateTimePicker1.Value = DateTimePicker1.MinDate
        conTarget.ConnectionString = ConPublic.ConnectionString
    End Sub

    Private Sub FormRemoteSync_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        conTarget.Close()
        conOrginal.Close()
        My.Settings.Save()
    End Sub

    Private Sub BindingNavigatorPositionItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorPositionItem.Click
        BindingNavigatorPositionItem.SelectAll()
    End Sub

    Private Sub Filter_Changed(sender As Object, e As EventArgs) Handles CategoryIDComboBox.SelectedIndexChanged, SupplierIDComboBox.SelectedIndexChanged, TextBoxFind.TextChanged, DateTimePicker1.ValueChanged
        筛选()
    End Sub

    ''' <summary>Enter goes to the first product found.</summary>
    Private Sub TextBoxFind_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxFind.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            筛选()
            ProductsBindingSource.MoveFirst()
        End If
    End Sub

    Private Sub CheckBoxNoInitRemotePhoto_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNoInitRemotePhoto.CheckedChanged
        My.Settings.RemoteSyncNoPic = CheckBoxNoInitRemotePhoto.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>A purchase price above the sale price shows in red.</summary>
    Private Sub PricePurchaseTextBox_TextChanged(sender As Object, e As EventArgs) Handles PricePurchaseTextBox.TextChanged
        Dim compra, venta As Decimal
        If Decimal.TryParse(PricePurchaseTextBox.Text, compra) AndAlso Decimal.TryParse(UnitPriceTextBox.Text, venta) AndAlso compra > venta Then
            PricePurchaseTextBox.ForeColor = Color.Red
        Else
            PricePurchaseTextBox.ForeColor = SystemColors.WindowText
        End If
    End Sub

    ''' <summary>
    ''' The picture of the product shown, read from the site the list came from when the list was
    ''' downloaded without pictures (PictureBoxRemote).
    ''' </summary>
    Private Sub TextBoxPID_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPID.TextChanged
        Dim pid As Integer
        If Not (My.Settings.RemoteSyncNoPic OrElse My.Settings.RemoteNOSyncPic) OrElse Not Integer.TryParse(TextBoxPID.Text, pid) Then Return
        Try
            Products1TableAdapter.Connection = New SqlClient.SqlConnection(If(conTarget.ConnectionString = "", ConPublic.ConnectionString, conTarget.ConnectionString))
            Products1TableAdapter.Fill(JalvitiaDataSet.Products1, pid)
        Catch ex As Exception
            JalvitiaDataSet.Products1.Clear()
        End Try
    End Sub

End Class
End Namespace
