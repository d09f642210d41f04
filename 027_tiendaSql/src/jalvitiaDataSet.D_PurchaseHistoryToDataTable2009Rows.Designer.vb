Option Strict Off
Option Explicit On

Namespace tienda_Sql
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class D_PurchaseHistoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBultosNull() As Boolean
            Return Me.IsNull(Me.tableD_PurchaseHistory.BultosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBultosNull()
            Me(Me.tableD_PurchaseHistory.BultosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class D_OrdersHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableD_OrdersHistory As D_OrdersHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableD_OrdersHistory = CType(Me.Table,D_OrdersHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdersOrderID As Integer
            Get
                Return CType(Me(Me.tableD_OrdersHistory.OrdersOrderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableD_OrdersHistory.OrdersOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdersOrderDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.OrdersOrderDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““OrdersOrderDate””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.OrdersOrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdersProductName As String
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.OrdersProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““OrdersProductName””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.OrdersProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdersUserCode As String
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.OrdersUserCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““OrdersUserCode””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.OrdersUserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdersUnitPrice As Decimal
            Get
                Return CType(Me(Me.tableD_OrdersHistory.OrdersUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableD_OrdersHistory.OrdersUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdersQuantity As Decimal
            Get
                Return CType(Me(Me.tableD_OrdersHistory.OrdersQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableD_OrdersHistory.OrdersQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdersDiscount As Integer
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.OrdersDiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““OrdersDiscount””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.OrdersDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdersTotal As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.OrdersTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““OrdersTotal””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.OrdersTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Gana As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.GanaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““Gana””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.GanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status As String
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““Status””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPricePuchase As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.UnitPricePuchaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““UnitPricePuchase””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.UnitPricePuchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyName As String
            Get
                Return CType(Me(Me.tableD_OrdersHistory.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableD_OrdersHistory.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bultos As Integer
            Get
                Try 
                    Return CType(Me(Me.tableD_OrdersHistory.BultosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““D_OrdersHistory””中列““Bultos””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableD_OrdersHistory.BultosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrdersOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.OrdersOrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrdersOrderDateNull()
            Me(Me.tableD_OrdersHistory.OrdersOrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrdersProductNameNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.OrdersProductNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrdersProductNameNull()
            Me(Me.tableD_OrdersHistory.OrdersProductNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrdersUserCodeNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.OrdersUserCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrdersUserCodeNull()
            Me(Me.tableD_OrdersHistory.OrdersUserCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrdersDiscountNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.OrdersDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrdersDiscountNull()
            Me(Me.tableD_OrdersHistory.OrdersDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrdersTotalNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.OrdersTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrdersTotalNull()
            Me(Me.tableD_OrdersHistory.OrdersTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGanaNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.GanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGanaNull()
            Me(Me.tableD_OrdersHistory.GanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableD_OrdersHistory.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitPricePuchaseNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.UnitPricePuchaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitPricePuchaseNull()
            Me(Me.tableD_OrdersHistory.UnitPricePuchaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBultosNull() As Boolean
            Return Me.IsNull(Me.tableD_OrdersHistory.BultosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBultosNull()
            Me(Me.tableD_OrdersHistory.BultosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DataTable2009Row
        Inherits Global.System.Data.DataRow
        
        Private tableDataTable2009 As DataTable2009DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable2009 = CType(Me.Table,DataTable2009DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductName As String
            Get
                Return CType(Me(Me.tableDataTable2009.ProductNameColumn),String)
            End Get
            Set
                Me(Me.tableDataTable2009.ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property A货号 As String
            Get
                Return CType(Me(Me.tableDataTable2009.A货号Column),String)
            End Get
            Set
                Me(Me.tableDataTable2009.A货号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PID As Integer
            Get
                Return CType(Me(Me.tableDataTable2009.PIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable2009.PIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F成本 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.F成本Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““F成本””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.F成本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property G未销售数量 As Double
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.G未销售数量Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““G未销售数量””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.G未销售数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property B销售数量 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.B销售数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““B销售数量””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.B销售数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C销售价格 As Decimal
            Get
                Return CType(Me(Me.tableDataTable2009.C销售价格Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable2009.C销售价格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property D销售额 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.D销售额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““D销售额””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.D销售额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property E利润额 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.E利润额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““E利润额””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.E利润额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H成本价 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.H成本价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““H成本价””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.H成本价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I未销售金额 As Double
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.I未销售金额Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““I未销售金额””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.I未销售金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property J实际利润 As Double
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.J实际利润Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““J实际利润””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.J实际利润Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property K总成本 As Double
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.K总成本Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““K总成本””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.K总成本Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property L买入总数量 As Double
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.L买入总数量Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““L买入总数量””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.L买入总数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 销售PID As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.销售PIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““销售PID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.销售PIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsOnOrder As Double
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.UnitsOnOrderColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““UnitsOnOrder””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.UnitsOnOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 进货PID As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.进货PIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““进货PID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.进货PIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsOnPurchase As Double
            Get
                Try 
                    Return CType(Me(Me.tableDataTable2009.UnitsOnPurchaseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““DataTable2009””中列““UnitsOnPurchase””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable2009.UnitsOnPurchaseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
