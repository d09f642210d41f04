Imports tienda_Sql

''' <summary>The program as its user starts it on a test database: logged in as admin through FormLogin.</summary>
Public Module ProgramLogin
    ''' <summary>
    ''' Points the program's settings at the database cs, starts the program (App.Main) once, logs in as admin
    ''' through FormLogin and hands the main menu to 做; then closes the menu and gives the settings back.
    ''' </summary>
    Public Sub 在主菜单(cs As String, 做 As Action(Of FormMainMenu))
        DORVOLIO.vb.MsSQL.ConnectionString = cs
        Dim s = Global.My.MySettings.Default
        Dim before = {s.ConnectionString, s.SQLDB_name}
        Dim beforeShow = s.ShowSqlSelect
        Try
            s.ConnectionString = cs
            s.ShowSqlSelect = False
            If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
            Call New FormSQLSelect().Show()
            Dim login = Global.My.MyProject.Forms.FormLogin
            login.ComboBoxUser.Text = "admin"
            login.TextBoxPW.Text = ""
            login.ButtonOK.PerformClick()
            做(Global.My.MyProject.Forms.FormMainMenu)
            Global.My.MyProject.Forms.FormMainMenu.Close()
        Finally
            s.ConnectionString = before(0)
            s.SQLDB_name = before(1)
            s.ShowSqlSelect = beforeShow
            s.Save()
        End Try
    End Sub
End Module
