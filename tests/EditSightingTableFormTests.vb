''' <summary>
''' Checks the sighting table editor from start to finish. A stored sighting with HowMany 4 is set
''' to 9 in the editor's dataset, and ending the edit is refused once at the confirmation and then
''' accepted. Both the database and the main window's dataset must then hold 9.
''' </summary>
Public Class EditSightingTableFormTests

    <Fact>
    Public Sub EditsAreSavedAfterTheConfirmationAndTheMainWindowReadsThemAgain()
        Dim db As New TestDatabase
        db.Execute("INSERT INTO tblSighting (JournalID, BirdID, HowMany) VALUES (1, 2, 4)")
        Dim main As MainForm = db.OpenMainForm()

        Dim stayedOpen As Boolean
        Dialogs.Answer(Sub() main.SightingTableToolStripButton.PerformClick(), DialogResult.Cancel, _
                       Sub(dialog)
                           Dim f = CType(dialog, EditSightingTableForm)
                           f.BJDataSet.tblSighting(0).HowMany = 9
                           ' Cancel at the confirmation must leave the editor shown.
                           Dialogs.Answer(Sub() f.EndEditButton.PerformClick(), DialogResult.Cancel)
                           stayedOpen = f.Visible
                           Dialogs.Answer(Sub() f.EndEditButton.PerformClick(), DialogResult.OK)
                       End Sub)

        Assert.True(stayedOpen)
        Assert.Equal(9, CInt(db.Execute("SELECT HowMany FROM tblSighting")))
        Assert.Equal(9, main.BJDataSet.tblSighting(0).HowMany)
    End Sub

End Class
