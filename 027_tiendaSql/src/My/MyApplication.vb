Imports System.Threading
Imports System.IO
Imports Microsoft.Extensions.DependencyInjection
' The program's classes and modules (the root namespace is empty; App alone names the namespace App of the C# library).
Imports tienda_Sql
Imports DORVOLIO.ClassTools


Namespace My
Partial Friend Class MyApplication

    Private Delegate Sub SafeApplicationThreadException(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)

    Private Sub ShowDebugOutput(ByVal ex As System.Exception)
        ' The Finally is empty, so a failure while writing, mailing or sending still propagates to
        ' the caller.
        Try
            ' A file last written on day 5 of month 3 gives "Build 5/3/" then the year, with no
            ' zero padding.
            Dim compiletime As String = "Build " & My.Computer.FileSystem.GetFileInfo(AppPath & "\" & AppName).LastWriteTime.Day & "/" & My.Computer.FileSystem.GetFileInfo(AppPath & "\" & AppName).LastWriteTime.Month & "/" & My.Computer.FileSystem.GetFileInfo(AppPath & "\" & AppName).LastWriteTime.Year

            Dim errorlog As String = "Product Name：" & My.Application.Info.ProductName & vbCrLf
            errorlog &= compiletime & vbCrLf
            errorlog &= "Product Version：" & My.Application.Info.Version.ToString & vbCrLf
            errorlog &= "OS Name：" & My.Computer.Info.OSFullName & vbCrLf
            errorlog &= "OS Version：" & My.Computer.Info.OSVersion & vbCrLf
            errorlog &= TraceMessage(ex.ToString)
            If Not System.IO.Directory.Exists("bug") Then
                System.IO.Directory.CreateDirectory("bug")
            End If
            ' The relative "bug" folder resolves against the current working directory.
            System.IO.File.WriteAllText(String.Format("bug\bug-{0:yyyy-MM-dd-HHmmss}.txt", System.DateTime.Now), errorlog)

            Dim subject = "BUG / " & compiletime & "/ " & My.Settings.CompanyName & " / " & GetHWFingerPrinter()
            SentMail(subject, compiletime & vbCrLf & errorlog, "bugreports@mail.example")
            tienda_Sql.App.发送消息(compiletime & vbCrLf & errorlog)
        Finally
        End Try
    End Sub

    Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
        ' 设置系统全局异常处理函数
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf AppDomain_UnhandledException
        ' Windows keeps only the ThreadException handler added last; Mono calls each one added, so the framework's own
        ' (added with the UnhandledException handler, which ends the program) goes first: a screen's error is reported and the program goes on.
        RemoveHandler System.Windows.Forms.Application.ThreadException, CType([Delegate].CreateDelegate(GetType(ThreadExceptionEventHandler), Me, "WhenThreadFails", False, False), ThreadExceptionEventHandler)
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf app_ThreadException
        ' The program's folder (backups, photos, reports are kept under it).
        ModuleMain.AppPath = My.Application.Info.DirectoryPath
        ' The service container and connections, before the main form (FormSQLSelect) is made.
        tienda_Sql.App.Main()
    End Sub

    Private Sub app_ThreadException(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        ' If this runs off the main form's thread, it re-enters itself there through Invoke, which
        ' waits, so the report is always built on that thread.
        If MainForm.InvokeRequired Then
            MainForm.Invoke(New SafeApplicationThreadException(AddressOf app_ThreadException), sender, e)
        Else
            ShowDebugOutput(e.Exception)
        End If

    End Sub

    Private Sub AppDomain_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        ShowDebugOutput(e.ExceptionObject)
    End Sub

    Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
        ShowDebugOutput(e.Exception)
        Dim Log As DORVOLIO.Services.POSLogService = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.POSLogService)()
        ' This runs after the report, so if ShowDebugOutput throws, no log entry is written.
        Log.sale(0, String.Format("{0}[系统错误] :", PCNameAndUid()) & e.Exception.Message, 9999D)
    End Sub

    Private Sub MyApplication_Shutdown(sender As Object, e As EventArgs) Handles Me.Shutdown
        ' The Redis client retries a server it cannot reach on a thread of its own, not a background one:
        ' the process would stay on after its last window closed.
        Try
            RedisHelper.Instance.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MyApplication_NetworkAvailabilityChanged(sender As Object, e As Devices.NetworkAvailableEventArgs) Handles Me.NetworkAvailabilityChanged
        Try
            ' Testing the backing field avoids the default-instance property, which would create
            ' the main menu form just to update its icon.
            If My.Forms.m_FormMainMenu IsNot Nothing Then
                If e.IsNetworkAvailable Then
                    FormMainMenu.ToolStripStatusLabel_Network.Image = My.Resources.NetOk
                    FormMainMenu.ToolStripStatusLabel_VIPserverStatus.PerformClick()
                Else
                    FormMainMenu.ToolStripStatusLabel_Network.Image = My.Resources.NetNoOk
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

End Namespace
