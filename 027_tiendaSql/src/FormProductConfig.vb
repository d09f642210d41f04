Namespace tienda_Sql
''' <summary>
''' How the purchase import (FormPurchaseImportGH) prices the products it updates: with
''' CheckBoxPrice2 the sale price is the purchase price times NumericUpDownPrice and the second
''' price times NumericUpDownPrice2; RadioButtonStyleGH picks the GH update.
''' </summary>
Public Class FormProductConfig
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxPrice2 As New CheckBox With {.Text = "按进价计算售价", .AutoSize = True}
    Friend WithEvents NumericUpDownPrice As New NumericUpDown With {.DecimalPlaces = 2, .Increment = 0.1D, .Maximum = 100, .Value = 1.5D}
    Friend WithEvents NumericUpDownPrice2 As New NumericUpDown With {.DecimalPlaces = 2, .Increment = 0.1D, .Maximum = 100, .Value = 1.3D}
    Friend WithEvents RadioButtonStyleGH As New RadioButton With {.Text = "GH", .AutoSize = True, .Checked = True}
    Friend WithEvents RadioButtonStyleNormal As New RadioButton With {.Text = "Normal", .AutoSize = True}

    Public Sub New()
        Text = "商品设置"
        ClientSize = New Size(300, 140)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        t.Controls.Add(CheckBoxPrice2) : t.SetColumnSpan(CheckBoxPrice2, 2)
        t.Controls.Add(New Label With {.Text = "× 1", .AutoSize = True}) : t.Controls.Add(NumericUpDownPrice)
        t.Controls.Add(New Label With {.Text = "× 2", .AutoSize = True}) : t.Controls.Add(NumericUpDownPrice2)
        t.Controls.Add(RadioButtonStyleGH) : t.Controls.Add(RadioButtonStyleNormal)
        Controls.Add(t)
    End Sub
End Class
End Namespace
