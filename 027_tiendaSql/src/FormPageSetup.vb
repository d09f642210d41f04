Namespace tienda_Sql
''' <summary>The A4 document's page margins (FormOrdersA4): MarginTop, MarginBottom, MarginLeft and MarginRight; OK saves them.</summary>
Public Class FormPageSetup
    Inherits System.Windows.Forms.Form

    Private ReadOnly 边距 As New Dictionary(Of String, NumericUpDown)
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "Page setup"
        ClientSize = New Size(260, 170)
        StartPosition = FormStartPosition.CenterParent
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        For Each n In {"MarginTop", "MarginBottom", "MarginLeft", "MarginRight"}
            Dim box As New NumericUpDown With {.Maximum = 1000, .DecimalPlaces = 1, .Value = CDec(My.Settings(n))}
            边距(n) = box
            t.Controls.Add(New Label With {.Text = n, .AutoSize = True}) : t.Controls.Add(box)
        Next
        t.Controls.Add(OK_Button)
        Controls.Add(t)
        AcceptButton = OK_Button
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        For Each kv In 边距
            My.Settings(kv.Key) = CSng(kv.Value.Value)
        Next
        My.Settings.Save()
    End Sub
End Class
End Namespace
