Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Builds the connection string of another shop's (or the upper level's) SQL Server from its
''' server, database, user and password (FormU8main, FormPurchaseDirect); 测试 tries it, OK hands
''' it back in constr.
''' </summary>
Public Class FormRemoteConStrAgente
    Inherits System.Windows.Forms.Form

    Public constr As String = ""
    Friend WithEvents TextBoxServer As New TextBox With {.Width = 200, .Text = "127.0.0.1"}
    Friend WithEvents TextBoxDB As New TextBox With {.Width = 200, .Text = "jalvitia"}
    Friend WithEvents TextBoxUser As New TextBox With {.Width = 200, .Text = "sa"}
    Friend WithEvents TextBoxPW As New TextBox With {.Width = 200, .UseSystemPasswordChar = True}
    Friend WithEvents ButtonTest As New Button With {.Text = "测试", .AutoSize = True}
    Friend WithEvents LabelMsg As New Label With {.AutoSize = True}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "远程数据库连接"
        ClientSize = New Size(340, 200)
        StartPosition = FormStartPosition.CenterParent
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        For Each r In {("Server", TextBoxServer), ("Database", TextBoxDB), ("User", TextBoxUser), ("Password", TextBoxPW)}
            t.Controls.Add(New Label With {.Text = r.Item1, .AutoSize = True}) : t.Controls.Add(r.Item2)
        Next
        t.Controls.Add(ButtonTest) : t.Controls.Add(LabelMsg)
        t.Controls.Add(OK_Button)
        Controls.Add(t)
        AcceptButton = OK_Button
    End Sub

    Private Function 连接字符串() As String
        Return New SqlConnectionStringBuilder With {.DataSource = TextBoxServer.Text, .InitialCatalog = TextBoxDB.Text, .UserID = TextBoxUser.Text, .Password = TextBoxPW.Text, .ConnectTimeout = 5}.ConnectionString
    End Function

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        Try
            Using con As New SqlConnection(连接字符串())
                con.Open()
            End Using
            LabelMsg.Text = "OK"
        Catch ex As Exception
            LabelMsg.Text = ex.Message
        End Try
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        constr = 连接字符串()
    End Sub
End Class
End Namespace
