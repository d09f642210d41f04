' Stages one product photo as a JPEG in ftpPath, named by the MD5 hash of its contents. The photo
' comes from the given import file or, when there is none, from the image bytes stored in
' Products. A hash that differs from the stored timestamp queues an UPDATE in builderScanfile, and
' an imported file is also passed to saveDB. Each staged photo increments Recores1.
Imports System.IO
Imports System.Text

Namespace tienda_Sql
Partial Public Class FormProductPhotoImp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects six strings in this order: import file path, timestamp, status, product ID, barcode
    ''' used for the file name, and product barcode passed to saveDB.
    ''' </summary>
    Sub mythreadrun(ByVal mythreadrunpars() As String)
        Dim FileImport As String, TimeStamp As String, ProductID As String, Status As String, BarcodeType As String, ProductBarcode As String
        FileImport = mythreadrunpars(0)
        TimeStamp = mythreadrunpars(1)
        Status = mythreadrunpars(2)
        ProductID = mythreadrunpars(3)
        BarcodeType = mythreadrunpars(4)
        ProductBarcode = mythreadrunpars(5)
        ' ImageLength is a String, so the later checks against zero depend on Visual Basic
        ' converting between text and numbers.
        Dim ImageLength As String = FileImport.Length
        ' With no import file and SyncSkipDBphoto set, the timestamp's length decides whether
        ' there is a photo, and no query is run.
        If ImageLength = 0 And My.Settings.SyncSkipDBphoto Then
            ImageLength = TimeStamp.Length
        ElseIf ImageLength = 0 Then
            Dim productKey As Long
            ' Only an ID that parses as an integer is put into the SQL text. Any other ID leaves
            ' ImageLength empty.
            If Long.TryParse(ProductID, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture, productKey) Then
                ImageLength = SQL_quiry1("SELECT DATALENGTH([Image]) as ImageLength  FROM Products where  ProductID=" & productKey.ToString(System.Globalization.CultureInfo.InvariantCulture), True)
            Else
                ImageLength = ""
            End If
        End If
        ' An empty result counts as zero, so the numeric comparison below does not fail on an
        ' empty string.
        If ImageLength = "" Then
            ImageLength = 0
        End If
        If ImageLength > 0 Then
            Status = IIf(FileImport.Length > 0, "数据库有图片", "时间戳")
            Try
                Dim FileNewName As String
                ' Slashes in the barcode become dashes, so the name cannot point into a subfolder.
                FileNewName = ftpPath & "\" & BarcodeType.Replace("/", "-").Replace("\", "-") & ".jpg"
                If FileImport.Length > 0 Then
                    My.Computer.FileSystem.CopyFile(FileImport, FileNewName, True)
                Else
                    Dim rawImagedATA As Object, md5FromDB As String
                    rawImagedATA = SQL_quiryIMG(ProductID)
                    If rawImagedATA IsNot Nothing Then
                        Dim userImage As Byte() = CType(rawImagedATA, Byte())
                        Using ms As New MemoryStream(userImage, True)
                            Using img As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                                img.Save(FileNewName, System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Using
                        End Using
                        ' Obtain the MD5 of the file and compare it to the hash in the database
                    End If
                    md5FromDB = getFileMd5Hash(FileNewName)
                    Try
                        ' A timestamp longer than 20 characters is treated as a stored hash. If it
                        ' differs from the new hash it is cleared, which forces the UPDATE.
                        If TimeStamp.Length > 20 And md5FromDB <> TimeStamp Then TimeStamp = ""
                        If TimeStamp.Length = 0 Then
                            ' Single quotes in the barcode are doubled so they cannot end the SQL
                            ' string early.
                            builderScanfile.Append("UPDATE   Products  SET Picture = N'" & md5FromDB & "',Timestamp='" & Now.Ticks & "' WHERE BarCode = N'" & BarcodeType.Replace("'", "''") & "'; ")
                            TimeStamp = md5FromDB
                        End If
                    Catch ex As Exception
                    End Try
                End If
                Try
                    Status = "需要上传"
                    If FileImport.Length > 0 Then
                        saveDB(FileImport, ProductBarcode, True)
                    End If
                    Recores1 = Recores1 + 1
                Catch ex As Exception
                End Try
                Try
                    ' If a file with this hash name already exists, the new copy goes to the
                    ' recycle bin. Otherwise it is renamed to the hash.
                    Dim newnaem As String = getFileMd5Hash(FileNewName) & ".jpg"
                    If My.Computer.FileSystem.FileExists(ftpPath & "\" & newnaem) Then
                        My.Computer.FileSystem.DeleteFile(FileNewName, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                    Else
                        My.Computer.FileSystem.RenameFile(FileNewName, newnaem)
                    End If
                Catch ex As Exception
                End Try
            Catch EX As Exception
                Status = "数据库有图片.ERR: " & EX.Message
            End Try
        Else
            Status = "数据库无图片"
        End If
        Return
    End Sub
End Class
End Namespace
