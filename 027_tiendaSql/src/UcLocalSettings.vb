' Builds the settings tabs at runtime: one tab page per settings group except the print group,
' then one bound input per setting that the app settings list for this platform. Each setting
' finds its tab by matching the tab text to its group name. Controls are laid out in columns of up
' to 20 rows, and text, password and number inputs get a label on the row above. Each input is
' bound through 绑定设置项 with OnPropertyChanged. Layout is suspended for the whole build.
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Public Class UcLocalSettings

    Friend Sub 绑定本地设置()

        Dim session = App.serviceProvider.GetRequiredService(Of SessionState)
        Dim logger = App.serviceProvider.GetRequiredService(Of ILogger(Of FormConfig))
        Dim g = App.serviceProvider.GetRequiredService(Of GlobalValue)

        Me.TabControl1.SuspendLayout()
        Dim setting = g.appSetting
        Dim Settings = setting.GetProperties(Enums.平台.tienda_Sql)
        Dim ms = 1
        Dim j = 0
        Dim tabp As TabPage = Nothing
        Dim c As Control = Nothing
        ' Column width and row height scale with dpirate; at 1.5 a column is 525 and a row 30
        ' pixels.
        Dim 宽 = Convert.ToInt32(350 * dpirate)
        Dim 高 = Convert.ToInt32(20 * dpirate)

        For Each i In [Enum].GetValues(GetType(Enums.设置分组))
            ' The print group gets no tab, so its settings stay on whichever tab page was chosen
            ' last.
            If i <> Enums.设置分组.单据打印 Then
                Dim f As New TabPage() With {.Text = i.ToString, .BackColor = Color.White, .AutoScroll = True, .Height = 1000 * dpirate}
                tabp = f
                Me.TabControl1.Controls.Add(tabp)
            End If
        Next

        For Each i As 设置类 In Settings
            For Each k In Me.TabControl1.Controls

                ' Row and column counters restart whenever the matched tab differs from the
                ' current one, so the positions assume each group's settings arrive together.
                If k.Text = i.设置分组.ToString AndAlso Not tabp.Equals(k) Then
                    tabp = k
                    ms = 1
                    j = 0
                End If
            Next
            If tabp IsNot Nothing Then
                '创建
                If i.控件 = Enums.控件.CheckBox Then
                    Dim o As New CheckBox
                    o.Name = i.Name
                    ' With ms=3, j=1 and dpirate 1, the control sits at top 60, left 370.
                    o.Top = 高 * ms
                    o.Left = 高 + (j * 宽)
                    o.Text = i.DisplayName
                    o.AutoSize = True
                    c = o
                    绑定设置项(c, i.Name, Enums.propertyName绑定.Checked, setting, DataSourceUpdateMode.OnPropertyChanged, False)

                ElseIf i.控件 = Enums.控件.PasswordBox Then
                    Dim lbl = New Label()
                    lbl.Name = "label_" & i.Name
                    lbl.Top = 高 * ms
                    lbl.Left = 高 + (j * 宽)
                    lbl.Text = i.DisplayName
                    lbl.AutoSize = True
                    tabp.Controls.Add(lbl)
                    ' The label takes one row and its input the next, so labelled inputs use two
                    ' rows.
                    ms += 1
                    Dim o As New TextBox
                    o.Name = i.Name
                    o.Top = 高 * ms
                    o.Left = 高 + (j * 宽)
                    o.Width = Convert.ToInt32(300 * dpirate)
                    o.PasswordChar = "*"c
                    ' UseSystemPasswordChar takes precedence over the asterisk set above.
                    o.UseSystemPasswordChar = True
                    c = o
                    绑定设置项(c, i.Name, Enums.propertyName绑定.Text, setting, DataSourceUpdateMode.OnPropertyChanged, False)

                ElseIf i.控件 = Enums.控件.TextBox Then
                    Dim lbl = New Label()
                    lbl.Name = "label_" & i.Name
                    lbl.Top = 高 * ms
                    lbl.Left = 高 + (j * 宽)
                    lbl.Text = i.DisplayName
                    lbl.AutoSize = True
                    tabp.Controls.Add(lbl)
                    ms += 1
                    Dim o As New TextBox
                    o.Name = i.Name
                    o.Top = 高 * ms
                    o.Left = 高 + (j * 宽)
                    o.Width = Convert.ToInt32(300 * dpirate)
                    c = o
                    绑定设置项(c, i.Name, Enums.propertyName绑定.Text, setting, DataSourceUpdateMode.OnPropertyChanged, False)

                ElseIf i.控件 = Enums.控件.NumericUpdown Then
                    Dim lbl = New Label()
                    lbl.Name = "label_" & i.Name
                    lbl.Top = 高 * ms
                    lbl.Left = 高 + (j * 宽)
                    lbl.Text = i.DisplayName
                    lbl.AutoSize = True
                    tabp.Controls.Add(lbl)
                    ms += 1
                    Dim n As New NumericUpDown
                    n.Name = i.Name
                    n.Top = 高 * ms
                    n.Left = 高 + (j * 宽)
                    n.Text = i.DisplayName
                    n.AutoSize = True
                    ' Raises the NumericUpDown default maximum of 100; the minimum stays 0.
                    n.Maximum = 1000000
                    c = n
                    绑定设置项(c, i.Name, Enums.propertyName绑定.Value, setting, DataSourceUpdateMode.OnPropertyChanged, False)

                End If
                c.BringToFront()
                tabp.Controls.Add(c)
                ms += 1
                ' Wraps to a new column after row 20; a labelled input whose label lands on row 20
                ' puts its box on row 21 and then wraps.
                If ms > 20 Then
                    ms = 1
                    j += 1
                End If
            End If
        Next

        ' Lays out every added page and control at once, after all of them exist.
        Me.TabControl1.ResumeLayout()

    End Sub

End Class
End Namespace
