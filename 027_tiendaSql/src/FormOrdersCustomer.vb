Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' A customer's running totals (FormOrders_Style2 corrects them when an order is edited):
''' find loads the customer's ConsumerOnOrder and Prepaid, save writes them back.
''' </summary>
Public Class FormOrdersCustomer
    Inherits System.Windows.Forms.Form

    Private _cid As Integer
    Friend WithEvents CompanyNameLabel As New Label With {.AutoSize = True}
    Friend WithEvents ConsumerOnOrderTextBox As New TextBox With {.Width = 140}
    Friend WithEvents PrepaidTextBox As New TextBox With {.Width = 140}

    Public Sub New()
        Text = "客户"
        ClientSize = New Size(300, 110)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        t.Controls.Add(CompanyNameLabel) : t.SetColumnSpan(CompanyNameLabel, 2)
        t.Controls.Add(New Label With {.Text = "ConsumerOnOrder", .AutoSize = True}) : t.Controls.Add(ConsumerOnOrderTextBox)
        t.Controls.Add(New Label With {.Text = "Prepaid", .AutoSize = True}) : t.Controls.Add(PrepaidTextBox)
        Controls.Add(t)
    End Sub

    Public Sub find(cid As Integer)
        _cid = cid
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet("SELECT CompanyName, ConsumerOnOrder, Prepaid FROM Customers WHERE CustomerID = @c", "", {New SqlParameter("@c", cid)})
        If ds Is Nothing OrElse ds.Tables(0).Rows.Count = 0 Then Return
        Dim r = ds.Tables(0).Rows(0)
        CompanyNameLabel.Text = Convert.ToString(r("CompanyName"))
        ConsumerOnOrderTextBox.Text = Convert.ToString(r("ConsumerOnOrder"))
        PrepaidTextBox.Text = Convert.ToString(r("Prepaid"))
    End Sub

    Public Sub save()
        Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString),
              cmd As New SqlCommand("UPDATE Customers SET ConsumerOnOrder = @o, Prepaid = @p WHERE CustomerID = @c", con)
            cmd.Parameters.AddWithValue("@o", Val(ConsumerOnOrderTextBox.Text))
            cmd.Parameters.AddWithValue("@p", Val(PrepaidTextBox.Text))
            cmd.Parameters.AddWithValue("@c", _cid)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
End Namespace
