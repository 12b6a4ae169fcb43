' Reads every user table of an Access file, through the Jet OLE DB provider, into an in-memory
' snapshot when constructed, then copies that snapshot into the target BJDataSet. Replace clears
' each matching target table and merges the rows in, Append adds them as new rows, and Merge
' matches them by key. Each import loops over table names read afresh from the file and ends with
' AcceptChanges, so the target shows no pending changes.
Option Explicit On 

Imports BJ
Imports System.Data.OleDb

Namespace Global.NORDEREN
Public Class MdbSiteTableImporter
	Inherits NORDEREN.BJImporter
	Private sourceDataset As DataSet

	Public Sub New(ByVal _importSourceFileName As String, ByVal _originalBJDataset As BJDataset)
		MyBase.New(_importSourceFileName, _originalBJDataset)
		Me.connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
			& importSourceFileName
		Me.conn = New OleDbConnection(connectionString)

		Me.sourceDataset = New DataSet("SourceDataSet")
		' A load failure is rethrown, so the constructor fails rather than return an importer with
		' a partial snapshot.
		Me.InitializeSourceDataset()
	End Sub

	Public Overrides Function GetSourceTableNames() As ArrayList
		Dim sourceTableNames As New ArrayList

		Try
			conn.Open()
			' The restrictions are catalog, schema, table name and type; "TABLE" keeps user tables
			' and leaves out views and system tables.
			Dim sourceTableNamesTable As DataTable = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

			For Each sourceTableNamesRow As DataRow In sourceTableNamesTable.Rows
				sourceTableNames.Add(sourceTableNamesRow("TABLE_NAME"))
			Next
		Catch ex As Exception
			' The error is shown but not rethrown, so callers get an empty or partial list.
			MessageBox.Show(ex.Message, "MdbSiteTableImporter:GetSourceTableNames")
		Finally
			conn.Close()
		End Try

		Return sourceTableNames

	End Function

	Private Sub InitializeSourceDataset()
		Dim selectCmd As String
		Dim adapter As OleDbDataAdapter
		Dim tableNames As ArrayList
		tableNames = Me.GetSourceTableNames()

		Try
			conn.Open()
			For Each tableName In tableNames
				' Brackets let table names with spaces work in the query.
				selectCmd = "SELECT * FROM [" & tableName & "]"
				adapter = New OleDbDataAdapter(selectCmd, conn)
				' Each snapshot table takes the source table's name, so later lookups by that name
				' find it.
				adapter.Fill(sourceDataset, CStr(tableName))
			Next
		Catch ex As Exception
			' A table that fails to load would leave the snapshot partial: the import stops here.
			MessageBox.Show(ex.Message, "MdbSiteTableImporter:InitializeSourceDataset")
			Throw
		Finally
			conn.Close()
		End Try
	End Sub

	Public Overrides Function GetDataTable(ByVal tableName As String) As DataTable
		' Returns Nothing if no table of that name was loaded.
		Return sourceDataset.Tables(tableName)
	End Function

	Public Overrides Sub ImportReplace()
		Dim tableName As String

		For Each tableName in Me.GetSourceTableNames()
			' Every source table name must also be a table in the target dataset.
			ClearOriginalTable(tableName)
			CopySourceRowsToOriginalTable(tableName)
		Next

		originalBJDataset.AcceptChanges()
	End Sub

	Private Sub ClearOriginalTable(ByVal tableName As Object)
		Dim origTable As DataTable
		origTable = originalBJDataset.Tables.Item(tableName)
		origTable.Rows.Clear()
	End Sub


	Private Sub CopySourceRowsToOriginalTable(ByVal tableName As Object)
		Dim origTable As DataTable
		Dim sourceTable As DataTable
		origTable = originalBJDataset.Tables.Item(tableName)
		sourceTable = sourceDataset.Tables.Item(tableName)
		origTable.Merge(sourceTable)
	End Sub

	Public Overrides Sub ImportAppend()
		Dim tableName As String

		For Each tableName in Me.GetSourceTableNames()
			AppendSourceRowsToOriginalTable(tableName)
		Next

		originalBJDataset.AcceptChanges()
	End Sub

	' Each source row becomes a new row beside the existing ones; its key is left out, so the
	' table numbers it anew.
	Private Sub AppendSourceRowsToOriginalTable(ByVal tableName As Object)
		Dim origTable As DataTable
		Dim newRow As DataRow
		origTable = originalBJDataset.Tables.Item(tableName)

		For Each sourceRow As DataRow In sourceDataset.Tables.Item(tableName).Rows
			newRow = origTable.NewRow()
			For Each sourceColumn As DataColumn In sourceRow.Table.Columns
				If origTable.Columns.Contains(sourceColumn.ColumnName) AndAlso _
				   sourceColumn.ColumnName <> origTable.PrimaryKey(0).ColumnName Then
					newRow(sourceColumn.ColumnName) = sourceRow(sourceColumn)
				End If
			Next
			origTable.Rows.Add(newRow)
		Next
	End Sub

	Public Overrides Sub ImportMerge()
		Dim tableName As String

		' Merge matches rows by key: source rows replace or add, and rows the source lacks stay.
		For Each tableName in Me.GetSourceTableNames()
			CopySourceRowsToOriginalTable(tableName)
		Next

		originalBJDataset.AcceptChanges()
	End Sub

	Public Overrides Function GetSourceColumnNames(ByVal tableName As String) As ArrayList
		Dim sourceColumns As New ArrayList

		' The name must be one of the tables loaded into the snapshot.
		For Each col As DataColumn In sourceDataset.Tables(tableName).Columns
			sourceColumns.Add(col.ColumnName)
		Next

		Return sourceColumns

	End Function

End Class
End Namespace
