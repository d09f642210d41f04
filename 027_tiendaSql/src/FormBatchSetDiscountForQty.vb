' Shows a dialog for editing a batch discount object. On load, a check box and seven numeric
' inputs are bound to its DiscountRatioOn and DiscountRatio2 to DiscountRatio8 properties. Edits
' are written straight into that object, and the buttons only set the dialog result.
Namespace tienda_Sql
Public Class FormBatchSetDiscountForQty
    ''' <summary>
    ''' The object is public, so a caller can swap it before showing the form. The bindings take
    ''' whatever instance is here when Load runs.
    ''' </summary>
    Public batchDiscount As New DORVOLIO.Models.ProductsJson2

    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        ' Cancel does not undo values already pushed into batchDiscount.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' OnPropertyChanged writes each change to batchDiscount as it happens, not when the control
    ''' loses focus.
    ''' </summary>
    Private Sub FormBatchSetDiscountForQty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        绑定设置项Bool(CheckBoxDiscountRatio, "DiscountRatioOn", batchDiscount, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项NumericUpDown(NumericUpDown2, "DiscountRatio2", batchDiscount, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项NumericUpDown(NumericUpDown3, "DiscountRatio3", batchDiscount, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项NumericUpDown(NumericUpDown4, "DiscountRatio4", batchDiscount, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项NumericUpDown(NumericUpDown5, "DiscountRatio5", batchDiscount, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项NumericUpDown(NumericUpDown6, "DiscountRatio6", batchDiscount, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项NumericUpDown(NumericUpDown7, "DiscountRatio7", batchDiscount, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        绑定设置项NumericUpDown(NumericUpDown8, "DiscountRatio8", batchDiscount, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
    End Sub

End Class
End Namespace
