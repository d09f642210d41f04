Imports DORVOLIO.Models.Entity
Imports System.Data.SqlClient

Namespace tienda_Sql
Partial Public Class FormCustomerDetails20
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If My.Settings.Language = "es-ES" Then

            Try
                Dim ms As String
                ms = InputBox("Introduzca el código de gestión", "--", , )
                If ms = My.Settings.CustomerManageCode Then
                    PrepaidTextBox.ReadOnly = False
                    ConsumerOnOrderTextBox.ReadOnly = False
                    TextBoxNeedPay.ReadOnly = False
                End If
            Catch ex As Exception

            End Try
            Exit Sub
        End If

        Try
            Dim ms As String
            ms = InputBox("请输入管理代码", "--", , )
            If ms = My.Settings.CustomerManageCode Then
                PrepaidTextBox.ReadOnly = False
                ConsumerOnOrderTextBox.ReadOnly = False
                TextBoxNeedPay.ReadOnly = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RegionTextBox_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Try
            If TaxTypeComboBox.SelectedIndex = -1 Then
                TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TaxTypeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TaxTypeComboBox.SelectedIndexChanged

    End Sub

    Private Sub Label3_TextChanged(sender As Object, e As EventArgs) Handles LabelTaxType.TextChanged
        Try
            If DORVOLIO.Tools.IsNumeric(LabelTaxType.Text, False) Then
                TaxTypeComboBox.SelectedIndex = LabelTaxType.Text
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CustomerVIP = TextBoxVIP.Text
        FormCusVIP.Show()
    End Sub
    Private Sub ButtonADD_Click(sender As Object, e As EventArgs) Handles ButtonADD.Click
        If VIP_puntoserver_online = True And Me.TextBoxVIP.TextLength > 0 Then


            Dim con2 As New SqlConnection
            con2.ConnectionString = ConnectionString_Punto
            If con2.ConnectionString <> ConPublic.ConnectionString Then
                MsgBox("需要同步远程主机信息.按确定开始同步")
                con2.Open()
                Dim comm2 As New SqlCommand
                comm2.Connection = con2
                comm2.CommandTimeout = 600000

                Try

                    comm2.Parameters.AddWithValue("@VIPID", Me.TextBoxVIP.Text)
                    comm2.CommandText = " select HomePage from  Customers    WHERE   (VIPID =  @VIPID)"
                    Dim aa As String = ""
                    Try
                        aa = comm2.ExecuteScalar
                        If aa.Length > 0 Then
                            Me.HomePageRichTextBox.Text = aa
                        End If
                    Catch ex As Exception When Not TypeOf ex Is SqlException

                    End Try
                    comm2.CommandText = " select ConsumerOnPurchase from  Customers    WHERE   (VIPID =  @VIPID)"
                    Dim b As String = ""
                    Try
                        b = CDbl(comm2.ExecuteScalar)
                        If b.Length > 0 Then
                            Me.TextBoxADD.Text = b
                        End If
                    Catch ex As Exception When Not TypeOf ex Is SqlException

                    End Try
                Catch ex As Exception
                    con2.Close()
                    MsgBox(ex.Message)
                    Exit Sub
                End Try

                con2.Close()


            End If


        End If

        Dim xx As String = "请输入充值金额"
        Dim xTitle As String = "充值"
        If My.Settings.Language = "es-ES" Then
            xx = "Introduzca la cantidad de recarga"
            xTitle = "recarga"
        End If
        Dim cje As Double = 0
        Try
            If Me.TextBoxADD.Text.Length > 0 Then
                cje = Convert.ToDouble(Me.TextBoxADD.Text)
            End If

        Catch ex As Exception

        End Try

        Try
            Dim cev As Decimal = Convert.ToDecimal(InputBox(xx, xTitle, "0"))
            cje += cev
            Dim oldHome As String = Me.HomePageRichTextBox.Text
            Try

                If Me.HomePageRichTextBox.Text.Length = 0 Then
                    Me.HomePageRichTextBox.Text = Now.ToString.PadRight(21, " ") & " 初始充值:" & cev & " " & My.Settings.Sys_Default_Currency2 & String.Format("{0}", PCNameAndUid()) & vbNewLine &
                     "-------------------------------------------------------------"
                Else
                    Me.HomePageRichTextBox.Text &= vbNewLine & Now.ToString.PadRight(21, " ") & " 充值:" & cev & " " & My.Settings.Sys_Default_Currency2 & String.Format("{0}", PCNameAndUid()) & vbNewLine &
                        "".PadRight(21, " ") & " 预付费总额为:" & cje & " " & My.Settings.Sys_Default_Currency2 & vbNewLine &
                     "-------------------------------------------------------------"
                End If
                Try
                    If VIP_puntoserver_online = True And Me.TextBoxVIP.TextLength > 0 Then
                        Dim insT2 As IFreeSql = fsql_Punto()
                        Try
                            insT2.Update(Of Customers).Set(Function(x) x.ConsumerOnPurchase + cev).Set(Function(x) x.LastPurchaseDate = Now).Set(Function(x) x.HomePage = Me.HomePageRichTextBox.Text).Where(Function(a) a.VIPID = Me.TextBoxVIP.Text AndAlso a.VIPID.Length > 0).ExecuteAffrows()
                            insT2.Insert(Of OrdersRemoteVIP).AppendData(New OrdersRemoteVIP() With {.CustomerID = VIPID, .EmployeeID = 当前用户.Username, .OrderDate = Now, .RequiredDate = Now, .ShipAddress = Environment.MachineName, .Remark = "存入" & FormatNumber_SaleDiamelBits(cev) & "到客户预付款." & "  操作员 " & 当前用户.UidPublic, .Subtotal = cev}).ExecuteAffrows()
                        Catch ex As Exception
                            Throw
                        End Try
                    End If
                Catch ex As Exception
                    VIP_puntoserver_online = False
                    Me.HomePageRichTextBox.Text = oldHome
                    cje -= cev
                    MsgBox(ex.Message)
                End Try
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try

        Me.TextBoxADD.Text = cje.ToString
    End Sub
    Private Sub ButtonADDAdress_Click(sender As Object, e As EventArgs) Handles ButtonADDAdress.Click

        FormCustomers_Adress.cid = Me.CustomerIDLabel1.Text
        FormCustomers_Adress.Show()
    End Sub
    Private Sub Label5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim xc As New CustomerDetailsHomePageDialog
        xc.Text &= " " & Me.CompanyNameTextBox.Text
        xc.HomePageRichTextBox.Text = Me.HomePageRichTextBox.Text
        xc.Show()

    End Sub

    Private Sub TextBoxVIP_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxVIP.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.CompanyNameTextBox.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            Me.CompanyNameTextBox.Focus()
        End If
    End Sub

    Private Sub TextBoxVIP_LostFocus(sender As Object, e As EventArgs) Handles TextBoxVIP.LostFocus
        If Me.TextBoxVIP.TextLength > 0 Then
            Dim xt2 As String = Button3.Text
            Button3.ForeColor = Color.Red
            Button3.Text = "稍等..."
            Dim x1 As String = SQL_quiry1(" select [VIPID] from  Customers    WHERE   CustomerID =  " & CustomerIDLabel1.Text & " and DATALENGTH([VIPID])>0", True, False)
            If VIP_puntoserver_online Then

                Try
                    Dim xx As String = ""
                    Try
                        xx = SQL_quiry(ConnectionString_Punto, " select [CompanyName] from  Customers    WHERE   (VIPID =  '" & Me.TextBoxVIP.Text.Replace("'", "''") & "')", True)
                        If xx.Length > 0 And xx <> Me.CompanyNameTextBox.Text Then
                            MsgBox("远程主机已存在此VIP卡号。  客户名 : " & vbNewLine & xx)
                            Me.TextBoxVIP.SelectAll()
                            Me.TextBoxVIP.Text = x1
                            Me.TextBoxVIP.Focus()
                            Button3.ForeColor = Color.Black
                            Button3.Text = xt2
                            Exit Sub
                        End If
                    Catch ex As Exception

                    End Try
                Catch ex As Exception

                End Try
            End If

            Try
                Dim xx As String = SQL_quiry1(" select [CompanyName] from  Customers    WHERE   VIPID =  '" & Me.TextBoxVIP.Text.Replace("'", "''") & "' and DATALENGTH([VIPID])>0", True, False)
                If xx.Length > 0 And xx <> Me.CompanyNameTextBox.Text Then
                    MsgBox("已存在此VIP卡号。 客户名 : " & vbNewLine & xx)
                    Me.TextBoxVIP.SelectAll()
                    Me.TextBoxVIP.Text = x1
                    Me.TextBoxVIP.Focus()
                    Button3.ForeColor = Color.Black
                    Button3.Text = xt2
                    Exit Sub
                End If

            Catch ex As Exception

            End Try
            Button3.ForeColor = Color.Black
            Button3.Text = xt2
        End If
    End Sub

    Private Sub TextBoxVIP_MouseClick(sender As Object, e As MouseEventArgs) Handles TextBoxVIP.MouseClick
        If Not Me.TextBoxVIP.Enabled Then
            MsgBox("需要编辑单据权限或者查看内部报表权限才能操作。")
        End If
    End Sub

    Private Sub TextBoxVIP_TextChanged(sender As Object, e As EventArgs) Handles TextBoxVIP.TextChanged
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            FormCusLog.Cname = Me.CompanyNameTextBox.Text
            FormCusLog.cid = Me.CustomerIDLabel1.Text
            FormCusLog.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        '获取积分
        Try


            If My.Settings.PuntoEnCode Then
                MsgBox("积分:" & Me.RemarkTextBox.Text.Replace("A", "1").Replace("B", "2").Replace("C", "3").Replace("D", "4").Replace("E", "5").Replace("F", "6").Replace("G", "7").Replace("H", "8").Replace("I", "9").Replace("J", "0"))
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBoxEMP_MouseClick(sender As Object, e As MouseEventArgs) Handles TextBoxEMP.MouseClick
        Dim rs As DialogResult = DialogSelEmp.ShowDialog
        If rs = DialogResult.OK Then
            Try
                Me.TextBoxEMP.Text = DialogSelEmp.ConfigDataGridView.Rows(DialogSelEmp.ConfigDataGridView.CurrentCell.RowIndex).Cells("EmployeeID").Value.ToString
            Catch ex As Exception
                MsgBox("Error  " & ex.Message)
            End Try

        End If
        DialogSelEmp.Dispose()
    End Sub

    Private Sub ButtonFjson_Click(sender As Object, e As EventArgs) Handles ButtonFjson.Click
        CustomersBindingNavigatorSaveItem.PerformClick()
        Dim xx As New FormCusJson
        xx.Edit_CustomerID = CustomerIDLabel1.Text
        If xx.ShowDialog = DialogResult.Yes Then
            Me.objOne = _state.fsql.Select(Of Customers).Where(Function(a) a.CustomerID = Convert.ToInt32(xx.Edit_CustomerID)).ToOne
        End If
        xx.Dispose()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        '获取折扣组
        If TabControl1.SelectedIndex = 1 Then
            Dim sx As String = SQL_quiry1("SELECT  dbo.fn_parsejson(Customers.fjson, N'DG')   FROM  [Customers] where [CustomerID]=" & CustomerIDLabel1.Text, True, False)
            If DORVOLIO.Tools.IsNumeric(sx, False) Then
                If CInt(sx) > 0 Then
                    LabelDG.Text = "折扣组 ： " & sx
                    LabelDG.Visible = True
                End If
            End If
        End If

    End Sub

    Private Sub LabelDG_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LabelDG.LinkClicked
        CustomersBindingNavigatorSaveItem.PerformClick()
        Dim xx As New FormCusJson
        xx.Edit_CustomerID = CustomerIDLabel1.Text
        If xx.ShowDialog = DialogResult.Yes Then
            Me.objOne = _state.fsql.Select(Of Customers).Where(Function(a) a.CustomerID = Convert.ToInt32(xx.Edit_CustomerID)).ToOne
        End If
        xx.Dispose()
    End Sub
End Class
End Namespace
