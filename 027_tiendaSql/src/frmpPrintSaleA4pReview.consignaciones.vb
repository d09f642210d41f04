' Loads ticket detail rows for the order number typed in the toolbar, and rescales panel controls
' for high-DPI screens when the form is built.
Namespace tienda_Sql
Public Class FormA4Prview
    Private Sub FillToolStripButton_Click(sender As Object, e As EventArgs) Handles FillToolStripButton.Click
        Try
            ' Text that isn't a whole number makes the conversion throw, so the handler shows the
            ' message and nothing is filled.
            Me.Order_Details_TicketTableAdapter.FillByBarCode(Me.JalvitiaDataSet.Order_Details_Ticket, CType(OrderIDToolStripTextBox.Text, Integer?))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' This must follow InitializeComponent so that the panels' controls already exist.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub FormA4Prview_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
