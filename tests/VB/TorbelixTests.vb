Imports System.Data.SqlClient
Imports System.Reflection

' 024's converter on the SQL Server stand-in: Form2 (its notice answered) shows the products it fills, and Ctrl+C on
' the rows selected puts them on the clipboard, tab-separated, for the purchase entry to paste.
Public Class TorbelixTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(ByVal server As SqlServerStandIn)
        _server = server
    End Sub

    <Fact>
    Public Sub TheProductsFilledAreShownAndCopied()
        TORBELIX.My.MySettings.Default("caldarixConnectionString") = _server.ConnectionString("caldarix")
        ' ptype as the data set has it, each column filled (the data set allows no NULL), and its stock.
        Dim columns = New TORBELIX.caldarixDataSet().ptype.Columns.Cast(Of DataColumn)().ToList()
        Dim sql = "CREATE TABLE ptype (" & String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "] " & If(c.DataType Is GetType(String), "nvarchar(100)", If(c.DataType Is GetType(Boolean), "bit", "money")))) & ");" &
                  "CREATE TABLE GoodsStocks (PtypeId nvarchar(50), Qty float, GoodsOrder int, Total money);"
        For Each code In {"GW-1", "GW-2"}
            sql &= "INSERT INTO ptype VALUES (" & String.Join(", ", columns.Select(Function(c) If(c.ColumnName = "UserCode" OrElse c.ColumnName = "typeId", "N'" & code & "'", If(c.DataType Is GetType(String), "N'x'", "1")))) & ");" &
                   "INSERT INTO GoodsStocks VALUES (N'" & code & "', 5, 1, 10);"
        Next
        Using con As New SqlConnection(_server.ConnectionString("caldarix")), cmd As New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToArray()
                                        box.DialogResult = DialogResult.OK
                                    Next
                                End Sub
        answer.Start()
        Try
            Using f As New TORBELIX.Form2()
                f.Show()
                Dim grid = f.DataTable1DataGridView
                Assert.Equal({"GW-1", "GW-2"}, grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
                grid.Rows(0).Selected = True
                grid.Rows(1).Selected = True
                GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New KeyEventArgs(Keys.Control Or Keys.C)})
                Assert.StartsWith("GW-1" & vbTab, Clipboard.GetText())
                Assert.Contains(Environment.NewLine & "GW-2" & vbTab, Clipboard.GetText())
            End Using
        Finally
            answer.Dispose()
        End Try
    End Sub
End Class
