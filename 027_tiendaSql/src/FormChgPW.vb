Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Changes a user's password (FormOrders' CHGPW button, registered in App): the user, his
''' present password and the new one twice; Config's UserPW changes only when the present one
''' is right.
''' </summary>
Public Class FormChgPW
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxUser As New TextBox With {.Width = 180}
    Friend WithEvents TextBoxOld As New TextBox With {.Width = 180, .UseSystemPasswordChar = True}
    Friend WithEvents TextBoxNew As New TextBox With {.Width = 180, .UseSystemPasswordChar = True}
    Friend WithEvents TextBoxNew2 As New TextBox With {.Width = 180, .UseSystemPasswordChar = True}
    Friend WithEvents LabelMsg As New Label With {.AutoSize = True, .ForeColor = Color.Red}
    Friend WithEvents OK_Button As New Button With {.Text = "OK"}
    Friend WithEvents Cancel_Button As New Button With {.Text = "取消", .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "修改密码"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(320, 190)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        For Each r In {("用户", TextBoxUser), ("原密码", TextBoxOld), ("新密码", TextBoxNew), ("确认新密码", TextBoxNew2)}
            t.Controls.Add(New Label With {.Text = r.Item1, .AutoSize = True, .Anchor = AnchorStyles.Left})
            t.Controls.Add(r.Item2)
        Next
        t.Controls.Add(LabelMsg) : t.SetColumnSpan(LabelMsg, 2)
        t.Controls.Add(OK_Button) : t.Controls.Add(Cancel_Button)
        Controls.Add(t)
        AcceptButton = OK_Button
        CancelButton = Cancel_Button
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If TextBoxNew.Text <> TextBoxNew2.Text Then
            LabelMsg.Text = "两次输入的新密码不同"
            Return
        End If
        Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString),
              cmd As New SqlCommand("UPDATE Config SET UserPW = @new WHERE UserID = @user AND ISNULL(UserPW, '') = @old", con)
            cmd.Parameters.AddWithValue("@new", TextBoxNew.Text)
            cmd.Parameters.AddWithValue("@user", TextBoxUser.Text)
            cmd.Parameters.AddWithValue("@old", TextBoxOld.Text)
            con.Open()
            If cmd.ExecuteNonQuery() = 0 Then
                LabelMsg.Text = "用户或原密码不对"
                Return
            End If
        End Using
        DialogResult = DialogResult.OK
    End Sub
End Class
End Namespace
