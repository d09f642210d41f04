Namespace caldarixDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesi"& _ 
        "gner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable1TableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _transaction As System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DataTable1"
            tableMapping.ColumnMappings.Add("typeId", "typeId")
            tableMapping.ColumnMappings.Add("ParId", "ParId")
            tableMapping.ColumnMappings.Add("leveal", "leveal")
            tableMapping.ColumnMappings.Add("sonnum", "sonnum")
            tableMapping.ColumnMappings.Add("soncount", "soncount")
            tableMapping.ColumnMappings.Add("CanModify", "CanModify")
            tableMapping.ColumnMappings.Add("UserCode", "UserCode")
            tableMapping.ColumnMappings.Add("BarCode", "BarCode")
            tableMapping.ColumnMappings.Add("FullName", "FullName")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Standard", "Standard")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("Area", "Area")
            tableMapping.ColumnMappings.Add("Unit1", "Unit1")
            tableMapping.ColumnMappings.Add("Unit2", "Unit2")
            tableMapping.ColumnMappings.Add("UnitRate1", "UnitRate1")
            tableMapping.ColumnMappings.Add("UnitRate2", "UnitRate2")
            tableMapping.ColumnMappings.Add("preprice1", "preprice1")
            tableMapping.ColumnMappings.Add("preprice2", "preprice2")
            tableMapping.ColumnMappings.Add("preprice3", "preprice3")
            tableMapping.ColumnMappings.Add("preprice4", "preprice4")
            tableMapping.ColumnMappings.Add("UsefulLifeMonth", "UsefulLifeMonth")
            tableMapping.ColumnMappings.Add("UsefulLifeDay", "UsefulLifeDay")
            tableMapping.ColumnMappings.Add("Comment", "Comment")
            tableMapping.ColumnMappings.Add("recPrice", "recPrice")
            tableMapping.ColumnMappings.Add("deleted", "deleted")
            tableMapping.ColumnMappings.Add("costmode", "costmode")
            tableMapping.ColumnMappings.Add("Namepy", "Namepy")
            tableMapping.ColumnMappings.Add("warnup", "warnup")
            tableMapping.ColumnMappings.Add("warndown", "warndown")
            tableMapping.ColumnMappings.Add("Rec", "Rec")
            tableMapping.ColumnMappings.Add("ParRec", "ParRec")
            tableMapping.ColumnMappings.Add("recPrice1", "recPrice1")
            tableMapping.ColumnMappings.Add("minPrice", "minPrice")
            tableMapping.ColumnMappings.Add("RowIndex", "RowIndex")
            tableMapping.ColumnMappings.Add("iva", "iva")
            tableMapping.ColumnMappings.Add("req", "req")
            tableMapping.ColumnMappings.Add("discount1", "discount1")
            tableMapping.ColumnMappings.Add("MemberPrice", "MemberPrice")
            tableMapping.ColumnMappings.Add("lsSerial", "lsSerial")
            tableMapping.ColumnMappings.Add("invoice", "invoice")
            tableMapping.ColumnMappings.Add("Qty", "Qty")
            tableMapping.ColumnMappings.Add("GoodsOrder", "GoodsOrder")
            tableMapping.ColumnMappings.Add("Total", "Total")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.caldarixConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT   ptype.typeId, ptype.ParId, ptype.leveal, ptype.sonnum, ptype.soncount, pt"& _ 
                "ype.CanModify, ptype.UserCode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.BarCode, ptype.FullName, ptype.Name, ptype.Standard, ptype.Type, ptype.Are"& _ 
                "a, ptype.Unit1, ptype.Unit2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.UnitRate1, ptype.UnitRate2, ptype.preprice1, ptype.preprice2, ptype.preprice"& _ 
                "3, ptype.preprice4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.UsefulLifeMonth, ptype.UsefulLifeDay, ptype.Comment, ptype.recPrice, ptype"& _ 
                ".deleted, ptype.costmode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.Namepy, ptype.warnup, ptype.warndown, ptype.Rec, ptype.ParRec, ptype.recPri"& _ 
                "ce1, ptype.minPrice, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.RowIndex, ptype.iva, ptype.req, ptype.discount1, ptype.MemberPrice, ptype."& _ 
                "lsSerial, ptype.invoice, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               "& _ 
                " GoodsStocks.Qty, GoodsStocks.GoodsOrder, GoodsStocks.Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM"& _ 
                "      ptype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "GoodsStocks ON ptype.typeId = GoodsStocks.PtypeId"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT   ptype.typeId, ptype.ParId, ptype.leveal, ptype.sonnum, ptype.soncount, pt"& _ 
                "ype.CanModify, ptype.UserCode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.BarCode, ptype.FullName, ptype.Name, ptype.Standard, ptype.Type, ptype.Are"& _ 
                "a, ptype.Unit1, ptype.Unit2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.UnitRate1, ptype.UnitRate2, ptype.preprice1, ptype.preprice2, ptype.preprice"& _ 
                "3, ptype.preprice4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.UsefulLifeMonth, ptype.UsefulLifeDay, ptype.Comment, ptype.recPrice, ptype"& _ 
                ".deleted, ptype.costmode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.Namepy, ptype.warnup, ptype.warndown, ptype.Rec, ptype.ParRec, ptype.recPri"& _ 
                "ce1, ptype.minPrice, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "ptype.RowIndex, ptype.iva, ptype.req, ptype.discount1, ptype.MemberPrice, ptype."& _ 
                "lsSerial, ptype.invoice, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               "& _ 
                " GoodsStocks.Qty, GoodsStocks.GoodsOrder, GoodsStocks.Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM"& _ 
                "      ptype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "GoodsStocks ON ptype.typeId = GoodsStocks.PtypeId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (pt"& _ 
                "ype.UserCode LIKE @SQL) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                (ptype.BarC"& _ 
                "ode LIKE @SQL)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@SQL", System.Data.SqlDbType.VarChar, 26, System.Data.ParameterDirection.Input, CByte(0), CByte(0), "UserCode", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As caldarixDataSet.DataTable1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As caldarixDataSet.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As caldarixDataSet.DataTable1DataTable = New caldarixDataSet.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As caldarixDataSet.DataTable1DataTable, ByVal SQL As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (SQL Is Nothing) Then
                Throw New System.ArgumentNullException("SQL")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SQL,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal SQL As String) As caldarixDataSet.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (SQL Is Nothing) Then
                Throw New System.ArgumentNullException("SQL")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SQL,String)
            End If
            Dim dataTable As caldarixDataSet.DataTable1DataTable = New caldarixDataSet.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
