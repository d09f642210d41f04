''' <summary>
''' Search bar control where pressing Enter in the text box clicks the search button, focusing or
''' clicking the text box selects all its text, and the three checkbox states are copied into public
''' fields on load.
''' </summary>
Public Class UcSearchBar
    Public CheckBox1Cache, CheckBox2Cache, CheckBox3Cache As Boolean
    Public Sub New()
        InitializeComponent()
        StatusLabel.Text = String.Empty
    End Sub

    Private Sub UcSearchBar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This is a one-time snapshot; nothing in this class refreshes these fields when the boxes
        ' change later.
        CheckBox1Cache = SearchBarCheckBox1.Checked
        CheckBox2Cache = CheckBox2.Checked
        CheckBox3Cache = CheckBox3.Checked
    End Sub

    Private Sub TxtBoxSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBoxSearch.KeyDown
        ' PerformClick raises btnSearch's Click event, so Enter runs the same handler as a mouse
        ' click.
        If e.KeyCode = Keys.Enter Then btnSearch.PerformClick()
    End Sub

    Private Sub UnitPrice_Enter(sender As Object, e As EventArgs) Handles TxtBoxSearch.Enter
        TxtBoxSearch.SelectAll()
    End Sub

    Private Sub UnitPrice_MouseDown(sender As Object, e As MouseEventArgs) Handles TxtBoxSearch.MouseDown
        TxtBoxSearch.SelectAll()
    End Sub

End Class
