' Exports grid, list and query data to Excel, CSV, text and HTML files, and builds Italian
' FatturaElettronica XML invoices from order rows. GenExportFilename is the shared path builder
' used by ExpExcel, ExpExceljx, ExpExcel2007, ListToExcel2007 and the XML export. It reads the
' export root from the GlobalValue settings resolved from a ServiceProvider, so the static
' ServiceProvider property must be set before any overload that takes no provider is called. Excel
' and CSV output goes through MiniExcel, with the table style and auto-filter taken from the same
' settings, while the text and HTML exporters write their files themselves through a UTF-16
' StreamWriter. Callers get back the written path, or an empty string when the export is refused,
' cancelled or fails.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports DORVOLIO.API
Imports LYSoft.Libs
Imports MiniExcelLibs.OpenXml
Imports MiniExcelLibs
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports System.ComponentModel
Imports System.Xml
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports DORVOLIO.Winforms
Imports DORVOLIO.Extensions
Imports System.Linq
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Reporting.WinForms

Public Class ClassExpToFile
    ''' <summary>
    ''' Folder under the system temp directory that ExpExcelHtml and ExpHtml use for silent output,
    ''' in its EXP_SUP subfolder, instead of the GenExportFilename root.
    ''' </summary>
    Public Shared AppTempPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\RennonoPOS"
    Public Shared AutoExpPDFFilename As String = ""
    Public Shared AutoExpXLSFilename As String = ""

    ''' <summary>
    ''' The program's service container, set by the program at its start; the calls below that
    ''' take no ServiceProvider use it.
    ''' </summary>
    Public Shared Property ServiceProvider As ServiceProvider

    ''' <summary>
    ''' ExpExcel in the form the program calls it: the file name in fifth place, then the minimum
    ''' row count, two flags it no longer reads, the two silent modes, a text it no longer reads
    ''' and the footer grid.
    ''' </summary>
    Public Shared Function ExpExcel(exportToXlsxformat As Boolean, AddSimploFront As Boolean, Optional subDir As String = Nothing, Optional dgv As DataGridView = Nothing, Optional ByVal fileName As String = "", Optional ByVal miniRow As Integer = 1, Optional unused1 As Boolean = False, Optional unused2 As Boolean = False, Optional ByVal slient As Boolean = False, Optional slient2 As Boolean = False, Optional unused3 As String = "", Optional dgvFoot As DataGridView = Nothing) As String
        ' An empty subDir is turned into Nothing because If(subDir, "EXP_SUP") in the main
        ' overload only replaces Nothing. For example, subDir "" with slient set still lands in
        ' <export root>\EXP_SUP.
        Return ExpExcel(exportToXlsxformat, AddSimploFront, If(subDir = "", Nothing, subDir), dgv, ServiceProvider, fileName, miniRow, slient, slient2, dgvFoot)
    End Function

    ''' <summary>ExpExceljx in the form the program calls it, with the program's services.</summary>
    Public Shared Sub ExpExceljx(DataGridViewEXP As DataGridView, Optional ByVal FileName As String = "", Optional ByVal miniRow As Integer = 1, Optional ByVal slient As Boolean = False, Optional slient2 As Boolean = False)
        ExpExceljx(DataGridViewEXP, ServiceProvider, FileName, miniRow, slient, slient2)
    End Sub

    ''' <summary>
    ''' Saves a query's rows as FileName with its extension replaced: .csv when 是CSV, else .xlsx.
    ''' </summary>
    Public Shared Sub Sql2csv(ByVal queryString As String, ByVal ConnectionString As String, ByVal FileName As String, 是CSV As Boolean, Optional AddSimploFront As Boolean = False)
        ' The extension of FileName is dropped because SqlSaveAs appends its own. For example,
        ' "C:\out\sales.txt" becomes "C:\out\sales" and then "C:\out\sales.csv" when 是CSV is set.
        ' A bare name with no folder stays relative to the current directory. AddSimploFront is
        ' not passed on.
        SqlSaveAs(queryString, ConnectionString, Path.Combine(Path.GetDirectoryName(FileName), Path.GetFileNameWithoutExtension(FileName)), ServiceProvider, If(是CSV, ExcelType.CSV, ExcelType.XLSX))
    End Sub

    ''' <summary>
    ''' The Italian e-invoice of an order in the form the program calls it: the company's data as
    ''' twelve texts in ClientInfo's order (name, tax no., tax attribute, address, postcode, city,
    ''' region, country, PEC, e-mail, transmitter code, second tax no.).
    ''' </summary>
    Public Shared Function 意大利导出XML(OrderID As String, ConnectionString As String, MyTaxCalcForce2Dits As Boolean, 公司信息 As String()) As String
        ' 公司信息 needs at least twelve elements, or the indexing here raises
        ' IndexOutOfRangeException before the export's own error handling starts.
        Dim c As New Italia.ClientInfo With {.CompanyName = 公司信息(0), .TaxNo = 公司信息(1), .TaxNumberAtt = 公司信息(2), .Adress = 公司信息(3), .PostalCode = 公司信息(4), .City = 公司信息(5), .Region = 公司信息(6), .Country = 公司信息(7), .MyPEC = 公司信息(8), .MyEmail = 公司信息(9), .MyIdCodice = 公司信息(10), .TaxNo2 = 公司信息(11)}
        ' CInt raises on an OrderID that is not a number, also outside the target's Try. The
        ' machine name is passed as pcNameAndUid.
        Return 意大利电子发票导出XML(CInt(OrderID), ConnectionString, c, ServiceProvider, My.Computer.Name)
    End Function

    ''' <summary>
    ''' Builds &lt;root&gt;[\subPath][\subDir][\subDir2]\filename, creating folders on the way, and
    ''' returns the full path. For example, "a.xlsx" with subPath "EXP_SUP" and subDir "X" gives
    ''' &lt;root&gt;\EXP_SUP\X\a.xlsx. Any argument left as Nothing is skipped.
    ''' </summary>
    Public Shared Function GenExportFilename(filename As String, serviceProvider As ServiceProvider, Optional subPath As String = "EXP_PDF", Optional subDir As String = Nothing, Optional subDir2 As String = Nothing)
        Dim gs = serviceProvider.GetRequiredService(Of GlobalValue)()
        ' An empty export root is replaced by Desktop\EXP_PDF and written back into the shared
        ' settings object, so every later call in the same run sees that value.
        If String.IsNullOrEmpty(gs.appSetting.AfterCheckoutExportPath) Then
            gs.appSetting.AfterCheckoutExportPath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "EXP_PDF")
        End If
        If Not Directory.Exists(gs.appSetting.AfterCheckoutExportPath) Then
            ' A failure to create the root is swallowed here. CreatePathIfNotExists below still
            ' runs on the full path.
            Try
                Directory.CreateDirectory(gs.appSetting.AfterCheckoutExportPath)
            Catch ee As Exception
            End Try

        End If
        ' "EXP_PDF" is the default subPath and maps to no subfolder, so files asked for with the
        ' default land directly in the root.
        If subPath = "EXP_PDF" Then
            subPath = Nothing
        End If

        Dim p As String = gs.appSetting.AfterCheckoutExportPath
        If Not subPath Is Nothing Then
            p = Path.Combine(p, subPath)
        End If
        If Not subDir Is Nothing Then
            p = Path.Combine(p, subDir)
        End If
        If Not subDir2 Is Nothing Then
            p = Path.Combine(p, subDir2)

        End If
        p.CreatePathIfNotExists(False)

        ' If filename is already a rooted path, Path.Combine returns it unchanged and the folder
        ' built above is ignored. ListToExcel2007 relies on this when it passes a temp-file path.
        Return Path.Combine(p, filename)

    End Function

    ''' <summary>
    ''' Picks the target path (silent folders, the default export folder, or a save dialog), writes
    ''' XLSX through ExpExcel2007 or CSV through MiniExcel, and returns the final path. It returns
    ''' "" on a refusal, a cancel, an unknown extension or an error.
    ''' </summary>
    Public Shared Function ExpExcel(exportToXlsxformat As Boolean, AddSimploFront As Boolean, subDir As String, dgv As DataGridView, serviceProvider As ServiceProvider, Optional ByVal fileName As String = "", Optional ByVal miniRow As Integer = 1, Optional ByVal slient As Boolean = False, Optional slient2 As Boolean = False, Optional dgvFoot As DataGridView = Nothing, Optional ExportExcelToDefaultPath As Boolean = True, Optional AfterExportExcelLocatefile As Boolean = True) As String
        Dim gs = serviceProvider.GetRequiredService(Of GlobalValue)()
        ' With the default miniRow of 1, an empty grid is refused. Callers can raise the
        ' threshold.
        If dgv.RowCount < miniRow Then
            MessageBox.Show("没有记录不能导出数据", "导出", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return ""
        End If

        If slient Then

            ' "/" and ":" are replaced because Windows file names cannot contain them. The ".xls"
            ' added here becomes ".xlsx" further down. For example, "Sales 1/2" turns into
            ' <root>\EXP_SUP\Sales 1-2.xlsx.
            fileName = GenExportFilename(fileName.Replace("/", "-").Replace(":", "-") + ".xls", serviceProvider, If(subDir, "EXP_SUP")) 'want to return directly full file path
        ElseIf slient2 Then
            fileName = GenExportFilename(fileName.Replace("/", "-").Replace(":", "-") + ".xls", serviceProvider, If(subDir, "EXP_SUP_2"))
        Else
            'xlsx ext process:
            If ExportExcelToDefaultPath AndAlso exportToXlsxformat = True Then
                ' The default-folder branch opens no dialog and applies no subDir, so the file
                ' goes straight into the export root.
                fileName = GenExportFilename(fileName.Replace("/", "-").Replace(":", "-") + ".xlsx", serviceProvider)
            Else
                ' If the dialog is cancelled, fileName keeps the value passed in. A name with no
                ' extension then ends the call with "" at the extension check.
                Dim saveFileDialog1 As New SaveFileDialog
                If fileName.Length > 0 Then
                    saveFileDialog1.FileName = fileName.Replace("/", "-").Replace(":", "-")
                End If
                With saveFileDialog1
                    .AddExtension = True
                    .DefaultExt = "xlsx"
                    .Filter = "Excel2007文件(*.xlsx)|*.xlsx|CSV文件(*.csv)|*.csv"
                    .Title = "文件保存到"
                    If .ShowDialog() = DialogResult.OK Then
                        fileName = .FileName
                    End If
                End With
            End If

        End If

        ' Path.GetExtension includes the dot, e.g. ".xlsx". It returns "" for a name with no
        ' extension, which aborts the export.
        Dim fileext As String = Path.GetExtension(fileName)
        If fileext = "" Then Return ""
        Dim msg As String = ""
        If fileext = ".xls" Or fileext = ".XLS" Or fileext = ".xlsx" Or fileext = "xlsx" Or fileext = "XLSX" Then
            ' ExpExcel2007 always writes XLSX, so ".xls" names get an "x" appended. For example,
            ' "r.xls" becomes "r.xlsx".
            If fileext = ".xls" Or fileext = ".XLS" Then fileName += "x"
            Try
                ' ExpExcel2007 reports its own failures by returning a text that contains "Err"
                ' instead of throwing, which is why the result is checked for that substring. Any
                ' other result is the written path.
                msg = ExpExcel2007(dgv, serviceProvider, fileName, subDir, dgvFoot)
                If msg.Length > 0 AndAlso msg.IndexOf("Err") <> -1 Then
                    MsgBox("导出Excel文件出错。请联系 +34 900000000。 CODE：" & msg)
                    Return ""
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Return ""
            End Try
            ' The file is handed to Locatefile only for interactive exports with
            ' AfterExportExcelLocatefile set. Both silent modes skip it.
            If Not slient And Not slient2 AndAlso AfterExportExcelLocatefile Then Locatefile(fileName)
        ElseIf fileext = ".csv" Or fileext = ".CSV" Then
            ' The CSV branch writes the grid directly with MiniExcel, using the current UI
            ' culture, and overwrites any existing file. It skips ExpExcel2007, so no footer grid
            ' is added.
            Dim config = New OpenXmlConfiguration()
            config.Culture = Threading.Thread.CurrentThread.CurrentUICulture
            config.TableStyles = If(gs.appSetting.ExcelTableStylesNone, OpenXml.TableStyles.None, OpenXml.TableStyles.Default)
            config.AutoFilter = Not gs.appSetting.ExcelNoAutoFilter
            Dim config_ = config
            MiniExcel.SaveAs(fileName, dgv.ToDataTable(True, True), printHeader:=True, excelType:=ExcelType.CSV, configuration:=config_, overwriteFile:=True)
            If Not slient And Not slient2 AndAlso AfterExportExcelLocatefile Then Locatefile(fileName)
        Else
            Return ""
        End If
        Return fileName
    End Function

    ''' <summary>
    ''' The ACE 12 strings are for .xlsx files, and HDR=YES makes the first sheet row the column
    ''' names. The Import variants add IMEX=1 so that mixed-type columns are read as text.
    ''' </summary>
    Public Shared Function ConStrExcel12(filename As String) As String
        'xlsx:Data Source="data.xlsx";Provider=Microsoft.ACE.OLEDB.12.0;Extended Properties=Excel 12.0;
        Return String.Format("Provider=Microsoft.ACE.OLEDB.12.0;Data Source={0};Extended Properties='Excel 12.0 Xml; HDR=YES;'", filename)
    End Function
    Public Shared Function ConStrExcel12Import(filename As String) As String
        'xlsx:Data Source="data.xlsx";Provider=Microsoft.ACE.OLEDB.12.0;Extended Properties=Excel 12.0;
        Return String.Format("Provider=Microsoft.ACE.OLEDB.12.0;Data Source={0};Extended Properties='Excel 12.0 Xml; HDR=YES; IMEX=1;'", filename)
    End Function
    Public Shared Function ConStrExcel8Import(filename As String) As String
        Return String.Format("Provider=Microsoft.Jet.OLEDB.4.0;Data Source={0};Extended Properties='Excel 8.0;IMEX=1;'", filename)

    End Function
    Public Shared Function ConStrExcel8(filename As String) As String
        Return String.Format("Provider=Microsoft.Jet.OLEDB.4.0;Data Source={0};Extended Properties=Excel 8.0;", filename)

    End Function
    ''' <summary>
    ''' Writes the grid, plus any footer rows, to one XLSX sheet. It returns the path on success and
    ''' filename unchanged for an empty grid, which may be "". On an exception it returns a text
    ''' starting "ExpExcel2007 Err0:" rather than throwing.
    ''' </summary>
    Public Shared Function ExpExcel2007(dgv As DataGridView, serviceProvider As ServiceProvider, Optional ByVal filename As String = "", Optional subDir As String = Nothing, Optional dgvFoot As DataGridView = Nothing) As String

        Try
            Try


                If dgv.Rows.Count = 0 Then
                    Return filename
                End If


                'PROCESS HERE:datagridview to datatable ,FILL data AND WRITE data


                If filename.Length = 0 Then
                    ' With no name given, a timestamp-based "ds_…xlsx" name is placed through
                    ' GenExportFilename in the export root, or in its subDir subfolder.
                    filename = $"ds_{Now:yyyy-MM-HHmmss}.xlsx"
                    filename = GenExportFilename(filename, serviceProvider, "EXP_PDF", subDir)
                End If

                Dim gs = serviceProvider.GetRequiredService(Of GlobalValue)()

                ' EnableWriteNullValueCell set to False makes MiniExcel write no cell for null
                ' values, so those cells stay empty instead of holding a value.
                Dim config = New OpenXmlConfiguration() With {.TableStyles = If(gs.appSetting.ExcelTableStylesNone, OpenXml.TableStyles.None, OpenXml.TableStyles.Default), .AutoFilter = Not gs.appSetting.ExcelNoAutoFilter, .EnableWriteNullValueCell = False}

                Dim dt As DataTable = dgv.ToDataTable(True, True)
                'can Add Footer
                If dgvFoot IsNot Nothing AndAlso dgvFoot.DataSource IsNot Nothing Then
                    ' DataTable.Merge appends the footer rows below the grid rows. Columns are
                    ' matched by name, and footer columns the main table lacks are added to it.
                    dt.Merge(dgvFoot.ToDataTable(True, True))
                End If

                ' The positional arguments are: header row printed, sheet named "Sheet1", XLSX
                ' type, the config above, and overwrite of an existing file.
                MiniExcel.SaveAs(filename, dt, True, "Sheet1", ExcelType.XLSX, config, True)


            Catch ex As Exception
                Return "ExpExcel2007 Err0:" & ex.Message
            Finally

            End Try


        Finally
        End Try


        Return filename
    End Function
    ''' <summary>
    ''' The check is case-insensitive only through ToLower. For example, "BarCode" lowers to
    ''' "barcode", so the function returns False; "Price" returns True.
    ''' </summary>
    Shared Function 不是条码和编号列(列名 As String) As Boolean
        Return Not {"barcode", "usercode", "条码", "编号"}.Contains(列名.ToLower)
    End Function

    ''' <summary>
    ''' Saves a list of objects as an XLSX sheet. An empty list returns filename as given, which is
    ''' Nothing by default. On an error the function logs the message and returns a text starting
    ''' with "ToExcel2007 Err0:".
    ''' </summary>
    Public Shared Function ListToExcel2007(Of T)(list As IList(Of T), serviceProvider As ServiceProvider, Optional subDir As String = "", Optional filename As String = Nothing) As String

        Try


            Try



                If list.Count = 0 Then
                    Return filename
                End If


                ' When no name is given, Path.GetTempFileName creates an empty temp file and
                ' returns its full path. That path plus ".xlsx" is rooted, so GenExportFilename
                ' returns it unchanged. For example, "…\Temp\tmp1A2B.tmp" becomes
                ' "…\Temp\tmp1A2B.tmp.xlsx".
                filename = GenExportFilename(If(filename, Path.GetTempFileName()) & ".xlsx", serviceProvider, "EXP_PDF", subDir)

                Dim gs = serviceProvider.GetRequiredService(Of GlobalValue)()

                Dim config = New OpenXmlConfiguration() With {.TableStyles = If(gs.appSetting.ExcelTableStylesNone, OpenXml.TableStyles.None, OpenXml.TableStyles.Default), .AutoFilter = Not gs.appSetting.ExcelNoAutoFilter}


                MiniExcel.SaveAs(filename, list, True, "Sheet1", ExcelType.XLSX, config, True)


            Catch ex As Exception
                Dim ss = "ToExcel2007 Err0:" & ex.Message
                ' Errors are appended to logUpload.txt, a path relative to the process's current
                ' directory.
                My.Computer.FileSystem.WriteAllText("logUpload.txt", Now.ToString & vbCrLf & ss & vbCrLf, True)
                Return "ToExcel2007 Err0:" & ex.Message
            Finally

            End Try


        Finally
        End Try


        Return filename
    End Function
    ''' <summary>
    ''' Converts a list by serialising it to JSON and reading it back as a DataTable. Column names
    ''' come from the JSON property names, and Json.NET infers the column types from the JSON values
    ''' rather than from the declared property types.
    ''' </summary>
    Public Shared Function GenericToDataTable(Of T)(list As IList(Of T)) As DataTable
        Dim json As String = JsonConvert.SerializeObject(list)
        Dim dt As DataTable = CType(JsonConvert.DeserializeObject(json, (GetType(DataTable))), DataTable)
        Return dt
    End Function
    ''' <summary>
    ''' Builds one column per property that TypeDescriptor reports for T, in the same order, typed
    ''' by the declared property type. Each list item then becomes one row.
    ''' </summary>
    Public Shared Function ToDataTable(Of T)(data As IList(Of T)) As DataTable
        Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(GetType(T))
        Dim table As New DataTable()
        For i As Integer = 0 To props.Count - 1
            Dim prop As PropertyDescriptor = props(i)
            table.Columns.Add(prop.Name, prop.PropertyType)
        Next

        ' One array is reused for every item. Rows.Add copies the values into the new row, so
        ' overwriting the array for the next item leaves earlier rows intact.
        Dim values As Object() = New Object(props.Count - 1) {}
        For Each item As T In data
            For i As Integer = 0 To values.Length - 1
                values(i) = props(i).GetValue(item)
            Next
            table.Rows.Add(values)
        Next
        Return table
    End Function
    ''' <summary>
    ''' Writes the visible grid columns as tab-separated UTF-16 text. The first line is a tab and
    ''' the current time, then a header line, then one block per grid row. It shows a success
    ''' message only for interactive exports.
    ''' </summary>
    Public Shared Sub ExpExceljx(DataGridViewEXP As DataGridView, serviceProvider As ServiceProvider, Optional ByVal FileName As String = "", Optional ByVal miniRow As Integer = 1, Optional ByVal slient As Boolean = False, Optional slient2 As Boolean = False)

        If DataGridViewEXP.RowCount < miniRow Then
            MessageBox.Show("没有记录不能导出数据", "导出", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If


        If slient Then
            ' Silent exports always go to the fixed EXP_SUP or EXP_SUP_2 folder under the export
            ' root, with ".txt" appended. Unlike ExpExcel, this method takes no subDir.
            FileName = GenExportFilename(FileName.Replace("/", "-").Replace(":", "-") + ".txt", serviceProvider, "EXP_SUP")
        ElseIf slient2 Then
            FileName = GenExportFilename(FileName.Replace("/", "-").Replace(":", "-") + ".txt", serviceProvider, "EXP_SUP_2")
        Else
            Dim saveFileDialog1 As New SaveFileDialog
            If FileName.Length > 0 Then
                saveFileDialog1.FileName = FileName.Replace("/", "-").Replace(":", "-")
            End If
            With saveFileDialog1
                .AddExtension = True
                .DefaultExt = "txt"
                .Filter = "txt文件(*.txt)|*.txt"
                .Title = "文件保存到"
                If .ShowDialog() = DialogResult.OK Then
                    FileName = .FileName
                End If
            End With
        End If

        Dim SubFileName As String
        ' Right takes the last four characters. For example, "C:\out\r.txt" gives ".txt". A
        ' cancelled dialog with an empty name gives "" and ends the call. A cancelled dialog with
        ' the name "report" gives "port", which falls through to the final Exit Sub without
        ' writing.
        SubFileName = Right(FileName, 4)
        If SubFileName = "" Then Exit Sub

        If SubFileName = ".txt" Or SubFileName = ".TXT" Then
            ' FileMode.Create replaces any existing file of that name.
            Dim FS As New FileStream(FileName, FileMode.Create)
            Dim mystream As New StreamWriter(FS, Encoding.Unicode)
            Dim i As Integer, j As Integer
            mystream.WriteLine(vbTab & Date.Now)
            Dim mystr As String
            mystr = ""
            ' Only visible columns are written, each header followed by a tab, so the header line
            ' ends with a trailing tab.
            For i = 0 To DataGridViewEXP.Columns.Count - 1
                If DataGridViewEXP.Columns(i).Visible Then
                    mystr = DataGridViewEXP.Columns(i).HeaderText
                    mystream.Write(mystr & vbTab)
                End If
            Next
            mystream.Write(vbCrLf)
            For j = 0 To DataGridViewEXP.Rows.Count - 1
                For i = 0 To DataGridViewEXP.Columns.Count - 1
                    If DataGridViewEXP.Columns(i).Visible Then
                        Dim str As String
                        '//确保数据为Integer,不会被当作DATETIME导入EXCEL
                        Try
                            If DataGridViewEXP.Columns(i).HeaderText = "Cantidad de ventas" Or DataGridViewEXP.Columns(i).HeaderText = "销售数量" Then
                                ' The converted value is written back into the grid cell, so the
                                ' export changes the grid's own data. Values CInt cannot convert
                                ' stay as they were, because the exception is swallowed.
                                DataGridViewEXP(i, j).Value = CInt(DataGridViewEXP(i, j).Value)
                            End If

                        Catch ex As Exception

                        End Try
                        str = IIf(DataGridViewEXP(i, j).Value Is DBNull.Value, " ", DataGridViewEXP(i, j).Value)
                        ' Cells in String-typed columns get a leading apostrophe. For example,
                        ' "00123" is written as "'00123".
                        If DataGridViewEXP(i, j).ValueType.ToString = "System.String" Then
                            str = "'" & str
                        End If
                        ' The product-name column is written between two line breaks, so one grid
                        ' row spans several lines in the file.
                        If DataGridViewEXP.Columns(i).HeaderText = "商品" Or DataGridViewEXP.Columns(i).HeaderText = "Producto" Then
                            mystream.Write(vbCrLf & str & vbCrLf)
                        Else
                            mystream.Write(str & vbTab)
                        End If
                    End If
                Next
                mystream.Write(vbCrLf)
            Next
            ' The writer is closed before the stream it wraps, which flushes the buffered text
            ' into the file.
            mystream.Close()
            FS.Close()
            If Not slient And Not slient2 Then
                MessageBox.Show("数据导出成功！", "导出", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Writes the visible grid columns as an HTML table into a file with the .xls extension. When
    ''' DataGridViewEXP1 is given, that grid is written first as table a1 and the main grid follows
    ''' as table a2. Otherwise the main grid alone fills a1.
    ''' </summary>
    Public Shared Function ExpExcelHtml(DataGridViewEXP As DataGridView, Optional ByVal FileName As String = "", Optional ByVal miniRow As Integer = 1, Optional ByVal slient As Boolean = False, Optional ByVal atttext As String = "", Optional ByVal DataGridViewEXP1 As DataGridView = Nothing) As String

        If DataGridViewEXP.RowCount < miniRow Then
            MessageBox.Show("没有记录不能导出数据", "导出", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return ""
        End If


        ' The silent mode skips GenExportFilename and writes under AppTempPath\EXP_SUP, creating
        ' that folder when needed.
        If slient Then
            If Not Directory.Exists(AppTempPath & "\EXP_SUP") Then
                Directory.CreateDirectory(AppTempPath & "\EXP_SUP")
            End If
            FileName = AppTempPath & "\EXP_SUP\" & FileName.Replace("/", "-").Replace(":", "-") & ".xls"
        Else
            Dim saveFileDialog1 As New SaveFileDialog
            If FileName.Length > 0 Then
                saveFileDialog1.FileName = FileName.Replace("/", "-").Replace(":", "-")
            End If

            With saveFileDialog1
                .AddExtension = True
                .DefaultExt = "htm"
                .Filter = "Html文件(*.xls)|*.xls"
                .Title = "文件保存到"
                If .ShowDialog() = DialogResult.OK Then
                    FileName = .FileName
                End If
            End With

        End If
        Dim SubFileName As String
        SubFileName = Right(FileName, 4)
        If SubFileName = "" Then Return ""

        ' Only names ending in ".xls" or ".XLS" are written. Any other ending, including one left
        ' by a cancelled dialog, returns "" without a file.
        If SubFileName = ".xls" Or SubFileName = ".XLS" Then
            Dim FS As New System.IO.FileStream(FileName, FileMode.Create)
            Dim mystream As New System.IO.StreamWriter(FS, System.Text.Encoding.Unicode)
            Dim i As Integer, j As Integer
            Dim mystr As String = ""
            ' atttext is inserted as raw markup before the first table, and the file's full path
            ' becomes the page title.
            mystream.Write("
                    <html>
                    <head>
                    <meta http-equiv=""content-type"" content=""application/ms-excel; charset=UTF-8""/>
                    <meta charset='UTF-8'>
                    <title>" & FileName & "</title>
                    </head>

                    <body>" & atttext & "
                    <table width='90%' border='1' id='a1' cellpadding='2' cellspacing='0'>
                    <tbody>")
            mystream.Write("<tr>")
            ' The "<tr>" written just above opens the header row of whichever grid comes first. In
            ' the two-grid branch, another "<tr>" is written after table a2 opens, for the main
            ' grid's header.
            If DataGridViewEXP1 IsNot Nothing Then
                For i = 0 To DataGridViewEXP1.Columns.Count - 1
                    If DataGridViewEXP1.Columns(i).Visible Then
                        mystr = DataGridViewEXP1.Columns(i).HeaderText
                        mystream.Write("<td>" & mystr & "</td>")
                    End If
                Next
                mystream.Write("</tr>")
                For j = 0 To DataGridViewEXP1.Rows.Count - 1
                    mystream.Write("<tr>")
                    For i = 0 To DataGridViewEXP1.Columns.Count - 1
                        If DataGridViewEXP1.Columns(i).Visible Then

                            Dim str As String
                            str = IIf(DataGridViewEXP1(i, j).Value Is DBNull.Value, " ", DataGridViewEXP1(i, j).Value)
                            mystream.Write("<td>" & str & "</td>")
                        End If
                    Next
                    mystream.Write("</tr>")

                Next

                mystream.Write("</tbody>
                    </table>                 
                    ")
                mystream.Write("   
                    <table width='90%' border='1'  id='a2' cellpadding='2' cellspacing='0'>
                    <tbody>")
                mystream.Write("<tr>")
            End If
            For i = 0 To DataGridViewEXP.Columns.Count - 1
                If DataGridViewEXP.Columns(i).Visible Then
                    mystr = DataGridViewEXP.Columns(i).HeaderText
                    mystream.Write("<td>" & mystr & "</td>")
                End If
            Next
            mystream.Write("</tr>")


            For j = 0 To DataGridViewEXP.Rows.Count - 1
                mystream.Write("<tr>")
                For i = 0 To DataGridViewEXP.Columns.Count - 1
                    If DataGridViewEXP.Columns(i).Visible Then

                        Dim str As String
                        str = IIf(DataGridViewEXP(i, j).Value Is DBNull.Value, " ", DataGridViewEXP(i, j).Value)
                        mystream.Write("<td>" & str & "</td>")
                    End If
                Next
                mystream.Write("</tr>")

            Next

            mystream.Write("</tbody>
                    </table>
                    </body>
                    </html>
                    ")
            mystream.Close()
            FS.Close()

            ' Here the silent mode calls Locatefile, with its errors ignored, while the
            ' interactive mode only shows a message. This is the reverse of ExpExcel, where the
            ' silent modes skip Locatefile.
            If Not slient Then
                MessageBox.Show("数据导出成功！", "导出", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                Try
                    Locatefile(FileName)
                Catch ex As Exception

                End Try
            End If


            Return FileName
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Uses the same HTML table layout as ExpExcelHtml, line for line, but saves with ".htm" and
    ''' leaves out the Excel content-type meta tag. A change to one layout has to be repeated in the
    ''' other to keep their output alike.
    ''' </summary>
    Public Shared Function ExpHtml(DataGridViewEXP As DataGridView, Optional ByVal FileName As String = "", Optional ByVal miniRow As Integer = 1, Optional ByVal slient As Boolean = False, Optional ByVal atttext As String = "", Optional ByVal DataGridViewEXP1 As DataGridView = Nothing) As String
        If DataGridViewEXP.RowCount < miniRow Then
            MessageBox.Show("没有记录不能导出数据", "导出", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return ""
        End If


        If slient Then
            If Not Directory.Exists(AppTempPath & "\EXP_SUP") Then
                Directory.CreateDirectory(AppTempPath & "\EXP_SUP")
            End If
            FileName = AppTempPath & "\EXP_SUP\" & FileName.Replace("/", "-").Replace(":", "-") & ".htm"
        Else
            Dim saveFileDialog1 As New SaveFileDialog
            If FileName.Length > 0 Then
                saveFileDialog1.FileName = FileName.Replace("/", "-").Replace(":", "-")
            End If

            With saveFileDialog1
                .AddExtension = True
                .DefaultExt = "htm"
                .Filter = "Html文件(*.htm)|*.htm"
                .Title = "文件保存到"
                If .ShowDialog() = DialogResult.OK Then
                    FileName = .FileName
                End If
            End With

        End If
        Dim SubFileName As String
        SubFileName = Right(FileName, 4)
        If SubFileName = "" Then Return ""

        ' As in ExpExcelHtml, a name not ending in ".htm" or ".HTM" returns "" without writing a
        ' file.
        If SubFileName = ".htm" Or SubFileName = ".HTM" Then
            Dim FS As New System.IO.FileStream(FileName, FileMode.Create)
            Dim mystream As New System.IO.StreamWriter(FS, System.Text.Encoding.Unicode)
            Dim i As Integer, j As Integer
            Dim mystr As String = ""
            mystream.Write("
                    <html>
                    <head>
                    <meta charset='UTF-8'>
                    <title>" & FileName & "</title>
                    </head>

                    <body>" & atttext & "
                    <table width='90%' border='1' id='a1' cellpadding='2' cellspacing='0'>
                    <tbody>")
            mystream.Write("<tr>")
            If DataGridViewEXP1 IsNot Nothing Then
                For i = 0 To DataGridViewEXP1.Columns.Count - 1
                    If DataGridViewEXP1.Columns(i).Visible Then
                        mystr = DataGridViewEXP1.Columns(i).HeaderText
                        mystream.Write("<td>" & mystr & "</td>")
                    End If
                Next
                mystream.Write("</tr>")
                For j = 0 To DataGridViewEXP1.Rows.Count - 1
                    mystream.Write("<tr>")
                    For i = 0 To DataGridViewEXP1.Columns.Count - 1
                        If DataGridViewEXP1.Columns(i).Visible Then

                            Dim str As String
                            str = IIf(DataGridViewEXP1(i, j).Value Is DBNull.Value, " ", DataGridViewEXP1(i, j).Value)
                            mystream.Write("<td>" & str & "</td>")
                        End If
                    Next
                    mystream.Write("</tr>")

                Next

                mystream.Write("</tbody>
                    </table>                 
                    ")
                mystream.Write("   
                    <table width='90%' border='1'  id='a2' cellpadding='2' cellspacing='0'>
                    <tbody>")
                mystream.Write("<tr>")
            End If
            For i = 0 To DataGridViewEXP.Columns.Count - 1
                If DataGridViewEXP.Columns(i).Visible Then
                    mystr = DataGridViewEXP.Columns(i).HeaderText
                    mystream.Write("<td>" & mystr & "</td>")
                End If
            Next
            mystream.Write("</tr>")


            For j = 0 To DataGridViewEXP.Rows.Count - 1
                mystream.Write("<tr>")
                For i = 0 To DataGridViewEXP.Columns.Count - 1
                    If DataGridViewEXP.Columns(i).Visible Then

                        Dim str As String
                        str = IIf(DataGridViewEXP(i, j).Value Is DBNull.Value, " ", DataGridViewEXP(i, j).Value)
                        mystream.Write("<td>" & str & "</td>")
                    End If
                Next
                mystream.Write("</tr>")

            Next

            mystream.Write("</tbody>
                    </table>
                    </body>
                    </html>
                    ")
            mystream.Close()
            FS.Close()

            If Not slient Then
                MessageBox.Show("数据导出成功！", "导出", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                Try
                    Locatefile(FileName)
                Catch ex As Exception

                End Try
            End If


            Return FileName
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Runs the query and saves only the first result table under filename plus an extension chosen
    ''' from excelType. With the default UNKNOWN, the name gets ".xlsx". Every error is shown in a
    ''' message box and nothing is returned.
    ''' </summary>
    Public Shared Sub SqlSaveAs(ByVal queryString As String, ByVal ConnectionString As String, ByVal filename As String, serviceProvider As ServiceProvider, Optional excelType As ExcelType = ExcelType.UNKNOWN)


        Try
            Dim ds As DataSet

            ds = MsSQL.GetDataSet(queryString, ConnectionString, Nothing)

            ' When GetDataSet returns Nothing, a message is shown and no file is written.
            If ds Is Nothing Then
                MsgBox("导出L出现错误", MsgBoxStyle.Exclamation, "导出")
                Exit Sub
            End If

            Dim gs = serviceProvider.GetRequiredService(Of GlobalValue)()
            Dim config = New OpenXmlConfiguration() With {.TableStyles = If(gs.appSetting.ExcelTableStylesNone, OpenXml.TableStyles.None, OpenXml.TableStyles.Default), .AutoFilter = Not gs.appSetting.ExcelNoAutoFilter}
            ' filename must arrive without an extension. For example, "C:\out\sales" with CSV
            ' becomes "C:\out\sales.csv".
            If excelType = ExcelType.CSV Then
                filename = filename & ".csv"
            Else
                filename = filename & ".xlsx"
            End If

            MiniExcel.SaveAs(filename, ds.Tables(0), True, "Sheet1", excelType, configuration:=config, overwriteFile:=True)

            filename.Locatefile()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Produces the invoice XML for one order and returns the saved path, or "" after a message.
    ''' When the new-version flag is set, the work is delegated to ReportService. Otherwise the
    ''' header is built by string concatenation from the company data and the customer row, the line
    ''' and summary sections come from two queries over [Order Details] written through a DataSet,
    ''' and the whole text is parsed and saved under the XML subfolder of the export root.
    ''' </summary>
    Public Shared Function 意大利电子发票导出XML(OrderID As Integer, ConnectionString As String, 公司信息 As Italia.ClientInfo, serviceProvider As ServiceProvider, pcNameAndUid As String) As String
        Try
            Dim gs = serviceProvider.GetRequiredService(Of GlobalValue)()
            Dim rs = serviceProvider.GetRequiredService(Of ReportService)()

            ' The VISA payment code is normalised before either branch runs: a blank value, or one
            ' that is not four characters long, is replaced by "MP02" in the shared settings.
            If String.IsNullOrWhiteSpace(gs.appSetting.EInvoiceItaliaVISAcode) OrElse gs.appSetting.EInvoiceItaliaVISAcode.Length <> 4 Then gs.appSetting.EInvoiceItaliaVISAcode = "MP02"

            ' The new-version branch returns whatever ReportService returns and skips every check
            ' below.
            If gs.appSetting.EInvoiceItaliaNewVer Then
                Dim js = rs.导出ItaliaFatturaElettronica(OrderID, 公司信息, pcNameAndUid, gs.appSetting.EInvoiceItaliaBarcodefrontOfName)
                Return js
            End If
            Dim ds As DataSet = New DataSet
            Dim intestazione As String = ""

            Dim body1 As String = "" & vbCrLf & "<q1:FatturaElettronica versione=""FPR12"" xmlns:q1=""http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v1.2"">" & vbCrLf
            Dim header1 As String = "" & vbCrLf & "  <FatturaElettronicaHeader>"

            '新的修改2020-07-03
            '开票公司资料：

            Dim COMPANYNAME As String = 公司信息.CompanyName
            Dim TaxNo As String = 公司信息.TaxNo
            Dim TaxNumberAtt As String = 公司信息.TaxNumberAtt.ToUpper
            Dim Adress As String = 公司信息.Adress
            Dim Postcode As String = 公司信息.PostalCode
            Dim City As String = 公司信息.City.ToUpper
            Dim Region As String = 公司信息.Region.ToUpper
            Dim Country As String = 公司信息.Country.ToUpper
            Dim MyPEC As String = 公司信息.MyPEC
            Dim MyEmail As String = 公司信息.MyEmail
            Dim MyIdCodice As String = 公司信息.MyIdCodice
            Dim TaxNo2 As String = 公司信息.TaxNo2
            ' Fallbacks: the transmitter code defaults to the company tax number, the e-mail to
            ' the PEC address, and an empty country to "IT".
            If MyIdCodice.Length = 0 Then
                MyIdCodice = TaxNo
            End If
            If MyEmail.Length = 0 Then
                MyEmail = MyPEC
            End If
            If Country.Length = 0 Then Country = "IT"
            ' The transmitter's IdPaese is always "IT", whatever Country holds. Country is used
            ' only in the seller block and the file name.
            Dim 公司国家代码 As String = "IT"

            Dim ProgressiveNumber As String 'Numero di serie della fattura = FacturaID
            ' The order's FacturaID is used both as ProgressivoInvio and as the invoice Numero.
            ProgressiveNumber = MsSQL.SQL_quiry1("SELECT FacturaID FROM Orders WHERE OrderID = " & OrderID, False, False)

            Dim FormatoTrasmissione As String = "FPR12"
            Dim RegimeFiscale As String = "RF01"

            ' These starting values stay in place if the customer query returns no row or throws,
            ' since that exception is swallowed, and they then go through the checks below.
            Dim BuyerVAT As String = "00000000000"
            Dim BuyerFiscalCode As String = ""
            Dim BuyerADress As String = "VIA ESEMPIO 1"
            Dim BuyerPostcode As String = "00100"
            Dim BuyerCity As String = "CITTA"
            Dim BuyerRegion As String = "XX"
            Dim BuyerCountry As String = "IT"
            Dim BuyerCodiceSDI As String = "AAAAAAA"
            Dim BuyerEmail As String = ""
            Dim BuyerCompany As String = "ESEMPIO S.R.L."

            ' field1 is used as the region whenever it is not null. top 1 means the read loop runs
            ' at most once.
            Dim BuyerInfoSql As String = $"SELECT top 1 CompanyName,TaxNumber,TaxNumber2,TaxNumberAtt,emailAtt,Address,PostalCode,City,
                case when  field1 is null then Region else field1 end as Region,
                Country,Phone FROM Customers where CustomerID=(SELECT CustomerID FROM Orders where OrderID={OrderID})"

            Dim BuyersReader As SqlDataReader
            Dim BuyerCmd = New SqlCommand()
            Dim BuyerConn As SqlConnection = New SqlConnection(ConnectionString)
            Try
                BuyerConn.Open()
                BuyerCmd.Connection = BuyerConn
                BuyerCmd.CommandText = BuyerInfoSql

                BuyersReader = BuyerCmd.ExecuteReader()

                Dim BuyerData As JObject = New JObject()
                While BuyersReader.Read()

                    BuyerCompany = BuyersReader("CompanyName").ToString
                    BuyerVAT = BuyersReader("TaxNumber").ToString
                    BuyerFiscalCode = BuyersReader("TaxNumber2").ToString
                    BuyerCodiceSDI = BuyersReader("TaxNumberAtt").ToString.ToUpper
                    BuyerEmail = BuyersReader("emailAtt").ToString
                    BuyerADress = BuyersReader("Address").ToString
                    BuyerPostcode = BuyersReader("PostalCode").ToString
                    BuyerCity = BuyersReader("City").ToString.ToUpper
                    BuyerRegion = BuyersReader("Region").ToString.ToUpper
                    BuyerCountry = BuyersReader("Country").ToString.ToUpper
                End While
                BuyersReader.Close()
                BuyerConn.Close()


            Catch ex As Exception

            End Try

            If BuyerCountry.Length = 0 Then BuyerCountry = "IT"

            '客户资料


            Dim DocType As String = "TD01" 'fattura normale

            Dim DocRegDate As String
            DocRegDate = MsSQL.SQL_quiry1("SELECT CONVERT(VARCHAR(10), OrderDate, 121) FROM Orders WHERE OrderID = " & OrderID, False, False)
            Dim NumberOfLines As String
            NumberOfLines = MsSQL.SQL_quiry1("SELECT count(*) FROM [Order Details] WHERE OrderID = " & OrderID, False, False)

            Dim Qty As String
            Qty = MsSQL.SQL_quiry1("SELECT cast(sum(Quantity) as int) FROM [Order Details] WHERE OrderID = " & OrderID, False, False)

            Dim PaymentMode As String
            Dim PaymentCode As String = "MP01"

            PaymentMode = "MP01"


            Dim paytext As String = ""


            ' PayMode is matched by substring in order: "Dinero.", "Prepago.", "VISA.". No match
            ' falls back to "MP01". CondizioniPagamento is always "TP02".
            paytext = MsSQL.SQL_quiry1("SELECT PayMode FROM Orders WHERE OrderID = " & OrderID, False, False)
            PaymentCode = "TP02" '立即
            If paytext.IndexOf("Dinero.") >= 0 Then

                PaymentMode = "MP01" '现金
            ElseIf paytext.IndexOf("Prepago.") >= 0 Then
                PaymentMode = "MP05" '回执
            ElseIf paytext.IndexOf("VISA.") >= 0 Then
                PaymentMode = gs.appSetting.EInvoiceItaliaVISAcode  '刷卡
            Else
                PaymentMode = "MP01" '现金
            End If

            ' Each check below shows a message titled with the order and invoice numbers and
            ' returns "" before any file is written. The first check allows tax numbers of at most
            ' 28 characters.
            If BuyerVAT.Length > 28 OrElse BuyerFiscalCode.Length > 28 Then
                MsgBox("导出XML出现错误： 客户税号 或 客户税号2 长度大于28,请检查资料并更正！", vbExclamation + vbOKOnly, "导出XML 流水号：" & OrderID & " 发票号 ：" & ProgressiveNumber)
                Return ""
            End If


            ' The region must be exactly two characters. The ToUpper call above makes a lowercase
            ' entry such as "rm" pass as "RM".
            If BuyerRegion.Length <> 2 Then
                MsgBox("导出XML出现错误： 客户省份代码应为两位大写字母,请检查资料并更正！", vbExclamation + vbOKOnly, "导出XML 流水号：" & OrderID & " 发票号 ：" & ProgressiveNumber)
                Return ""
            End If

            ' An Italian buyer needs either an SDI code or a PEC e-mail. Foreign buyers are not
            ' held to this rule.
            If BuyerCountry = "IT" AndAlso BuyerCodiceSDI.Length = 0 AndAlso BuyerEmail.Length = 0 Then
                MsgBox("导出XML出现错误： 客户SDI交换编号 和 客户PEC邮箱 都为空,请检查资料并更正！", vbExclamation + vbOKOnly, "导出XML 流水号：" & OrderID & " 发票号 ：" & ProgressiveNumber)
                Return ""
            End If
            ' An SDI code containing "." (for example an e-mail typed into that field) or longer
            ' than seven characters is rejected.
            If BuyerCodiceSDI.IndexOf(".") >= 0 OrElse BuyerCodiceSDI.Length > 7 Then

                MsgBox("导出XML出现错误： 客户SDI交换编号检测到疑是PEC邮箱地址 或 SDI交换编号长度不对，请检查资料并更正！", vbExclamation + vbOKOnly, "导出XML 流水号：" & OrderID & " 发票号 ：" & ProgressiveNumber)
                Return ""
            End If
            ' The second tax number is optional, but when present it must be exactly 11 or 16
            ' characters long.
            If BuyerFiscalCode.Length > 0 AndAlso BuyerFiscalCode.Length <> 11 AndAlso BuyerFiscalCode.Length <> 16 Then
                MsgBox("导出XML出现错误： 客户税号2 应该为11或者16位请检查资料并更正！", vbExclamation + vbOKOnly, "导出XML 流水号：" & OrderID & " 发票号 ：" & ProgressiveNumber)
                Return ""
            End If
            ' This is the same query as DocRegDate, so the payment due date equals the order date.
            ' Style 121 cut to 10 characters gives yyyy-mm-dd.
            Dim DueDate As String = MsSQL.SQL_quiry1("SELECT CONVERT(VARCHAR(10), OrderDate, 121) FROM Orders WHERE OrderID = " & OrderID, False, False)
            Dim TotInvoice As String = MsSQL.SQL_quiry1("SELECT cast(Subtotal as decimal(18,2)) FROM Orders WHERE OrderID = " & OrderID, False, False)

            ' With no SDI code, CodiceDestinatario is a seven-character filler ("XXXXXXX" for
            ' foreign buyers, "0000000" for Italian ones), followed by PECDestinatario holding the
            ' buyer e-mail. With an SDI code, only that code is written. Spaces are stripped from
            ' all identifier fields.
            Dim body2Header As String = "" & vbCrLf &
            "    <DatiTrasmissione>
      <IdTrasmittente>
        <IdPaese>" & 公司国家代码.Replace(" ", "") & "</IdPaese>
        <IdCodice>" & MyIdCodice.Replace(" ", "") & "</IdCodice>
      </IdTrasmittente>
      <ProgressivoInvio>" & ProgressiveNumber & "</ProgressivoInvio>
      <FormatoTrasmissione>" & FormatoTrasmissione & "</FormatoTrasmissione>
      " & IIf(BuyerCodiceSDI.Length = 0, "<CodiceDestinatario>" & IIf(BuyerCountry <> "IT", "XXXXXXX", "0000000") & "</CodiceDestinatario>" & vbCrLf & "        <PECDestinatario>" & BuyerEmail.Replace(" ", "") & "</PECDestinatario>", "<CodiceDestinatario>" & BuyerCodiceSDI.Replace(" ", "") & "</CodiceDestinatario>") & "
    </DatiTrasmissione>"

            ' CodiceFiscale takes TaxNo2 when it is given and TaxNo otherwise. "/" in the address
            ' is replaced by ",".
            Dim body2Fornitore As String = "" & vbCrLf &
            "    <CedentePrestatore>
      <DatiAnagrafici>
        <IdFiscaleIVA>
          <IdPaese>" & Country.Replace(" ", "") & "</IdPaese>
          <IdCodice>" & TaxNo.Replace(" ", "") & "</IdCodice>
        </IdFiscaleIVA>
        <CodiceFiscale>" & IIf(TaxNo2.Length > 0, TaxNo2.Replace(" ", ""), TaxNo.Replace(" ", "")) & "</CodiceFiscale>
        <Anagrafica>
          <Denominazione>" & COMPANYNAME & "</Denominazione>
        </Anagrafica>
        <RegimeFiscale>" & RegimeFiscale & "</RegimeFiscale>
      </DatiAnagrafici>
      <Sede>
        <Indirizzo>" & Adress.Replace("/", ",") & "</Indirizzo>
        <CAP>" & Postcode & "</CAP>
        <Comune>" & City & "</Comune>
        <Provincia>" & Region.Replace(" ", "") & "</Provincia>
        <Nazione>" & Country.Replace(" ", "") & "</Nazione>
      </Sede>
      <Contatti>
        <Email>" & MyEmail & "</Email>
      </Contatti>
    </CedentePrestatore>"


            ' The buyer's CodiceFiscale element is written only when a second tax number exists.
            ' Otherwise an empty line stands in its place.
            Dim body2Cliente As String = "" & vbCrLf &
            "    <CessionarioCommittente>
      <DatiAnagrafici>
        <IdFiscaleIVA>
          <IdPaese>" & BuyerCountry.Replace(" ", "") & "</IdPaese>
          <IdCodice>" & BuyerVAT.Replace(" ", "") & "</IdCodice>
        </IdFiscaleIVA>
          " & IIf(BuyerFiscalCode.Length > 0, "<CodiceFiscale>" & BuyerFiscalCode.Replace(" ", "") & "</CodiceFiscale>", "") & "
        <Anagrafica>
          <Denominazione>" & BuyerCompany & "</Denominazione>
        </Anagrafica>
      </DatiAnagrafici>
      <Sede>
        <Indirizzo>" & BuyerADress.Replace("/", ",") & "</Indirizzo>
        <CAP>" & BuyerPostcode & "</CAP>
        <Comune>" & BuyerCity & "</Comune>
        <Provincia>" & BuyerRegion.Replace(" ", "") & "</Provincia>
        <Nazione>" & BuyerCountry.Replace(" ", "") & "</Nazione>
      </Sede>
    </CessionarioCommittente>"

            Dim headerclose As String = "" & vbCrLf & "  </FatturaElettronicaHeader>"

            Dim body1Header = header1 & body2Header & body2Fornitore & body2Cliente & headerclose

            Dim bodyHeader As String = "" & vbCrLf & "  <FatturaElettronicaBody>"

            Dim body2DatiGenerali As String = "" & vbCrLf & "    <DatiGenerali>"

            Dim body3DatiGeneraliDocu As String = "" & vbCrLf &
            "      <DatiGeneraliDocumento>
        <TipoDocumento>" & DocType & "</TipoDocumento>
        <Divisa>EUR</Divisa>
        <Data>" & DocRegDate & "</Data>
        <Numero>" & ProgressiveNumber & "</Numero>
        <ImportoTotaleDocumento>" & TotInvoice & "</ImportoTotaleDocumento>
      </DatiGeneraliDocumento>"

            Dim body2DatiGenerali_ As String = "" & vbCrLf & "    </DatiGenerali>"

            Dim body2DatiPagamento As String = "" & vbCrLf & "    <DatiPagamento>"

            Dim body3DetailPagamento As String = "" & vbCrLf &
            "      <CondizioniPagamento>" & PaymentCode & "</CondizioniPagamento>
      <DettaglioPagamento>
        <ModalitaPagamento>" & PaymentMode & "</ModalitaPagamento>
        <DataScadenzaPagamento>" & DueDate & "</DataScadenzaPagamento>
        <ImportoPagamento>" & TotInvoice & "</ImportoPagamento>
      </DettaglioPagamento>"

            Dim body2DatiPagamento_ As String = "" & vbCrLf & "    </DatiPagamento>"
            Dim bodyLast As String = "" & vbCrLf & "  </FatturaElettronicaBody>"


            '啥都用在一个 dataset

            ds = New DataSet
            ds.DataSetName = "DatiBeniServizi"

            '循环出SQL给dataset 
            Dim codesql As String
            ' Foreign buyers get a 0.00 rate and an extra Natura column. Italian buyers get the
            ' stored rate times 100. For example, a Tax of 0.22 gives 22.00.
            Dim cifra As String = If(BuyerCountry <> "IT", "0.00", "cast(Tax*100 as decimal(18,2))")
            Dim noiva As String = If(BuyerCountry <> "IT", ",'N3.2' as Natura", "")
            ' Line query: PrezzoUnitario = PriceBase / |Quantity| / (100 − Discount) × 100. For
            ' example, PriceBase 90, Quantity 2 and Discount 10 give 90/2/90×100 = 50.00, and
            ' PrezzoTotale = 50.00 × 2 × 0.90 = 90.00. Rows with a zero PriceBase get zero price,
            ' discount and total.
            codesql = $"SELECT   row_number() over(order by [Order Details].ID) AS NumeroLinea, 
  {If(gs.appSetting.EInvoiceItaliaBarcodefrontOfName, "BarCode + ' ' + ", "")} dbo.fun_del_chinese(ProductName) AS Descrizione,  
  cast(abs(Quantity) as decimal(18,2)) AS Quantita, 
  case when PriceBase=0 then 0 else cast(PriceBase/abs(Quantity)/(100-Discount)*100 as decimal(18,2)) end AS PrezzoUnitario, 
  case when PriceBase=0 then 0 else cast(Discount as decimal(18,2)) end as Percentuale , 
  case when PriceBase=0 then 0 else cast(case when PriceBase=0 then 0 else cast(PriceBase/Quantity/(100-Discount)*100 as decimal(18,2)) end*Quantity*((100-Discount)/100) as decimal(18,2)) end AS PrezzoTotale, 
  {cifra} AS AliquotaIVA
  {noiva} 
FROM      [Order Details]
WHERE   OrderID ={OrderID}"


            Dim myds As DataSet
            myds = MsSQL.GetDataSet(codesql, "", Nothing)
            If myds Is Nothing Then
                MsgBox("导出XML出现错误： 发票内容计算有误", vbExclamation + vbOKOnly, "导出XML 流水号：" & OrderID & " 发票号 ：" & ProgressiveNumber)
                Return ""
            End If
            ' WriteXml uses the DataSet name as the root element and each table name as the
            ' element for each of its rows. That turns these rows into
            ' DatiBeniServizi/DettaglioLinee blocks.
            myds.Tables(0).TableName = "DettaglioLinee"
            ds.Tables.Add(myds.Tables(0).Copy())
            '添加产品
            Dim giva As String = If(BuyerCountry <> "IT", ",'Non Imponibile Art. 41 DL 331/93' as RiferimentoNormativo", "")
            Dim aliquota As String = If(BuyerCountry <> "IT", "0.00", "cast(Tax*100 as decimal(18,2))")
            ' Imposta is the summed taxable amount times the rate. For example, 90.00 × 0.22 =
            ' 19.80. Foreign buyers get 0.00.
            Dim Inte As String = If(BuyerCountry <> "IT", "0.00", "cast(sum(case when PriceBase=0 then 0 else cast(PriceBase/Quantity/(100-Discount)*100 as decimal(18,2)) end*Quantity*((100-Discount)/100) )*Tax as decimal(18,2))")

            ' Grouping by Tax yields one DatiRiepilogo row per VAT rate in the order.
            codesql = $"SELECT   
{aliquota} as AliquotaIVA
{noiva},
cast(sum(case when PriceBase=0 then 0 else cast(PriceBase/Quantity/(100-Discount)*100 as decimal(18,2)) end*Quantity*((100-Discount)/100) ) as decimal(18,2)) as ImponibileImporto,
{Inte} as Imposta,
'I' as EsigibilitaIVA
{giva} 
FROM     [Order Details]
WHERE   OrderID = {OrderID} 
group by Tax"


            myds = MsSQL.GetDataSet(codesql, "", Nothing)
            If myds Is Nothing Then
                MsgBox("导出XML出现错误： 发票合计计算有误", vbExclamation + vbOKOnly, "导出XML 流水号：" & OrderID & " 发票号 ：" & ProgressiveNumber)
                Return ""
            End If
            myds.Tables(0).TableName = "DatiRiepilogo"
            ds.Tables.Add(myds.Tables(0).Copy())

            ' Generame XML con una estructura identica.

            Dim strwrite As System.IO.StringWriter
            'New for From ds to xml
            strwrite = New System.IO.StringWriter
            ds.WriteXml(strwrite)
            ' A zero discount element is removed. Any other value is wrapped in a discount block.
            ' For example, "<Percentuale>10.00</Percentuale>" becomes
            ' "<ScontoMaggiorazione><Tipo>SC</Tipo><Percentuale>10.00</Percentuale></ScontoMaggiorazione>".
            Dim aa1 As String = strwrite.ToString.Replace("<Percentuale>0.00</Percentuale>", "").Replace("<Percentuale>", "<ScontoMaggiorazione><Tipo>SC</Tipo><Percentuale>").Replace("</Percentuale>", "</Percentuale></ScontoMaggiorazione>")
            strwrite.Close()

            '添加头
            Dim body2Generali As String = body2DatiGenerali & body3DatiGeneraliDocu & body2DatiGenerali_
            '添加付款 
            Dim body2Pagamento As String = body2DatiPagamento & body3DetailPagamento & body2DatiPagamento_
            '添加主体
            Dim bodymain As String = bodyHeader & body2Generali & aa1 & body2Pagamento & bodyLast

            '添加结尾
            Dim tail As String = "" & vbCrLf & "</q1:FatturaElettronica>" & vbCrLf

            '添加所有最后结果
            intestazione = body1 & body1Header & bodymain & tail


            ' Every "&" is turned into "&amp;", and full-width commas become ASCII commas, across
            ' the whole assembled text before it is parsed.
            intestazione = intestazione.Replace("&", "&amp;").Replace("，", ",")

            'Save XML file 

            Dim xmlDoc As XmlDocument
            xmlDoc = New XmlDocument
            ' LoadXml parses the whole text, so malformed markup throws here and ends in the
            ' message at the bottom, with no file written.
            xmlDoc.LoadXml(intestazione)


            ' The name is seller country, tax number, "_", invoice number, "_" and the buyer
            ' country with "IT" removed. For example, "IT123_45_" for an Italian buyer and
            ' "IT123_45_FR" for a French one.
            Dim saveFilename = Country & TaxNo & "_" & ProgressiveNumber & "_" & BuyerCountry.Replace("IT", "")
            saveFilename = GenExportFilename(saveFilename & ".xml", serviceProvider, "XML")
            xmlDoc.Save(saveFilename)
            xmlDoc = Nothing

            Return saveFilename

        Catch ex As Exception

            ' Any exception not handled above shows its message with the order number and returns
            ' "".
            MsgBox("导出XML出现错误： " & ex.Message, vbExclamation + vbOKOnly, "导出XML 流水号：" & OrderID)
            Return ""
        End Try

    End Function
End Class
