''' <summary>
''' Shows a bird life list from the tblBird table of a BJDataSet in a grid, filtered by region
''' (Japanese names, US names or both) and by which of three check columns is ticked, with counts of
''' ticked birds and a per-bird sighting history drawn from tblSighting, tblJournal and tblSite.
''' SetDataSet has to run before InitializeLifeListForm, because initialization binds the single
''' DataView to whatever dataset the field holds at that moment. Every filter change goes through
''' ShowJPBirds, ShowUSBirds or ShowBothBirds, which read the checked state of the menu items, so
''' those checks are the form's filter state. Typed letters build a prefix search in InputName, and
''' FillLifeList recounts after each checkbox edit.
''' </summary>
Public Class LifeListForm
    ''' <summary>
    ''' Prefix typed so far for the incremental search; each Show*Birds call and Backspace reset it
    ''' to empty.
    ''' </summary>
    Private InputName As String

    Private JPName As New DataGridViewTextBoxColumn
    Private USName As New DataGridViewTextBoxColumn
    Private Check1 As New DataGridViewCheckBoxColumn
    Private Check2 As New DataGridViewCheckBoxColumn
    Private Check3 As New DataGridViewCheckBoxColumn
    ''' <summary>
    ''' The one view shared by the grid, the binding source, the status label and the history
    ''' lookup; grid row indexes are used directly as indexes into it, so the grid must stay bound
    ''' to this view.
    ''' </summary>
    Private DataView As New DataView
    Private BJDataSet As New BJDataSet
    Private TblBirdBindingSource As New BindingSource
    ''' <summary>
    ''' The ListChanged handler is attached before the table is assigned, so binding the table
    ''' already enables or disables the history and export items. It ends by choosing the Check1
    ''' filter and the both-regions view, so the grid opens with only Check1 rows.
    ''' </summary>
    Public Sub InitializeLifeListForm()
        '　それぞれの鳥類が確認されている回数を初期化する
        AddHandler DataView.ListChanged, AddressOf DataView_ListChanged
        TblBirdBindingSource.DataSource = DataView
        With DataView
            ' Assigning the table fills the view and raises ListChanged.
            .Table = BJDataSet.tblBird
        End With

        With TblBirdDataGridView
            ' Only the five columns added below are shown; other tblBird columns such as Yomi,
            ' JPID, USID and CommonID stay hidden but remain usable in filters and lookups.
            .AutoGenerateColumns = False
            .Columns.AddRange(JPName, USName, Check1, Check2, Check3)
            .DataSource = DataView
        End With
        With JPName
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .DataPropertyName = "JPName"
            .FillWeight = 50.0F
            .HeaderText = "和名"
            .Name = "JPName"
            .ReadOnly = True
        End With
        With USName
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .DataPropertyName = "USName"
            .FillWeight = 50.0F
            .HeaderText = "米名"
            .Name = "USName"
            .ReadOnly = True
        End With
        With Check1
            .DataPropertyName = "Check1"
            .HeaderText = "1"
            .Name = "Check1"
            .Width = 20
        End With
        With Check2
            .DataPropertyName = "Check2"
            .HeaderText = "2"
            .Name = "Check2"
            .Width = 20
        End With
        With Check3
            .DataPropertyName = "Check3"
            .HeaderText = "3"
            .Name = "Check3"
            .Width = 20
        End With

        FillLifeList()
        ' Check1 is marked first so that the both-regions handler filters on Check1 = TRUE;
        ' calling the handler also leaves "both" as the only checked region item.
        ShowCheck1ToolStripMenuItem.Checked = True
        ShowBothToolStripMenuItem_Click(ShowBothToolStripMenuItem, New System.EventArgs)

        ' Lets the form's KeyPress handler receive keys typed while the grid has focus.
        Me.KeyPreview = True
    End Sub
    ''' <summary>
    ''' Only swaps the field; the view is bound to tblBird when InitializeLifeListForm runs, so
    ''' calling this afterwards leaves the grid on the earlier table.
    ''' </summary>
    Public Sub SetDataSet(ByRef ds As BJDataSet)
        BJDataSet = ds
    End Sub
    ''' <summary>
    ''' Fills nine boxes: for each check column, the count of tblBird rows with it true overall,
    ''' with JPID not -1, and with USID not -1. It selects from the table, not the view, so the
    ''' current filter never changes the counts. Example: A (JPID 5, USID -1, Check1 true) and B
    ''' (JPID -1, USID 7, Check1 true) give Both1 2, JP1 1, US1 1.
    ''' </summary>
    Private Sub FillLifeList()
        Const ConstCheck1 As String = "Check1 = true"
        Const ConstCheck2 As String = "Check2 = true"
        Const ConstCheck3 As String = "Check3 = true"
        Dim tblRows As DataRow()

        tblRows = BJDataSet.tblBird.Select(ConstCheck1)
        Both1TextBox.Text = tblRows.Length.ToString

        tblRows = BJDataSet.tblBird.Select(ConstCheck2)
        Both2TextBox.Text = tblRows.Length.ToString

        tblRows = BJDataSet.tblBird.Select(ConstCheck3)
        Both3TextBox.Text = tblRows.Length.ToString

        tblRows = BJDataSet.tblBird.Select("(JPID <> -1) AND (" & ConstCheck1 & ")")
        JP1TextBox.Text = tblRows.Length.ToString

        tblRows = BJDataSet.tblBird.Select("(JPID <> -1) AND (" & ConstCheck2 & ")")
        JP2TextBox.Text = tblRows.Length.ToString

        tblRows = BJDataSet.tblBird.Select("(JPID <> -1) AND (" & ConstCheck3 & ")")
        JP3TextBox.Text = tblRows.Length.ToString

        tblRows = BJDataSet.tblBird.Select("(USID <> -1) AND (" & ConstCheck1 & ")")
        US1TextBox.Text = tblRows.Length.ToString

        tblRows = BJDataSet.tblBird.Select("(USID <> -1) AND (" & ConstCheck2 & ")")
        US2TextBox.Text = tblRows.Length.ToString

        tblRows = BJDataSet.tblBird.Select("(USID <> -1) AND (" & ConstCheck3 & ")")
        US3TextBox.Text = tblRows.Length.ToString
    End Sub
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FillLifeList()
    End Sub
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndEditButton.Click
        Me.Close()
    End Sub
    Private Sub CancelEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelEditButton.Click
        Me.Close()
    End Sub

    Private Sub LifeListForm_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Only lower-case letters, space and hyphen extend the search; other keys except Backspace
        ' are ignored. Each key appends to InputName and replaces the whole RowFilter, which drops
        ' the check-column filter. Example: typing "s" then "u" in US mode gives "USName NOT LIKE
        ' 'n/a' AND USName LIKE 'su%'".
        If e.KeyChar = "a" Or _
           e.KeyChar = "b" Or _
           e.KeyChar = "c" Or _
           e.KeyChar = "d" Or _
           e.KeyChar = "e" Or _
           e.KeyChar = "f" Or _
           e.KeyChar = "g" Or _
           e.KeyChar = "h" Or _
           e.KeyChar = "i" Or _
           e.KeyChar = "j" Or _
           e.KeyChar = "k" Or _
           e.KeyChar = "l" Or _
           e.KeyChar = "m" Or _
           e.KeyChar = "n" Or _
           e.KeyChar = "o" Or _
           e.KeyChar = "p" Or _
           e.KeyChar = "q" Or _
           e.KeyChar = "r" Or _
           e.KeyChar = "s" Or _
           e.KeyChar = "t" Or _
           e.KeyChar = "u" Or _
           e.KeyChar = "v" Or _
           e.KeyChar = "w" Or _
           e.KeyChar = "x" Or _
           e.KeyChar = "y" Or _
           e.KeyChar = "z" Or _
           e.KeyChar = " " Or _
           e.KeyChar = "-" Then

            InputName += e.KeyChar
            If ShowJPToolStripMenuItem.Checked Then
                '日本語の表示マードの場合、ふりがなから探す
                DataView.RowFilter = "Yomi NOT LIKE 'n/a' AND Yomi LIKE '" & InputName & "%'"
            ElseIf ShowUSToolStripMenuItem.Checked Then
                '北米の表示モードの場合、英名（前方一致）から探す
                DataView.RowFilter = "USName NOT LIKE 'n/a' AND USName LIKE '" & InputName & "%'"
            Else
                '両方に表示している場合は、英名（前方一致）とよみの前方一致
                DataView.RowFilter = "USName LIKE '" & InputName & "%' OR Yomi LIKE '" & InputName & "%'"
            End If
        ElseIf Asc(e.KeyChar) = Keys.Back Then
            'バックスペースキー　InputNameを初期化
            InputName = ""
            ' Backspace clears the whole prefix, not one character, and then the region and check
            ' filter are rebuilt from the menu state.
            DataView.RowFilter = ""
            If ShowJPToolStripMenuItem.Checked Then
                ShowJPBirds()
            ElseIf ShowUSToolStripMenuItem.Checked Then
                ShowUSBirds()
            Else
                ShowBothBirds()
            End If
        End If
    End Sub

    Private Sub EndToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ExitButton_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Makes the check-filter drop-down behave as a radio group: every item unchecked, then the
    ''' clicked one checked. Every drop-down item must be a ToolStripMenuItem, or the cast throws.
    ''' </summary>
    Private Sub FilterByCheckedCheckOn(ByVal sender As Object)
        Dim I As Integer
        ' チェックをすべてはずす
        For I = 0 To FilterByCheckedToolStripButton.DropDownItems.Count - 1
            CType(FilterByCheckedToolStripButton.DropDownItems(I), ToolStripMenuItem).Checked = False
        Next I
        'チェック
        CType(sender, ToolStripMenuItem).Checked = True
    End Sub
    ''' <summary>
    ''' Same radio behaviour for the region drop-down; the item left checked here decides which
    ''' Show*Birds method the other handlers call.
    ''' </summary>
    Private Sub FilterByCountryCheckOn(ByVal sender As Object)
        Dim I As Integer
        ' チェックをすべてはずす
        For I = 0 To FilterByCountryToolStripButton.DropDownItems.Count - 1
            CType(FilterByCountryToolStripButton.DropDownItems(I), ToolStripMenuItem).Checked = False
        Next I
        'チェック
        CType(sender, ToolStripMenuItem).Checked = True
    End Sub

    ''' <summary>
    ''' Check items are tested in the order 1, 2, 3, so the lowest checked one wins; with none of
    ''' them checked only rows whose JPName is 'n/a' are excluded. Sorting by JPName fixes the grid
    ''' order, and clearing InputName makes the next typed key start a new search.
    ''' </summary>
    Private Sub ShowJPBirds()
        ' ShowJPToolStripMenuItemがクリックされた時の動作
        '日本を表示
        If ShowCheck1ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "JPName <> 'n/a' AND Check1 = TRUE"
        ElseIf ShowCheck2ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "JPName <> 'n/a' AND Check2 = TRUE"
        ElseIf ShowCheck3ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "JPName <> 'n/a' AND Check3 = TRUE"
        Else
            DataView.RowFilter = "JPName <> 'n/a'"
        End If
        DataView.Sort = "JPName"
        TblBirdDataGridView.Focus()
        InputName = ""
    End Sub
    ''' <summary>
    ''' Mirrors ShowJPBirds on USName: rows whose USName is 'n/a' are excluded and the view is
    ''' sorted by USName.
    ''' </summary>
    Private Sub ShowUSBirds()
        ' ShowUSToolStripMenuItemがクリックされた時の動作
        '米国を表示
        If ShowCheck1ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "USName <> 'n/a' AND Check1 = TRUE"
        ElseIf ShowCheck2ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "USName <> 'n/a' AND Check2 = TRUE"
        ElseIf ShowCheck3ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "USName <> 'n/a' AND Check3 = TRUE"
        Else
            DataView.RowFilter = "USName <> 'n/a'"
        End If
        DataView.Sort = "USName"
        TblBirdDataGridView.Focus()
        InputName = ""
    End Sub
    ''' <summary>
    ''' Sort is not touched here, so the order of the previous mode stays; going from Japanese to
    ''' both keeps JPName order.
    ''' </summary>
    Private Sub ShowBothBirds()
        '日本と米国の両方を表示
        If ShowCheck1ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "Check1 = TRUE"
        ElseIf ShowCheck2ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "Check2 = TRUE"
        ElseIf ShowCheck3ToolStripMenuItem.Checked = True Then
            DataView.RowFilter = "Check3 = TRUE"
        Else
            DataView.RowFilter = ""
        End If
        TblBirdDataGridView.Focus()
        InputName = ""
    End Sub
    Private Sub TblBirdDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblBirdDataGridView.CellContentClick
        ' Mono's grid does not begin an edit of the row, so the row would leave a filtered view
        ' while the grid still writes into it.
        Dim rowView As DataRowView = CType(TblBirdDataGridView.CurrentRow.DataBoundItem, DataRowView)
        ' The grid's pending value is pushed into the row while the row is held in edit, and the
        ' row's EndEdit then commits it to the table, so the Select calls in FillLifeList see the
        ' new check state.
        rowView.BeginEdit()
        TblBirdDataGridView.EndEdit()
        rowView.EndEdit()
        FillLifeList()
    End Sub
    ''' <summary>
    ''' Takes the selected bird's CommonID, collects the tblSighting rows whose BirdID matches, and
    ''' for each one finds the site name through tblJournal by JournalID and then tblSite by SiteID.
    ''' A failure at any lookup step gives the fallback site name instead of stopping the loop, and
    ''' a failed date read gives the fallback date text.
    ''' </summary>
    Private Sub ShowHistory()
        If TblBirdDataGridView.Rows.Count = 0 Then
            MessageBox.Show("鳥が選択されていません", "確認種履歴の表示")
            Exit Sub
        End If
        ' The grid row index is used as a view index, which holds because the grid is bound
        ' straight to this view.
        Dim drv As DataRowView = DataView.Item(TblBirdDataGridView.CurrentRow.Index)
        Dim CommonID As Integer = CType(drv("CommonID"), Integer)
        Dim sightRows As DataRow()
        Dim howmany As String
        Dim dateTime As String
        Dim siteName As String

        Dim HistoryForm As New HistoryForm
        HistoryForm.Text = "確認履歴"
        HistoryForm.ListView.Columns.Add("日付", 80)
        HistoryForm.ListView.Columns.Add("探鳥地", 180)
        HistoryForm.ListView.Columns.Add("数", 40)

        sightRows = BJDataSet.tblSighting.Select("BirdID = '" & CommonID & "'")
        If sightRows.Length = 0 Then
            MessageBox.Show(drv("JPName") & " (" & drv("USName") & ")に確認記録はありません")
            ' With no sightings the prepared history form is disposed without being shown.
            HistoryForm.Dispose()
            Exit Sub
        End If
        Dim row As DataRow
        Dim journalRow As Object
        Dim siteID As Integer
        For Each row In sightRows
            Try
                journalRow = BJDataSet.tblJournal.FindByJournalID(row("JournalID"))
                siteID = CType(journalRow("SiteID"), Integer)
                'siteRowは日誌行に対応する調査地の行
                Dim siteRow As Object
                siteRow = BJDataSet.tblSite.FindBySiteID(siteID)
                siteName = siteRow("SiteName")
            Catch ex As Exception
                siteName = "不明"
            End Try
            Try
                dateTime = row("DateTimeSighted")
            Catch ex As Exception
                dateTime = "日付不明"
            End Try
            ' A null count becomes Nothing, so that subitem shows as an empty cell.
            If row("HowMany") Is DBNull.Value Then
                howmany = Nothing
            Else
                howmany = row("HowMany")
            End If
            Dim item As New ListViewItem(dateTime)

            item.SubItems.Add(siteName)
            item.SubItems.Add(howmany)
            HistoryForm.ListView.Items.Add(item)
        Next
        ' The ListView sorts on item text, here the date string, so the order is by text.
        HistoryForm.ListView.Sorting = SortOrder.Ascending
        HistoryForm.ListView.Sort()
        HistoryForm.TitleLabel.Text = drv("JPName") & " (" & drv("USName") & ")の確認履歴"
        HistoryForm.ShowDialog()
        HistoryForm.Dispose()
    End Sub
    Private Sub TblBirdDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblBirdDataGridView.SelectionChanged
        ' Without a current row (no rows, while the grid binds, or while Mono's grid removes it)
        ' there is nothing to read, so the label is cleared instead.
        If TblBirdDataGridView.CurrentRow Is Nothing OrElse TblBirdDataGridView.CurrentRow.Index >= DataView.Count Then
            Label4.Text = ""
            Exit Sub
        End If
        Dim drv As DataRowView = DataView.Item(TblBirdDataGridView.CurrentRow.Index)
        ' The label shows both names and the current row's sighting count from GetHistoryCount.
        Label4.Text = "（" & drv("JPName") & " (" & drv("USName") & ")の確認履歴数：" & GetHistoryCount() & "件）"
    End Sub
    ''' <summary>
    ''' Counts tblSighting rows whose BirdID equals the current row's CommonID. If reading the row
    ''' or the Select throws, control leaves both Try blocks and the function returns its default of
    ''' 0. It also moves focus back to the grid.
    ''' </summary>
    Private Function GetHistoryCount() As Integer
        Dim drv As DataRowView
        Dim CommonID As Integer
        Dim sightRows As DataRow()

        Try
            drv = DataView.Item(TblBirdDataGridView.CurrentRow.Index)
            CommonID = CType(drv("CommonID"), Integer)
            TblBirdDataGridView.Focus()
            Try
                sightRows = BJDataSet.tblSighting.Select("BirdID = '" & CommonID & "'")
                Return sightRows.Length
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Function

    Private Sub TblBirdDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblBirdDataGridView.DoubleClick
        ShowHistory()
    End Sub

    ''' <summary>
    ''' Raised on every filter, sort or row change of the view, so a search with no matches disables
    ''' history and export, and the next match enables them again.
    ''' </summary>
    Private Sub DataView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If DataView.Count = 0 Then
            ShowHistoryToolStripMenuItem.Enabled = False
            ExportLifelistToolStripButton.Enabled = False
        Else
            ShowHistoryToolStripMenuItem.Enabled = True
            ExportLifelistToolStripButton.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Marks the clicked region item, then applies the Japanese-name filter with the current check
    ''' choice.
    ''' </summary>
    Private Sub ShowJPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowJPToolStripMenuItem.Click
        ' ShowJPToolStripMenuItemがクリックされた時の動作
        FilterByCountryCheckOn(sender)
        ShowJPBirds()
    End Sub

    Private Sub ShowUSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowUSToolStripMenuItem.Click
        FilterByCountryCheckOn(sender)
        ShowUSBirds()
    End Sub

    Private Sub ShowBothToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowBothToolStripMenuItem.Click
        FilterByCountryCheckOn(sender)
        ShowBothBirds()
    End Sub

    ''' <summary>
    ''' One handler serves all four check-filter items, show-all included: it moves the radio check,
    ''' then reapplies the current region mode so the new filter takes effect.
    ''' </summary>
    Private Sub FilterByCheckedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCheck3ToolStripMenuItem.Click, ShowCheck2ToolStripMenuItem.Click, ShowCheck1ToolStripMenuItem.Click, ShowAllToolStripMenuItem.Click

        FilterByCheckedCheckOn(sender)
        If ShowJPToolStripMenuItem.Checked Then
            ShowJPBirds()
        ElseIf ShowUSToolStripMenuItem.Checked Then
            ShowUSBirds()
        Else
            ShowBothBirds()
        End If

    End Sub

    Private Sub ShowHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHistoryToolStripMenuItem.Click
        ShowHistory()
    End Sub

    ''' <summary>
    ''' Writes the grid's rows, in the current filter and sort order, to a CSV file using the VB
    ''' file functions: Write emits each value quoted and followed by a comma, and WriteLine ends
    ''' the line. That is why the loops stop at colmax - 2 and the last column is written
    ''' separately. The header row uses the column Names, not the header text, and check cells are
    ''' written through ToString.
    ''' </summary>
    Private Sub ExportToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportLifelistToolStripButton.Click
        Dim outFile As Integer = FreeFile()
        Dim colmax As Integer
        Dim Row As DataGridViewRow
        Dim Cell As Integer
        Dim col As Integer

        With SaveFileDialog1
            .Filter = "csvファイル(*.csv)|*.csv"  'ファイルの種類
            .FileName = Me.Text & "_export.csv"      'ファイル名
            .Title = "ライフリストの保存"                'ダイアログボックスのタイトル
            .InitialDirectory = ""                  'カレントディレクトリ

            If .ShowDialog() = DialogResult.OK Then
                FileOpen(outFile, .FileName, OpenMode.Output)
                colmax = TblBirdDataGridView.Columns.Count
                For col = 0 To colmax - 2
                    Write(outFile, TblBirdDataGridView.Columns(col).Name)
                Next
                WriteLine(outFile, TblBirdDataGridView.Columns(colmax - 1).Name)

                For Each Row In TblBirdDataGridView.Rows
                    For Cell = 0 To colmax - 2
                        Write(outFile, Row.Cells(Cell).Value.ToString)
                    Next
                    WriteLine(outFile, Row.Cells(colmax - 1).Value.ToString)
                Next
                FileClose(outFile)
            End If
        End With
    End Sub

End Class
