' Lets the user pick a filter kind in ComboBoxMain, loads matching choices from the database into
' ComboBoxSQL, and on Find turns the chosen value into a FROM clause and a WHERE fragment.
' ComboBoxMain_SelectedIndexChanged and Button1_Click must keep the same case numbers, because one
' fills the list and the other reads its SelectedValue. Results go into the shared
' FormAdvReportsqlstrAdv and FormAdvReportsqlstrAdvWhere strings, and then ButtonOrderMonthF on
' FormAdvReportName is clicked in code. Closing the widget resets both strings.
Imports System.ComponentModel

Namespace tienda_Sql
Public Class FormWidgetAdvReport
    Friend queryString As String = ""
    Dim sql_LEFT_OUTER_JOIN As String = "FROM      Orders INNER JOIN
                [Order Details] ON Orders.OrderID = [Order Details].OrderID LEFT OUTER  JOIN
                Products ON [Order Details].ProductID = Products.ProductID LEFT OUTER  JOIN
                Categories ON Products.CategoryID = Categories.CategoryID INNER JOIN
                Customers ON Orders.CustomerID = Customers.CustomerID INNER JOIN
                Suppliers ON Products.SupplierID = Suppliers.SupplierID LEFT OUTER JOIN
                Config ON Orders.EmployeeID = Config.EmployeeID"
    ''' <summary>
    ''' This is the FROM clause Find uses. Because of the inner joins, an order line appears only
    ''' when its product, category, customer and supplier rows all exist. Config stays optional
    ''' through the left join.
    ''' </summary>
    Dim sql_INNER_JOIN As String = "FROM      Orders INNER JOIN
                [Order Details] ON Orders.OrderID = [Order Details].OrderID INNER JOIN
                Products ON [Order Details].ProductID = Products.ProductID INNER JOIN
                Categories ON Products.CategoryID = Categories.CategoryID INNER JOIN
                Customers ON Orders.CustomerID = Customers.CustomerID INNER JOIN
                Suppliers ON Products.SupplierID = Suppliers.SupplierID LEFT OUTER JOIN
                Config ON Orders.EmployeeID = Config.EmployeeID"
    ''' <summary>
    ''' Find clicks a button on this report form, so it must be assigned before Find is pressed.
    ''' Otherwise the call throws, and the error ends up in the caption.
    ''' </summary>
    Friend FormAdvReportName As FormAdvReport

    Private Sub ComboBoxMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMain.SelectedIndexChanged
        Try
            ' DisplayMember and ValueMember are set after the data source and name columns of the
            ' query just run. Index 0 means no filter and empties the list.
            Select Case ComboBoxMain.SelectedIndex
                Case 0
                    ComboBoxSQL.DataSource = Nothing
                    ComboBoxSQL.Items.Clear()
                    Exit Sub
                Case 1
                    queryString = "SELECT   SupplierID, CompanyName FROM Suppliers"
                    fillOrders(queryString)
                    ComboBoxSQL.DisplayMember = "CompanyName"
                    ComboBoxSQL.ValueMember = "SupplierID"
                Case 2
                    ' Button1_Click repeats this CASE expression in its case 2 filter, so both
                    ' must stay identical or the chosen value won't match. Every category row
                    ' with a path is grouped.
                    queryString = "select pf.topCategoryName from (SELECT case when dbo.fn_find('\', CategoryName2, 1)=0 then CategoryName2 else SUBSTRING(CategoryName2,0, dbo.fn_find('\', CategoryName2, 1)) end as topCategoryName  FROM Categories where CategoryName2 IS NOT NULL ) pf  GROUP BY  pf.topCategoryName ORDER BY pf.topCategoryName "
                    fillOrders(queryString)
                    ComboBoxSQL.DisplayMember = "topCategoryName"
                    ComboBoxSQL.ValueMember = "topCategoryName"
                Case 3
                    ' Takes the text between the first and second separator positions. With
                    ' positions 5 and 11, it starts at 6 with length 11 - 5 - 1 = 5. The WHERE
                    ' drops names where that length isn't positive. Grouping is by the full name,
                    ' so one segment can be listed more than once.
                    queryString = "SELECT   SUBSTRING(CategoryName2, dbo.fn_find('\', CategoryName2, 1) + 1, dbo.fn_find('\', CategoryName2, 2) - dbo.fn_find('\', 
                    CategoryName2, 1) - 1) AS [2ndCate]
                    FROM      Categories
                    WHERE   (CategoryName2 IS NOT NULL) AND (dbo.fn_find('\', CategoryName2, 2) - dbo.fn_find('\', CategoryName2, 1) - 1 > 0)
                    GROUP BY CategoryName2
                    ORDER BY CategoryName2"
                    fillOrders(queryString)
                    ComboBoxSQL.DisplayMember = "2ndCate"
                    ComboBoxSQL.ValueMember = "2ndCate"
                Case 4
                    queryString = "SELECT CategoryID, CategoryName FROM Categories  ORDER BY CategoryName2"
                    fillOrders(queryString)
                    ComboBoxSQL.DisplayMember = "CategoryName"
                    ComboBoxSQL.ValueMember = "CategoryID"
                Case 5
                    ' The display text joins phone and company name, while the value stays
                    ' CustomerID for the numeric filter in Find.
                    queryString = " SELECT   CustomerID, CustomerID, Phone + '  -  ' +  CAST( CompanyName as varchar) as CompanyName FROM      Customers"
                    fillOrders(queryString)
                    ComboBoxSQL.DisplayMember = "CompanyName"
                    ComboBoxSQL.ValueMember = "CustomerID"
                Case 6
                    ' Lists the distinct values of the Group key that fn_parsejson reads from each
                    ' customer's fjson. One alias serves as both display and value.
                    queryString = "SELECT   dbo.fn_parsejson(fjson, N'Group') AS 客户类型 FROM Customers GROUP BY dbo.fn_parsejson(fjson, N'Group') ORDER BY 客户类型"
                    fillOrders(queryString)
                    ComboBoxSQL.DisplayMember = "客户类型"
                    ComboBoxSQL.ValueMember = "客户类型"
                Case 7
                    queryString = "SELECT   EmployeeID, UserID FROM Config ORDER BY EmployeeID"
                    fillOrders(queryString)
                    ComboBoxSQL.DisplayMember = "UserID"
                    ComboBoxSQL.ValueMember = "EmployeeID"
                Case 8
                    queryString = "SELECT     Region FROM Customers where Region is not null and Region<>'' Group by Region order by Region"
                    fillOrders(queryString)
                    ComboBoxSQL.DisplayMember = "Region"
                    ComboBoxSQL.ValueMember = "Region"
            End Select
        Catch ex As Exception
            Me.Text = "错误" & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Shows FormLoading and pumps pending messages so it can paint before the blocking query.
    ''' Every exception is swallowed, so the loading form is closed at the end.
    ''' </summary>
    Private Sub fillOrders(ByVal sqlstr As String)
        FormLoading.Show()
        My.Application.DoEvents()

        Try
            ' An empty string skips the query. A failing query gives Nothing, which leaves the
            ' list empty.
            If sqlstr.Length > 0 Then
                Dim ordersadp As DataTable = GetData(sqlstr, False)
                ' The old source is detached before Clear because Items can't be cleared while a
                ' DataSource is bound.
                ComboBoxSQL.DataSource = Nothing
                ComboBoxSQL.Items.Clear()
                ComboBoxSQL.DataSource = ordersadp
            End If
        Catch ex As Exception
        End Try

        FormLoading.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        Try
            ' Every non-zero case keeps the inner-join FROM clause, while case 0 blanks both
            ' strings. Numeric ids are appended as they are. Text values get their single quotes
            ' doubled and are wrapped in N'...'.
            FormAdvReportsqlstrAdv = sql_INNER_JOIN
            Select Case ComboBoxMain.SelectedIndex
                Case 0
                    FormAdvReportsqlstrAdv = ""
                    FormAdvReportsqlstrAdvWhere = ""
                Case 1
                    ' With nothing selected, SelectedValue is Nothing, so ToString throws. The
                    ' message then goes to the caption and no filter is set.
                    FormAdvReportsqlstrAdvWhere = " Products.SupplierID=" & ComboBoxSQL.SelectedValue.ToString()
                Case 2
                    FormAdvReportsqlstrAdvWhere = " (CASE WHEN dbo.fn_find('\', CategoryName2, 1) 
                = 0 THEN CategoryName2 ELSE SUBSTRING(CategoryName2, 0, dbo.fn_find('\', CategoryName2, 1)) 
                END)=N'" & ComboBoxSQL.SelectedValue.ToString.Replace("'", "''") & "'"
                Case 3
                    FormAdvReportsqlstrAdvWhere = " (CategoryName2 IS NOT NULL) AND (dbo.fn_find('\', CategoryName2, 2) - dbo.fn_find('\', CategoryName2, 1) - 1 > 0)
and  (SUBSTRING(CategoryName2, dbo.fn_find('\', CategoryName2, 1) + 1, dbo.fn_find('\', CategoryName2, 2) - dbo.fn_find('\', 
                    CategoryName2, 1) - 1))=N'" & ComboBoxSQL.SelectedValue.ToString.Replace("'", "''") & "'"
                Case 4
                    FormAdvReportsqlstrAdvWhere = " Products.CategoryID =" & ComboBoxSQL.SelectedValue.ToString()
                Case 5
                    FormAdvReportsqlstrAdvWhere = " Orders.CustomerID =" & ComboBoxSQL.SelectedValue.ToString()
                Case 6
                    FormAdvReportsqlstrAdvWhere = " dbo.fn_parsejson(Customers.fjson, N'Group') = N'" & ComboBoxSQL.SelectedValue.ToString().Replace("'", "''") & "'"
                Case 7

                    FormAdvReportsqlstrAdvWhere = " Orders.EmployeeID =" & ComboBoxSQL.SelectedValue.ToString()
                Case 8
                    FormAdvReportsqlstrAdvWhere = " Customers.Region = N'" & ComboBoxSQL.SelectedValue.ToString().Replace("'", "''") & "'"
            End Select
            ' Clicks the report form's month button only after both strings are set, so its
            ' handler runs with the new values.
            FormAdvReportName.ButtonOrderMonthF.PerformClick()
        Catch ex As Exception
            Me.Text = "错误" & ex.Message
        End Try
    End Sub

    Private Sub FormWidgetAdvReport_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    ''' <summary>
    ''' Returns both shared strings to the empty state that case 0 sets.
    ''' </summary>
    Private Sub FormWidgetAdvReport_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        FormAdvReportsqlstrAdv = ""
        FormAdvReportsqlstrAdvWhere = ""
    End Sub
End Class
End Namespace
