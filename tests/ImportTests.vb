''' <summary>
''' Tests importing a site table from another database file into the main window's dataset by
''' replace, merge and append, and with a source that cannot load. The target holds sites 1 and 2.
''' The source holds site 1 under another name and a site 3 the target lacks, so each mode's result
''' shows in the joined list. Sites lists the rows as ID:name in table order.
''' </summary>
Public Class ImportTests

    Private Const SourceSites As String = "INSERT INTO tblSite (SiteID, SiteName) VALUES (1, '葛西臨海公園 東'), (3, '三番瀬')"

    Private Shared Function Sites(ByVal ds As BJDataSet) As String
        Dim names As New List(Of String)
        For Each site As BJDataSet.tblSiteRow In ds.tblSite
            names.Add(site.SiteID & ":" & site.SiteName)
        Next
        Return String.Join(", ", names)
    End Function

    <Fact>
    Public Sub ReplaceFromTheMainWindowShowsOnlyTheSourceSites()
        Dim db As New TestDatabase
        Dim source As String = db.MakeSiteFile(SourceSites)
        Dim main As MainForm = db.OpenMainForm()

        Dialogs.Answer(Sub() main.ImportReplaceToolStripMenuItem.PerformClick(), DialogResult.OK, Dialogs.ChooseFile(source))

        ' Site 2 is gone, while the bird count and the site box, now showing site 1's new name,
        ' show that only the site table changed.
        Assert.Equal("1:葛西臨海公園 東, 3:三番瀬", Sites(main.BJDataSet))
        Assert.Equal(3, main.BJDataSet.tblBird.Count)
        Assert.Equal("葛西臨海公園 東", main.SiteComboBox.Text)
    End Sub

    <Fact>
    Public Sub MergeReplacesAndAddsByKeyAndKeepsTheRest()
        Dim db As New TestDatabase
        Dim source As String = db.MakeSiteFile(SourceSites)
        Dim main As MainForm = db.OpenMainForm()

        Dim importer As New NORDEREN.MdbSiteTableImporter(source, main.BJDataSet)
        importer.ImportMerge()

        Assert.Equal("1:葛西臨海公園 東, 2:谷津干潟, 3:三番瀬", Sites(main.BJDataSet))
        ' No pending changes means the merged rows end up accepted.
        Assert.False(main.BJDataSet.HasChanges)
    End Sub

    <Fact>
    Public Sub AppendAddsEachSourceRowWithANewKey()
        Dim db As New TestDatabase
        Dim source As String = db.MakeSiteFile(SourceSites)
        Dim main As MainForm = db.OpenMainForm()

        Dim importer As New NORDEREN.MdbSiteTableImporter(source, main.BJDataSet)
        importer.ImportAppend()

        ' Source keys 1 and 3 become 3 and 4, after the target's highest key 2, and the target's
        ' own site 1 keeps its name.
        Assert.Equal("1:葛西臨海公園, 2:谷津干潟, 3:葛西臨海公園 東, 4:三番瀬", Sites(main.BJDataSet))
        Assert.False(main.BJDataSet.HasChanges)
    End Sub

    <Fact>
    Public Sub ASourceTableThatFailsToLoadStopsTheImport()
        Dim db As New TestDatabase
        ' 3000000000 does not fit SiteID's Int32, so the table loads only partly.
        Dim source As String = db.MakeSiteFile("INSERT INTO tblSite (SiteID, SiteName) VALUES (1, '葛西臨海公園 東'), (3000000000, '三番瀬')")
        Dim main As MainForm = db.OpenMainForm()

        ' The constructor must throw, and the message box shown meanwhile is answered OK and
        ' returned so its title can be checked.
        Dim message As Form = Dialogs.Answer(Sub() Assert.ThrowsAny(Of Exception)(Function() New NORDEREN.MdbSiteTableImporter(source, main.BJDataSet)), DialogResult.OK)

        Assert.Equal("MdbSiteTableImporter:InitializeSourceDataset", message.Text)
        Assert.Equal("1:葛西臨海公園, 2:谷津干潟", Sites(main.BJDataSet))
    End Sub

End Class
