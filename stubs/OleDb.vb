' Stand-in for System.Data.OleDb, which Mono ships as an empty shell, and for the Windows-only Jet
' provider behind it. It holds only the members that BJ calls and hands the work on to SQLite
' through Mono.Data.Sqlite: the Data Source of the connection string is an SQLite file. BJ.vbproj
' compiles it into BJ.exe when it does not build on Windows.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection

        ''' <summary>
        ''' Only Data Source is read. |DataDirectory| is the folder that the AppDomain's
        ''' DataDirectory names, or else the program's own folder.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim dataDirectory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            If dataDirectory Is Nothing Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            Dim fileName As String = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory & "\")
            Inner = New SqliteConnection("Data Source=" & fileName.Replace("\", "/").Replace("//", "/"))
        End Sub

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        ''' <summary>
        ''' Answers OleDbSchemaGuid.Tables alone: one row with the TABLE_NAME of each user table.
        ''' </summary>
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            Dim tables As New DataTable("Tables")
            Using adapter As New SqliteDataAdapter("SELECT name AS TABLE_NAME FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%'", Inner)
                adapter.Fill(tables)
            End Using
            Return tables
        End Function
    End Class

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = Guid.NewGuid()
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Inner As SqliteCommand

        ''' <summary>
        ''' Jet's SELECT @@IDENTITY becomes SQLite's last_insert_rowid(), the key last inserted on
        ''' the same connection.
        ''' </summary>
        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Inner = New SqliteCommand(commandText.Replace("@@IDENTITY", "last_insert_rowid()"), connection.Inner)
        End Sub

        Public ReadOnly Property Parameters() As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Public Function CreateParameter() As SqliteParameter
            Return Inner.CreateParameter()
        End Function

        Public Function ExecuteScalar() As Object
            Return Inner.ExecuteScalar()
        End Function
    End Class

    Public Delegate Sub OleDbRowUpdatedEventHandler(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)

    Public Class OleDbRowUpdatedEventArgs
        Inherits Common.RowUpdatedEventArgs

        Public Sub New(ByVal e As Common.RowUpdatedEventArgs)
            MyBase.New(e.Row, e.Command, e.StatementType, e.TableMapping)
            Status = e.Status
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly inner As New SqliteDataAdapter()

        Public Event RowUpdated As OleDbRowUpdatedEventHandler

        Public Sub New()
            AddHandler inner.RowUpdated, AddressOf OnRowUpdated
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal connection As OleDbConnection)
            Me.New()
            SelectCommand = New OleDbCommand(selectCommandText, connection)
        End Sub

        ''' <summary>
        ''' A handler's Status is handed back, so that it steers the rest of the update.
        ''' </summary>
        Private Sub OnRowUpdated(ByVal sender As Object, ByVal e As Common.RowUpdatedEventArgs)
            Dim args As New OleDbRowUpdatedEventArgs(e)
            RaiseEvent RowUpdated(Me, args)
            e.Status = args.Status
        End Sub

        Public WriteOnly Property SelectCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                inner.SelectCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property InsertCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                inner.InsertCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property UpdateCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                inner.UpdateCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property DeleteCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                inner.DeleteCommand = value.Inner
            End Set
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return inner.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Jet's integers are 32 bits wide: the columns that SQLite reads as Int64 are filled as
        ''' Int32, as Jet gives them.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            For Each column As DataColumn In inner.FillSchema(dataSet, SchemaType.Source, srcTable)(0).Columns
                If column.DataType Is GetType(Long) Then column.DataType = GetType(Integer)
            Next
            Return inner.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return inner.Update(dataTable)
        End Function
    End Class

End Namespace
