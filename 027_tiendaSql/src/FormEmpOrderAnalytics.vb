' Lists the analytics rows for the order whose ID is in FormOrders' OrderIDTextBox, and lets the
' user add, edit or delete them. That ID is read once at load into oid, and every later reload and
' delete uses it. Add and edit open FormEmpOrderAnalyticsEdit modally, then refill the grid.
Namespace tienda_Sql
Public Class FormEmpOrderAnalytics
   Dim oid As String
   Private Sub FormEmpOrderAnalytics_Load(sender As Object, e As EventArgs) Handles MyBase.Load


      ClassLanguageHelper.HiDpiForeachPanelControls(Me)
      Try
         oid = FormOrders.OrderIDTextBox.Text
         OrderAnalyticsResultTableAdapter.FillByOID(JalvitiaDataSet.OrderAnalyticsResult, oid)
         ' The navigator is usable only while FormOrders' ToPay button is enabled.
         ProductsBindingNavigator.Enabled = FormOrders.ToolStripButtonToPay.Enabled
      Catch ex As Exception
         MsgBox(ex.Message)
      End Try

      Try
         ' Val keeps the leading number of the text, so "42" gives 42 and empty text gives 0. Any
         ' failure here is ignored and the three labels keep their old text.
         Label业务员.Text = SQL_quiry1("SELECT  '['+ cast(EmployeeID as varchar(100))+']' +  UserID FROM Config  where EmployeeID = (SELECT  [Employee2ID]  FROM  [Orders] where [OrderID]=" & Val(oid) & ")", False, False)
         Label销售员.Text = SQL_quiry1("SELECT  '['+ cast(EmployeeID as varchar(100))+']' +  UserID FROM Config  where EmployeeID = (SELECT  [SalesmanID]  FROM  [Orders] where [OrderID]=" & Val(oid) & ")", False, False)
         Label拣货员.Text = SQL_quiry1("SELECT  '['+ cast(EmployeeID as varchar(100))+']' +  UserID FROM Config  where EmployeeID = (SELECT  [PickupManID]  FROM  [Orders] where [OrderID]=" & Val(oid) & ")", False, False)
      Catch ex As Exception
      End Try

   End Sub

   Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
      FormEmp.ShowDialog()
      ' Disposing the default instance makes its next use create a fresh form.
      FormEmp.Dispose()
   End Sub

   Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
      FormEmpOrderAnalyticsEdit.ShowDialog()
      FormEmpOrderAnalyticsEdit.Dispose()
      OrderAnalyticsResultTableAdapter.FillByOID(JalvitiaDataSet.OrderAnalyticsResult, oid)
   End Sub

   Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEdit.Click
      Try
         ' With no current cell this throws, and the silent Catch means no dialog opens.
         FormEmpOrderAnalyticsEdit.editid = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells("ID").Value.ToString
         FormEmpOrderAnalyticsEdit.ShowDialog()
         FormEmpOrderAnalyticsEdit.Dispose()
         OrderAnalyticsResultTableAdapter.FillByOID(JalvitiaDataSet.OrderAnalyticsResult, oid)
      Catch ex As Exception

      End Try
   End Sub

   Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
      Try
         If MsgBox("确定删除吗？  Seguro borrar?", MsgBoxStyle.YesNo, "删除确认") = MsgBoxResult.Yes Then
            ' Filtering on both ID and OrderID means only a row of the shown order can be deleted.
            SQL_quiry1("delete from [OrderAnalytics] where ID=" & Val(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells("ID").Value.ToString) & " and OrderID=" & Val(oid), False, False)
            OrderAnalyticsResultTableAdapter.FillByOID(JalvitiaDataSet.OrderAnalyticsResult, oid)
         End If
      Catch ex As Exception
         MsgBox(ex.Message)
      End Try
   End Sub


End Class
End Namespace
