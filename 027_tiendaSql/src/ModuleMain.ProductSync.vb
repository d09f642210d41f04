Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading

Namespace tienda_Sql
' The module's members that the product forms (FormProductPhotoImp, FormSyncApp) name and no file of
' the program held: the sync log, the data file's packing and the product pictures into the database
' and onto the web.
Partial Module ModuleMain
    ''' <summary>The ESC character that opens the receipt printer's commands (ESC/POS).</summary>
    Friend Const vbEsc As String = ChrW(27)

    ''' <summary>A message box (MsgBox).</summary>
    Friend Function MsgBoxSimple(ByVal Prompt As Object, Optional ByVal Buttons As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal Title As Object = Nothing) As MsgBoxResult
        Return MsgBox(Prompt, Buttons, Title)
    End Function

    ''' <summary>Runs one statement (a change of the schema) on the program's database (SQL_quiry1).</summary>
    Friend Sub MSSqlEzc(ByVal sql As String)
        SQL_quiry1(sql, False)
    End Sub

    ''' <summary>Adds a line to the log (Sys_log_All) under the order (DORVOLIO.vb.Orders.Set_log_sale_local on the program's database).</summary>
    Friend Sub Set_log_sale(ByVal OrderID As Object, ByVal 内容 As String, ByVal 金额 As Decimal)
        DORVOLIO.vb.Orders.Set_log_sale_local(OrderID, 内容, 金额, "")
    End Sub

    ''' <summary>Packs the source into the archive with 7-Zip (DORVOLIO.ClassTools.SevenZip).</summary>
    Friend Sub SevenZip(ByVal ZipFileName As String, ByVal ZipSourcePath As String, Optional ByVal ZipPassWord As String = "")
        DORVOLIO.ClassTools.SevenZip(ZipFileName, ZipSourcePath, ZipPassWord)
    End Sub

    ''' <summary>The short (8.3) form of the path (DORVOLIO.ClassTools.Getshortname); the path itself where the system gives none.</summary>
    Friend Function getshortname(ByVal longname As String) As String
        Try
            Dim s = DORVOLIO.ClassTools.Getshortname(longname)
            Return If(s = "", longname, s)
        Catch ex As Exception
            Return longname
        End Try
    End Function

    ''' <summary>The text at an http address, "" or defaultText when it cannot be read (GetHttpFile).</summary>
    Friend Function getReg(ByVal url As String, ByVal defaultText As String) As String
        Return GetHttpFile(url, defaultText)
    End Function

    ''' <summary>
    ''' Stores the picture file as the product's image: re-encoded as JPEG into Products.Image, its MD5
    ''' in Picture and a new Timestamp, for every product of the UserCode, as FormProductEditor20.saveDB
    ''' does for the picture on its form. With 覆盖 False a product that has an image keeps it.
    ''' </summary>
    Friend Sub saveDB(ByVal filename As String, ByVal UserCode As String, Optional ByVal 覆盖 As Boolean = True)
        Dim bytes As Byte()
        Using img = FileToImage(filename), ms As New MemoryStream
            img.Save(ms, Imaging.ImageFormat.Jpeg)
            bytes = ms.ToArray()
        End Using
        If bytes.Length = 0 Then Exit Sub
        Dim ext = Path.GetExtension(filename).ToLower
        Dim md5 As String
        If ext = ".jpg" Or ext = ".jpeg" Then
            md5 = GetFileMd5Hash(filename)
        Else
            Using h = Security.Cryptography.MD5.Create()
                md5 = BitConverter.ToString(h.ComputeHash(bytes)).Replace("-", "").ToLower
            End Using
        End If
        Using conn As New SqlConnection(ConPublic.ConnectionString),
              cmd As New SqlCommand("UPDATE Products SET Image = @bytes, Picture = @picture, Timestamp = @timestamp WHERE UserCode = @usercode" & If(覆盖, "", " AND Image IS NULL"), conn)
            cmd.Parameters.Add("@bytes", SqlDbType.VarBinary).Value = bytes
            cmd.Parameters.Add("@picture", SqlDbType.NVarChar).Value = md5
            cmd.Parameters.Add("@timestamp", SqlDbType.VarChar).Value = CStr(Now.Ticks)
            cmd.Parameters.Add("@usercode", SqlDbType.NVarChar).Value = If(UserCode, "")
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
        DORVOLIO.vb.MsSQL.SetSettings("LastUpdate", Now.Ticks.ToString, "最后更新资料时间")
    End Sub

    ''' <summary>
    ''' Sends each file of the sync folder (the product pictures named by their MD5, the data files)
    ''' to the web's FTP account under sync/, where the app reads them, on a worker thread. 停止 is
    ''' asked before each file; 每个文件 hears of each file (its name and whether it went). The
    ''' thread is handed back, running.
    ''' </summary>
    Friend Function 异步上传商品图片(ByVal ftpPath As String, Optional ByVal 停止 As Func(Of Boolean) = Nothing, Optional ByVal 每个文件 As Action(Of String, Boolean) = Nothing) As Thread
        Dim t As New Thread(
            Sub()
                Dim files As String() = {}
                Try
                    files = Directory.GetFiles(ftpPath)
                Catch ex As Exception
                    Log("异步上传商品图片 " & ftpPath & " " & ex.Message)
                End Try
                For Each f In files
                    If 停止 IsNot Nothing AndAlso 停止() Then Exit For
                    Dim ok As Boolean
                    Try
                        ok = Upload("sync/" & Path.GetFileName(f), f, True)
                    Catch ex As Exception
                        Log("异步上传商品图片 " & f & " " & ex.Message)
                    End Try
                    If 每个文件 IsNot Nothing Then 每个文件(f, ok)
                Next
            End Sub) With {.IsBackground = True}
        t.Start()
        Return t
    End Function
End Module
End Namespace
