Namespace tienda_Sql
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddProductsRow(ByVal BarCode As String, ByVal UserCode As String, ByVal ProductName As String, ByVal ProductName2 As String, ByVal ProductName3 As String, ByVal ProductName5 As String, ByVal QuantityTotal As Double, ByVal Tax As Single, ByVal parentSuppliers1RowByFK_Products_Suppliers2 As Suppliers1Row, ByVal CategoryID As Integer, ByVal UnitPrice As Decimal, ByVal UnitsInStock As Double, ByVal UnitsOnOrder As Double, ByVal ReorderLevel As Double, ByVal Discontinued As Boolean, ByVal MarketingNO As Integer, ByVal Picture As String, ByVal UnitPrice2 As Decimal, ByVal UnitPrice3 As Decimal, ByVal UnitPrice4 As Decimal, ByVal PricePurchase As Decimal, ByVal Remark As String, ByVal BigProductID As String, ByVal UnitsOnPurchase As Double, ByVal Image() As Byte, ByVal QuantityPerUnit As Integer, ByVal QuantityPerUnit2nd As Integer, ByVal Discount As Integer, ByVal ProductName4 As String, ByVal PriceTransport As Decimal, ByVal PriceFactory As Decimal, ByVal DtoExipDate As Date, ByVal timestamp As String, ByVal colorsize As String, ByVal StorageLocation As String, ByVal Leng2ProductName As String, ByVal Leng3ProductName As String, ByVal Leng4ProductName As String, ByVal Leng5ProductName As String, ByVal Leng2Remark As String, ByVal Leng3Remark As String, ByVal Leng4Remark As String, ByVal Leng5Remark As String, ByVal UnitPrice5 As Decimal, ByVal UnitPrice6 As Decimal, ByVal UnitPrice7 As Decimal, ByVal UnitPrice8 As Decimal, ByVal DtoStartDate As Date, ByVal fjson As String, ByVal fjson2 As String, ByVal length As Double, ByVal width As Double, ByVal height As Double, ByVal weight As Double, ByVal hide As Boolean) As ProductsRow
            Dim rowProductsRow As ProductsRow = CType(Me.NewRow,ProductsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BarCode, UserCode, ProductName, ProductName2, ProductName3, ProductName5, QuantityTotal, Tax, Nothing, CategoryID, UnitPrice, UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued, MarketingNO, Picture, UnitPrice2, UnitPrice3, UnitPrice4, PricePurchase, Remark, BigProductID, UnitsOnPurchase, Image, QuantityPerUnit, QuantityPerUnit2nd, Discount, Nothing, Nothing, ProductName4, PriceTransport, PriceFactory, DtoExipDate, timestamp, colorsize, StorageLocation, Leng2ProductName, Leng3ProductName, Leng4ProductName, Leng5ProductName, Leng2Remark, Leng3Remark, Leng4Remark, Leng5Remark, UnitPrice5, UnitPrice6, UnitPrice7, UnitPrice8, DtoStartDate, fjson, fjson2, length, width, height, weight, hide}
            If (Not (parentSuppliers1RowByFK_Products_Suppliers2) Is Nothing) Then
                columnValuesArray(9) = parentSuppliers1RowByFK_Products_Suppliers2(0)
            End If
            rowProductsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductsRow)
            Return rowProductsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByProductID(ByVal ProductID As Integer) As ProductsRow
            Return CType(Me.Rows.Find(New Object() {ProductID}),ProductsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductsDataTable = CType(MyBase.Clone,ProductsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnUserCode = MyBase.Columns("UserCode")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnProductName2 = MyBase.Columns("ProductName2")
            Me.columnProductName3 = MyBase.Columns("ProductName3")
            Me.columnProductName5 = MyBase.Columns("ProductName5")
            Me.columnQuantityTotal = MyBase.Columns("QuantityTotal")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnSupplierID = MyBase.Columns("SupplierID")
            Me.columnCategoryID = MyBase.Columns("CategoryID")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnUnitsInStock = MyBase.Columns("UnitsInStock")
            Me.columnUnitsOnOrder = MyBase.Columns("UnitsOnOrder")
            Me.columnReorderLevel = MyBase.Columns("ReorderLevel")
            Me.columnDiscontinued = MyBase.Columns("Discontinued")
            Me.columnMarketingNO = MyBase.Columns("MarketingNO")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnUnitPrice2 = MyBase.Columns("UnitPrice2")
            Me.columnUnitPrice3 = MyBase.Columns("UnitPrice3")
            Me.columnUnitPrice4 = MyBase.Columns("UnitPrice4")
            Me.columnPricePurchase = MyBase.Columns("PricePurchase")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnBigProductID = MyBase.Columns("BigProductID")
            Me.columnUnitsOnPurchase = MyBase.Columns("UnitsOnPurchase")
            Me.columnImage = MyBase.Columns("Image")
            Me.columnQuantityPerUnit = MyBase.Columns("QuantityPerUnit")
            Me.columnQuantityPerUnit2nd = MyBase.Columns("QuantityPerUnit2nd")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnUnits2InStock = MyBase.Columns("Units2InStock")
            Me.columnUnits3InStock = MyBase.Columns("Units3InStock")
            Me.columnProductName4 = MyBase.Columns("ProductName4")
            Me.columnPriceTransport = MyBase.Columns("PriceTransport")
            Me.columnPriceFactory = MyBase.Columns("PriceFactory")
            Me.columnDtoExipDate = MyBase.Columns("DtoExipDate")
            Me.columntimestamp = MyBase.Columns("timestamp")
            Me.columncolorsize = MyBase.Columns("colorsize")
            Me.columnStorageLocation = MyBase.Columns("StorageLocation")
            Me.columnLeng2ProductName = MyBase.Columns("Leng2ProductName")
            Me.columnLeng3ProductName = MyBase.Columns("Leng3ProductName")
            Me.columnLeng4ProductName = MyBase.Columns("Leng4ProductName")
            Me.columnLeng5ProductName = MyBase.Columns("Leng5ProductName")
            Me.columnLeng2Remark = MyBase.Columns("Leng2Remark")
            Me.columnLeng3Remark = MyBase.Columns("Leng3Remark")
            Me.columnLeng4Remark = MyBase.Columns("Leng4Remark")
            Me.columnLeng5Remark = MyBase.Columns("Leng5Remark")
            Me.columnUnitPrice5 = MyBase.Columns("UnitPrice5")
            Me.columnUnitPrice6 = MyBase.Columns("UnitPrice6")
            Me.columnUnitPrice7 = MyBase.Columns("UnitPrice7")
            Me.columnUnitPrice8 = MyBase.Columns("UnitPrice8")
            Me.columnDtoStartDate = MyBase.Columns("DtoStartDate")
            Me.columnfjson = MyBase.Columns("fjson")
            Me.columnfjson2 = MyBase.Columns("fjson2")
            Me.columnlength = MyBase.Columns("length")
            Me.columnwidth = MyBase.Columns("width")
            Me.columnheight = MyBase.Columns("height")
            Me.columnweight = MyBase.Columns("weight")
            Me.columnhide = MyBase.Columns("hide")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnUserCode = New Global.System.Data.DataColumn("UserCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserCode)
            Me.columnProductName = New Global.System.Data.DataColumn("ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnProductName2 = New Global.System.Data.DataColumn("ProductName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName2)
            Me.columnProductName3 = New Global.System.Data.DataColumn("ProductName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName3)
            Me.columnProductName5 = New Global.System.Data.DataColumn("ProductName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName5)
            Me.columnQuantityTotal = New Global.System.Data.DataColumn("QuantityTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityTotal)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnSupplierID = New Global.System.Data.DataColumn("SupplierID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierID)
            Me.columnCategoryID = New Global.System.Data.DataColumn("CategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryID)
            Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnUnitsInStock = New Global.System.Data.DataColumn("UnitsInStock", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsInStock)
            Me.columnUnitsOnOrder = New Global.System.Data.DataColumn("UnitsOnOrder", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsOnOrder)
            Me.columnReorderLevel = New Global.System.Data.DataColumn("ReorderLevel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorderLevel)
            Me.columnDiscontinued = New Global.System.Data.DataColumn("Discontinued", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscontinued)
            Me.columnMarketingNO = New Global.System.Data.DataColumn("MarketingNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketingNO)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnUnitPrice2 = New Global.System.Data.DataColumn("UnitPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice2)
            Me.columnUnitPrice3 = New Global.System.Data.DataColumn("UnitPrice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice3)
            Me.columnUnitPrice4 = New Global.System.Data.DataColumn("UnitPrice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice4)
            Me.columnPricePurchase = New Global.System.Data.DataColumn("PricePurchase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricePurchase)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnBigProductID = New Global.System.Data.DataColumn("BigProductID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBigProductID)
            Me.columnUnitsOnPurchase = New Global.System.Data.DataColumn("UnitsOnPurchase", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsOnPurchase)
            Me.columnImage = New Global.System.Data.DataColumn("Image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage)
            Me.columnQuantityPerUnit = New Global.System.Data.DataColumn("QuantityPerUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityPerUnit)
            Me.columnQuantityPerUnit2nd = New Global.System.Data.DataColumn("QuantityPerUnit2nd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityPerUnit2nd)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnUnits2InStock = New Global.System.Data.DataColumn("Units2InStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits2InStock)
            Me.columnUnits3InStock = New Global.System.Data.DataColumn("Units3InStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits3InStock)
            Me.columnProductName4 = New Global.System.Data.DataColumn("ProductName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName4)
            Me.columnPriceTransport = New Global.System.Data.DataColumn("PriceTransport", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceTransport)
            Me.columnPriceFactory = New Global.System.Data.DataColumn("PriceFactory", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceFactory)
            Me.columnDtoExipDate = New Global.System.Data.DataColumn("DtoExipDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtoExipDate)
            Me.columntimestamp = New Global.System.Data.DataColumn("timestamp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimestamp)
            Me.columncolorsize = New Global.System.Data.DataColumn("colorsize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolorsize)
            Me.columnStorageLocation = New Global.System.Data.DataColumn("StorageLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorageLocation)
            Me.columnLeng2ProductName = New Global.System.Data.DataColumn("Leng2ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeng2ProductName)
            Me.columnLeng3ProductName = New Global.System.Data.DataColumn("Leng3ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeng3ProductName)
            Me.columnLeng4ProductName = New Global.System.Data.DataColumn("Leng4ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeng4ProductName)
            Me.columnLeng5ProductName = New Global.System.Data.DataColumn("Leng5ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeng5ProductName)
            Me.columnLeng2Remark = New Global.System.Data.DataColumn("Leng2Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeng2Remark)
            Me.columnLeng3Remark = New Global.System.Data.DataColumn("Leng3Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeng3Remark)
            Me.columnLeng4Remark = New Global.System.Data.DataColumn("Leng4Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeng4Remark)
            Me.columnLeng5Remark = New Global.System.Data.DataColumn("Leng5Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeng5Remark)
            Me.columnUnitPrice5 = New Global.System.Data.DataColumn("UnitPrice5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice5)
            Me.columnUnitPrice6 = New Global.System.Data.DataColumn("UnitPrice6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice6)
            Me.columnUnitPrice7 = New Global.System.Data.DataColumn("UnitPrice7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice7)
            Me.columnUnitPrice8 = New Global.System.Data.DataColumn("UnitPrice8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice8)
            Me.columnDtoStartDate = New Global.System.Data.DataColumn("DtoStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtoStartDate)
            Me.columnfjson = New Global.System.Data.DataColumn("fjson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfjson)
            Me.columnfjson2 = New Global.System.Data.DataColumn("fjson2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfjson2)
            Me.columnlength = New Global.System.Data.DataColumn("length", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlength)
            Me.columnwidth = New Global.System.Data.DataColumn("width", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwidth)
            Me.columnheight = New Global.System.Data.DataColumn("height", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheight)
            Me.columnweight = New Global.System.Data.DataColumn("weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweight)
            Me.columnhide = New Global.System.Data.DataColumn("hide", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhide)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProductID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnBarCode}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint3", New Global.System.Data.DataColumn() {Me.columnUserCode}, false))
            Me.columnProductID.AutoIncrement = true
            Me.columnProductID.AllowDBNull = false
            Me.columnProductID.ReadOnly = true
            Me.columnProductID.Unique = true
            Me.columnBarCode.Unique = true
            Me.columnBarCode.MaxLength = 128
            Me.columnUserCode.AllowDBNull = false
            Me.columnUserCode.Unique = true
            Me.columnUserCode.MaxLength = 128
            Me.columnProductName.AllowDBNull = false
            Me.columnProductName.MaxLength = 255
            Me.columnProductName2.MaxLength = 255
            Me.columnProductName3.MaxLength = 255
            Me.columnProductName5.MaxLength = 255
            Me.columnQuantityTotal.DefaultValue = CType(0,Double)
            Me.columnTax.DefaultValue = CType(0.21,Single)
            Me.columnSupplierID.DefaultValue = CType(1,Integer)
            Me.columnCategoryID.DefaultValue = CType(1,Integer)
            Me.columnUnitPrice.AllowDBNull = false
            Me.columnUnitPrice.DefaultValue = CType(0,Decimal)
            Me.columnUnitsInStock.DefaultValue = CType(0,Double)
            Me.columnUnitsOnOrder.DefaultValue = CType(0,Double)
            Me.columnDiscontinued.DefaultValue = false
            Me.columnMarketingNO.DefaultValue = CType(0,Integer)
            Me.columnPicture.MaxLength = 1073741823
            Me.columnUnitPrice2.DefaultValue = CType(0,Decimal)
            Me.columnPricePurchase.DefaultValue = CType(0,Decimal)
            Me.columnRemark.MaxLength = 1073741823
            Me.columnBigProductID.MaxLength = 128
            Me.columnUnitsOnPurchase.DefaultValue = CType(0,Double)
            Me.columnQuantityPerUnit.AllowDBNull = false
            Me.columnQuantityPerUnit.DefaultValue = CType(1,Integer)
            Me.columnQuantityPerUnit2nd.AllowDBNull = false
            Me.columnQuantityPerUnit2nd.DefaultValue = CType(1,Integer)
            Me.columnDiscount.DefaultValue = CType(0,Integer)
            Me.columnUnits2InStock.ReadOnly = true
            Me.columnUnits3InStock.ReadOnly = true
            Me.columnProductName4.MaxLength = 255
            Me.columntimestamp.MaxLength = 128
            Me.columncolorsize.MaxLength = 300
            Me.columnStorageLocation.MaxLength = 100
            Me.columnLeng2ProductName.MaxLength = 255
            Me.columnLeng3ProductName.MaxLength = 255
            Me.columnLeng4ProductName.MaxLength = 255
            Me.columnLeng5ProductName.MaxLength = 255
            Me.columnLeng2Remark.MaxLength = 500
            Me.columnLeng3Remark.MaxLength = 500
            Me.columnLeng4Remark.MaxLength = 500
            Me.columnLeng5Remark.MaxLength = 500
            Me.columnfjson.MaxLength = 2147483647
            Me.columnfjson2.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewProductsRow() As ProductsRow
            Return CType(Me.NewRow,ProductsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.Units2InStockColumn.Expression = "UnitsInStock/QuantityPerUnit"
            Me.Units3InStockColumn.Expression = "UnitsInStock/QuantityPerUnit2nd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProductsRowChanged(Me, New ProductsRowChangeEvent(CType(e.Row,ProductsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProductsRowChanging(Me, New ProductsRowChangeEvent(CType(e.Row,ProductsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProductsRowDeleted(Me, New ProductsRowChangeEvent(CType(e.Row,ProductsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProductsRowDeleting(Me, New ProductsRowChangeEvent(CType(e.Row,ProductsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveProductsRow(ByVal row As ProductsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As jalvitiaDataSet = New jalvitiaDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProductsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
