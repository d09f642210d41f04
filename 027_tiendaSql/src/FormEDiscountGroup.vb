' Shows each Config row's employee discount settings in a grid and lets the user edit one
' employee's JSON settings. Loading the form sets the Config query and clicks Refresh. Clicking a
' grid row reads that row's fjson into the editing controls and sets the Categories query, which
' fills ListBox1. Both queries follow one pattern: a background thread only marshals sql_tb or
' sql_tb3 back onto the UI thread with Invoke, and the query then runs there through _state.fsql.
' The shared sqlstr field carries the query text, and Save rewrites the whole fjson value before
' refreshing.
Imports System.Collections.Concurrent
Imports DORVOLIO.Models
Imports Microsoft.Extensions.DependencyInjection
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Threading

Namespace tienda_Sql
Public Class FormEDiscountGroup

        Dim CusSqlStrIndex(26) As String
        Dim CusSqlStr(26) As String
        '打印设置
        Dim prn_string As String
        Dim prn_string_head As String = My.Settings.CompanyName
        Dim prn_string_head2 As String
        'sql查询语句
    Friend sqlstr As String = ""
    Friend sqlstr0 As String = ""
    Friend sqlstr1 As String = ""
    Friend sqlstr2 As String = ""
    Friend sqlstr3 As String = ""
    Friend title As String = ""

    Friend exitme As Boolean = False
    Dim fjson As String = "" '() json 字符串
    ''' <summary>
    ''' Resolved once when the form is built; its fsql object executes both the grid query and the
    ''' category query.
    ''' </summary>
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)()

    Public Sub New()
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub FormEDiscountGroup_Load(sender As Object, e As EventArgs) Handles Me.Load


        sqlstr0 = " SELECT   EmployeeID, UserID,dbo.fn_parsejson(fjson, N'EDG') AS 折扣, dbo.fn_parsejson(fjson, N'EDInc') AS 包含 FROM Config"
        ' The first load goes through the Refresh handler, so loading and refreshing share one
        ' path.
        Call ButtonRefresh.PerformClick()

    End Sub
    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click

        If (sqlstr0.Length > 0) Then
            sqlstr = sqlstr0
            downloadDatas()
        End If

            ' sqlstr3 stays empty until a grid row is clicked, so on the first load this does
            ' nothing.
            ButtonRefresh3()

    End Sub
    Private Delegate Sub Delegate_sql_tb()
    Private Sub Start_Delegate_sql_tb()
        Try
            ' The thread only hands sql_tb to the UI thread, so the query itself runs on the UI
            ' thread. Any exception from Invoke, such as one raised because the form has already
            ' closed, is swallowed.
            Me.Invoke(New Delegate_sql_tb(AddressOf sql_tb))
        Catch ex As Exception
        End Try
    End Sub


    '多线程下载函数
    Friend Sub downloadDatas()

        DataGridView1.Visible = True
        Dim t = New Thread(AddressOf Me.Start_Delegate_sql_tb)
        ' As a background thread it does not keep the process alive once the application's
        ' foreground threads end.
        t.IsBackground = True
        t.Start()

    End Sub
    Private Sub sql_tb()
        Try
            If (title.Length > 0) Then Me.Text = title
            If (sqlstr.Length = 0 And sqlstr0.Length = 0) Then
                Exit Sub
            End If
            ' Refresh may have set sqlstr to the category query before this marshalled call runs,
            ' so the grid query is taken again from sqlstr0.
            If (sqlstr0.Length > 0) Then sqlstr = sqlstr0

            TextBoxMsg.Text = "读取中..."

            Dim aTable0 As DataTable
            Try
                Me.DataGridView1.DataSource = Nothing
                Me.DataGridView1.Rows.Clear()
            Catch ex As Exception
            End Try

            sqlstr = AdvJSON(sqlstr, True)
            aTable0 = _state.fsql.Ado.ExecuteDataTable(sqlstr)
            Me.DataGridView1.DataSource = aTable0
                TextBoxMsg.Text = "记录行数:" & DataGridView1.RowCount
            Me.Cursor = Cursors.Arrow
            multi_leng_str.Trans_DataGridHeaderText(DataGridView1, My.Settings.Language, False)

        Catch ex As Exception
            TextBoxMsg.Text &= vbCrLf & vbCrLf & ex.Message
        End Try
    End Sub


    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If IsNumeric(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells("EmployeeID").Value) Then
                LabelCaID.Text = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells("EmployeeID").Value

                ' Only a numeric EmployeeID reaches this query, where it is concatenated into the
                ' SQL text.
                fjson = SQL_quiry1("SELECT  [fjson]   FROM  [Config] where [EmployeeID]=" & LabelCaID.Text, True, False)

                ' Wrapping and then collapsing doubled braces accepts both stored forms:
                ' "app":"True" becomes {"app":"True"}, while {"app":"True"} first becomes
                ' {{"app":"True"}} and then collapses back to one pair.
                fjson = "{" & fjson & "}"
                fjson = fjson.Replace("{{", "{").Replace("}}", "}")
                Dim objlog As JObject = JsonConvert.DeserializeObject(fjson)
                If (objlog IsNot Nothing And objlog.HasValues = True) Then
                    CheckBoxAutApp.Checked = objlog("app")
                        TextBoxUSERNAME.Text = objlog("username")
                        MaskedTextBoxPW.Text = objlog("pw")
                        ' Each of these assignments has its own Try. A missing key, an
                        ' unconvertible value or a number outside the NumericUpDown range then
                        ' leaves only that control unchanged, and the remaining keys are still
                        ' read.
                        Try
                            NumericUpDown1.Value = objlog("price")
                        Catch ex As Exception
                        End Try
                    Try
                        CheckBox1.Checked = objlog("EDInc")

                    Catch ex As Exception

                    End Try
                    Try
                        NumericUpDown2.Value = objlog("EDG")

                    Catch ex As Exception

                    End Try
                End If
            End If

            ' This is set even when the row has no numeric ID, so any cell click reloads the
            ' category list.
            sqlstr3 = " SELECT   CategoryID,CategoryName,CategoryName2, dbo.fn_parsejson(fjson, N'EDG1') AS EDG1,dbo.fn_parsejson(fjson, N'EDG2') AS EDG2,dbo.fn_parsejson(fjson, N'EDG3') AS EDG3,dbo.fn_parsejson(fjson, N'EDG4') AS EDG4  FROM Categories GROUP BY CategoryID, CategoryName, CategoryName2,fjson ORDER BY CategoryID"
            ButtonRefresh3()


        Catch ex As Exception
        End Try
        

    End Sub
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Booleans are concatenated as the quoted text True or False, and the row-click code reads
        ' them back in that form.
        fjson = "{""app"":""" & CheckBoxAutApp.Checked & """"

            fjson &= ",""username"":""" & TextBoxUSERNAME.Text.ToLower & """"
            ' The user name and password are both stored in lowercase.
            fjson &= ",""pw"":""" & MaskedTextBoxPW.Text.ToLower & """"

        ' Invariant culture keeps a dot as the decimal separator, so 12,5 entered under a comma
        ' locale is written as 12.5 and the JSON stays valid.
        fjson &= ",""price"":" & NumericUpDown1.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        fjson &= ",""EDG"":" & NumericUpDown2.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        fjson &= ",""EDInc"":""" & CheckBox1.Checked & """}"

        ' Single quotes are doubled for the SQL string literal. The whole fjson is replaced, so
        ' any keys other than these six are dropped from the row.
        SQL_quiry1("update Config set  [fjson]='" & fjson.Replace("'", "''") & "' where [EmployeeID]=" & LabelCaID.Text, True, False)
        ButtonRefresh.PerformClick()
    End Sub

    Private Sub ButtonRefresh3()

        If (sqlstr3.Length > 0) Then
            sqlstr = sqlstr3
            downloadDatas3()


        End If


    End Sub

    Private Delegate Sub Delegate_sql_tb3()
    Private Sub Start_Delegate_sql_tb3()
        Try
            Me.Invoke(New Delegate_sql_tb3(AddressOf sql_tb3))
        Catch ex As Exception
        End Try
    End Sub

    '多线程下载函数
    Friend Sub downloadDatas3()

        DataGridView1.Visible = True
        Dim t = New Thread(AddressOf Me.Start_Delegate_sql_tb3)

        t.IsBackground = True
        t.Start()


    End Sub
    Private Sub sql_tb3()
        Try
            If (title.Length > 0) Then Me.Text = title

            If (sqlstr.Length = 0 And sqlstr3.Length = 0) Then
                Exit Sub
            End If
            If (sqlstr3.Length > 0) Then sqlstr = sqlstr3

            sqlstr = AdvJSON(sqlstr, True)
            Dim aTable0 As DataTable
            aTable0 = _state.fsql.Ado.ExecuteDataTable(sqlstr)

            ' Each list item is a row of the category table, and only CategoryName is displayed.
            ListBox1.DataSource = aTable0
            ListBox1.DisplayMember = "CategoryName"
            Me.Cursor = Cursors.Arrow


            ' The grid's headers are processed again here, although this loader fills only the
            ' list box.
            multi_leng_str.Trans_DataGridHeaderText(DataGridView1, My.Settings.Language, False)


        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
