Imports System.Collections.Generic
Imports System.Data.OleDb

Namespace BJDataSetTableAdapters

    ''' <summary>
    ''' What the four TableAdapters share: an OleDbDataAdapter over the connection string of the
    ''' settings, which reads the whole table and writes each changed row back by its key.
    ''' </summary>
    Public MustInherit Class BJTableAdapter
        ''' <summary>
        ''' One connection per adapter serves the select, insert, update and delete commands and
        ''' GetIdentity, so the identity query runs on the same connection as the insert it follows.
        ''' </summary>
        Private ReadOnly connection As New OleDbConnection(My.Settings.BJConnectionString)
        Private ReadOnly adapter As OleDbDataAdapter

        ''' <summary>
        ''' With the default True, Fill empties the table first, so a refill holds only what the
        ''' database holds and keeps no rows that are gone from it.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True

        ''' <summary>
        ''' The insert takes every column but the key, which the database numbers; update and delete
        ''' find the row by its original key.
        ''' </summary>
        Protected Sub New(ByVal table As DataTable)
            ' The table must declare a primary key, and only the key's first column is used.
            Dim key As String = table.PrimaryKey(0).ColumnName
            Dim columns As New List(Of String)
            Dim names As New List(Of String)
            Dim marks As New List(Of String)
            ' The three lists grow in step, so the n-th name, the n-th ? and the n-th parameter
            ' all refer to one column; for a key ID and columns A, B the insert reads INSERT INTO
            ' [t] ([A], [B]) VALUES (?, ?).
            For Each column As DataColumn In table.Columns
                If column.ColumnName <> key Then
                    columns.Add(column.ColumnName)
                    names.Add("[" & column.ColumnName & "]")
                    marks.Add("?")
                End If
            Next

            adapter = New OleDbDataAdapter("SELECT * FROM [" & table.TableName & "]", connection)
            adapter.InsertCommand = NewCommand("INSERT INTO [" & table.TableName & "] (" & String.Join(", ", names) & _
                ") VALUES (" & String.Join(", ", marks) & ")", columns, Nothing)
            ' Joining with " = ?, " and ending with " = ?" gives SET [A] = ?, [B] = ? WHERE [ID] =
            ' ?, which is why NewCommand adds the column parameters first and the key last.
            adapter.UpdateCommand = NewCommand("UPDATE [" & table.TableName & "] SET " & String.Join(" = ?, ", names) & _
                " = ? WHERE [" & key & "] = ?", columns, key)
            adapter.DeleteCommand = NewCommand("DELETE FROM [" & table.TableName & "] WHERE [" & key & "] = ?", New List(Of String), key)
        End Sub

        ''' <summary>
        ''' The ? markers bind by position, so parameters are added in marker order; the key reads
        ''' its Original version, so a row whose key was edited is still found by the stored key.
        ''' </summary>
        Private Function NewCommand(ByVal commandText As String, ByVal sourceColumns As List(Of String), ByVal keyColumn As String) As OleDbCommand
            Dim command As New OleDbCommand(commandText, connection)
            For Each sourceColumn As String In sourceColumns
                Dim parameter = command.CreateParameter()
                parameter.SourceColumn = sourceColumn
                command.Parameters.Add(parameter)
            Next
            If keyColumn IsNot Nothing Then
                Dim parameter = command.CreateParameter()
                parameter.SourceColumn = keyColumn
                parameter.SourceVersion = DataRowVersion.Original
                command.Parameters.Add(parameter)
            End If
            Return command
        End Function

        ''' <summary>
        ''' Exposed so a caller can attach RowUpdated, as MainForm does for journals.
        ''' </summary>
        Public ReadOnly Property OleDbAdapter() As OleDbDataAdapter
            Get
                Return adapter
            End Get
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Jet's key of the row last inserted on this connection; call it while an Update holds the
        ''' connection open, as from RowUpdated.
        ''' </summary>
        Public Function GetIdentity() As Object
            Return New OleDbCommand("SELECT @@IDENTITY", connection).ExecuteScalar()
        End Function
    End Class

    ''' <summary>
    ''' Each subclass passes a new, empty typed table only for its name, columns and key; the rows
    ''' go into whatever table is later handed to Fill.
    ''' </summary>
    Public Class tblBirdTableAdapter
        Inherits BJTableAdapter
        Public Sub New()
            MyBase.New(New BJDataSet.tblBirdDataTable())
        End Sub
    End Class

    Public Class tblJournalTableAdapter
        Inherits BJTableAdapter
        Public Sub New()
            MyBase.New(New BJDataSet.tblJournalDataTable())
        End Sub
    End Class

    Public Class tblSightingTableAdapter
        Inherits BJTableAdapter
        Public Sub New()
            MyBase.New(New BJDataSet.tblSightingDataTable())
        End Sub
    End Class

    Public Class tblSiteTableAdapter
        Inherits BJTableAdapter
        Public Sub New()
            MyBase.New(New BJDataSet.tblSiteDataTable())
        End Sub
    End Class

End Namespace
