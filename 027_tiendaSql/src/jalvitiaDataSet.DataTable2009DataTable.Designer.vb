Option Strict Off
Option Explicit On

Namespace tienda_Sql
Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataTable2009DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable2009Row)
        
        Private columnProductName As Global.System.Data.DataColumn
        
        Private columnA货号 As Global.System.Data.DataColumn
        
        Private columnPID As Global.System.Data.DataColumn
        
        Private columnF成本 As Global.System.Data.DataColumn
        
        Private columnG未销售数量 As Global.System.Data.DataColumn
        
        Private columnB销售数量 As Global.System.Data.DataColumn
        
        Private columnC销售价格 As Global.System.Data.DataColumn
        
        Private columnD销售额 As Global.System.Data.DataColumn
        
        Private columnE利润额 As Global.System.Data.DataColumn
        
        Private columnH成本价 As Global.System.Data.DataColumn
        
        Private columnI未销售金额 As Global.System.Data.DataColumn
        
        Private columnJ实际利润 As Global.System.Data.DataColumn
        
        Private columnK总成本 As Global.System.Data.DataColumn
        
        Private columnL买入总数量 As Global.System.Data.DataColumn
        
        Private column销售PID As Global.System.Data.DataColumn
        
        Private columnUnitsOnOrder As Global.System.Data.DataColumn
        
        Private column进货PID As Global.System.Data.DataColumn
        
        Private columnUnitsOnPurchase As Global.System.Data.DataColumn
        
        Private column供应商ID As Global.System.Data.DataColumn
        
        Private column供应商 As Global.System.Data.DataColumn
        
        Private column条码 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable2009"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property A货号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA货号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F成本Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF成本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property G未销售数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG未销售数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property B销售数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB销售数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C销售价格Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC销售价格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property D销售额Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD销售额
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property E利润额Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE利润额
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H成本价Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH成本价
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I未销售金额Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI未销售金额
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property J实际利润Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJ实际利润
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property K总成本Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK总成本
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property L买入总数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL买入总数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 销售PIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column销售PID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsOnOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsOnOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 进货PIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column进货PID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsOnPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsOnPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 供应商IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column供应商ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 供应商Column() As Global.System.Data.DataColumn
            Get
                Return Me.column供应商
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 条码Column() As Global.System.Data.DataColumn
            Get
                Return Me.column条码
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataTable2009Row
            Get
                Return CType(Me.Rows(index),DataTable2009Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DataTable2009RowChanging As DataTable2009RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DataTable2009RowChanged As DataTable2009RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DataTable2009RowDeleting As DataTable2009RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DataTable2009RowDeleted As DataTable2009RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDataTable2009Row(ByVal row As DataTable2009Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDataTable2009Row( _
                    ByVal ProductName As String,  _
                    ByVal A货号 As String,  _
                    ByVal F成本 As Decimal,  _
                    ByVal G未销售数量 As Double,  _
                    ByVal B销售数量 As Decimal,  _
                    ByVal C销售价格 As Decimal,  _
                    ByVal D销售额 As Decimal,  _
                    ByVal E利润额 As Decimal,  _
                    ByVal H成本价 As Decimal,  _
                    ByVal I未销售金额 As Double,  _
                    ByVal J实际利润 As Double,  _
                    ByVal K总成本 As Double,  _
                    ByVal L买入总数量 As Double,  _
                    ByVal 销售PID As Integer,  _
                    ByVal UnitsOnOrder As Double,  _
                    ByVal 进货PID As Integer,  _
                    ByVal UnitsOnPurchase As Double,  _
                    ByVal 供应商ID As Integer,  _
                    ByVal 供应商 As String,  _
                    ByVal 条码 As String) As DataTable2009Row
            Dim rowDataTable2009Row As DataTable2009Row = CType(Me.NewRow,DataTable2009Row)
            Dim columnValuesArray() As Object = New Object() {ProductName, A货号, Nothing, F成本, G未销售数量, B销售数量, C销售价格, D销售额, E利润额, H成本价, I未销售金额, J实际利润, K总成本, L买入总数量, 销售PID, UnitsOnOrder, 进货PID, UnitsOnPurchase, 供应商ID, 供应商, 条码}
            rowDataTable2009Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataTable2009Row)
            Return rowDataTable2009Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPID(ByVal PID As Integer) As DataTable2009Row
            Return CType(Me.Rows.Find(New Object() {PID}),DataTable2009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable2009DataTable = CType(MyBase.Clone,DataTable2009DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable2009DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnA货号 = MyBase.Columns("A货号")
            Me.columnPID = MyBase.Columns("PID")
            Me.columnF成本 = MyBase.Columns("F成本")
            Me.columnG未销售数量 = MyBase.Columns("G未销售数量")
            Me.columnB销售数量 = MyBase.Columns("B销售数量")
            Me.columnC销售价格 = MyBase.Columns("C销售价格")
            Me.columnD销售额 = MyBase.Columns("D销售额")
            Me.columnE利润额 = MyBase.Columns("E利润额")
            Me.columnH成本价 = MyBase.Columns("H成本价")
            Me.columnI未销售金额 = MyBase.Columns("I未销售金额")
            Me.columnJ实际利润 = MyBase.Columns("J实际利润")
            Me.columnK总成本 = MyBase.Columns("K总成本")
            Me.columnL买入总数量 = MyBase.Columns("L买入总数量")
            Me.column销售PID = MyBase.Columns("销售PID")
            Me.columnUnitsOnOrder = MyBase.Columns("UnitsOnOrder")
            Me.column进货PID = MyBase.Columns("进货PID")
            Me.columnUnitsOnPurchase = MyBase.Columns("UnitsOnPurchase")
            Me.column供应商ID = MyBase.Columns("供应商ID")
            Me.column供应商 = MyBase.Columns("供应商")
            Me.column条码 = MyBase.Columns("条码")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProductName = New Global.System.Data.DataColumn("ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnA货号 = New Global.System.Data.DataColumn("A货号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA货号)
            Me.columnPID = New Global.System.Data.DataColumn("PID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPID)
            Me.columnF成本 = New Global.System.Data.DataColumn("F成本", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF成本)
            Me.columnG未销售数量 = New Global.System.Data.DataColumn("G未销售数量", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG未销售数量)
            Me.columnB销售数量 = New Global.System.Data.DataColumn("B销售数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB销售数量)
            Me.columnC销售价格 = New Global.System.Data.DataColumn("C销售价格", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC销售价格)
            Me.columnD销售额 = New Global.System.Data.DataColumn("D销售额", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD销售额)
            Me.columnE利润额 = New Global.System.Data.DataColumn("E利润额", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE利润额)
            Me.columnH成本价 = New Global.System.Data.DataColumn("H成本价", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH成本价)
            Me.columnI未销售金额 = New Global.System.Data.DataColumn("I未销售金额", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI未销售金额)
            Me.columnJ实际利润 = New Global.System.Data.DataColumn("J实际利润", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJ实际利润)
            Me.columnK总成本 = New Global.System.Data.DataColumn("K总成本", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK总成本)
            Me.columnL买入总数量 = New Global.System.Data.DataColumn("L买入总数量", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL买入总数量)
            Me.column销售PID = New Global.System.Data.DataColumn("销售PID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column销售PID)
            Me.columnUnitsOnOrder = New Global.System.Data.DataColumn("UnitsOnOrder", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsOnOrder)
            Me.column进货PID = New Global.System.Data.DataColumn("进货PID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column进货PID)
            Me.columnUnitsOnPurchase = New Global.System.Data.DataColumn("UnitsOnPurchase", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsOnPurchase)
            Me.column供应商ID = New Global.System.Data.DataColumn("供应商ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column供应商ID)
            Me.column供应商 = New Global.System.Data.DataColumn("供应商", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column供应商)
            Me.column条码 = New Global.System.Data.DataColumn("条码", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column条码)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPID}, true))
            Me.columnProductName.AllowDBNull = false
            Me.columnProductName.MaxLength = 255
            Me.columnA货号.AllowDBNull = false
            Me.columnA货号.MaxLength = 128
            Me.columnPID.AutoIncrement = true
            Me.columnPID.AutoIncrementSeed = -1
            Me.columnPID.AutoIncrementStep = -1
            Me.columnPID.AllowDBNull = false
            Me.columnPID.ReadOnly = true
            Me.columnPID.Unique = true
            Me.columnF成本.ReadOnly = true
            Me.columnB销售数量.ReadOnly = true
            Me.columnC销售价格.AllowDBNull = false
            Me.columnD销售额.ReadOnly = true
            Me.columnE利润额.ReadOnly = true
            Me.columnI未销售金额.ReadOnly = true
            Me.columnJ实际利润.ReadOnly = true
            Me.columnK总成本.ReadOnly = true
            Me.columnL买入总数量.ReadOnly = true
            Me.column供应商.MaxLength = 255
            Me.column条码.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDataTable2009Row() As DataTable2009Row
            Return CType(Me.NewRow,DataTable2009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable2009Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable2009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DataTable2009RowChangedEvent) Is Nothing) Then
                RaiseEvent DataTable2009RowChanged(Me, New DataTable2009RowChangeEvent(CType(e.Row,DataTable2009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DataTable2009RowChangingEvent) Is Nothing) Then
                RaiseEvent DataTable2009RowChanging(Me, New DataTable2009RowChangeEvent(CType(e.Row,DataTable2009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DataTable2009RowDeletedEvent) Is Nothing) Then
                RaiseEvent DataTable2009RowDeleted(Me, New DataTable2009RowChangeEvent(CType(e.Row,DataTable2009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DataTable2009RowDeletingEvent) Is Nothing) Then
                RaiseEvent DataTable2009RowDeleting(Me, New DataTable2009RowChangeEvent(CType(e.Row,DataTable2009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDataTable2009Row(ByVal row As DataTable2009Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
