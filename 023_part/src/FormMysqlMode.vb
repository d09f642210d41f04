' Loads MySQL query results into the form's grid and copies the grid's visible cells to the
' clipboard as tab-separated text. Each menu handler rebuilds the connection string from the host
' text box and passes a fixed or user-entered query to GridViewMysql. GridViewMysql gets a table
' from GetDataMysql and rebinds the grid. GetDataMysql shows errors in message boxes instead of
' throwing, so the grid is rebound even when the query fails.
Imports MySql.Data.MySqlClient
Imports System.Text

Public Class FormMysqlMode
    Public BritelixCon As String = "server=localhost;uid=dbuser;pwd=YOUR_PASSWORD;database=bohaosupermarket"   '计算机簿处理SQL

    Private Sub FormMysqlMode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    Protected Sub GridViewMysql(Optional ByVal sqlstr As String = "SELECT * FROM ps_product LIMIT 100", Optional ByVal connectionString As String = "server=db.example;uid=sa;pwd=YOUR_PASSWORD;database=pres") ' Order_DetailsDataGridView要求修改

        ' When the query fails, the returned table is usually empty, so the grid is cleared rather
        ' than keeping its old rows.
        Dim dt As DataTable = GetDataMysql(sqlstr, connectionString)

        ' The grid is unbound first because Rows.Clear on a data-bound grid throws.
        Order_DetailsDataGridView.DataSource = Nothing
        Order_DetailsDataGridView.Rows.Clear()
        Order_DetailsDataGridView.DataSource = dt     '调用函数绑定到控件

    End Sub
    Function GetDataMysql(ByVal queryString As String, Optional ByVal connectionString As String = "") As DataTable
        '定义一个DataTable用于返回结果集到DataGrid控件中
        Dim dt As DataTable = New DataTable()
        ' Fill opens the closed connection itself and closes it again when it finishes.
        Try
            '生成一个MySqlConnection控件，使用指定的连接串
            Dim sqlConnection As MySqlConnection = New MySqlConnection(connectionString)

            '生成一个MySqlDataAdapter控件，指定sql语句及连接信息，返回数据集
            Dim dataAdapter As MySqlDataAdapter = New MySqlDataAdapter(queryString, sqlConnection)

            '用MySqlDataAdapter控件将结果集填充到DataTable中，这个DataTable用于返回
            dataAdapter.Fill(dt)

        Catch myerror As MySqlException
            ' Only error numbers 0 and 1045 get a message; any other MySqlException is swallowed
            ' without feedback.
            Select Case myerror.Number
                Case 0
                    MessageBox.Show("Cannot connect to server. Contact administrator")
                Case 1045
                    MessageBox.Show("Invalid username/password, please try again")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' After an error, dt holds whatever rows Fill loaded before failing, often none.
        Return dt
    End Function

    Private Sub bohao商品表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles bohao商品表ToolStripMenuItem.Click
        ' The string is rebuilt on each click, so a changed host box takes effect; the host text
        ' is inserted exactly as typed.
        BritelixCon = "server=" & Me.txtHost.Text & ";uid=dbuser;pwd=YOUR_PASSWORD;database=bohaosupermarket"   '计算机簿处理SQL

        ' The aliases become the grid headers, and the empty literals show as blank columns.
        GridViewMysql("SELECT ArticuloID,CodigoBarra,concat(NombreES,' ',NombreCN) as 名称,PrecioCoste as 进价,PrecioDetalle as 卖价,'' as F,'' as G,'' as H,Precio1,Descuento as 折扣,'' as K,Precio2,Precio3 FROM articulo", BritelixCon)
    End Sub

    Private Sub bohao客户表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles bohao客户表ToolStripMenuItem.Click
        BritelixCon = "server=" & Me.txtHost.Text & ";uid=dbuser;pwd=YOUR_PASSWORD;database=bohaosupermarket"   '计算机簿处理SQL

        GridViewMysql("SELECT * FROM cliente", BritelixCon)
    End Sub
   
    Private Sub 自定义SQLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 自定义SQLToolStripMenuItem.Click
        BritelixCon = "server=" & Me.txtHost.Text & ";uid=dbuser;pwd=YOUR_PASSWORD;database=bohaosupermarket"   '计算机簿处理SQL

        ' Cancelling the prompt returns an empty string, which is still sent as the query.
        Dim numval = InputBox("输入语句", "输入语句", "SELECT * FROM cliente")
        GridViewMysql(numval, BritelixCon)
    End Sub

    #Region "复制"
    Private Sub 复制数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 复制数据ToolStripMenuItem.Click
        全选复制表格(Order_DetailsDataGridView)
    End Sub

    ''' <summary>
    ''' Each row becomes one line with every visible cell followed by a tab. For example, visible
    ''' cells "A" and "B" give "A", tab, "B", tab, CRLF.
    ''' </summary>
    Public Sub 全选复制表格(ByVal DataGridView1 As DataGridView)
        Dim copyStr As New StringBuilder()
        Dim FCol, FRow As Integer
        For FRow = 0 To (DataGridView1.Rows.Count - 1)
            For FCol = 0 To (DataGridView1.Columns.Count - 1)
                If DataGridView1.Columns(FCol).Visible = True Then '我加的，为了屏蔽隐藏列
                    ' DBNull cells become empty text; IIf evaluates both branches before choosing
                    ' one.
                    Dim copyText As String = IIf(DataGridView1(FCol, FRow).Value Is DBNull.Value, "", DataGridView1(FCol, FRow).Value)

                    copyStr.Append(copyText & vbTab)

                End If

            Next
            copyStr.Append(vbCrLf)
        Next
        ' Clipboard.SetText rejects an empty string: with no rows nothing is copied.
        If copyStr.Length > 0 Then My.Computer.Clipboard.SetText(copyStr.ToString)
    End Sub
    #End Region
End Class
