Imports System.IO
Imports System.Reflection

''' <summary>
''' The database setup tool (025+026) against the SQL Server stand-in: the port label sets the port it configures
''' (its InputBox answered here), then 配置数据库 finds sa and the database on that port and, asked whether to stop
''' there (its box answered Yes), stops. The steps past it (registry, service, Integrated Security) are Windows'.
''' </summary>
Public Class SqlSetupTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(ByVal server As SqlServerStandIn)
        _server = server
    End Sub

    <Fact>
    Public Sub PortLabelSetsThePortAndConfigFindsTheDatabaseThere()
        Dim s = sqlsetup.My.MySettings.Default
        Dim before As String = s.port
        Dim logFile As String = Application.StartupPath & "/SqlServerConfig.log"
        Dim boxes As New List(Of String)
        ' Each modal box is answered from its own message loop: the InputBox with the port, the question with Yes.
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToArray()
                    Dim controls = box.Controls.Cast(Of Control).ToList()
                    For Each c As Control In controls.SelectMany(Function(x) x.Controls.Cast(Of Control)).ToArray() : controls.Add(c) : Next
                    For Each t As TextBox In controls.OfType(Of TextBox)() : t.Text = _server.Port.ToString() : Next
                    boxes.Add(box.Text)
                    controls.OfType(Of Button).First(Function(b) b.DialogResult = DialogResult.OK OrElse b.DialogResult = DialogResult.Yes OrElse
                                                         b.Text.Contains("OK") OrElse b.Text.Contains("Yes")).PerformClick()
                Next
            End Sub
        answer.Start()
        Try
            Using f As New sqlsetup.FormSqlServerConfig()
                Dim click As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                click.Invoke(f.Label1, {EventArgs.Empty})
                Assert.Equal(_server.Port.ToString(), s.port)

                click.Invoke(f.ButtonConfig, {EventArgs.Empty})
                Assert.Equal({"PORT", "sqlsetup"}, boxes.ToArray())
                Assert.Equal({"测试服务器成功", "测试连接成功"}, f.ListBoxLog.Items.Cast(Of String).ToArray())
                Assert.Contains("测试连接成功", File.ReadAllText(logFile))
            End Using
        Finally
            answer.Dispose()
            s.port = before
            s.Save()
            File.Delete(logFile)
        End Try
    End Sub
End Class
