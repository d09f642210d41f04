' Closing warns that some settings apply only after the order screen is reopened.
Namespace tienda_Sql
Public Class FormOrderPIC_Config

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        MsgBox("部分设置要重新打开下单界面才能生效", MsgBoxStyle.Information, "设置")
        Me.Close()
    End Sub
End Class
End Namespace
