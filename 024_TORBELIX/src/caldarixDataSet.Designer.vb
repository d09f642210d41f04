'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("caldarixDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class caldarixDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablebtype As btypeDataTable
    
    Private tableptype As ptypeDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("btype")) Is Nothing) Then
                MyBase.Tables.Add(New btypeDataTable(ds.Tables("btype")))
            End If
            If (Not (ds.Tables("ptype")) Is Nothing) Then
                MyBase.Tables.Add(New ptypeDataTable(ds.Tables("ptype")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property btype() As btypeDataTable
        Get
            Return Me.tablebtype
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ptype() As ptypeDataTable
        Get
            Return Me.tableptype
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As caldarixDataSet = CType(MyBase.Clone,caldarixDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("btype")) Is Nothing) Then
                MyBase.Tables.Add(New btypeDataTable(ds.Tables("btype")))
            End If
            If (Not (ds.Tables("ptype")) Is Nothing) Then
                MyBase.Tables.Add(New ptypeDataTable(ds.Tables("ptype")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablebtype = CType(MyBase.Tables("btype"),btypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebtype) Is Nothing) Then
                Me.tablebtype.InitVars
            End If
        End If
        Me.tableptype = CType(MyBase.Tables("ptype"),ptypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableptype) Is Nothing) Then
                Me.tableptype.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "caldarixDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/caldarixDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablebtype = New btypeDataTable()
        MyBase.Tables.Add(Me.tablebtype)
        Me.tableptype = New ptypeDataTable()
        MyBase.Tables.Add(Me.tableptype)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializebtype() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeptype() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As caldarixDataSet = New caldarixDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub btypeRowChangeEventHandler(ByVal sender As Object, ByVal e As btypeRowChangeEvent)
    
    Public Delegate Sub ptypeRowChangeEventHandler(ByVal sender As Object, ByVal e As ptypeRowChangeEvent)
    
    Public Delegate Sub DataTable1RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class btypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntypeId As Global.System.Data.DataColumn
        
        Private columnparid As Global.System.Data.DataColumn
        
        Private columnleveal As Global.System.Data.DataColumn
        
        Private columnsoncount As Global.System.Data.DataColumn
        
        Private columnsonnum As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnTelAndAddress As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnPerson As Global.System.Data.DataColumn
        
        Private columnTaxNumber As Global.System.Data.DataColumn
        
        Private columnBankAndAcount As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnARTotal As Global.System.Data.DataColumn
        
        Private columnAPTotal As Global.System.Data.DataColumn
        
        Private columnARTotal00 As Global.System.Data.DataColumn
        
        Private columnAPTotal00 As Global.System.Data.DataColumn
        
        Private columndeleted As Global.System.Data.DataColumn
        
        Private columnNamepy As Global.System.Data.DataColumn
        
        Private columnRec As Global.System.Data.DataColumn
        
        Private columnParRec As Global.System.Data.DataColumn
        
        Private columnR_WARNUP As Global.System.Data.DataColumn
        
        Private columnP_WARNUP As Global.System.Data.DataColumn
        
        Private columnAreaTypeID As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnSKQX As Global.System.Data.DataColumn
        
        Private columnsendgoods00 As Global.System.Data.DataColumn
        
        Private columnsendgoods As Global.System.Data.DataColumn
        
        Private columnsendgoodsj00 As Global.System.Data.DataColumn
        
        Private columnsendgoodsj As Global.System.Data.DataColumn
        
        Private columnROWINDEX As Global.System.Data.DataColumn
        
        Private columnregimen As Global.System.Data.DataColumn
        
        Private columnlreq As Global.System.Data.DataColumn
        
        Private columnChangeDay As Global.System.Data.DataColumn
        
        Private columnChangeRate As Global.System.Data.DataColumn
        
        Private columnPriceType As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "btype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property paridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property levealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleveal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property soncountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsoncount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sonnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsonnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelAndAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelAndAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankAndAcountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAndAcount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property APTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTotal00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTotal00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property APTotal00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPTotal00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NamepyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamepy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property R_WARNUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_WARNUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_WARNUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_WARNUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKQXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKQX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sendgoods00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsendgoods00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sendgoodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsendgoods
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sendgoodsj00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsendgoodsj00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sendgoodsjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsendgoodsj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROWINDEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROWINDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregimen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlreq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChangeDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChangeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As btypeRow
            Get
                Return CType(Me.Rows(index),btypeRow)
            End Get
        End Property
        
        Public Event btypeRowChanging As btypeRowChangeEventHandler
        
        Public Event btypeRowChanged As btypeRowChangeEventHandler
        
        Public Event btypeRowDeleting As btypeRowChangeEventHandler
        
        Public Event btypeRowDeleted As btypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddbtypeRow(ByVal row As btypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddbtypeRow( _
                    ByVal typeId As String,  _
                    ByVal parid As String,  _
                    ByVal leveal As Short,  _
                    ByVal soncount As Integer,  _
                    ByVal sonnum As Integer,  _
                    ByVal UserCode As String,  _
                    ByVal FullName As String,  _
                    ByVal Name As String,  _
                    ByVal Area As String,  _
                    ByVal TelAndAddress As String,  _
                    ByVal PostCode As String,  _
                    ByVal Person As String,  _
                    ByVal TaxNumber As String,  _
                    ByVal BankAndAcount As String,  _
                    ByVal Comment As String,  _
                    ByVal ARTotal As Decimal,  _
                    ByVal APTotal As Decimal,  _
                    ByVal ARTotal00 As Decimal,  _
                    ByVal APTotal00 As Decimal,  _
                    ByVal deleted As Boolean,  _
                    ByVal Namepy As String,  _
                    ByVal ParRec As Integer,  _
                    ByVal R_WARNUP As Decimal,  _
                    ByVal P_WARNUP As Decimal,  _
                    ByVal AreaTypeID As String,  _
                    ByVal Fax As String,  _
                    ByVal SKQX As Integer,  _
                    ByVal sendgoods00 As Decimal,  _
                    ByVal sendgoods As Decimal,  _
                    ByVal sendgoodsj00 As Decimal,  _
                    ByVal sendgoodsj As Decimal,  _
                    ByVal ROWINDEX As Integer,  _
                    ByVal regimen As String,  _
                    ByVal lreq As Boolean,  _
                    ByVal ChangeDay As Integer,  _
                    ByVal ChangeRate As Decimal,  _
                    ByVal PriceType As Integer,  _
                    ByVal EMail As String) As btypeRow
            Dim rowbtypeRow As btypeRow = CType(Me.NewRow,btypeRow)
            Dim columnValuesArray() As Object = New Object() {typeId, parid, leveal, soncount, sonnum, UserCode, FullName, Name, Area, TelAndAddress, PostCode, Person, TaxNumber, BankAndAcount, Comment, ARTotal, APTotal, ARTotal00, APTotal00, deleted, Namepy, Nothing, ParRec, R_WARNUP, P_WARNUP, AreaTypeID, Fax, SKQX, sendgoods00, sendgoods, sendgoodsj00, sendgoodsj, ROWINDEX, regimen, lreq, ChangeDay, ChangeRate, PriceType, EMail}
            rowbtypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbtypeRow)
            Return rowbtypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytypeId(ByVal typeId As String) As btypeRow
            Return CType(Me.Rows.Find(New Object() {typeId}),btypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As btypeDataTable = CType(MyBase.Clone,btypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New btypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntypeId = MyBase.Columns("typeId")
            Me.columnparid = MyBase.Columns("parid")
            Me.columnleveal = MyBase.Columns("leveal")
            Me.columnsoncount = MyBase.Columns("soncount")
            Me.columnsonnum = MyBase.Columns("sonnum")
            Me.columnUserCode = MyBase.Columns("UserCode")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnName = MyBase.Columns("Name")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnTelAndAddress = MyBase.Columns("TelAndAddress")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnPerson = MyBase.Columns("Person")
            Me.columnTaxNumber = MyBase.Columns("TaxNumber")
            Me.columnBankAndAcount = MyBase.Columns("BankAndAcount")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnARTotal = MyBase.Columns("ARTotal")
            Me.columnAPTotal = MyBase.Columns("APTotal")
            Me.columnARTotal00 = MyBase.Columns("ARTotal00")
            Me.columnAPTotal00 = MyBase.Columns("APTotal00")
            Me.columndeleted = MyBase.Columns("deleted")
            Me.columnNamepy = MyBase.Columns("Namepy")
            Me.columnRec = MyBase.Columns("Rec")
            Me.columnParRec = MyBase.Columns("ParRec")
            Me.columnR_WARNUP = MyBase.Columns("R_WARNUP")
            Me.columnP_WARNUP = MyBase.Columns("P_WARNUP")
            Me.columnAreaTypeID = MyBase.Columns("AreaTypeID")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnSKQX = MyBase.Columns("SKQX")
            Me.columnsendgoods00 = MyBase.Columns("sendgoods00")
            Me.columnsendgoods = MyBase.Columns("sendgoods")
            Me.columnsendgoodsj00 = MyBase.Columns("sendgoodsj00")
            Me.columnsendgoodsj = MyBase.Columns("sendgoodsj")
            Me.columnROWINDEX = MyBase.Columns("ROWINDEX")
            Me.columnregimen = MyBase.Columns("regimen")
            Me.columnlreq = MyBase.Columns("lreq")
            Me.columnChangeDay = MyBase.Columns("ChangeDay")
            Me.columnChangeRate = MyBase.Columns("ChangeRate")
            Me.columnPriceType = MyBase.Columns("PriceType")
            Me.columnEMail = MyBase.Columns("EMail")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntypeId = New Global.System.Data.DataColumn("typeId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntypeId)
            Me.columnparid = New Global.System.Data.DataColumn("parid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparid)
            Me.columnleveal = New Global.System.Data.DataColumn("leveal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleveal)
            Me.columnsoncount = New Global.System.Data.DataColumn("soncount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoncount)
            Me.columnsonnum = New Global.System.Data.DataColumn("sonnum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsonnum)
            Me.columnUserCode = New Global.System.Data.DataColumn("UserCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserCode)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnTelAndAddress = New Global.System.Data.DataColumn("TelAndAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelAndAddress)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnPerson = New Global.System.Data.DataColumn("Person", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerson)
            Me.columnTaxNumber = New Global.System.Data.DataColumn("TaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxNumber)
            Me.columnBankAndAcount = New Global.System.Data.DataColumn("BankAndAcount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAndAcount)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnARTotal = New Global.System.Data.DataColumn("ARTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTotal)
            Me.columnAPTotal = New Global.System.Data.DataColumn("APTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPTotal)
            Me.columnARTotal00 = New Global.System.Data.DataColumn("ARTotal00", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTotal00)
            Me.columnAPTotal00 = New Global.System.Data.DataColumn("APTotal00", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPTotal00)
            Me.columndeleted = New Global.System.Data.DataColumn("deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
            Me.columnNamepy = New Global.System.Data.DataColumn("Namepy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamepy)
            Me.columnRec = New Global.System.Data.DataColumn("Rec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec)
            Me.columnParRec = New Global.System.Data.DataColumn("ParRec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParRec)
            Me.columnR_WARNUP = New Global.System.Data.DataColumn("R_WARNUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_WARNUP)
            Me.columnP_WARNUP = New Global.System.Data.DataColumn("P_WARNUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_WARNUP)
            Me.columnAreaTypeID = New Global.System.Data.DataColumn("AreaTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaTypeID)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnSKQX = New Global.System.Data.DataColumn("SKQX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKQX)
            Me.columnsendgoods00 = New Global.System.Data.DataColumn("sendgoods00", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsendgoods00)
            Me.columnsendgoods = New Global.System.Data.DataColumn("sendgoods", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsendgoods)
            Me.columnsendgoodsj00 = New Global.System.Data.DataColumn("sendgoodsj00", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsendgoodsj00)
            Me.columnsendgoodsj = New Global.System.Data.DataColumn("sendgoodsj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsendgoodsj)
            Me.columnROWINDEX = New Global.System.Data.DataColumn("ROWINDEX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROWINDEX)
            Me.columnregimen = New Global.System.Data.DataColumn("regimen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregimen)
            Me.columnlreq = New Global.System.Data.DataColumn("lreq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlreq)
            Me.columnChangeDay = New Global.System.Data.DataColumn("ChangeDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeDay)
            Me.columnChangeRate = New Global.System.Data.DataColumn("ChangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeRate)
            Me.columnPriceType = New Global.System.Data.DataColumn("PriceType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceType)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntypeId}, true))
            Me.columntypeId.AllowDBNull = false
            Me.columntypeId.Unique = true
            Me.columntypeId.MaxLength = 25
            Me.columnparid.AllowDBNull = false
            Me.columnparid.MaxLength = 25
            Me.columnleveal.AllowDBNull = false
            Me.columnsoncount.AllowDBNull = false
            Me.columnsonnum.AllowDBNull = false
            Me.columnUserCode.AllowDBNull = false
            Me.columnUserCode.MaxLength = 26
            Me.columnFullName.AllowDBNull = false
            Me.columnFullName.MaxLength = 200
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 38
            Me.columnArea.AllowDBNull = false
            Me.columnArea.MaxLength = 200
            Me.columnTelAndAddress.AllowDBNull = false
            Me.columnTelAndAddress.MaxLength = 66
            Me.columnPostCode.AllowDBNull = false
            Me.columnPostCode.MaxLength = 50
            Me.columnPerson.AllowDBNull = false
            Me.columnPerson.MaxLength = 50
            Me.columnTaxNumber.AllowDBNull = false
            Me.columnTaxNumber.MaxLength = 50
            Me.columnBankAndAcount.AllowDBNull = false
            Me.columnBankAndAcount.MaxLength = 50
            Me.columnComment.AllowDBNull = false
            Me.columnComment.MaxLength = 256
            Me.columnARTotal.AllowDBNull = false
            Me.columnAPTotal.AllowDBNull = false
            Me.columnARTotal00.AllowDBNull = false
            Me.columnAPTotal00.AllowDBNull = false
            Me.columndeleted.AllowDBNull = false
            Me.columnNamepy.AllowDBNull = false
            Me.columnNamepy.MaxLength = 66
            Me.columnRec.AutoIncrement = true
            Me.columnRec.AutoIncrementSeed = -1
            Me.columnRec.AutoIncrementStep = -1
            Me.columnRec.AllowDBNull = false
            Me.columnRec.ReadOnly = true
            Me.columnParRec.AllowDBNull = false
            Me.columnR_WARNUP.AllowDBNull = false
            Me.columnP_WARNUP.AllowDBNull = false
            Me.columnAreaTypeID.AllowDBNull = false
            Me.columnAreaTypeID.MaxLength = 25
            Me.columnFax.AllowDBNull = false
            Me.columnFax.MaxLength = 50
            Me.columnSKQX.AllowDBNull = false
            Me.columnsendgoods00.AllowDBNull = false
            Me.columnsendgoods.AllowDBNull = false
            Me.columnsendgoodsj00.AllowDBNull = false
            Me.columnsendgoodsj.AllowDBNull = false
            Me.columnROWINDEX.AllowDBNull = false
            Me.columnregimen.AllowDBNull = false
            Me.columnregimen.MaxLength = 50
            Me.columnlreq.AllowDBNull = false
            Me.columnChangeDay.AllowDBNull = false
            Me.columnChangeRate.AllowDBNull = false
            Me.columnPriceType.AllowDBNull = false
            Me.columnEMail.AllowDBNull = false
            Me.columnEMail.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewbtypeRow() As btypeRow
            Return CType(Me.NewRow,btypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New btypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(btypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent btypeRowChanged(Me, New btypeRowChangeEvent(CType(e.Row,btypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent btypeRowChanging(Me, New btypeRowChangeEvent(CType(e.Row,btypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent btypeRowDeleted(Me, New btypeRowChangeEvent(CType(e.Row,btypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent btypeRowDeleting(Me, New btypeRowChangeEvent(CType(e.Row,btypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovebtypeRow(ByVal row As btypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As caldarixDataSet = New caldarixDataSet()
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
            attribute2.FixedValue = "btypeDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ptypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntypeId As Global.System.Data.DataColumn
        
        Private columnParId As Global.System.Data.DataColumn
        
        Private columnleveal As Global.System.Data.DataColumn
        
        Private columnsonnum As Global.System.Data.DataColumn
        
        Private columnsoncount As Global.System.Data.DataColumn
        
        Private columnCanModify As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnStandard As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnUnit1 As Global.System.Data.DataColumn
        
        Private columnUnit2 As Global.System.Data.DataColumn
        
        Private columnUnitRate1 As Global.System.Data.DataColumn
        
        Private columnUnitRate2 As Global.System.Data.DataColumn
        
        Private columnpreprice1 As Global.System.Data.DataColumn
        
        Private columnpreprice2 As Global.System.Data.DataColumn
        
        Private columnpreprice3 As Global.System.Data.DataColumn
        
        Private columnpreprice4 As Global.System.Data.DataColumn
        
        Private columnUsefulLifeMonth As Global.System.Data.DataColumn
        
        Private columnUsefulLifeDay As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnrecPrice As Global.System.Data.DataColumn
        
        Private columndeleted As Global.System.Data.DataColumn
        
        Private columncostmode As Global.System.Data.DataColumn
        
        Private columnNamepy As Global.System.Data.DataColumn
        
        Private columnwarnup As Global.System.Data.DataColumn
        
        Private columnwarndown As Global.System.Data.DataColumn
        
        Private columnRec As Global.System.Data.DataColumn
        
        Private columnParRec As Global.System.Data.DataColumn
        
        Private columnrecPrice1 As Global.System.Data.DataColumn
        
        Private columnminPrice As Global.System.Data.DataColumn
        
        Private columnRowIndex As Global.System.Data.DataColumn
        
        Private columniva As Global.System.Data.DataColumn
        
        Private columnreq As Global.System.Data.DataColumn
        
        Private columndiscount1 As Global.System.Data.DataColumn
        
        Private columnMemberPrice As Global.System.Data.DataColumn
        
        Private columnlsSerial As Global.System.Data.DataColumn
        
        Private columninvoice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ptype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property levealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleveal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sonnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsonnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property soncountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsoncount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanModifyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanModify
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StandardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitRate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitRate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preprice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreprice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preprice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreprice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preprice3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreprice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preprice4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreprice4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsefulLifeMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsefulLifeMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsefulLifeDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsefulLifeDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property costmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncostmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NamepyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamepy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property warnupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwarnup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property warndownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwarndown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recPrice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecPrice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property minPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RowIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemberPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lsSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlsSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ptypeRow
            Get
                Return CType(Me.Rows(index),ptypeRow)
            End Get
        End Property
        
        Public Event ptypeRowChanging As ptypeRowChangeEventHandler
        
        Public Event ptypeRowChanged As ptypeRowChangeEventHandler
        
        Public Event ptypeRowDeleting As ptypeRowChangeEventHandler
        
        Public Event ptypeRowDeleted As ptypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddptypeRow(ByVal row As ptypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddptypeRow( _
                    ByVal typeId As String,  _
                    ByVal ParId As String,  _
                    ByVal leveal As Short,  _
                    ByVal sonnum As Integer,  _
                    ByVal soncount As Integer,  _
                    ByVal CanModify As String,  _
                    ByVal UserCode As String,  _
                    ByVal BarCode As String,  _
                    ByVal FullName As String,  _
                    ByVal Name As String,  _
                    ByVal Standard As String,  _
                    ByVal Type As String,  _
                    ByVal Area As String,  _
                    ByVal Unit1 As String,  _
                    ByVal Unit2 As String,  _
                    ByVal UnitRate1 As Decimal,  _
                    ByVal UnitRate2 As Decimal,  _
                    ByVal preprice1 As Decimal,  _
                    ByVal preprice2 As Decimal,  _
                    ByVal preprice3 As Decimal,  _
                    ByVal preprice4 As Decimal,  _
                    ByVal UsefulLifeMonth As Short,  _
                    ByVal UsefulLifeDay As Short,  _
                    ByVal Comment As String,  _
                    ByVal recPrice As Decimal,  _
                    ByVal deleted As Boolean,  _
                    ByVal costmode As Integer,  _
                    ByVal Namepy As String,  _
                    ByVal warnup As Decimal,  _
                    ByVal warndown As Decimal,  _
                    ByVal ParRec As Integer,  _
                    ByVal recPrice1 As Decimal,  _
                    ByVal minPrice As Decimal,  _
                    ByVal RowIndex As Integer,  _
                    ByVal iva As Decimal,  _
                    ByVal req As Decimal,  _
                    ByVal discount1 As Decimal,  _
                    ByVal MemberPrice As Decimal,  _
                    ByVal lsSerial As Integer,  _
                    ByVal invoice As Decimal) As ptypeRow
            Dim rowptypeRow As ptypeRow = CType(Me.NewRow,ptypeRow)
            Dim columnValuesArray() As Object = New Object() {typeId, ParId, leveal, sonnum, soncount, CanModify, UserCode, BarCode, FullName, Name, Standard, Type, Area, Unit1, Unit2, UnitRate1, UnitRate2, preprice1, preprice2, preprice3, preprice4, UsefulLifeMonth, UsefulLifeDay, Comment, recPrice, deleted, costmode, Namepy, warnup, warndown, Nothing, ParRec, recPrice1, minPrice, RowIndex, iva, req, discount1, MemberPrice, lsSerial, invoice}
            rowptypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowptypeRow)
            Return rowptypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytypeId(ByVal typeId As String) As ptypeRow
            Return CType(Me.Rows.Find(New Object() {typeId}),ptypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ptypeDataTable = CType(MyBase.Clone,ptypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ptypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntypeId = MyBase.Columns("typeId")
            Me.columnParId = MyBase.Columns("ParId")
            Me.columnleveal = MyBase.Columns("leveal")
            Me.columnsonnum = MyBase.Columns("sonnum")
            Me.columnsoncount = MyBase.Columns("soncount")
            Me.columnCanModify = MyBase.Columns("CanModify")
            Me.columnUserCode = MyBase.Columns("UserCode")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnName = MyBase.Columns("Name")
            Me.columnStandard = MyBase.Columns("Standard")
            Me.columnType = MyBase.Columns("Type")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnUnit1 = MyBase.Columns("Unit1")
            Me.columnUnit2 = MyBase.Columns("Unit2")
            Me.columnUnitRate1 = MyBase.Columns("UnitRate1")
            Me.columnUnitRate2 = MyBase.Columns("UnitRate2")
            Me.columnpreprice1 = MyBase.Columns("preprice1")
            Me.columnpreprice2 = MyBase.Columns("preprice2")
            Me.columnpreprice3 = MyBase.Columns("preprice3")
            Me.columnpreprice4 = MyBase.Columns("preprice4")
            Me.columnUsefulLifeMonth = MyBase.Columns("UsefulLifeMonth")
            Me.columnUsefulLifeDay = MyBase.Columns("UsefulLifeDay")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnrecPrice = MyBase.Columns("recPrice")
            Me.columndeleted = MyBase.Columns("deleted")
            Me.columncostmode = MyBase.Columns("costmode")
            Me.columnNamepy = MyBase.Columns("Namepy")
            Me.columnwarnup = MyBase.Columns("warnup")
            Me.columnwarndown = MyBase.Columns("warndown")
            Me.columnRec = MyBase.Columns("Rec")
            Me.columnParRec = MyBase.Columns("ParRec")
            Me.columnrecPrice1 = MyBase.Columns("recPrice1")
            Me.columnminPrice = MyBase.Columns("minPrice")
            Me.columnRowIndex = MyBase.Columns("RowIndex")
            Me.columniva = MyBase.Columns("iva")
            Me.columnreq = MyBase.Columns("req")
            Me.columndiscount1 = MyBase.Columns("discount1")
            Me.columnMemberPrice = MyBase.Columns("MemberPrice")
            Me.columnlsSerial = MyBase.Columns("lsSerial")
            Me.columninvoice = MyBase.Columns("invoice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntypeId = New Global.System.Data.DataColumn("typeId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntypeId)
            Me.columnParId = New Global.System.Data.DataColumn("ParId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParId)
            Me.columnleveal = New Global.System.Data.DataColumn("leveal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleveal)
            Me.columnsonnum = New Global.System.Data.DataColumn("sonnum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsonnum)
            Me.columnsoncount = New Global.System.Data.DataColumn("soncount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoncount)
            Me.columnCanModify = New Global.System.Data.DataColumn("CanModify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanModify)
            Me.columnUserCode = New Global.System.Data.DataColumn("UserCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserCode)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnStandard = New Global.System.Data.DataColumn("Standard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandard)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnUnit1 = New Global.System.Data.DataColumn("Unit1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit1)
            Me.columnUnit2 = New Global.System.Data.DataColumn("Unit2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit2)
            Me.columnUnitRate1 = New Global.System.Data.DataColumn("UnitRate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRate1)
            Me.columnUnitRate2 = New Global.System.Data.DataColumn("UnitRate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRate2)
            Me.columnpreprice1 = New Global.System.Data.DataColumn("preprice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreprice1)
            Me.columnpreprice2 = New Global.System.Data.DataColumn("preprice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreprice2)
            Me.columnpreprice3 = New Global.System.Data.DataColumn("preprice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreprice3)
            Me.columnpreprice4 = New Global.System.Data.DataColumn("preprice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreprice4)
            Me.columnUsefulLifeMonth = New Global.System.Data.DataColumn("UsefulLifeMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsefulLifeMonth)
            Me.columnUsefulLifeDay = New Global.System.Data.DataColumn("UsefulLifeDay", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsefulLifeDay)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnrecPrice = New Global.System.Data.DataColumn("recPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecPrice)
            Me.columndeleted = New Global.System.Data.DataColumn("deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
            Me.columncostmode = New Global.System.Data.DataColumn("costmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncostmode)
            Me.columnNamepy = New Global.System.Data.DataColumn("Namepy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamepy)
            Me.columnwarnup = New Global.System.Data.DataColumn("warnup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwarnup)
            Me.columnwarndown = New Global.System.Data.DataColumn("warndown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwarndown)
            Me.columnRec = New Global.System.Data.DataColumn("Rec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec)
            Me.columnParRec = New Global.System.Data.DataColumn("ParRec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParRec)
            Me.columnrecPrice1 = New Global.System.Data.DataColumn("recPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecPrice1)
            Me.columnminPrice = New Global.System.Data.DataColumn("minPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminPrice)
            Me.columnRowIndex = New Global.System.Data.DataColumn("RowIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowIndex)
            Me.columniva = New Global.System.Data.DataColumn("iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniva)
            Me.columnreq = New Global.System.Data.DataColumn("req", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreq)
            Me.columndiscount1 = New Global.System.Data.DataColumn("discount1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount1)
            Me.columnMemberPrice = New Global.System.Data.DataColumn("MemberPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberPrice)
            Me.columnlsSerial = New Global.System.Data.DataColumn("lsSerial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlsSerial)
            Me.columninvoice = New Global.System.Data.DataColumn("invoice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntypeId}, true))
            Me.columntypeId.AllowDBNull = false
            Me.columntypeId.Unique = true
            Me.columntypeId.MaxLength = 25
            Me.columnParId.AllowDBNull = false
            Me.columnParId.MaxLength = 25
            Me.columnleveal.AllowDBNull = false
            Me.columnsonnum.AllowDBNull = false
            Me.columnsoncount.AllowDBNull = false
            Me.columnCanModify.AllowDBNull = false
            Me.columnCanModify.MaxLength = 1
            Me.columnUserCode.AllowDBNull = false
            Me.columnUserCode.MaxLength = 26
            Me.columnBarCode.AllowDBNull = false
            Me.columnBarCode.MaxLength = 30
            Me.columnFullName.AllowDBNull = false
            Me.columnFullName.MaxLength = 66
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 30
            Me.columnStandard.AllowDBNull = false
            Me.columnStandard.MaxLength = 120
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 20
            Me.columnArea.AllowDBNull = false
            Me.columnArea.MaxLength = 30
            Me.columnUnit1.AllowDBNull = false
            Me.columnUnit1.MaxLength = 8
            Me.columnUnit2.AllowDBNull = false
            Me.columnUnit2.MaxLength = 8
            Me.columnUnitRate1.AllowDBNull = false
            Me.columnUnitRate2.AllowDBNull = false
            Me.columnpreprice1.AllowDBNull = false
            Me.columnpreprice2.AllowDBNull = false
            Me.columnpreprice3.AllowDBNull = false
            Me.columnpreprice4.AllowDBNull = false
            Me.columnUsefulLifeMonth.AllowDBNull = false
            Me.columnUsefulLifeDay.AllowDBNull = false
            Me.columnComment.AllowDBNull = false
            Me.columnComment.MaxLength = 250
            Me.columnrecPrice.AllowDBNull = false
            Me.columndeleted.AllowDBNull = false
            Me.columncostmode.AllowDBNull = false
            Me.columnNamepy.AllowDBNull = false
            Me.columnNamepy.MaxLength = 66
            Me.columnwarnup.AllowDBNull = false
            Me.columnwarndown.AllowDBNull = false
            Me.columnRec.AutoIncrement = true
            Me.columnRec.AutoIncrementSeed = -1
            Me.columnRec.AutoIncrementStep = -1
            Me.columnRec.AllowDBNull = false
            Me.columnRec.ReadOnly = true
            Me.columnParRec.AllowDBNull = false
            Me.columnrecPrice1.AllowDBNull = false
            Me.columnminPrice.AllowDBNull = false
            Me.columnRowIndex.AllowDBNull = false
            Me.columniva.AllowDBNull = false
            Me.columnreq.AllowDBNull = false
            Me.columndiscount1.AllowDBNull = false
            Me.columnMemberPrice.AllowDBNull = false
            Me.columnlsSerial.AllowDBNull = false
            Me.columninvoice.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewptypeRow() As ptypeRow
            Return CType(Me.NewRow,ptypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ptypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ptypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ptypeRowChanged(Me, New ptypeRowChangeEvent(CType(e.Row,ptypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ptypeRowChanging(Me, New ptypeRowChangeEvent(CType(e.Row,ptypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ptypeRowDeleted(Me, New ptypeRowChangeEvent(CType(e.Row,ptypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ptypeRowDeleting(Me, New ptypeRowChangeEvent(CType(e.Row,ptypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveptypeRow(ByVal row As ptypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As caldarixDataSet = New caldarixDataSet()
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
            attribute2.FixedValue = "ptypeDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntypeId As Global.System.Data.DataColumn
        
        Private columnParId As Global.System.Data.DataColumn
        
        Private columnleveal As Global.System.Data.DataColumn
        
        Private columnsonnum As Global.System.Data.DataColumn
        
        Private columnsoncount As Global.System.Data.DataColumn
        
        Private columnCanModify As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnStandard As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnUnit1 As Global.System.Data.DataColumn
        
        Private columnUnit2 As Global.System.Data.DataColumn
        
        Private columnUnitRate1 As Global.System.Data.DataColumn
        
        Private columnUnitRate2 As Global.System.Data.DataColumn
        
        Private columnpreprice1 As Global.System.Data.DataColumn
        
        Private columnpreprice2 As Global.System.Data.DataColumn
        
        Private columnpreprice3 As Global.System.Data.DataColumn
        
        Private columnpreprice4 As Global.System.Data.DataColumn
        
        Private columnUsefulLifeMonth As Global.System.Data.DataColumn
        
        Private columnUsefulLifeDay As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnrecPrice As Global.System.Data.DataColumn
        
        Private columndeleted As Global.System.Data.DataColumn
        
        Private columncostmode As Global.System.Data.DataColumn
        
        Private columnNamepy As Global.System.Data.DataColumn
        
        Private columnwarnup As Global.System.Data.DataColumn
        
        Private columnwarndown As Global.System.Data.DataColumn
        
        Private columnRec As Global.System.Data.DataColumn
        
        Private columnParRec As Global.System.Data.DataColumn
        
        Private columnrecPrice1 As Global.System.Data.DataColumn
        
        Private columnminPrice As Global.System.Data.DataColumn
        
        Private columnRowIndex As Global.System.Data.DataColumn
        
        Private columniva As Global.System.Data.DataColumn
        
        Private columnreq As Global.System.Data.DataColumn
        
        Private columndiscount1 As Global.System.Data.DataColumn
        
        Private columnMemberPrice As Global.System.Data.DataColumn
        
        Private columnlsSerial As Global.System.Data.DataColumn
        
        Private columninvoice As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnGoodsOrder As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property levealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleveal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sonnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsonnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property soncountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsoncount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanModifyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanModify
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StandardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitRate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitRate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preprice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreprice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preprice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreprice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preprice3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreprice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preprice4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreprice4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsefulLifeMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsefulLifeMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsefulLifeDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsefulLifeDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property costmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncostmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NamepyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamepy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property warnupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwarnup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property warndownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwarndown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recPrice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecPrice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property minPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RowIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemberPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lsSerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlsSerial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoodsOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoodsOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataTable1Row
            Get
                Return CType(Me.Rows(index),DataTable1Row)
            End Get
        End Property
        
        Public Event DataTable1RowChanging As DataTable1RowChangeEventHandler
        
        Public Event DataTable1RowChanged As DataTable1RowChangeEventHandler
        
        Public Event DataTable1RowDeleting As DataTable1RowChangeEventHandler
        
        Public Event DataTable1RowDeleted As DataTable1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDataTable1Row( _
                    ByVal typeId As String,  _
                    ByVal ParId As String,  _
                    ByVal leveal As Short,  _
                    ByVal sonnum As Integer,  _
                    ByVal soncount As Integer,  _
                    ByVal CanModify As String,  _
                    ByVal UserCode As String,  _
                    ByVal BarCode As String,  _
                    ByVal FullName As String,  _
                    ByVal Name As String,  _
                    ByVal Standard As String,  _
                    ByVal Type As String,  _
                    ByVal Area As String,  _
                    ByVal Unit1 As String,  _
                    ByVal Unit2 As String,  _
                    ByVal UnitRate1 As Decimal,  _
                    ByVal UnitRate2 As Decimal,  _
                    ByVal preprice1 As Decimal,  _
                    ByVal preprice2 As Decimal,  _
                    ByVal preprice3 As Decimal,  _
                    ByVal preprice4 As Decimal,  _
                    ByVal UsefulLifeMonth As Short,  _
                    ByVal UsefulLifeDay As Short,  _
                    ByVal Comment As String,  _
                    ByVal recPrice As Decimal,  _
                    ByVal deleted As Boolean,  _
                    ByVal costmode As Integer,  _
                    ByVal Namepy As String,  _
                    ByVal warnup As Decimal,  _
                    ByVal warndown As Decimal,  _
                    ByVal ParRec As Integer,  _
                    ByVal recPrice1 As Decimal,  _
                    ByVal minPrice As Decimal,  _
                    ByVal RowIndex As Integer,  _
                    ByVal iva As Decimal,  _
                    ByVal req As Decimal,  _
                    ByVal discount1 As Decimal,  _
                    ByVal MemberPrice As Decimal,  _
                    ByVal lsSerial As Integer,  _
                    ByVal invoice As Decimal,  _
                    ByVal Qty As Decimal,  _
                    ByVal GoodsOrder As Integer,  _
                    ByVal Total As Decimal) As DataTable1Row
            Dim rowDataTable1Row As DataTable1Row = CType(Me.NewRow,DataTable1Row)
            Dim columnValuesArray() As Object = New Object() {typeId, ParId, leveal, sonnum, soncount, CanModify, UserCode, BarCode, FullName, Name, Standard, Type, Area, Unit1, Unit2, UnitRate1, UnitRate2, preprice1, preprice2, preprice3, preprice4, UsefulLifeMonth, UsefulLifeDay, Comment, recPrice, deleted, costmode, Namepy, warnup, warndown, Nothing, ParRec, recPrice1, minPrice, RowIndex, iva, req, discount1, MemberPrice, lsSerial, invoice, Qty, GoodsOrder, Total}
            rowDataTable1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataTable1Row)
            Return rowDataTable1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytypeId(ByVal typeId As String) As DataTable1Row
            Return CType(Me.Rows.Find(New Object() {typeId}),DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable1DataTable = CType(MyBase.Clone,DataTable1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntypeId = MyBase.Columns("typeId")
            Me.columnParId = MyBase.Columns("ParId")
            Me.columnleveal = MyBase.Columns("leveal")
            Me.columnsonnum = MyBase.Columns("sonnum")
            Me.columnsoncount = MyBase.Columns("soncount")
            Me.columnCanModify = MyBase.Columns("CanModify")
            Me.columnUserCode = MyBase.Columns("UserCode")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnName = MyBase.Columns("Name")
            Me.columnStandard = MyBase.Columns("Standard")
            Me.columnType = MyBase.Columns("Type")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnUnit1 = MyBase.Columns("Unit1")
            Me.columnUnit2 = MyBase.Columns("Unit2")
            Me.columnUnitRate1 = MyBase.Columns("UnitRate1")
            Me.columnUnitRate2 = MyBase.Columns("UnitRate2")
            Me.columnpreprice1 = MyBase.Columns("preprice1")
            Me.columnpreprice2 = MyBase.Columns("preprice2")
            Me.columnpreprice3 = MyBase.Columns("preprice3")
            Me.columnpreprice4 = MyBase.Columns("preprice4")
            Me.columnUsefulLifeMonth = MyBase.Columns("UsefulLifeMonth")
            Me.columnUsefulLifeDay = MyBase.Columns("UsefulLifeDay")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnrecPrice = MyBase.Columns("recPrice")
            Me.columndeleted = MyBase.Columns("deleted")
            Me.columncostmode = MyBase.Columns("costmode")
            Me.columnNamepy = MyBase.Columns("Namepy")
            Me.columnwarnup = MyBase.Columns("warnup")
            Me.columnwarndown = MyBase.Columns("warndown")
            Me.columnRec = MyBase.Columns("Rec")
            Me.columnParRec = MyBase.Columns("ParRec")
            Me.columnrecPrice1 = MyBase.Columns("recPrice1")
            Me.columnminPrice = MyBase.Columns("minPrice")
            Me.columnRowIndex = MyBase.Columns("RowIndex")
            Me.columniva = MyBase.Columns("iva")
            Me.columnreq = MyBase.Columns("req")
            Me.columndiscount1 = MyBase.Columns("discount1")
            Me.columnMemberPrice = MyBase.Columns("MemberPrice")
            Me.columnlsSerial = MyBase.Columns("lsSerial")
            Me.columninvoice = MyBase.Columns("invoice")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnGoodsOrder = MyBase.Columns("GoodsOrder")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntypeId = New Global.System.Data.DataColumn("typeId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntypeId)
            Me.columnParId = New Global.System.Data.DataColumn("ParId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParId)
            Me.columnleveal = New Global.System.Data.DataColumn("leveal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleveal)
            Me.columnsonnum = New Global.System.Data.DataColumn("sonnum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsonnum)
            Me.columnsoncount = New Global.System.Data.DataColumn("soncount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoncount)
            Me.columnCanModify = New Global.System.Data.DataColumn("CanModify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanModify)
            Me.columnUserCode = New Global.System.Data.DataColumn("UserCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserCode)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnStandard = New Global.System.Data.DataColumn("Standard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandard)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnUnit1 = New Global.System.Data.DataColumn("Unit1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit1)
            Me.columnUnit2 = New Global.System.Data.DataColumn("Unit2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit2)
            Me.columnUnitRate1 = New Global.System.Data.DataColumn("UnitRate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRate1)
            Me.columnUnitRate2 = New Global.System.Data.DataColumn("UnitRate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRate2)
            Me.columnpreprice1 = New Global.System.Data.DataColumn("preprice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreprice1)
            Me.columnpreprice2 = New Global.System.Data.DataColumn("preprice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreprice2)
            Me.columnpreprice3 = New Global.System.Data.DataColumn("preprice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreprice3)
            Me.columnpreprice4 = New Global.System.Data.DataColumn("preprice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreprice4)
            Me.columnUsefulLifeMonth = New Global.System.Data.DataColumn("UsefulLifeMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsefulLifeMonth)
            Me.columnUsefulLifeDay = New Global.System.Data.DataColumn("UsefulLifeDay", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsefulLifeDay)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnrecPrice = New Global.System.Data.DataColumn("recPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecPrice)
            Me.columndeleted = New Global.System.Data.DataColumn("deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
            Me.columncostmode = New Global.System.Data.DataColumn("costmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncostmode)
            Me.columnNamepy = New Global.System.Data.DataColumn("Namepy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamepy)
            Me.columnwarnup = New Global.System.Data.DataColumn("warnup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwarnup)
            Me.columnwarndown = New Global.System.Data.DataColumn("warndown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwarndown)
            Me.columnRec = New Global.System.Data.DataColumn("Rec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec)
            Me.columnParRec = New Global.System.Data.DataColumn("ParRec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParRec)
            Me.columnrecPrice1 = New Global.System.Data.DataColumn("recPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecPrice1)
            Me.columnminPrice = New Global.System.Data.DataColumn("minPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminPrice)
            Me.columnRowIndex = New Global.System.Data.DataColumn("RowIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowIndex)
            Me.columniva = New Global.System.Data.DataColumn("iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniva)
            Me.columnreq = New Global.System.Data.DataColumn("req", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreq)
            Me.columndiscount1 = New Global.System.Data.DataColumn("discount1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount1)
            Me.columnMemberPrice = New Global.System.Data.DataColumn("MemberPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberPrice)
            Me.columnlsSerial = New Global.System.Data.DataColumn("lsSerial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlsSerial)
            Me.columninvoice = New Global.System.Data.DataColumn("invoice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnGoodsOrder = New Global.System.Data.DataColumn("GoodsOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoodsOrder)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntypeId}, true))
            Me.columntypeId.AllowDBNull = false
            Me.columntypeId.Unique = true
            Me.columntypeId.MaxLength = 25
            Me.columnParId.AllowDBNull = false
            Me.columnParId.MaxLength = 25
            Me.columnleveal.AllowDBNull = false
            Me.columnsonnum.AllowDBNull = false
            Me.columnsoncount.AllowDBNull = false
            Me.columnCanModify.AllowDBNull = false
            Me.columnCanModify.MaxLength = 1
            Me.columnUserCode.AllowDBNull = false
            Me.columnUserCode.MaxLength = 26
            Me.columnBarCode.AllowDBNull = false
            Me.columnBarCode.MaxLength = 30
            Me.columnFullName.AllowDBNull = false
            Me.columnFullName.MaxLength = 66
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 30
            Me.columnStandard.AllowDBNull = false
            Me.columnStandard.MaxLength = 120
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 20
            Me.columnArea.AllowDBNull = false
            Me.columnArea.MaxLength = 30
            Me.columnUnit1.AllowDBNull = false
            Me.columnUnit1.MaxLength = 8
            Me.columnUnit2.AllowDBNull = false
            Me.columnUnit2.MaxLength = 8
            Me.columnUnitRate1.AllowDBNull = false
            Me.columnUnitRate2.AllowDBNull = false
            Me.columnpreprice1.AllowDBNull = false
            Me.columnpreprice2.AllowDBNull = false
            Me.columnpreprice3.AllowDBNull = false
            Me.columnpreprice4.AllowDBNull = false
            Me.columnUsefulLifeMonth.AllowDBNull = false
            Me.columnUsefulLifeDay.AllowDBNull = false
            Me.columnComment.AllowDBNull = false
            Me.columnComment.MaxLength = 250
            Me.columnrecPrice.AllowDBNull = false
            Me.columndeleted.AllowDBNull = false
            Me.columncostmode.AllowDBNull = false
            Me.columnNamepy.AllowDBNull = false
            Me.columnNamepy.MaxLength = 66
            Me.columnwarnup.AllowDBNull = false
            Me.columnwarndown.AllowDBNull = false
            Me.columnRec.AutoIncrement = true
            Me.columnRec.AutoIncrementSeed = -1
            Me.columnRec.AutoIncrementStep = -1
            Me.columnRec.AllowDBNull = false
            Me.columnRec.ReadOnly = true
            Me.columnParRec.AllowDBNull = false
            Me.columnrecPrice1.AllowDBNull = false
            Me.columnminPrice.AllowDBNull = false
            Me.columnRowIndex.AllowDBNull = false
            Me.columniva.AllowDBNull = false
            Me.columnreq.AllowDBNull = false
            Me.columndiscount1.AllowDBNull = false
            Me.columnMemberPrice.AllowDBNull = false
            Me.columnlsSerial.AllowDBNull = false
            Me.columninvoice.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDataTable1Row() As DataTable1Row
            Return CType(Me.NewRow,DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataTable1RowChanged(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataTable1RowChanging(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataTable1RowDeleted(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataTable1RowDeleting(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As caldarixDataSet = New caldarixDataSet()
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
            attribute2.FixedValue = "DataTable1DataTable"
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class btypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablebtype As btypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebtype = CType(Me.Table,btypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property typeId() As String
            Get
                Return CType(Me(Me.tablebtype.typeIdColumn),String)
            End Get
            Set
                Me(Me.tablebtype.typeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parid() As String
            Get
                Return CType(Me(Me.tablebtype.paridColumn),String)
            End Get
            Set
                Me(Me.tablebtype.paridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leveal() As Short
            Get
                Return CType(Me(Me.tablebtype.levealColumn),Short)
            End Get
            Set
                Me(Me.tablebtype.levealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soncount() As Integer
            Get
                Return CType(Me(Me.tablebtype.soncountColumn),Integer)
            End Get
            Set
                Me(Me.tablebtype.soncountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sonnum() As Integer
            Get
                Return CType(Me(Me.tablebtype.sonnumColumn),Integer)
            End Get
            Set
                Me(Me.tablebtype.sonnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserCode() As String
            Get
                Return CType(Me(Me.tablebtype.UserCodeColumn),String)
            End Get
            Set
                Me(Me.tablebtype.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Return CType(Me(Me.tablebtype.FullNameColumn),String)
            End Get
            Set
                Me(Me.tablebtype.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablebtype.NameColumn),String)
            End Get
            Set
                Me(Me.tablebtype.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As String
            Get
                Return CType(Me(Me.tablebtype.AreaColumn),String)
            End Get
            Set
                Me(Me.tablebtype.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelAndAddress() As String
            Get
                Return CType(Me(Me.tablebtype.TelAndAddressColumn),String)
            End Get
            Set
                Me(Me.tablebtype.TelAndAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tablebtype.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tablebtype.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Person() As String
            Get
                Return CType(Me(Me.tablebtype.PersonColumn),String)
            End Get
            Set
                Me(Me.tablebtype.PersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxNumber() As String
            Get
                Return CType(Me(Me.tablebtype.TaxNumberColumn),String)
            End Get
            Set
                Me(Me.tablebtype.TaxNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankAndAcount() As String
            Get
                Return CType(Me(Me.tablebtype.BankAndAcountColumn),String)
            End Get
            Set
                Me(Me.tablebtype.BankAndAcountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comment() As String
            Get
                Return CType(Me(Me.tablebtype.CommentColumn),String)
            End Get
            Set
                Me(Me.tablebtype.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTotal() As Decimal
            Get
                Return CType(Me(Me.tablebtype.ARTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tablebtype.ARTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APTotal() As Decimal
            Get
                Return CType(Me(Me.tablebtype.APTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tablebtype.APTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTotal00() As Decimal
            Get
                Return CType(Me(Me.tablebtype.ARTotal00Column),Decimal)
            End Get
            Set
                Me(Me.tablebtype.ARTotal00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APTotal00() As Decimal
            Get
                Return CType(Me(Me.tablebtype.APTotal00Column),Decimal)
            End Get
            Set
                Me(Me.tablebtype.APTotal00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deleted() As Boolean
            Get
                Return CType(Me(Me.tablebtype.deletedColumn),Boolean)
            End Get
            Set
                Me(Me.tablebtype.deletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Namepy() As String
            Get
                Return CType(Me(Me.tablebtype.NamepyColumn),String)
            End Get
            Set
                Me(Me.tablebtype.NamepyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rec() As Integer
            Get
                Return CType(Me(Me.tablebtype.RecColumn),Integer)
            End Get
            Set
                Me(Me.tablebtype.RecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParRec() As Integer
            Get
                Return CType(Me(Me.tablebtype.ParRecColumn),Integer)
            End Get
            Set
                Me(Me.tablebtype.ParRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property R_WARNUP() As Decimal
            Get
                Return CType(Me(Me.tablebtype.R_WARNUPColumn),Decimal)
            End Get
            Set
                Me(Me.tablebtype.R_WARNUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_WARNUP() As Decimal
            Get
                Return CType(Me(Me.tablebtype.P_WARNUPColumn),Decimal)
            End Get
            Set
                Me(Me.tablebtype.P_WARNUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaTypeID() As String
            Get
                Return CType(Me(Me.tablebtype.AreaTypeIDColumn),String)
            End Get
            Set
                Me(Me.tablebtype.AreaTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tablebtype.FaxColumn),String)
            End Get
            Set
                Me(Me.tablebtype.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKQX() As Integer
            Get
                Return CType(Me(Me.tablebtype.SKQXColumn),Integer)
            End Get
            Set
                Me(Me.tablebtype.SKQXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sendgoods00() As Decimal
            Get
                Return CType(Me(Me.tablebtype.sendgoods00Column),Decimal)
            End Get
            Set
                Me(Me.tablebtype.sendgoods00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sendgoods() As Decimal
            Get
                Return CType(Me(Me.tablebtype.sendgoodsColumn),Decimal)
            End Get
            Set
                Me(Me.tablebtype.sendgoodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sendgoodsj00() As Decimal
            Get
                Return CType(Me(Me.tablebtype.sendgoodsj00Column),Decimal)
            End Get
            Set
                Me(Me.tablebtype.sendgoodsj00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sendgoodsj() As Decimal
            Get
                Return CType(Me(Me.tablebtype.sendgoodsjColumn),Decimal)
            End Get
            Set
                Me(Me.tablebtype.sendgoodsjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ROWINDEX() As Integer
            Get
                Return CType(Me(Me.tablebtype.ROWINDEXColumn),Integer)
            End Get
            Set
                Me(Me.tablebtype.ROWINDEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regimen() As String
            Get
                Return CType(Me(Me.tablebtype.regimenColumn),String)
            End Get
            Set
                Me(Me.tablebtype.regimenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lreq() As Boolean
            Get
                Return CType(Me(Me.tablebtype.lreqColumn),Boolean)
            End Get
            Set
                Me(Me.tablebtype.lreqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChangeDay() As Integer
            Get
                Return CType(Me(Me.tablebtype.ChangeDayColumn),Integer)
            End Get
            Set
                Me(Me.tablebtype.ChangeDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChangeRate() As Decimal
            Get
                Return CType(Me(Me.tablebtype.ChangeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablebtype.ChangeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceType() As Integer
            Get
                Return CType(Me(Me.tablebtype.PriceTypeColumn),Integer)
            End Get
            Set
                Me(Me.tablebtype.PriceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMail() As String
            Get
                Return CType(Me(Me.tablebtype.EMailColumn),String)
            End Get
            Set
                Me(Me.tablebtype.EMailColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ptypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableptype As ptypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableptype = CType(Me.Table,ptypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property typeId() As String
            Get
                Return CType(Me(Me.tableptype.typeIdColumn),String)
            End Get
            Set
                Me(Me.tableptype.typeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParId() As String
            Get
                Return CType(Me(Me.tableptype.ParIdColumn),String)
            End Get
            Set
                Me(Me.tableptype.ParIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leveal() As Short
            Get
                Return CType(Me(Me.tableptype.levealColumn),Short)
            End Get
            Set
                Me(Me.tableptype.levealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sonnum() As Integer
            Get
                Return CType(Me(Me.tableptype.sonnumColumn),Integer)
            End Get
            Set
                Me(Me.tableptype.sonnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soncount() As Integer
            Get
                Return CType(Me(Me.tableptype.soncountColumn),Integer)
            End Get
            Set
                Me(Me.tableptype.soncountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanModify() As String
            Get
                Return CType(Me(Me.tableptype.CanModifyColumn),String)
            End Get
            Set
                Me(Me.tableptype.CanModifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserCode() As String
            Get
                Return CType(Me(Me.tableptype.UserCodeColumn),String)
            End Get
            Set
                Me(Me.tableptype.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarCode() As String
            Get
                Return CType(Me(Me.tableptype.BarCodeColumn),String)
            End Get
            Set
                Me(Me.tableptype.BarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Return CType(Me(Me.tableptype.FullNameColumn),String)
            End Get
            Set
                Me(Me.tableptype.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableptype.NameColumn),String)
            End Get
            Set
                Me(Me.tableptype.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Standard() As String
            Get
                Return CType(Me(Me.tableptype.StandardColumn),String)
            End Get
            Set
                Me(Me.tableptype.StandardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableptype.TypeColumn),String)
            End Get
            Set
                Me(Me.tableptype.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As String
            Get
                Return CType(Me(Me.tableptype.AreaColumn),String)
            End Get
            Set
                Me(Me.tableptype.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit1() As String
            Get
                Return CType(Me(Me.tableptype.Unit1Column),String)
            End Get
            Set
                Me(Me.tableptype.Unit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit2() As String
            Get
                Return CType(Me(Me.tableptype.Unit2Column),String)
            End Get
            Set
                Me(Me.tableptype.Unit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitRate1() As Decimal
            Get
                Return CType(Me(Me.tableptype.UnitRate1Column),Decimal)
            End Get
            Set
                Me(Me.tableptype.UnitRate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitRate2() As Decimal
            Get
                Return CType(Me(Me.tableptype.UnitRate2Column),Decimal)
            End Get
            Set
                Me(Me.tableptype.UnitRate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preprice1() As Decimal
            Get
                Return CType(Me(Me.tableptype.preprice1Column),Decimal)
            End Get
            Set
                Me(Me.tableptype.preprice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preprice2() As Decimal
            Get
                Return CType(Me(Me.tableptype.preprice2Column),Decimal)
            End Get
            Set
                Me(Me.tableptype.preprice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preprice3() As Decimal
            Get
                Return CType(Me(Me.tableptype.preprice3Column),Decimal)
            End Get
            Set
                Me(Me.tableptype.preprice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preprice4() As Decimal
            Get
                Return CType(Me(Me.tableptype.preprice4Column),Decimal)
            End Get
            Set
                Me(Me.tableptype.preprice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsefulLifeMonth() As Short
            Get
                Return CType(Me(Me.tableptype.UsefulLifeMonthColumn),Short)
            End Get
            Set
                Me(Me.tableptype.UsefulLifeMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsefulLifeDay() As Short
            Get
                Return CType(Me(Me.tableptype.UsefulLifeDayColumn),Short)
            End Get
            Set
                Me(Me.tableptype.UsefulLifeDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comment() As String
            Get
                Return CType(Me(Me.tableptype.CommentColumn),String)
            End Get
            Set
                Me(Me.tableptype.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recPrice() As Decimal
            Get
                Return CType(Me(Me.tableptype.recPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableptype.recPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deleted() As Boolean
            Get
                Return CType(Me(Me.tableptype.deletedColumn),Boolean)
            End Get
            Set
                Me(Me.tableptype.deletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property costmode() As Integer
            Get
                Return CType(Me(Me.tableptype.costmodeColumn),Integer)
            End Get
            Set
                Me(Me.tableptype.costmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Namepy() As String
            Get
                Return CType(Me(Me.tableptype.NamepyColumn),String)
            End Get
            Set
                Me(Me.tableptype.NamepyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property warnup() As Decimal
            Get
                Return CType(Me(Me.tableptype.warnupColumn),Decimal)
            End Get
            Set
                Me(Me.tableptype.warnupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property warndown() As Decimal
            Get
                Return CType(Me(Me.tableptype.warndownColumn),Decimal)
            End Get
            Set
                Me(Me.tableptype.warndownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rec() As Integer
            Get
                Return CType(Me(Me.tableptype.RecColumn),Integer)
            End Get
            Set
                Me(Me.tableptype.RecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParRec() As Integer
            Get
                Return CType(Me(Me.tableptype.ParRecColumn),Integer)
            End Get
            Set
                Me(Me.tableptype.ParRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recPrice1() As Decimal
            Get
                Return CType(Me(Me.tableptype.recPrice1Column),Decimal)
            End Get
            Set
                Me(Me.tableptype.recPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property minPrice() As Decimal
            Get
                Return CType(Me(Me.tableptype.minPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableptype.minPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RowIndex() As Integer
            Get
                Return CType(Me(Me.tableptype.RowIndexColumn),Integer)
            End Get
            Set
                Me(Me.tableptype.RowIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As Decimal
            Get
                Return CType(Me(Me.tableptype.ivaColumn),Decimal)
            End Get
            Set
                Me(Me.tableptype.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property req() As Decimal
            Get
                Return CType(Me(Me.tableptype.reqColumn),Decimal)
            End Get
            Set
                Me(Me.tableptype.reqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount1() As Decimal
            Get
                Return CType(Me(Me.tableptype.discount1Column),Decimal)
            End Get
            Set
                Me(Me.tableptype.discount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberPrice() As Decimal
            Get
                Return CType(Me(Me.tableptype.MemberPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableptype.MemberPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lsSerial() As Integer
            Get
                Return CType(Me(Me.tableptype.lsSerialColumn),Integer)
            End Get
            Set
                Me(Me.tableptype.lsSerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice() As Decimal
            Get
                Return CType(Me(Me.tableptype.invoiceColumn),Decimal)
            End Get
            Set
                Me(Me.tableptype.invoiceColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDataTable1 As DataTable1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable1 = CType(Me.Table,DataTable1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property typeId() As String
            Get
                Return CType(Me(Me.tableDataTable1.typeIdColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.typeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParId() As String
            Get
                Return CType(Me(Me.tableDataTable1.ParIdColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.ParIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leveal() As Short
            Get
                Return CType(Me(Me.tableDataTable1.levealColumn),Short)
            End Get
            Set
                Me(Me.tableDataTable1.levealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sonnum() As Integer
            Get
                Return CType(Me(Me.tableDataTable1.sonnumColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable1.sonnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soncount() As Integer
            Get
                Return CType(Me(Me.tableDataTable1.soncountColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable1.soncountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanModify() As String
            Get
                Return CType(Me(Me.tableDataTable1.CanModifyColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.CanModifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserCode() As String
            Get
                Return CType(Me(Me.tableDataTable1.UserCodeColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.UserCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarCode() As String
            Get
                Return CType(Me(Me.tableDataTable1.BarCodeColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.BarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Return CType(Me(Me.tableDataTable1.FullNameColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableDataTable1.NameColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Standard() As String
            Get
                Return CType(Me(Me.tableDataTable1.StandardColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.StandardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableDataTable1.TypeColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As String
            Get
                Return CType(Me(Me.tableDataTable1.AreaColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit1() As String
            Get
                Return CType(Me(Me.tableDataTable1.Unit1Column),String)
            End Get
            Set
                Me(Me.tableDataTable1.Unit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit2() As String
            Get
                Return CType(Me(Me.tableDataTable1.Unit2Column),String)
            End Get
            Set
                Me(Me.tableDataTable1.Unit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitRate1() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.UnitRate1Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.UnitRate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitRate2() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.UnitRate2Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.UnitRate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preprice1() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.preprice1Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.preprice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preprice2() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.preprice2Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.preprice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preprice3() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.preprice3Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.preprice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preprice4() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.preprice4Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.preprice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsefulLifeMonth() As Short
            Get
                Return CType(Me(Me.tableDataTable1.UsefulLifeMonthColumn),Short)
            End Get
            Set
                Me(Me.tableDataTable1.UsefulLifeMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsefulLifeDay() As Short
            Get
                Return CType(Me(Me.tableDataTable1.UsefulLifeDayColumn),Short)
            End Get
            Set
                Me(Me.tableDataTable1.UsefulLifeDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comment() As String
            Get
                Return CType(Me(Me.tableDataTable1.CommentColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recPrice() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.recPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.recPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deleted() As Boolean
            Get
                Return CType(Me(Me.tableDataTable1.deletedColumn),Boolean)
            End Get
            Set
                Me(Me.tableDataTable1.deletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property costmode() As Integer
            Get
                Return CType(Me(Me.tableDataTable1.costmodeColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable1.costmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Namepy() As String
            Get
                Return CType(Me(Me.tableDataTable1.NamepyColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.NamepyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property warnup() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.warnupColumn),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.warnupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property warndown() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.warndownColumn),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.warndownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rec() As Integer
            Get
                Return CType(Me(Me.tableDataTable1.RecColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable1.RecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParRec() As Integer
            Get
                Return CType(Me(Me.tableDataTable1.ParRecColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable1.ParRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recPrice1() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.recPrice1Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.recPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property minPrice() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.minPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.minPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RowIndex() As Integer
            Get
                Return CType(Me(Me.tableDataTable1.RowIndexColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable1.RowIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.ivaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property req() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.reqColumn),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.reqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount1() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.discount1Column),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.discount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MemberPrice() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.MemberPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.MemberPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lsSerial() As Integer
            Get
                Return CType(Me(Me.tableDataTable1.lsSerialColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable1.lsSerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice() As Decimal
            Get
                Return CType(Me(Me.tableDataTable1.invoiceColumn),Decimal)
            End Get
            Set
                Me(Me.tableDataTable1.invoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.QtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""DataTable1""中列""Qty""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoodsOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.GoodsOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""DataTable1""中列""GoodsOrder""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.GoodsOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""DataTable1""中列""Total""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tableDataTable1.QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoodsOrderNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.GoodsOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoodsOrderNull()
            Me(Me.tableDataTable1.GoodsOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableDataTable1.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class btypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As btypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As btypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As btypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ptypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ptypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ptypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ptypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataTable1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataTable1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
