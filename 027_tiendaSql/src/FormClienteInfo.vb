Namespace tienda_Sql
Public Class FormClienteInfo

    Private Sub FormClienteInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CustomerInfoID carries the customer number in; it must be read here, because the lines
        ' below overwrite it with the text block.
        Me.CustomersTableAdapter.FillByCustomerID(Me.JalvitiaDataSet.Customers, Convert.ToInt32(CustomerInfoID))

        CustomerInfoID = "公司名称:  " + TextBoxCompanyName.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + "联系人 :  " + TextBoxContactName.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + "税号 :  " + TextBoxCIF.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + "电话   :  " + TextBoxPhone.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + "地址   :  " + TextBoxAddress.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + "城市   :  " + TextBoxCity.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + "地区   :  " + TextBoxRegion.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + "邮编   :  " + TextBoxPostalCode.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + "VIPID  :  " + TextBoxVIP.Text + vbNewLine
        CustomerInfoID = CustomerInfoID + vbNewLine + "备注   : " + TextBoxRemark.Text

        ' Closing inside Load ends the form before it is shown; the caller reads the result from
        ' CustomerInfoID.
        Me.Close()
    End Sub
End Class
End Namespace
