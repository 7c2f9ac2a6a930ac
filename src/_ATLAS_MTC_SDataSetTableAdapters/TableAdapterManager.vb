Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.CodeDom.Compiler
Namespace _ATLAS_MTC_SDataSetTableAdapters
	''' <summary>
	''' Saves the changes of an _ATLAS_MTC_SDataSet through its table adapter, all in one transaction.
	''' </summary>
	<DesignerCategory("code"), _
	 ToolboxItem(True), _
	 Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
	 Design.HelpKeyword("vs.data.TableAdapterManager")> _
	Public Class TableAdapterManager
		Inherits System.ComponentModel.Component

		''' <summary>
		''' Chooses whether inserts or updates are sent first in UpdateAll. Left unset it holds the
		''' enum's zero value, InsertUpdateDelete.
		''' </summary>
		Private _updateOrder As UpdateOrderOption

		''' <summary>
		''' The only adapter managed here; UpdateAll borrows its connection and throws if it was
		''' never set.
		''' </summary>
		Private _usuarioTableAdapter As UsuarioTableAdapter

		''' <summary>
		''' When True, UpdateAll copies the whole dataset before writing and puts that copy back if
		''' any write fails.
		''' </summary>
		Private _backupDataSetBeforeUpdate As Boolean

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Public Property UpdateOrder() As UpdateOrderOption
			Get
				Return Me._updateOrder
			End Get
			Set(ByVal value As UpdateOrderOption)
				Me._updateOrder = value
			End Set
		End Property

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode(), _
		 Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")> _
		Public Property UsuarioTableAdapter() As UsuarioTableAdapter
			Get
				Return Me._usuarioTableAdapter
			End Get
			Set(ByVal value As UsuarioTableAdapter)
				Me._usuarioTableAdapter = value
			End Set
		End Property

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Public Property BackupDataSetBeforeUpdate() As Boolean
			Get
				Return Me._backupDataSetBeforeUpdate
			End Get
			Set(ByVal value As Boolean)
				Me._backupDataSetBeforeUpdate = value
			End Set
		End Property

		''' <summary>
		''' Writes the added, changed and deleted rows in the order UpdateOrder names, deletions last, and
		''' accepts them only once the transaction has committed.
		''' </summary>
		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Public Overridable Function UpdateAll(ByVal dataSet As _ATLAS_MTC_SDataSet) As Integer
			If (dataSet Is Nothing) Then
				Throw New ArgumentNullException("dataSet")
			End If
			' With no pending changes nothing is checked or opened, and 0 is returned.
			If (dataSet.HasChanges = False) Then
				Return 0
			End If
			If (Me._usuarioTableAdapter Is Nothing) Then
				Throw New ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
			End If
			Dim workConnection As OleDbConnection = Me._usuarioTableAdapter.Connection
			' Records whether this call opened the connection, so Finally closes only a connection
			' it opened and leaves one the caller had open as it was.
			Dim workConnOpened As Boolean = False
			If ((workConnection.State And ConnectionState.Broken) = ConnectionState.Broken) Then
				workConnection.Close()
			End If
			If (workConnection.State = ConnectionState.Closed) Then
				workConnection.Open()
				workConnOpened = True
			End If
			Dim workTransaction As OleDbTransaction = workConnection.BeginTransaction()
			Dim allChangedRows As New List(Of DataRow)()
			Dim result As Integer = 0
			Dim backupDataSet As DataSet = Nothing
			If Me.BackupDataSetBeforeUpdate Then
				backupDataSet = New DataSet()
				backupDataSet.Merge(dataSet)
			End If
			' The adapter's own setting is saved so Finally can restore it; while it is off,
			' written rows keep their Added, Modified or Deleted state, so after a rollback they
			' are still pending and can be sent again.
			Dim acceptChangesDuringUpdate As Boolean = Me._usuarioTableAdapter.Adapter.AcceptChangesDuringUpdate
			Try
				Me._usuarioTableAdapter.Transaction = workTransaction
				Me._usuarioTableAdapter.Adapter.AcceptChangesDuringUpdate = False
				' Example: the default order writes Added, then ModifiedCurrent, then Deleted
				' rows; UpdateInsertDelete swaps the first two.
				Dim order() As DataViewRowState = New DataViewRowState() {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
				If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
					order = New DataViewRowState() {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted}
				End If
				For Each state As DataViewRowState In order
					' Selecting by row state picks out each group, including Deleted rows, which a
					' plain default view would leave out.
					Dim rows() As DataRow = dataSet.Usuario.Select(Nothing, Nothing, state)
					If ((Not (rows) Is Nothing) AndAlso (0 < rows.Length)) Then
						result = (result + Me._usuarioTableAdapter.Update(rows))
						allChangedRows.AddRange(rows)
					End If
				Next
				workTransaction.Commit()
				' Waiting for the commit means a commit that throws leaves every row still marked
				' as changed, matching what the database holds.
				For Each row As DataRow In allChangedRows
					row.AcceptChanges()
				Next
			Catch ex As Exception
				workTransaction.Rollback()
				' Clear then Merge puts back the copy taken before the writes; the exception is
				' then rethrown to the caller either way.
				If Me.BackupDataSetBeforeUpdate Then
					dataSet.Clear()
					dataSet.Merge(backupDataSet)
				End If
				Throw
			Finally
				If workConnOpened Then
					workConnection.Close()
				End If
				' The transaction is detached from every command so a later Fill or Update does
				' not run on this finished one.
				Me._usuarioTableAdapter.Transaction = Nothing
				Me._usuarioTableAdapter.Adapter.AcceptChangesDuringUpdate = acceptChangesDuringUpdate
			End Try
			' The sum of the rows affected as reported by each Update call.
			Return result
		End Function

		''' <summary>
		''' Update Order Option
		''' </summary>
		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Enum UpdateOrderOption

			InsertUpdateDelete = 0

			UpdateInsertDelete = 1
		End Enum
	End Class
End Namespace
