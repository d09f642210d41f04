Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Changes the sale price of many products at once (btnFormPriceBatchUpdate, registered in App):
''' the products of one category (or all) get UnitPrice raised or lowered by a percentage.
''' </summary>
Public Class FormPriceBatchUpdate
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxCategory As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 200}
    Friend WithEvents NumericUpDownPercent As New NumericUpDown With {.Minimum = -99, .Maximum = 1000, .DecimalPlaces = 2}
    Friend WithEvents ButtonUpdate As New Button With {.Text = "更新价格", .AutoSize = True}
    Friend WithEvents LabelMsg As New Label With {.AutoSize = True}

    Public Sub New()
        Text = "批量调价"
        ClientSize = New Size(340, 130)
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
        t.Controls.Add(New Label With {.Text = "类别", .AutoSize = True}) : t.Controls.Add(ComboBoxCategory)
        t.Controls.Add(New Label With {.Text = "%", .AutoSize = True}) : t.Controls.Add(NumericUpDownPercent)
        t.Controls.Add(ButtonUpdate) : t.Controls.Add(LabelMsg)
        Controls.Add(t)
    End Sub

    Private Sub FormPriceBatchUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        dt.Columns.Add("CategoryID", GetType(Integer))
        dt.Columns.Add("CategoryName", GetType(String))
        dt.Rows.Add(0, "*")
        Dim cats = Global.DORVOLIO.vb.MsSQL.GetData("SELECT CategoryID, CategoryName FROM Categories ORDER BY CategoryName")
        If cats IsNot Nothing Then
            For Each r As DataRow In cats.Rows
                dt.Rows.Add(r("CategoryID"), r("CategoryName"))
            Next
        End If
        ComboBoxCategory.DisplayMember = "CategoryName"
        ComboBoxCategory.ValueMember = "CategoryID"
        ComboBoxCategory.DataSource = dt
    End Sub

    Private Sub ButtonUpdate_Click(sender As Object, e As EventArgs) Handles ButtonUpdate.Click
        Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString),
              cmd As New SqlCommand("UPDATE Products SET UnitPrice = ROUND(UnitPrice * (100 + @p) / 100, 2) WHERE @c = 0 OR CategoryID = @c", con)
            cmd.Parameters.AddWithValue("@p", NumericUpDownPercent.Value)
            cmd.Parameters.AddWithValue("@c", Convert.ToInt32(ComboBoxCategory.SelectedValue))
            con.Open()
            LabelMsg.Text = cmd.ExecuteNonQuery() & " OK"
        End Using
    End Sub
End Class
End Namespace
