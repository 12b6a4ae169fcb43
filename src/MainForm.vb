''' <summary>
''' The main window. It loads BJ.mdb into BJDataSet, lists the journals for editing, and opens the
''' other windows on the same DataSet, saving through the TableAdapters what a window changed when
''' it closes with OK; after Cancel the windows have reverted their own changes.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblSiteTableAdapter.Fill(Me.BJDataSet.tblSite)
        Me.TblBirdTableAdapter.Fill(Me.BJDataSet.tblBird)
        Me.TblJournalTableAdapter.Fill(Me.BJDataSet.tblJournal)
        Me.TblSightingTableAdapter.Fill(Me.BJDataSet.tblSighting)
        AddHandler Me.TblJournalTableAdapter.OleDbAdapter.RowUpdated, AddressOf HandleJournalUpdated
        StoreEmptyTextAsNull(Me)
    End Sub

    ''' <summary>
    ''' Under Mono a bound box left empty is stored as '' (a date as 0001-01-01). Each Text binding
    ''' within parent stores it as NULL, as the binding does on Windows.
    ''' </summary>
    Private Shared Sub StoreEmptyTextAsNull(ByVal parent As Control)
        For Each child As Control In parent.Controls
            For Each textBinding As Binding In child.DataBindings
                If textBinding.PropertyName = "Text" Then AddHandler textBinding.Parse, AddressOf ParseEmptyAsNull
            Next
            StoreEmptyTextAsNull(child)
        Next
    End Sub

    Private Shared Sub ParseEmptyAsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If "".Equals(e.Value) Then e.Value = DBNull.Value
    End Sub

    '日誌の保存
    Private Sub SaveJournals()
        EndJournalEdit()
        Me.TblJournalTableAdapter.Update(Me.BJDataSet.tblJournal)
    End Sub

    Private Sub EndJournalEdit()
        ' Leaving the box being edited writes its text into the journal, as Validate does.
        Me.TblJournalDataGridView.Focus()
        Me.Validate()
        Me.TblJournalBindingSource.EndEdit()
        ' Under Mono a new journal, once ended, is announced as added a second time: the grid
        ' reads the journals again rather than show it twice.
        Me.TblJournalBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' A new journal takes the JournalID that BJ.mdb gave it, so the sightings added for it later
    ''' refer to the stored journal.
    ''' </summary>
    Private Sub HandleJournalUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs)
        If e.Status = UpdateStatus.Continue AndAlso _
        e.StatementType = StatementType.Insert Then
            e.Row("JournalID") = CType(TblJournalTableAdapter.GetIdentity, Integer)
            e.Row.AcceptChanges()
        End If
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        SaveJournals()
    End Sub

    Private Sub NewJournalToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewJournalToolStripButton.Click
        EndJournalEdit()
        ' Under Mono, AddNew leaves Position on the old journal once rows exist.
        Me.TblJournalBindingSource.Position = Me.TblJournalBindingSource.IndexOf(Me.TblJournalBindingSource.AddNew())
        Me.DateTextBox.Focus()
    End Sub

    Private Sub ExitToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BirdListToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BirdListToolStripButton.Click
        Dim f As New EditBirdForm
        f.InitBirdForm(BJDataSet)
        StoreEmptyTextAsNull(f)
        If f.ShowDialog() = DialogResult.OK Then
            TblBirdTableAdapter.Update(BJDataSet.tblBird)
        Else
            ' Under Mono the box with focus is written back as the window closes, after its own
            ' RejectChanges.
            BJDataSet.tblBird.RejectChanges()
        End If
    End Sub

    Private Sub LifeListToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeListToolStripButton.Click
        Dim f As New LifeListForm
        f.SetDataSet(BJDataSet)
        f.InitializeLifeListForm()
        If f.ShowDialog() = DialogResult.OK Then
            TblBirdTableAdapter.Update(BJDataSet.tblBird)
        Else
            ' LifeListForm's own cancel only closes.
            BJDataSet.tblBird.RejectChanges()
        End If
    End Sub

    '選択された日誌の確認種の記録
    Private Sub SightingToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SightingToolStripButton.Click, TblJournalDataGridView.CellDoubleClick
        Dim journal As DataRowView = CType(TblJournalBindingSource.Current, DataRowView)
        If journal Is Nothing Then
            MessageBox.Show("日誌が選択されていません", "確認種の記録")
            Exit Sub
        End If
        ' The journal is stored first, so that its JournalID is the one BJ.mdb holds.
        SaveJournals()

        Dim f As New EditSightedBird
        f.SetDataSet(BJDataSet)
        f.SetSightingTableAdapter(TblSightingTableAdapter)
        f.JournalID = journal("JournalID")
        f.SiteName = journal("SiteID")
        f.InitializeEditSightedBird()
        If f.ShowDialog() = DialogResult.OK Then
            TblBirdTableAdapter.Update(BJDataSet.tblBird)
            TblSightingTableAdapter.Update(BJDataSet.tblSighting)
        End If
    End Sub

    ' EditSightingTableForm saves on its own, so the sightings are read again afterwards.
    Private Sub SightingTableToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SightingTableToolStripButton.Click
        Dim f As New EditSightingTableForm
        f.ShowDialog()
        TblSightingTableAdapter.Fill(BJDataSet.tblSighting)
    End Sub

    Private Sub OptionToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionToolStripButton.Click
        Dim f As New OptionsForm
        f.ShowDialog()
    End Sub

    '別のデータベースファイルから探鳥地をインポート
    Private Sub ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportAppendToolStripMenuItem.Click, ImportReplaceToolStripMenuItem.Click, ImportMergeToolStripMenuItem.Click
        OpenFileDialog1.Filter = "データベース|*.mdb|全てのファイル|*.*"
        ' The journals are stored first: the import accepts every change in the DataSet.
        SaveJournals()
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub

        Dim importer As NORDEREN.MdbSiteTableImporter
        Try
            importer = New NORDEREN.MdbSiteTableImporter(OpenFileDialog1.FileName, BJDataSet)
        Catch ex As Exception
            ' The importer has shown why the file could not be read; nothing is imported.
            Exit Sub
        End Try
        If sender Is ImportAppendToolStripMenuItem Then
            importer.ImportAppend()
        ElseIf sender Is ImportReplaceToolStripMenuItem Then
            importer.ImportReplace()
        Else
            importer.ImportMerge()
        End If
        ' The journal boxes read the sites again.
        TblJournalBindingSource.ResetBindings(False)
    End Sub

End Class
