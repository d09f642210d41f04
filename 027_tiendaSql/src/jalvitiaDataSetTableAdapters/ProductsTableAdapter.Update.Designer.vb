Namespace tienda_Sql.jalvitiaDataSetTableAdapters
    
    Partial Public Class ProductsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal BarCode As String,  _
                    ByVal UserCode As String,  _
                    ByVal ProductName As String,  _
                    ByVal ProductName2 As String,  _
                    ByVal ProductName3 As String,  _
                    ByVal ProductName4 As String,  _
                    ByVal ProductName5 As String,  _
                    ByVal QuantityTotal As Global.System.Nullable(Of Double),  _
                    ByVal Tax As Global.System.Nullable(Of Single),  _
                    ByVal SupplierID As Global.System.Nullable(Of Integer),  _
                    ByVal CategoryID As Global.System.Nullable(Of Integer),  _
                    ByVal UnitPrice As Decimal,  _
                    ByVal UnitsInStock As Global.System.Nullable(Of Double),  _
                    ByVal UnitsOnOrder As Global.System.Nullable(Of Double),  _
                    ByVal ReorderLevel As Global.System.Nullable(Of Double),  _
                    ByVal Discontinued As Global.System.Nullable(Of Boolean),  _
                    ByVal MarketingNO As Global.System.Nullable(Of Integer),  _
                    ByVal Picture As String,  _
                    ByVal UnitPrice2 As Global.System.Nullable(Of Decimal),  _
                    ByVal UnitPrice3 As Global.System.Nullable(Of Decimal),  _
                    ByVal UnitPrice4 As Global.System.Nullable(Of Decimal),  _
                    ByVal PricePurchase As Global.System.Nullable(Of Decimal),  _
                    ByVal Remark As String,  _
                    ByVal BigProductID As String,  _
                    ByVal UnitsOnPurchase As Global.System.Nullable(Of Double),  _
                    ByVal Image() As Byte,  _
                    ByVal QuantityPerUnit As Integer,  _
                    ByVal QuantityPerUnit2nd As Integer,  _
                    ByVal Discount As Global.System.Nullable(Of Integer),  _
                    ByVal PriceTransport As Global.System.Nullable(Of Decimal),  _
                    ByVal PriceFactory As Global.System.Nullable(Of Decimal),  _
                    ByVal DtoExipDate As Global.System.Nullable(Of Date),  _
                    ByVal timestamp As String,  _
                    ByVal colorsize As String,  _
                    ByVal StorageLocation As String,  _
                    ByVal Leng2ProductName As String,  _
                    ByVal Leng3ProductName As String,  _
                    ByVal Leng4ProductName As String,  _
                    ByVal Leng5ProductName As String,  _
                    ByVal Leng2Remark As String,  _
                    ByVal Leng3Remark As String,  _
                    ByVal Leng4Remark As String,  _
                    ByVal Leng5Remark As String,  _
                    ByVal UnitPrice5 As Global.System.Nullable(Of Decimal),  _
                    ByVal UnitPrice6 As Global.System.Nullable(Of Decimal),  _
                    ByVal UnitPrice7 As Global.System.Nullable(Of Decimal),  _
                    ByVal UnitPrice8 As Global.System.Nullable(Of Decimal),  _
                    ByVal DtoStartDate As Global.System.Nullable(Of Date),  _
                    ByVal fjson As String,  _
                    ByVal fjson2 As String,  _
                    ByVal length As Global.System.Nullable(Of Double),  _
                    ByVal width As Global.System.Nullable(Of Double),  _
                    ByVal height As Global.System.Nullable(Of Double),  _
                    ByVal weight As Global.System.Nullable(Of Double),  _
                    ByVal hide As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ProductID As Integer,  _
                    ByVal Original_BarCode As String,  _
                    ByVal Original_UserCode As String,  _
                    ByVal Original_ProductName As String,  _
                    ByVal Original_ProductName2 As String,  _
                    ByVal Original_ProductName3 As String,  _
                    ByVal Original_ProductName4 As String,  _
                    ByVal Original_ProductName5 As String,  _
                    ByVal Original_QuantityTotal As Global.System.Nullable(Of Double),  _
                    ByVal Original_Tax As Global.System.Nullable(Of Single),  _
                    ByVal Original_SupplierID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CategoryID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UnitPrice As Decimal,  _
                    ByVal Original_UnitsInStock As Global.System.Nullable(Of Double),  _
                    ByVal Original_UnitsOnOrder As Global.System.Nullable(Of Double),  _
                    ByVal Original_ReorderLevel As Global.System.Nullable(Of Double),  _
                    ByVal Original_Discontinued As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_MarketingNO As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UnitPrice2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UnitPrice3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UnitPrice4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PricePurchase As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BigProductID As String,  _
                    ByVal Original_UnitsOnPurchase As Global.System.Nullable(Of Double),  _
                    ByVal Original_QuantityPerUnit As Integer,  _
                    ByVal Original_QuantityPerUnit2nd As Integer,  _
                    ByVal Original_Discount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PriceTransport As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PriceFactory As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DtoExipDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_timestamp As String,  _
                    ByVal Original_colorsize As String,  _
                    ByVal Original_StorageLocation As String,  _
                    ByVal Original_Leng2ProductName As String,  _
                    ByVal Original_Leng3ProductName As String,  _
                    ByVal Original_Leng4ProductName As String,  _
                    ByVal Original_Leng5ProductName As String,  _
                    ByVal Original_Leng2Remark As String,  _
                    ByVal Original_Leng3Remark As String,  _
                    ByVal Original_Leng4Remark As String,  _
                    ByVal Original_Leng5Remark As String,  _
                    ByVal Original_UnitPrice5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UnitPrice6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UnitPrice7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UnitPrice8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DtoStartDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_length As Global.System.Nullable(Of Double),  _
                    ByVal Original_width As Global.System.Nullable(Of Double),  _
                    ByVal Original_height As Global.System.Nullable(Of Double),  _
                    ByVal Original_weight As Global.System.Nullable(Of Double),  _
                    ByVal Original_hide As Global.System.Nullable(Of Boolean)) As Integer
            If (BarCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(BarCode,String)
            End If
            If (UserCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(UserCode,String)
            End If
            If (ProductName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ProductName,String)
            End If
            If (ProductName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ProductName2,String)
            End If
            If (ProductName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ProductName3,String)
            End If
            If (ProductName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ProductName4,String)
            End If
            If (ProductName5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ProductName5,String)
            End If
            If (QuantityTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(QuantityTotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Tax.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SupplierID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SupplierID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CategoryID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CategoryID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(UnitPrice,Decimal)
            If (UnitsInStock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(UnitsInStock.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (UnitsOnOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(UnitsOnOrder.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ReorderLevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ReorderLevel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Discontinued.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Discontinued.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MarketingNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MarketingNO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Picture,String)
            End If
            If (UnitPrice2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(UnitPrice2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(UnitPrice3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(UnitPrice4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (PricePurchase.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PricePurchase.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Remark,String)
            End If
            If (BigProductID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(BigProductID,String)
            End If
            If (UnitsOnPurchase.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(UnitsOnPurchase.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Image Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Image,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(QuantityPerUnit,Integer)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(QuantityPerUnit2nd,Integer)
            If (Discount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Discount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PriceTransport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PriceTransport.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PriceFactory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PriceFactory.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DtoExipDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DtoExipDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (timestamp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(timestamp,String)
            End If
            If (colorsize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(colorsize,String)
            End If
            If (StorageLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(StorageLocation,String)
            End If
            If (Leng2ProductName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Leng2ProductName,String)
            End If
            If (Leng3ProductName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Leng3ProductName,String)
            End If
            If (Leng4ProductName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Leng4ProductName,String)
            End If
            If (Leng5ProductName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Leng5ProductName,String)
            End If
            If (Leng2Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Leng2Remark,String)
            End If
            If (Leng3Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Leng3Remark,String)
            End If
            If (Leng4Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Leng4Remark,String)
            End If
            If (Leng5Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Leng5Remark,String)
            End If
            If (UnitPrice5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(UnitPrice5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(UnitPrice6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(UnitPrice7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(UnitPrice8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DtoStartDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DtoStartDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (fjson Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(fjson,String)
            End If
            If (fjson2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(fjson2,String)
            End If
            If (length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(length.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (width.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(width.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (height.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(height.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(weight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (hide.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(hide.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_ProductID,Integer)
            If (Original_BarCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_BarCode,String)
            End If
            If (Original_UserCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_UserCode,String)
            End If
            If (Original_ProductName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProductName")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_ProductName,String)
            End If
            If (Original_ProductName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_ProductName2,String)
            End If
            If (Original_ProductName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_ProductName3,String)
            End If
            If (Original_ProductName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_ProductName4,String)
            End If
            If (Original_ProductName5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_ProductName5,String)
            End If
            If (Original_QuantityTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_QuantityTotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_Tax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Tax.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Original_SupplierID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_SupplierID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_CategoryID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_CategoryID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_UnitPrice,Decimal)
            If (Original_UnitsInStock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_UnitsInStock.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_UnitsOnOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_UnitsOnOrder.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_ReorderLevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_ReorderLevel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_Discontinued.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Discontinued.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_MarketingNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_MarketingNO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_UnitPrice2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_UnitPrice2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_UnitPrice3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_UnitPrice3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_UnitPrice4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_UnitPrice4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_PricePurchase.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_PricePurchase.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_BigProductID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_BigProductID,String)
            End If
            If (Original_UnitsOnPurchase.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_UnitsOnPurchase.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_QuantityPerUnit,Integer)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_QuantityPerUnit2nd,Integer)
            If (Original_Discount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Discount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_PriceTransport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_PriceTransport.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_PriceFactory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_PriceFactory.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_DtoExipDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DtoExipDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_timestamp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_timestamp,String)
            End If
            If (Original_colorsize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_colorsize,String)
            End If
            If (Original_StorageLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_StorageLocation,String)
            End If
            If (Original_Leng2ProductName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Leng2ProductName,String)
            End If
            If (Original_Leng3ProductName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Leng3ProductName,String)
            End If
            If (Original_Leng4ProductName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Leng4ProductName,String)
            End If
            If (Original_Leng5ProductName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Leng5ProductName,String)
            End If
            If (Original_Leng2Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Leng2Remark,String)
            End If
            If (Original_Leng3Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Leng3Remark,String)
            End If
            If (Original_Leng4Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Leng4Remark,String)
            End If
            If (Original_Leng5Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Leng5Remark,String)
            End If
            If (Original_UnitPrice5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_UnitPrice5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_UnitPrice6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_UnitPrice6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_UnitPrice7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_UnitPrice7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_UnitPrice8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_UnitPrice8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_DtoStartDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_DtoStartDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_length.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_width.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_width.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_height.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_height.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_weight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_hide.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_hide.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
