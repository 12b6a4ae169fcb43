Imports System.IO

Public Class EditBirdFormTests

    ''' <summary>
    ''' Joins the first two cells of each row as "a/b", rows separated by ", "; the "/" is only a
    ''' separator, so a cell such as n/a reads as "スズメ/n/a".
    ''' </summary>
    Private Shared Function Names(ByVal grid As DataGridView) As String
        Dim shown As New List(Of String)
        For Each row As DataGridViewRow In grid.Rows
            shown.Add(CStr(row.Cells(0).Value) & "/" & CStr(row.Cells(1).Value))
        Next
        Return String.Join(", ", shown)
    End Function

    ''' <summary>
    ''' Shows the window modelessly and pumps messages, so its load handlers and bindings have run
    ''' before the test reads the grid; ShowDialog would block the test.
    ''' </summary>
    Private Shared Function OpenBirdForm(ByVal main As MainForm) As EditBirdForm
        Dim f As New EditBirdForm
        f.InitBirdForm(main.BJDataSet)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' The bird list starts with the two birds that the JP filter also shows, the US filter swaps
    ''' which two are shown, and order sorting reverses them.
    ''' </summary>
    <Fact>
    Public Sub ListsTheBirdsOfEachCountrySortedAndFindsThemByTyping()
        Dim db As New TestDatabase
        Dim f As EditBirdForm = OpenBirdForm(db.OpenMainForm())

        Assert.Equal("スズメ/n/a, マガモ/Mallard", Names(f.TblBirdDataGridView))
        f.USBirdsToolStripMenuItem.PerformClick()
        Assert.Equal("n/a/American Robin, マガモ/Mallard", Names(f.TblBirdDataGridView))
        f.SortByOrderToolStripMenuItem.PerformClick()
        Assert.Equal("マガモ/Mallard, n/a/American Robin", Names(f.TblBirdDataGridView))
        f.BothBirdsToolStripMenuItem.PerformClick()
        Assert.Equal(3, f.TblBirdDataGridView.Rows.Count)

        ' The list shrinks below the selected bird.
        f.TblBirdDataGridView.CurrentCell = f.TblBirdDataGridView.Rows(2).Cells(0)
        f.JPBirdsToolStripMenuItem.PerformClick()
        Assert.Equal("スズメ/n/a, マガモ/Mallard", Names(f.TblBirdDataGridView))
        f.TblBirdDataGridView.CurrentCell = f.TblBirdDataGridView.Rows(1).Cells(0)
        ' Selecting a row binds the detail boxes to that bird.
        Assert.Equal("マガモ", f.JPNameTextBox.Text)
        f.TblBirdDataGridView.Focus()
        ' The letters are typed into the form, not the grid; the lower-case "m" then upper-case
        ' "A" are still expected to leave only Mallard.
        Dialogs.Type(f, "m"c)
        Dialogs.Type(f, "A"c)
        Assert.Equal("マガモ/Mallard", Names(f.TblBirdDataGridView))
        ' After Backspace the test expects both JP birds listed again.
        Dialogs.Type(f, ChrW(Keys.Back))
        Assert.Equal("スズメ/n/a, マガモ/Mallard", Names(f.TblBirdDataGridView))
    End Sub

    ''' <summary>
    ''' A limit of fifty is checked: fifty characters pass, fifty-one do not, and nothing reaches
    ''' the database because the window closes with Cancel.
    ''' </summary>
    <Fact>
    Public Sub RefusesAFieldOfMoreThanFiftyCharactersAndDoesNotStoreIt()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()
        Dim messages As New List(Of String)

        Dialogs.Answer(Sub() main.BirdListToolStripButton.PerformClick(), DialogResult.Cancel, _
                       Sub(dialog)
                           Dim f = CType(dialog, EditBirdForm)
                           ' One CancelEventArgs serves every Validating raised below.
                           Dim e As New System.ComponentModel.CancelEventArgs
                           f.HabitatTextBox.Text = New String("林"c, 50)
                           ' No message box opens for fifty characters, so Answer returns Nothing
                           ' and "none" is recorded.
                           messages.Add(If(Dialogs.Answer(Sub() Dialogs.Raise(f.HabitatTextBox, "OnValidating", e), DialogResult.OK)?.Text, "none"))
                           ' Checked on leaving any field: the note box names the habitat's excess too.
                           f.HabitatTextBox.Text = New String("林"c, 51)
                           messages.Add(Dialogs.Answer(Sub() Dialogs.Raise(f.NoteTextBox, "OnValidating", e), DialogResult.OK).Text)
                           ' Real focus moves, not only raised events, are also expected to bring
                           ' up the message.
                           f.HabitatTextBox.Focus()
                           messages.Add(Dialogs.Answer(Sub() f.EndEditButton.Focus(), DialogResult.OK).Text)
                           messages.Add(Dialogs.Answer(Sub() f.EndEditButton.PerformClick(), DialogResult.OK).Text)
                       End Sub)

        Assert.Equal({"none", "入力値検証エラー", "入力値検証エラー", "保存"}, messages)
        ' Cancel makes MainForm run RejectChanges, so no Habitat is stored.
        Assert.Equal(0, CInt(db.Execute("SELECT COUNT(*) FROM tblBird WHERE Habitat IS NOT NULL")))
        Assert.False(main.BJDataSet.HasChanges)
    End Sub

    <Fact>
    Public Sub EndKeepsTheChangesInBJmdbAndCancelRevertsThem()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()

        ' Closing with OK makes MainForm call Update on tblBird.
        Dialogs.Answer(Sub() main.BirdListToolStripButton.PerformClick(), DialogResult.OK, _
                       Sub(dialog)
                           Dim f = CType(dialog, EditBirdForm)
                           f.HabitatTextBox.Focus()
                           f.HabitatTextBox.Text = "水辺"
                           ' Moving focus off the box writes its text into the row before the
                           ' click.
                           f.EndEditButton.Focus()
                           f.EndEditButton.PerformClick()
                       End Sub)
        Assert.Equal("水辺", db.Execute("SELECT Habitat FROM tblBird WHERE JPName = 'スズメ'"))
        ' Empty fields stay NULL.
        Assert.Equal(1, CInt(db.Execute("SELECT COUNT(*) FROM tblBird WHERE JPName = 'スズメ' AND Width IS NULL AND FirstCheckDate1 IS NULL")))

        ' Two rows are edited with focus left in the box as the window closes, the case where the
        ' box is written back after the window's own revert.
        Dialogs.Answer(Sub() main.BirdListToolStripButton.PerformClick(), DialogResult.Cancel, _
                       Sub(dialog)
                           Dim f = CType(dialog, EditBirdForm)
                           f.HabitatTextBox.Focus()
                           f.HabitatTextBox.Text = "森"
                           f.TblBirdDataGridView.CurrentCell = f.TblBirdDataGridView.Rows(1).Cells(0)
                           f.HabitatTextBox.Focus()
                           f.HabitatTextBox.Text = "森"
                           f.CancelEditButton.PerformClick()
                       End Sub)
        ' Row 0 keeps the value saved before, and row 1 is NULL again.
        Assert.Equal("水辺", main.BJDataSet.tblBird(0).Habitat)
        Assert.True(main.BJDataSet.tblBird(1).IsHabitatNull)
        Assert.Equal("水辺", db.Execute("SELECT Habitat FROM tblBird WHERE JPName = 'スズメ'"))
    End Sub

    <Fact>
    Public Sub APhotoIsCopiedBesideBJexeShownAndCleared()
        Dim db As New TestDatabase
        Dim f As EditBirdForm = OpenBirdForm(db.OpenMainForm())
        Dim photo As String = Path.Combine(db.Folder, "photo.bmp")
        Using image As New Bitmap(8, 8)
            image.Save(photo)
        End Using

        ' Tab 1 holds the second photo slot, which EditButton2, PictureBox2 and ClearButton2
        ' belong to.
        f.TabControl1.SelectedIndex = 1
        ' Mono's file dialog can deadlock when it closes while it makes thumbnails, so it opens
        ' in a folder that holds no image.
        f.OpenFileDialog1.InitialDirectory = Application.StartupPath
        Dialogs.Answer(Sub() f.EditButton2.PerformClick(), DialogResult.OK, Dialogs.ChooseFile(photo))
        ' The expected file name turns the n/a of the bird's name into n-a.
        Dim copied As String = Path.Combine(Application.StartupPath, "birdimages", "1_002_スズメ_n-a.bmp")
        Assert.True(File.Exists(copied))
        Assert.NotNull(f.PictureBox2.Image)
        Assert.Null(f.PictureBox1.Image)

        Dim shown As Image = Nothing
        Dialogs.Answer(Sub() Dialogs.Raise(f.PictureBox2, "OnDoubleClick", EventArgs.Empty), DialogResult.Cancel, _
                       Sub(viewer) shown = CType(viewer, ViewPictureForm).PictureBox1.Image)
        ' Assert.Same expects the viewer to show the very Image object of PictureBox2, not a copy.
        Assert.Same(f.PictureBox2.Image, shown)

        ' Clearing deletes the copied file as well as the picture.
        f.ClearButton2.PerformClick()
        Assert.False(File.Exists(copied))
        Assert.Null(f.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub HistoryListsEachSightingOrSaysThereIsNone()
        Dim db As New TestDatabase
        ' Bird 2 gets one sighting of four in journal 1.
        db.Execute("INSERT INTO tblSighting (JournalID, BirdID, HowMany, DateTimeSighted) VALUES (1, 2, 4, '2026-12-01 00:00:00')")
        Dim f As EditBirdForm = OpenBirdForm(db.OpenMainForm())

        ' Row 0 has no sighting, so a window other than HistoryForm, a message, is expected.
        Dim none As Form = Dialogs.Answer(Sub() f.SightHistoryToolStripMenuItem.PerformClick(), DialogResult.OK)
        Assert.IsNotType(Of HistoryForm)(none)

        f.TblBirdDataGridView.CurrentCell = f.TblBirdDataGridView.Rows(1).Cells(0)
        Assert.Equal("【確認履歴数：1件】", f.Label4.Text)
        Dim history As New List(Of String)
        Dim shown As Form = Dialogs.Answer(Sub() f.SightHistoryToolStripMenuItem.PerformClick(), DialogResult.Cancel, _
            Sub(dialog)
                For Each item As ListViewItem In CType(dialog, HistoryForm).ListView.Items
                    ' Sub-items 1 and 2 hold the site name and the count.
                    history.Add(item.SubItems(1).Text & " " & item.SubItems(2).Text)
                Next
            End Sub)
        Assert.Equal("マガモ (Mallard)の確認履歴", CType(shown, HistoryForm).TitleLabel.Text)
        Assert.Equal({"葛西臨海公園 4"}, history)
    End Sub

    <Fact>
    Public Sub ExportWritesTheWholeBirdTableAsCsv()
        Dim db As New TestDatabase
        Dim f As EditBirdForm = OpenBirdForm(db.OpenMainForm())
        Dim csv As String = Path.Combine(db.Folder, "birds.csv")

        Dialogs.Answer(Sub() f.ExportToolStripButton.PerformClick(), DialogResult.OK, Dialogs.ChooseFile(csv))
        Dim lines() As String = File.ReadAllLines(csv)
        ' Four lines, a header and three birds: the export writes the whole table, not only the
        ' two birds the JP list shows.
        Assert.Equal(4, lines.Length)
        Assert.StartsWith("""CommonID"",""JPID"",""JPMoku""", lines(0))
        ' VB's Write quotes each value, so every field is wrapped in double quotes.
        Assert.StartsWith("""3"",""-1"",""n/a"",", lines(3))
    End Sub

End Class
