' Rebuilds the export folder from the SQL Server store as one SQLite database plus several
' semicolon-delimited text files. Makefile first deletes and recreates dsorder2013.db3 and builds
' its tables, then empties the text files. It then runs the products, categories, suppliers, users
' and customers sections in that order, each in its own Try with its own SqlConnection, so one
' failing section does not stop the ones after it. Products and categories are written both to
' text and to SQLite through one shared SQLite command, inside a single transaction that is begun
' in the products section and committed after the customers section; the other sections write text
' only. After the SQLite file is closed and its pools are cleared, the method takes the file's MD5
' and, when the dhZIP setting is on, compresses it into db.zip.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.ComponentModel
Imports Microsoft.Data.Sqlite
Imports DORVOLIO
Namespace tienda_Sql
Partial Public Class FormSyncApp
    Inherits System.Windows.Forms.Form

#Region "Los sistemas de escritorio"

    ''' <summary>
    ''' The order of the sections matters. BEGIN is issued in the products section and COMMIT only
    ''' after the customers section, so the category inserts run inside the same SQLite transaction.
    ''' Every section depends on ftpPath and on the form's check boxes as they stand when the method
    ''' runs.
    ''' </summary>
    Private Sub Makefile()
        ModuleMain.isSyncingHomePic = True
        ' This flag gates every SQLite step, including BEGIN and COMMIT. It stays false if
        ' resetting the file fails, and it turns false if table creation fails; in both cases only
        ' the text files are produced.
        Dim boolSQLiteOK As Boolean = False
        Dim ackServerID As String
        ' The folder must exist before the deletes and File.Create below, which all build their
        ' paths from ftpPath.
        If Directory.Exists(ftpPath) = False Then
            Directory.CreateDirectory(ftpPath)
        End If

        Try
            ' The old database and the old db.zip are both removed. Without this, an archive left
            ' from an earlier run would remain next to the new export whenever compression is
            ' skipped or fails.
            If File.Exists(ftpPath & "\dsorder2013.db3") Then
                File.Delete(ftpPath & "\dsorder2013.db3")
            End If
            If File.Exists(ftpPath & "\db.zip") Then
                File.Delete(ftpPath & "\db.zip")
            End If
            ' File.Create returns an open FileStream. Disposing it at once releases the handle so
            ' SQLite can open the new empty file. boolSQLiteOK is set only after both deletes and
            ' the create have succeeded.
            File.Create(ftpPath & "\dsorder2013.db3").Dispose()
            boolSQLiteOK = True


        Catch ex As Exception
            ' The message language follows My.Settings.Language: "es-ES" gets Spanish, and any
            ' other value gets the Chinese text.
            If (My.Settings.Language = "es-ES") Then
                MsgBox("SQLite no esta valido")
            Else
                MsgBox("SQLite文件不存在或者格式不能识别")
            End If
        End Try
        ' SQLite (the machine's, through Microsoft.Data.Sqlite) creates the file if it is missing. The
        ' connection is opened only when the file was created above. The native SQLite takes the path
        ' as it is, so its separators are this system's.
        Using conn As SQLiteConnection = New SQLiteConnection("Data Source=" & (ftpPath & "\dsorder2013.db3").Replace("\"c, IO.Path.DirectorySeparatorChar) & ";Pooling=true")
            ' This one command object is reused for the DDL, the product inserts, the category
            ' inserts and the final COMMIT. Each phase assigns its own CommandText before running,
            ' so a new phase that uses cmd must set the text again.
            Using cmd As SQLiteCommand = conn.CreateCommand
                If boolSQLiteOK = True Then
                    Try
                        If conn.State <> ConnectionState.Open Then
                            conn.Open()
                        End If
                        ' The drops let the CREATE statements below succeed even if the file
                        ' already holds these tables.
                        cmd.CommandText = ("drop table if exists [Products];")
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = ("drop table if exists [abouttxt];")
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = ("drop table if exists [Categories];")
                        cmd.ExecuteNonQuery()
                        ' Most columns have no declared type, so SQLite keeps the type of whatever
                        ' value is bound to them. ProductID autoincrements, so rows keep the order
                        ' in which they are inserted. That order follows the ORDER BY
                        ' Products.ProductID of the source query.
                        cmd.CommandText = "CREATE TABLE Products (ProductID integer PRIMARY KEY AUTOINCREMENT, UserCode, BarCode, ProductName,ProductName2, PricePurchase real, UnitPrice real, UnitPrice2 real, UnitPrice3 real,UnitPrice4 real, UnitPrice5 real,UnitPrice6 real, UnitPrice7 real,UnitPrice8 real, ProductName3,  MarketingNO,  Tax,  QuantityPerUnit integer,  QuantityPerUnit2nd integer,  Picture,  UnitsInStock integer,  CategoryID integer,  ImagePath,  'timestamp',  BaleVolume real,  SupplierID,  Discount,  Remark,  CategoryDescription,  CategoryName,  CategoryName2,CompanyName);"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "CREATE TABLE Categories ( CategoryID integer PRIMARY KEY, CategoryName text, Description text, CategoryName2 text,Reserve_function Text,type1 text,CategoryName1)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "CREATE TABLE abouttxt (ID integer PRIMARY KEY, Name text, details, details2)"
                        cmd.ExecuteNonQuery()

                    Catch ex As Exception
                        ' Any DDL error switches off all later SQLite work for this run. The text
                        ' export still continues.
                        boolSQLiteOK = False
                    End Try

                End If
                ' Each text file is truncated before export. If a section's query throws, its file
                ' is left empty rather than holding the previous run's rows.
                My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "PRODUCTS.txt", "", False)
                My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "FAMILY.txt", "", False)
                My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "Customer.txt", "", False)
                My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "Suppliers.txt", "", False)
                My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "USER.txt", "", False)
                My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "COUNT.txt", "", False)

                Try


                    ' This base query is always replaced by one of the two branches below. Both
                    ' branches share ordinals 0 to 23. Only the DBver > 51 form adds UnitPrice4 to
                    ' UnitPrice8 as ordinals 24 to 28, which the read loop relies on.
                    Dim SqlProducts As String = "select  UserCode, BarCode, ProductName,ProductName2, PricePurchase,UnitPrice,UnitPrice2, ProductName3,MarketingNO,Tax,QuantityPerUnit,QuantityPerUnit2nd,UnitsInStock,Picture,CategoryID,timestamp,UnitPrice3,SupplierID,Discount,Remark From Products"
                    If DBver > 51 Then

                        SqlProducts = " SELECT     Products.UserCode, Products.BarCode, Products.ProductName, Products.ProductName2, Products.PricePurchase, Products.UnitPrice, Products.UnitPrice2, Products.ProductName3, Products.MarketingNO, Products.Tax, Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.UnitsInStock, Products.Picture, Products.CategoryID, Products.timestamp, Products.UnitPrice3, Products.SupplierID, Products.Discount, Products.Remark, Categories.Description, Categories.CategoryName, Categories.CategoryName2, Suppliers.CompanyName  , Products.UnitPrice4, Products.UnitPrice5 , Products.UnitPrice6, Products.UnitPrice7, Products.UnitPrice8 FROM         Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID LEFT OUTER JOIN Categories ON Products.CategoryID = Categories.CategoryID order by Products.ProductID"
                    Else
                        SqlProducts = " SELECT     Products.UserCode, Products.BarCode, Products.ProductName, Products.ProductName2, Products.PricePurchase, Products.UnitPrice, Products.UnitPrice2, Products.ProductName3, Products.MarketingNO, Products.Tax, Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.UnitsInStock, Products.Picture, Products.CategoryID, Products.timestamp, Products.UnitPrice3, Products.SupplierID, Products.Discount, Products.Remark, Categories.Description, Categories.CategoryName, Categories.CategoryName2, Suppliers.CompanyName FROM         Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID LEFT OUTER JOIN Categories ON Products.CategoryID = Categories.CategoryID order by Products.ProductID"
                    End If

                    ' This expression replaces the plain Discount column. It yields Discount only
                    ' when Discount is positive and today falls between DtoStartDate and
                    ' DtoExipDate, where a NULL bound counts as open; otherwise it yields 0. For
                    ' example, Discount 10 with a start of yesterday and a NULL end gives 10,
                    ' while an end of yesterday gives 0. The alias stays Discount, so ordinal 18
                    ' does not move.
                    Dim DiscountSql As String = "(case when Products.Discount > 0 AND (DtoStartDate <= getdate() OR Products.DtoStartDate  IS  NULL) AND (Products.DtoExipDate >=getdate() OR Products.DtoExipDate  IS  NULL) then Products.Discount else 0 end) as Discount,"
                    ' The text "Products.Discount," appears once in each branch query, so exactly
                    ' that column is swapped.
                    SqlProducts = SqlProducts.Replace("Products.Discount,", DiscountSql)


                    ' The filter is built as "where" followed by " and ..." pieces, and the first
                    ' "and" is removed at 116. If no piece is added, the text stays "where" and is
                    ' not inserted into the query.
                    Dim SqlWhere As String = "where"
                    If CheckBoxsyncNoPhoto.Checked Then
                        ' The ProductNoInportImage setting decides how "has a photo" is tested.
                        ' When it is on, the picture name must be neither 'xxx' nor empty. When it
                        ' is off, the Image column must hold data.
                        If My.Settings.ProductNoInportImage Then
                            SqlWhere = SqlWhere & " and convert(nvarchar(max), Products.Picture)<>'xxx' and convert(nvarchar(max), Products.Picture)<>'' "
                        Else
                            SqlWhere = SqlWhere & " and DATALENGTH(Products.Image)>0 "
                        End If
                    End If
                    If CheckBoxSyncOutOfStock.Checked Then
                        SqlWhere = SqlWhere & " and Products.UnitsInStock >0 "
                    End If

                    ' When Price2 is checked, the zero-price filter tests UnitPrice2. This matches
                    ' 190, where UnitPrice2 replaces the exported UnitPrice.
                    If CheckBoxSyncPrice0.Checked Then
                        If CheckBoxSyncPrice2.Checked Then
                            SqlWhere = SqlWhere & " and Products.UnitPrice2>0 "
                        Else
                            SqlWhere = SqlWhere & " and Products.UnitPrice>0 "
                        End If
                    End If
                    If CheckBoxSyncStatus.Checked Then
                        ' SelectedIndex 4, or -1 when nothing is selected, applies no status
                        ' filter. Any other index is compared directly with MarketingNO, so the
                        ' combo's item order must match the stored codes. For example, index 2
                        ' adds " and Products.MarketingNO= 2".
                        If ComboBoxStatus.SelectedIndex <> 4 And ComboBoxStatus.SelectedIndex <> -1 Then
                            SqlWhere = SqlWhere & " and Products.MarketingNO= " & ComboBoxStatus.SelectedIndex
                        End If
                    End If

                    ' Example: with only the out-of-stock option checked, "where and
                    ' Products.UnitsInStock >0 " becomes "where Products.UnitsInStock >0 ". Every
                    ' later piece keeps its own leading "and".
                    SqlWhere = SqlWhere.Replace("where and", "where")
                    If SqlWhere <> "where" Then
                        ' The filter is spliced in before "order by ", which both queries contain
                        ' once, so it lands after the joins.
                        SqlProducts = SqlProducts.Replace("order by ", SqlWhere & " order by ")
                    End If


                    Dim command As SqlCommand
                    Dim dataReader As SqlDataReader
                    ' Each section opens its own SqlConnection, and the reader stays open until
                    ' the connection closes at the end of the Using block.
                    Using cn As New SqlConnection(ConPublic.ConnectionString)
                    cn.Open()
                    command = New SqlCommand(SqlProducts, cn)
                    dataReader = command.ExecuteReader()
                    Dim txts As New Text.StringBuilder
                    Dim TickBegin As Long = Now.Ticks
                    ' BEGIN groups all product inserts, and the category inserts after them, into
                    ' one SQLite transaction until COMMIT near the end. This avoids a commit per
                    ' row. If this section throws before reaching BEGIN, later inserts run without
                    ' the shared transaction.
                    If boolSQLiteOK = True Then
                        cmd.CommandText = "BEGIN"
                        cmd.ExecuteNonQuery()
                        ' The parameters are matched by name, so the order of the Parameters.Add
                        ' calls below does not have to follow the column list here.
                        cmd.CommandText = "insert into Products(UserCode, BarCode, ProductName,ProductName2, PricePurchase, UnitPrice,UnitPrice2, ProductName3,Discount,Tax,QuantityPerUnit,QuantityPerUnit2nd,Picture,UnitsInStock,CategoryID,timestamp,ImagePath,MarketingNO,BaleVolume,SupplierID,Remark,CategoryDescription,CategoryName,CategoryName2,CompanyName, UnitPrice3,UnitPrice4, UnitPrice5,UnitPrice6, UnitPrice7,UnitPrice8)values(@UserCode,@BarCode,@ProductName,@ProductName2,@PricePurchase,@UnitPrice ,@UnitPrice2,@ProductName3 ,@Discount,@Tax ,@QuantityPerUnit,@QuantityPerUnit2nd ,@Picture,@UnitsInStock ,@CategoryID,@timestamp,@ImagePath,@MarketingNO,@BaleVolume,@SupplierID,@Remark,@CategoryDescription,@CategoryName,@CategoryName2,@CompanyName , @UnitPrice3,@UnitPrice4, @UnitPrice5,@UnitPrice6, @UnitPrice7,@UnitPrice8)"
                    End If
                    全局调试.Log(Str(TickBegin) & " 开始", , )
                    ' i counts every row read from SQL Server, including rows whose SQLite insert
                    ' failed. This number is what COUNT.txt receives.
                    Dim i As Integer = 0
                    Do While dataReader.Read()
                        i = i + 1
                        ' These defaults are what a NULL column leaves in the output: Tax 0.21,
                        ' both quantities 1, timestamp "xxx", numbers 0 and text empty. They are
                        ' reset on every row, so one row's values never reach the next.
                        Dim UserCode As String = ""
                        Dim Barcode As String = ""
                        Dim ProductName As String = ""
                        Dim ProductName2 As String = ""
                        Dim PricePurchase As Decimal = 0
                        Dim UnitPrice As Decimal = 0
                        Dim UnitPrice2 As Decimal = 0
                        Dim UnitPrice3 As Decimal = 0
                        Dim UnitPrice4 As Decimal = 0
                        Dim UnitPrice5 As Decimal = 0
                        Dim UnitPrice6 As Decimal = 0
                        Dim UnitPrice7 As Decimal = 0
                        Dim UnitPrice8 As Decimal = 0
                        Dim ProductName3 As String = ""
                        Dim MarketingNO As Integer = 0
                        Dim Tax As Single = 0.21
                        Dim QuantityPerUnit As Integer = 1
                        Dim QuantityPerUnit2nd As Integer = 1
                        Dim UnitsInStock As Decimal = 0
                        Dim Picture As String = ""
                        Dim CategoryID As Integer = 0
                        Dim timestamp As String = "xxx"
                        Dim SupplierID As Integer = 0
                        Dim Discount As Integer = 0
                        Dim Remark As String = ""
                        Dim CategoryDescription As String = ""
                        Dim CategoryName As String = ""
                        Dim CategoryName2 As String = ""
                        Dim CompanyName As String = ""
                        If Not dataReader.IsDBNull(0) Then
                            ' Single quotes are doubled. Semicolons are removed because ";"
                            ' separates fields in PRODUCTS.txt. Line breaks become the literal two
                            ' characters "/n" so each product stays on one text line. The SQLite
                            ' row receives these same altered strings.
                            UserCode = dataReader.GetString(0).Replace("'", "''").Replace(";", "").Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n")
                        End If
                        If Not dataReader.IsDBNull(1) Then
                            Barcode = dataReader.GetString(1).Replace("'", "''").Replace(";", "").Replace(vbCr, "/n").Replace(vbCrLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n")
                        End If
                        If Not dataReader.IsDBNull(2) Then
                            ProductName = dataReader.GetString(2).Replace("'", "''").Replace(";", "").Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n")
                        End If
                        If Not dataReader.IsDBNull(3) Then
                            ProductName2 = dataReader.GetString(3).Replace("'", "''").Replace(";", "").Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n")
                        End If
                        If Not dataReader.IsDBNull(4) Then
                            ' The price columns are read as Decimal. If a column's SQL type does
                            ' not convert this way, the exception ends the whole products section
                            ' through the outer Catch.
                            PricePurchase = dataReader.GetDecimal(4)
                        End If
                        If Not dataReader.IsDBNull(5) Then
                            UnitPrice = dataReader.GetDecimal(5)
                        End If
                        If Not dataReader.IsDBNull(6) Then
                            UnitPrice2 = dataReader.GetDecimal(6)
                        End If

                        ' With Price2 checked, the exported UnitPrice carries UnitPrice2, so both
                        ' price fields hold the same value.
                        If CheckBoxSyncPrice2.Checked Then
                            UnitPrice = UnitPrice2
                        End If
                        If Not dataReader.IsDBNull(7) Then
                            ProductName3 = (dataReader.GetString(7))
                        End If
                        If Not dataReader.IsDBNull(8) Then
                            MarketingNO = (dataReader.GetInt32(8))
                        End If
                        If Not dataReader.IsDBNull(9) Then
                            ' GetSqlSingle returns a SqlSingle, which is converted implicitly into
                            ' the Single local.
                            Tax = (dataReader.GetSqlSingle(9))
                        End If
                        If Not dataReader.IsDBNull(10) Then
                            QuantityPerUnit = (dataReader.GetInt32(10))
                        End If
                        If Not dataReader.IsDBNull(11) Then
                            QuantityPerUnit2nd = (dataReader.GetInt32(11))
                        End If

                        If Not dataReader.IsDBNull(12) Then
                            ' Stock is read as Double and stored in a Decimal local. Fractional
                            ' stock survives in the text line.
                            UnitsInStock = (dataReader.GetDouble(12))
                        End If
                        If Not dataReader.IsDBNull(13) Then
                            Picture = (dataReader.GetString(13))
                        End If
                        If Not dataReader.IsDBNull(14) Then
                            CategoryID = (dataReader.GetInt32(14))
                        End If
                        If Not dataReader.IsDBNull(15) Then
                            timestamp = (dataReader.GetString(15))
                        End If

                        ' Empty strings become "xxx", the same marker the no-photo filter at 94
                        ' excludes.
                        If timestamp.Length = 0 Then timestamp = "xxx"
                        If Picture.Length = 0 Then Picture = "xxx"
                        If Not dataReader.IsDBNull(16) Then
                            UnitPrice3 = (dataReader.GetDecimal(16))
                        End If
                        If Not dataReader.IsDBNull(17) Then
                            SupplierID = (dataReader.GetInt32(17))
                        End If
                        If Not dataReader.IsDBNull(18) Then
                            Discount = (dataReader.GetInt32(18))
                        End If
                        If Not dataReader.IsDBNull(19) Then
                            Remark = (dataReader.GetString(19).Replace("'", "''").Replace(";", "").Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n"))
                        End If
                        If Not dataReader.IsDBNull(20) Then
                            CategoryDescription = (dataReader.GetString(20).Replace("'", "''").Replace(";", "").Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n"))
                        End If

                        If Not dataReader.IsDBNull(21) Then
                            ' Category and supplier names also turn "/" into "-", on top of the
                            ' same quote, semicolon and line-break handling.
                            CategoryName = (dataReader.GetString(21).Replace("/", "-").Replace("'", "''").Replace(";", "").Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n"))
                        End If
                        If Not dataReader.IsDBNull(22) Then
                            CategoryName2 = (dataReader.GetString(22).Replace("/", "-").Replace("'", "''").Replace(";", "").Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n"))
                        End If
                        If Not dataReader.IsDBNull(23) Then
                            CompanyName = (dataReader.GetString(23).Replace("/", "-").Replace("'", "''").Replace(";", "").Replace(vbCrLf, "/n").Replace(vbCr, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n").Replace(vbLf, "/n"))
                        End If
                        ' Ordinals 24 to 28 exist only in the wider query. Otherwise UnitPrice4 to
                        ' UnitPrice8 stay 0 in SQLite.
                        If DBver > 51 Then
                            If Not dataReader.IsDBNull(24) Then
                                UnitPrice4 = (dataReader.GetDecimal(24))
                            End If
                            If Not dataReader.IsDBNull(25) Then
                                UnitPrice5 = (dataReader.GetDecimal(25))
                            End If
                            If Not dataReader.IsDBNull(26) Then
                                UnitPrice6 = (dataReader.GetDecimal(26))
                            End If
                            If Not dataReader.IsDBNull(27) Then
                                UnitPrice7 = (dataReader.GetDecimal(27))
                            End If
                            If Not dataReader.IsDBNull(28) Then
                                UnitPrice8 = (dataReader.GetDecimal(28))
                            End If
                        End If

                        ' Both options can apply, with the code prefix added first. Code "A1",
                        ' name "Tea" and name2 "Té" give "A1 - Tea - Té".
                        If CheckBoxName2CodeName.Checked Then
                            ProductName = UserCode & " - " & ProductName
                        End If
                        If CheckBoxName1and2.Checked Then
                            ProductName = ProductName & " - " & ProductName2
                        End If

                        ' The image file name is Picture with "/" and "\" turned into "-" plus
                        ' ".jpg", inside ftpPath. When that file exists, timestamp becomes its
                        ' MD5, so the value changes whenever the image bytes change. A hashing
                        ' error keeps the earlier timestamp.
                        If File.Exists(ftpPath & "\" & Picture.Replace("/", "-").Replace("\", "-") & ".jpg") Then
                            Try
                                timestamp = Tools.GetFileMd5Hash(ftpPath & "\" & Picture.Replace("/", "-").Replace("\", "-") & ".jpg")
                            Catch ex As Exception
                            End Try
                        End If
                        Dim TX As String = ""
                        ' Each line holds 24 fields. Field 2 is the adjusted picture name, field
                        ' 13 is the timestamp or MD5, and field 16 is always empty. The field
                        ' order differs from the query's column order.
                        TX = UserCode & ";" & Picture.Replace("/", "-").Replace("\", "-") & ";" & ProductName & ";" & ProductName2 & ";" & PricePurchase & ";" & UnitPrice & ";" & UnitPrice2 & ";" & ProductName3 & ";" & MarketingNO & ";" & Tax & ";" & QuantityPerUnit & ";" & QuantityPerUnit2nd & ";" & timestamp & ";" & UnitsInStock & ";" & CategoryID & ";" & "" & ";" & UnitPrice3 & ";" & SupplierID & ";" & Discount & ";" & Remark & ";" & CategoryDescription & ";" & CategoryName & ";" & CategoryName2 & ";" & CompanyName & vbCrLf
                        txts.Append(TX)
                        If boolSQLiteOK = True Then
                            Try
                                cmd.Parameters.Clear() ' each row binds its own values (Microsoft.Data.Sqlite takes no repeated names)
                                ' In SQLite, BarCode receives the adjusted picture name, Picture
                                ' receives the timestamp or MD5, and the timestamp column receives
                                ' the raw Picture. Code that reads this table must follow this
                                ' mapping.
                                cmd.Parameters.Add("@BarCode", DbType.String).Value = Picture.Replace("/", "-").Replace("\", "-")
                                cmd.Parameters.Add("@UserCode", DbType.String).Value = UserCode
                                cmd.Parameters.Add("@ProductName", DbType.String).Value = ProductName
                                cmd.Parameters.Add("@ProductName2", DbType.String).Value = ProductName2
                                cmd.Parameters.Add("@PricePurchase", DbType.Double).Value = PricePurchase
                                cmd.Parameters.Add("@UnitPrice", DbType.Double).Value = UnitPrice
                                cmd.Parameters.Add("@UnitPrice2", DbType.Double).Value = UnitPrice2
                                cmd.Parameters.Add("@ProductName3", DbType.String).Value = ProductName3
                                cmd.Parameters.Add("@Discount", DbType.Decimal).Value = Discount
                                cmd.Parameters.Add("@Tax", DbType.Decimal).Value = Tax
                                cmd.Parameters.Add("@QuantityPerUnit", DbType.Int32).Value = QuantityPerUnit
                                cmd.Parameters.Add("@QuantityPerUnit2nd", DbType.Int32).Value = QuantityPerUnit2nd
                                cmd.Parameters.Add("@Picture", DbType.String).Value = timestamp
                                cmd.Parameters.Add("@UnitsInStock", DbType.Int32).Value = UnitsInStock
                                cmd.Parameters.Add("@CategoryID", DbType.Int32).Value = CategoryID
                                cmd.Parameters.Add("@timestamp", DbType.String).Value = Picture
                                cmd.Parameters.Add("@ImagePath", DbType.String).Value = ""
                                cmd.Parameters.Add("@MarketingNO", DbType.String).Value = MarketingNO
                                cmd.Parameters.Add("@BaleVolume", DbType.Double).Value = BaleVolume
                                cmd.Parameters.Add("@SupplierID", DbType.String).Value = SupplierID
                                cmd.Parameters.Add("@Remark", DbType.String).Value = Remark
                                cmd.Parameters.Add("@CategoryDescription", DbType.String).Value = CategoryDescription
                                cmd.Parameters.Add("@CategoryName", DbType.String).Value = CategoryName
                                cmd.Parameters.Add("@CategoryName2", DbType.String).Value = CategoryName2
                                cmd.Parameters.Add("@CompanyName", DbType.String).Value = CompanyName
                                cmd.Parameters.Add("@UnitPrice3", DbType.Double).Value = UnitPrice3
                                cmd.Parameters.Add("@UnitPrice4", DbType.Double).Value = UnitPrice4
                                cmd.Parameters.Add("@UnitPrice5", DbType.Double).Value = UnitPrice5
                                cmd.Parameters.Add("@UnitPrice6", DbType.Double).Value = UnitPrice6
                                cmd.Parameters.Add("@UnitPrice7", DbType.Double).Value = UnitPrice7
                                cmd.Parameters.Add("@UnitPrice8", DbType.Double).Value = UnitPrice8
                                ' An error on one row is swallowed and the loop moves on. The row
                                ' is already in txts, so PRODUCTS.txt can list products that the
                                ' SQLite table lacks.
                                cmd.ExecuteNonQuery()

                            Catch ex As Exception
                            End Try
                        End If
                    Loop
                    Dim TXTChanged As String = txts.ToString
                    ' The file is rewritten until reading it back gives exactly the built text.
                    ' Completion therefore depends on the written content reading back the same.
                    Do Until My.Computer.FileSystem.ReadAllText(ftpPath & "\" & "PRODUCTS.txt") = txts.ToString
                        My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "PRODUCTS.txt", TXTChanged, False)
                    Loop
                    Do Until My.Computer.FileSystem.ReadAllText(ftpPath & "\" & "COUNT.txt") = i.ToString
                        ' The count is written in GB2312. Its characters are only digits and read
                        ' back the same under ReadAllText's default decoding, so the comparison
                        ' can match.
                        My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "COUNT.txt", i.ToString, False, System.Text.Encoding.GetEncoding("GB2312"))
                    Loop
                    cn.Close()
                    cn.Dispose()
                    End Using

                Catch ex As Exception
                End Try

                Try
                    Dim txt As New Text.StringBuilder
                    Dim TX As String = ""
                    ' CategoryName1 is the part of CategoryName2 before the first backslash. For
                    ' "Drinks\Juice", CHARINDEX gives 7 and SUBSTRING(...,0,7) yields the 6
                    ' characters "Drinks". With no backslash, the whole CategoryName2 is used.
                    Dim SqlProducts As String = "SELECT   CategoryName, CategoryID,Description,CategoryName2,Reserve_function,type1,case when CHARINDEX('\',CategoryName2)=0 then CategoryName2 else   SUBSTRING(CategoryName2,0,CHARINDEX('\',CategoryName2)) end as CategoryName1  FROM  Categories Order by CategoryID"
                    ' This variant keeps only categories that have at least one product with
                    ' positive stock. Categories with no stocked products are then missing from
                    ' both FAMILY.txt and SQLite.
                    If CheckBoxSyncNoStockInCataNoUpload.Checked Then
                        SqlProducts = "
                            SELECT   CategoryName, CategoryID, Description, CategoryName2, Reserve_function, type1, CASE WHEN CHARINDEX('\', 
                CategoryName2) = 0 THEN CategoryName2 ELSE SUBSTRING(CategoryName2, 0, CHARINDEX('\', CategoryName2)) 
                END AS CategoryName1
FROM      dbo.Categories
WHERE   (CategoryID IN
                    (SELECT   CategoryID
                     FROM      dbo.Products
                     WHERE   (UnitsInStock > 0) AND (CategoryID IS NOT NULL)
                     GROUP BY CategoryID))
ORDER BY CategoryID"

                    End If

                    Dim command As SqlCommand
                    Dim dataReader As SqlDataReader
                    Using cn As New SqlConnection(ConPublic.ConnectionString)
                    cn.Open()
                    command = New SqlCommand(SqlProducts, cn)
                    dataReader = command.ExecuteReader()
                    If boolSQLiteOK = True Then
                        ' These inserts reuse cmd and run inside the transaction begun at 131 when
                        ' that BEGIN was reached.
                        cmd.CommandText = ("insert into Categories (CategoryID, CategoryName , Description , CategoryName2 ,Reserve_function,type1,CategoryName1) values(@CategoryID, @CategoryName , @Description , @CategoryName2 ,@Reserve_function,@type1,@CategoryName1)")
                    End If
                    Do While dataReader.Read()
                        Dim CategoryName As String = ""
                        Dim CategoryID As String = ""
                        Dim Description As String = ""
                        Dim CategoryName2 As String = ""
                        Dim Reserve_function As String = ""
                        Dim type1 As String = ""
                        Dim CategoryName1 As String = ""

                        If Not dataReader.IsDBNull(0) Then
                            CategoryName = (dataReader.GetString(0).Replace("'", "''").Replace("/", "-"))
                        End If
                        If Not dataReader.IsDBNull(1) Then
                            ' The ID is kept as text for the text line. The SQLite parameter at
                            ' 401 reads it again as an integer.
                            CategoryID = (Convert.ToString(dataReader.GetInt32(1)))
                        End If
                        If Not dataReader.IsDBNull(2) Then
                            Description = (dataReader.GetString(2).Replace("'", "''"))
                        End If
                        If Not dataReader.IsDBNull(3) Then
                            CategoryName2 = (dataReader.GetString(3).Replace("'", "''").Replace("/", "-"))
                        End If

                        If Not dataReader.IsDBNull(4) Then
                            Reserve_function = (dataReader.GetString(4).Replace("'", "''"))
                        End If
                        If Not dataReader.IsDBNull(5) Then
                            type1 = (dataReader.GetString(5).Replace("'", "''"))
                        End If
                        If Not dataReader.IsDBNull(6) Then
                            CategoryName1 = (dataReader.GetString(6).Replace("'", "''"))
                        End If
                        ' FAMILY.txt gets 7 fields per line. Unlike products, semicolons and line
                        ' breaks are not removed from category text.
                        TX = CategoryName & ";" & CategoryID & ";" & Description & ";" & CategoryName2 & ";" & Reserve_function & ";" & type1 & ";" & CategoryName1 & vbCrLf
                        txt.Append(TX)
                        If boolSQLiteOK = True Then
                            Try
                                cmd.Parameters.Clear() ' each row binds its own values (Microsoft.Data.Sqlite takes no repeated names)
                                ' A NULL CategoryID throws here, so that SQLite row is skipped
                                ' while its text line, with an empty ID, is already appended.
                                cmd.Parameters.Add("@CategoryID", DbType.Int32).Value = dataReader.GetInt32(1)
                                cmd.Parameters.Add("@CategoryName", DbType.String).Value = CategoryName
                                cmd.Parameters.Add("@Description", DbType.String).Value = Description
                                cmd.Parameters.Add("@CategoryName2", DbType.String).Value = CategoryName2
                                cmd.Parameters.Add("@Reserve_function", DbType.String).Value = Reserve_function
                                cmd.Parameters.Add("@type1", DbType.String).Value = type1
                                cmd.Parameters.Add("@CategoryName1", DbType.String).Value = CategoryName1
                                cmd.ExecuteNonQuery()

                            Catch ex As Exception
                            End Try
                        End If

                    Loop
                    Do Until My.Computer.FileSystem.ReadAllText(ftpPath & "\" & "FAMILY.txt") = txt.ToString
                        My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "FAMILY.txt", txt.ToString, False)
                    Loop
                    cn.Close()
                    cn.Dispose()
                    End Using
                Catch ex As Exception
                End Try
                Try
                    Dim txt As New Text.StringBuilder
                    Dim TX As String = ""
                    ' Supplier lines have the form "name;ID;" with an empty third field, because
                    ' Description is never assigned in this loop.
                    Dim SqlProducts As String = "SELECT   CompanyName, SupplierID  FROM  Suppliers Order by SupplierID"
                    Dim command As SqlCommand
                    Dim dataReader As SqlDataReader
                    Using cn As New SqlConnection(ConPublic.ConnectionString)
                    cn.Open()
                    command = New SqlCommand(SqlProducts, cn)
                    dataReader = command.ExecuteReader()
                    Do While dataReader.Read()
                        Dim CategoryName As String = ""
                        Dim CategoryID As String = ""
                        Dim Description As String = ""
                        If Not dataReader.IsDBNull(0) Then
                            CategoryName = (dataReader.GetString(0).Replace("'", "''"))
                        End If
                        If Not dataReader.IsDBNull(1) Then
                            CategoryID = (Convert.ToString(dataReader.GetInt32(1)))
                        End If
                        ' Supplier names only double their quotes; semicolons in a name stay in
                        ' the line.
                        TX = CategoryName & ";" & CategoryID & ";" & Description & vbCrLf
                        txt.Append(TX)

                    Loop
                    Do Until My.Computer.FileSystem.ReadAllText(ftpPath & "\" & "Suppliers.txt") = txt.ToString
                        My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "Suppliers.txt", txt.ToString, False)
                    Loop
                    cn.Close()
                    cn.Dispose()
                    End Using
                Catch ex As Exception
                End Try

                Try
                    Dim txt As New Text.StringBuilder
                    Dim TX As String = ""

                    ' The whole line is built in SQL: UserID;EmployeeID;username or UserID when
                    ' empty;pw. A price part is appended only when price is neither NULL nor -1.
                    ' That part is ";Discount-0;" followed by the price, where 0 becomes 1; a
                    ' price of 3 ends the line in "...;pw;Discount-0;3". The query passes through
                    ' AdvJSON before it runs.
                    Dim SqlProducts As String = "SELECT  UserID + ';'  + CONVERT(varchar, EmployeeID)   + ';'  +  CASE WHEN (dbo.fn_parsejson(fjson, N'username') ='' or dbo.fn_parsejson(fjson, N'username') is null) then  UserID else dbo.fn_parsejson(fjson, N'username') end  + ';'  +  CASE WHEN (dbo.fn_parsejson(fjson, N'pw') =''  or dbo.fn_parsejson(fjson, N'pw') is null) then '' else dbo.fn_parsejson(fjson, N'pw') end  +  CASE WHEN (dbo.fn_parsejson(fjson, N'price') is null or dbo.fn_parsejson(fjson, N'price') =-1) then '' else (';'  +  'Discount-0'   + ';'  + CASE WHEN (dbo.fn_parsejson(fjson, N'price') =0) then '1' else dbo.fn_parsejson(fjson, N'price') end) end   FROM Config Order by EmployeeID"
                    SqlProducts = AdvJSON(SqlProducts)
                    Dim command As SqlCommand
                    Dim dataReader As SqlDataReader
                    Using cn As New SqlConnection(ConPublic.ConnectionString)
                    cn.Open()
                    command = New SqlCommand(SqlProducts, cn)
                    dataReader = command.ExecuteReader()
                    Do While dataReader.Read()
                        If Not dataReader.IsDBNull(0) Then
                            ' Only quotes and line breaks are touched here. The semicolons were
                            ' placed by the SQL as field separators, so they must stay.
                            TX = dataReader.GetString(0).Replace("'", "''").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " ")
                            txt.AppendLine(TX)
                        End If
                    Loop
                    cn.Close()
                    cn.Dispose()
                    End Using
                    ' Customers have their own Try. If their query fails, the employee lines
                    ' already collected are still written to USER.txt.
                    Try
                        ' Only customers whose JSON app flag equals 'True' are included. The first
                        ' field is CompanyName when pw is set, and otherwise username or 'VIP'
                        ' plus phone. The next fields are the ID, the login, pw, Discount-N,
                        ' PriceType (1 when NULL) and Group. The last part is
                        ' PriceType;Discount-N, or just '1' when PriceType is NULL.
                        SqlProducts = " SELECT CASE WHEN (dbo.fn_parsejson(fjson, N'pw') ='' or dbo.fn_parsejson(fjson, N'pw') is null) then (CASE WHEN (dbo.fn_parsejson(fjson, N'username') ='' or dbo.fn_parsejson(fjson, N'username') is null) then 'VIP' + phone else dbo.fn_parsejson(fjson, N'username') end) else CompanyName end   + ';'  +  CONVERT(varchar,Customerid)+ ';'  + CASE WHEN (dbo.fn_parsejson(fjson, N'username') ='' or dbo.fn_parsejson(fjson, N'username') is null) then 'VIP' + phone else dbo.fn_parsejson(fjson, N'username') end+ ';'  + CASE WHEN (dbo.fn_parsejson(fjson, N'pw') ='' or dbo.fn_parsejson(fjson, N'pw') is null) then '' else dbo.fn_parsejson(fjson, N'pw') end+ ';'  +  'Discount-'+CONVERT(varchar,CASE WHEN Discount is null then 0 else Discount end )+ ';'  + CASE WHEN (PriceType is null) then '1' else CONVERT(varchar,PriceType) end + ';'  + CASE WHEN (dbo.fn_parsejson(fjson, N'Group') is null) then '' else dbo.fn_parsejson(fjson, N'Group') end  + ';'  + CASE WHEN (PriceType is null) then '1' else CONVERT(varchar,PriceType)+ ';'  +  'Discount-'+CONVERT(varchar,CASE WHEN Discount is null then 0 else Discount end ) end  FROM Customers  WHERE  dbo.fn_parsejson(fjson, N'app')='True' Order by CustomerID"
                        SqlProducts = AdvJSON(SqlProducts)

                        command = New SqlCommand()
                        Using cn As New SqlConnection(ConPublic.ConnectionString)
                        cn.Open()
                        command = New SqlCommand(SqlProducts, cn)
                        dataReader = command.ExecuteReader()
                        Do While dataReader.Read()
                            If Not dataReader.IsDBNull(0) Then
                                TX = dataReader.GetString(0).Replace("'", "''").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " ")
                                txt.AppendLine(TX)
                            End If
                        Loop
                        cn.Close()
                        cn.Dispose()
                        End Using
                    Catch ex As Exception
                    End Try
                    ' USER.txt is written once, after both queries. AppendLine ends each line with
                    ' Environment.NewLine, which the read-back comparison includes.
                    Do Until My.Computer.FileSystem.ReadAllText(ftpPath & "\" & "USER.txt") = txt.ToString
                        My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "USER.txt", txt.ToString, False)
                    Loop
                Catch ex As Exception
                End Try

                Try
                    Dim txt As New Text.StringBuilder
                    Dim TX As String = ""
                    ' In this default query Remark2 is always an empty N'', so the last field is
                    ' empty unless the last-order option is on.
                    Dim SqlProducts As String = "select CustomerID,VIPID,CompanyName, ContactName, TaxNumber, [Address], AddressNumber,City, Region, PostalCode, Phone, Fax, Discount, TaxType, Remark,EmployeeID,N'' as Remark2 from Customers"
                    If CheckBoxSyncClientLastOrder.Checked Then
                        ' For each customer, the order with the highest OrderID is joined in, and
                        ' the right outer join keeps customers who have no orders. Remark2
                        ' combines the order date in style 101 (mm/dd/yyyy), the subtotal, the
                        ' status in brackets and the salesman.
                        SqlProducts = "SELECT     Customers.CustomerID, Customers.VIPID, Customers.CompanyName, Customers.ContactName, Customers.TaxNumber, Customers.Address, Customers.AddressNumber, Customers.City, " & _
                                      "                      Customers.Region, Customers.PostalCode, Customers.Phone, Customers.Fax, Customers.Discount, Customers.TaxType, Customers.Remark, Customers.EmployeeID , CONVERT(VARCHAR, isnull(Orders.OrderDate,N''),101) + ' 金额: ' + CONVERT(VARCHAR,Orders.SubTotal) + ' [' +  isnull(Orders.Status,N'')  +'] ' + isnull(Orders.SalesMan,N'') as Remark2 FROM         Orders INNER JOIN " & _
                                      " (SELECT     CustomerID, MAX(OrderID) AS maxTime   FROM          Orders AS Orders_1   GROUP BY CustomerID) AS temp ON Orders.OrderID IN (temp.maxTime) RIGHT OUTER JOIN  " & _
                                      " Customers ON Orders.CustomerID = Customers.CustomerID ORDER BY Customers.CustomerID"
                    End If
                    Dim command As SqlCommand
                    Dim dataReader As SqlDataReader
                    Using cn As New SqlConnection(ConPublic.ConnectionString)
                    cn.Open()
                    command = New SqlCommand(SqlProducts, cn)
                    dataReader = command.ExecuteReader()
                    Do While dataReader.Read()

                        Dim CustomerID As String = ""
                        Dim VIPID As String = ""
                        Dim CompanyName As String = ""
                        Dim ContactName As String = ""
                        Dim TaxNumber As String = ""
                        Dim Address As String = ""
                        Dim AddressNumber As String = ""
                        Dim City As String = ""
                        Dim Region As String = ""
                        Dim PostalCode As String = ""
                        Dim Phone As String = ""
                        Dim Fax As String = ""
                        Dim Discount As String = ""
                        Dim TaxType As String = ""
                        Dim Remark As String = ""
                        Dim EmployeeID As String = ""
                        Dim Remark2 As String = ""
                        If Not dataReader.IsDBNull(0) Then
                            ' The integer is converted implicitly to String, as it is for Discount
                            ' and TaxType below.
                            CustomerID = (dataReader.GetInt32(0))
                        End If
                        If Not dataReader.IsDBNull(1) Then
                            VIPID = (dataReader.GetString(1).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(2) Then
                            CompanyName = (dataReader.GetString(2).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(3) Then
                            ContactName = (dataReader.GetString(3).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(4) Then
                            TaxNumber = (dataReader.GetString(4).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(5) Then
                            Address = (dataReader.GetString(5).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(6) Then
                            ' AddressNumber is appended to Address after a comma. The separate
                            ' AddressNumber field in the line therefore stays empty.
                            Address = Address & "," & (dataReader.GetString(6).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(7) Then
                            City = (dataReader.GetString(7).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(8) Then
                            Region = (dataReader.GetString(8).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(9) Then
                            PostalCode = (dataReader.GetString(9).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(10) Then
                            Phone = (dataReader.GetString(10).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(11) Then
                            Fax = (dataReader.GetString(11).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(12) Then
                            Discount = (dataReader.GetInt32(12))
                        End If
                        If Not dataReader.IsDBNull(13) Then
                            TaxType = (dataReader.GetInt32(13))

                        End If
                        If Not dataReader.IsDBNull(14) Then
                            Remark = (dataReader.GetString(14).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                        End If
                        If Not dataReader.IsDBNull(15) Then
                            EmployeeID = dataReader.GetInt32(15).ToString
                        End If
                        ' Remark2 is read in its own Try, so a failing read leaves it empty
                        ' instead of losing the customer row.
                        Try
                            If Not dataReader.IsDBNull(16) Then
                                Remark2 = (dataReader.GetString(16).Replace("'", "''").Replace(";", "").Replace(vbCr, " ").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbLf, " ").Replace(vbLf, " "))
                            End If
                        Catch ex As Exception

                        End Try
                        ' Customer lines have 17 fields. CompanyName comes before VIPID, which is
                        ' the reverse of the query order.
                        TX = CustomerID & ";" & CompanyName & ";" & VIPID & ";" & ContactName & ";" & TaxNumber & ";" & Address & ";" & AddressNumber & ";" & City & ";" & Region & ";" & PostalCode & ";" & Phone & ";" & Fax & ";" & Discount & ";" & TaxType & ";" & Remark & ";" & EmployeeID & ";" & Remark2 & vbCrLf
                        txt.Append(TX)
                    Loop

                    ' As for the other files, the file is rewritten until its read-back text
                    ' equals the built text.
                    Do Until My.Computer.FileSystem.ReadAllText(ftpPath & "\" & "Customer.txt") = txt.ToString
                        My.Computer.FileSystem.WriteAllText(ftpPath & "\" & "Customer.txt", txt.ToString, False)
                    Loop
                    cn.Close()
                    cn.Dispose()
                    End Using
                Catch ex As Exception
                End Try

                ' COMMIT runs only while SQLite is still enabled. It makes the product and
                ' category inserts durable together.
                If boolSQLiteOK = True Then
                    Try
                        cmd.CommandText = ("COMMIT")
                        cmd.ExecuteNonQuery()

                        cmd.Dispose()

                        If conn.State = ConnectionState.Open Then
                            conn.Close()
                            conn.Dispose()
                            ' The connection string sets Pooling=true, so Close alone can leave
                            ' the native file handle pooled. Clearing the pools releases it before
                            ' the file is hashed and zipped.
                            SQLiteConnection.ClearAllPools()
                        End If

                    Catch ex As Exception
                    End Try
                End If
            End Using
        End Using

        ackServerID = ""


        If boolSQLiteOK = True Then
            Try
                ' Forcing collection and finalizers releases handles held by any SQLite objects
                ' not yet finalized, before the file is opened for hashing.
                GC.Collect()
                GC.WaitForPendingFinalizers()
                ' The MD5 is taken from the finished database file, after COMMIT and close, so it
                ' reflects the final content.
                ackServerID = Tools.GetFileMd5Hash(ftpPath & "\" & "dsorder2013.db3")
            Catch Except As Exception
                MsgBox("获取MD5码出错。 " & Except.Message)

            End Try
            Try
                ' Compression runs only when the dhZIP setting is on. The title is updated and
                ' DoEvents lets the form repaint before the compression call blocks.
                If My.Settings.dhZIP Then
                    Dim UNCPath As String = ftpPath & "\dsorder2013.db3"
                    Me.Text = "等待压缩 dsorder2013.db3"
                    Application.DoEvents()

                    Dim ZPath As String = ftpPath & "\db.zip"
                    ' The archive path is passed first and the file to compress second.
                    ClassTools.SevenZip(ZPath, UNCPath)
                    Me.Text = "压缩 dsorder2013.db3 完毕。数据导出完毕"
                End If


            Catch Except As Exception
                ' Any error during compression shows this message, in Spanish or Chinese depending
                ' on the language setting.
                If (My.Settings.Language = "es-ES") Then
                    MsgBox("Archivo no esta valido")
                Else
                    MsgBox("文件不存在或者格式不能识别")
                End If

            End Try
        End If


    End Sub

#End Region

End Class
End Namespace
