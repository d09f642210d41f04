Namespace tienda_Sql
''' <summary>Picks a supplier (FormProductPhotoImp): OK closes with Yes; the caller reads SupplierIDComboBox.SelectedValue.</summary>
Public Class FormSelectSupplier
    Inherits System.Windows.Forms.Form

    Friend WithEvents SupplierIDComboBox As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Dock = DockStyle.Top}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.Yes, .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "供应商"
        ClientSize = New Size(280, 70)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(SupplierIDComboBox)
        Controls.Add(OK_Button)
        AcceptButton = OK_Button
    End Sub

    Private Sub FormSelectSupplier_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SupplierIDComboBox.DisplayMember = "CompanyName"
        SupplierIDComboBox.ValueMember = "SupplierID"
        SupplierIDComboBox.DataSource = Global.DORVOLIO.vb.MsSQL.GetData("SELECT SupplierID, CompanyName FROM Suppliers ORDER BY CompanyName")
    End Sub
End Class
End Namespace
