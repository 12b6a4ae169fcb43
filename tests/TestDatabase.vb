Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' A new BJ.mdb made from stubs/BJ.sql in a folder of its own, which |DataDirectory| and the current
''' directory (where SaveData.xml goes) then name. It holds two sites, a journal at the first, and
''' three birds: スズメ (Japan only), マガモ (both) and American Robin (North America only).
''' </summary>
Public Class TestDatabase
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "bj-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.CurrentDirectory = Folder
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BJ.sql")))
        Execute("INSERT INTO tblSite (SiteName) VALUES ('葛西臨海公園'), ('谷津干潟')")
        Execute("INSERT INTO tblJournal ([Date], SiteID, Weather) VALUES ('2026-12-01 00:00:00', 1, '晴れ')")
        Execute("INSERT INTO tblBird (JPID, JPMoku, JPName, Yomi, USID, USName, [Order], ScientificName, Check1, Check2, Check3) VALUES " & _
                "(1, 'スズメ目', 'スズメ', 'suzume', -1, 'n/a', 'PASSERIFORMES', 'Passer montanus', 0, 0, 0), " & _
                "(2, 'ガンカモ目', 'マガモ', 'magamo', 5, 'Mallard', 'ANSERIFORMES', 'Anas platyrhynchos', 1, 0, 0), " & _
                "(-1, 'n/a', 'n/a', 'n/a', 7, 'American Robin', 'PASSERIFORMES', 'Turdus migratorius', 1, 1, 0)")
    End Sub

    ''' <summary>Another database file beside BJ.mdb that holds tblSite alone, with rows.</summary>
    Public Function MakeSiteFile(ByVal sitesSql As String) As String
        Dim source As New TestDatabase
        source.Execute("DROP TABLE tblBird; DROP TABLE tblJournal; DROP TABLE tblSighting; DELETE FROM tblSite; " & sitesSql)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.CurrentDirectory = Folder
        Return Path.Combine(source.Folder, "BJ.mdb")
    End Function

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

    ''' <summary>The main window on this database, loaded as BJ.exe starts it.</summary>
    Public Function OpenMainForm() As MainForm
        Dim main As New MainForm
        main.Show()
        Application.DoEvents()
        Return main
    End Function
End Class
