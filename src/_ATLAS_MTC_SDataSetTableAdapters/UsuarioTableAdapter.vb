Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.CodeDom.Compiler
Namespace _ATLAS_MTC_SDataSetTableAdapters
	''' <summary>
	''' Reads and writes the single Usuario row through one OleDbDataAdapter. The connection, adapter and
	''' SELECT command are all created lazily on first use.
	''' </summary>
	<Design.HelpKeyword("vs.data.TableAdapter"), _
	 Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
	 DataObject(True), _
	 DesignerCategory("code"), _
	 ToolboxItem(True)> _
	Public Class UsuarioTableAdapter
		Inherits System.ComponentModel.Component

		''' <summary>
		''' Built by InitAdapter on the first read of Adapter; it carries the table mapping and the
		''' DELETE, INSERT and UPDATE commands, all on one connection.
		''' </summary>
		Private WithEvents _adapter As OleDbDataAdapter

		''' <summary>
		''' Created by InitConnection on the first read of Connection; every command here is given
		''' this same object, so one open or one transaction covers all of them.
		''' </summary>
		Private _connection As OleDbConnection

		''' <summary>
		''' Set by TableAdapterManager.UpdateAll during a save and set back to Nothing afterwards.
		''' </summary>
		Private _transaction As OleDbTransaction

		''' <summary>
		''' Holds one command, the SELECT at index 0, which Fill installs as the adapter's select
		''' command.
		''' </summary>
		Private _commandCollection() As OleDbCommand

		Private _clearBeforeFill As Boolean

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Public Sub New()
			MyBase.New()
			' With this True, each Fill empties the table before reading, so a refill replaces the
			' rows instead of adding the read rows to those already held.
			Me.ClearBeforeFill = True
		End Sub

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
			Get
				' The Nothing check means InitAdapter runs once per instance; the mapping and
				' commands are never rebuilt.
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter()
				End If
				Return Me._adapter
			End Get
		End Property

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Friend ReadOnly Property Connection() As OleDbConnection
			Get
				' Reading this from InitAdapter or InitCommandCollection is what creates the
				' shared connection.
				If (Me._connection Is Nothing) Then
					Me.InitConnection()
				End If
				Return Me._connection
			End Get
		End Property

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Friend Property Transaction() As OleDbTransaction
			Get
				Return Me._transaction
			End Get
			Set(ByVal value As OleDbTransaction)
				' Storing the value alone is not enough: it must be copied onto each command, or
				' they would run outside the transaction.
				Me._transaction = value
				Dim i As Integer = 0
				' Reading CommandCollection and Adapter here builds them if needed, so setting a
				' transaction also completes initialization; setting Nothing detaches every
				' command again.
				Do While (i < Me.CommandCollection.Length)
					Me.CommandCollection(i).Transaction = Me._transaction
					i = (i + 1)
				Loop
				' Adapter is never Nothing after its getter runs, and InitAdapter creates all
				' three write commands, so each of these branches is taken.
				If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
					Me.Adapter.DeleteCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
					Me.Adapter.InsertCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
					Me.Adapter.UpdateCommand.Transaction = Me._transaction
				End If
			End Set
		End Property

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected ReadOnly Property CommandCollection() As OleDbCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection()
				End If
				Return Me._commandCollection
			End Get
		End Property

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set(ByVal value As Boolean)
				Me._clearBeforeFill = value
			End Set
		End Property

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Sub InitAdapter()
			Me._adapter = New OleDbDataAdapter()
			Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
			' The adapter names the first result set "Table"; mapping it to Usuario lets Fill and
			' Update find the typed table, with each column mapped to the same name.
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "Usuario"
			tableMapping.ColumnMappings.Add("Código", "Código")
			tableMapping.ColumnMappings.Add("NomeUsuario", "NomeUsuario")
			tableMapping.ColumnMappings.Add("S1", "S1")
			tableMapping.ColumnMappings.Add("S2", "S2")
			tableMapping.ColumnMappings.Add("S3", "S3")
			tableMapping.ColumnMappings.Add("S4", "S4")
			tableMapping.ColumnMappings.Add("S5", "S5")
			tableMapping.ColumnMappings.Add("DV", "DV")
			tableMapping.ColumnMappings.Add("DVH", "DVH")
			tableMapping.ColumnMappings.Add("DTU", "DTU")
			tableMapping.ColumnMappings.Add("DTI", "DTI")
			tableMapping.ColumnMappings.Add("DTH1", "DTH1")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New OleDbCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			' Only the key is compared, taken from the row's Original version, so the stored row
			' is found even if Código was changed in memory.
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Usuario` WHERE (`Código` = ?)"
			Me._adapter.DeleteCommand.CommandType = CommandType.Text
			' Parameter arguments: name, type, size 0, direction, precision and scale 0, source
			' column, row version, no null mapping, no fixed value.
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Código", DataRowVersion.Original, False, Nothing))
			Me._adapter.InsertCommand = New OleDbCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			' OLE DB binds ? placeholders by position, not by name, so the parameters must be
			' added in exactly this column order. Código is not in the list, so its value in the
			' row is never sent on insert.
			Me._adapter.InsertCommand.CommandText = "INSERT INTO `Usuario` (`NomeUsuario`, `S1`, `S2`, `S3`, `S4`, `S5`, `DV`, `DVH`, `DTU`, `DTI`, `DTH1`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
			Me._adapter.InsertCommand.CommandType = CommandType.Text
			' Each insert value comes from the row's Current version of the column of the same
			' name.
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NomeUsuario", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NomeUsuario", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("S1", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S1", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("S2", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S2", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("S3", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S3", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("S4", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S4", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("S5", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S5", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DV", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DV", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DVH", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DVH", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DTU", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DTU", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DTI", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DTI", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("DTH1", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DTH1", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand = New OleDbCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			' Eleven SET values come first and the key last, matching the order of the Add calls
			' below. Example: a row read with Código 5 whose Código is later changed to 7 is still
			' updated WHERE Código = 5, and its stored Código stays 5 since it is not in SET.
			Me._adapter.UpdateCommand.CommandText = "UPDATE `Usuario` SET `NomeUsuario` = ?, `S1` = ?, `S2` = ?, `S3` = ?, `S4` = ?, `S5` = ?, `DV` = ?, `DVH` = ?, `DTU` = ?, `DTI` = ?, `DTH1` = ? WHERE (`Código` = ?)"
			Me._adapter.UpdateCommand.CommandType = CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NomeUsuario", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NomeUsuario", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("S1", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S1", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("S2", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S2", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("S3", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S3", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("S4", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S4", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("S5", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "S5", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DV", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DV", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DVH", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DVH", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DTU", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DTU", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DTI", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DTI", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("DTH1", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DTH1", DataRowVersion.Current, False, Nothing))
			' The last ? is the key, read from the Original version of Código.
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Código", DataRowVersion.Original, False, Nothing))
		End Sub

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Private Sub InitConnection()
			Me._connection = New OleDbConnection()
			' The connection string is read from application settings once, on first use; a later
			' change to the setting does not reach this connection.
			Me._connection.ConnectionString = My.MySettings.Default.ATLAS_MTC_SConnectionString
		End Sub

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Sub InitCommandCollection()
			' In Visual Basic the bound 0 is the upper index, so this array has one element.
			Me._commandCollection = New OleDbCommand(0) {}
			Me._commandCollection(0) = New OleDbCommand()
			Me._commandCollection(0).Connection = Me.Connection
			' Selects the same columns the mapping names, so every mapped column is filled.
			Me._commandCollection(0).CommandText = "SELECT Código, NomeUsuario, S1, S2, S3, S4, S5, DV, DVH, DTU, DTI, DTH1 FROM Usuario"
			Me._commandCollection(0).CommandType = CommandType.Text
		End Sub

		<DebuggerNonUserCode(), _
		 DataObjectMethod(DataObjectMethodType.Fill, True), _
		 Design.HelpKeyword("vs.data.TableAdapter"), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overridable Function Fill(ByVal dataTable As _ATLAS_MTC_SDataSet.UsuarioDataTable) As Integer
			' The SELECT is attached anew on each call; its transaction, if any, was set through
			' the Transaction loop over CommandCollection.
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			' If ClearBeforeFill is False, rows already held stay and the read rows are added to
			' them or merged with them by key.
			If (Me.ClearBeforeFill = True) Then
				dataTable.Clear()
			End If
			' Returns the number of rows the adapter added or refreshed; the adapter opens and
			' closes the connection itself when it finds it closed.
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode(), _
		 Design.HelpKeyword("vs.data.TableAdapter")> _
		Public Overridable Function Update(ByVal dataRows() As DataRow) As Integer
			' The adapter sends INSERT, UPDATE or DELETE for each row by its RowState and skips
			' unchanged rows; a command that touches no row raises a concurrency exception, and
			' rows are accepted as they go unless AcceptChangesDuringUpdate was turned off, as
			' UpdateAll does.
			Return Me.Adapter.Update(dataRows)
		End Function
	End Class
End Namespace
