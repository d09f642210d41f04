' Lets the user choose one of five remote SQL Server addresses with radio buttons, test a
' connection to it and save it. Both buttons send the chosen box's text and DDNS checkbox to sql:
' Test passes save False, Save passes True. sql splits the text, builds a connection string, opens
' it or falls back to the server's sqlexpress instance, and only on success enables Save and, when
' saving, stores the settings. After a successful save the login form is shown and this form
' closes.
Imports System.Data.SqlClient
Imports System.IO
Namespace tienda_Sql
Public Class FormSQL_Muit

    Private Sub FormSQL_Muit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Settings are saved on every close, including after ButtonSave_Click has already saved
        ' them.
        My.Settings.Save()
    End Sub

    Private Sub FormSQL_Muit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mt As Boolean = My.Settings.MultiUser
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        ' Test only reports in TextBoxMsg and enables Save; if no radio button is checked nothing
        ' happens.
        If RadioButton1.Checked Then
            sql(CheckBoxSQLDDNS1.Checked, TextBoxRemoteCon1.Text, False)
        ElseIf RadioButton2.Checked Then
            sql(CheckBoxSQLDDNS2.Checked, TextBoxRemoteCon2.Text, False)
        ElseIf RadioButton3.Checked Then
            sql(CheckBoxSQLDDNS3.Checked, TextBoxRemoteCon3.Text, False)
        ElseIf RadioButton4.Checked Then
            sql(CheckBoxSQLDDNS4.Checked, TextBoxRemoteCon4.Text, False)
        ElseIf RadioButton5.Checked Then
            sql(CheckBoxSQLDDNS5.Checked, TextBoxRemoteCon5.Text, False)
        End If
    End Sub
    Private Function sql(ByVal DDNS As Boolean, ByVal ip As String, ByVal save As Boolean) As Boolean
        Dim cnn As New SqlConnection

        ' The port is 1433 unless the RemotePort setting is positive, and a third comma field in
        ' the text overrides both.
        Dim Pot As String = "1433"
        If My.Settings.RemotePort > 0 Then Pot = My.Settings.RemotePort
        Dim banse As String = ""
        If ip.IndexOf(",") > 0 Then
            banse = ip.Substring(ip.IndexOf(",") + 1, ip.Length - ip.IndexOf(",") - 1)
            If banse.IndexOf(",") > 0 Then
                Pot = banse.Substring(banse.IndexOf(",") + 1, banse.Length - banse.IndexOf(",") - 1)
                banse = banse.Substring(0, banse.IndexOf(","))
            End If
            ip = ip.Substring(0, ip.IndexOf(","))
        End If
        ' Built as the program's other connection strings are (server[\sqlexpress],port, the sa
        ' password of the settings; a DDNS name is looked up first).
        Dim 连接 = Exp_sql_ConnectionString(DDNS, ip, banse, Val(Pot), True)
        ' "ERROR": no address in the box (or a DDNS name that does not resolve), nothing to connect to.
        If 连接 = "ERROR" Then
            TextBoxMsg.Text = Now & " " & ip & "　连接错误"
            Return False
        End If
        Try
            cnn.ConnectionString = 连接
            cnn.Open()
            TextBoxMsg.Text = Now & " " & ip & "　成功连接"
        Catch ex As Exception
            TextBoxMsg.Text = Now & ex.Message & " 使用备用连接"

            ' The fallback keeps every other part of the first string but sets DataSource to
            ' exactly ip\sqlexpress, so no port carries over.
            cnn.ConnectionString = New SqlConnectionStringBuilder(cnn.ConnectionString) With {.DataSource = ip & "\sqlexpress"}.ConnectionString
            Try
                cnn.Open()
                TextBoxMsg.Text = Now & " " & ip & "　成功连接"
            Catch ex2 As Exception
                TextBoxMsg.Text = Now & ex.Message
                Return False
            End Try
        End Try
        ' Either connection opened: it can be applied, and is kept when saving.
        ButtonSave.Enabled = True
        If save Then
            ' The stored string is whichever one actually opened, the fallback included.
            My.Settings.ConnectionString = cnn.ConnectionString
            My.Settings.SqlServer_Tpye = 0
            My.Settings.Net_Remote_Connecting1 = ip
            My.Settings.SQLDDNS = True
            My.Settings.Save()
        End If
        Return True
    End Function

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim saved As Boolean
        ' With no radio button checked, saved stays False and the form stays open.
        If RadioButton1.Checked Then
            saved = sql(CheckBoxSQLDDNS1.Checked, TextBoxRemoteCon1.Text, True)
        ElseIf RadioButton2.Checked Then
            saved = sql(CheckBoxSQLDDNS2.Checked, TextBoxRemoteCon2.Text, True)
        ElseIf RadioButton3.Checked Then
            saved = sql(CheckBoxSQLDDNS3.Checked, TextBoxRemoteCon3.Text, True)
        ElseIf RadioButton4.Checked Then
            saved = sql(CheckBoxSQLDDNS4.Checked, TextBoxRemoteCon4.Text, True)
        ElseIf RadioButton5.Checked Then
            saved = sql(CheckBoxSQLDDNS5.Checked, TextBoxRemoteCon5.Text, True)
        End If
        ' Nothing saved (no connection opened): the form stays open, the reason in its box.
        If Not saved Then Return
        Try
            ' Any exception from hiding the main menu is swallowed, so the login form still
            ' appears.
            FormMainMenu.Hide()
        Catch ex As Exception

        End Try
        FormLogin.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormRemoteUpdate.Show()
    End Sub
End Class
End Namespace
