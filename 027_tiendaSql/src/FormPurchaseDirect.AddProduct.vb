Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports DORVOLIO
Imports DORVOLIO.Tools
Imports DORVOLIO.ClassTools
Imports DORVOLIO.Enums
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto

Namespace tienda_Sql
Partial Public Class FormPurchaseDirect
    Inherits Form


    Private Sub 添加商品(RowID As Integer, Optional 执行处理ASM_REF_重复 As Boolean = False, Optional 预处理 As Boolean = False)
        Dim uscode
        uscode = ProductsDataGridView.Rows(RowID).Cells("UserCode").Value
        If uscode IsNot Nothing Then
            uscode = Regex.Replace(uscode, My.Settings.TxtFilterRule, "")
            If uscode.Length = 0 Then Exit Sub

            Dim cells As DataGridViewCellCollection = ProductsDataGridView.Rows(RowID).Cells
            With cells
                .Item("UserCode").Value = uscode

                '定义默认值
                AddProduct_usercode = ""
                AddProduct_barcode = ""
                AddProduct_ProductName = "Articulo"
                AddProduct_ProductName2 = ""
                AddProduct_priceBuy = 0
                AddProduct_UnitPrice1 = 0.0
                AddProduct_Unis = 1
                AddProduct_Unis2 = 1
                AddProduct_UnitPrice2 = 0
                AddProduct_UnitPrice3 = 0
                AddProduct_UnitPrice4 = 0
                AddProduct_Iva = My.Settings.DefaultTax
                AddProduct_Familia = 1
                AddProduct_Familia2 = ""
                AddProduct_Suppelier = 1
                AddProduct_dto1 = 0
                AddProduct_remark1 = ""
                AddProduct_Q1 = 1
                AddProduct_Q2 = 1

                AddProduct_StorageLocation = ""
                AddProduct_StockName = ""
                AddProduct_Plength = 0.0
                AddProduct_Pwidth = 0.0
                AddProduct_Pheight = 0.0
                AddProduct_Pweight = 0.0
                AddProduct_ExpirationDate = Nothing
                AddProduct_Leng5Remark = ""
                AddProduct_Leng3ProductName = ""
                AddProduct_Leng4ProductName = ""
                AddProduct_Leng5ProductName = ""

                Try
                    If .Item("PricePurchase").Value Is Nothing Then .Item("PricePurchase").Value = "0"
                Catch ex As Exception
                    .Item("PricePurchase").Value = 1
                End Try

                Try
                    If .Item("UnitPrice2").Value Is Nothing Then .Item("UnitPrice2").Value = "0"
                Catch ex As Exception
                    .Item("UnitPrice2").Value = 0
                End Try

                Try
                    If .Item("UnitPrice3").Value Is Nothing Then .Item("UnitPrice3").Value = "0"
                Catch ex As Exception
                    .Item("UnitPrice3").Value = 0
                End Try

                Try
                    If .Item("UnitPrice4").Value Is Nothing Then .Item("UnitPrice4").Value = "0"
                Catch ex As Exception
                    .Item("UnitPrice4").Value = 0
                End Try

                Try
                    If .Item("Iva").Value Is Nothing Then .Item("Iva").Value = My.Settings.DefaultTax
                Catch ex As Exception
                    .Item("Iva").Value = My.Settings.DefaultTax
                End Try

                Try
                    If .Item("QuantityPerUnit").Value Is Nothing OrElse .Item("QuantityPerUnit").Value = 0 Then .Item("QuantityPerUnit").Value = 1
                Catch ex As Exception
                    .Item("QuantityPerUnit").Value = 1
                End Try


                Try
                    If .Item("QuantityPerUnit2nd").Value Is Nothing OrElse .Item("QuantityPerUnit2nd").Value = 0 Then .Item("QuantityPerUnit2nd").Value = 1
                Catch ex As Exception
                    .Item("QuantityPerUnit2nd").Value = 1
                End Try
                Try
                    If .Item("Quantity").Value Is Nothing Then .Item("Quantity").Value = 0
                Catch ex As Exception
                    .Item("Quantity").Value = 0
                End Try

                Try

                    If .Item("UnitPrice").Value Is Nothing Then .Item("UnitPrice").Value = ""
                    If Sales_profit_rate <> 0 Then
                        If IsNumeric(.Item("UnitPrice").Value, False) Then
                            If Convert.ToDouble(.Item("UnitPrice").Value) = 0 Then
                                .Item("UnitPrice").Value = ""
                            End If
                        End If
                    End If

                    If .Item("UnitPrice").Value.ToString = "" AndAlso Sales_profit_rate <> 0 Then
                        If IsNumeric(.Item("PricePurchase").Value, False) Then
                            If .Item("PricePurchase").Value <> 0 Then .Item("UnitPrice").Value = .Item("PricePurchase").Value / Sales_profit_rate
                        End If


                    Else
                        If .Item("UnitPrice").Value.ToString = "" AndAlso CheckBoxPrice.Checked Then
                            If IsNumeric(.Item("PricePurchase").Value, False) Then
                                If .Item("PricePurchase").Value <> 0 Then .Item("UnitPrice").Value = .Item("PricePurchase").Value * My.Settings.PPPPrice
                            End If


                        Else


                            If .Item("UnitPrice").ToDecimal(0D) = 0 AndAlso CheckBoxPrice.Checked Then
                                If IsNumeric(.Item("PricePurchase").Value, False) Then
                                    If .Item("PricePurchase").Value <> 0 Then .Item("UnitPrice").Value = .Item("PricePurchase").Value * My.Settings.PPPPrice
                                End If
                            End If
                        End If


                    End If
                Catch ex As Exception
                    Try
                        If IsNumeric(.Item("PricePurchase").Value, False) AndAlso CheckBoxPrice.Checked Then
                            If .Item("PricePurchase").Value <> 0 Then .Item("UnitPrice").Value = .Item("PricePurchase").Value * My.Settings.PPPPrice
                        End If
                    Catch ex2 As Exception

                    End Try


                End Try
                Try
                    If My.Settings.SQL_Rounding Then .Item("UnitPrice").Value = Calc_pricein(.Item("UnitPrice").Value, 0.08D, 0.03D, 0.02D)
                Catch ex As Exception

                End Try


                Try
                    If .Item("dto").Value Is Nothing Then .Item("dto").Value = 0
                Catch ex As Exception
                    .Item("dto").Value = 0
                End Try


                If 预处理 Then Exit Sub
                Try
                    Try
                        If .Item("UserCode").Value Is Nothing OrElse .Item("UserCode").Value.ToString.Length = 0 Then Exit Try
                        AddProduct_usercode = .Item("UserCode").Value.ToString.Replace(CodeReplace, "").Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray)

                        AddProduct_usercode = AddProduct_usercode.Trim(vbCrLf.ToCharArray)
                        AddProduct_usercode = AddProduct_usercode.Trim(CRLF2).ToUpperInvariant
                        .Item("UserCode").Value = AddProduct_usercode
                        If AddProduct_usercode = "#已删除的" Then Exit Sub
                        Try
                            If .Item("BarCode").Value IsNot Nothing Then
                                AddProduct_barcode = .Item("BarCode").Value.ToString.Replace(CodeReplace, "").Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray)
                                AddProduct_barcode = AddProduct_barcode.Trim(vbCrLf.ToCharArray)
                                AddProduct_barcode = AddProduct_barcode.Trim(CRLF2).ToUpperInvariant
                                If AddProduct_barcode.Length = 0 Then
                                    AddProduct_barcode = AddProduct_usercode
                                    .Item("BarCode").Value = AddProduct_usercode.ToUpperInvariant
                                End If
                            Else
                                .Item("BarCode").Value = AddProduct_usercode.ToUpperInvariant
                                AddProduct_barcode = AddProduct_usercode
                            End If
                        Catch ex As Exception
                            .Item("BarCode").Value = AddProduct_usercode.ToUpperInvariant
                            AddProduct_barcode = AddProduct_usercode
                        End Try
                        Try
                            If CheckBoxEAN13.Checked Then
                                .Item("BarCode").Value = CheckDigit(.Item("BarCode").Value)
                                AddProduct_barcode = .Item("BarCode").Value.ToString.Replace(CodeReplace, "").ToUpperInvariant
                            End If
                        Catch ex As Exception
                        End Try

                        If .Item("ProductName").Value IsNot Nothing Then
                            AddProduct_ProductName = .Item("ProductName").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                            AddProduct_ProductName = AddProduct_ProductName.Trim(vbCrLf.ToCharArray)
                            AddProduct_ProductName = AddProduct_ProductName.Trim(CRLF2).ToUpperInvariant
                        Else
                            ErrsBuilder.Append($"{AddProduct_usercode}  未设置名称" & vbCrLf)
                        End If

                        If .Item("ProductName2").Value IsNot Nothing Then
                            AddProduct_ProductName2 = .Item("ProductName2").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                            AddProduct_ProductName2 = AddProduct_ProductName2.Trim(vbCrLf.ToCharArray)
                            AddProduct_ProductName2 = AddProduct_ProductName2.Trim(CRLF2).ToUpperInvariant
                        End If

                        AddProduct_ProductName = ReplaceStringSQL(AddProduct_ProductName)
                        If AddProduct_ProductName.Length > 255 Then
                            AddProduct_ProductName = AddProduct_ProductName.Substring(0, 255)
                        End If


                        Try
                            If IsNumeric(.Item("PricePurchase").Value, False) Then AddProduct_priceBuy = .Item("PricePurchase").Value
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(.Item("UnitPrice").Value, False) Then AddProduct_UnitPrice1 = .Item("UnitPrice").Value
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(.Item("UnitPrice2").Value, False) Then AddProduct_UnitPrice2 = .Item("UnitPrice2").Value
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(.Item("UnitPrice3").Value, False) Then AddProduct_UnitPrice3 = .Item("UnitPrice3").Value
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(.Item("UnitPrice4").Value, False) Then AddProduct_UnitPrice4 = .Item("UnitPrice4").Value
                        Catch ex As Exception
                        End Try

                        Try
                            If IsNumeric(.Item("Iva").Value, False) Then AddProduct_Iva = .Item("Iva").Value
                        Catch ex As Exception
                        End Try

                        Try

                            '拆分/表   删除建立 判断分类 2019.01.31'''''
                            If .Item("Categoria").Value IsNot Nothing Then
                                If IsNumeric(.Item("Categoria").Value, False) Then
                                    AddProduct_Familia = .Item("Categoria").Value
                                Else
                                    Dim 分类名 As String = .Item("Categoria").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                    If Not 分类名 = Nothing Then
                                        Dim 产品分类 = SQL_quiry1($"SELECT top 1 CategoryID FROM Categories where CategoryName='{分类名}'", True, False)
                                        If 产品分类 = "0" OrElse 产品分类 = "" Then 产品分类 = SQL_quiry1($"INSERT INTO Categories (CategoryName) VALUES ('{分类名}');select scope_identity()", True, False)
                                        AddProduct_Familia = 产品分类
                                        .Item("Categoria").Value = 产品分类
                                    End If
                                End If
                            End If
                        Catch ex As Exception
                            AddProduct_Familia = ""
                        End Try

                        If 单据("Categoria2").Visible Then
                            If CheckBoxR1.Checked Then
                                Try
                                    If .Item("Categoria2").Value IsNot Nothing Then
                                        AddProduct_Familia2 = .Item("Categoria2").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                        If Not AddProduct_Familia2 = Nothing Then
                                            Dim s = SQL_quiry1($"SELECT  [CategoryName2]  FROM Categories where [CategoryName2]='{AddProduct_Familia2}' and CategoryID={AddProduct_Familia}", True, False)
                                            If s = "" Then
                                                s = SQL_quiry1($"UPDATE [Categories] SET [CategoryName2] ='{AddProduct_Familia2}' where CategoryID={AddProduct_Familia}", True, False)
                                            End If
                                        End If
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        End If

                        Try
                            If .Item("Suppelier").Value IsNot Nothing Then
                                If IsNumeric(.Item("Suppelier").Value, False) Then
                                    AddProduct_Suppelier = .Item("Suppelier").Value
                                Else
                                    Dim 供应商 As String = .Item("Suppelier").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                    If Not 供应商 = Nothing Then
                                        Dim suppelier = SQL_quiry1("SELECT top 1 [SupplierID] FROM [Suppliers] where [CompanyName]=N'" & 供应商 & "'", True, False)
                                        If suppelier = "0" OrElse suppelier = "" Then suppelier = SQL_quiry1("INSERT INTO Suppliers (CompanyName) VALUES (N'" & 供应商 & "');select scope_identity()", True, False)
                                        AddProduct_Suppelier = suppelier
                                        .Item("Suppelier").Value = suppelier
                                    End If
                                End If
                            End If
                        Catch ex As Exception
                            AddProduct_Suppelier = ""
                        End Try


                        Try
                            If .Item("StockName").Value IsNot Nothing Then
                                AddProduct_StockName = .Item("StockName").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                Dim stockname As String = .Item("StockName").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                If Not stockname = Nothing Then
                                    Dim q = $"If exists(SELECT stock_ID FROM [StockName] where [stock_ID]='{stockname}')   
                                   Select   [id]  FROM [StockName] where [stock_ID]='{stockname}'
                                     Else
                                  INSERT INTO [StockName] ([stock_ID], [StockZoneID]) VALUES ('{stockname}', 1); select scope_identity() "
                                    Dim suppelier = SQL_quiry1(q, False, False)
                                    Try
                                        Dim stockcao As New StockNameJson With {.StockID = suppelier, .StockName = stockname}
                                        Dim fjson = JsonConvert.SerializeObject(stockcao)
                                        .Item("fjson").Value = fjson
                                        AddProduct_StockName = fjson
                                    Catch ex As Exception
                                    End Try
                                End If
                            End If
                        Catch ex As Exception
                            AddProduct_StockName = ""
                        End Try

                        If CheckBoxUpdate1.Checked Then
                            Try
                                If Not CategoryIDComboBox.SelectedIndex = -1 Then AddProduct_Familia = CategoryIDComboBox.SelectedValue
                                If Not SupplierIDComboBox.SelectedIndex = -1 Then AddProduct_Suppelier = SupplierIDComboBox.SelectedValue
                            Catch ex As Exception
                            End Try
                        End If

                        Try
                            If IsNumeric(.Item("QuantityPerUnit").Value, False) Then If .Item("QuantityPerUnit").Value > 0 Then AddProduct_Unis = .Item("QuantityPerUnit").Value
                        Catch ex As Exception
                            AddProduct_Unis = 1
                        End Try

                        Try
                            If IsNumeric(.Item("QuantityPerUnit2nd").Value, False) Then If .Item("QuantityPerUnit2nd").Value > 0 Then AddProduct_Unis2 = .Item("QuantityPerUnit2nd").Value
                        Catch ex As Exception
                            AddProduct_Unis2 = 1
                        End Try

                    Catch ex As Exception

                    End Try
                    Try
                        If AddProduct_barcode = "" Then AddProduct_barcode = AddProduct_usercode
                    Catch ex As Exception

                    End Try
                    Try
                        AddProduct_usercode = AddProduct_usercode.Replace(CodeReplace, "")
                    Catch ex As Exception

                    End Try
                    Try
                        If .Item("remark").Value IsNot Nothing Then
                            AddProduct_remark1 = .Item("remark").Value.ToString.Replace(CodeReplace, "")
                            AddProduct_remark1 = AddProduct_remark1.Trim(vbCrLf.ToCharArray)
                            AddProduct_remark1 = AddProduct_remark1.Trim(CRLF2).Replace("'", "''")
                        End If
                    Catch ex As Exception

                    End Try


                    Try
                        AddProduct_dto1 = .Item("dto").Value
                    Catch ex As Exception
                    End Try


                    Try
                        AddProduct_StorageLocation = .Item("StorageLocation").Value
                    Catch ex As Exception
                    End Try

                    Try
                        AddProduct_Plength = .Item("Plength").Value
                    Catch ex As Exception
                    End Try

                    Try
                        AddProduct_Pwidth = .Item("Pwidth").Value
                    Catch ex As Exception
                    End Try

                    Try
                        AddProduct_Pheight = .Item("Pheight").Value
                    Catch ex As Exception
                    End Try

                    Try
                        AddProduct_Pweight = .Item("Pweight").Value
                    Catch ex As Exception
                    End Try

                    Try
                        If .Item("ExpirationDate").Value IsNot Nothing Then
                            Dim dm = CDate(.Item("ExpirationDate").Value.TransStrToDateTime())
                            If IsDate(dm) Then
                                If Not dm = Nothing Then
                                    AddProduct_ExpirationDate = dm.Date
                                    .Item("ExpirationDate").Value = dm.Date.ToString("yyyy-MM-dd")
                                Else
                                    AddProduct_ExpirationDate = Nothing
                                End If
                            Else
                                AddProduct_ExpirationDate = Nothing
                            End If
                        End If
                    Catch ex As Exception
                        AddProduct_ExpirationDate = Nothing
                    End Try

                    Try
                        AddProduct_Leng5Remark = .Item("Leng5Remark").Value
                    Catch ex As Exception
                    End Try

                    Try
                        AddProduct_Leng3ProductName = .Item("Leng3ProductName").Value
                    Catch ex As Exception
                    End Try

                    Try
                        AddProduct_Leng4ProductName = .Item("Leng4ProductName").Value
                    Catch ex As Exception
                    End Try

                    Try
                        AddProduct_Leng5ProductName = .Item("Leng5ProductName").Value
                    Catch ex As Exception
                    End Try


                    Try
                        If AddProduct_ProductName Is DBNull.Value OrElse AddProduct_ProductName.Length = 0 Then Exit Try
                        Dim pp As New ProductsLite With {
                            .UserCode = AddProduct_usercode,
                            .BarCode = AddProduct_barcode,
                            .ProductName = AddProduct_ProductName,
                            .PricePurchase = AddProduct_priceBuy,
                            .UnitPrice = AddProduct_UnitPrice1,
                            .UnitPrice2 = AddProduct_UnitPrice2,
                            .UnitPrice3 = AddProduct_UnitPrice3,
                            .UnitPrice4 = AddProduct_UnitPrice4,
                            .Tax = AddProduct_Iva,
                            .Discount = AddProduct_dto1,
                            .ProductName2 = If(CheckBoxRemark2P2.Checked, AddProduct_remark1.ToUpperInvariant, AddProduct_ProductName2),
                            .ProductName3 = NowDate(),
                            .CategoryID = AddProduct_Familia,
                            .SupplierID = AddProduct_Suppelier,
                            .QuantityPerUnit = AddProduct_Unis,
                            .QuantityPerUnit2nd = AddProduct_Unis2,
                            .StorageLocation = AddProduct_StorageLocation,
                            .length = AddProduct_Plength,
                            .width = AddProduct_Pwidth,
                            .height = AddProduct_Pheight,
                            .weight = AddProduct_Pweight,
                            .ProductName4 = AddProduct_ExpirationDate,
                            .Leng5Remark = AddProduct_Leng5Remark,
                            .Leng3ProductName = AddProduct_Leng3ProductName,
                            .Leng4ProductName = AddProduct_Leng4ProductName,
                            .Leng5ProductName = AddProduct_Leng5ProductName
                        }
                        If 执行处理ASM_REF_重复 Then
                            处理ASM_REF_重复(pp)
                        ElseIf CheckBoxASM_REF_Repeat.Checked AndAlso AddProduct_ProductName.IndexOf("-重复-") = 0 Then
                            '  更新产品资料
                            更新资料()
                        Else


                            Dim cant = _state.fsql.Select(Of ProductsLite).Where(Function(a) a.BarCode = AddProduct_barcode OrElse a.BarCode = AddProduct_usercode OrElse a.UserCode = AddProduct_barcode OrElse a.UserCode = AddProduct_usercode).Count
                            If cant > 0 Then
                                If CheckBoxASM_REF_Repeat.Checked = False Then
                                    Dim pcode = _state.fsql.Select(Of ProductsLite).Where(Function(a) a.UserCode = AddProduct_usercode).First(Function(a) a.BarCode)
                                    Dim nbarcode As String = Nothing
                                    Dim isNewP As Boolean = False
                                    If Not String.IsNullOrEmpty(pcode) AndAlso Not pcode = AddProduct_barcode AndAlso Not noAskRepeat Then
                                        Dim ms = "检查到编号：" & AddProduct_usercode & " 重复，" & vbCrLf & "已存条码有：" & pcode & vbCrLf & "本次条码为：" & AddProduct_barcode
                                        Dim msen = "Verifique el número：" & AddProduct_usercode & " repetir，" & vbCrLf & "Códigos de barras existo：" & pcode & vbCrLf & " Este código de barras presente：" & AddProduct_barcode
                                        Dim r = MsgBoxDS(ms, "POS", msen, "", False, "", "", "", "", 200, "", "批量处理重复编号", "全部忽略", "本次忽略", "", "Procesamiento por lotes de números duplicados", "Ignora todo", "Ignora esta vez", "", "OK", "Cancel", "", False, "")
                                        Select Case r
                                            Case 对话框结果.按钮1
                                                '处理重复编号  添加商品
                                                CheckBoxASM_REF_Repeat.Checked = True
                                                处理重复编号(cells, pp)
                                                isNewP = True
                                            Case 对话框结果.按钮2
                                                noAskRepeat = True
                                                If My.Settings.UpDateBarcode Then
                                                    AddProduct_barcode = pcode

                                                End If
                                            Case Else
                                                If My.Settings.UpDateBarcode Then
                                                    AddProduct_barcode = pcode

                                                End If
                                        End Select
                                    End If
                                    If Not String.IsNullOrEmpty(nbarcode) AndAlso CheckBox31.Checked = False Then
                                        AddProduct_barcode = nbarcode
                                        .Item("BarCode").Value = AddProduct_barcode
                                    End If
                                    If isNewP Then
                                        新添商品(cells, pp)
                                    Else
                                        更新资料()

                                    End If
                                Else
#Region "ddd"
                                    If cant > 0 AndAlso CheckBoxASM_REF_Repeat.Checked Then
                                        Dim acode = _state.fsql.Select(Of ProductsLite).Where(Function(a) a.UserCode = AddProduct_usercode).ToOne()?.BarCode
                                        If acode <> AddProduct_barcode Then
                                            处理重复编号(cells, pp)
                                        End If
                                    End If

                                    新添商品(cells, pp)

#End Region


                                End If

                            Else
                                新添商品(cells, pp)
                            End If
                        End If
                    Catch ex As SqlException
                        If ex.Number = 2627 OrElse ex.Number = 2601 Then
                            更新资料()
                        Else
                            ErrsBuilder.Append($"{AddProduct_usercode}  {ex.Message}" & vbCrLf)
                        End If


                    End Try
                    Try
                        If IsNumeric(.Item("Quantity").Value, False) Then
                            If My.Settings.PucharseDirectUpdateStock AndAlso My.Settings.StockEdit Then
                                PidI(PidCount) = AddProduct_barcode
                                PidC(PidCount) = .Item("Quantity").Value
                                PidCount += 1

                                _directDto.Add(New DirectDto With {
                                    .BarCode = AddProduct_barcode,
                                    .Quantity = CDec(.Item("Quantity").Value)
                                                   })

                            Else
                                If Not .Item("Quantity").Value = 0 Then
                                    PidI(PidCount) = AddProduct_barcode
                                    PidC(PidCount) = .Item("Quantity").Value
                                    PidJSON(PidCount) = .Item("fjson").Value
                                    _directDto.Add(New DirectDto With {
                                        .BarCode = AddProduct_barcode,
                                        .Quantity = CDec(.Item("Quantity").Value),
                                        .fjson = .Item("fjson").Value
                                                   })
                                    PidCount += 1
                                End If
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    ErrsBuilder.Append($"{AddProduct_usercode}  {ex.Message}" & vbCrLf)
                End Try


            End With
        End If
    End Sub

End Class
End Namespace
