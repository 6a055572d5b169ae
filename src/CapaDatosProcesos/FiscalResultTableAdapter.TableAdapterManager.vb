' Saves every pending change in a DsControlFiscal data set through up to four fiscal table
' adapters inside one database transaction. UpdateAll first checks that each assigned adapter
' shares one connection, opens that connection if it is closed, and points each adapter at it and
' at a single transaction. It also turns off AcceptChangesDuringUpdate on the adapters so rows
' keep their pending state until the commit. The two UpdateRows passes run in the order UpdateMode
' selects, and DeleteRows runs after both. On success the collected rows accept their changes; on
' failure the transaction rolls back and the data set is restored from a backup, or its added rows
' are marked Added again. The Finally block gives each adapter back its own connection, clears its
' transaction and turns AcceptChangesDuringUpdate back on where it was turned off.
Option Strict Off
Option Explicit On
Option Infer On

<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")> _
Partial Public Class FiscalTableAdapterManager
    Inherits Global.System.ComponentModel.Component

    Private _updateOrder As UpdateOrder
    ''' <summary>
    ''' Each adapter field may be Nothing; UpdateAll skips every step for an unset adapter, so any
    ''' subset of the four tables can take part.
    ''' </summary>
    Private _fiscalRecordTableAdapter As FiscalRecordTableAdapter
    Private _fiscalEventTableAdapter As FiscalEventTableAdapter
    Private _fiscalSettingsTableAdapter As FiscalSettingsTableAdapter
    Private _fiscalResultTableAdapter As FiscalResultTableAdapter
    Private _backupDataSetBeforeUpdate As Boolean
    Private _connection As Global.System.Data.IDbConnection

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Overridable Function UpdateAll(ByVal dataSet As CapaDatosProcesos.DsControlFiscal) As Integer
        If (dataSet Is Nothing) Then
            Throw New Global.System.ArgumentNullException("dataSet")
        End If
        ' With nothing to save, it returns 0 before any connection is touched or any transaction
        ' is started.
        If Not dataSet.HasChanges Then
            Return 0
        End If
        ' Every connection check runs before the connection is opened, so a mismatch throws
        ' ArgumentException while nothing has been changed yet.
        If ((Not (Me._fiscalRecordTableAdapter) Is Nothing) _
                    AndAlso (Not Me.MatchesConnection(Me._fiscalRecordTableAdapter.Connection))) Then
            Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la mism" &
        "a cadena de conexión.")
        End If
        If ((Not (Me._fiscalEventTableAdapter) Is Nothing) _
                    AndAlso (Not Me.MatchesConnection(Me._fiscalEventTableAdapter.Connection))) Then
            Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la mism" &
        "a cadena de conexión.")
        End If
        If ((Not (Me._fiscalSettingsTableAdapter) Is Nothing) _
                    AndAlso (Not Me.MatchesConnection(Me._fiscalSettingsTableAdapter.Connection))) Then
            Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la mism" &
        "a cadena de conexión.")
        End If
        If ((Not (Me._fiscalResultTableAdapter) Is Nothing) _
                    AndAlso (Not Me.MatchesConnection(Me._fiscalResultTableAdapter.Connection))) Then
            Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la mism" &
        "a cadena de conexión.")
        End If
        ' A Nothing connection means no adapter gave connection information, and the call stops
        ' before any transaction exists.
        Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
        If (workConnection Is Nothing) Then
            Throw New Global.System.ApplicationException("TableAdapterManager no contiene información de conexión. Establezca cada propied" &
        "ad TableAdapterManager TableAdapter en una instancia TableAdapter válida.")
        End If
        Dim workConnOpened As Boolean = False
        ' Broken is tested as a flag bit; closing a broken connection here lets the next check
        ' reopen it.
        If ((CType((workConnection.State And Global.System.Data.ConnectionState.Broken),Global.System.Data.ConnectionState)) _
                    = Global.System.Data.ConnectionState.Broken) Then
            workConnection.Close
        End If
        ' workConnOpened records that this call opened the connection, so Finally closes only that
        ' one; a connection the caller left open stays open.
        If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
            workConnection.Open
            workConnOpened = true
        End If
        ' One transaction spans all adapters, so their inserts, updates and deletes commit or roll
        ' back together.
        Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
        If (workTransaction Is Nothing) Then
            Throw New Global.System.ApplicationException("La transacción no puede comenzar. La conexión de datos actual no es compatible con " &
        "las transacciones o el estado actual no permite que comience la transacción.")
        End If
        ' These lists are handed to the UpdateRows and DeleteRows passes; their contents later
        ' decide which rows accept changes after the commit and which rows are reset after a
        ' failure.
        Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
        Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
        ' Only adapters whose flag this call switched off are recorded, so Finally turns the flag
        ' back on for those adapters alone.
        Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
        ' Keyed by adapter instance, this holds each adapter's own connection so Finally can give
        ' it back.
        Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
        Dim result As Integer = 0
        Dim backupDataSet As Global.System.Data.DataSet = Nothing
        ' Merge into a plain DataSet copies the rows with their row states, so a failure can bring
        ' back every pending change exactly; the cost is a full copy of the data.
        If Me.BackupDataSetBeforeUpdate Then
            backupDataSet = New Global.System.Data.DataSet
            backupDataSet.Merge(dataSet)
        End If
        Try
            If Not (Me._fiscalRecordTableAdapter) Is Nothing Then
                revertConnections.Add(Me._fiscalRecordTableAdapter, Me._fiscalRecordTableAdapter.Connection)
                ' The shared connection and transaction are cast to their SqlClient types; a
                ' connection of another kind throws inside Try and leads to the rollback.
                Me._fiscalRecordTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                Me._fiscalRecordTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                ' With this flag off, rows stay Added or Modified during the passes. A failure in
                ' a later pass then still leaves the earlier rows pending, and AcceptChanges is
                ' called only after the commit succeeds.
                If Me._fiscalRecordTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._fiscalRecordTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._fiscalRecordTableAdapter.Adapter)
                End If
            End If
            If Not (Me._fiscalEventTableAdapter) Is Nothing Then
                revertConnections.Add(Me._fiscalEventTableAdapter, Me._fiscalEventTableAdapter.Connection)
                Me._fiscalEventTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                Me._fiscalEventTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                If Me._fiscalEventTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._fiscalEventTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._fiscalEventTableAdapter.Adapter)
                End If
            End If
            If Not (Me._fiscalSettingsTableAdapter) Is Nothing Then
                revertConnections.Add(Me._fiscalSettingsTableAdapter, Me._fiscalSettingsTableAdapter.Connection)
                Me._fiscalSettingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                Me._fiscalSettingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                If Me._fiscalSettingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._fiscalSettingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._fiscalSettingsTableAdapter.Adapter)
                End If
            End If
            If Not (Me._fiscalResultTableAdapter) Is Nothing Then
                revertConnections.Add(Me._fiscalResultTableAdapter, Me._fiscalResultTableAdapter.Connection)
                Me._fiscalResultTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                Me._fiscalResultTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                If Me._fiscalResultTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._fiscalResultTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._fiscalResultTableAdapter.Adapter)
                End If
            End If
            ' Reverse runs the allChangedRows pass before the allAddedRows pass, and Default runs
            ' them the other way round; DeleteRows runs last in both orders.
            If (Me.UpdateMode = UpdateOrder.Reverse) Then
                result = (result + Me.UpdateRows(dataSet, allChangedRows, allAddedRows))
                result = (result + Me.UpdateRows(dataSet, allAddedRows))
            Else
                result = (result + Me.UpdateRows(dataSet, allAddedRows))
                result = (result + Me.UpdateRows(dataSet, allChangedRows, allAddedRows))
            End If
            result = (result + Me.DeleteRows(dataSet, allChangedRows))
            ' The commit comes before any AcceptChanges, so the in-memory row states change only
            ' once the database writes are durable.
            workTransaction.Commit
            If (0 < allAddedRows.Count) Then
                ' Each collected added row is accepted and becomes Unchanged; the changed rows
                ' below are handled the same way.
                Dim added((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                allAddedRows.CopyTo(added)
                For	 Each row As Global.System.Data.DataRow In added
                    row.AcceptChanges
                Next
            End If
            If (0 < allChangedRows.Count) Then
                Dim changed((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                allChangedRows.CopyTo(changed)
                For	 Each row As Global.System.Data.DataRow In changed
                    row.AcceptChanges
                Next
            End If
        Catch ex As Global.System.Exception
            ' The rollback undoes the database writes; the steps after it bring the in-memory rows
            ' back into line with that.
            workTransaction.Rollback
            If Me.BackupDataSetBeforeUpdate Then
                ' Clear followed by Merge from the backup puts back every row and row state as
                ' they were before the call.
                dataSet.Clear
                dataSet.Merge(backupDataSet)
            Else
                ' Without a backup, only the added rows are reset. SetAdded requires an Unchanged
                ' row, so AcceptChanges runs first, and the row ends up Added again so a retry
                ' inserts it again.
                If (0 < allAddedRows.Count) Then
                    Dim added((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(added)
                    For	Each row As Global.System.Data.DataRow In added
                        row.AcceptChanges
                        row.SetAdded
                    Next
                End If
            End If
            ' The exception reaches the caller only after the rollback and the restore are done.
            Throw ex
        Finally
            If workConnOpened Then
                workConnection.Close
            End If
            ' This runs on success and on failure alike: each assigned adapter gets back the
            ' connection recorded in revertConnections and loses the shared transaction.
            If Not (Me._fiscalRecordTableAdapter) Is Nothing Then
                Me._fiscalRecordTableAdapter.Connection = CType(revertConnections(Me._fiscalRecordTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                Me._fiscalRecordTableAdapter.Transaction = Nothing
            End If
            If Not (Me._fiscalEventTableAdapter) Is Nothing Then
                Me._fiscalEventTableAdapter.Connection = CType(revertConnections(Me._fiscalEventTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                Me._fiscalEventTableAdapter.Transaction = Nothing
            End If
            If Not (Me._fiscalSettingsTableAdapter) Is Nothing Then
                Me._fiscalSettingsTableAdapter.Connection = CType(revertConnections(Me._fiscalSettingsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                Me._fiscalSettingsTableAdapter.Transaction = Nothing
            End If
            If Not (Me._fiscalResultTableAdapter) Is Nothing Then
                Me._fiscalResultTableAdapter.Connection = CType(revertConnections(Me._fiscalResultTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                Me._fiscalResultTableAdapter.Transaction = Nothing
            End If
            ' Only adapters listed earlier get AcceptChangesDuringUpdate set back to true, so an
            ' adapter that started with it off keeps it off.
            If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                For	 Each adapter As Global.System.Data.Common.DataAdapter In adapters
                    adapter.AcceptChangesDuringUpdate = true
                Next
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Selects the order of the two UpdateRows passes inside UpdateAll; deletes come last either
    ''' way.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Enum UpdateOrder
        [Default] = 0
        Reverse = 1
    End Enum

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Partial Private Class RowComparer
        Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)

        Private _relation As Global.System.Data.DataRelation
        Private _childFirst As Integer
    End Class
End Class
