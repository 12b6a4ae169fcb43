Imports System.IO

Public Class LifeListFormTests

    ''' <summary>
    ''' The dataset is set before InitializeLifeListForm runs, and DoEvents lets the shown form
    ''' handle its pending messages before the test reads it.
    ''' </summary>
    Private Shared Function OpenLifeList(ByVal main As MainForm) As LifeListForm
        Dim f As New LifeListForm
        f.SetDataSet(main.BJDataSet)
        f.InitializeLifeListForm()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Joins the nine totals in the order Both, JP, US, each for checks 1 to 3.
    ''' </summary>
    Private Shared Function Totals(ByVal f As LifeListForm) As String
        Return String.Join(" ", f.Both1TextBox.Text, f.Both2TextBox.Text, f.Both3TextBox.Text, f.JP1TextBox.Text, f.JP2TextBox.Text, _
                           f.JP3TextBox.Text, f.US1TextBox.Text, f.US2TextBox.Text, f.US3TextBox.Text)
    End Function

    ''' <summary>Clicks the check box of a cell, as the mouse does.</summary>
    Private Shared Sub ClickCheck(ByVal f As LifeListForm, ByVal row As Integer, ByVal column As Integer)
        ' The steps follow a real click: the cell becomes current and enters edit, its edit value
        ' is flipped and marked dirty, and only then is CellContentClick raised.
        f.TblBirdDataGridView.CurrentCell = f.TblBirdDataGridView.Rows(row).Cells(column)
        f.TblBirdDataGridView.BeginEdit(False)
        Dim cell = CType(f.TblBirdDataGridView.CurrentCell, IDataGridViewEditingCell)
        cell.EditingCellFormattedValue = Not CBool(cell.EditingCellFormattedValue)
        f.TblBirdDataGridView.NotifyCurrentCellDirty(True)
        Dialogs.Raise(f.TblBirdDataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(column, row))
    End Sub

    <Fact>
    Public Sub TickingACheckUpdatesTheTotalsEndSavesItAndCancelRevertsIt()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()

        Dim shown As String = Nothing
        Dialogs.Answer(Sub() main.LifeListToolStripButton.PerformClick(), DialogResult.OK, _
                       Sub(dialog)
                           Dim f = CType(dialog, LifeListForm)
                           shown = Totals(f)
                           f.ShowAllToolStripMenuItem.PerformClick()
                           ClickCheck(f, 0, 4)
                           shown &= " / " & Totals(f)
                           f.EndEditButton.PerformClick()
                       End Sub)

        ' At first, check 1 counts Mallard and American Robin under Both and US but only Mallard
        ' under JP, and check 2 counts the Robin alone. Ticking check 3 (column 4) of row 0 under
        ' show all raises Both3 and JP3 to 1 but not US3, so that row is スズメ.
        Assert.Equal("2 1 0 1 0 0 2 1 0 / 2 1 1 1 0 1 2 1 0", shown)
        Assert.Equal(1, CInt(db.Execute("SELECT COUNT(*) FROM tblBird WHERE Check3 = 1")))

        ' Unticking check 1 in the list of check 1 takes that one bird out of it.
        Dialogs.Answer(Sub() main.LifeListToolStripButton.PerformClick(), DialogResult.Cancel, _
                       Sub(dialog)
                           Dim f = CType(dialog, LifeListForm)
                           ClickCheck(f, 1, 2)
                           shown = Totals(f) & " / " & f.TblBirdDataGridView.Rows.Count & " " & CStr(f.TblBirdDataGridView.Rows(0).Cells(1).Value)
                           f.CancelEditButton.PerformClick()
                       End Sub)

        ' Unticking check 1 (column 2) of row 1 lowers Both1 and US1 from 2 to 1 and leaves JP1 at
        ' 1, and only Mallard stays listed, so the Robin was the one unticked. Cancel must then
        ' leave no pending changes.
        Assert.Equal("1 1 1 1 0 1 1 1 0 / 1 Mallard", shown)
        Assert.False(main.BJDataSet.HasChanges)
        Assert.True(main.BJDataSet.tblBird.FindByCommonID(3).Check1)
    End Sub

    <Fact>
    Public Sub FiltersByCountryAndCheckAndOffersHistoryAndExportOnlyWhileRowsShow()
        Dim db As New TestDatabase
        Dim f As LifeListForm = OpenLifeList(db.OpenMainForm())
        Assert.Equal(2, f.TblBirdDataGridView.Rows.Count)

        f.ShowJPToolStripMenuItem.PerformClick()
        f.ShowCheck2ToolStripMenuItem.PerformClick()
        ' Only American Robin has check 2 and it has no JP entry, so no rows show and history and
        ' export are disabled.
        Assert.Equal(0, f.TblBirdDataGridView.Rows.Count)
        Assert.False(f.ExportLifelistToolStripButton.Enabled)
        Assert.False(f.ShowHistoryToolStripMenuItem.Enabled)

        f.ShowUSToolStripMenuItem.PerformClick()
        Assert.Equal("American Robin", f.TblBirdDataGridView.Rows(0).Cells(1).Value)
        Assert.True(f.ExportLifelistToolStripButton.Enabled)
        Assert.True(f.ShowHistoryToolStripMenuItem.Enabled)

        f.ShowAllToolStripMenuItem.PerformClick()
        ' Typing a key narrows the rows to Mallard, and Backspace restores the two.
        Dialogs.Type(f, "m"c)
        Assert.Equal(1, f.TblBirdDataGridView.Rows.Count)
        Assert.Equal("Mallard", f.TblBirdDataGridView.Rows(0).Cells(1).Value)
        Dialogs.Type(f, ChrW(Keys.Back))
        Assert.Equal(2, f.TblBirdDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub ExportWritesTheRowsShown()
        Dim db As New TestDatabase
        Dim f As LifeListForm = OpenLifeList(db.OpenMainForm())
        Dim csv As String = Path.Combine(db.Folder, "lifelist.csv")

        ' The default list holds the two birds with check 1. Each field is quoted, booleans are
        ' written as True or False, and the Robin's JPName is its stored n/a.
        Dialogs.Answer(Sub() f.ExportLifelistToolStripButton.PerformClick(), DialogResult.OK, Dialogs.ChooseFile(csv))
        Assert.Equal({"""JPName"",""USName"",""Check1"",""Check2"",""Check3""", _
                      """マガモ"",""Mallard"",""True"",""False"",""False""", _
                      """n/a"",""American Robin"",""True"",""True"",""False"""}, File.ReadAllLines(csv))
    End Sub

End Class
