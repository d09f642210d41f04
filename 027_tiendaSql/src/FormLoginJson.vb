' Edits one employee's row in the Config table: a web flag that is saved as soon as its checkbox
' changes, and login and pricing settings that are kept as a JSON text in the fjson column. On
' load the form reads both values, fills the controls, then lists the categories with their EDG1
' to EDG4 values from each category's own JSON. That list is run by a background thread that hands
' the query back to the UI thread through Invoke. Button1 rebuilds the JSON from the controls,
' writes it back and closes the form.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.Models

Namespace tienda_Sql
Public Class FormLoginJson
    Inherits Form
    ''' <summary>
    ''' Used as the EmployeeID in every Config query, so it must be set before the form loads.
    ''' </summary>
    Friend Edit_CustomerID As String
    Friend Edit_CustomerName As String
    Dim fjson As String = ""
    Private CusSqlStrIndex(26) As String
    Private CusSqlStr(26) As String
    Dim prn_string As String
    Dim prn_string_head As String = My.Settings.CompanyName
    Dim prn_string_head2 As String
    Friend sqlstr As String = "" 'Fill Datagridview
    Friend sqlstr0 As String = ""
    Friend sqlstr1 As String = ""
    Friend sqlstr2 As String = ""
    Friend sqlstr3 As String = ""
    Friend title As String = ""
    Friend exitme As Boolean = False
    ''' <summary>
    ''' Resolved from the application's service provider when the form is built; sql_tb3 runs its
    ''' query through this state's fsql.
    ''' </summary>
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)
    Private Sub CheckBoxWebaut_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxWebaut.CheckedChanged
        SQL_quiry1("update Config set  [webaut]=" + If(CheckBoxWebaut.Checked, "1", "0").ToString + " where [EmployeeID]=" & Edit_CustomerID, True, False)
    End Sub
    Private Sub FormLoginJson_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Try
            CheckBoxWebaut.SuspendLayout()
            ' Setting Checked raises CheckBoxWebaut_CheckedChanged only when the value changes,
            ' which writes the same value straight back to Config.
            CheckBoxWebaut.Checked = CBool(SQL_quiry1("SELECT  [webaut]   FROM  [Config] where [EmployeeID]=" & Edit_CustomerID, True, False))
            CheckBoxWebaut.ResumeLayout()
        Catch ex As Exception
            ' Reached when the select fails, for example when the webaut column does not exist
            ' yet. The column is added and each row is set from whether UserPW is null, while the
            ' checkbox stays unchanged for this load.
            SQL_quiry1("alter table [Config] add [webaut] bit DEFAULT 1;", False, False)
            SQL_quiry1("update [Config] set [webaut]=1 where UserPW is not null;update [Config] set [webaut]=0 where UserPW is  null", False, False)
        End Try
        fjson = SQL_quiry1("SELECT  [fjson]   FROM  [Config] where [EmployeeID]=" & Edit_CustomerID, True, False)
        fjson = "{" & fjson & "}"
        ' Accepts a stored value with or without its own braces: {"app":"True"} becomes
        ' {{"app":"True"}} and then {"app":"True"} again.
        fjson = fjson.Replace("{{", "{").Replace("}}", "}")
        Dim Json1 As JObject = CType(JsonConvert.DeserializeObject(fjson), JObject)
        ' An empty object has no values, so the controls keep their designer defaults.
        If Json1 IsNot Nothing And Json1.HasValues Then
            CheckBoxAutApp.Checked = CBool(Json1("app"))
            TextBoxUSERNAME.Text = CStr(Json1("username"))
            MaskedTextBoxPW.Text = CStr(Json1("pw"))
            ' Each optional key has its own Try, so a missing or invalid value leaves only that
            ' control unchanged.
            Try
                NumericUpDown1.Value = CDec(Json1("price"))
            Catch ex As Exception

            End Try
            Try
                CheckBox1.Checked = CBool(Json1("EDInc"))
            Catch ex As Exception

            End Try

            Try
                NumericUpDown2.Value = CDec(Json1("EDG"))
            Catch ex As Exception

            End Try
        End If
        ' Replaces any stored username with the name passed in by the caller.
        TextBoxUSERNAME.Text = Edit_CustomerName
        sqlstr3 = " SELECT CategoryName,dbo.fn_parsejson(fjson, N'EDG1') AS EDG1,dbo.fn_parsejson(fjson, N'EDG2') AS EDG2,dbo.fn_parsejson(fjson, N'EDG3') AS EDG3,dbo.fn_parsejson(fjson, N'EDG4') AS EDG4  FROM Categories GROUP BY CategoryID, CategoryName, CategoryName2,fjson ORDER BY CategoryID"
        ButtonRefresh3()
    End Sub

    Private Sub ButtonRefresh3()
        If sqlstr3.Length > 0 Then
            sqlstr = sqlstr3
            downloadDatas3()
        End If
    End Sub

    Private Delegate Sub Delegate_sql_tb3()

    Private Sub Start_Delegate_sql_tb3()
        Try
            ' Invoke blocks this worker until sql_tb3 has finished on the UI thread, so the query
            ' itself runs there. Errors, such as those raised after the form has closed, are
            ' ignored.
            Invoke(New Delegate_sql_tb3(AddressOf sql_tb3))
        Catch ex As Exception
        End Try
    End Sub

    Friend Sub downloadDatas3()
        DataGridView1.Visible = True
        Dim thd As New Threading.Thread(New Threading.ThreadStart(AddressOf Start_Delegate_sql_tb3))
        thd.IsBackground = True '线程随窗口关闭而关闭
        thd.Start()
    End Sub

    Private Sub sql_tb3()
        Try
            If title.Length > 0 Then Text = title
            If sqlstr.Length = 0 And sqlstr3.Length = 0 Then Exit Sub
            ' sqlstr3 takes priority over any query already in sqlstr.
            If sqlstr3.Length > 0 Then sqlstr = sqlstr3
            Dim dt As DataTable
            Try
                ' Clearing the rows can throw while a data source is still bound, so failures here
                ' are ignored.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
            Catch ex As Exception
            End Try
            sqlstr = ModuleMain.AdvJSON(sqlstr, True)
            dt = _state.fsql.Ado.ExecuteDataTable(sqlstr, Nothing)
            DataGridView1.DataSource = dt
            Cursor = Cursors.Arrow
            multi_leng_str.Trans_DataGridHeaderText(DataGridView1, My.Settings.Language, False)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DialogResult = DialogResult.Yes
        ' Booleans are stored as the quoted text "True" or "False", which CBool reads back on
        ' load.
        fjson = "{""app"":""" & CheckBoxAutApp.Checked & """"
        fjson = fjson & ",""username"":" & JsonConvert.ToString(TextBoxUSERNAME.Text.ToLower)
        fjson = fjson & ",""pw"":" & JsonConvert.ToString(MaskedTextBoxPW.Text.ToLower)

        ' Invariant culture keeps a decimal point, so 12,5 typed under a comma culture is written
        ' as 12.5 and stays valid JSON.
        fjson = fjson & ",""price"":" & NumericUpDown1.Value.ToString(Globalization.CultureInfo.InvariantCulture) & ""
        fjson = fjson & ",""EDG"":" & NumericUpDown2.Value.ToString(Globalization.CultureInfo.InvariantCulture) & ""
        fjson = fjson & ",""EDInc"":""" & CheckBox1.Checked & """}"
        ' Doubling single quotes keeps the JSON inside the SQL literal: O'Brien is written as
        ' O''Brien.
        SQL_quiry1("update Config set  [fjson]='" & fjson.Replace("'", "''") & "' where [EmployeeID]=" & Edit_CustomerID, True, False)
        Close()
    End Sub
End Class
End Namespace
