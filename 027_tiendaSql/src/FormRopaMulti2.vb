Namespace tienda_Sql
''' <summary>
''' Picks the variants (sizes, colours, set parts) of a product whose remark starts with "MU"
''' (FormOrders, FormProductDetails): the remark's items after "MU", split at , ; / : or line
''' ends, are listed to tick; OK closes with Yes and the caller reads CheckedListBox1.
''' </summary>
Public Class FormRopaMulti2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Dock = DockStyle.Top, .Font = New Font(SystemFonts.DefaultFont.FontFamily, 12, FontStyle.Bold)}
    Friend WithEvents LabelRemark As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 36}
    Friend WithEvents CheckedListBox1 As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.Yes, .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "MU"
        Size = New Size(320, 420)
        StartPosition = FormStartPosition.CenterParent
        Controls.AddRange({CheckedListBox1, LabelRemark, Label1, OK_Button})
        AcceptButton = OK_Button
    End Sub

    Private Sub FormRopaMulti2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckedListBox1.Items.Clear()
        Dim s = LabelRemark.Text
        If s.StartsWith("MU") Then s = s.Substring(2)
        For Each item In s.Split({","c, ";"c, "/"c, ":"c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            If item.Trim() <> "" Then CheckedListBox1.Items.Add(item.Trim())
        Next
    End Sub
End Class
End Namespace
