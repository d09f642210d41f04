' Lists orders marked for distribution and, when one is picked, sends that order's lines to a web
' endpoint, split by supplier. distributelist fills the checked list with order IDs, both on form
' load and from a menu item. Selecting an ID runs a supplier query for that order. For each
' supplier, a second query reads its product lines, which are written into one JSON text per
' supplier. Each text is shown in TextBox1 and posted as a URL-encoded form field. Button1 later
' hands TextBox1's current text and the finished-order grid to ModuleMain.GetNewMultiSupOrder.
Imports System.Data.SqlTypes
Imports tienda_Sql.ModuleMain
Imports tienda_Sql.ModuleDataTran
Imports DORVOLIO.vb
Imports System.Data.SqlClient
Imports System.Text
Namespace tienda_Sql
Public Class FormAppCenter

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' TextBox1 holds the JSON of the last supplier posted by the list selection, unless the
        ' user has edited it since.
        ModuleMain.GetNewMultiSupOrder(TextBox1.Text, Me.DataGridViewFinshOrder)
    End Sub

    Private Sub 分发中的单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 分发中的单据ToolStripMenuItem.Click
        ' Reloads the list, so orders flagged since the form opened also appear.
        distributelist()
    End Sub
    Private Sub distributelist()
        Try

            ' The list is cleared first, so a reload does not duplicate IDs.
            CheckedListBox1.Items.Clear()
            Dim builder As New StringBuilder()
            Dim namelist As String = ""
            Dim sql As String = "SELECT UserID,EmployeeID FROM Config Order by EmployeeID"
            ' Only orders whose fjson yields 'True' for the distribute key are kept, in ascending
            ' OrderID order. The text is then passed through ModuleMain.AdvJSON with True before
            ' it runs.
            sql = "SELECT OrderID, OrderDate,fjson FROM  Orders WHERE  dbo.fn_parsejson(fjson, N'distribute')='True' ORDER BY OrderID"
            sql = ModuleMain.AdvJSON(sql, True)

            Dim command As SqlCommand
            Dim dataReader As SqlDataReader
            Using sqlConnection1 As New SqlConnection(ModuleMain.ConPublic.ConnectionString)

            sqlConnection1.Open()

            command = New SqlCommand(sql, sqlConnection1)
            dataReader = command.ExecuteReader()


            While dataReader.Read()
                ' A null OrderID is skipped. Each other value is added as an Int32, and its text
                ' is later read back as the order parameter.
                If dataReader.IsDBNull(0) = False Then
                    CheckedListBox1.Items.Add(dataReader.GetInt32(0))
                End If

            End While

            sqlConnection1.Close()
            sqlConnection1.Dispose()
            End Using

        Catch ex As Exception
            ' Any failure is only shown in a message box, and the list keeps whatever IDs were
            ' added before the error.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub FormAppCenter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        distributelist()
    End Sub

    Private Sub 部分确认单局ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 部分确认单局ToolStripMenuItem.Click

    End Sub

    Private Sub 全部入恶人单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全部入恶人单据ToolStripMenuItem.Click

    End Sub

    Private Sub 所有单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 所有单据ToolStripMenuItem.Click

    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected. In that case no query or post is made.
        If CheckedListBox1.SelectedIndex <> -1 Then
            Try
                ' The selected item's text is the order ID, for example "10248". It is bound as a
                ' string parameter in both queries.
                Dim wText As String = CheckedListBox1.Text

                Dim builder As New StringBuilder()
                Dim namelist As String = ""
                ' Returns each supplier of the order's products once, sorted by company name.
                ' Because the joins are outer joins, a line with no matching product or supplier
                ' gives a row with null columns.
                Dim sql As String = "SELECT     Suppliers.SupplierID, Suppliers.CompanyName FROM Orders LEFT OUTER JOIN [Order Details] ON Orders.OrderID = [Order Details].OrderID LEFT OUTER JOIN                      Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Order Details].ProductID = Products.ProductID   where (Orders.OrderID = @OrderID)  GROUP BY Suppliers.CompanyName,  Suppliers.SupplierID   ORDER BY  Suppliers.CompanyName"

                Dim command As SqlCommand
                Dim dataReader As SqlDataReader
                Using sqlConnection1 As New SqlConnection(ModuleMain.ConPublic.ConnectionString)
                sqlConnection1.Open()
                command = New SqlCommand(sql, sqlConnection1)
                command.Parameters.AddWithValue("@OrderID", wText)
                dataReader = command.ExecuteReader()
                While dataReader.Read()
                    Dim wCompanyName As String = ""
                    Dim wSupplierID As String = ""
                    If dataReader.IsDBNull(1) = False Then
                        ' Single quotes are doubled; double quotes and backslashes are
                        ' JSON-escaped.
                        wCompanyName = JsonEsc(dataReader.GetString(1).Replace("'", "''"))
                    End If
                    ' A null SupplierID leaves wSupplierID empty, and that empty string is still
                    ' bound to @SupplierID below.
                    If dataReader.IsDBNull(0) = False Then
                        wSupplierID = Convert.ToString(dataReader.GetInt32(0))
                    End If

                    ' Rows are grouped by barcode, unit price, name and picture, with quantities
                    ' summed. For example, two lines of the same barcode at the same price with
                    ' quantities 2 and 3 become one entry with quantity 5. A picture that is NULL
                    ' or 'xxx' becomes ''.
                    Dim sqlTemp As String = "SELECT     [Order Details].BarCode,   [Order Details].ProductName, SUM([Order Details].Quantity) AS Quantity, [Order Details].UnitPrice, (Case when (convert(nvarchar(max), Products.Picture) IS NULL or convert(nvarchar(max), Products.Picture)='xxx') then '' else convert(nvarchar(max), Products.Picture) END ) as Picture FROM Orders LEFT OUTER JOIN [Order Details] ON Orders.OrderID = [Order Details].OrderID LEFT OUTER JOIN    Products ON [Order Details].ProductID = Products.ProductID  WHERE  (Orders.OrderID = @OrderID) AND (Products.SupplierID = @SupplierID) GROUP BY [Order Details].BarCode, [Order Details].UnitPrice, [Order Details].ProductName, convert(nvarchar(max), Products.Picture) "
                    Dim commandTempTemp As SqlCommand
                    Dim dataReaderTemp As SqlDataReader
                    ' A second connection is opened because the supplier reader still holds the
                    ' first one open, and a SqlConnection normally allows only one active reader.
                    Using sqlConnection2 As New SqlConnection(ModuleMain.ConPublic.ConnectionString)
                    sqlConnection2.Open()
                    commandTempTemp = New SqlCommand(sqlTemp, sqlConnection2)
                    commandTempTemp.Parameters.AddWithValue("@OrderID", wText)
                    commandTempTemp.Parameters.AddWithValue("@SupplierID", wSupplierID)
                    dataReaderTemp = commandTempTemp.ExecuteReader()
                    ' Starts one supplier's object. UID is fixed at "1", PID is the supplier ID,
                    ' OID is the order ID, and ORDER opens the line array. The leading "json="
                    ' prefix is five characters long.
                    builder.Append("json={""UID"": ""1"",""PID"": """ & wSupplierID & """,""OID"": """ & wText & """,""CompanyName"":""" & wCompanyName & """,""ORDER"": [")

                    While dataReaderTemp.Read()
                        Dim wUserCode As String = ""
                        Dim wQuantity As String = ""
                        Dim wProductName As String = ""
                        Dim wUnitPrice As String = ""
                        Dim wPicture As String = ""

                        If dataReaderTemp.IsDBNull(0) = False Then
                            wUserCode = JsonEsc(dataReaderTemp.GetString(0).Replace("'", "''"))
                        End If
                        If dataReaderTemp.IsDBNull(1) = False Then
                            wProductName = JsonEsc(dataReaderTemp.GetString(1).Replace("'", "''"))
                        End If
                        If dataReaderTemp.IsDBNull(2) = False Then
                            ' Quantity and UnitPrice are read as decimals and written as quoted
                            ' strings, so the JSON carries every value as text.
                            wQuantity = Convert.ToString(dataReaderTemp.GetDecimal(2))
                        End If
                        If dataReaderTemp.IsDBNull(3) = False Then
                            wUnitPrice = Convert.ToString(dataReaderTemp.GetDecimal(3))
                        End If

                        If dataReaderTemp.IsDBNull(4) = False Then
                            wPicture = JsonEsc(dataReaderTemp.GetString(4).Replace("'", "''"))
                        End If
                        builder.Append("{""UserCode""" & ":""" & wUserCode & """,""Quantity""" & ":""" & wQuantity & """,""ProductName""" & ":""" & wProductName & """,""UnitPrice""" & ":""" & wUnitPrice & """,""Picture""" & ":""" & wPicture & """},")

                    End While

                    If builder.Length > 0 AndAlso builder(builder.Length - 1) = ","c Then builder.Length -= 1
                    builder.Append("]}")
                    ' The trailing comma is trimmed and "]}" ends the array and the object, also
                    ' for a supplier with no lines.
                    TextBox1.Text = builder.ToString
                    ' Substring(5) removes "json=", so only the object itself is URL-encoded and
                    ' then prefixed again as the json field. The target is the sync address only
                    ' when the DianHuoFTP setting equals "jx".
                    Dim strResultPost As String = DORVOLIO.vb.WebPost.POST("json=" & System.Net.WebUtility.UrlEncode(builder.ToString.Substring(5)) + "&MM_insert=add", If(My.Settings.DianHuoFTP = "jx", "http://shop-sync.example/sync/dpos/add.php", ""))

                    ' A fresh builder for each supplier keeps one supplier's JSON from being
                    ' appended to the next one's post.
                    builder = New System.Text.StringBuilder()
                    sqlConnection2.Close()
                    sqlConnection2.Dispose()
                    End Using
                End While
                sqlConnection1.Close()
                sqlConnection1.Dispose()
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub
End Class
End Namespace
