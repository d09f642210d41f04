' Supplies the customer detail form's button, validation and binding handlers, all working on the
' customer named by CustomerIDLabel1 and the entity held in objOne. Database work goes through
' _state.fsql, or through SQL_quiry1 for a raw update. The birthday-gift handler saves the form
' first, then writes the database, then reloads objOne. Deletion checks linked documents, a
' setting and the default customer before it deletes anything. 新绑定 binds the secondary address
' fields to objOne.
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports FreeSql

Namespace tienda_Sql
Partial Public Class FormCustomerDetails20
    Inherits System.Windows.Forms.Form

    Private Sub ButtonUseBirthdayGift_Click(sender As Object, e As EventArgs) Handles ButtonUseBirthdayGift.Click
        ' Any pending edits are saved through the navigator's save button before the direct update
        ' runs.
        Me.CustomersBindingNavigatorSaveItem.PerformClick()
        ' The label is converted to an integer first, so non-numeric text throws before any SQL is
        ' built.
        SQL_quiry1("update Customers set UseBirthdayGift=GETDATE() where [CustomerID]=" + Convert.ToInt32(CustomerIDLabel1.Text).ToString(), True, False)
        ' objOne is reloaded so the in-memory entity carries the UseBirthdayGift value the
        ' database just set.
        Me.objOne = _state.fsql.Select(Of Customers)().Where(Function(a) a.CustomerID = Convert.ToInt32(CustomerIDLabel1.Text)).ToOne()
        MsgBox("ok")
    End Sub


    ''' <summary>
    ''' 当选择列表项的方法发生变化时 同时设置国际化代码
    ''' </summary>
    Private Sub ComboBoxRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
    ComboBoxRegion.SelectedIndexChanged
        Try
            ' This relies on both lists holding regions in the same order. An index the ISO list
            ' lacks throws, and the empty Catch swallows it.
            If ComboBoxRegionISO.Items IsNot Nothing Then ComboBoxRegionISO.SelectedIndex = ComboBoxRegion.SelectedIndex
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' One LostFocus handler serves four text boxes, with sender accessed late-bound. Empty text is
    ''' accepted, and invalid text sends focus back to that box.
    ''' </summary>
    Private Sub TextBoxEmail_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.LostFocus, TextBox5.LostFocus, TextBoxEmail.LostFocus, TextBox7.LostFocus
        If sender.text.length > 0 Then
            If ClassTools.IsEmail(sender.text) = False Then
                MsgBox("Email格式不合法!", , "系统提示")
                sender.focus()
            End If
        End If
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' 刷新 runs only when the localized dialog returns 确定, which discards unsaved edits.
        If MsgBoxDS("刷新会丢失本次更改,确认吗?", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "") = 对话框结果.确定 Then
            Me.刷新()
        End If
    End Sub


    Private Sub btnStar0_Click(sender As Object, e As EventArgs) Handles btnStar0.Click
        Dim k As String = ""
        ' This removes one star. For "★★★" (length 3) the loop runs 1 to 2, giving "★★". Empty or
        ' one-star text runs zero times and yields "".
        For index = 1 To TextBox8.Text.Length - 1
            k = k + "★"
        Next
        TextBox8.Text = k
    End Sub

    Private Sub btnStar1_Click(sender As Object, e As EventArgs) Handles btnStar1.Click
        Dim k As String = ""
        ' This adds one star. For "★★★" the loop runs 1 to 4, giving four stars. Empty text gives
        ' one star.
        For index = 1 To TextBox8.Text.Length + 1
            k = k + "★"
        Next
        TextBox8.Text = k
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) _
    Handles BindingNavigatorDeleteItem.Click
        Try
            Dim customerId As Integer = Convert.ToInt32(CustomerIDLabel1.Text)
            ' Deletion is blocked only when the customer has linked documents and the
            ' CustomerDisableDel setting is on. If either condition fails, deletion continues.
            If _reportService.客户关联单据(customerId) > 0 AndAlso _公共.appSetting.CustomerDisableDel Then
                If My.Settings.Language = "es-ES" Then
                    MsgBox("Los clientes tienen cuentas asociadas y no se pueden eliminar!", vbInformation)
                Else
                    MsgBox("客户有关联账目,不能删除!", vbInformation)
                End If
                Exit Sub
            End If
            ' Customer 1 is the default customer and can never be deleted here.
            If customerId <> "1" Then
                If My.Settings.Language = "es-ES" Then
                    If MsgBox("Seguro Eliminar que selecion?", vbYesNo, "Cliente") = vbNo Then Exit Sub
                Else
                    If MsgBox("确认删除?", vbYesNo) = vbNo Then Exit Sub
                End If
                ' The form closes only when exactly one row is removed. Zero rows leaves it open
                ' with no message.
                If _state.fsql.Delete(Of Customers)().Where(Function(t) t.CustomerID = customerId) _
                .ExecuteAffrows() = 1 Then
                    MsgBox("OK")
                    Me.Close()
                End If
            Else
                If My.Settings.Language = "es-ES" Then
                    MsgBox("El Cliente defecto no puede eliminar.")
                Else
                    MsgBox("默认客户不能删除。")
                End If
                Exit Sub
            End If
        Catch ex As Exception
            ' Failures show here, including a non-numeric ID label.
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub

    Public Sub 新绑定()
        Try

            绑定设置项String(Me.TextBoxUUID, "UUID", objOne, System.Windows.Forms.DataSourceUpdateMode.Never)

            绑定设置项String(Me.TextBoxCompanyNameII, "CompanyNameII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxPhoneII, "PhoneII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxAddressII, "AddressII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxCityII, "CityII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxRegionII, "RegionII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxPostalCodeII, "PostalCodeII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxTaxNumberII, "TaxNumberII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxAddressNumberII, "AddressNumberII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxAddressFloorRoomII, "AddressFloorRoomII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxCountryII, "CountryII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)

        Finally

        End Try
    End Sub

End Class
End Namespace
