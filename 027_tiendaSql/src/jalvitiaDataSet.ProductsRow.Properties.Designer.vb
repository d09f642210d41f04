Option Strict Off
Option Explicit On

Namespace tienda_Sql
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductsRow
        Inherits Global.System.Data.DataRow
        
        Private tableProducts As ProductsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReorderLevel() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProducts.ReorderLevelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""ReorderLevel""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.ReorderLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Discontinued() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProducts.DiscontinuedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Discontinued""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.DiscontinuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketingNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProducts.MarketingNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""MarketingNO""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.MarketingNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Picture() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.PictureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Picture""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.PictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitPrice2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""UnitPrice2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitPrice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitPrice3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""UnitPrice3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitPrice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitPrice4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""UnitPrice4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricePurchase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.PricePurchaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""PricePurchase""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.PricePurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BigProductID() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.BigProductIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""BigProductID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.BigProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsOnPurchase() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitsOnPurchaseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""UnitsOnPurchase""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitsOnPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProducts.ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Image""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityPerUnit() As Integer
            Get
                Return CType(Me(Me.tableProducts.QuantityPerUnitColumn),Integer)
            End Get
            Set
                Me(Me.tableProducts.QuantityPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityPerUnit2nd() As Integer
            Get
                Return CType(Me(Me.tableProducts.QuantityPerUnit2ndColumn),Integer)
            End Get
            Set
                Me(Me.tableProducts.QuantityPerUnit2ndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Discount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProducts.DiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Discount""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units2InStock() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Units2InStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Units2InStock""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Units2InStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units3InStock() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Units3InStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Units3InStock""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Units3InStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.ProductName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""ProductName4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.ProductName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceTransport() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.PriceTransportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""PriceTransport""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.PriceTransportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceFactory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.PriceFactoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""PriceFactory""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.PriceFactoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtoExipDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProducts.DtoExipDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""DtoExipDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.DtoExipDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property timestamp() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.timestampColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""timestamp""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.timestampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property colorsize() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.colorsizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""colorsize""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.colorsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StorageLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.StorageLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""StorageLocation""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.StorageLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leng2ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Leng2ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Leng2ProductName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Leng2ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leng3ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Leng3ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Leng3ProductName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Leng3ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leng4ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Leng4ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Leng4ProductName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Leng4ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leng5ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Leng5ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Leng5ProductName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Leng5ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leng2Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Leng2RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Leng2Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Leng2RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leng3Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Leng3RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Leng3Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Leng3RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leng4Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Leng4RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Leng4Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Leng4RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leng5Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.Leng5RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""Leng5Remark""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.Leng5RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitPrice5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""UnitPrice5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitPrice5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitPrice6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""UnitPrice6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitPrice6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitPrice7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""UnitPrice7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitPrice7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitPrice8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""UnitPrice8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitPrice8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtoStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProducts.DtoStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""DtoStartDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.DtoStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fjson() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.fjsonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""fjson""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.fjsonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fjson2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.fjson2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""fjson2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.fjson2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property length() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProducts.lengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Products""中列""length""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.lengthColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
