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

    Private Shared Function 错误(ex As Exception, 显示错误 As Boolean) As Object
        Session_lastErrMsg = ex.Message
        If 显示错误 Then MsgBox(ex.Message)
        Return Nothing
    End Function
End Class
End Namespace
