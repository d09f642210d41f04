' Shows a low-cash-limit alert in a grid and flashes the window's taskbar button to draw
' attention. Call init with the data after creating the form; Load then rescales the panel
' controls for high DPI.
Imports DORVOLIO

Namespace tienda_Sql
Public Class FormCashtorAlert
    Sub init(ByVal 货币下限警告 As Object)
        DataGridView1.DataSource = 货币下限警告
        ' The formatted grid is assigned back to DataGridView1, so the control that the helper
        ' returns is the one shown, with full-row selection.
        DataGridView1 = MethodTransGridViewTitle(DataGridView1, Nothing, Nothing, Nothing, Nothing, 2, DataGridViewColumnSortMode.Automatic, Nothing, Nothing, "", DataGridViewAutoSizeColumnsMode.None, Nothing, 1.0, Nothing, Nothing, 0, False, Nothing, DataGridViewSelectionMode.FullRowSelect, True, False)

        '任务栏点击标签闪烁 fix 会导致 alt+tab 内容一样 无法区分窗体
        Dim res = DORVOLIO.win.Util.BlinkWindow.FlashWindowEx(Me.Handle, DORVOLIO.win.Util.BlinkWindow.flashType.FLASHW_TRAY Or DORVOLIO.win.Util.BlinkWindow.flashType.FLASHW_TIMERNOFG)
        ' On False, flash again with FLASHW_TIMERNOFG, which stops flashing when the window
        ' reaches the foreground.
        If res = False Then
            DORVOLIO.win.Util.BlinkWindow.FlashWindowEx(Me.Handle, DORVOLIO.win.Util.BlinkWindow.flashType.FLASHW_TRAY Or DORVOLIO.win.Util.BlinkWindow.flashType.FLASHW_TIMERNOFG)
        End If
    End Sub

    Private Sub FormCashtorAlert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs on Load, so it applies to the controls after init has already bound and formatted
        ' the grid.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

End Class
End Namespace
