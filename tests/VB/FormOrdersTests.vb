Imports System.Data.SqlClient
Imports System.IO
Imports tienda_Sql

' 027 FormOrders, the sale screen: opened from the main menu, a product line entered and the
' ticket held (SaveToolStripMenuItem), on the program's schema in the SQL Server stand-in.
Public Class FormOrdersTests

    <Fact>
    Public Sub A_sale_entered_and_held_lands_in_Orders_and_Order_Details()
        Using sql As New SqlServerStandIn()
            Dim cs = sql.ConnectionString("jalvitia")
            Dim pid As Integer
            Using cnn As New SqlConnection(cs)
                cnn.Open()
                Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), cnn).ExecuteNonQuery()
                pid = New SqlCommand("INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice, UnitsInStock) VALUES (N'A1', N'8400000000011', N'Piña', 2.5, 10); SELECT CAST(SCOPE_IDENTITY() AS int)", cnn).ExecuteScalar()
            End Using
            Dim s = Global.My.MySettings.Default
            Dim before = {s.ConnectionString, s.SQLDB_name}
            Dim beforeShow = s.ShowSqlSelect
            ' The hold asks for a note (InputBox) and whether to start a new ticket (MsgBox):
            ' each dialog is answered by closing it.
            Dim answer As New Timer With {.Interval = 200}
            AddHandler answer.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                            f.Close()
                                        Next
                                    End Sub
            Try
                s.ConnectionString = cs
                s.ShowSqlSelect = False
                If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
                Call New FormSQLSelect().Show()
                Dim login = Global.My.MyProject.Forms.FormLogin
                login.ComboBoxUser.Text = "admin"
                login.TextBoxPW.Text = ""
                login.ButtonOK.PerformClick()
                Dim menu = Global.My.MyProject.Forms.FormMainMenu

                menu.ToolStripButton_Sale.PerformClick()
                Dim sale = Global.My.MyProject.Forms.FormOrders
                Assert.True(sale.Visible)
                Assert.Equal(0, sale.StatusComboBox.SelectedIndex)
                Dim line = CType(sale.Order_DetailsBindingSource.AddNew(), DataRowView)
                line("ProductID") = pid
                line("UserCode") = "A1"
                line("BarCode") = "8400000000011"
                line("ProductName") = "Piña"
                line("UnitPrice") = 2.5D
                line("Quantity") = 3D
                sale.Order_DetailsBindingSource.EndEdit()

                answer.Start()
                sale.SaveToolStripMenuItem.PerformClick()
                answer.Stop()

                Dim oid = CInt(sale.OrderIDTextBox.Text)
                Using cnn As New SqlConnection(cs)
                    cnn.Open()
                    Assert.Equal(1, CInt(New SqlCommand("SELECT COUNT(*) FROM Orders WHERE OrderID = " & oid, cnn).ExecuteScalar()))
                    Using r = New SqlCommand("SELECT UserCode, ProductName, UnitPrice, Quantity FROM [Order Details] WHERE OrderID = " & oid, cnn).ExecuteReader()
                        Assert.True(r.Read())
                        Assert.Equal("A1", r.GetString(0))
                        Assert.Equal("Piña", r.GetString(1))
                        Assert.Equal(2.5D, r.GetDecimal(2))
                        Assert.Equal(3D, r.GetDecimal(3))
                        Assert.False(r.Read())
                    End Using
                End Using
                sale.Close()
                menu.Close()
            Finally
                answer.Dispose()
                s.ConnectionString = before(0)
                s.SQLDB_name = before(1)
                s.ShowSqlSelect = beforeShow
                s.Save()
            End Try
        End Using
    End Sub
End Class
