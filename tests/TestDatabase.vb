Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' A new, empty BJ.mdb made from stubs/BJ.sql in a folder of its own, which |DataDirectory| then
''' names, so that every TableAdapter made afterwards reads and writes it.
''' </summary>
Public Class TestDatabase
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "bj-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BJ.sql")))
    End Sub

    Public Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "BJ.mdb"))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For Each value In values
                    command.Parameters.Add(New SqliteParameter() With {.Value = value})
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function
End Class
