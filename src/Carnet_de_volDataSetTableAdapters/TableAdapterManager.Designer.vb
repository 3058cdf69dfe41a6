Namespace Carnet_de_volDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _paysTableAdapter As PaysTableAdapter
        
        Private _airportTableAdapter As AirportTableAdapter
        
        Private _airport1TableAdapter As Airport1TableAdapter
        
        Private _airport2TableAdapter As Airport2TableAdapter
        
        Private _airport3TableAdapter As Airport3TableAdapter
        
        Private _airport4TableAdapter As Airport4TableAdapter
        
        Private _avionTableAdapter As avionTableAdapter
        
        Private _livreTableAdapter As LivreTableAdapter
        
        Private _pagecdvTableAdapter As PagecdvTableAdapter
        
        Private _pagecdv1TableAdapter As Pagecdv1TableAdapter
        
        Private _piloteTableAdapter As PiloteTableAdapter
        
        Private _typeVolTableAdapter As TypeVolTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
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
        Public Property PaysTableAdapter() As PaysTableAdapter
            Get
                Return Me._paysTableAdapter
            End Get
            Set
                Me._paysTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AirportTableAdapter() As AirportTableAdapter
            Get
                Return Me._airportTableAdapter
            End Get
            Set
                Me._airportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Airport1TableAdapter() As Airport1TableAdapter
            Get
                Return Me._airport1TableAdapter
            End Get
            Set
                Me._airport1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Airport2TableAdapter() As Airport2TableAdapter
            Get
                Return Me._airport2TableAdapter
            End Get
            Set
                Me._airport2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Airport3TableAdapter() As Airport3TableAdapter
            Get
                Return Me._airport3TableAdapter
            End Get
            Set
                Me._airport3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Airport4TableAdapter() As Airport4TableAdapter
            Get
                Return Me._airport4TableAdapter
            End Get
            Set
                Me._airport4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avionTableAdapter() As avionTableAdapter
            Get
                Return Me._avionTableAdapter
            End Get
            Set
                Me._avionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LivreTableAdapter() As LivreTableAdapter
            Get
                Return Me._livreTableAdapter
            End Get
            Set
                Me._livreTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PagecdvTableAdapter() As PagecdvTableAdapter
            Get
                Return Me._pagecdvTableAdapter
            End Get
            Set
                Me._pagecdvTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagecdv1TableAdapter() As Pagecdv1TableAdapter
            Get
                Return Me._pagecdv1TableAdapter
            End Get
            Set
                Me._pagecdv1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PiloteTableAdapter() As PiloteTableAdapter
            Get
                Return Me._piloteTableAdapter
            End Get
            Set
                Me._piloteTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeVolTableAdapter() As TypeVolTableAdapter
            Get
                Return Me._typeVolTableAdapter
            End Get
            Set
                Me._typeVolTableAdapter = value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Not (Me._paysTableAdapter) Is Nothing) Then
                    Return Me._paysTableAdapter.Connection
                End If
                If (Not (Me._airportTableAdapter) Is Nothing) Then
                    Return Me._airportTableAdapter.Connection
                End If
                If (Not (Me._airport1TableAdapter) Is Nothing) Then
                    Return Me._airport1TableAdapter.Connection
                End If
                If (Not (Me._airport2TableAdapter) Is Nothing) Then
                    Return Me._airport2TableAdapter.Connection
                End If
                If (Not (Me._airport3TableAdapter) Is Nothing) Then
                    Return Me._airport3TableAdapter.Connection
                End If
                If (Not (Me._airport4TableAdapter) Is Nothing) Then
                    Return Me._airport4TableAdapter.Connection
                End If
                If (Not (Me._avionTableAdapter) Is Nothing) Then
                    Return Me._avionTableAdapter.Connection
                End If
                If (Not (Me._livreTableAdapter) Is Nothing) Then
                    Return Me._livreTableAdapter.Connection
                End If
                If (Not (Me._pagecdvTableAdapter) Is Nothing) Then
                    Return Me._pagecdvTableAdapter.Connection
                End If
                If (Not (Me._pagecdv1TableAdapter) Is Nothing) Then
                    Return Me._pagecdv1TableAdapter.Connection
                End If
                If (Not (Me._piloteTableAdapter) Is Nothing) Then
                    Return Me._piloteTableAdapter.Connection
                End If
                If (Not (Me._typeVolTableAdapter) Is Nothing) Then
                    Return Me._typeVolTableAdapter.Connection
                End If
                Return Nothing
            End Get
        End Property
        
        '''<summary>
        '''Writes the rows of the given state of every table whose adapter is set. Pays rows are inserted and
        '''updated before the Airport rows that refer to them, and deleted after them.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateRows(ByVal dataSet As Carnet_de_volDataSet, ByVal state As Global.System.Data.DataViewRowState, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If ((Not (Me._paysTableAdapter) Is Nothing) AndAlso (state <> Global.System.Data.DataViewRowState.Deleted)) Then
                result = (result + Me._paysTableAdapter.Update(Me.GetRows(dataSet.Pays, state, allChangedRows)))
            End If
            If (Not (Me._airportTableAdapter) Is Nothing) Then
                result = (result + Me._airportTableAdapter.Update(Me.GetRows(dataSet.Airport, state, allChangedRows)))
            End If
            If ((Not (Me._paysTableAdapter) Is Nothing) AndAlso (state = Global.System.Data.DataViewRowState.Deleted)) Then
                result = (result + Me._paysTableAdapter.Update(Me.GetRows(dataSet.Pays, state, allChangedRows)))
            End If
            If (Not (Me._airport1TableAdapter) Is Nothing) Then
                result = (result + Me._airport1TableAdapter.Update(Me.GetRows(dataSet.Airport1, state, allChangedRows)))
            End If
            If (Not (Me._airport2TableAdapter) Is Nothing) Then
                result = (result + Me._airport2TableAdapter.Update(Me.GetRows(dataSet.Airport2, state, allChangedRows)))
            End If
            If (Not (Me._airport3TableAdapter) Is Nothing) Then
                result = (result + Me._airport3TableAdapter.Update(Me.GetRows(dataSet.Airport3, state, allChangedRows)))
            End If
            If (Not (Me._airport4TableAdapter) Is Nothing) Then
                result = (result + Me._airport4TableAdapter.Update(Me.GetRows(dataSet.Airport4, state, allChangedRows)))
            End If
            If (Not (Me._avionTableAdapter) Is Nothing) Then
                result = (result + Me._avionTableAdapter.Update(Me.GetRows(dataSet.avion, state, allChangedRows)))
            End If
            If (Not (Me._livreTableAdapter) Is Nothing) Then
                result = (result + Me._livreTableAdapter.Update(Me.GetRows(dataSet.Livre, state, allChangedRows)))
            End If
            If (Not (Me._pagecdvTableAdapter) Is Nothing) Then
                result = (result + Me._pagecdvTableAdapter.Update(Me.GetRows(dataSet.Pagecdv, state, allChangedRows)))
            End If
            If (Not (Me._pagecdv1TableAdapter) Is Nothing) Then
                result = (result + Me._pagecdv1TableAdapter.Update(Me.GetRows(dataSet.Pagecdv1, state, allChangedRows)))
            End If
            If (Not (Me._piloteTableAdapter) Is Nothing) Then
                result = (result + Me._piloteTableAdapter.Update(Me.GetRows(dataSet.Pilote, state, allChangedRows)))
            End If
            If (Not (Me._typeVolTableAdapter) Is Nothing) Then
                result = (result + Me._typeVolTableAdapter.Update(Me.GetRows(dataSet.TypeVol, state, allChangedRows)))
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRows(ByVal table As Global.System.Data.DataTable, ByVal state As Global.System.Data.DataViewRowState, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            Dim rows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, state)
            allChangedRows.AddRange(rows)
            Return rows
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As Carnet_de_volDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.OleDb.OleDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken) = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.OleDb.OleDbTransaction = workConnection.BeginTransaction
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.OleDb.OleDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.OleDb.OleDbConnection)()
            Dim adapters As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim result As Integer = 0
            Try 
                '---- Every set adapter works on the one connection and transaction -----------
                If (Not (Me._paysTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._paysTableAdapter, Me._paysTableAdapter.Connection)
                    Me._paysTableAdapter.Connection = workConnection
                    Me._paysTableAdapter.Transaction = workTransaction
                    adapters.Add(Me._paysTableAdapter.Adapter)
                End If
                If (Not (Me._airportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._airportTableAdapter, Me._airportTableAdapter.Connection)
                    Me._airportTableAdapter.Connection = workConnection
                    Me._airportTableAdapter.Transaction = workTransaction
                    adapters.Add(Me._airportTableAdapter.Adapter)
                End If
                If (Not (Me._airport1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._airport1TableAdapter, Me._airport1TableAdapter.Connection)
                    Me._airport1TableAdapter.Connection = workConnection
                    Me._airport1TableAdapter.Transaction = workTransaction
                    adapters.Add(Me._airport1TableAdapter.Adapter)
                End If
                If (Not (Me._airport2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._airport2TableAdapter, Me._airport2TableAdapter.Connection)
                    Me._airport2TableAdapter.Connection = workConnection
                    Me._airport2TableAdapter.Transaction = workTransaction
                    adapters.Add(Me._airport2TableAdapter.Adapter)
                End If
                If (Not (Me._airport3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._airport3TableAdapter, Me._airport3TableAdapter.Connection)
                    Me._airport3TableAdapter.Connection = workConnection
                    Me._airport3TableAdapter.Transaction = workTransaction
                    adapters.Add(Me._airport3TableAdapter.Adapter)
                End If
                If (Not (Me._airport4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._airport4TableAdapter, Me._airport4TableAdapter.Connection)
                    Me._airport4TableAdapter.Connection = workConnection
                    Me._airport4TableAdapter.Transaction = workTransaction
                    adapters.Add(Me._airport4TableAdapter.Adapter)
                End If
                If (Not (Me._avionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._avionTableAdapter, Me._avionTableAdapter.Connection)
                    Me._avionTableAdapter.Connection = workConnection
                    Me._avionTableAdapter.Transaction = workTransaction
                    adapters.Add(Me._avionTableAdapter.Adapter)
                End If
                If (Not (Me._livreTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._livreTableAdapter, Me._livreTableAdapter.Connection)
                    Me._livreTableAdapter.Connection = workConnection
                    Me._livreTableAdapter.Transaction = workTransaction
                    adapters.Add(Me._livreTableAdapter.Adapter)
                End If
                If (Not (Me._pagecdvTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pagecdvTableAdapter, Me._pagecdvTableAdapter.Connection)
                    Me._pagecdvTableAdapter.Connection = workConnection
                    Me._pagecdvTableAdapter.Transaction = workTransaction
                    adapters.Add(Me._pagecdvTableAdapter.Adapter)
                End If
                If (Not (Me._pagecdv1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pagecdv1TableAdapter, Me._pagecdv1TableAdapter.Connection)
                    Me._pagecdv1TableAdapter.Connection = workConnection
                    Me._pagecdv1TableAdapter.Transaction = workTransaction
                    adapters.Add(Me._pagecdv1TableAdapter.Adapter)
                End If
                If (Not (Me._piloteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._piloteTableAdapter, Me._piloteTableAdapter.Connection)
                    Me._piloteTableAdapter.Connection = workConnection
                    Me._piloteTableAdapter.Transaction = workTransaction
                    adapters.Add(Me._piloteTableAdapter.Adapter)
                End If
                If (Not (Me._typeVolTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._typeVolTableAdapter, Me._typeVolTableAdapter.Connection)
                    Me._typeVolTableAdapter.Connection = workConnection
                    Me._typeVolTableAdapter.Transaction = workTransaction
                    adapters.Add(Me._typeVolTableAdapter.Adapter)
                End If
                '---- Rows are accepted only once the transaction is committed -----------
                For Each adapter As Global.System.Data.Common.DataAdapter In adapters
                    adapter.AcceptChangesDuringUpdate = false
                Next
                '---- Perform updates -----------
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent, allChangedRows))
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added, allChangedRows))
                Else
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added, allChangedRows))
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent, allChangedRows))
                End If
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Deleted, allChangedRows))
                '---- Commit updates -----------
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In allChangedRows
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                Throw
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._paysTableAdapter) Is Nothing) Then
                    Me._paysTableAdapter.Connection = revertConnections(Me._paysTableAdapter)
                    Me._paysTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._airportTableAdapter) Is Nothing) Then
                    Me._airportTableAdapter.Connection = revertConnections(Me._airportTableAdapter)
                    Me._airportTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._airport1TableAdapter) Is Nothing) Then
                    Me._airport1TableAdapter.Connection = revertConnections(Me._airport1TableAdapter)
                    Me._airport1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._airport2TableAdapter) Is Nothing) Then
                    Me._airport2TableAdapter.Connection = revertConnections(Me._airport2TableAdapter)
                    Me._airport2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._airport3TableAdapter) Is Nothing) Then
                    Me._airport3TableAdapter.Connection = revertConnections(Me._airport3TableAdapter)
                    Me._airport3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._airport4TableAdapter) Is Nothing) Then
                    Me._airport4TableAdapter.Connection = revertConnections(Me._airport4TableAdapter)
                    Me._airport4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._avionTableAdapter) Is Nothing) Then
                    Me._avionTableAdapter.Connection = revertConnections(Me._avionTableAdapter)
                    Me._avionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._livreTableAdapter) Is Nothing) Then
                    Me._livreTableAdapter.Connection = revertConnections(Me._livreTableAdapter)
                    Me._livreTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pagecdvTableAdapter) Is Nothing) Then
                    Me._pagecdvTableAdapter.Connection = revertConnections(Me._pagecdvTableAdapter)
                    Me._pagecdvTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pagecdv1TableAdapter) Is Nothing) Then
                    Me._pagecdv1TableAdapter.Connection = revertConnections(Me._pagecdv1TableAdapter)
                    Me._pagecdv1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._piloteTableAdapter) Is Nothing) Then
                    Me._piloteTableAdapter.Connection = revertConnections(Me._piloteTableAdapter)
                    Me._piloteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._typeVolTableAdapter) Is Nothing) Then
                    Me._typeVolTableAdapter.Connection = revertConnections(Me._typeVolTableAdapter)
                    Me._typeVolTableAdapter.Transaction = Nothing
                End If
                For Each adapter As Global.System.Data.Common.DataAdapter In adapters
                    adapter.AcceptChangesDuringUpdate = true
                Next
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
