Imports MiniExcelLibs

Namespace DORVOLIO
''' <summary>
''' The order and price files that the import screens read (FormFXmain, FormBosonMain, FormSageMain,
''' FormAmzonMain, FormCus01Main, FormPurchaseDirect): a .csv file or the sheets of an Excel
''' workbook (.xlsx) as tables, the first row giving the column names. The last error is kept in
''' Session_lastErrMsg.
''' </summary>
Public NotInheritable Class ClassFiles
    ''' <summary>The file an import screen has read.</summary>
    Public Shared Session_tbOrderBatch As DataSet
    ''' <summary>The scratch-card lines of FormBosonMain.</summary>
    Public Shared Session_tbScratchCard As DataTable
    Public Shared Session_lastErrMsg As String
    ''' <summary>The rows an import screen could not take, shown in its grid after the import.</summary>
    Public Shared Session_tbExp As DataTable

    ''' <summary>A .csv file as the one table of a DataSet; Nothing when it cannot be read.</summary>
    Public Shared Function ReadFile(fileName As String, 显示错误 As Boolean) As DataSet
        Session_lastErrMsg = ""
        Try
            Dim ds As New DataSet
            ds.Tables.Add(MiniExcel.QueryAsDataTable(fileName, useHeaderRow:=True, excelType:=ExcelType.CSV))
            Return ds
        Catch ex As Exception
            Return 错误(ex, 显示错误)
        End Try
    End Function

    ''' <summary>The sheet names of a workbook; Nothing when it cannot be read.</summary>
    Public Shared Function ExcelSheetName(fileName As String, 显示错误 As Boolean) As ArrayList
        Session_lastErrMsg = ""
        Try
            Return New ArrayList(MiniExcel.GetSheetNames(fileName))
        Catch ex As Exception
            Return 错误(ex, 显示错误)
        End Try
    End Function

    ''' <summary>The given sheets of a workbook, one table each in that order; Nothing when it cannot be read.</summary>
    Public Shared Function ExcelDataSource(fileName As String, sheets As ArrayList, 显示错误 As Boolean) As DataSet
        Session_lastErrMsg = ""
        Try
            Dim ds As New DataSet
            For Each sheet As String In sheets
                Dim table = MiniExcel.QueryAsDataTable(fileName, useHeaderRow:=True, sheetName:=sheet)
                table.TableName = sheet
                ds.Tables.Add(table)
            Next
            Return ds
        Catch ex As Exception
            Return 错误(ex, 显示错误)
        End Try
    End Function

    ''' <summary>All sheets of a workbook (.xlsx), one table each; Nothing when it cannot be read.</summary>
    Public Shared Function ImportExcel(fileName As String, serviceProvider As IServiceProvider, 显示错误 As Boolean) As DataSet
        Dim sheets = ExcelSheetName(fileName, 显示错误)
        If sheets Is Nothing Then Return Nothing
        Return ExcelDataSource(fileName, sheets, 显示错误)
    End Function

    ''' <summary>
    ''' A text file of rows (an Amazon report: tab-separated, or split by 分隔符 when one is given), the
    ''' first row giving the column names, as the file read (Session_tbOrderBatch) and the grid's rows;
    ''' the box shows the file's folder. Gives the table; Nothing when it cannot be read.
    ''' </summary>
    Public Shared Function loadTxt2DGV(fileName As String, dgv As DataGridView, textBox As TextBox, 分隔符 As String) As DataTable
        Session_lastErrMsg = ""
        Try
            Dim sep = If(String.IsNullOrEmpty(分隔符), ControlChars.Tab, 分隔符(0))
            Dim lines = IO.File.ReadAllLines(fileName).Where(Function(l) l.Length > 0).ToList()
            Dim table As New DataTable(IO.Path.GetFileNameWithoutExtension(fileName))
            For Each name In lines(0).Split(sep)
                table.Columns.Add(If(name = "" OrElse table.Columns.Contains(name), "Column" & table.Columns.Count, name))
            Next
            For Each line In lines.Skip(1)
                table.Rows.Add(line.Split(sep).Take(table.Columns.Count).Cast(Of Object).ToArray())
            Next
            Session_tbOrderBatch = New DataSet
            Session_tbOrderBatch.Tables.Add(table)
            dgv.DataSource = table
            textBox.Text = IO.Path.GetDirectoryName(fileName)
            Return table
        Catch ex As Exception
            Return 错误(ex, False)
        End Try
    End Function

    Private Shared Function 错误(ex As Exception, 显示错误 As Boolean) As Object
        Session_lastErrMsg = ex.Message
        If 显示错误 Then MsgBox(ex.Message)
        Return Nothing
    End Function
End Class
End Namespace
