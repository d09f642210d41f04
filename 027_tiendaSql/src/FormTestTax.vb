Namespace tienda_Sql
''' <summary>Tries the tax sums (FormCustomerDetails20): a price with or without tax and a rate give base, tax and total.</summary>
Public Class FormTestTax
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownPrice As New NumericUpDown With {.Maximum = 100000000, .DecimalPlaces = 2, .Value = 100}
    Friend WithEvents NumericUpDownTax As New NumericUpDown With {.Maximum = 100, .DecimalPlaces = 2}
    Friend WithEvents CheckBoxTaxIncluded As New CheckBox With {.Text = "IVA incluido", .AutoSize = True}
    Friend WithEvents LabelResult As New Label With {.AutoSize = True, .Font = New Font(FontFamily.GenericMonospace, 10)}

    Public Sub New()
        Text = "IVA"
        ClientSize = New Size(300, 170)
        StartPosition = FormStartPosition.CenterParent
        NumericUpDownTax.Value = CDec(My.Settings.DefaultTax)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        t.Controls.Add(New Label With {.Text = "Precio", .AutoSize = True}) : t.Controls.Add(NumericUpDownPrice)
        t.Controls.Add(New Label With {.Text = "IVA %", .AutoSize = True}) : t.Controls.Add(NumericUpDownTax)
        t.Controls.Add(CheckBoxTaxIncluded) : t.Controls.Add(LabelResult)
        Controls.Add(t)
        计算(Nothing, EventArgs.Empty)
    End Sub

    Private Sub 计算(sender As Object, e As EventArgs) Handles NumericUpDownPrice.ValueChanged, NumericUpDownTax.ValueChanged, CheckBoxTaxIncluded.CheckedChanged
        Dim rate = NumericUpDownTax.Value / 100
        Dim base = If(CheckBoxTaxIncluded.Checked, NumericUpDownPrice.Value / (1 + rate), NumericUpDownPrice.Value)
        LabelResult.Text = $"Base  {base:0.00}{vbNewLine}IVA   {base * rate:0.00}{vbNewLine}Total {base * (1 + rate):0.00}"
    End Sub
End Class
End Namespace
