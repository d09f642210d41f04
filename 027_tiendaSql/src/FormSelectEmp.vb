Namespace tienda_Sql
''' <summary>
''' Picks the employee an order is handed to (FormOrders' 分发配货单据): the users of Config with
''' their EmployeeID and UserID. A double click or OK closes with Yes; UID is the picked UserID.
''' (FormPuSelectEmp, whose Load bears this name, is its purchase copy: it writes into FormPurchase.)
''' </summary>
Public Class FormSelectEmp
    Inherits System.Windows.Forms.Form

    Public OrderID As Integer = 0
    Friend WithEvents ConfigDataGridView As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.Yes, .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "选择营业员"
        Size = New Size(320, 400)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(ConfigDataGridView)
        Controls.Add(OK_Button)
    End Sub

    Public ReadOnly Property UID As String
        Get
            If ConfigDataGridView.CurrentRow Is Nothing Then Return ""
            Return Convert.ToString(ConfigDataGridView.CurrentRow.Cells("UserID").Value)
        End Get
    End Property

    Private Sub FormSelectEmp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConfigDataGridView.DataSource = Global.DORVOLIO.vb.MsSQL.GetData("SELECT EmployeeID, UserID FROM Config ORDER BY EmployeeID")
    End Sub

    Private Sub ConfigDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles ConfigDataGridView.CellDoubleClick
        If e.RowIndex >= 0 Then DialogResult = DialogResult.Yes
    End Sub
End Class
End Namespace
