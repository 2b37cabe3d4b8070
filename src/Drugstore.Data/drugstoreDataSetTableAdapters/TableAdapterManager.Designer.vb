Namespace drugstoreDataSetTableAdapters
    
    '''<summary>
    '''Saves the changes of a drugstoreDataSet through its table adapters, on one connection and in one transaction.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _categoriasTableAdapter As categoriasTableAdapter
        
        Private _productosTableAdapter As productosTableAdapter
        
        Private _ventasTableAdapter As ventasTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property categoriasTableAdapter() As categoriasTableAdapter
            Get
                Return Me._categoriasTableAdapter
            End Get
            Set
                Me._categoriasTableAdapter = value
            End Set
        End Property
        
        Public Property productosTableAdapter() As productosTableAdapter
            Get
                Return Me._productosTableAdapter
            End Get
            Set
                Me._productosTableAdapter = value
            End Set
        End Property
        
        Public Property ventasTableAdapter() As ventasTableAdapter
            Get
                Return Me._ventasTableAdapter
            End Get
            Set
                Me._ventasTableAdapter = value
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
        
        '''<summary>
        '''Saves every changed row of the tables whose adapter is set. Inserts and updates go parents first
        '''(categorias, productos, ventas), deletes children first. All of it is committed, or on an error
        '''rolled back and the error thrown again, with the rows left as they were.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As drugstoreDataSet) As Integer
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim tables As New Global.System.Collections.Generic.List(Of Global.System.Data.DataTable)()
            Dim updaters As New Global.System.Collections.Generic.List(Of Global.System.Func(Of Global.System.Data.DataRow(), Integer))()
            Dim workConnection As Global.System.Data.SqlClient.SqlConnection = Nothing
            If (Not (Me._categoriasTableAdapter) Is Nothing) Then
                tables.Add(dataSet.categorias)
                updaters.Add(AddressOf Me._categoriasTableAdapter.Update)
                Me._categoriasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                workConnection = If(workConnection, Me._categoriasTableAdapter.Connection)
            End If
            If (Not (Me._productosTableAdapter) Is Nothing) Then
                tables.Add(dataSet.productos)
                updaters.Add(AddressOf Me._productosTableAdapter.Update)
                Me._productosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                workConnection = If(workConnection, Me._productosTableAdapter.Connection)
            End If
            If (Not (Me._ventasTableAdapter) Is Nothing) Then
                tables.Add(dataSet.ventas)
                updaters.Add(AddressOf Me._ventasTableAdapter.Update)
                Me._ventasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                workConnection = If(workConnection, Me._ventasTableAdapter.Connection)
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.SqlClient.SqlTransaction = workConnection.BeginTransaction
            Me.Enlist(workConnection, workTransaction)
            Dim savedRows As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim addedRows As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            For Each table As Global.System.Data.DataTable In tables
                addedRows.AddRange(table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added))
            Next
            Dim result As Integer = 0
            Try 
                For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
                    For i As Integer = 0 To tables.Count - 1
                        result = (result + Me.UpdateRows(updaters(i), tables(i), state, savedRows))
                    Next
                Next
                For i As Integer = tables.Count - 1 To 0 Step -1
                    result = (result + Me.UpdateRows(updaters(i), tables(i), Global.System.Data.DataViewRowState.Deleted, savedRows))
                Next
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In savedRows
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                'The inserts were rolled back: their rows are to be inserted again.
                For Each row As Global.System.Data.DataRow In addedRows
                    If (row.RowState = Global.System.Data.DataRowState.Modified) Then
                        row.AcceptChanges
                        row.SetAdded
                    End If
                Next
                Throw
            Finally
                Me.Enlist(workConnection, Nothing)
                If workConnOpened Then
                    workConnection.Close
                End If
            End Try
            Return result
        End Function
        
        Private Sub Enlist(ByVal connection As Global.System.Data.SqlClient.SqlConnection, ByVal transaction As Global.System.Data.SqlClient.SqlTransaction)
            If (Not (Me._categoriasTableAdapter) Is Nothing) Then
                Me._categoriasTableAdapter.Connection = connection
                Me._categoriasTableAdapter.Transaction = transaction
            End If
            If (Not (Me._productosTableAdapter) Is Nothing) Then
                Me._productosTableAdapter.Connection = connection
                Me._productosTableAdapter.Transaction = transaction
            End If
            If (Not (Me._ventasTableAdapter) Is Nothing) Then
                Me._ventasTableAdapter.Connection = connection
                Me._ventasTableAdapter.Transaction = transaction
            End If
        End Sub
        
        Private Function UpdateRows(ByVal update As Global.System.Func(Of Global.System.Data.DataRow(), Integer), ByVal table As Global.System.Data.DataTable, ByVal state As Global.System.Data.DataViewRowState, ByVal savedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            'An inserted row that its refresh left modified is not updated again.
            Dim rows() As Global.System.Data.DataRow = Global.System.Linq.Enumerable.ToArray(Global.System.Linq.Enumerable.Except(table.Select(Nothing, Nothing, state), savedRows))
            If (rows.Length = 0) Then
                Return 0
            End If
            savedRows.AddRange(rows)
            Return update(rows)
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
        End Enum
    End Class
    
End Namespace
