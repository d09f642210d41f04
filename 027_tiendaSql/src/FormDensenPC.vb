Namespace tienda_Sql
''' <summary>
''' The assembly order (FormOrders' 组装单): up to 18 product codes, one a box; FormOrders reads
''' them as Pids(1) … Pids(18) and adds each product to the order.
''' </summary>
Public Class FormDensenPC
    Inherits System.Windows.Forms.Form

    Private ReadOnly 编号框 As New List(Of TextBox)

    Public Sub New()
        Text = "组装单"
        ClientSize = New Size(360, 330)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 4, .Padding = New Padding(8)}
        For i = 1 To 18
            Dim box As New TextBox With {.Width = 120}
            编号框.Add(box)
            t.Controls.Add(New Label With {.Text = i.ToString(), .AutoSize = True})
            t.Controls.Add(box)
        Next
        Controls.Add(t)
    End Sub

    ''' <summary>The codes by position, 1 to 18 (Pids(0) is unused, as its caller counts from 1).</summary>
    Public ReadOnly Property Pids As String()
        Get
            Return {""}.Concat(编号框.Select(Function(b) b.Text)).ToArray()
        End Get
    End Property
End Class
End Namespace
