Namespace caldarixDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _btypeTableAdapter As btypeTableAdapter
        
        Private _ptypeTableAdapter As ptypeTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property btypeTableAdapter() As btypeTableAdapter
            Get
                Return Me._btypeTableAdapter
            End Get
            Set
                Me._btypeTableAdapter = value
            End Set
        End Property
        
        Public Property ptypeTableAdapter() As ptypeTableAdapter
            Get
                Return Me._ptypeTableAdapter
            End Get
            Set
                Me._ptypeTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._btypeTableAdapter) Is Nothing) AndAlso (Not (Me._btypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._btypeTableAdapter.Connection
                End If
                If ((Not (Me._ptypeTableAdapter) Is Nothing) AndAlso (Not (Me._ptypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ptypeTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Saves the changed rows of every table that has an adapter, in one transaction: added, changed and
        '''deleted rows in the order UpdateOrder gives.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As caldarixDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.SqlClient.SqlConnection = CType(Me.Connection, Global.System.Data.SqlClient.SqlConnection)
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Closed) = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.SqlClient.SqlTransaction = workConnection.BeginTransaction
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = dataSet.Copy
            End If
            Dim states() As Global.System.Data.DataRowState
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                states = New Global.System.Data.DataRowState() {Global.System.Data.DataRowState.Modified, Global.System.Data.DataRowState.Added, Global.System.Data.DataRowState.Deleted}
            Else
                states = New Global.System.Data.DataRowState() {Global.System.Data.DataRowState.Added, Global.System.Data.DataRowState.Modified, Global.System.Data.DataRowState.Deleted}
            End If
            Dim result As Integer = 0
            Try
                If (Not (Me._btypeTableAdapter) Is Nothing) Then
                    Me._btypeTableAdapter.Connection = workConnection
                    Me._btypeTableAdapter.Transaction = workTransaction
                End If
                If (Not (Me._ptypeTableAdapter) Is Nothing) Then
                    Me._ptypeTableAdapter.Connection = workConnection
                    Me._ptypeTableAdapter.Transaction = workTransaction
                End If
                For Each state As Global.System.Data.DataRowState In states
                    If (Not (Me._btypeTableAdapter) Is Nothing) Then
                        Dim rows() As Global.System.Data.DataRow = dataSet.btype.Select(Nothing, Nothing, state)
                        If (rows.Length > 0) Then
                            result = (result + Me._btypeTableAdapter.Update(rows))
                        End If
                    End If
                    If (Not (Me._ptypeTableAdapter) Is Nothing) Then
                        Dim rows() As Global.System.Data.DataRow = dataSet.ptype.Select(Nothing, Nothing, state)
                        If (rows.Length > 0) Then
                            result = (result + Me._ptypeTableAdapter.Update(rows))
                        End If
                    End If
                Next
                workTransaction.Commit
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
