Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Locks the program (registered in App): a window over everything that closes only when a user
''' of Config gives his password.
''' </summary>
Public Class FormLoginLock
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxUser As New TextBox With {.Width = 180}
    Friend WithEvents TextBoxPW As New TextBox With {.Width = 180, .UseSystemPasswordChar = True}
    Friend WithEvents LabelMsg As New Label With {.AutoSize = True, .ForeColor = Color.Red}
    Friend WithEvents OK_Button As New Button With {.Text = "解锁"}
    Private 已解锁 As Boolean = False

    Public Sub New()
        Text = "系统已锁定"
        FormBorderStyle = FormBorderStyle.FixedDialog
        ControlBox = False
        TopMost = True
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(320, 130)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        t.Controls.Add(New Label With {.Text = "用户", .AutoSize = True}) : t.Controls.Add(TextBoxUser)
        t.Controls.Add(New Label With {.Text = "密码", .AutoSize = True}) : t.Controls.Add(TextBoxPW)
        t.Controls.Add(LabelMsg) : t.Controls.Add(OK_Button)
        Controls.Add(t)
        AcceptButton = OK_Button
    End Sub

    ''' <summary>True when the user exists in Config and the password is his.</summary>
    Friend Shared Function 密码正确(user As String, password As String) As Boolean
        Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString),
              cmd As New SqlCommand("SELECT COUNT(*) FROM Config WHERE UserID = @user AND ISNULL(UserPW, '') = @pw", con)
            cmd.Parameters.AddWithValue("@user", user)
            cmd.Parameters.AddWithValue("@pw", password)
            con.Open()
            Return Convert.ToInt32(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            已解锁 = 密码正确(TextBoxUser.Text, TextBoxPW.Text)
        Catch ex As Exception
            LabelMsg.Text = ex.Message
            Return
        End Try
        If 已解锁 Then
            Close()
        Else
            LabelMsg.Text = "用户或密码不对"
            TextBoxPW.SelectAll()
        End If
    End Sub

    Private Sub FormLoginLock_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not 已解锁 AndAlso e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub
End Class
End Namespace
