Namespace tienda_Sql
Public Class FormClienteInfo

    Private Sub FormClienteInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' As on Windows, a NULL number (默认折扣) leaves its box empty and NULL: Mono's binding could not parse the empty text
        ' back, and so refused the form's close.
        EnableFormatting(Me)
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
    End Sub

    ''' <summary>
    ''' The caller reads the result from CustomerInfoID; the form closes once shown (Mono's Show, after a Load that closed
    ''' the minimized form, asked it for its window again: ObjectDisposedException to the caller).
    ''' </summary>
    Private Sub FormClienteInfo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Close()
    End Sub
End Class
End Namespace
