Namespace tienda_Sql
Public Class FormCustomerPayHis

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub FormCustomerPayHis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
    ''' <summary>
    ''' Load fills no rows, so callers must call this; each call replaces earlier rows.
    ''' </summary>
    Friend Sub customerpay(cid As Integer)

        CustomerPayTableAdapter.FillBy1CustomerID(JalvitiaDataSet.CustomerPay, cid)

    End Sub
End Class
End Namespace
