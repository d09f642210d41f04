Namespace tienda_Sql
Partial Public Class FormMainMenu

    ''' <summary>身份管理: the users and their rights (FormUsers).</summary>
    Private Sub TSMenuItem_MM_Config_身份管理_Click(sender As Object, e As EventArgs) Handles TSMenuItem_MM_Config_身份管理.Click
        FormUsers.Show()
    End Sub

End Class
End Namespace
