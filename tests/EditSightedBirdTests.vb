Imports System.IO

Public Class EditSightedBirdTests

    ''' <summary>The sightings window of journal 1, joined to the main window as its button does.</summary>
    Private Shared Function OpenSightings(ByVal main As MainForm) As EditSightedBird
        ' The same order as MainForm's button: InitializeEditSightedBird comes last, after the
        ' DataSet, the adapter, JournalID and SiteName are set; SiteName takes a SiteID, as
        ' MainForm passes journal("SiteID").
        Dim f As New EditSightedBird
        f.SetDataSet(main.BJDataSet)
        f.SetSightingTableAdapter(main.TblSightingTableAdapter)
        f.JournalID = 1
        f.SiteName = 1
        f.InitializeEditSightedBird()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Picks the bird in row index of the species grid and adds it with AddBirdForm.</summary>
    Private Shared Sub AddBird(ByVal f As EditSightedBird, ByVal index As Integer, ByVal howMany As String)
        ' Answer with OK closes AddBirdForm once HowMany has been typed, so one call adds one
        ' sighting.
        f.TblBirdDataGridView.CurrentCell = f.TblBirdDataGridView.Rows(index).Cells(0)
        Dialogs.Answer(Sub() f.AddBirdButton.PerformClick(), DialogResult.OK, _
                       Sub(dialog) CType(dialog, AddBirdForm).HowManyTextBox.Text = howMany)
    End Sub

    <Fact>
    Public Sub AddedSightingsAreSavedByTheMainWindowWithTheirStoredKeys()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()

        Dim listed As String = Nothing
        ' Going through MainForm's button runs SaveJournals first and, on OK, Update of tblBird
        ' and tblSighting.
        Dialogs.Answer(Sub() main.SightingToolStripButton.PerformClick(), DialogResult.OK, _
                       Sub(dialog)
                           Dim f = CType(dialog, EditSightedBird)
                           AddBird(f, 1, "3")
                           AddBird(f, 0, "5")
                           ' The first list item is expected to be the first bird added, not row 0
                           ' of the grid, and the title names the journal and its site.
                           listed = f.ListView1.Items(0).Text & " " & f.ListView1.Items(0).SubItems(1).Text & ", " & f.Text
                           f.EndEditButton.PerformClick()
                       End Sub)

        Assert.Equal("マガモ 3, 確認種記録の編集 - 1 葛西臨海公園", listed)
        Assert.True(File.Exists(Path.Combine(db.Folder, "SaveData.xml")))
        For Each sighting As BJDataSet.tblSightingRow In main.BJDataSet.tblSighting
            ' Each in-memory SightingID must find the stored row with the same HowMany, so the
            ' keys held in memory are the ones the database gave.
            Assert.Equal(sighting.HowMany, CShort(db.Execute("SELECT HowMany FROM tblSighting WHERE SightingID = ?", sighting.SightingID)))
            Assert.Equal(DataRowState.Unchanged, sighting.RowState)
        Next
        ' Exactly two rows: a saved insert must not leave a duplicate behind.
        Assert.Equal(2, main.BJDataSet.tblSighting.Count)
    End Sub

    <Fact>
    Public Sub CancelRevertsAndDeleteRemovesFromBJmdb()
        Dim db As New TestDatabase
        ' One stored sighting exists before the window opens.
        db.Execute("INSERT INTO tblSighting (JournalID, BirdID, HowMany) VALUES (1, 2, 4)")
        Dim main As MainForm = db.OpenMainForm()

        ' Cancel leaves MainForm saving nothing; the window itself must drop the sighting it
        ' added, so the count stays 1.
        Dialogs.Answer(Sub() main.SightingToolStripButton.PerformClick(), DialogResult.Cancel, _
                       Sub(dialog)
                           Dim f = CType(dialog, EditSightedBird)
                           AddBird(f, 0, "2")
                           f.CancelEditButton.PerformClick()
                       End Sub)
        Assert.Equal(1, main.BJDataSet.tblSighting.Count)

        Dialogs.Answer(Sub() main.SightingToolStripButton.PerformClick(), DialogResult.OK, _
                       Sub(dialog)
                           Dim f = CType(dialog, EditSightedBird)
                           f.ListView1.Items(0).Selected = True
                           ' The deletion reaches the database only through MainForm's Update
                           ' after End closes the window with OK.
                           f.DeleteButton.PerformClick()
                           f.EndEditButton.PerformClick()
                       End Sub)
        Assert.Equal(0, CInt(db.Execute("SELECT COUNT(*) FROM tblSighting")))
    End Sub

    ''' <summary>
    ''' Cancelling a second AddBirdForm must not undo the Check2 that an earlier, confirmed add set
    ''' on the same bird.
    ''' </summary>
    <Fact>
    Public Sub CancellingAnAddKeepsTheChecksConfirmedInAnEarlierOne()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()
        Dim f As EditSightedBird = OpenSightings(main)
        f.TblBirdDataGridView.CurrentCell = f.TblBirdDataGridView.Rows(1).Cells(0)
        Dialogs.Answer(Sub() f.AddBirdButton.PerformClick(), DialogResult.OK, _
                       Sub(dialog) CType(dialog, AddBirdForm).CheckBox2.Checked = True)
        Dialogs.Answer(Sub() f.AddBirdButton.PerformClick(), DialogResult.Cancel)

        Assert.True(main.BJDataSet.tblBird.FindByCommonID(2).Check2)
        Assert.Equal(1, f.ListView1.Items.Count)
    End Sub

    <Fact>
    Public Sub ADateSetAfterAnEmptyOneIsKept()
        ' Setting the empty string first puts a value in its null state; the date set next must
        ' replace it.
        Dim sighted As New SightedBirdClass
        sighted.SightedDateString = ""
        sighted.SightedDateString = "2026/12/01"
        sighted.FirstCheckDate1String = ""
        sighted.FirstCheckDate1String = "2026/12/01"
        ' The expected text comes from Date.ToString, so it follows the current culture.
        Assert.Equal(New Date(2026, 12, 1).ToString, sighted.SightedDateString)
        Assert.False(sighted.IsFirstCheckDate1Null)
    End Sub

    <Fact>
    Public Sub AddBirdFormRefusesWrongCountsAndDates()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()
        ' NewtblSightingRow makes the row without adding it to the table.
        Dim sighting = main.BJDataSet.tblSighting.NewtblSightingRow()
        sighting.JournalID = 1
        sighting.BirdID = 2
        Dim f As New AddBirdForm
        f.SetData(main.BJDataSet, sighting, main.BJDataSet.tblBird.FindByCommonID(2))
        f.PopulateControlData()

        ' A zero count, a non-numeric count and an impossible date each bring the message and set
        ' Cancel; the date box is checked while the count box is validated.
        For Each wrong As String() In {New String() {"0", ""}, New String() {"x", ""}, New String() {"1", "2026/13/45"}}
            f.HowManyTextBox.Text = wrong(0)
            f.FirstDate2TextBox.Text = wrong(1)
            Dim e As New System.ComponentModel.CancelEventArgs
            Dim message As Form = Dialogs.Answer(Sub() Dialogs.Raise(f.HowManyTextBox, "OnValidating", e), DialogResult.OK)
            Assert.Equal("入力値の検証エラー", message.Text)
            Assert.True(e.Cancel)
        Next

        ' The count is still "1" from the last wrong case, so only the date changes; no message
        ' opens and Answer returns Nothing.
        f.FirstDate2TextBox.Text = "2026/12/01"
        Dim right As New System.ComponentModel.CancelEventArgs
        Assert.Null(Dialogs.Answer(Sub() Dialogs.Raise(f.HowManyTextBox, "OnValidating", right), DialogResult.OK))
        Assert.False(right.Cancel)
    End Sub

    <Fact>
    Public Sub RecentAndEverydayBirdsAddSightingsAndAskForCheckOne()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()
        Dim f As EditSightedBird = OpenSightings(main)

        AddBird(f, 1, "3")
        ' The bird just added heads the recent list, shown as name(English name).
        Assert.Equal("マガモ(Mallard)", f.RecentBirdsListView.Items(0).Text)
        f.RecentBirdsListView.Items(0).Selected = True
        f.AddRecentBirdsButton.PerformClick()
        Assert.Equal(2, f.ListView1.Items.Count)

        Dialogs.Answer(Sub() f.EditEverydayBirdToolStripButton1.PerformClick(), DialogResult.OK, _
                       Sub(dialog)
                           Dim everyday = CType(dialog, EditEverydayBirdsForm)
                           everyday.ListView1.Items(1).Selected = True
                           everyday.AddButton.PerformClick()
                       End Sub)
        ' Adding the everyday birds asks a question, and answering Yes is expected to set Check1
        ' and a first-check date on bird 1.
        Dim question As Form = Dialogs.Answer(Sub() f.AddEverydayBirdsButton.PerformClick(), DialogResult.Yes)
        Assert.Equal("ライフリスト登録の確認", question.Text)
        Assert.Equal(3, f.ListView1.Items.Count)
        Assert.True(main.BJDataSet.tblBird.FindByCommonID(1).Check1)
        Assert.Equal(New Date(2026, 12, 1), main.BJDataSet.tblBird.FindByCommonID(1).FirstCheckDate1)
    End Sub

    <Fact>
    Public Sub EverydayBirdsAreAddedOneByOneUpToTwenty()
        Dim f As New EditEverydayBirdsForm
        ' Twenty-one birds are offered, one more than the second list accepts.
        For i As Integer = 1 To 21
            f.ListView1.Items.Add(i.ToString)
        Next
        f.Show()
        For i As Integer = 0 To 19
            f.ListView1.Items(i).Selected = True
            f.AddButton.PerformClick()
            ' Deselecting keeps only one item selected for each click.
            f.ListView1.Items(i).Selected = False
        Next
        Assert.Equal(20, f.ListView2.Items.Count)

        f.ListView1.Items(20).Selected = True
        ' The twenty-first add shows a message and leaves the second list at twenty.
        Dim message As Form = Dialogs.Answer(Sub() f.AddButton.PerformClick(), DialogResult.OK)
        Assert.NotNull(message)
        Assert.Equal(20, f.ListView2.Items.Count)
    End Sub

    <Fact>
    Public Sub FirstSightingsAreBoldPerTheOptions()
        Dim db As New TestDatabase
        ' Bird 2's first-check date equals its sighting's date, making that sighting a first
        ' sighting.
        db.Execute("UPDATE tblBird SET FirstCheckDate1 = '2026-12-01 00:00:00' WHERE CommonID = 2")
        db.Execute("INSERT INTO tblSighting (JournalID, BirdID, HowMany, DateTimeSighted) VALUES (1, 2, 4, '2026-12-01 00:00:00')")
        Try
            Global.BJ.My.Settings.check1Bold = False
            ' A new main window and sightings window are opened for each setting, as the setting
            ' is read when the list is built.
            Assert.False(OpenSightings(db.OpenMainForm()).ListView1.Items(0).Font.Bold)
            Global.BJ.My.Settings.check1Bold = True
            Assert.True(OpenSightings(db.OpenMainForm()).ListView1.Items(0).Font.Bold)
        Finally
            ' Reload restores the saved settings, so the values set here do not reach later tests.
            Global.BJ.My.Settings.Reload()
        End Try
    End Sub

    <Fact>
    Public Sub IconsOfTheBirdsOrderShowWhileTheOptionIsOn()
        Dim db As New TestDatabase
        db.Execute("INSERT INTO tblSighting (JournalID, BirdID, HowMany) VALUES (1, 2, 4), (1, 3, 1)")
        Try
            Global.BJ.My.Settings.ShowBirdPicture = True
            Dim f As EditSightedBird = OpenSightings(db.OpenMainForm())
            Dim icons As ImageList = f.ListView1.SmallImageList
            Assert.Equal(icons.Images.IndexOfKey("GANKAMO"), f.ListView1.Items(0).ImageIndex)
            Assert.Equal(icons.Images.IndexOfKey("SUZUME"), f.ListView1.Items(1).ImageIndex)
            ' IndexOfKey gives -1 for a missing key, which would also match an item without an
            ' icon, so the index must be real.
            Assert.True(f.ListView1.Items(0).ImageIndex >= 0)

            Global.BJ.My.Settings.ShowBirdPicture = False
            f = OpenSightings(db.OpenMainForm())
            ' With the option off, no image list is attached and the items carry index -1.
            Assert.Null(f.ListView1.SmallImageList)
            Assert.Equal(-1, f.ListView1.Items(0).ImageIndex)
        Finally
            Global.BJ.My.Settings.Reload()
        End Try
    End Sub

End Class
