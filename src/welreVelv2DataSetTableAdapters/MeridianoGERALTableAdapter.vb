Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.CodeDom.Compiler
Namespace welreVelv2DataSetTableAdapters
	''' <summary>
	''' Reads the meridians for the atlas (FormATLAS_Sis) and writes them back through the
	''' TableAdapterManager.
	''' </summary>
	<Design.HelpKeyword("vs.data.TableAdapter"), _
	 Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
	 DataObject(True), _
	 DesignerCategory("code"), _
	 ToolboxItem(True)> _
	Public Class MeridianoGERALTableAdapter
		Inherits System.ComponentModel.Component

		''' <summary>
		''' Kept for the life of this component once Adapter builds it. The select query is not part
		''' of it until Fill attaches CommandCollection(0).
		''' </summary>
		Private WithEvents _adapter As OleDbDataAdapter

		''' <summary>
		''' This is the one connection shared by the select and all three write commands. It is
		''' Nothing until first requested or assigned.
		''' </summary>
		Private _connection As OleDbConnection

		''' <summary>
		''' Stored so that later reads return it. Starting, committing and rolling back happen
		''' outside this class.
		''' </summary>
		Private _transaction As OleDbTransaction

		''' <summary>
		''' Holds one command after InitCommandCollection: the SELECT at index 0.
		''' </summary>
		Private _commandCollection() As OleDbCommand

		Private _clearBeforeFill As Boolean

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Public Sub New()
			MyBase.New()
			' Fill therefore replaces the table's contents by default, so rows removed from
			' MeridianoGERAL since an earlier Fill vanish from the table too.
			Me.ClearBeforeFill = True
		End Sub

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
			Get
				' InitAdapter asks Me.Connection for each write command, so building the adapter
				' also builds the connection when none exists yet.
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
				' A connection made here is closed and uses the ATLASConnectionString setting. The
				' same object is returned afterwards.
				If (Me._connection Is Nothing) Then
					Me.InitConnection()
				End If
				Return Me._connection
			End Get
			Set(ByVal value As OleDbConnection)
				' Storing value first matters. If the Adapter read below is the first one,
				' InitAdapter binds its commands to value instead of making another connection
				' from settings.
				Me._connection = value
				' After this read the adapter exists, so its insert, delete and update commands
				' are each repointed to value.
				If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
					Me.Adapter.InsertCommand.Connection = value
				End If
				If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
					Me.Adapter.DeleteCommand.Connection = value
				End If
				If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
					Me.Adapter.UpdateCommand.Connection = value
				End If
				Dim i As Integer = 0
				' The select is repointed as well, so Fill and the writes share one connection and
				' can run inside one transaction on it.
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
				Me._transaction = value
				Dim i As Integer = 0
				' InitCommandCollection leaves no empty slot, so the loop sets the transaction on
				' the SELECT without a null test.
				Do While (i < Me.CommandCollection.Length)
					Me.CommandCollection(i).Transaction = Me._transaction
					i = (i + 1)
				Loop
				' Reading Adapter builds it when it is missing, so all three write commands get
				' the transaction even if nothing has been filled or saved yet.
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
				' Built once, on first read.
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
			' "Table" is the name the adapter gives the first result set. This mapping directs it
			' into the typed MeridianoGERAL table.
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "MeridianoGERAL"
			' Each column keeps its own name on both sides, so these names must match the SELECT
			' list in InitCommandCollection.
			tableMapping.ColumnMappings.Add("Código", "Código")
			tableMapping.ColumnMappings.Add("Nome", "Nome")
			tableMapping.ColumnMappings.Add("Meridiano", "Meridiano")
			tableMapping.ColumnMappings.Add("FiguraGeral", "FiguraGeral")
			tableMapping.ColumnMappings.Add("FigDOGgeral", "FigDOGgeral")
			tableMapping.ColumnMappings.Add("FigCATgeral", "FigCATgeral")
			tableMapping.ColumnMappings.Add("Obs1", "Obs1")
			tableMapping.ColumnMappings.Add("Obs2", "Obs2")
			tableMapping.ColumnMappings.Add("Obs3", "Obs3")
			tableMapping.ColumnMappings.Add("Obs4", "Obs4")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New OleDbCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			' The row is matched on Código plus the original Nome and Meridiano, and the figure
			' and Obs columns are not compared. OLE DB binds ? marks by position, so the five
			' parameters below, at indexes 0 to 4, must keep this order.
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM `MeridianoGERAL` WHERE ((`Código` = ?) AND ((? = 1 AND `Nome` IS NULL) OR (`Nome` = ?)) AND ((? = 1 AND `Meridiano` IS NULL) OR (`Meridiano` = ?)))"
			Me._adapter.DeleteCommand.CommandType = CommandType.Text
			' The Original version is the key as first read, so an edited Código in the DataTable
			' still finds the stored row.
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Código", DataRowVersion.Original, False, Nothing))
			' With the null-mapping flag, this carries 1 when the original Nome is null and 0
			' otherwise. For example, a Nome that was originally null gives 1, so the IS NULL
			' branch matches and the null Original_Nome is never compared with =.
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("IsNull_Nome", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Nome", DataRowVersion.Original, True, Nothing))
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Nome", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Nome", DataRowVersion.Original, False, Nothing))
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("IsNull_Meridiano", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Meridiano", DataRowVersion.Original, True, Nothing))
			Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter("Original_Meridiano", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Meridiano", DataRowVersion.Original, False, Nothing))
			Me._adapter.InsertCommand = New OleDbCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			' Código is absent from the column list, so the row's own Código is never written on
			' insert. The nine ? marks match the nine parameters in order.
			Me._adapter.InsertCommand.CommandText = "INSERT INTO `MeridianoGERAL` (`Nome`, `Meridiano`, `FiguraGeral`, `FigDOGgeral`, `FigCATgeral`, `Obs1`, `Obs2`, `Obs3`, `Obs4`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
			Me._adapter.InsertCommand.CommandType = CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Nome", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Nome", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Meridiano", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Meridiano", DataRowVersion.Current, False, Nothing))
			' The three figure columns travel as LongVarBinary byte data, and a size of 0 lets the
			' size come from the value.
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FiguraGeral", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FiguraGeral", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FigDOGgeral", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FigDOGgeral", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("FigCATgeral", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FigCATgeral", DataRowVersion.Current, False, Nothing))
			' The Obs columns are long text, sent as LongVarWChar.
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Obs1", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs1", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Obs2", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs2", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Obs3", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs3", DataRowVersion.Current, False, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter("Obs4", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs4", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand = New OleDbCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			' Indexes 0 to 8 carry the new values, and 9 to 13 the same five-part check as
			' DeleteCommand: Original_Código at 9, IsNull_Nome and Original_Nome at 10 and 11, and
			' IsNull_Meridiano and Original_Meridiano at 12 and 13.
			Me._adapter.UpdateCommand.CommandText = "UPDATE `MeridianoGERAL` SET `Nome` = ?, `Meridiano` = ?, `FiguraGeral` = ?, `FigDOGgeral` = ?, `FigCATgeral` = ?, `Obs1` = ?, `Obs2` = ?, `Obs3` = ?, `Obs4` = ? WHERE ((`Código` = ?) AND ((? = 1 AND `Nome` IS NULL) OR (`Nome` = ?)) AND ((? = 1 AND `Meridiano` IS NULL) OR (`Meridiano` = ?)))"
			Me._adapter.UpdateCommand.CommandType = CommandType.Text
			' The SET values use the Current version, which is the row as edited.
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Nome", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Nome", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Meridiano", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Meridiano", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FiguraGeral", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FiguraGeral", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FigDOGgeral", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FigDOGgeral", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("FigCATgeral", OleDbType.LongVarBinary, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FigCATgeral", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Obs1", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs1", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Obs2", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs2", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Obs3", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs3", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Obs4", OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Obs4", DataRowVersion.Current, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Código", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Código", DataRowVersion.Original, False, Nothing))
			' This uses the same null-mapping flag as the delete, so a row whose original Nome was
			' null can still be found.
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_Nome", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Nome", DataRowVersion.Original, True, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Nome", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Nome", DataRowVersion.Original, False, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_Meridiano", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Meridiano", DataRowVersion.Original, True, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Meridiano", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Meridiano", DataRowVersion.Original, False, Nothing))
		End Sub

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode()> _
		Private Sub InitConnection()
			Me._connection = New OleDbConnection()
			' The connection is not opened here. Fill and Update open it if it is closed and close
			' it again afterwards.
			Me._connection.ConnectionString = My.MySettings.Default.ATLASConnectionString
		End Sub

		<DebuggerNonUserCode(), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Sub InitCommandCollection()
			' An upper bound of 0 gives a one-element array.
			Me._commandCollection = New OleDbCommand(0) {}
			Me._commandCollection(0) = New OleDbCommand()
			Me._commandCollection(0).Connection = Me.Connection
			' Código is selected with the other nine columns so that each row carries the original
			' key the update and delete commands compare against.
			Me._commandCollection(0).CommandText = "SELECT Código, Nome, Meridiano, FiguraGeral, FigDOGgeral, FigCATgeral, Obs1, Obs2, Obs3, Obs4 FROM MeridianoGERAL"
			Me._commandCollection(0).CommandType = CommandType.Text
		End Sub

		<DebuggerNonUserCode(), _
		 DataObjectMethod(DataObjectMethodType.Fill, True), _
		 Design.HelpKeyword("vs.data.TableAdapter"), _
		 GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overridable Function Fill(ByVal dataTable As welreVelv2DataSet.MeridianoGERALDataTable) As Integer
			' InitAdapter leaves SelectCommand unset, so Fill attaches the query on each call.
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			' With ClearBeforeFill set to False, the fetched rows go into the table alongside what
			' it already holds.
			If (Me.ClearBeforeFill = True) Then
				dataTable.Clear()
			End If
			' Returns how many rows were added or refreshed.
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function

		<GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
		 DebuggerNonUserCode(), _
		 Design.HelpKeyword("vs.data.TableAdapter")> _
		Public Overridable Overloads Function Update(ByVal dataRows() As DataRow) As Integer
			' Each row goes to the insert, update or delete command according to its RowState, and
			' unchanged rows are skipped. A command that touches no row raises a concurrency
			' error. The result is the count of rows written.
			Return Me.Adapter.Update(dataRows)
		End Function
	End Class
End Namespace
