' Defines the shared state and contract for importers that load an external source file into a
' BJDataSet. A subclass builds the connection and implements the three import modes and the
' lookups of source tables and columns. The constructor defaults to Append mode and leaves the
' connection unset.
Option Explicit On
Option Strict On

Imports BJ
Imports System.Data.OleDb

Namespace Global.NORDEREN
Public MustInherit Class BJImporter

	Protected importSourceFileName As String
	Protected connectionString As String
	Protected importType As ImportType
	Protected conn As OleDbConnection
	Protected originalBJDataset As BJDataSet

	''' <summary>
	''' The dataset is held by reference, so imports change the caller's own dataset in place.
	''' </summary>
	Public Sub New(ByVal _importSourceFileName As String, ByRef _originalBJDataset As BJDataset)
		Me.importSourceFileName = _importSourceFileName
		Me.importType = ImportType.Append
		Me.connectionString = ""
		Me.originalBJDataset = _originalBJDataset
	End Sub

	''' <summary>
	''' Returns Nothing until a subclass assigns conn.
	''' </summary>
	Public ReadOnly Property Connection() As System.Data.OleDb.OleDbConnection
		Get
			Return Me.conn
		End Get
	End Property


	Public MustOverride Sub ImportAppend()

	Public MustOverride Sub ImportMerge()

	Public MustOverride Sub ImportReplace()

	Public MustOverride Function GetDataTable(ByVal tableName As String) As DataTable


	Public MustOverride Function GetSourceTableNames() As ArrayList

	Public MustOverride Function GetSourceColumnNames(ByVal tableName As String) As ArrayList

End Class
End Namespace
