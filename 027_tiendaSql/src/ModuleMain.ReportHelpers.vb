Imports Microsoft.Extensions.DependencyInjection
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
    ''' Opens the product editor (FormProductEditor20, the editor that loads a product by these) on
    ''' the product with this code (UserCode) or, without one, this ProductID; 新建 opens it on a new
    ''' product instead. Returns when the editor closes.
    ''' </summary>
    Friend Sub 商品编辑(UserCode As String, ProductID As String, PID As String, 新建 As Boolean)
        Using f = App.serviceProvider.GetRequiredService(Of FormProductEditor20)()
            f.ProduceAdd_status = 新建
            f.Edit_Usercode = UserCode
            f.Edit_Pcode = ProductID
            f.Edit_PID = PID
            f.ShowDialog()
        End Using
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

    ''' <summary>
    ''' Sets each property of 新值 in a row's fjson (as Fjsonadd does for one key): the row's fjson is
    ''' read with 查询, the properties are set, and 更新 writes it back with the JSON in the place of its
    ''' N'fjsonnew'; on the database of 连接字符串 (the program's own when Nothing).
    ''' </summary>
    Friend Sub FjsonaddII(新值 As Newtonsoft.Json.Linq.JObject, 查询 As String, 更新 As String, 连接字符串 As String)
        Try
            Using con As New SqlConnection(If(String.IsNullOrEmpty(连接字符串), ConPublic.ConnectionString, 连接字符串))
                con.Open()
                Dim 原 As String
                Using cmd As New SqlCommand(查询, con)
                    原 = Convert.ToString(cmd.ExecuteScalar())
                End Using
                Dim j As Newtonsoft.Json.Linq.JObject
                Try
                    j = If(String.IsNullOrWhiteSpace(原), New Newtonsoft.Json.Linq.JObject(), Newtonsoft.Json.Linq.JObject.Parse(原))
                Catch ex As Exception
                    j = New Newtonsoft.Json.Linq.JObject()
                End Try
                j.Merge(新值)
                Using cmd As New SqlCommand(更新.Replace("N'fjsonnew'", "@fjsonnew"), con)
                    cmd.Parameters.AddWithValue("@fjsonnew", j.ToString(Newtonsoft.Json.Formatting.None))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub

    ''' <summary>
    ''' A lines grid shows the child rows (over the designer's relation) of the document picked: Mono's BindingSource
    ''' does not follow the relation its designer names, and Mono's grid shows no rows that change once it is bound.
    ''' </summary>
    Friend Sub 显示子行(grid As DataGridView, lines As BindingSource, document As Object, relation As String)
        grid.DataSource = Nothing
        lines.DataSource = TryCast(document, DataRowView)?.CreateChildView(relation)
        grid.DataSource = lines
    End Sub

End Module
End Namespace
