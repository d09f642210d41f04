Namespace tienda_Sql
Public Class FormCustomerPayHis

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub FormCustomerPayHis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        CustomerPayTableAdapter.Fill(JalvitiaDataSet.CustomerPay)
    End Sub
    ''' <summary>
    ''' The payments of one customer only (Load lists them all); each call replaces earlier rows.
    ''' </summary>
    Friend Sub customerpay(cid As Integer)

        CustomerPayTableAdapter.FillBy1CustomerID(JalvitiaDataSet.CustomerPay, cid)

    End Sub
End Class
End Namespace
