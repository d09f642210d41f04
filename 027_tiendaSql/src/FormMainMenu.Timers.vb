' Runs the form's periodic jobs as background loops rather than Windows Forms timers. Each method
' starts a Task.Run loop that awaits Task.Delay with the token of its own CancellationTokenSource
' field, then does its work. Work that touches controls goes through Invoke so that it runs on the
' UI thread. Several loops share cts公用定时器, so cancelling that one source stops the label hiding,
' the refresh, the debug output and the sale-log loop together.
Option Explicit On
Option Infer Off

Imports System.Xml.XPath
Imports Microsoft.VisualBasic.FileIO


Namespace tienda_Sql
Partial Public Class FormMainMenu

    Private Sub ToolStripStatusLabel_UpdateInfo_MouseLeave(sender As Object, e As EventArgs)
        ' Hides RichTextBox1 five seconds later on a pool thread, but only if cts公用定时器 has not
        ' been cancelled by then.
        Task.Run(Async Sub()
                     Await Task.Delay(TimeSpan.FromSeconds(5), cts公用定时器?.Token)
                     If cts公用定时器?.IsCancellationRequested = False Then Invoke(Sub() RichTextBox1.Visible = False)
                 End Sub)
    End Sub

    Sub Timer_Load_消息弹窗_num定时器()
        Task.Run(Async Sub()
                     Do
                         ' My.Settings.SyncProducts is read again on each pass and taken as
                         ' minutes, so a changed setting applies from the next wait.
                         Await Task.Delay(TimeSpan.FromMinutes(Convert.ToDouble(My.Settings.SyncProducts)), cts自动更新商品v2?.Token)
                         If cts自动更新商品v2?.IsCancellationRequested = False Then Invoke(Sub() 自动更新商品v2())

                     Loop While cts自动更新商品v2?.IsCancellationRequested = False
                 End Sub)
    End Sub


    Sub Timer_font_size_Load() '自动更新字体 定时器()
        Task.Run(Async Sub()
                     Do
                         Await Task.Delay(TimeSpan.FromMinutes(20), ctsFontSizeGo?.Token)
                         ' initTimerFontSizeGo is called directly, without Invoke, so it runs on a
                         ' pool thread.
                         If ctsFontSizeGo?.IsCancellationRequested = False Then initTimerFontSizeGo()
                     Loop While ctsFontSizeGo?.IsCancellationRequested = False
                 End Sub)
    End Sub


    Sub Timer_公用定时器()
        Task.Run(Async Sub()
                     Do
                         Await Task.Delay(TimeSpan.FromSeconds(5), cts公用定时器?.Token)
                         If cts公用定时器?.IsCancellationRequested = False Then Invoke(Sub() 公用定时器刷新())
                     Loop While cts公用定时器?.IsCancellationRequested = False
                 End Sub)
    End Sub


    Sub Timer_DBG_info()
        Task.Run(Async Sub()
                     Do
                         Await Task.Delay(TimeSpan.FromSeconds(5), cts公用定时器?.Token)
                         ' Writes the connection pool statistics every five seconds and does not
                         ' check for cancellation before writing.
                         Console.WriteLine(Now.ToString & " " & _state.fsql.Ado.MasterPool.Statistics)
                     Loop While cts公用定时器?.IsCancellationRequested = False
                 End Sub)
    End Sub


    Sub Timer_漫画_电子书声音播报_num定时器()
        Task.Run(Async Sub()
                     Do
                         Await Task.Delay(TimeSpan.FromSeconds(10), cts公用定时器?.Token)
                         ' WriteSaleLog is called with Nothing every ten seconds and awaited
                         ' before the next wait starts.
                         Await _log.WriteSaleLog(Nothing)
                     Loop While Not cts公用定时器?.IsCancellationRequested
                 End Sub)
    End Sub


    Sub Timer_商品095自动价格更新()
        Task.Run(Async Sub()
                     Do
                         Await Task.Delay(TimeSpan.FromMinutes(20), cts商品095自动价格更新?.Token)
                         ' Example: a UnitPrice of 9.5 gives 9.5 / 0.95 = 10, which is stored as
                         ' 10.0. Products whose name starts with '$' are left unchanged.
                         If cts商品095自动价格更新?.IsCancellationRequested = False Then SQL_quiry1("UPDATE Products SET [UnitPrice2]=ROUND([UnitPrice]/0.95,1)   where ProductName not like '$%'", False, False)
                     Loop While cts商品095自动价格更新?.IsCancellationRequested = False
                 End Sub)
    End Sub


    Sub Timer_超时自动注销()
        Task.Run(Async Sub()
                     Do
                         Await Task.Delay(TimeSpan.FromSeconds(3), cts超时自动注销?.Token)
                         If cts超时自动注销?.IsCancellationRequested = False Then Invoke(Sub() 超时自动注销检查())
                     Loop While cts超时自动注销?.IsCancellationRequested = False
                 End Sub)
    End Sub


    Sub Timer_提醒中心()
        Task.Run(Async Sub()
                     Do
                         Await Task.Delay(TimeSpan.FromMinutes(20), cts提醒中心?.Token)
                         If cts提醒中心?.IsCancellationRequested = False Then Invoke(Sub() 提醒中心检查())
                     Loop While cts提醒中心?.IsCancellationRequested = False
                 End Sub)
    End Sub


    Sub Timer获取超市工具DDNS()
        Task.Run(Async Sub()
                     Do
                         Await Task.Delay(TimeSpan.FromMinutes(10), cts更新DDNS?.Token)
                         If cts更新DDNS?.IsCancellationRequested = False Then
                             ' The Async Sub returns to Invoke at its first Await. The label text
                             ' is set on the UI thread later, once Up_DDNS completes.
                             Invoke(Async Sub()
                                        ToolStripStatusLabel_DDNS_Refresh.Text = Await ClassDDNS.Up_DDNS(False)
                                    End Sub)
                         End If
                     Loop While cts更新DDNS?.IsCancellationRequested = False
                 End Sub)
    End Sub

End Class
End Namespace
