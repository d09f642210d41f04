' A timer polls up to three order sources: an FTP setting and two directories. It skips any source
' whose import flag shows a run still in progress, then reports the count and the next check time.
' Other handlers run a minimized product sync and toggle the print-server display with its polling
' timer.
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.uc.nf

Namespace tienda_Sql
Partial Public Class FormMainMenu
    Inherits System.Windows.Forms.Form

    Public WithEvents TimerRepeatChkNewOrder As Timer

    Private Sub TimerRepeat_Tick(sender As Object, e As EventArgs)
        ' The timer stays off during the tick so a long import cannot overlap the next tick. It is
        ' turned back on only inside the If, so with no source configured it stays off.
        TimerRepeatChkNewOrder.Enabled = False
        ' Or, not OrElse, evaluates all three checks every tick.
        If My.Settings.DianHuoFTP.Length > 0 Or IO.Directory.Exists(My.Settings.FxDir) Or IO.Directory.Exists(My.Settings.BosonDir) Then
            全局调试.Log(If(getNewOrdersing, "定时器检测 导入网络订单运行中，跳过本次检测", "定时器检测 导入网络订单 "), "", 调试级别.DEBUG)
            lb初始化.Text = "检查网络订单......"
            If getNewOrdersing = False Then
                If My.Settings.DianHuoFTP.Length > 0 Then GetNewOrders()
            End If
            If getNewOrdersingFx = False Then
                If IO.Directory.Exists(My.Settings.FxDir) Then
                    My.Forms.FormFXmain.Show()
                    ' isSilent is set before GetNewOrdersFX runs.
                    My.Forms.FormFXmain.isSilent = True
                    My.Forms.FormFXmain.GetNewOrdersFX()
                End If
            End If
            If getNewOrdersingBoson = False Then
                If IO.Directory.Exists(My.Settings.BosonDir) Then
                    My.Forms.FormBosonMain.Show()
                    My.Forms.FormBosonMain.isSilent = True
                    My.Forms.FormBosonMain.getNewOrdersFX()
                End If
            End If
            ' Removing today's short date leaves only the time, e.g. "14:05:00". A next check past
            ' midnight keeps its date, because it no longer matches today.
            lb初始化.Text = $"新网络订单:{WangLuoDingDan} 下次检查新单:{Now.AddMilliseconds(TimerRepeatChkNewOrder.Interval).ToString.Replace(Now.Date.ToShortDateString, "")}"
            TimerRepeatChkNewOrder.Enabled = True
            ToolStripButtonSync.Visible = True
        End If
    End Sub

    Private Sub SYNCP()
        RepeatSync = "SYNC P..."
        ToolStripStatusSyncProducts.Text = RepeatSync
        My.Forms.FormOrderPIC2010_SyncMod2.Show()
        My.Forms.FormOrderPIC2010_SyncMod2.ShowInTaskbar = False
        My.Forms.FormOrderPIC2010_SyncMod2.WindowState = FormWindowState.Minimized
        My.Forms.FormOrderPIC2010_SyncMod2.sync()
        ' The label is set again after sync() returns, showing whatever RepeatSync holds by then.
        ToolStripStatusSyncProducts.Text = RepeatSync
    End Sub

    Private Sub 自动启动打印服务器ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' sender is Object, so Checked is resolved late-bound at run time.
        sender.Checked = Not sender.Checked
        My.Settings.AutoStartPrintServer = CBool(sender.Checked)
        My.Settings.Save()
    End Sub

    Private Sub 打印服务器ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If 打印服务器ToolStripMenuItem.Checked Then
            打印服务器ToolStripMenuItem.Checked = False
            Try
                ToolStrip服务状态.Text = "服务"
                IP地址ToolStripMenuItem.Visible = False
                TimerChkWebPrint.Enabled = False
                lbStatus.BackColor = lbStatus_BackColor

            Catch ex As Exception

            End Try

        Else
            Try
                ToolStrip服务状态.Text = $"{MyIP}:1688"
                IP地址ToolStripMenuItem.Text = ToolStrip服务状态.Text
                IP地址ToolStripMenuItem.Visible = True
                日志1ToolStripMenuItem.Visible = True
                日志2ToolStripMenuItem.Visible = True

                TimerChkWebPrint.Enabled = True
                ' Saves the current color so stopping the server can restore it.
                lbStatus_BackColor = lbStatus.BackColor
            Catch ex As Exception

            End Try
            打印服务器ToolStripMenuItem.Checked = True
        End If

    End Sub

End Class
End Namespace
