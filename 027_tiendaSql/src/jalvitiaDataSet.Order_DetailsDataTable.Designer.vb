Option Strict Off
Option Explicit On

Namespace tienda_Sql
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Order_DetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Order_DetailsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOrderID As Global.System.Data.DataColumn
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnProductName As Global.System.Data.DataColumn
        
        Private columnUnitPricePuchase As Global.System.Data.DataColumn
        
        Private columnUnitPrice As Global.System.Data.DataColumn
        
        Private columnBultos2nd As Global.System.Data.DataColumn
        
        Private columnBultos As Global.System.Data.DataColumn
        
        Private columnQuantityPerUnit2nd As Global.System.Data.DataColumn
        
        Private columnQuantityPerUnit As Global.System.Data.DataColumn
        
        Private columnTaxC As Global.System.Data.DataColumn
        
        Private columnPriceBase As Global.System.Data.DataColumn
        
        Private columnPriceIncTax As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnSubtotal As Global.System.Data.DataColumn
        
        Private columnProfits As Global.System.Data.DataColumn
        
        Private columnDiscounttotal As Global.System.Data.DataColumn
        
        Private columnDiscountedPrice As Global.System.Data.DataColumn
        
        Private columnfjson As Global.System.Data.DataColumn
        
        Private columnEDiscount As Global.System.Data.DataColumn
        
        Private columnEC As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnlength As Global.System.Data.DataColumn
        
        Private columnwidth As Global.System.Data.DataColumn
        
        Private columnheight As Global.System.Data.DataColumn
        
        Private columnweight As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnAction As Global.System.Data.DataColumn
        
        Private columnPrnQty As Global.System.Data.DataColumn
        
        Private columnPickupLevel As Global.System.Data.DataColumn
        
        Private columnOption1 As Global.System.Data.DataColumn
        
        Private columnRemark1 As Global.System.Data.DataColumn
        
        Private columnfield1 As Global.System.Data.DataColumn
        
        Private columnfield2 As Global.System.Data.DataColumn
        
        Private columnfield3 As Global.System.Data.DataColumn
        
        Private columnProductName2 As Global.System.Data.DataColumn
        
        Private columnPriceBasePrint As Global.System.Data.DataColumn
        
        Private columnEDvip As Global.System.Data.DataColumn
        
        Private columnDiscountII As Global.System.Data.DataColumn
        
        Private columnDiscountI As Global.System.Data.DataColumn
        
        Private columnDiscountO As Global.System.Data.DataColumn
        
        Private columnDGvip As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProfitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscounttotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscounttotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountedPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountedPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fjsonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfjson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property widthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property heightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrnQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PickupLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPickupLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Option1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOption1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Remark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property field1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property field2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property field3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceBasePrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceBasePrint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDvipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDvip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DGvipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDGvip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Order_DetailsRow
            Get
                Return CType(Me.Rows(index),Order_DetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Order_DetailsRowChanging As Order_DetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Order_DetailsRowChanged As Order_DetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Order_DetailsRowDeleting As Order_DetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Order_DetailsRowDeleted As Order_DetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddOrder_DetailsRow(ByVal row As Order_DetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddOrder_DetailsRow( _
                    ByVal parentOrder_Qry_TotalRowByFK_Order_Details_Orders6 As Order_Qry_TotalRow,  _
                    ByVal parentPurchaseplanFromOrders1RowByFK_Order_Details_Products22 As PurchaseplanFromOrders1Row,  _
                    ByVal BarCode As String,  _
                    ByVal UserCode As String,  _
                    ByVal Tax As Single,  _
                    ByVal ProductName As String,  _
                    ByVal UnitPricePuchase As Decimal,  _
                    ByVal UnitPrice As Decimal,  _
                    ByVal Bultos2nd As Integer,  _
                    ByVal Bultos As Integer,  _
                    ByVal QuantityPerUnit2nd As Integer,  _
                    ByVal QuantityPerUnit As Integer,  _
                    ByVal TaxC As Decimal,  _
                    ByVal PriceBase As Decimal,  _
                    ByVal PriceIncTax As Decimal,  _
                    ByVal Quantity As Decimal,  _
                    ByVal Subtotal As String,  _
                    ByVal Profits As String,  _
                    ByVal Discounttotal As Double,  _
                    ByVal DiscountedPrice As Double,  _
                    ByVal fjson As String,  _
                    ByVal EDiscount As Double,  _
                    ByVal EC As Decimal,  _
                    ByVal Discount As Double,  _
                    ByVal length As Double,  _
                    ByVal width As Double,  _
                    ByVal height As Double,  _
                    ByVal weight As Double,  _
                    ByVal Remark As String,  _
                    ByVal Action As String,  _
                    ByVal PrnQty As Decimal,  _
                    ByVal PickupLevel As Integer,  _
                    ByVal Option1 As Integer,  _
                    ByVal Remark1 As String,  _
                    ByVal field1 As Double,  _
                    ByVal field2 As Double,  _
                    ByVal field3 As Double,  _
                    ByVal ProductName2 As String,  _
                    ByVal PriceBasePrint As Decimal,  _
                    ByVal EDvip As Integer,  _
                    ByVal DiscountII As Double,  _
                    ByVal DiscountI As Double,  _
                    ByVal DiscountO As Double,  _
                    ByVal DGvip As Integer) As Order_DetailsRow
            Dim rowOrder_DetailsRow As Order_DetailsRow = CType(Me.NewRow,Order_DetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, BarCode, UserCode, Tax, ProductName, UnitPricePuchase, UnitPrice, Bultos2nd, Bultos, QuantityPerUnit2nd, QuantityPerUnit, TaxC, PriceBase, PriceIncTax, Quantity, Subtotal, Profits, Discounttotal, DiscountedPrice, fjson, EDiscount, EC, Discount, length, width, height, weight, Remark, Action, PrnQty, PickupLevel, Option1, Remark1, field1, field2, field3, ProductName2, PriceBasePrint, EDvip, DiscountII, DiscountI, DiscountO, DGvip}
            If (Not (parentOrder_Qry_TotalRowByFK_Order_Details_Orders6) Is Nothing) Then
                columnValuesArray(1) = parentOrder_Qry_TotalRowByFK_Order_Details_Orders6(0)
            End If
            If (Not (parentPurchaseplanFromOrders1RowByFK_Order_Details_Products22) Is Nothing) Then
                columnValuesArray(2) = parentPurchaseplanFromOrders1RowByFK_Order_Details_Products22(2)
            End If
            rowOrder_DetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrder_DetailsRow)
            Return rowOrder_DetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddOrder_DetailsRow( _
                    ByVal parentOrder_Qry_TotalRowByFK_Order_Details_Orders6 As Order_Qry_TotalRow,  _
                    ByVal parentPurchaseplanFromOrders1RowByFK_Order_Details_Products22 As PurchaseplanFromOrders1Row,  _
                    ByVal BarCode As String,  _
                    ByVal UserCode As String,  _
                    ByVal Tax As Single,  _
                    ByVal ProductName As String,  _
                    ByVal UnitPricePuchase As Decimal,  _
                    ByVal UnitPrice As Decimal,  _
                    ByVal Bultos2nd As Integer,  _
                    ByVal Bultos As Integer,  _
                    ByVal QuantityPerUnit2nd As Integer,  _
                    ByVal QuantityPerUnit As Integer,  _
                    ByVal TaxC As Decimal,  _
                    ByVal PriceBase As Decimal,  _
                    ByVal PriceIncTax As Decimal,  _
                    ByVal Quantity As Decimal,  _
                    ByVal Profits As String,  _
                    ByVal fjson As String,  _
                    ByVal EDiscount As Double,  _
                    ByVal EC As Decimal,  _
                    ByVal Discount As Double,  _
                    ByVal length As Double,  _
                    ByVal width As Double,  _
                    ByVal height As Double,  _
                    ByVal weight As Double,  _
                    ByVal Remark As String,  _
                    ByVal Action As String,  _
                    ByVal PrnQty As Decimal,  _
                    ByVal PickupLevel As Integer,  _
                    ByVal Option1 As Integer,  _
                    ByVal Remark1 As String,  _
                    ByVal field1 As Double,  _
                    ByVal field2 As Double,  _
                    ByVal field3 As Double,  _
                    ByVal ProductName2 As String,  _
                    ByVal PriceBasePrint As Decimal,  _
                    ByVal EDvip As Integer,  _
                    ByVal DiscountII As Double,  _
                    ByVal DiscountI As Double,  _
                    ByVal DiscountO As Double,  _
                    ByVal DGvip As Integer) As Order_DetailsRow
            Dim rowOrder_DetailsRow As Order_DetailsRow = CType(Me.NewRow,Order_DetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, BarCode, UserCode, Tax, ProductName, UnitPricePuchase, UnitPrice, Bultos2nd, Bultos, QuantityPerUnit2nd, QuantityPerUnit, TaxC, PriceBase, PriceIncTax, Quantity, Nothing, Profits, Nothing, Nothing, fjson, EDiscount, EC, Discount, length, width, height, weight, Remark, Action, PrnQty, PickupLevel, Option1, Remark1, field1, field2, field3, ProductName2, PriceBasePrint, EDvip, DiscountII, DiscountI, DiscountO, DGvip}
            If (Not (parentOrder_Qry_TotalRowByFK_Order_Details_Orders6) Is Nothing) Then
                columnValuesArray(1) = parentOrder_Qry_TotalRowByFK_Order_Details_Orders6(0)
            End If
            If (Not (parentPurchaseplanFromOrders1RowByFK_Order_Details_Products22) Is Nothing) Then
                columnValuesArray(2) = parentPurchaseplanFromOrders1RowByFK_Order_Details_Products22(2)
            End If
            rowOrder_DetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrder_DetailsRow)
            Return rowOrder_DetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Order_DetailsDataTable = CType(MyBase.Clone,Order_DetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Order_DetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOrderID = MyBase.Columns("OrderID")
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnUserCode = MyBase.Columns("UserCode")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnUnitPricePuchase = MyBase.Columns("UnitPricePuchase")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnBultos2nd = MyBase.Columns("Bultos2nd")
            Me.columnBultos = MyBase.Columns("Bultos")
            Me.columnQuantityPerUnit2nd = MyBase.Columns("QuantityPerUnit2nd")
            Me.columnQuantityPerUnit = MyBase.Columns("QuantityPerUnit")
            Me.columnTaxC = MyBase.Columns("TaxC")
            Me.columnPriceBase = MyBase.Columns("PriceBase")
            Me.columnPriceIncTax = MyBase.Columns("PriceIncTax")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnProfits = MyBase.Columns("Profits")
            Me.columnDiscounttotal = MyBase.Columns("Discounttotal")
            Me.columnDiscountedPrice = MyBase.Columns("DiscountedPrice")
            Me.columnfjson = MyBase.Columns("fjson")
            Me.columnEDiscount = MyBase.Columns("EDiscount")
            Me.columnEC = MyBase.Columns("EC")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnlength = MyBase.Columns("length")
            Me.columnwidth = MyBase.Columns("width")
            Me.columnheight = MyBase.Columns("height")
            Me.columnweight = MyBase.Columns("weight")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnAction = MyBase.Columns("Action")
            Me.columnPrnQty = MyBase.Columns("PrnQty")
            Me.columnPickupLevel = MyBase.Columns("PickupLevel")
            Me.columnOption1 = MyBase.Columns("Option1")
            Me.columnRemark1 = MyBase.Columns("Remark1")
            Me.columnfield1 = MyBase.Columns("field1")
            Me.columnfield2 = MyBase.Columns("field2")
            Me.columnfield3 = MyBase.Columns("field3")
            Me.columnProductName2 = MyBase.Columns("ProductName2")
            Me.columnPriceBasePrint = MyBase.Columns("PriceBasePrint")
            Me.columnEDvip = MyBase.Columns("EDvip")
            Me.columnDiscountII = MyBase.Columns("DiscountII")
            Me.columnDiscountI = MyBase.Columns("DiscountI")
            Me.columnDiscountO = MyBase.Columns("DiscountO")
            Me.columnDGvip = MyBase.Columns("DGvip")
        End Sub
        
    End Class
    
End Class
End Namespace
