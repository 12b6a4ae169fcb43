''' <summary>
''' Tests the main window against the test database. On loading it must show two sites, three birds
''' and one journal with that journal's weather and site name, and new journals made in the window
''' must be written back on exit.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub LoadsBJmdbAndShowsItsJournals()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()

        Assert.Equal(2, main.BJDataSet.tblSite.Count)
        Assert.Equal(3, main.BJDataSet.tblBird.Count)
        Assert.Equal(1, main.TblJournalDataGridView.Rows.Count)
        Assert.Equal("晴れ", main.WeatherTextBox.Text)
        Assert.Equal("葛西臨海公園", main.SiteComboBox.Text)
    End Sub

    <Fact>
    Public Sub NewJournalsAreSavedBesideTheStoredOneWithTheirKeysAndEmptyBoxesAsNull()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()

        main.NewJournalToolStripButton.PerformClick()
        ' Each box gets focus before it is set, so moving focus on validates the box before it,
        ' which is when WinForms binding writes the value by default.
        main.DateTextBox.Focus()
        main.DateTextBox.Text = "2026/12/10"
        main.SiteComboBox.Focus()
        main.SiteComboBox.SelectedValue = 2
        main.WeatherTextBox.Focus()
        main.WeatherTextBox.Text = "雨"
        ' A second new journal, left empty, makes three rows with the stored one.
        main.NewJournalToolStripButton.PerformClick()
        Assert.Equal(3, main.TblJournalDataGridView.Rows.Count)
        main.ParticipantsTextBox.Focus()
        main.ExitToolStripButton.PerformClick()

        Assert.Equal("2026-12-01 00:00:00 晴れ", db.Execute("SELECT [Date] || ' ' || Weather FROM tblJournal WHERE JournalID = 1"))
        Dim storedID As Integer = CInt(db.Execute("SELECT JournalID FROM tblJournal WHERE Weather = '雨' AND SiteID = 2 AND Participants IS NULL"))
        Assert.Equal(New Date(2026, 12, 10), CDate(db.Execute("SELECT [Date] FROM tblJournal WHERE JournalID = ?", storedID)))
        Assert.Equal("雨", main.BJDataSet.tblJournal.FindByJournalID(storedID).Weather)
        ' The empty second journal must be stored with NULL date and weather.
        Assert.Equal(1, CInt(db.Execute("SELECT COUNT(*) FROM tblJournal WHERE [Date] IS NULL AND Weather IS NULL")))
    End Sub

End Class
