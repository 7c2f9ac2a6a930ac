' Reads and writes the Pontos table of an OLE DB database through one OleDbDataAdapter. Callers
' can work in bulk through a typed PontosDataTable, or row by row through direct Insert, Update
' and Delete calls. The adapter, the connection and the one-element SELECT command array are each
' built lazily on the first read of their properties, and each command built takes its connection
' from the Connection property. Fill and GetData run the SELECT, and the Update overloads hand
' changed rows to the adapter, which picks the INSERT, UPDATE or DELETE command for each row
' state. DELETE and UPDATE match a row on Código plus the original Ponto, NomeChines and Cód
' meridiano values, and setting Connection or Transaction pushes the value into every command the
' instance holds.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports ATLAS.welreVelv2DataSetTableAdapters
Imports System.ComponentModel
Imports System.CodeDom.Compiler
Namespace welreVelv2DataSetTableAdapters
	''' <summary>
	''' A component that owns one adapter and its commands; a new instance connects with the
	''' application setting ATLASConnectionString until Connection is replaced.
	''' </summary>
	<Design.HelpKeyword("vs.data.TableAdapter"), _
	 Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
	 DataObject(True), _
	 DesignerCategory("code"), _
	 ToolboxItem(True)> _
	Public Class PontosTableAdapter
		Inherits System.ComponentModel.Component

		''' <summary>
		''' Nothing until Adapter is first read; afterwards it holds the table mapping and the
		''' INSERT, UPDATE and DELETE commands built by InitAdapter, while its SelectCommand is only
		''' assigned by Fill and GetData.
		''' </summary>
		Private WithEvents _adapter As OleDbDataAdapter

		''' <summary>
		''' Nothing until the Connection getter or setter assigns it; the getter creates it from
		''' application settings without opening it.
		''' </summary>
		Private _connection As OleDbConnection

		''' <summary>
		''' Stays Nothing unless a caller sets Transaction, and is only copied into the commands at
		''' the moment it is set.
		''' </summary>
		Private _transaction As OleDbTransaction

		''' <summary>
		''' Holds the SELECT command at index 0; it is built on the first read of CommandCollection.
		''' </summary>
		Private _commandCollection() As OleDbCommand

		''' <summary>
		''' Read by Fill only; GetData always fills a fresh table.
		''' </summary>
		Private _clearBeforeFill As Boolean

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Public Sub New()
			MyBase.New()
			' Fill therefore empties the target table by default, so a refill does not keep the
			' old rows beside the newly read ones.
			Me.ClearBeforeFill = True
		End Sub

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
			Get
				' The first read builds the adapter, which in turn reads Connection, so the
				' connection is also created here if none exists yet.
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter()
				End If
				Return Me._adapter
			End Get
		End Property

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Friend Property Connection() As OleDbConnection
			Get
				If (Me._connection Is Nothing) Then
					Me.InitConnection()
				End If
				Return Me._connection
			End Get
			Set(ByVal value As OleDbConnection)
				' The field is set before Adapter is read: if the adapter does not exist yet,
				' InitAdapter builds its commands from Connection and so already picks up this
				' value.
				Me._connection = value
				' The INSERT, DELETE and UPDATE commands are repointed one by one; the SELECT
				' needs no separate step because the SelectCommand set by Fill is the same object
				' as CommandCollection(0), handled by the loop below.
				If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
					Me.Adapter.InsertCommand.Connection = value
				End If
				If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
					Me.Adapter.DeleteCommand.Connection = value
				End If
				If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
					Me.Adapter.UpdateCommand.Connection = value
				End If
				' Reading CommandCollection may build the SELECT command at this point; either way
				' index 0 ends up on the new connection.
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					If (Not (Me.CommandCollection(i)) Is Nothing) Then
						Me.CommandCollection(i).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Friend Property Transaction() As OleDbTransaction
			Get
				Return Me._transaction
			End Get
			Set(ByVal value As OleDbTransaction)
				' This loop has no null check on its elements; InitCommandCollection always fills
				' its single slot.
				Me._transaction = value
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					Me.CommandCollection(i).Transaction = Me._transaction
					i = (i + 1)
				Loop
				' Reading Adapter here creates the adapter if needed, so only the checks on the
				' individual commands decide whether a transaction is assigned.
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
				' Only one command, the SELECT of all seventeen columns, is ever placed in the
				' array.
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
			' The whole adapter is configured in this method: the table mapping first, then the
			' DELETE, INSERT and UPDATE commands, each wired to Connection as it stands now.
			Me._adapter = New OleDbDataAdapter()
			Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
			' Fill without a table name reads into the source table "Table"; this mapping sends
			' those rows to the DataSet table "Pontos", and each column keeps its own name.
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "Pontos"
			tableMapping.ColumnMappings.Add("Código", "Código")
			tableMapping.ColumnMappings.Add("Ponto", "Ponto")
			tableMapping.ColumnMappings.Add("NomeChines", "NomeChines")
			tableMapping.ColumnMappings.Add("FigDOG", "FigDOG")
			tableMapping.ColumnMappings.Add("FiguraPonto", "FiguraPonto")
			tableMapping.ColumnMappings.Add("Localização", "Localização")
			tableMapping.ColumnMappings.Add("Função", "Função")
			tableMapping.ColumnMappings.Add("FigCAT", "FigCAT")
			tableMapping.ColumnMappings.Add("LocalPET", "LocalPET")
			tableMapping.ColumnMappings.Add("FunçãoPET", "FunçãoPET")
			tableMapping.ColumnMappings.Add("InserçãoPET", "InserçãoPET")
			tableMapping.ColumnMappings.Add("ObsPET", "ObsPET")
			tableMapping.ColumnMappings.Add("Obs1", "Obs1")
			tableMapping.ColumnMappings.Add("Obs2", "Obs2")
			tableMapping.ColumnMappings.Add("Obs3", "Obs3")
			tableMapping.ColumnMappings.Add("Obs4", "Obs4")
			tableMapping.ColumnMappings.Add("Cód meridiano", "Cód meridiano")
			' Once added to the adapter, the mapping applies to Fill and to the row-based Update
			' calls alike.
			Me._adapter.TableMappings.Add(tableMapping)
			' Later Connection changes reach this command through the Connection setter, not
			' through this line.
			Me._adapter.DeleteCommand = New OleDbCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			' A row is deleted only if Código and the original Ponto, NomeChines and Cód meridiano
			' still match; the binary and long-text columns are not compared. Each (? = 1 AND col
			' IS NULL) OR (col = ?) pair lets a null original match a null column, since col =
			' NULL is never true.
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Pontos` WHERE ((`Código` = ?) AND ((? = 1 AND `Ponto` IS NULL) OR (`Ponto` = ?)) AND ((? = 1 AND `NomeChines` IS NULL) OR (`NomeChines` = ?)) AND ((? = 1 AND `Cód meridiano` IS NULL) OR (`Cód meridiano` = ?)))"
			Me._adapter.DeleteCommand.CommandType = CommandType.Text
			' OLE DB binds ? markers by position, not by name, so these seven Add calls must
			' follow the order of the markers in the text above.
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Código", DataRowVersion.Original, False, Nothing))
			' The True argument makes this a null-mapping parameter: during Adapter.Update the
			' adapter sets it to 1 when the row's original Ponto is null and 0 otherwise, which
			' picks the matching branch of the WHERE pair.
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("IsNull_Ponto", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Ponto", DataRowVersion.Original, True, Nothing))
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Ponto", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Ponto", DataRowVersion.Original, False, Nothing))
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("IsNull_NomeChines", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NomeChines", DataRowVersion.Original, True, Nothing))
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_NomeChines", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NomeChines", DataRowVersion.Original, False, Nothing))
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("IsNull_Cód_meridiano", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cód meridiano", DataRowVersion.Original, True, Nothing))
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Cód_meridiano", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cód meridiano", DataRowVersion.Original, False, Nothing))
			Me._adapter.InsertCommand = New OleDbCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			' Código is not in the column list, so its value is never taken from the row on
			' insert.
			Me._adapter.InsertCommand.CommandText = "INSERT INTO `Pontos` (`Ponto`, `NomeChines`, `FigDOG`, `FiguraPonto`, `Localização`, `Função`, `FigCAT`, `LocalPET`, `FunçãoPET`, `InserçãoPET`, `ObsPET`, `Obs1`, `Obs2`, `Obs3`, `Obs4`, `Cód meridiano`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
			Me._adapter.InsertCommand.CommandType = CommandType.Text
			' Insert values come from the Current version of each row, in the order of the column
			' list; FigDOG, FiguraPonto and FigCAT are sent as binary, Ponto and NomeChines as
			' variable text, and the other text columns as long text.
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Ponto", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Ponto", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("NomeChines", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NomeChines", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FigDOG", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FigDOG", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FiguraPonto", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FiguraPonto", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Localização", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Localização", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Função", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Função", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FigCAT", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FigCAT", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("LocalPET", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "LocalPET", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FunçãoPET", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FunçãoPET", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("InserçãoPET", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InserçãoPET", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("ObsPET", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ObsPET", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Obs1", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs1", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Obs2", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs2", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Obs3", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs3", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Obs4", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs4", DataRowVersion.Current, False, Nothing))
			' The parameter name uses an underscore while SourceColumn keeps the space of the
			' column name "Cód meridiano"; row values are bound through SourceColumn and position.
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Cód_meridiano", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cód meridiano", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand = New OleDbCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			' The first sixteen ? marks are the new values and the last seven are the concurrency
			' check, which is the same as in DeleteCommand. UpdateCommand parameters 16 to 22 must
			' stay in this order for Update(...) to bind them correctly.
			Me._adapter.UpdateCommand.CommandText = "UPDATE `Pontos` SET `Ponto` = ?, `NomeChines` = ?, `FigDOG` = ?, `FiguraPonto` = ?, `Localização` = ?, `Função` = ?, `FigCAT` = ?, `LocalPET` = ?, `FunçãoPET` = ?, `InserçãoPET` = ?, `ObsPET` = ?, `Obs1` = ?, `Obs2` = ?, `Obs3` = ?, `Obs4` = ?, `Cód meridiano` = ? WHERE ((`Código` = ?) AND ((? = 1 AND `Ponto` IS NULL) OR (`Ponto` = ?)) AND ((? = 1 AND `NomeChines` IS NULL) OR (`NomeChines` = ?)) AND ((? = 1 AND `Cód meridiano` IS NULL) OR (`Cód meridiano` = ?)))"
			Me._adapter.UpdateCommand.CommandType = CommandType.Text
			' Indexes 0 to 15 carry the new Current values, in the order of the SET list.
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Ponto", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Ponto", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("NomeChines", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NomeChines", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FigDOG", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FigDOG", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FiguraPonto", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FiguraPonto", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Localização", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Localização", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Função", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Função", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FigCAT", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FigCAT", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("LocalPET", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "LocalPET", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FunçãoPET", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FunçãoPET", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("InserçãoPET", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InserçãoPET", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("ObsPET", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ObsPET", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Obs1", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs1", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Obs2", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs2", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Obs3", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs3", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Obs4", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs4", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Cód_meridiano", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cód meridiano", DataRowVersion.Current, False, Nothing))
			' From here on the Original row version is used, so the WHERE clause checks the values
			' the row had when it was read, not the edited ones.
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Código", DataRowVersion.Original, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_Ponto", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Ponto", DataRowVersion.Original, True, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Ponto", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Ponto", DataRowVersion.Original, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_NomeChines", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NomeChines", DataRowVersion.Original, True, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_NomeChines", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NomeChines", DataRowVersion.Original, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_Cód_meridiano", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cód meridiano", DataRowVersion.Original, True, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Cód_meridiano", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cód meridiano", DataRowVersion.Original, False, Nothing))
		End Sub

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Private Sub InitConnection()
			Me._connection = New OleDbConnection()
			' The connection string is read from the application settings each time a connection
			' is created here.
			Me._connection.ConnectionString = My.MySettings.Default.ATLASConnectionString
		End Sub

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Sub InitCommandCollection()
			' An array of length one, since OleDbCommand(0) declares upper bound 0.
			Me._commandCollection = New OleDbCommand(0) {}
			Me._commandCollection(0) = New OleDbCommand()
			Me._commandCollection(0).Connection = Me.Connection
			' The column list matches the seventeen mappings in InitAdapter; Cód meridiano is
			' bracketed because of its space, while the other commands quote names with backticks.
			Me._commandCollection(0).CommandText = "SELECT Código, Ponto, NomeChines, FigDOG, FiguraPonto, Localização, Função, FigCAT, LocalPET, FunçãoPET, InserçãoPET, ObsPET, Obs1, Obs2, Obs3, Obs4, [Cód meridiano] FROM Pontos"
			Me._commandCollection(0).CommandType = CommandType.Text
		End Sub

		<DebuggerNonUserCode(), _
		 DataObjectMethod(DataObjectMethodType.Fill, True), _
		 Design.HelpKeyword("vs.data.TableAdapter"), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overridable Function Fill(ByVal dataTable As welreVelv2DataSet.PontosDataTable) As Integer
			' The SELECT is assigned on each call, so Fill works even though InitAdapter never
			' sets it; the adapter opens a closed connection for the read and closes it again.
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = True) Then
				' With ClearBeforeFill False, existing rows stay and the fetched rows are added to
				' them.
				dataTable.Clear()
			End If
			' The result is the number of rows the adapter added or refreshed, 0 for an empty
			' Pontos table.
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function

		<Design.HelpKeyword("vs.data.TableAdapter"), _
		 DataObjectMethod(DataObjectMethodType.[Select], True), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Public Overridable Function GetData() As welreVelv2DataSet.PontosDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			' A new table is created on each call, so ClearBeforeFill has no effect here and no
			' row count is returned.
			Dim dataTable As welreVelv2DataSet.PontosDataTable = New welreVelv2DataSet.PontosDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function

		<DebuggerNonUserCode(), _
		 Design.HelpKeyword("vs.data.TableAdapter"), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overridable Overloads Function Update(ByVal dataTable As welreVelv2DataSet.PontosDataTable) As Integer
			' Each Added, Modified or Deleted row runs InsertCommand, UpdateCommand or
			' DeleteCommand with parameters filled from the row, and the result is the number of
			' rows changed. When an UPDATE or DELETE matches no row because the stored values
			' differ from the originals, the adapter raises DBConcurrencyException.
			Return Me.Adapter.Update(dataTable)
		End Function

		<DebuggerNonUserCode(), _
		 Design.HelpKeyword("vs.data.TableAdapter"), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overridable Overloads Function Update(ByVal dataSet As welreVelv2DataSet) As Integer
			' Only the table reached through the source name "Pontos" is written; other tables of
			' the data set are left alone.
			Return Me.Adapter.Update(dataSet, "Pontos")
		End Function

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 Design.HelpKeyword("vs.data.TableAdapter")> _
		Public Overridable Overloads Function Update(ByVal dataRow As DataRow) As Integer
			' Wraps the single row in a one-element array so it takes the same path as the array
			' overload.
			Return Me.Adapter.Update(New DataRow() {dataRow})
		End Function

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode(), _
		 Design.HelpKeyword("vs.data.TableAdapter")> _
		Public Overridable Overloads Function Update(ByVal dataRows() As DataRow) As Integer
			' Rows are sent in array order, each with the command chosen by its RowState;
			' Unchanged rows are skipped.
			Return Me.Adapter.Update(dataRows)
		End Function

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode(), _
		 Design.HelpKeyword("vs.data.TableAdapter"), _
		 DataObjectMethod(DataObjectMethodType.Delete, True)> _
		Public Overridable Overloads Function Delete(ByVal Original_Código As Integer, ByVal Original_Ponto As String, ByVal Original_NomeChines As String, ByVal Original_Cód_meridiano As Nullable(Of Integer)) As Integer
			' Parameter indexes follow the ? order of the DELETE text. For example, Delete(5, "X",
			' Nothing, 3) sets 5, 0, "X", 1, DBNull, 0, 3, which reads as Código = 5 AND Ponto =
			' 'X' AND NomeChines IS NULL AND Cód meridiano = 3.
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Código, Integer)
			' A Nothing string stands for a null original value: the flag 1 selects the IS NULL
			' branch, and the compared value becomes DBNull.
			If (Original_Ponto Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Ponto, String)
			End If
			If (Original_NomeChines Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_NomeChines, String)
			End If
			' The nullable integer is tested with HasValue, so the branches are the other way
			' round from the string checks above: a value gives flag 0, no value gives flag 1.
			If (Original_Cód_meridiano.HasValue = True) Then
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Cód_meridiano.Value, Integer)
			Else
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = DBNull.Value
			End If
			' The state is saved so the Finally block can restore it, and a connection the caller
			' already opened, for example for a transaction, stays open after the call.
			Dim previousConnectionState As ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			' The bit test treats any state that includes the Open flag as open.
			If ((Me.Adapter.DeleteCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open()
			End If
			Try
				' A result of 0 means no stored row matched the key and the original values;
				' ExecuteNonQuery does not throw in that case.
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery()
				Return returnValue
			Finally
				' This also runs when ExecuteNonQuery throws, so a failed delete does not leave
				' behind a connection that this method opened.
				If (previousConnectionState = ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close()
				End If
			End Try
		End Function

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode(), _
		 DataObjectMethod(DataObjectMethodType.Insert, True), _
		 Design.HelpKeyword("vs.data.TableAdapter")> _
		Public Overridable Overloads Function Insert(ByVal Ponto As String, ByVal NomeChines As String, ByVal FigDOG() As Byte, ByVal FiguraPonto() As Byte, ByVal Localização As String, ByVal Função As String, ByVal FigCAT() As Byte, ByVal LocalPET As String, ByVal FunçãoPET As String, ByVal InserçãoPET As String, ByVal ObsPET As String, ByVal Obs1 As String, ByVal Obs2 As String, ByVal Obs3 As String, ByVal Obs4 As String, ByVal Cód_meridiano As Nullable(Of Integer)) As Integer
			' Each argument goes to the parameter at the same index as its column in the INSERT
			' list, and Nothing becomes DBNull so the column is stored as null; Código has no
			' argument.
			If (Ponto Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(0).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(Ponto, String)
			End If
			If (NomeChines Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(NomeChines, String)
			End If
			If (FigDOG Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(FigDOG, Byte())
			End If
			If (FiguraPonto Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(FiguraPonto, Byte())
			End If
			If (Localização Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(Localização, String)
			End If
			If (Função Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(Função, String)
			End If
			If (FigCAT Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(6).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(FigCAT, Byte())
			End If
			If (LocalPET Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(7).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(LocalPET, String)
			End If
			If (FunçãoPET Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(8).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(8).Value = CType(FunçãoPET, String)
			End If
			If (InserçãoPET Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(9).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(InserçãoPET, String)
			End If
			If (ObsPET Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(10).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(10).Value = CType(ObsPET, String)
			End If
			If (Obs1 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(11).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(11).Value = CType(Obs1, String)
			End If
			If (Obs2 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(12).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(12).Value = CType(Obs2, String)
			End If
			If (Obs3 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(13).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(13).Value = CType(Obs3, String)
			End If
			If (Obs4 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(14).Value = DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(14).Value = CType(Obs4, String)
			End If
			' Without a value, Cód meridiano is inserted as null.
			If (Cód_meridiano.HasValue = True) Then
				Me.Adapter.InsertCommand.Parameters(15).Value = CType(Cód_meridiano.Value, Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(15).Value = DBNull.Value
			End If
			' This uses the same open-and-restore pattern as Delete; the return value is the row
			' count ExecuteNonQuery reports for the INSERT.
			Dim previousConnectionState As ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open()
			End If
			Try
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery()
				Return returnValue
			Finally
				If (previousConnectionState = ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close()
				End If
			End Try
		End Function

		<DataObjectMethod(DataObjectMethodType.Update, True), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 Design.HelpKeyword("vs.data.TableAdapter"), _
		 DebuggerNonUserCode()> _
		Public Overridable Overloads Function Update(ByVal Ponto As String, ByVal NomeChines As String, ByVal FigDOG() As Byte, ByVal FiguraPonto() As Byte, ByVal Localização As String, ByVal Função As String, ByVal FigCAT() As Byte, ByVal LocalPET As String, ByVal FunçãoPET As String, ByVal InserçãoPET As String, ByVal ObsPET As String, ByVal Obs1 As String, ByVal Obs2 As String, ByVal Obs3 As String, ByVal Obs4 As String, ByVal Cód_meridiano As Nullable(Of Integer), ByVal Original_Código As Integer, ByVal Original_Ponto As String, ByVal Original_NomeChines As String, ByVal Original_Cód_meridiano As Nullable(Of Integer)) As Integer
			' Arguments one to sixteen become the SET values at indexes 0 to 15, with Nothing
			' stored as null; the last four arguments feed the concurrency check at indexes 16 to
			' 22, exactly as in Delete.
			If (Ponto Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(0).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Ponto, String)
			End If
			If (NomeChines Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(1).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NomeChines, String)
			End If
			If (FigDOG Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(FigDOG, Byte())
			End If
			If (FiguraPonto Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(3).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FiguraPonto, Byte())
			End If
			If (Localização Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Localização, String)
			End If
			If (Função Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(5).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Função, String)
			End If
			If (FigCAT Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(6).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FigCAT, Byte())
			End If
			If (LocalPET Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(7).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LocalPET, String)
			End If
			If (FunçãoPET Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(8).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FunçãoPET, String)
			End If
			If (InserçãoPET Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(InserçãoPET, String)
			End If
			If (ObsPET Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(10).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ObsPET, String)
			End If
			If (Obs1 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(11).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Obs1, String)
			End If
			If (Obs2 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(12).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Obs2, String)
			End If
			If (Obs3 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(13).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Obs3, String)
			End If
			If (Obs4 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(14).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Obs4, String)
			End If
			If (Cód_meridiano.HasValue = True) Then
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Cód_meridiano.Value, Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(15).Value = DBNull.Value
			End If
			' For example, with Original_Ponto Nothing, indexes 17 and 18 get 1 and DBNull, so the
			' WHERE clause requires Ponto to be null in the stored row.
			Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Código, Integer)
			If (Original_Ponto Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1, Object)
				Me.Adapter.UpdateCommand.Parameters(18).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0, Object)
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Ponto, String)
			End If
			If (Original_NomeChines Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1, Object)
				Me.Adapter.UpdateCommand.Parameters(20).Value = DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0, Object)
				Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_NomeChines, String)
			End If
			' A value gives flag 0 and compares the stored code; no value gives flag 1 and
			' requires the stored Cód meridiano to be null.
			If (Original_Cód_meridiano.HasValue = True) Then
				Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0, Object)
				Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Cód_meridiano.Value, Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1, Object)
				Me.Adapter.UpdateCommand.Parameters(22).Value = DBNull.Value
			End If
			' A result of 0 means the stored row no longer matches Original_Código and the three
			' original values, so nothing was changed and no exception is raised.
			Dim previousConnectionState As ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open()
			End If
			Try
				Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery()
				Return returnValue
			Finally
				If (previousConnectionState = ConnectionState.Closed) Then
					Me.Adapter.UpdateCommand.Connection.Close()
				End If
			End Try
		End Function
	End Class
End Namespace
