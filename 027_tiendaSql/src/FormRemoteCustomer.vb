Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' Brings the customers of a remote shop's database into this one (registered in App): the
''' remote list (remoteConnectionString) is shown, and 导入 adds the chosen customers (all when
''' none is chosen) that this database lacks, matched by VIPID, else by name.
''' </summary>
Public Class FormRemoteCustomer
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxCon As New TextBox With {.Dock = DockStyle.Fill}
    Friend WithEvents ButtonLoad As New Button With {.Text = "读取", .AutoSize = True}
    Friend WithEvents ButtonImport As New Button With {.Text = "导入", .AutoSize = True}
    Friend WithEvents LabelMsg As New Label With {.AutoSize = True}
    Friend WithEvents DataGridView1 As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Private Shared ReadOnly 列 As String() = {"VIPID", "CompanyName", "ContactName", "TaxNumber", "Phone", "Address", "City", "PostalCode"}

    Public Sub New()
        Text = "同步远程客户"
        Size = New Size(800, 500)
        Dim top As New TableLayoutPanel With {.Dock = DockStyle.Top, .ColumnCount = 4, .AutoSize = True}
        top.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        top.Controls.AddRange({TextBoxCon, ButtonLoad, ButtonImport, LabelMsg})
        Controls.Add(DataGridView1)
        Controls.Add(top)
        TextBoxCon.Text = My.Settings.remoteConnectionString
    End Sub

    Private Sub ButtonLoad_Click(sender As Object, e As EventArgs) Handles ButtonLoad.Click
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet($"SELECT {String.Join(",", 列)} FROM Customers", TextBoxCon.Text, Nothing, True)
        If ds IsNot Nothing Then DataGridView1.DataSource = ds.Tables(0)
    End Sub

    Private Sub ButtonImport_Click(sender As Object, e As EventArgs) Handles ButtonImport.Click
        Dim rows = If(DataGridView1.SelectedRows.Count > 0, DataGridView1.SelectedRows.Cast(Of DataGridViewRow), DataGridView1.Rows.Cast(Of DataGridViewRow))
        Dim added = 0
        Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString)
            con.Open()
            For Each r In rows
                Using cmd = con.CreateCommand()
                    For i = 0 To 列.Length - 1
                        cmd.Parameters.AddWithValue("@" & i, If(r.Cells(列(i)).Value, DBNull.Value))
                    Next
                    cmd.CommandText = "IF NOT EXISTS (SELECT 1 FROM Customers WHERE (ISNULL(@0, '') <> '' AND VIPID = @0) OR (ISNULL(@0, '') = '' AND CompanyName = @1)) " &
                        $"INSERT INTO Customers ({String.Join(",", 列)}) VALUES ({String.Join(",", 列.Select(Function(c, i) "@" & i))})"
                    If cmd.ExecuteNonQuery() > 0 Then added += 1
                End Using
            Next
        End Using
        LabelMsg.Text = "导入 " & added
    End Sub
End Class
End Namespace
