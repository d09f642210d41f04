Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>
''' The plain record editor behind the small edit dialogs (FormEmpEdit, FormEmployeeTitleEdit,
''' FormEmpOrderAnalyticsEdit, FormSupplierDetails): one text box per column of one table row.
''' editid 0 adds a row, any other value edits the row with that key; OK saves and closes.
''' </summary>
Public Class FormRecordEdit
    Inherits System.Windows.Forms.Form

    Public editid As Integer = 0
    Protected 表 As String
    Protected 主键 As String
    Protected 列 As String()
    ''' <summary>Columns a new row gets without a box (name → value), e.g. the order it belongs to.</summary>
    Protected 新行固定值 As New Dictionary(Of String, Object)
    Protected ReadOnly 输入 As New Dictionary(Of String, TextBox)
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
    Friend WithEvents Cancel_Button As New Button With {.Text = "取消", .DialogResult = DialogResult.Cancel}

    Protected Sub New(title As String, table As String, key As String, ParamArray columns As String())
        Text = title
        表 = table
        主键 = key
        列 = columns
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        Dim t As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8), .AutoScroll = True}
        For Each c In columns
            t.Controls.Add(New Label With {.Text = c, .AutoSize = True, .Anchor = AnchorStyles.Left})
            Dim box As New TextBox With {.Width = 240, .Name = c}
            输入(c) = box
            t.Controls.Add(box)
        Next
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.AddRange({Cancel_Button, OK_Button})
        Controls.Add(t)
        Controls.Add(buttons)
        ClientSize = New Size(360, 60 + 28 * columns.Length)
        AcceptButton = OK_Button
        CancelButton = Cancel_Button
    End Sub

    Private Sub FormRecordEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If editid = 0 Then Return
        Dim ds = Global.DORVOLIO.vb.MsSQL.GetDataSet($"SELECT {String.Join(",", 列.Select(Function(c) "[" & c & "]"))} FROM [{表}] WHERE [{主键}] = @id", "", {New SqlParameter("@id", editid)})
        If ds Is Nothing OrElse ds.Tables(0).Rows.Count = 0 Then Return
        For Each c In 列
            输入(c).Text = Convert.ToString(ds.Tables(0).Rows(0)(c))
        Next
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            Using con As New SqlConnection(Global.DORVOLIO.vb.MsSQL.ConnectionString), cmd = con.CreateCommand()
                Dim names = 列.ToList()
                For Each c In 列
                    cmd.Parameters.AddWithValue("@" & names.IndexOf(c), 输入(c).Text)
                Next
                If editid = 0 Then
                    For Each kv In 新行固定值
                        names.Add(kv.Key)
                        cmd.Parameters.AddWithValue("@" & (names.Count - 1), kv.Value)
                    Next
                    cmd.CommandText = $"INSERT INTO [{表}] ({String.Join(",", names.Select(Function(c) "[" & c & "]"))}) VALUES ({String.Join(",", names.Select(Function(c, i) "@" & i))})"
                Else
                    cmd.Parameters.AddWithValue("@id", editid)
                    cmd.CommandText = $"UPDATE [{表}] SET {String.Join(",", names.Select(Function(c, i) "[" & c & "]=@" & i))} WHERE [{主键}] = @id"
                End If
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
            DialogResult = DialogResult.None
        End Try
    End Sub
End Class
End Namespace
