Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Imports customers from a copied table (FormU8main, FormPurchaseDirect20): Button3 pastes the
''' clipboard (tab-separated; a first row of column names picks the columns, else they are taken
''' in the order of 列: FormU8main's customer columns, the customer's code last), Button1 marks the
''' rows whose name already exists, ButtonAdd adds the others to the table.
''' </summary>
Public Class FormImportCustomer
    Inherits FormQueryGrid

    Friend WithEvents Button3 As New Button With {.Text = "粘贴", .AutoSize = True}
    Friend WithEvents Button1 As New Button With {.Text = "检查", .AutoSize = True}
    Friend WithEvents ButtonAdd As New Button With {.Text = "导入", .AutoSize = True}
    Friend WithEvents LabelMsg As New Label With {.AutoSize = True}
    Protected 表 As String = "Customers"
    Protected 列 As String() = {"CompanyName", "ContactName", "TaxNumber", "Address", "City", "Region", "PostalCode", "Phone", "Fax", "Discount", "VIPID"}
    Private Const 已有 As String = "已有"

    Public Sub New()
        Text = "导入客户资料"
        DataGridView1.ReadOnly = False
        工具栏.Controls.AddRange({Button3, Button1, ButtonAdd, LabelMsg})
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim lines = Clipboard.GetText().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim dt As New DataTable
        For Each c In 列
            dt.Columns.Add(c)
        Next
        dt.Columns.Add(已有, GetType(Boolean))
        If lines.Length = 0 Then Return
        Dim head = lines(0).Split(ControlChars.Tab)
        Dim 有列名 = head.Any(Function(h) 列.Contains(h.Trim(), StringComparer.OrdinalIgnoreCase))
        Dim 位置 = 列.Select(Function(c, i) If(有列名, Array.FindIndex(head, Function(h) String.Equals(h.Trim(), c, StringComparison.OrdinalIgnoreCase)), i)).ToArray()
        For Each line In lines.Skip(If(有列名, 1, 0))
            Dim cells = line.Split(ControlChars.Tab)
            Dim row = dt.NewRow()
            For i = 0 To 列.Length - 1
                If 位置(i) >= 0 AndAlso 位置(i) < cells.Length Then row(i) = cells(位置(i)).Trim()
            Next
            row(已有) = False
            dt.Rows.Add(row)
        Next
        DataGridView1.DataSource = dt
        LabelMsg.Text = dt.Rows.Count.ToString()
    End Sub

    Private Function 行() As DataTable
        Return TryCast(DataGridView1.DataSource, DataTable)
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If 行() Is Nothing Then Return
        Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString), cmd As New SqlCommand($"SELECT COUNT(*) FROM [{表}] WHERE CompanyName = @n", con)
            cmd.Parameters.Add("@n", SqlDbType.NVarChar, 255)
            con.Open()
            For Each r As DataRow In 行().Rows
                cmd.Parameters("@n").Value = Convert.ToString(r("CompanyName"))
                r(已有) = Convert.ToInt32(cmd.ExecuteScalar()) > 0
            Next
        End Using
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        If 行() Is Nothing Then Return
        Button1.PerformClick()
        Dim added = 0
        Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString)
            con.Open()
            For Each r As DataRow In 行().Rows
                If CBool(r(已有)) OrElse Convert.ToString(r("CompanyName")) = "" Then Continue For
                Using cmd = con.CreateCommand()
                    cmd.CommandText = $"INSERT INTO [{表}] ({String.Join(",", 列.Select(Function(c) "[" & c & "]"))}) VALUES ({String.Join(",", 列.Select(Function(c, i) "@" & i))})"
                    For i = 0 To 列.Length - 1
                        cmd.Parameters.AddWithValue("@" & i, r(i))
                    Next
                    cmd.ExecuteNonQuery()
                End Using
                r(已有) = True
                added += 1
            Next
        End Using
        LabelMsg.Text = "导入 " & added
    End Sub
End Class
End Namespace
