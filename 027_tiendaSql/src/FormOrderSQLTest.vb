' Copies the line items shown on FormOrders into the [Order Details] table, one parameterized
' INSERT per grid row, all tagged with the order number from FormOrders.OrderIDTextBox. The button
' handler calls sql_order_details, which reads both controls straight from the FormOrders default
' instance, so that form must already hold the order and its lines. Failures on single rows are
' collected and shown together once the loop ends. Failures outside the row loop end the method
' without any message.
Imports System.Data.SqlClient

Namespace tienda_Sql
Public Class FormOrderSQLTest


    Public Sub sql_order_details()

        Try
            Dim ctime As String = Chr(13) + Chr(10)
            Dim connection As System.Data.SqlClient.SqlConnection
            connection = New System.Data.SqlClient.SqlConnection(My.Settings.ConnectionString)

            connection.Open()
            Dim command1 As SqlCommand = New SqlCommand()


            Dim erro As String = ""
            Dim error1 As String = ""
            command1.Connection = connection
            command1.CommandTimeout = 600000 ' Default = 30 seconds.

            Dim OrderID As Integer = 0
            Dim ProductID As Integer = 1
            Dim UserCode As String = ""
            Dim BarCode As String = ""
            Dim ProductName As String = ""
            Dim PricePurchase As Double = 0
            Dim UnitPrice As Double = 0
            Dim Discount As Integer = 0
            Dim Quantity As Double = 1
            ' The text box value is converted to Integer here, so non-numeric text throws and is
            ' swallowed by the outer handler before any row is written.
            OrderID = FormOrders.OrderIDTextBox.Text

            ' The last grid row is never inserted; with RowCount = 4, rows 0, 1 and 2 are written.
            For i4 As Integer = 0 To FormOrders.Order_DetailsDataGridView.RowCount - 2
                ProductID = FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("ProductID_Orders").Value
                BarCode = FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("UserCode_Orders").Value
                UserCode = FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("UserCode_Orders").Value
                ProductName = FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("ProductName_Orders").Value
                PricePurchase = FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("PricePurchase_Orders").Value
                Discount = FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("Discount_Orders").Value
                UnitPrice = FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("UnitPrice_Orders").Value
                Try
                    ' Quantity falls back to 1 both when the cell is empty and when its value
                    ' cannot be converted to Double.
                    If FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("QuantityPerUnit_Orders").Value Is Nothing Then
                        Quantity = 1
                    Else

                        Quantity = FormOrders.Order_DetailsDataGridView.Rows(i4).Cells("QuantityPerUnit_Orders").Value
                    End If
                Catch ex As Exception
                    Quantity = 1
                End Try

                Try
                    command1.CommandText = "INSERT INTO [Order Details] ([OrderID], [ProductID], [BarCode], [UserCode], [ProductName], [UnitPricePuchase], [UnitPrice], [Discount],[Quantity]  ) VALUES "
                    command1.CommandText = command1.CommandText & "(@OrderID, @ProductID, @BarCode, @UserCode, @ProductName, @UnitPricePuchase, @UnitPrice, @Discount, @Quantity)"
                    ' One command object is reused for every row, so the parameters from the
                    ' previous row must be removed before the same names are added again.
                    command1.Parameters.Clear()
                    command1.Parameters.AddWithValue("@OrderID", OrderID)
                    command1.Parameters.AddWithValue("@ProductID", ProductID)
                    ' A cell that gave Nothing is sent as an empty string instead.
                    command1.Parameters.AddWithValue("@BarCode", If(BarCode, ""))
                    command1.Parameters.AddWithValue("@UserCode", If(UserCode, ""))
                    command1.Parameters.AddWithValue("@ProductName", If(ProductName, ""))
                    command1.Parameters.AddWithValue("@UnitPricePuchase", PricePurchase)
                    command1.Parameters.AddWithValue("@UnitPrice", UnitPrice)
                    command1.Parameters.AddWithValue("@Discount", Discount)
                    command1.Parameters.AddWithValue("@Quantity", Quantity)
                    command1.ExecuteNonQuery()
                Catch ex As Exception
                    ' A failed row does not stop the loop; its message is appended after a line
                    ' break, and the remaining rows are still attempted.
                    error1 += ctime + ex.Message
                End Try
            Next

            connection.Close()
            'prints error
            If error1.Length > 0 Then
                ' All collected row errors appear in one box, after a blank line.
                MsgBox("出现错误: " + ctime + ctime + error1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        sql_order_details()
    End Sub
End Class
End Namespace
