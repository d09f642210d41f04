Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.Models
Imports Newtonsoft.Json
Namespace tienda_Sql
Partial Public Class FormPurchaseDirect20
    Inherits Form

    Private Sub 添加商品(RowID As Object, Optional repeat As Boolean = False)
        '关键字过滤
        Dim productName1 As Object = dgv录入.Rows(RowID).Cells("UserCode").Value
        If productName1 IsNot Nothing Then

            productName1 = Regex.Replace(productName1, My.Settings.TxtFilterRule, "")

            If productName1.Length = 0 Then Exit Sub
            With dgv录入.Rows(RowID).Cells
                .Item("UserCode").Value = productName1
                '强制再赋值
                AddProduct_usercode = ""
                AddProduct_barcode = ""
                AddProduct_ProductName = "Articulo"
                AddProduct_ProductName2 = ""
                AddProduct_priceBuy = 0
                AddProduct_UnitPrice1 = 0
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
                AddProduct_Plength = 0
                AddProduct_Pwidth = 0
                AddProduct_Pheight = 0
                AddProduct_Pweight = 0

                '进货价为空，赋值0
                Try
                    If .Item("PricePurchase").Value Is Nothing Then
                        .Item("PricePurchase").Value = "0"
                    End If
                Catch ex As Exception
                    .Item("PricePurchase").Value = 1
                End Try
                Try
                    If .Item("UnitPrice2").Value Is Nothing Then
                        .Item("UnitPrice2").Value = "0"
                    End If
                Catch ex As Exception
                    .Item("UnitPrice2").Value = 0
                End Try
                Try
                    If .Item("UnitPrice3").Value Is Nothing Then
                        .Item("UnitPrice3").Value = "0"
                    End If
                Catch ex As Exception
                    .Item("UnitPrice3").Value = 0
                End Try
                Try
                    If .Item("UnitPrice4").Value Is Nothing Then
                        .Item("UnitPrice4").Value = "0"
                    End If
                Catch ex As Exception
                    .Item("UnitPrice4").Value = 0
                End Try
                Try
                    If .Item("Iva").Value Is Nothing Then
                        .Item("Iva").Value = My.Settings.DefaultTax
                    End If
                Catch ex As Exception
                    .Item("Iva").Value = My.Settings.DefaultTax
                End Try
                Try
                    If .Item("QuantityPerUnit").Value Is Nothing Or .Item("QuantityPerUnit").Value = 0 Then
                        .Item("QuantityPerUnit").Value = 1
                    End If
                Catch ex As Exception
                    .Item("QuantityPerUnit").Value = 1
                End Try
                Try
                    If .Item("QuantityPerUnit2nd").Value Is Nothing Or .Item("QuantityPerUnit2nd").Value = 0 Then
                        .Item("QuantityPerUnit2nd").Value = 1
                    End If
                Catch ex As Exception
                    .Item("QuantityPerUnit2nd").Value = 1
                End Try

                Try
                    If .Item("Quantity").Value Is Nothing Then
                        .Item("Quantity").Value = 0
                    End If
                Catch ex As Exception
                    .Item("Quantity").Value = 0
                End Try

                ' 计算或设置 UnitPrice 的值
                Try

                    ' 检查 UnitPrice 是否为空
                    If .Item("UnitPrice").Value Is Nothing Then
                        .Item("UnitPrice").Value = "" ' 初始化为空字符串以便后续处理
                    End If
                    ' 检查 Sales_profit_rate 是否为数字
                    If IsNumeric(Sales_profit_rate) = True Then
                        If IsNumeric(.Item("UnitPrice").Value) Then
                            If Convert.ToDouble(.Item("UnitPrice").Value) = 0 Then
                                .Item("UnitPrice").Value = ""
                            End If
                        End If
                    End If
                    ' 如果 UnitPrice 为空字符串，尝试使用利润率计算
                    If .Item("UnitPrice").Value.ToString = "" And IsNumeric(Sales_profit_rate) Then

                        ' 检查 PricePurchase 是否为数字，并且不为零
                        If IsNumeric(.Item("PricePurchase").Value) Then
                            If .Item("PricePurchase").Value <> 0 Then
                                .Item("UnitPrice").Value = .Item("PricePurchase").Value / Sales_profit_rate
                            End If
                        End If

                    ElseIf .Item("UnitPrice").Value.ToString = "" And CheckBoxPrice.Checked Then

                        ' 检查 PricePurchase 是否为数字，并且不为零
                        If IsNumeric(.Item("PricePurchase").Value) Then
                            If .Item("PricePurchase").Value <> 0 Then
                                .Item("UnitPrice").Value = .Item("PricePurchase").Value * My.Settings.PPPPrice
                            End If
                        End If
                    ElseIf .Item("UnitPrice").Value = 0 And CheckBoxPrice.Checked Then
                        ' 检查 PricePurchase 是否为数字，并且不为零
                        If IsNumeric(.Item("PricePurchase").Value) Then
                            If .Item("PricePurchase").Value <> 0 Then
                                .Item("UnitPrice").Value = .Item("PricePurchase").Value * My.Settings.PPPPrice
                            End If
                        End If

                    End If

                Catch ex As Exception
                    Try
                        ' 进货价为数字且不为零时，按比例计算售价
                        If IsNumeric(.Item("PricePurchase").Value) And CheckBoxPrice.Checked Then
                            If .Item("PricePurchase").Value <> 0 Then
                                .Item("UnitPrice").Value = .Item("PricePurchase").Value * My.Settings.PPPPrice
                            End If
                        End If
                    Catch ex1 As Exception

                    End Try

                End Try

                '四舍五入
                Try
                    If My.Settings.SQL_Rounding Then
                        .Item("UnitPrice").Value = ClassTools.Calc_pricein(.Item("UnitPrice").Value, 0.08D, 0.03D, 0.02D)
                    End If
                Catch
                End Try

                '折扣
                Try
                    If .Item("dto").Value Is Nothing Then
                        .Item("dto").Value = 0
                    End If
                Catch
                    .Item("dto").Value = 0
                End Try

                Try
                    '更新条码字段
                    Try
                        If .Item("UserCode").Value Is Nothing Then Exit Try
                        If .Item("UserCode").Value.ToString.Length = 0 Then Exit Try

                        AddProduct_usercode = .Item("UserCode").Value.ToString.Replace(CodeReplace, "").Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray)

                        '去除回车换行
                        AddProduct_usercode = AddProduct_usercode.Trim(vbCrLf.ToCharArray)
                        '去除前后空格
                        AddProduct_usercode = AddProduct_usercode.Trim(CRLF2).ToUpperInvariant
                        '更新UserCode
                        .Item("UserCode").Value = AddProduct_usercode

                        If AddProduct_usercode = "#已删除的" Then
                            Exit Sub
                        End If

                        '条码
                        Try

                            If .Item("BarCode").Value IsNot Nothing Then
                                AddProduct_barcode = .Item("BarCode").Value.ToString.Replace(CodeReplace, "").Replace("'", "").Replace(",", "").Trim(vbCrLf.ToCharArray)
                                '去除回车换行
                                AddProduct_barcode = AddProduct_barcode.Trim(vbCrLf.ToCharArray)
                                '去除前后空格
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

                        '检查13位校验码
                        Try
                            If CheckBoxEAN13.Checked Then
                                .Item("BarCode").Value = CheckDigit(.Item("BarCode").Value)
                                AddProduct_barcode = .Item("BarCode").Value.ToString.Replace(CodeReplace, "").ToUpperInvariant
                            End If
                        Catch
                        End Try

                        '减名称
                        If .Item("ProductName").Value IsNot Nothing Then
                            AddProduct_ProductName = .Item("ProductName").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                            '去除回车换行
                            AddProduct_ProductName = AddProduct_ProductName.Trim(vbCrLf.ToCharArray)
                            '去除前后空格
                            AddProduct_ProductName = AddProduct_ProductName.Trim(CRLF2).ToUpperInvariant

                        Else
                            ErrsBuilder.Append(AddProduct_usercode & "  未设置名称" & vbCrLf)
                        End If

                        '更新字段
                        If .Item("ProductName2").Value IsNot Nothing Then
                            AddProduct_ProductName2 = .Item("ProductName2").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                            '去除回车换行
                            AddProduct_ProductName2 = AddProduct_ProductName2.Trim(vbCrLf.ToCharArray)
                            '去除前后空格
                            AddProduct_ProductName2 = AddProduct_ProductName2.Trim(CRLF2).ToUpperInvariant

                        End If

                        AddProduct_ProductName = ReplaceStringSQL(AddProduct_ProductName)

                        '结果长度问题
                        If AddProduct_ProductName.Length > 255 Then
                            '截取
                            AddProduct_ProductName = AddProduct_ProductName.Substring(0, 255)
                            If (AddProduct_ProductName.Length - AddProduct_ProductName.TrimEnd("'"c).Length) Mod 2 = 1 Then
                                AddProduct_ProductName = AddProduct_ProductName.Substring(0, 254)
                            End If
                        End If

                        '进货价
                        Try
                            If IsNumeric(.Item("PricePurchase").Value) Then
                                AddProduct_priceBuy = .Item("PricePurchase").Value
                            End If
                        Catch
                        End Try
                        '售价
                        Try
                            If IsNumeric(.Item("UnitPrice").Value) Then
                                AddProduct_UnitPrice1 = .Item("UnitPrice").Value
                            End If
                        Catch
                        End Try
                        Try
                            If IsNumeric(.Item("UnitPrice2").Value) Then
                                AddProduct_UnitPrice2 = .Item("UnitPrice2").Value
                            End If
                        Catch
                        End Try
                        Try
                            If IsNumeric(.Item("UnitPrice3").Value) Then
                                AddProduct_UnitPrice3 = .Item("UnitPrice3").Value
                            End If
                        Catch
                        End Try
                        Try
                            If IsNumeric(.Item("UnitPrice4").Value) Then
                                AddProduct_UnitPrice4 = .Item("UnitPrice4").Value
                            End If
                        Catch
                        End Try
                        Try
                            If IsNumeric(.Item("Iva").Value) Then
                                AddProduct_Iva = .Item("Iva").Value
                            End If
                        Catch
                        End Try

                        Try
                            If .Item("Categoria").Value IsNot Nothing Then
                                If IsNumeric(.Item("Categoria").Value) Then
                                    AddProduct_Familia = .Item("Categoria").Value
                                Else
                                    Dim Categoria As String = .Item("Categoria").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                    If Categoria = Nothing Then Exit Try

                                    Dim rrx As String = SQL_quiry1("SELECT top 1 CategoryID FROM Categories where CategoryName='" & Categoria & "'", True, False)

                                    If rrx = "0" Or rrx = "" Then '不存在，则新增
                                        rrx = SQL_quiry1("INSERT INTO Categories (CategoryName) VALUES ('" & Categoria & "');select scope_identity()", True, False)
                                    End If

                                    AddProduct_Familia = rrx

                                    .Item("Categoria").Value = rrx

                                End If
                            End If

                        Catch ex As Exception
                            AddProduct_Familia = ""
                        End Try


                        If 单据.Item("Categoria2").Visible And CheckBoxR1.Checked Then
                            Try
                                If .Item("Categoria2").Value IsNot Nothing Then
                                    AddProduct_Familia2 = .Item("Categoria2").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)

                                    '立即跳过
                                    If AddProduct_Familia2 = Nothing Then Exit Try

                                    '更新子分类
                                    Dim rX2 As String = SQL_quiry1("SELECT  [CategoryName2]  FROM Categories where [CategoryName2]='" & AddProduct_Familia2 & "' and CategoryID=" & AddProduct_Familia, True, False)
                                    If rX2 = "" Then
                                        rX2 = SQL_quiry1("UPDATE [Categories] SET [CategoryName2] ='" & AddProduct_Familia2 & "' where CategoryID=" & AddProduct_Familia, True, False)
                                    End If

                                End If
                            Catch ex As Exception
                            End Try
                        End If


                        Try
                            If .Item("Suppelier").Value IsNot Nothing Then

                                If IsNumeric(.Item("Suppelier").Value) Then
                                    AddProduct_Suppelier = .Item("Suppelier").Value
                                Else

                                    Dim Suppelier As String = .Item("Suppelier").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                    If Suppelier = Nothing Then Exit Try


                                    Dim rrx As String = SQL_quiry1("SELECT top 1 [SupplierID] FROM [Suppliers] where [CompanyName]='" & Suppelier & "'", True, False)
                                    If rrx = "0" Or rrx = "" Then '不存在，则新增
                                        rrx = SQL_quiry1("INSERT INTO Suppliers (CompanyName) VALUES (N'" & Suppelier & "');select scope_identity()", True, False)
                                    End If
                                    AddProduct_Suppelier = rrx

                                    .Item("Suppelier").Value = rrx

                                End If
                            End If
                        Catch ex As Exception

                            AddProduct_Suppelier = ""
                        End Try


                        '---------------------货位 2022-3-14
                        Try
                            If .Item("StockName").Value IsNot Nothing Then

                                '取值字符串用于检查，再从表里取ID出来
                                AddProduct_StockName = .Item("StockName").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                Dim value As String = .Item("StockName").Value.Replace("'", "''").Trim(vbCrLf.ToCharArray)
                                If value = Nothing Then Exit Try
                                Dim sql As String = String.Format("If exists(SELECT stock_ID FROM [StockName] where [stock_ID]='{0}')   
                                   Select   [id]  FROM [StockName] where [stock_ID]='{0}'
                                     Else
                                  INSERT INTO [StockName] ([stock_ID], [StockZoneID]) VALUES ('{0}', 1); select scope_identity() ", value)

                                Dim rrx As String = SQL_quiry1(sql, False, False)


                                Try
                                    Dim sn As New StockNameJson With {
                                        .StockID = CInt(rrx),
                                        .StockName = value.Replace("''", "'")
                                    }
                                    Dim temp = JsonConvert.SerializeObject(sn)
                                    .Item("fjson").Value = temp
                                    AddProduct_StockName = temp
                                Catch
                                End Try

                            End If
                        Catch ex As Exception
                            AddProduct_StockName = ""
                        End Try


                        If CheckBoxUpdate1.Checked Then
                            Try
                                If CategoryIDComboBox.SelectedIndex <> -1 Then
                                    AddProduct_Familia = CategoryIDComboBox.SelectedValue
                                End If
                                If SupplierIDComboBox.SelectedIndex <> -1 Then
                                    AddProduct_Suppelier = SupplierIDComboBox.SelectedValue
                                End If
                            Catch
                            End Try
                        End If

                        '添加库存列表
                        Try
                            If IsNumeric(.Item("Quantity").Value) Then
                                If My.Settings.PucharseDirectUpdateStock = True And My.Settings.StockEdit = True Then
                                    PidI(PidCount) = AddProduct_barcode
                                    PidC(PidCount) = .Item("Quantity").Value
                                    PidCount += 1
                                ElseIf .Item("Quantity").Value <> 0 Then
                                    PidI(PidCount) = AddProduct_barcode
                                    PidC(PidCount) = .Item("Quantity").Value
                                    PidJSON(PidCount) = .Item("fjson").Value
                                    PidCount += 1
                                End If
                            End If
                        Catch

                        End Try

                        Try
                            If IsNumeric(.Item("QuantityPerUnit").Value) Then
                                If .Item("QuantityPerUnit").Value > 0 Then
                                    AddProduct_Unis = .Item("QuantityPerUnit").Value
                                End If
                            End If
                        Catch ex As Exception
                            AddProduct_Unis = 1
                        End Try

                        Try
                            If IsNumeric(.Item("QuantityPerUnit2nd").Value) Then
                                If .Item("QuantityPerUnit2nd").Value > 0 Then
                                    AddProduct_Unis2 = .Item("QuantityPerUnit2nd").Value
                                End If
                            End If
                        Catch ex As Exception
                            AddProduct_Unis2 = 1
                        End Try

                    Catch

                    End Try


                    '二次刷新 没有条码，设置成一样的。
                    Try
                        If AddProduct_barcode = "" Then AddProduct_barcode = AddProduct_usercode
                    Catch
                    End Try

                    '更新编号数据
                    Try
                        AddProduct_usercode = AddProduct_usercode.Replace(CodeReplace, "")
                    Catch ex As Exception

                    End Try

                    '备注
                    Try
                        If .Item("remark").Value IsNot Nothing Then
                            AddProduct_remark1 = .Item("remark").Value.ToString.Replace(CodeReplace, "")

                            '去除回车换行
                            AddProduct_remark1 = AddProduct_remark1.Trim(vbCrLf.ToCharArray)
                            '去除前后空格
                            AddProduct_remark1 = AddProduct_remark1.Trim(CRLF2).Replace("'", "''")

                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        AddProduct_dto1 = .Item("dto").Value
                    Catch

                    End Try

                    Try
                        AddProduct_StorageLocation = .Item("StorageLocation").Value
                        AddProduct_StorageLocation = Replace(AddProduct_StorageLocation, "'", "''")
                    Catch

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
                    '添加新记录
                    Try
                        If IsDBNull(AddProduct_ProductName) Or AddProduct_ProductName.Length = 0 Then Exit Try
                        Dim xID As Object = ""

                        Dim ConInsert As New SqlConnection(ConPublic.ConnectionString)

                        Dim insertSQLr As String
                        '_______________________________________________________________________________
                        If repeat Then
                            Try
                                insertSQLr = SQL_quiry1("select ProductID from Products where barcode=N'" & AddProduct_barcode & "' and UserCode=N'" & AddProduct_usercode & "'", True, False)
                                If insertSQLr.Length > 0 Then Exit Sub
                                '________________________________________________________________________________
                                If ConPublic.State = ConnectionState.Closed Then ConPublic.Open()
                                Dim cmd As New SqlCommand
                                cmd.Connection = ConPublic

                                Dim re01 As String = ""
                                Dim re02 As String = ""
                                cmd.CommandTimeout = 600000

                                '第一次先插入数据，第二次在转换
                                If CheckBoxRemark2P2.Checked Then
                                    cmd.CommandText = String.Format(CultureInfo.InvariantCulture, "INSERT INTO Products (
                                        [UserCode], [BarCode], [ProductName], [PricePurchase], 
                                        [UnitPrice],[UnitPrice2],[UnitPrice3],[UnitPrice4],
                                        [Tax],[Discount],[ProductName2], [ProductName3],
                                        [CategoryID],[SupplierID], QuantityPerUnit, QuantityPerUnit2nd,
                                        StorageLocation,
                                        [length],[width],[height],[weight]) VALUES (
                                        N'{0}',N'{1}',N'{2}',{3},
                                        {4},{5},{6},{7},
                                        {8},{9},N'{10}',N'{11}',
                                        {12},{13},{14},{15},
                                        N'{16}',
                                        {17},{18},{19},{20})", AddProduct_usercode, AddProduct_barcode, AddProduct_ProductName, AddProduct_priceBuy,
                                                                          AddProduct_UnitPrice1, AddProduct_UnitPrice2, AddProduct_UnitPrice3, AddProduct_UnitPrice4,
                                                                          (AddProduct_Iva.ToString.Replace(",", ".")),
                                                                          AddProduct_dto1, AddProduct_remark1.ToUpperInvariant, Tools.NowDate(),
                                                                          AddProduct_Familia, AddProduct_Suppelier, AddProduct_Unis, AddProduct_Unis2, AddProduct_StorageLocation,
                                                                          AddProduct_Plength, AddProduct_Pwidth, AddProduct_Pheight, AddProduct_Pweight)
                                Else
                                    cmd.CommandText = String.Format(CultureInfo.InvariantCulture, "INSERT INTO Products (
                                        [UserCode], [BarCode], [ProductName], [PricePurchase], 
                                        [UnitPrice],[UnitPrice2],[UnitPrice3],[UnitPrice4],
                                        [Tax],[Discount],[ProductName2], [ProductName3],
                                        [CategoryID],[SupplierID], QuantityPerUnit, QuantityPerUnit2nd,
                                        StorageLocation,
                                        [length],[width],[height],[weight]) VALUES (
                                        N'{0}',N'{1}',N'{2}',{3},
                                        {4},{5},{6},{7},
                                        {8},{9},N'{10}',N'{11}',
                                        {12},{13},{14},{15},
                                        N'{16}',
                                        {17},{18},{19},{20})", AddProduct_usercode, AddProduct_barcode, AddProduct_ProductName, AddProduct_priceBuy,
                                                                          AddProduct_UnitPrice1, AddProduct_UnitPrice2, AddProduct_UnitPrice3, AddProduct_UnitPrice4,
                                                                          (AddProduct_Iva.ToString.Replace(",", ".")),
                                                                          AddProduct_dto1, AddProduct_ProductName2, Tools.NowDate(),
                                                                          AddProduct_Familia, AddProduct_Suppelier, AddProduct_Unis, AddProduct_Unis2, AddProduct_StorageLocation,
                                                                          AddProduct_Plength, AddProduct_Pwidth, AddProduct_Pheight, AddProduct_Pweight)
                                End If
                                cmd.ExecuteScalar()
                                real_Recores += 1
                                Add_Recores += 1

                                DORVOLIO.vb.ProductOld.ProductUpLog(SQL_quiry1("SELECT  ProductID FROM Products Where BarCode='" & AddProduct_barcode & "'", True, False), True)

                            Catch ex As Exception
                                全局调试.Log("添加商品 " & AddProduct_barcode & ex.Message, "", 调试级别.信息)
                            End Try

                        Else

                            If CheckBoxASM_REF_Repeat.Checked And AddProduct_ProductName.IndexOf("-重复-") = 0 Then
                                '重复模式，更新
                                更新资料()
                            Else

                                Dim checkSql As String = "select ProductID from Products where barcode=N'" & AddProduct_barcode & "' or UserCode=N'" & AddProduct_usercode & "' or barcode=N'" & AddProduct_usercode & "' or UserCode=N'" & AddProduct_barcode & "'"
                                insertSQLr = SQL_quiry1(checkSql, True, False)

                                If insertSQLr.Length > 0 And CheckBoxASM_REF_Repeat.Checked = False Then

                                    '使用编号查一下已存条码，和本次条码不一样则提示用户
                                    checkSql = "select barcode from Products where  UserCode=N'" & AddProduct_usercode & "'"
                                    insertSQLr = SQL_quiry1(checkSql, True, False)

                                    If insertSQLr.Length > 0 And insertSQLr <> AddProduct_barcode And noAskRepeat = False Then
                                        Dim ss1 As Object = MsgBox("检查到编号：" & AddProduct_usercode & " 重复，" & vbCrLf & "已存条码有：" & insertSQLr & vbCrLf & "本次条码为：" & AddProduct_barcode & vbCrLf & "按【是】批量处理重复编号，【否】全部忽略。【取消】本次忽略。", MsgBoxStyle.YesNoCancel)
                                        If ss1 = MsgBoxResult.Yes Then

                                            CheckBoxASM_REF_Repeat.Checked = True '开始批量处理重复

                                            '已存在 - 编号重复 (编号-条码)
                                            AddProduct_ProductName = AddProduct_ProductName & " (" & AddProduct_usercode & "-" & AddProduct_barcode & " 编号重复)"

                                            '已存在 - 编号-条码
                                            AddProduct_usercode = AddProduct_usercode & "-" & AddProduct_barcode

                                            checkSql = "select ProductID from Products where   UserCode=N'" & AddProduct_usercode & "'"
                                            insertSQLr = SQL_quiry1(checkSql, True, False)

                                            If insertSQLr.Length > 0 Then
                                                '本次冲突编号 编号-时间戳
                                                AddProduct_usercode = AddProduct_usercode & "-" & Now.Ticks
                                            End If

                                        ElseIf ss1 = MsgBoxResult.No Then
                                            noAskRepeat = True
                                        Else
                                            '本次忽略，不处理
                                        End If
                                    Else
                                        '本次导入编号=已存编号 = 已存商条码-= 本次导入条码
                                        '或 全部重复检查，不处理
                                    End If

                                    更新资料()

                                Else

                                    If insertSQLr.Length > 0 And CheckBoxASM_REF_Repeat.Checked = True Then
                                        checkSql = "select barcode from Products where  UserCode=N'" & AddProduct_usercode & "'"
                                        insertSQLr = SQL_quiry1(checkSql, True, False)
                                        If insertSQLr <> AddProduct_barcode Then
                                            '更新编号-条码 （无论）
                                            '已存在 - 编号重复 (编号-条码)
                                            AddProduct_ProductName = AddProduct_ProductName & " (" & AddProduct_usercode & "-" & AddProduct_barcode & " 编号重复)"
                                            '已存在 - 编号-条码
                                            AddProduct_usercode = AddProduct_usercode & "-" & AddProduct_barcode
                                            checkSql = "select ProductID from Products where   UserCode=N'" & AddProduct_usercode & "'"
                                            insertSQLr = SQL_quiry1(checkSql, True, False)
                                            If insertSQLr.Length > 0 Then
                                                '本次冲突编号 编号-时间戳
                                                AddProduct_usercode = AddProduct_usercode & "-" & Now.Ticks
                                            End If
                                        End If
                                    End If


                                    If ConPublic.State = ConnectionState.Closed Then ConPublic.Open()
                                    Dim re01 As String = ""
                                    Dim re02 As String = ""
                                    Dim cmd As New SqlCommand
                                    cmd.Connection = ConPublic

                                    cmd.CommandTimeout = 600000
                                    If CheckBoxRemark2P2.Checked Then
                                        cmd.CommandText = String.Format(CultureInfo.InvariantCulture, "INSERT INTO Products (
                                        [UserCode], [BarCode], [ProductName], [PricePurchase], 
                                        [UnitPrice],[UnitPrice2],[UnitPrice3],[UnitPrice4],
                                        [Tax],[Discount],[ProductName2], [ProductName3],
                                        [CategoryID],[SupplierID], QuantityPerUnit, QuantityPerUnit2nd,
                                        StorageLocation,
                                        [length],[width],[height],[weight]) VALUES (
                                        N'{0}',N'{1}',N'{2}',{3},
                                        {4},{5},{6},{7},
                                        {8},{9},N'{10}',N'{11}',
                                        {12},{13},{14},{15},
                                        N'{16}',
                                        {17},{18},{19},{20})", AddProduct_usercode, AddProduct_barcode, AddProduct_ProductName, AddProduct_priceBuy,
                                                                          AddProduct_UnitPrice1, AddProduct_UnitPrice2, AddProduct_UnitPrice3, AddProduct_UnitPrice4,
                                                                          (AddProduct_Iva.ToString.Replace(",", ".")),
                                                                          AddProduct_dto1, AddProduct_remark1.ToUpperInvariant, Tools.NowDate(),
                                                                          AddProduct_Familia, AddProduct_Suppelier, AddProduct_Unis, AddProduct_Unis2, AddProduct_StorageLocation,
                                                                          AddProduct_Plength, AddProduct_Pwidth, AddProduct_Pheight, AddProduct_Pweight)
                                    Else
                                        cmd.CommandText = String.Format(CultureInfo.InvariantCulture, "INSERT INTO Products (
                                        [UserCode], [BarCode], [ProductName], [PricePurchase], 
                                        [UnitPrice],[UnitPrice2],[UnitPrice3],[UnitPrice4],
                                        [Tax],[Discount],[ProductName2], [ProductName3],
                                        [CategoryID],[SupplierID], QuantityPerUnit, QuantityPerUnit2nd,
                                        StorageLocation,
                                        [length],[width],[height],[weight]) VALUES (
                                        N'{0}',N'{1}',N'{2}',{3},
                                        {4},{5},{6},{7},
                                        {8},{9},N'{10}',N'{11}',
                                        {12},{13},{14},{15},
                                        N'{16}',
                                        {17},{18},{19},{20})", AddProduct_usercode, AddProduct_barcode, AddProduct_ProductName, AddProduct_priceBuy,
                                                                          AddProduct_UnitPrice1, AddProduct_UnitPrice2, AddProduct_UnitPrice3, AddProduct_UnitPrice4,
                                                                          (AddProduct_Iva.ToString.Replace(",", ".")),
                                                                          AddProduct_dto1, AddProduct_ProductName2, Tools.NowDate(),
                                                                          AddProduct_Familia, AddProduct_Suppelier, AddProduct_Unis, AddProduct_Unis2, AddProduct_StorageLocation,
                                                                          AddProduct_Plength, AddProduct_Pwidth, AddProduct_Pheight, AddProduct_Pweight)
                                    End If
                                    cmd.ExecuteScalar()
                                    real_Recores += 1
                                    Add_Recores += 1

                                    DORVOLIO.vb.ProductOld.ProductUpLog(SQL_quiry1("SELECT  ProductID FROM Products Where BarCode='" & AddProduct_barcode & "'", True, False), False)

                                End If
                            End If

                        End If

                    Catch ex As SqlException
                        If ex.Number = 2627 Or ex.Number = 2601 Then
                            更新资料()
                        End If
                    End Try
                Catch

                End Try
            End With
        End If
    End Sub


End Class
End Namespace
