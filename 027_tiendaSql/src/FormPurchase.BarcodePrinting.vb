Imports System.IO.File
Imports DORVOLIO
Imports DORVOLIO.common
Imports DORVOLIO.Enums
Imports System.Drawing.Printing
Imports System.Management
Imports System.Text.RegularExpressions.Regex
Imports DORVOLIO.extensions
Imports DORVOLIO.API.handler
Imports DORVOLIO.API.manager.apiClass
Imports System.Security.Principal
Imports tienda_Sql.time
Imports vb = Microsoft.VisualBasic
Imports DORVOLIO.API.file
Imports TinyPinyin

Namespace tienda_Sql
Partial Public Class FormPurchase
    Inherits System.Windows.Forms.Form

    Private Sub A4条码打印方案()
        DORVOLIO.winformCtrl.Chkfonts()
        If EditIng = True Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Por favor,finalizar de la entrada de datos", MsgBoxStyle.Information, ModuleMain.msg_1)
                Exit Sub
            Else
                MsgBox("请完成数据输入", MsgBoxStyle.Information, ModuleMain.msg_1)
                Exit Sub
            End If
        End If
        Try
            If CInt(QuantityTotalLabel1.Text) > 3700 Then
                If (My.Settings.Language = "es-ES") = True Then
                    Dim response = MsgBox("Generar un número excesivo, puede provocar una mala aplicación de desbordamiento de memoria o el rendimiento, está seguro de que quiere generar?", MsgBoxStyle.YesNo, "条码生成")
                    If response = MsgBoxResult.No Then Exit Sub
                Else
                    Dim response = MsgBox("生成数量过多,可能会使程序性能低下或者内存溢出,你确定要生成吗?", MsgBoxStyle.YesNo, "条码生成")
                    If response = MsgBoxResult.No Then Exit Sub
                End If
            End If
        Catch ex As Exception
        End Try
        Try
            _log.buy("0", $"--------------{PCNameAndUid()}[系统操作] 进货，打印条码", 9999)
        Catch ex As Exception
        End Try

        Dim a As String = Me.Text
        If (My.Settings.Language = "es-ES") = True Then
            Me.Text = Me.Text & "     Haciendo los codigo barras,espere,por favor....."
        Else
            Me.Text = Me.Text & "     正在生成条形码，请稍等片刻。。。。。。"
        End If
        GroupBoxBarCode.Visible = True
        Me.Enabled = False
        Dim sql1 As String = "Delete from BarCode;"
        Try
            SavePucharseDetails("")
            ProgressBar1.Maximum = (单据DGV.RowCount - 1)
            Dim Qq As String = Chr(34)
            For i As Integer = 0 To 单据DGV.RowCount - 1
                ProgressBar1.Value = i
                Try
                    Dim cRow = 单据DGV.Rows(i)
                    If cRow.Cells("UserCode_Orders").IsNotNullNotEmpty() AndAlso cRow.Cells("UserCode_Orders").Value IsNot Nothing Then
                        Dim sUserCode As String = ""
                        sUserCode = cRow.Cells("UserCode_Orders").Value.ToString.Replace(Qq, "").Replace("'", "").Replace(",", "")
                        Dim suserCode2 = sUserCode
                        Try
                            If cRow.Cells("UserCode2").Value IsNot Nothing Then
                                suserCode2 = cRow.Cells("UserCode2").Value.ToString.Replace(Qq, "").Replace("'", "").Replace(",", "")
                            Else
                                suserCode2 = SQL_quiry1("SELECT UserCode FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                            End If
                        Catch ex As Exception
                        End Try
                        Dim sProductName As String = cRow.Cells("ProductName_Orders").Value.ToString.Replace(Qq, "").Replace(",", "")
                        If 使用备注打印食品标签ToolStripMenuItem.Checked Then
                            sProductName = Convert.ToString(cRow.Cells("Remark2").Value)
                        End If
                        If 使用尺寸转换ToolStripMenuItem.Checked Then
                            sProductName = Convert.ToString(cRow.Cells("Remark2").Value)
                        End If
                        Try
                            Dim Discount2i As Integer = CInt(cRow.Cells("Discount2").Value)
                            If My.Settings.RType = "5x13-DTO.rdlc" OrElse My.Settings.BarCodeFileName = "5x13-DTO.rdlc" _
                                OrElse My.Settings.RType.IndexOf("-oferta") <> -1 OrElse My.Settings.BarCodeFileName.IndexOf("-oferta") <> -1 Then
                                If Discount2i <> 0 Then
                                    suserCode2 = Discount2i.ToString.PadRight(3)
                                Else
                                    suserCode2 = "0"
                                End If
                            End If
                        Catch ex As Exception
                        End Try

                        Dim sUnitPrice As String = cRow.Cells("UnitPrice1_Orders").Value.ToString
                        Try
                            If sUnitPrice.Length = 0 Then
                                sUnitPrice = SQL_quiry1("SELECT UnitPrice FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                            ElseIf Convert.ToDouble(sUnitPrice) = 0 Then
                                sUnitPrice = SQL_quiry1("SELECT UnitPrice FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                            End If
                            cRow.Cells("UnitPrice1_Orders").Value = sUnitPrice
                        Catch ex As Exception
                            sUnitPrice = "0"
                        End Try

                        Dim iQuantity_Orders As Integer = cRow.Cells("Quantity_Orders").Value

                        If PrintBarCodeEatchCodeOnce = 1 Then
                            iQuantity_Orders = 1
                        ElseIf PrintBarCodeEatchCodeOnce = 2 Then
                            If CInt(cRow.Cells("bultos_orders").Value) = 0 Then
                                iQuantity_Orders = 1
                            Else
                                iQuantity_Orders = cRow.Cells("bultos_orders").Value
                            End If
                        ElseIf PrintBarCodeEatchCodeOnce = 3 Then
                            If CInt(cRow.Cells("Bultos2nd").Value) = 0 Then
                                iQuantity_Orders = 1
                            Else
                                iQuantity_Orders = cRow.Cells("Bultos2nd").Value
                            End If
                        End If
                        Label5.Text = sUserCode & "  " & sProductName
                        ProgressBar2.Maximum = iQuantity_Orders
                        Dim sqlImgPath As String = ""
                        Dim sStock As String = "0"
                        Dim sPcName As String = Environment.MachineName
                        Try
                            If 使用供应商打印标签2.Checked Then
                                sPcName = cRow.Cells("Remark2").Value.ToString
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            If cRow.Cells("StockPP").Value IsNot Nothing Then
                                sStock = cRow.Cells("StockPP").Value.ToString
                            Else
                                sStock = SQL_quiry1("SELECT UnitsInStock FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            If My.Settings.BarcodeStock = True Then
                                If My.Settings.Order2010PIC_showPrice2 = True Then '零售价
                                    sStock = SQL_quiry1("SELECT UnitPrice3 FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                                Else
                                    sProductName = sProductName & "%%" & sStock
                                End If
                            End If

                        Catch ex As Exception
                        End Try

                        For Icopies As Integer = 1 To iQuantity_Orders '打印多个条码，有时打印食品条码就要打印多个，所以要有多次打印功能
                            Label6.Text = Icopies.ToString
                            ProgressBar2.Value = Icopies
                            If My.Settings.BarCodeName = True Then
                                sProductName = My.Settings.CompanyName & vbCrLf & My.Settings.CIF_text & My.Settings.TaxNo & vbCrLf & My.Settings.Adress & My.Settings.City & vbCrLf & My.Settings.PostalCode & "   TEL:" & My.Settings.Phone
                            End If
                            Dim sProductNameSql As String = sProductName.Replace("'", "''")
                            If My.Settings.BarcodeEAN13 = True Then 'EAN-13 barcode
                                FormEAN13_Maker.TextBox1.Text = sUserCode
                                Try
                                    sqlImgPath = "file:///" & AppPath & "\BarcodeEAN13\" & sUserCode & ".jpg"
                                    sqlImgPath = sqlImgPath.Replace("\", "/")
                                Catch ex As Exception
                                End Try
                            ElseIf My.Settings.BarCodeFileName = "5x13-Title-Price.rdlc" Then
                                If My.Settings.BarCodeSimpleLabel.Length > 0 Then
                                    sqlImgPath = My.Settings.BarCodeSimpleLabel
                                Else
                                    sqlImgPath = My.Settings.CompanyName & "  " & My.Settings.CIF_text & My.Settings.TaxNo
                                End If
                            Else
                                '获取图片
                                Try
                                    sqlImgPath = "file:///" & AppPath & "\Bakup\Photo\" & sUserCode & ".jpg"
                                    If My.Settings.ProductsPicPath.Length > 0 Then
                                        Dim Imagefilename = IsExistPhoto(sUserCode, suserCode2, "")
                                        sqlImgPath = "file:///" & Imagefilename
                                    End If
                                    sqlImgPath = sqlImgPath.Replace("\", "/")
                                Catch ex As Exception
                                End Try

                            End If

                            Try
                                Dim TableName As String = SQL_quiry1("SELECT name FROM sysobjects where name='BarCode' ", True, False)
                                If TableName <> "BarCode" Then
                                    Try
                                        SQL_quiry1("CREATE TABLE BarCode([ID] [int] IDENTITY(1,1) NOT NULL," &
                                                  "[UserCode] [nvarchar](128) NULL," &
                                                  "[BarCode] [nvarchar](128) NULL," &
                                                  "[Name] [nvarchar](255) NOT NULL," &
                                                  "[Price] [money] NULL," &
                                                  "[pic] [nvarchar](128) NULL," &
                                                  "[Stock] [float] NULL," &
                                                  "[PcName] [nvarchar](128) NULL," &
                                                  "CONSTRAINT [PK_BarCode] PRIMARY KEY CLUSTERED " &
                                                  "([ID] ASC)WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]) ON [PRIMARY]", False, False)
                                    Catch ex As Exception
                                    End Try
                                End If


                                sql1 = sql1 & ("INSERT INTO BarCode([UserCode],[BarCode],[Name] ,[Price],[pic],[Stock],[PcName])")
                                sql1 = sql1 & "VALUES('" & suserCode2.Replace("'", "''") & "',N'" & sUserCode.Replace("'", "''") & "',N'" & sProductNameSql & "'," & sUnitPrice.ToString.Replace(",", ".") & ",N'" & sqlImgPath.Replace("'", "''") & "',N'" & sStock.Replace("'", "''") & "',N'" & sPcName.Replace("'", "''") & "');"

                                全局调试.Log(sql1, "", 调试级别.调试)

                            Catch ex As Exception
                            End Try
                            Application.DoEvents()
                        Next
                    End If
                    cRow = Nothing
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("  Haciendo los codigo barras error" & ex.Message, MsgBoxStyle.YesNo, "Imp cod.barra")
            Else
                MsgBox("生成条形码数据出现错误" & ex.Message, MsgBoxStyle.YesNo, "打印条形码")
            End If
            Me.Enabled = True
        End Try
        Me.Enabled = True
        SQL_quiry1(sql1, False, False)
        Try
            FormBarcodePrint2012.ShowDialog()
            FormBarcodePrint2012.Close()
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("  Haciendo los codigo barras error" & ex.Message, MsgBoxStyle.YesNo, "Imp cod.barra")
            Else
                MsgBox("打印条形码出现错误" & ex.Message, MsgBoxStyle.YesNo, "打印条形码")
            End If
        End Try
        GroupBoxBarCode.Visible = False
        Me.Text = a
        Try
            If TextBoxStatus.Text <> "已结账" Then
                If My.Settings.Language = "es-ES" Then
                    Dim response = MsgBox("Vaciar las listas?", MsgBoxStyle.YesNo, "Fin de Imp cod.barra")
                    If response = MsgBoxResult.Yes Then
                        Me.ClearToolStripMenuItem.PerformClick()
                        Exit Sub
                    End If
                Else
                    Dim response = MsgBox("清除列表吗？", MsgBoxStyle.YesNo, "打印条形码完毕")
                    If response = MsgBoxResult.Yes Then
                        Me.ClearToolStripMenuItem.PerformClick()
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Vaciar las listas error " & ex.Message, MsgBoxStyle.YesNo, "Fin de Imp cod.barra")
            Else
                MsgBox("清除列表吗出现错误" & ex.Message, MsgBoxStyle.YesNo, "打印条形码完毕")
            End If
        End Try

    End Sub
    Private Sub 专业条码打印机方案()

        If EditIng = True Then
            If My.Settings.Language = "es-ES" Then
                MsgBox("Por favor,finalizar de la entrada de datos", MsgBoxStyle.Information, ModuleMain.msg_1)
                Exit Sub
            Else
                MsgBox("请完成数据输入", MsgBoxStyle.Information, ModuleMain.msg_1)
                Exit Sub
            End If
        End If
        Try
            If CInt(QuantityTotalLabel1.Text) > 3700 Then
                If (My.Settings.Language = "es-ES") = True Then
                    Dim response = MsgBox("Generar un número excesivo, puede provocar una mala aplicación de desbordamiento de memoria o el rendimiento, está seguro de que quiere generar?", MsgBoxStyle.YesNo, "条码生成")
                    If response = MsgBoxResult.No Then Exit Sub
                Else
                    Dim response = MsgBox("生成数量过多,可能会使程序性能低下或者内存溢出,你确定要生成吗?", MsgBoxStyle.YesNo, "条码生成")
                    If response = MsgBoxResult.No Then Exit Sub
                End If
            End If
        Catch ex As Exception
        End Try
        GroupBoxBarCode.Visible = True
        Me.Enabled = False
        Try
            SavePucharseDetails("")
            ProgressBar1.Maximum = (单据DGV.RowCount - 1)
            Dim Qq As String = Chr(34)
            Dim PrintArray0 As String() = Nothing
            Dim PrintArray1 As String() = Nothing
            Dim iLabels As Integer = 0
            For i As Integer = 0 To 单据DGV.RowCount - 1
                ProgressBar1.Value = i
                Try
                    Dim cRow = 单据DGV.Rows(i)
                    If cRow.Cells("UserCode_Orders").IsNotNullNotEmpty() AndAlso cRow.Cells("UserCode_Orders").Value IsNot Nothing Then
                        Dim sUserCode As String = ""
                        sUserCode = cRow.Cells("UserCode_Orders").Value.ToString.Replace(Qq, "").Replace("'", "").Replace(",", "")
                        Dim suserCode2 = sUserCode
                        Try
                            If cRow.Cells("UserCode2").Value IsNot Nothing Then
                                suserCode2 = cRow.Cells("UserCode2").Value.ToString.Replace(Qq, "").Replace("'", "").Replace(",", "")
                            Else
                                suserCode2 = SQL_quiry1("SELECT UserCode FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                            End If
                        Catch ex As Exception
                        End Try
                        Dim sProductName As String = cRow.Cells("ProductName_Orders").Value.ToString.Replace(Qq, "").Replace(",", "")
                        If 使用备注打印食品标签ToolStripMenuItem.Checked Then
                            sProductName = Convert.ToString(cRow.Cells("Remark2").Value)
                        End If
                        If 使用尺寸转换ToolStripMenuItem.Checked Then
                            sProductName = Convert.ToString(cRow.Cells("Remark2").Value)
                        End If
                        Try
                            Dim Discount2i As Integer = CInt(cRow.Cells("Discount2").Value)
                            If My.Settings.RType = "5x13-DTO.rdlc" OrElse My.Settings.BarCodeFileName = "5x13-DTO.rdlc" _
                                OrElse My.Settings.RType.IndexOf("-oferta") <> -1 OrElse My.Settings.BarCodeFileName.IndexOf("-oferta") <> -1 Then
                                If Discount2i <> 0 Then
                                    suserCode2 = Discount2i.ToString.PadRight(3)
                                Else
                                    suserCode2 = "0"
                                End If
                            End If
                        Catch ex As Exception
                        End Try

                        Dim sUnitPrice As String = cRow.Cells("UnitPrice1_Orders").Value.ToString
                        Try
                            If sUnitPrice.Length = 0 Then
                                sUnitPrice = SQL_quiry1("SELECT UnitPrice FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                            ElseIf Convert.ToDouble(sUnitPrice) = 0 Then
                                sUnitPrice = SQL_quiry1("SELECT UnitPrice FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                            End If
                            cRow.Cells("UnitPrice1_Orders").Value = sUnitPrice
                        Catch ex As Exception
                            sUnitPrice = "0"
                        End Try

                        Dim iQuantity_Orders As Integer = cRow.Cells("Quantity_Orders").Value
                        If PrintBarCodeEatchCodeOnce = 1 Then
                            iQuantity_Orders = 1
                        ElseIf PrintBarCodeEatchCodeOnce = 2 Then
                            iQuantity_Orders = cRow.Cells("bultos_orders").Value
                        ElseIf PrintBarCodeEatchCodeOnce = 3 Then
                            iQuantity_Orders = cRow.Cells("Bultos2nd").Value
                        End If
                        Label5.Text = sUserCode & "  " & sProductName
                        ProgressBar2.Maximum = iQuantity_Orders
                        Dim sqlImgPath As String = ""
                        Dim sStock As String = "0"
                        Dim sPcName As String = Environment.MachineName
                        Try
                            If 使用供应商打印标签2.Checked Then
                                sPcName = cRow.Cells("Remark2").Value.ToString
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            If cRow.Cells("StockPP").Value IsNot Nothing Then
                                sStock = cRow.Cells("StockPP").Value.ToString
                            Else
                                sStock = SQL_quiry1("SELECT UnitsInStock FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            If My.Settings.BarcodeStock = True Then
                                If My.Settings.Order2010PIC_showPrice2 = True Then '零售价
                                    sStock = SQL_quiry1("SELECT UnitPrice3 FROM Products where ProductID=" & cRow.Cells("ProductID_Orders").Value.ToString, True, False)
                                Else
                                    sProductName = sProductName & "%%" & sStock
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        If My.Settings.BarCodeName = True Then
                            sProductName = My.Settings.CompanyName & vbCrLf & My.Settings.CIF_text & My.Settings.TaxNo & vbCrLf & My.Settings.Adress & My.Settings.City & vbCrLf & My.Settings.PostalCode & "   TEL:" & My.Settings.Phone
                        End If
                        If My.Settings.tscColumn > 1 AndAlso iLabels Mod 2 = 0 Then
                            PrintArray0 = {sProductName, sUserCode, FormatNumber_SaleDiamelBits(sUnitPrice).ToString, iQuantity_Orders, suserCode2}
                        ElseIf My.Settings.tscColumn > 1 Then
                            PrintArray1 = {sProductName, sUserCode, FormatNumber_SaleDiamelBits(sUnitPrice).ToString, iQuantity_Orders, suserCode2}
                            WindowsFormsPrint.TSCLIB_DLL.printBarCode(PrintArray0, PrintArray1)
                        Else
                            PrintArray0 = {sProductName, sUserCode, FormatNumber_SaleDiamelBits(sUnitPrice).ToString, iQuantity_Orders, suserCode2}
                            WindowsFormsPrint.TSCLIB_DLL.printBarCode(PrintArray0, Nothing)
                        End If
                        iLabels += 1
                        Application.DoEvents()
                    End If
                    cRow = Nothing
                Catch ex As Exception
                End Try
            Next
            If My.Settings.tscColumn > 1 AndAlso iLabels Mod 2 = 1 Then
                WindowsFormsPrint.TSCLIB_DLL.printBarCode(PrintArray0, Nothing)
            End If
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("  Haciendo los codigo barras error" & ex.Message, MsgBoxStyle.YesNo, "Imp cod.barra")
            Else
                MsgBox("生成条形码数据出现错误" & ex.Message, MsgBoxStyle.YesNo, "打印条形码-专业条码打印机方案")
            End If
            Me.Enabled = True
        End Try
        GroupBoxBarCode.Visible = False
        Me.Enabled = True
        Try
            _log.buy("0", $"--------------{PCNameAndUid()}[系统操作] 进货，打印条码-专业条码打印机方案", 9999)
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
