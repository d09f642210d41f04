Namespace tienda_Sql
''' <summary>
''' Looks up products and their stock in another shop's database (FormRemoteSentDiaoBo): by code,
''' barcode or name; 连接 sets which database (remoteConnectionString at first).
''' </summary>
Public Class FormRemoteStock
    Inherits FormQueryGrid

    Friend WithEvents TextBoxFind As New TextBox With {.Width = 200}
    Friend WithEvents ButtonFind As New Button With {.Text = "查询", .AutoSize = True}
    Friend WithEvents ButtonCon As New Button With {.Text = "连接", .AutoSize = True}

    Public Sub New()
        Text = "远程库存"
        连接 = My.Settings.remoteConnectionString
        工具栏.Controls.AddRange({TextBoxFind, ButtonFind, ButtonCon})
        AcceptButton = ButtonFind
    End Sub

    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        查询("SELECT TOP 500 ProductID, UserCode, BarCode, ProductName, UnitPrice, UnitsInStock FROM Products WHERE UserCode LIKE @f OR BarCode LIKE @f OR ProductName LIKE @f ORDER BY UserCode",
            "@f", "%" & TextBoxFind.Text & "%")
    End Sub

    Private Sub ButtonCon_Click(sender As Object, e As EventArgs) Handles ButtonCon.Click
        Using f As New FormRemoteConStrAgente
            If f.ShowDialog(Me) = DialogResult.OK Then 连接 = f.constr
        End Using
    End Sub
End Class
End Namespace
