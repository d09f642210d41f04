Namespace tienda_Sql.jalvitiaDataSetTableAdapters
    
    Partial Public Class ProductsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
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
                    ByVal hide As Global.System.Nullable(Of Boolean)) As Integer
            If (BarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(BarCode,String)
            End If
            If (UserCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserCode")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(UserCode,String)
            End If
            If (ProductName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ProductName,String)
            End If
            If (ProductName2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ProductName2,String)
            End If
            If (ProductName3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ProductName3,String)
            End If
            If (ProductName4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ProductName4,String)
            End If
            If (ProductName5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ProductName5,String)
            End If
            If (QuantityTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(QuantityTotal.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tax.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SupplierID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SupplierID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CategoryID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CategoryID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(UnitPrice,Decimal)
            If (UnitsInStock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(UnitsInStock.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (UnitsOnOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(UnitsOnOrder.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ReorderLevel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ReorderLevel.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Discontinued.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Discontinued.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MarketingNO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MarketingNO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Picture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Picture,String)
            End If
            If (UnitPrice2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(UnitPrice2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(UnitPrice3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(UnitPrice4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (PricePurchase.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PricePurchase.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Remark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Remark,String)
            End If
            If (BigProductID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(BigProductID,String)
            End If
            If (UnitsOnPurchase.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(UnitsOnPurchase.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Image Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Image,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(QuantityPerUnit,Integer)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(QuantityPerUnit2nd,Integer)
            If (Discount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Discount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PriceTransport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PriceTransport.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PriceFactory.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PriceFactory.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DtoExipDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DtoExipDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (timestamp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(timestamp,String)
            End If
            If (colorsize Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(colorsize,String)
            End If
            If (StorageLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(StorageLocation,String)
            End If
            If (Leng2ProductName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Leng2ProductName,String)
            End If
            If (Leng3ProductName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Leng3ProductName,String)
            End If
            If (Leng4ProductName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Leng4ProductName,String)
            End If
            If (Leng5ProductName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Leng5ProductName,String)
            End If
            If (Leng2Remark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Leng2Remark,String)
            End If
            If (Leng3Remark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Leng3Remark,String)
            End If
            If (Leng4Remark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Leng4Remark,String)
            End If
            If (Leng5Remark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Leng5Remark,String)
            End If
            If (UnitPrice5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(UnitPrice5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(UnitPrice6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(UnitPrice7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (UnitPrice8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(UnitPrice8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DtoStartDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DtoStartDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (fjson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(fjson,String)
            End If
            If (fjson2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(fjson2,String)
            End If
            If (length.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(length.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (width.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(width.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (height.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(height.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(weight.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (hide.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(hide.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
