Imports System.Data.SqlClient

Namespace tienda_Sql
' The module's values and helpers of the reports that the forms name and no file of the program held:
' the advanced report's filter, the employee's password for the exports, the product editor, and the
' grids filled from a query with translated headers.
Partial Module ModuleMain

    ''' <summary>
    ''' The advanced report's filter (FormWidgetAdvReport): the FROM clause with the joins the filter
    ''' needs, and the condition FormAdvReport puts before the report's own WHERE ("" for none).
    ''' </summary>
    Friend FormAdvReportsqlstrAdv As String = ""
    Friend FormAdvReportsqlstrAdvWhere As String = ""

    ''' <summary>The first column of a line of the printed sales by category (FormAdvReport.PrnDay).</summary>
    Friend pid As String = ""

    ''' <summary>
    ''' A password under which an employee exports the reports without being asked again (none set:
    ''' every employee with a password is asked for it).
    ''' </summary>
    Friend superPW As String = ""

    ''' <summary>
    ''' The password of the employee who logged in (Config.UserPW of 当前用户), which the reports ask
    ''' for again before an export; "" when he has none.
    ''' </summary>
    Friend ReadOnly Property EmployePW As String
        Get
            Using cnn As New SqlConnection(ConPublic.ConnectionString), cmd As New SqlCommand("SELECT UserPW FROM Config WHERE EmployeeID = @EmployeeID", cnn)
                cmd.Parameters.AddWithValue("@EmployeeID", 当前用户.EmployeeID)
                cnn.Open()
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Get
    End Property

    ''' <summary>
    ''' Opens the product editor (FormProductDetails) on the product with this code (UserCode) or,
    ''' without one, this ProductID; 新建 opens it on a new product instead.
    ''' </summary>
    Friend Sub 商品编辑(UserCode As String, ProductID As String, PID As String, 新建 As Boolean)
        ' The form's own instance, which its dialogs (DialogProductCateforie2) read; a new one each time.
        With FormProductDetails
            .ProduceAdd_status = 新建
            .Edit_Usercode = UserCode
            .Edit_Pcode = ProductID
            .Edit_PID = PID
            .ShowDialog()
            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Fills the grid with the rows of the query, run on the database of strConn (the program's own
    ''' when ""), with the query's parameters if any, and translates its headers (翻译隐藏列: also the
    ''' hidden columns'). Returns how many rows in how long, or the error when the query fails.
    ''' </summary>
    Friend Function dgv填充数据并翻译(dgv As DataGridView, sql As String, strConn As String, 参数 As SqlParameter(), 翻译隐藏列 As Boolean) As String
        Dim starttime = Now
        Try
            Dim dt As New DataTable
            Using cnn As New SqlConnection(If(String.IsNullOrEmpty(strConn), ConPublic.ConnectionString, strConn)), da As New SqlDataAdapter(sql, cnn)
                If 参数 IsNot Nothing Then da.SelectCommand.Parameters.AddRange(参数)
                da.Fill(dt)
            End Using
            dgv.DataSource = dt
            DORVOLIO.i18nExtensions.翻译DGV(dgv, 翻译隐藏列)
            Return " " & dt.Rows.Count & " " & 花费时间(starttime)
        Catch ex As Exception
            Return " " & ex.Message
        End Try
    End Function

End Module
End Namespace
