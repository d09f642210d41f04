Namespace tienda_Sql
''' <summary>Tries the ticket's item lines on a saved order (FormConfigA4Factura): the lines FormTicket builds for the order number given.</summary>
Public Class FormDetailsTicketTest
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownOrderID As New NumericUpDown With {.Maximum = Integer.MaxValue}
    Friend WithEvents ButtonTest As New Button With {.Text = "Test", .AutoSize = True}
    Friend WithEvents RichTextBox1 As New RichTextBox With {.Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}

    Public Sub New()
        Text = "Ticket test"
        Size = New Size(460, 480)
        Dim top As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
        top.Controls.AddRange({NumericUpDownOrderID, ButtonTest})
        Controls.Add(RichTextBox1)
        Controls.Add(top)
    End Sub

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        Using t As New FormTicket
            Try
                t.PrintTicket(CInt(NumericUpDownOrderID.Value))
                RichTextBox1.Text = t.TicketNew
            Catch ex As Exception
                RichTextBox1.Text = ex.Message
            End Try
        End Using
    End Sub
End Class
End Namespace
