Namespace tienda_Sql
''' <summary>
''' Takes the payment of an order: the caller fills TextBoxTTOTAL with the total and the cash,
''' card (VISA) and voucher (others) boxes; the change is cash + card + voucher - total. After the
''' dialog the caller reads TextBoxPay, TextBoxOthers, TextBoxChange and CheckBoxFac for the
''' ticket. In mode "Style2" the amounts taken are also written back to the order screen's own
''' cash, card and voucher boxes. 退款到预付费_done tells the sale screen that a refund went to the
''' customer's prepaid balance.
''' </summary>
Public Class FormPay
    Inherits System.Windows.Forms.Form

    Public 退款到预付费_done As Boolean = False
    ''' <summary>Which order screen opened the dialog ("Style2" for FormOrders_Style2).</summary>
    Public mode As String = ""
    Friend WithEvents TextBoxTTOTAL As New TextBox With {.ReadOnly = True, .TextAlign = HorizontalAlignment.Right}
    Friend WithEvents TextBoxPay As New TextBox With {.Name = "TextBoxPay", .TextAlign = HorizontalAlignment.Right}
    Friend WithEvents TextBoxVISA As New TextBox With {.Name = "TextBoxVISA", .TextAlign = HorizontalAlignment.Right}
    Friend WithEvents TextBoxOthers As New TextBox With {.Name = "TextBoxOthers", .TextAlign = HorizontalAlignment.Right}
    Friend WithEvents TextBoxChange As New TextBox With {.ReadOnly = True, .TextAlign = HorizontalAlignment.Right}
    Friend WithEvents CheckBoxFac As New CheckBox With {.Text = "Factura", .AutoSize = True}
    Friend WithEvents CheckBoxRegalo As New CheckBox With {.Text = "Ticket regalo", .AutoSize = True}
    Friend WithEvents CheckBoxNopay As New CheckBox With {.Text = "No pagado", .AutoSize = True}
    Friend WithEvents OK_Button As New Button With {.Text = "OK"}
    Friend WithEvents Cancel_Button As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Pago"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(320, 260)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        For Each r In {("Total", CType(TextBoxTTOTAL, Control)), ("Efectivo", TextBoxPay), ("VISA", TextBoxVISA), ("Vale", TextBoxOthers), ("Cambio", TextBoxChange)}
            t.Controls.Add(New Label With {.Text = r.Item1, .AutoSize = True, .Anchor = AnchorStyles.Left})
            r.Item2.Dock = DockStyle.Fill
            t.Controls.Add(r.Item2)
        Next
        t.Controls.Add(CheckBoxFac) : t.Controls.Add(CheckBoxRegalo)
        t.Controls.Add(CheckBoxNopay) : t.Controls.Add(New Label)
        t.Controls.Add(OK_Button) : t.Controls.Add(Cancel_Button)
        Controls.Add(t)
        AcceptButton = OK_Button
        CancelButton = Cancel_Button
    End Sub

    Friend Shared Function 金额(t As TextBox) As Decimal
        Dim d As Decimal
        Decimal.TryParse(t.Text, d)
        Return d
    End Function

    Private Sub 计算找零(sender As Object, e As EventArgs) Handles TextBoxPay.TextChanged, TextBoxVISA.TextChanged, TextBoxOthers.TextChanged, TextBoxTTOTAL.TextChanged
        TextBoxChange.Text = (金额(TextBoxPay) + 金额(TextBoxVISA) + 金额(TextBoxOthers) - 金额(TextBoxTTOTAL)).ToString("0.00")
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Without "not paid", the amounts taken must cover the total; the payment stays open.
        If Not CheckBoxNopay.Checked AndAlso 金额(TextBoxTTOTAL) > 0 AndAlso 金额(TextBoxChange) < 0 Then
            MsgBox(If(My.Settings.Language = "es-ES", "El pago no cubre el total: faltan ", "付款不足，还差 ") & (-金额(TextBoxChange)).ToString("0.00"), MsgBoxStyle.Exclamation, Text)
            TextBoxPay.Focus()
            Return
        End If
        If mode = "Style2" Then
            Dim f = Application.OpenForms("FormOrders_Style2")
            If f IsNot Nothing Then
                For Each n In {"TextBoxPay", "TextBoxVISA", "TextBoxOthers"}
                    Dim found = f.Controls.Find(n, True)
                    If found.Length > 0 Then found(0).Text = Controls.Find(n, True)(0).Text
                Next
                Dim fac = f.Controls.Find("CheckBoxFac", True)
                If fac.Length > 0 Then CType(fac(0), CheckBox).Checked = CheckBoxFac.Checked
            End If
        End If
        DialogResult = DialogResult.OK
    End Sub
End Class
End Namespace
