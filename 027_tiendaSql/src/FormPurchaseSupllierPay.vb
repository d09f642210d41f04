' Records a payment against one purchase order and its supplier. The order number comes from
' OrderID2, or from an input box when that is 0. Loading fills the bound data set with the order,
' then with the supplier whose ID is taken from the order's fields. Confirming adds the amount to
' the order's Paid and the supplier's Prepaid, appends a line to the remark, and returns OK. A
' caller can preset payNow to fix the amount; the remark then gets the alternative label.
Namespace tienda_Sql
Public Class FormPurchaseSupllierPay

    Public OrderID2 As Integer
    Public payNow As Double
    Private Sub FormPurchaseSupllierPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Val yields 0 for blank or non-numeric input, so a cancelled box still loads order 0.
        If OrderID2 = 0 Then OrderID2 = Val(InputBox("请输入进货单号", "还款管理"))
        load_Pur(OrderID2)

    End Sub
    Public Sub load_Pur(Load_OrderID As Integer)
        Try
            Me.PurchaseTableAdapter.LoadByOID(Me.JalvitiaDataSet.Purchase, Load_OrderID)
            ' The supplier ID is read from CompanyNameTextBox, which the order load above fills;
            ' non-numeric text throws, and Button1 is then disabled.
            Me.SuppliersTableAdapter.FillBySupplierID(Me.JalvitiaDataSet.Suppliers, Convert.ToInt32(Me.CompanyNameTextBox.Text))
            ' The cap is the outstanding balance: subtotal 500 with 200 received allows at most
            ' 300. A preset payNow above this cap throws when assigned.
            Me.NumPayNow.Maximum = (Me.NumSubTotal.Value - Me.NumReceivd.Value)
            If payNow = 0 Then
                Me.NumPayNow.Value = (Me.NumSubTotal.Value - Me.NumReceivd.Value)
                Me.NumPayNow.Focus()
            Else
                Me.NumPayNow.Value = payNow
                Me.NumPayNow.ReadOnly = True
            End If
            Me.Button1.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
            Me.Button1.Enabled = False
        End Try

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.NumReceivd.Value = (Me.NumReceivd.Value + Me.NumPayNow.Value)

            Me.TextBoxRemark.Text = (Me.TextBoxRemark.Text + vbCr + vbLf + "       " + Now.Date + If(payNow = 0, ": 后续付款  ", ": 退款转结  ") + Me.NumPayNow.Value.ToString)

            ' Paid is increased inside SQL, so the stored value is added to, not replaced by what
            ' the form shows; single quotes in the remark are doubled to stay inside the string
            ' literal.
            SQL_quiry1("update Purchase set Paid=Paid+" + NumPayNow.Value.ToString + ",Remark=N'" + Me.TextBoxRemark.Text.Replace("'", "''") + "' where OrderID=" + OrderID2.ToString, False, True)

            SQL_quiry1("update [Suppliers] set [Prepaid]=[Prepaid]+" + Me.NumPayNow.Value.ToString + " where [SupplierID]=" + Convert.ToInt64(Me.CompanyNameTextBox.Text).ToString, False, True)

            MsgBox("ok")
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub NumReceivd_ValueChanged(sender As Object, e As EventArgs) Handles NumSubTotal.ValueChanged, NumReceivd.ValueChanged
        Try
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
