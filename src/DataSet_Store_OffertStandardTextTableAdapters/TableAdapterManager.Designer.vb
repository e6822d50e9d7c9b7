Option Strict Off
Option Explicit On

Namespace DataSet_Store_OffertStandardTextTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _offertBodytext1TableAdapter As OffertBodytext1TableAdapter
        
        Private _offertBodytext2TableAdapter As OffertBodytext2TableAdapter
        
        Private _offertBodytext3TableAdapter As OffertBodytext3TableAdapter
        
        Private _offertBodytext4TableAdapter As OffertBodytext4TableAdapter
        
        Private _offertBodytext5TableAdapter As OffertBodytext5TableAdapter
        
        Private _offertIntroductionTableAdapter As OffertIntroductionTableAdapter
        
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
        Public Property OffertBodytext1TableAdapter() As OffertBodytext1TableAdapter
            Get
                Return Me._offertBodytext1TableAdapter
            End Get
            Set
                Me._offertBodytext1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertBodytext2TableAdapter() As OffertBodytext2TableAdapter
            Get
                Return Me._offertBodytext2TableAdapter
            End Get
            Set
                Me._offertBodytext2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertBodytext3TableAdapter() As OffertBodytext3TableAdapter
            Get
                Return Me._offertBodytext3TableAdapter
            End Get
            Set
                Me._offertBodytext3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertBodytext4TableAdapter() As OffertBodytext4TableAdapter
            Get
                Return Me._offertBodytext4TableAdapter
            End Get
            Set
                Me._offertBodytext4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertBodytext5TableAdapter() As OffertBodytext5TableAdapter
            Get
                Return Me._offertBodytext5TableAdapter
            End Get
            Set
                Me._offertBodytext5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffertIntroductionTableAdapter() As OffertIntroductionTableAdapter
            Get
                Return Me._offertIntroductionTableAdapter
            End Get
            Set
                Me._offertIntroductionTableAdapter = value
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
                If ((Not (Me._offertBodytext1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._offertBodytext1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._offertBodytext1TableAdapter.Connection
                End If
                If ((Not (Me._offertBodytext2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._offertBodytext2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._offertBodytext2TableAdapter.Connection
                End If
                If ((Not (Me._offertBodytext3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._offertBodytext3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._offertBodytext3TableAdapter.Connection
                End If
                If ((Not (Me._offertBodytext4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._offertBodytext4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._offertBodytext4TableAdapter.Connection
                End If
                If ((Not (Me._offertBodytext5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._offertBodytext5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._offertBodytext5TableAdapter.Connection
                End If
                If ((Not (Me._offertIntroductionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._offertIntroductionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._offertIntroductionTableAdapter.Connection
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
        Private Function UpdateRows(ByVal dataSet As DataSet_Store_OffertStandardText, ByVal rowState As Global.System.Data.DataViewRowState, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._offertBodytext1TableAdapter) Is Nothing) Then
                Dim offertBodytext1Rows() As Global.System.Data.DataRow = dataSet.OffertBodytext1.[Select](Nothing, Nothing, rowState)
                If (0 < offertBodytext1Rows.Length) Then
                    result = (result + Me._offertBodytext1TableAdapter.Update(offertBodytext1Rows))
                    allChangedRows.AddRange(offertBodytext1Rows)
                End If
            End If
            If (Not (Me._offertBodytext2TableAdapter) Is Nothing) Then
                Dim offertBodytext2Rows() As Global.System.Data.DataRow = dataSet.OffertBodytext2.[Select](Nothing, Nothing, rowState)
                If (0 < offertBodytext2Rows.Length) Then
                    result = (result + Me._offertBodytext2TableAdapter.Update(offertBodytext2Rows))
                    allChangedRows.AddRange(offertBodytext2Rows)
                End If
            End If
            If (Not (Me._offertBodytext3TableAdapter) Is Nothing) Then
                Dim offertBodytext3Rows() As Global.System.Data.DataRow = dataSet.OffertBodytext3.[Select](Nothing, Nothing, rowState)
                If (0 < offertBodytext3Rows.Length) Then
                    result = (result + Me._offertBodytext3TableAdapter.Update(offertBodytext3Rows))
                    allChangedRows.AddRange(offertBodytext3Rows)
                End If
            End If
            If (Not (Me._offertBodytext4TableAdapter) Is Nothing) Then
                Dim offertBodytext4Rows() As Global.System.Data.DataRow = dataSet.OffertBodytext4.[Select](Nothing, Nothing, rowState)
                If (0 < offertBodytext4Rows.Length) Then
                    result = (result + Me._offertBodytext4TableAdapter.Update(offertBodytext4Rows))
                    allChangedRows.AddRange(offertBodytext4Rows)
                End If
            End If
            If (Not (Me._offertBodytext5TableAdapter) Is Nothing) Then
                Dim offertBodytext5Rows() As Global.System.Data.DataRow = dataSet.OffertBodytext5.[Select](Nothing, Nothing, rowState)
                If (0 < offertBodytext5Rows.Length) Then
                    result = (result + Me._offertBodytext5TableAdapter.Update(offertBodytext5Rows))
                    allChangedRows.AddRange(offertBodytext5Rows)
                End If
            End If
            If (Not (Me._offertIntroductionTableAdapter) Is Nothing) Then
                Dim offertIntroductionRows() As Global.System.Data.DataRow = dataSet.OffertIntroduction.[Select](Nothing, Nothing, rowState)
                If (0 < offertIntroductionRows.Length) Then
                    result = (result + Me._offertIntroductionTableAdapter.Update(offertIntroductionRows))
                    allChangedRows.AddRange(offertIntroductionRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DataSet_Store_OffertStandardText) As Integer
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
                If (Not (Me._offertBodytext1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._offertBodytext1TableAdapter, Me._offertBodytext1TableAdapter.Connection)
                    Me._offertBodytext1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._offertBodytext1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._offertBodytext1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._offertBodytext1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._offertBodytext2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._offertBodytext2TableAdapter, Me._offertBodytext2TableAdapter.Connection)
                    Me._offertBodytext2TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._offertBodytext2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._offertBodytext2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._offertBodytext2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._offertBodytext3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._offertBodytext3TableAdapter, Me._offertBodytext3TableAdapter.Connection)
                    Me._offertBodytext3TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._offertBodytext3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._offertBodytext3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._offertBodytext3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._offertBodytext4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._offertBodytext4TableAdapter, Me._offertBodytext4TableAdapter.Connection)
                    Me._offertBodytext4TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._offertBodytext4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._offertBodytext4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._offertBodytext4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._offertBodytext5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._offertBodytext5TableAdapter, Me._offertBodytext5TableAdapter.Connection)
                    Me._offertBodytext5TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._offertBodytext5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._offertBodytext5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._offertBodytext5TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._offertIntroductionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._offertIntroductionTableAdapter, Me._offertIntroductionTableAdapter.Connection)
                    Me._offertIntroductionTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._offertIntroductionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._offertIntroductionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._offertIntroductionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._offertIntroductionTableAdapter.Adapter)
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
                If (Not (Me._offertBodytext1TableAdapter) Is Nothing) Then
                    Me._offertBodytext1TableAdapter.Connection = CType(revertConnections(Me._offertBodytext1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._offertBodytext2TableAdapter) Is Nothing) Then
                    Me._offertBodytext2TableAdapter.Connection = CType(revertConnections(Me._offertBodytext2TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._offertBodytext3TableAdapter) Is Nothing) Then
                    Me._offertBodytext3TableAdapter.Connection = CType(revertConnections(Me._offertBodytext3TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._offertBodytext4TableAdapter) Is Nothing) Then
                    Me._offertBodytext4TableAdapter.Connection = CType(revertConnections(Me._offertBodytext4TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._offertBodytext5TableAdapter) Is Nothing) Then
                    Me._offertBodytext5TableAdapter.Connection = CType(revertConnections(Me._offertBodytext5TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._offertBodytext5TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._offertIntroductionTableAdapter) Is Nothing) Then
                    Me._offertIntroductionTableAdapter.Connection = CType(revertConnections(Me._offertIntroductionTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._offertIntroductionTableAdapter.Transaction = Nothing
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
