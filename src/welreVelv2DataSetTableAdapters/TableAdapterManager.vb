Imports System.ComponentModel
Imports System.CodeDom.Compiler
Namespace welreVelv2DataSetTableAdapters
	''' <summary>
	''' Writes the changes of a welreVelv2DataSet through the adapters it is given, in one transaction:
	''' inserts and updates parents first, deletes children first.
	''' </summary>
	<DesignerCategory("code"), _
	 ToolboxItem(True), _
	 Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
	 Design.HelpKeyword("vs.data.TableAdapterManager")> _
	Public Class TableAdapterManager
		Inherits System.ComponentModel.Component

		''' <summary>
		''' Chooses whether UpdateAll sends updates before or after inserts. Left unset, it holds 0,
		''' which is InsertUpdateDelete, so inserts go first by default. Deletes run last in either
		''' order.
		''' </summary>
		Private _updateOrder As UpdateOrderOption

		''' <summary>
		''' Each of the three adapters is optional. When one is Nothing, every step of UpdateAll
		''' skips its table, so only tables with an adapter set get written.
		''' </summary>
		Private _buscaTableAdapter As BuscaTableAdapter

		Private _meridianoGERALTableAdapter As MeridianoGERALTableAdapter

		Private _pontosTableAdapter As PontosTableAdapter

		''' <summary>
		''' When True, UpdateAll copies the whole dataset before writing, so a failure can restore
		''' every row and its state. The field starts False, so no copy is made unless asked for.
		''' </summary>
		Private _backupDataSetBeforeUpdate As Boolean

		''' <summary>
		''' An explicit connection set through Connection takes precedence over every adapter's own
		''' connection. It also makes MatchTableAdapterConnection accept any adapter without
		''' comparing connection strings.
		''' </summary>
		Private _connection As IDbConnection

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property UpdateOrder() As UpdateOrderOption
			Get
				Return Me._updateOrder
			End Get
			Set(ByVal value As UpdateOrderOption)
				Me._updateOrder = value
			End Set
		End Property

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
		Public Property BuscaTableAdapter() As BuscaTableAdapter
			Get
				Return Me._buscaTableAdapter
			End Get
			Set(ByVal value As BuscaTableAdapter)
				Me._buscaTableAdapter = value
			End Set
		End Property

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
		Public Property MeridianoGERALTableAdapter() As MeridianoGERALTableAdapter
			Get
				Return Me._meridianoGERALTableAdapter
			End Get
			Set(ByVal value As MeridianoGERALTableAdapter)
				Me._meridianoGERALTableAdapter = value
			End Set
		End Property

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
		Public Property PontosTableAdapter() As PontosTableAdapter
			Get
				Return Me._pontosTableAdapter
			End Get
			Set(ByVal value As PontosTableAdapter)
				Me._pontosTableAdapter = value
			End Set
		End Property

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property BackupDataSetBeforeUpdate() As Boolean
			Get
				Return Me._backupDataSetBeforeUpdate
			End Get
			Set(ByVal value As Boolean)
				Me._backupDataSetBeforeUpdate = value
			End Set
		End Property

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 Browsable(False)> _
		Public Property Connection() As IDbConnection
			Get
				' The first non-null source wins: this explicit connection, then the Busca,
				' MeridianoGERAL and Pontos adapter connections in that order. For example, with
				' only Pontos set and holding a connection, the Pontos connection is returned.
				If (Not (Me._connection) Is Nothing) Then
					Return Me._connection
				End If
				If ((Not (Me._buscaTableAdapter) Is Nothing) AndAlso (Not (Me._buscaTableAdapter.Connection) Is Nothing)) Then
					Return Me._buscaTableAdapter.Connection
				End If
				If ((Not (Me._meridianoGERALTableAdapter) Is Nothing) AndAlso (Not (Me._meridianoGERALTableAdapter.Connection) Is Nothing)) Then
					Return Me._meridianoGERALTableAdapter.Connection
				End If
				If ((Not (Me._pontosTableAdapter) Is Nothing) AndAlso (Not (Me._pontosTableAdapter.Connection) Is Nothing)) Then
					Return Me._pontosTableAdapter.Connection
				End If
				' With no connection found, UpdateAll throws ApplicationException before it opens
				' anything or starts a transaction.
				Return Nothing
			End Get
			Set(ByVal value As IDbConnection)
				Me._connection = value
			End Set
		End Property

		''' <summary>
		''' Update rows in top-down order.
		''' </summary>
		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Function UpdateUpdatedRows(ByVal dataSet As welreVelv2DataSet, ByVal allChangedRows As List(Of DataRow), ByVal allAddedRows As List(Of DataRow)) As Integer
			' Tables are visited MeridianoGERAL, then Pontos, then Busca, the same order as
			' inserts. Select with ModifiedCurrent picks only rows whose current version is
			' modified, and the result sums the affected-row counts each adapter's Update returns.
			Dim result As Integer = 0
			If (Not (Me._meridianoGERALTableAdapter) Is Nothing) Then
				Dim updatedRows() As DataRow = dataSet.MeridianoGERAL.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
				' Under InsertUpdateDelete, inserts ran first, so rows inserted in this call are
				' dropped here and not sent twice. Under UpdateInsertDelete, allAddedRows is still
				' empty at this point, so nothing is removed.
				updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
				If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
					result = (result + Me._meridianoGERALTableAdapter.Update(updatedRows))
					' The rows keep their Modified state because UpdateAll turned
					' AcceptChangesDuringUpdate off. They are recorded so that UpdateAll can
					' accept them only after the transaction commits.
					allChangedRows.AddRange(updatedRows)
				End If
			End If
			If (Not (Me._pontosTableAdapter) Is Nothing) Then
				Dim updatedRows() As DataRow = dataSet.Pontos.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
				updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
				If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
					result = (result + Me._pontosTableAdapter.Update(updatedRows))
					allChangedRows.AddRange(updatedRows)
				End If
			End If
			If (Not (Me._buscaTableAdapter) Is Nothing) Then
				Dim updatedRows() As DataRow = dataSet.Busca.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
				updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
				If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
					result = (result + Me._buscaTableAdapter.Update(updatedRows))
					allChangedRows.AddRange(updatedRows)
				End If
			End If
			Return result
		End Function

		''' <summary>
		''' Insert rows in top-down order.
		''' </summary>
		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Function UpdateInsertedRows(ByVal dataSet As welreVelv2DataSet, ByVal allAddedRows As List(Of DataRow)) As Integer
			' Each table's Added rows are sent in the same MeridianoGERAL, Pontos, Busca order.
			' Every batch is appended to allAddedRows, which feeds GetRealUpdatedRows, the
			' post-commit AcceptChanges and the rollback handling in UpdateAll.
			Dim result As Integer = 0
			If (Not (Me._meridianoGERALTableAdapter) Is Nothing) Then
				Dim addedRows() As DataRow = dataSet.MeridianoGERAL.Select(Nothing, Nothing, DataViewRowState.Added)
				If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
					result = (result + Me._meridianoGERALTableAdapter.Update(addedRows))
					allAddedRows.AddRange(addedRows)
				End If
			End If
			If (Not (Me._pontosTableAdapter) Is Nothing) Then
				Dim addedRows() As DataRow = dataSet.Pontos.Select(Nothing, Nothing, DataViewRowState.Added)
				If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
					result = (result + Me._pontosTableAdapter.Update(addedRows))
					allAddedRows.AddRange(addedRows)
				End If
			End If
			If (Not (Me._buscaTableAdapter) Is Nothing) Then
				Dim addedRows() As DataRow = dataSet.Busca.Select(Nothing, Nothing, DataViewRowState.Added)
				If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
					result = (result + Me._buscaTableAdapter.Update(addedRows))
					allAddedRows.AddRange(addedRows)
				End If
			End If
			Return result
		End Function

		''' <summary>
		''' Delete rows in bottom-up order.
		''' </summary>
		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Function UpdateDeletedRows(ByVal dataSet As welreVelv2DataSet, ByVal allChangedRows As List(Of DataRow)) As Integer
			' Deletes run Busca, then Pontos, then MeridianoGERAL, exactly the reverse of the
			' insert and update order.
			Dim result As Integer = 0
			If (Not (Me._buscaTableAdapter) Is Nothing) Then
				Dim deletedRows() As DataRow = dataSet.Busca.Select(Nothing, Nothing, DataViewRowState.Deleted)
				If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
					result = (result + Me._buscaTableAdapter.Update(deletedRows))
					' Deleted rows join allChangedRows. When UpdateAll calls AcceptChanges on a
					' Deleted row after commit, that row is removed from its table.
					allChangedRows.AddRange(deletedRows)
				End If
			End If
			If (Not (Me._pontosTableAdapter) Is Nothing) Then
				Dim deletedRows() As DataRow = dataSet.Pontos.Select(Nothing, Nothing, DataViewRowState.Deleted)
				If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
					result = (result + Me._pontosTableAdapter.Update(deletedRows))
					allChangedRows.AddRange(deletedRows)
				End If
			End If
			If (Not (Me._meridianoGERALTableAdapter) Is Nothing) Then
				Dim deletedRows() As DataRow = dataSet.MeridianoGERAL.Select(Nothing, Nothing, DataViewRowState.Deleted)
				If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
					result = (result + Me._meridianoGERALTableAdapter.Update(deletedRows))
					allChangedRows.AddRange(deletedRows)
				End If
			End If
			Return result
		End Function

		''' <summary>
		''' Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first.
		''' </summary>
		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Function GetRealUpdatedRows(ByVal updatedRows() As DataRow, ByVal allAddedRows As List(Of DataRow)) As DataRow()
			' Nothing or an empty array is returned unchanged. So is the input array when no rows
			' were added, and in that case no copy is made.
			If ((updatedRows Is Nothing) OrElse (updatedRows.Length < 1)) Then
				Return updatedRows
			End If
			If ((allAddedRows Is Nothing) OrElse (allAddedRows.Count < 1)) Then
				Return updatedRows
			End If
			' Example: updatedRows {A, B, C} with allAddedRows {B} gives {A, C}, keeping the
			' original order. Contains scans the whole list for each row, so the cost grows with
			' both counts.
			Dim realUpdatedRows As List(Of DataRow) = New List(Of DataRow)()
			Dim i As Integer = 0
			Do While (i < updatedRows.Length)
				Dim row As DataRow = updatedRows(i)
				If (allAddedRows.Contains(row) = False) Then
					realUpdatedRows.Add(row)
				End If
				i = (i + 1)
			Loop
			Return realUpdatedRows.ToArray
		End Function

		''' <summary>
		''' Update all changes to the dataset.
		''' </summary>
		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overridable Function UpdateAll(ByVal dataSet As welreVelv2DataSet) As Integer
			If (dataSet Is Nothing) Then
				Throw New ArgumentNullException("dataSet")
			End If
			' A dataset without changes returns 0 before any adapter is checked or any connection
			' is touched.
			If (dataSet.HasChanges = False) Then
				Return 0
			End If
			' With no explicit connection, each set adapter's connection string must equal, by
			' ordinal comparison, that of the first adapter found by Connection. Strings differing
			' only in letter case therefore count as different and raise ArgumentException.
			If ((Not (Me._buscaTableAdapter) Is Nothing) AndAlso (Me.MatchTableAdapterConnection(Me._buscaTableAdapter.Connection) = False)) Then
				Throw New ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
			End If
			If ((Not (Me._meridianoGERALTableAdapter) Is Nothing) AndAlso (Me.MatchTableAdapterConnection(Me._meridianoGERALTableAdapter.Connection) = False)) Then
				Throw New ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
			End If
			If ((Not (Me._pontosTableAdapter) Is Nothing) AndAlso (Me.MatchTableAdapterConnection(Me._pontosTableAdapter.Connection) = False)) Then
				Throw New ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
			End If
			Dim workConnection As IDbConnection = Me.Connection
			If (workConnection Is Nothing) Then
				Throw New ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
			End If
			Dim workConnOpened As Boolean = False
			' A Broken connection is closed so that the next check reopens it. workConnOpened
			' records whether this call did the opening, so Finally closes only a connection
			' opened here and leaves a caller's open connection open.
			If ((workConnection.State And ConnectionState.Broken) = ConnectionState.Broken) Then
				workConnection.Close()
			End If
			If (workConnection.State = ConnectionState.Closed) Then
				workConnection.Open()
				workConnOpened = True
			End If
			Dim workTransaction As IDbTransaction = workConnection.BeginTransaction
			' The null check covers providers whose BeginTransaction yields Nothing; every write
			' below runs inside this one transaction.
			If (workTransaction Is Nothing) Then
				Throw New ApplicationException("The transaction cannot begin. The current data connection does not support transactions or the current state is not allowing the transaction to begin.")
			End If
			' allChangedRows holds modified and deleted rows, and allAddedRows holds inserted
			' ones. Both sets are accepted only after Commit succeeds.
			Dim allChangedRows As List(Of DataRow) = New List(Of DataRow)()
			Dim allAddedRows As List(Of DataRow) = New List(Of DataRow)()
			Dim adaptersWithAcceptChangesDuringUpdate As List(Of System.Data.Common.DataAdapter) = New List(Of System.Data.Common.DataAdapter)()
			' This maps each adapter to the connection it had before, so Finally can give each
			' adapter back its own connection.
			Dim revertConnections As Dictionary(Of Object, IDbConnection) = New Dictionary(Of Object, IDbConnection)()
			Dim result As Integer = 0
			Dim backupDataSet As DataSet = Nothing
			' Merge copies the rows with their row states into a fresh dataset, so the Catch block
			' can restore pending changes exactly as they were.
			If Me.BackupDataSetBeforeUpdate Then
				backupDataSet = New DataSet()
				backupDataSet.Merge(dataSet)
			End If
			Try
				'---- Prepare for update -----------
				'
				If (Not (Me._buscaTableAdapter) Is Nothing) Then
					' Each present adapter is switched to the shared connection and transaction.
					' AcceptChangesDuringUpdate is turned off so rows keep their states until the
					' whole transaction commits, and only adapters that had it on are recorded for
					' Finally to re-enable.
					revertConnections.Add(Me._buscaTableAdapter, Me._buscaTableAdapter.Connection)
					Me._buscaTableAdapter.Connection = CType(workConnection, System.Data.OleDb.OleDbConnection)
					Me._buscaTableAdapter.Transaction = CType(workTransaction, System.Data.OleDb.OleDbTransaction)
					If Me._buscaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
						Me._buscaTableAdapter.Adapter.AcceptChangesDuringUpdate = False
						adaptersWithAcceptChangesDuringUpdate.Add(Me._buscaTableAdapter.Adapter)
					End If
				End If
				If (Not (Me._meridianoGERALTableAdapter) Is Nothing) Then
					revertConnections.Add(Me._meridianoGERALTableAdapter, Me._meridianoGERALTableAdapter.Connection)
					Me._meridianoGERALTableAdapter.Connection = CType(workConnection, System.Data.OleDb.OleDbConnection)
					Me._meridianoGERALTableAdapter.Transaction = CType(workTransaction, System.Data.OleDb.OleDbTransaction)
					If Me._meridianoGERALTableAdapter.Adapter.AcceptChangesDuringUpdate Then
						Me._meridianoGERALTableAdapter.Adapter.AcceptChangesDuringUpdate = False
						adaptersWithAcceptChangesDuringUpdate.Add(Me._meridianoGERALTableAdapter.Adapter)
					End If
				End If
				If (Not (Me._pontosTableAdapter) Is Nothing) Then
					revertConnections.Add(Me._pontosTableAdapter, Me._pontosTableAdapter.Connection)
					Me._pontosTableAdapter.Connection = CType(workConnection, System.Data.OleDb.OleDbConnection)
					Me._pontosTableAdapter.Transaction = CType(workTransaction, System.Data.OleDb.OleDbTransaction)
					If Me._pontosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
						Me._pontosTableAdapter.Adapter.AcceptChangesDuringUpdate = False
						adaptersWithAcceptChangesDuringUpdate.Add(Me._pontosTableAdapter.Adapter)
					End If
				End If
				'
				'---- Perform updates -----------
				'
				If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
					result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
					result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
				Else
					result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
					result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
				End If
				result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
				'
				'---- Commit updates -----------
				'
				workTransaction.Commit()
				' After commit, inserted rows become Unchanged. The modified and deleted rows in
				' the next loop follow, and deleted rows leave their tables.
				If (0 < allAddedRows.Count) Then
					Dim rows((allAddedRows.Count) - 1) As DataRow
					allAddedRows.CopyTo(rows)
					Dim i As Integer = 0
					Do While (i < rows.Length)
						Dim row As DataRow = rows(i)
						row.AcceptChanges()
						i = (i + 1)
					Loop
				End If
				If (0 < allChangedRows.Count) Then
					Dim rows((allChangedRows.Count) - 1) As DataRow
					allChangedRows.CopyTo(rows)
					Dim i As Integer = 0
					Do While (i < rows.Length)
						Dim row As DataRow = rows(i)
						row.AcceptChanges()
						i = (i + 1)
					Loop
				End If
			Catch ex As Exception
				' Rolling back undoes every statement the adapters sent, since all of them ran on
				' this transaction.
				workTransaction.Rollback()
				'---- Restore the dataset -----------
				If Me.BackupDataSetBeforeUpdate Then
					Debug.Assert((Not (backupDataSet) Is Nothing))
					dataSet.Clear()
					dataSet.Merge(backupDataSet)
				Else
					' Without a backup, only added rows are reset. AcceptChanges makes each row
					' Unchanged, because SetAdded accepts only Unchanged rows, and SetAdded then
					' marks it Added again for the next attempt.
					If (0 < allAddedRows.Count) Then
						Dim rows((allAddedRows.Count) - 1) As DataRow
						allAddedRows.CopyTo(rows)
						Dim i As Integer = 0
						Do While (i < rows.Length)
							Dim row As DataRow = rows(i)
							row.AcceptChanges()
							row.SetAdded()
							i = (i + 1)
						Loop
					End If
				End If
				Throw ex
			Finally
				' The connection is closed only if this call opened it.
				If workConnOpened Then
					workConnection.Close()
				End If
				' Each adapter gets back the connection saved in revertConnections, and its
				' Transaction is cleared so later calls don't use the finished transaction.
				If (Not (Me._buscaTableAdapter) Is Nothing) Then
					Me._buscaTableAdapter.Connection = CType(revertConnections(Me._buscaTableAdapter), System.Data.OleDb.OleDbConnection)
					Me._buscaTableAdapter.Transaction = Nothing
				End If
				If (Not (Me._meridianoGERALTableAdapter) Is Nothing) Then
					Me._meridianoGERALTableAdapter.Connection = CType(revertConnections(Me._meridianoGERALTableAdapter), System.Data.OleDb.OleDbConnection)
					Me._meridianoGERALTableAdapter.Transaction = Nothing
				End If
				If (Not (Me._pontosTableAdapter) Is Nothing) Then
					Me._pontosTableAdapter.Connection = CType(revertConnections(Me._pontosTableAdapter), System.Data.OleDb.OleDbConnection)
					Me._pontosTableAdapter.Transaction = Nothing
				End If
				' AcceptChangesDuringUpdate is set back to True only on adapters that had it on
				' before UpdateAll.
				If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
					Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As System.Data.Common.DataAdapter
					adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
					Dim i As Integer = 0
					Do While (i < adapters.Length)
						Dim adapter As System.Data.Common.DataAdapter = adapters(i)
						adapter.AcceptChangesDuringUpdate = True
						i = (i + 1)
					Loop
				End If
			End Try
			' The result is the total affected-row count from every Update call across updates,
			' inserts and deletes.
			Return result
		End Function

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As IDbConnection) As Boolean
			' Any explicit connection makes every adapter pass without comparison. A missing
			' connection on either side also passes, and otherwise the strings must match exactly
			' by ordinal comparison.
			If (Not (Me._connection) Is Nothing) Then
				Return True
			End If
			If ((Me.Connection Is Nothing) OrElse (inputConnection Is Nothing)) Then
				Return True
			End If
			If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, StringComparison.Ordinal) Then
				Return True
			End If
			Return False
		End Function

		''' <summary>
		''' Update Order Option
		''' </summary>
		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Enum UpdateOrderOption

			''' <summary>
			''' Being 0, InsertUpdateDelete is the value an unset UpdateOrder holds.
			''' </summary>
			InsertUpdateDelete = 0

			UpdateInsertDelete = 1
		End Enum
	End Class
End Namespace
