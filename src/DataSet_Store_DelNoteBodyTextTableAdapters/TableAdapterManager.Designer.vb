Option Strict Off
Option Explicit On

Namespace DataSet_Store_DelNoteBodyTextTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _delNoteBodytext1TableAdapter As DelNoteBodytext1TableAdapter
        
        Private _delNoteBodytext2TableAdapter As DelNoteBodytext2TableAdapter
        
        Private _delNoteBodytext3TableAdapter As DelNoteBodytext3TableAdapter
        
        Private _delNoteBodytext4TableAdapter As DelNoteBodytext4TableAdapter
        
        Private _delNoteBodytext5TableAdapter As DelNoteBodytext5TableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteBodytext1TableAdapter() As DelNoteBodytext1TableAdapter
            Get
                Return Me._delNoteBodytext1TableAdapter
            End Get
            Set
                Me._delNoteBodytext1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteBodytext2TableAdapter() As DelNoteBodytext2TableAdapter
            Get
                Return Me._delNoteBodytext2TableAdapter
            End Get
            Set
                Me._delNoteBodytext2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteBodytext3TableAdapter() As DelNoteBodytext3TableAdapter
            Get
                Return Me._delNoteBodytext3TableAdapter
            End Get
            Set
                Me._delNoteBodytext3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteBodytext4TableAdapter() As DelNoteBodytext4TableAdapter
            Get
                Return Me._delNoteBodytext4TableAdapter
            End Get
            Set
                Me._delNoteBodytext4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelNoteBodytext5TableAdapter() As DelNoteBodytext5TableAdapter
            Get
                Return Me._delNoteBodytext5TableAdapter
            End Get
            Set
                Me._delNoteBodytext5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._delNoteBodytext1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._delNoteBodytext1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._delNoteBodytext1TableAdapter.Connection
                End If
                If ((Not (Me._delNoteBodytext2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._delNoteBodytext2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._delNoteBodytext2TableAdapter.Connection
                End If
                If ((Not (Me._delNoteBodytext3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._delNoteBodytext3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._delNoteBodytext3TableAdapter.Connection
                End If
                If ((Not (Me._delNoteBodytext4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._delNoteBodytext4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._delNoteBodytext4TableAdapter.Connection
                End If
                If ((Not (Me._delNoteBodytext5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._delNoteBodytext5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._delNoteBodytext5TableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Sends the rows of the given state of each table to its TableAdapter.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateRows(ByVal dataSet As DataSet_Store_DelNoteBodyText, ByVal rowState As Global.System.Data.DataViewRowState, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._delNoteBodytext1TableAdapter) Is Nothing) Then
                Dim delNoteBodytext1Rows() As Global.System.Data.DataRow = dataSet.DelNoteBodytext1.[Select](Nothing, Nothing, rowState)
                If (0 < delNoteBodytext1Rows.Length) Then
                    result = (result + Me._delNoteBodytext1TableAdapter.Update(delNoteBodytext1Rows))
                    allChangedRows.AddRange(delNoteBodytext1Rows)
                End If
            End If
            If (Not (Me._delNoteBodytext2TableAdapter) Is Nothing) Then
                Dim delNoteBodytext2Rows() As Global.System.Data.DataRow = dataSet.DelNoteBodytext2.[Select](Nothing, Nothing, rowState)
                If (0 < delNoteBodytext2Rows.Length) Then
                    result = (result + Me._delNoteBodytext2TableAdapter.Update(delNoteBodytext2Rows))
                    allChangedRows.AddRange(delNoteBodytext2Rows)
                End If
            End If
            If (Not (Me._delNoteBodytext3TableAdapter) Is Nothing) Then
                Dim delNoteBodytext3Rows() As Global.System.Data.DataRow = dataSet.DelNoteBodytext3.[Select](Nothing, Nothing, rowState)
                If (0 < delNoteBodytext3Rows.Length) Then
                    result = (result + Me._delNoteBodytext3TableAdapter.Update(delNoteBodytext3Rows))
                    allChangedRows.AddRange(delNoteBodytext3Rows)
                End If
            End If
            If (Not (Me._delNoteBodytext4TableAdapter) Is Nothing) Then
                Dim delNoteBodytext4Rows() As Global.System.Data.DataRow = dataSet.DelNoteBodytext4.[Select](Nothing, Nothing, rowState)
                If (0 < delNoteBodytext4Rows.Length) Then
                    result = (result + Me._delNoteBodytext4TableAdapter.Update(delNoteBodytext4Rows))
                    allChangedRows.AddRange(delNoteBodytext4Rows)
                End If
            End If
            If (Not (Me._delNoteBodytext5TableAdapter) Is Nothing) Then
                Dim delNoteBodytext5Rows() As Global.System.Data.DataRow = dataSet.DelNoteBodytext5.[Select](Nothing, Nothing, rowState)
                If (0 < delNoteBodytext5Rows.Length) Then
                    result = (result + Me._delNoteBodytext5TableAdapter.Update(delNoteBodytext5Rows))
                    allChangedRows.AddRange(delNoteBodytext5Rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DataSet_Store_DelNoteBodyText) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot start. The current data connection does not support transactions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                ' ---- Prepare for update -----------
                '
                If (Not (Me._delNoteBodytext1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._delNoteBodytext1TableAdapter, Me._delNoteBodytext1TableAdapter.Connection)
                    Me._delNoteBodytext1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._delNoteBodytext1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._delNoteBodytext1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._delNoteBodytext1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._delNoteBodytext2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._delNoteBodytext2TableAdapter, Me._delNoteBodytext2TableAdapter.Connection)
                    Me._delNoteBodytext2TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._delNoteBodytext2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._delNoteBodytext2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._delNoteBodytext2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._delNoteBodytext3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._delNoteBodytext3TableAdapter, Me._delNoteBodytext3TableAdapter.Connection)
                    Me._delNoteBodytext3TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._delNoteBodytext3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._delNoteBodytext3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._delNoteBodytext3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._delNoteBodytext4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._delNoteBodytext4TableAdapter, Me._delNoteBodytext4TableAdapter.Connection)
                    Me._delNoteBodytext4TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._delNoteBodytext4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._delNoteBodytext4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._delNoteBodytext4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._delNoteBodytext5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._delNoteBodytext5TableAdapter, Me._delNoteBodytext5TableAdapter.Connection)
                    Me._delNoteBodytext5TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._delNoteBodytext5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._delNoteBodytext5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._delNoteBodytext5TableAdapter.Adapter)
                    End If
                End If
                ' 
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent, allChangedRows))
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added, allChangedRows))
                Else
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added, allChangedRows))
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent, allChangedRows))
                End If
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Deleted, allChangedRows))
                ' 
                '---- Commit updates -----------
                '
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In allChangedRows
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                ' ---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._delNoteBodytext1TableAdapter) Is Nothing) Then
                    Me._delNoteBodytext1TableAdapter.Connection = CType(revertConnections(Me._delNoteBodytext1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._delNoteBodytext2TableAdapter) Is Nothing) Then
                    Me._delNoteBodytext2TableAdapter.Connection = CType(revertConnections(Me._delNoteBodytext2TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._delNoteBodytext3TableAdapter) Is Nothing) Then
                    Me._delNoteBodytext3TableAdapter.Connection = CType(revertConnections(Me._delNoteBodytext3TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._delNoteBodytext4TableAdapter) Is Nothing) Then
                    Me._delNoteBodytext4TableAdapter.Connection = CType(revertConnections(Me._delNoteBodytext4TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._delNoteBodytext5TableAdapter) Is Nothing) Then
                    Me._delNoteBodytext5TableAdapter.Connection = CType(revertConnections(Me._delNoteBodytext5TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._delNoteBodytext5TableAdapter.Transaction = Nothing
                End If
                For Each adapter As Global.System.Data.Common.DataAdapter In adaptersWithAcceptChangesDuringUpdate
                    adapter.AcceptChangesDuringUpdate = true
                Next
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
