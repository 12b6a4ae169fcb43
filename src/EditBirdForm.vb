' Lets the user browse, filter, sort and edit the rows of the dataset's bird table, attach up to
' three photos to each bird, and view each bird's sighting history. InitBirdForm must run before
' the form is used. It adopts the caller's dataset and wraps its bird table in one DataView. It
' binds both the list grid and every edit field to that view, so the grid's current row drives the
' fields through the shared binding context. The country and sort menus rewrite the view's
' RowFilter and Sort, typing in the grid narrows the list by name prefix, and each row change
' reloads the photos from files named after the bird. Closing the form either commits the edit or
' rolls back every pending change in the table.
Imports System.ComponentModel
Imports System.IO

Public Class EditBirdForm

    ''' <summary>
    ''' Name prefix typed while the grid has focus. It starts as Nothing, which concatenation treats
    ''' as empty, and Backspace resets it.
    ''' </summary>
    Dim InputName As String

    ''' <summary>
    ''' Replaced by the caller's dataset in InitBirdForm, so history lookups and export read the
    ''' same tables the caller holds.
    ''' </summary>
    Dim BJDataSet As New BJDataSet
    Dim tblBirdBindingSource As New BindingSource
    ''' <summary>
    ''' Single view over the bird table, shared by the grid, all edit bindings and the filter and
    ''' sort code. Its RowFilter and Sort decide which row an index such as
    ''' DataView(CurrentRow.Index) refers to.
    ''' </summary>
    Dim DataView As New DataView
    Dim tblBirdTableAdapter As New BJDataSetTableAdapters.tblBirdTableAdapter

    ''' <summary>
    ''' Must run once, before the form is shown, because every call adds the grid columns and
    ''' control bindings again.
    ''' </summary>
    Public Sub InitBirdForm(ByRef ds As BJDataSet)

        ' Key preview sends keystrokes to the form's KeyPress and KeyDown handlers before the
        ' focused control sees them, and the typed-name filter depends on this.
        Me.KeyPreview = True

        '画像保存用フォルダが存在しない場合作成する。
        Dim birdimage_path As String = Application.StartupPath & "\birdimages"
        ' Photos live in a birdimages folder beside the executable, and the image, clear and edit
        ' handlers all assume that folder exists.
        If Directory.Exists(birdimage_path) = False Then
            MkDir(birdimage_path)
        End If

        BJDataSet = ds

        '鳥一覧のDataGridViewに表示するためにDataViewとBindingSourceを生成
        tblBirdBindingSource.DataSource = DataView
        DataView.Table = ds.tblBird
        ' Columns are built by hand so the grid shows only the two read-only name columns, and
        ' fill weights of 50 each split the width evenly.
        TblBirdDataGridView.AutoGenerateColumns = False

        JPNameDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
        DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn
        TblBirdDataGridView.Columns.Add(JPNameDataGridViewTextBoxColumn)
        TblBirdDataGridView.Columns.Add(DataGridViewTextBoxColumn1)
        TblBirdDataGridView.DataSource = DataView

        JPNameDataGridViewTextBoxColumn.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        JPNameDataGridViewTextBoxColumn.DataPropertyName = "JPName"
        JPNameDataGridViewTextBoxColumn.FillWeight = 50.0!
        JPNameDataGridViewTextBoxColumn.HeaderText = "和名"
        JPNameDataGridViewTextBoxColumn.Name = "JPName"
        JPNameDataGridViewTextBoxColumn.ReadOnly = True

        DataGridViewTextBoxColumn1.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn1.DataPropertyName = "USName"
        DataGridViewTextBoxColumn1.FillWeight = 50.0!
        DataGridViewTextBoxColumn1.HeaderText = "米名"
        DataGridViewTextBoxColumn1.Name = "USName"
        DataGridViewTextBoxColumn1.ReadOnly = True

        '編集パネルとバインド
        '基本情報
        ScientificNameTextBox.DataBindings.Add(New Binding("Text", DataView, "ScientificName", True))
        ' Every field binds to the DataView itself rather than to the BindingSource, so it shares
        ' the grid's currency manager and shows the selected bird. Binding with formatting on lets
        ' numeric and Boolean columns convert to and from text.
        CommonIDTextBox.DataBindings.Add(New Binding("Text", DataView, "CommonID", True))
        FamilyTextBox.DataBindings.Add(New Binding("Text", DataView, "Family", True))
        OrderTextBox.DataBindings.Add(New Binding("Text", DataView, "Order", True))
        USNameTextBox.DataBindings.Add(New Binding("Text", DataView, "USName", True))
        USIDTextBox.DataBindings.Add(New Binding("Text", DataView, "USID", True))
        YomiTextBox.DataBindings.Add(New Binding("Text", DataView, "Yomi", True))
        LengthTextBox1.DataBindings.Add(New Binding("Text", DataView, "Length", True))
        FieldMarksTextBox.DataBindings.Add(New Binding("Text", DataView, "FieldMarks", True))
        HabitatTextBox.DataBindings.Add(New Binding("Text", DataView, "Habitat", True))
        WidthTextBox.DataBindings.Add(New Binding("Text", DataView, "Width", True))
        JPNameTextBox.DataBindings.Add(New Binding("Text", DataView, "JPName", True))
        JPKaTextBox.DataBindings.Add(New Binding("Text", DataView, "JPKa", True))
        JPIDTextBox.DataBindings.Add(New Binding("Text", DataView, "JPID", True))
        JPMokuTextBox.DataBindings.Add(New Binding("Text", DataView, "JPMoku", True))
        FirstCheckDate3TextBox.DataBindings.Add(New Binding("Text", DataView, "FirstCheckDate3", True))
        FirstCheckDate2TextBox.DataBindings.Add(New Binding("Text", DataView, "FirstCheckDate2", True))
        FirstCheckDate1TextBox.DataBindings.Add(New Binding("Text", DataView, "FirstCheckDate1", True))
        Check3CheckBox.DataBindings.Add(New Binding("Checked", DataView, "Check3", True))
        Check2CheckBox.DataBindings.Add(New Binding("Checked", DataView, "Check2", True))
        Check1CheckBox.DataBindings.Add(New Binding("Checked", DataView, "Check1", True))
        NoteTextBox.DataBindings.Add(New Binding("Text", DataView, "Note", True))

        'ソートメニュー
        'フィルター用関数内で実行しているので、DataGridViewの列がSort出来ない。
        'なので事前に並び替えしてしまう。
        SortByNameToolStripMenuItem.Checked = True

        'デフォルトの鳥一覧表示
        Dim e As EventArgs = New EventArgs
        ' The saved mode picks the starting list. Calling the click handler also sets the country
        ' and sort menu checks and focuses the grid.
        If My.Settings.JPMode Then
            JPBirdsToolStripMenuItem_Click(JPBirdsToolStripMenuItem, e)
        Else
            USBirdToolStripMenuItem_Click(USBirdsToolStripMenuItem, e)
        End If

    End Sub

    Private Sub EditBirdForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub EndEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndEditButton.Click

        ' Validate raises Validating on the focused control. The form closes whether or not it
        ' passes. Under Mono it always passes, and EndEdit refuses an over-long text instead: the
        ' bird's edit is then cancelled, as a failed validation leaves it.
        Dim validated As Boolean = Me.Validate()
        Try
            If validated Then tblBirdBindingSource.EndEdit()
        Catch ex As ArgumentException
            ' Cancels through the view's currency manager, which is the one the edit fields are
            ' bound to, so their pending values are dropped.
            BindingContext(DataView).CancelCurrentEdit()
            validated = False
        End Try
        If Not validated Then
            MessageBox.Show(Me, "検証エラーが発生しました。", "保存", _
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' Cancels the selected row's edit. RejectChanges then reverts every row of the shared bird
    ''' table to its state at the last AcceptChanges, including changes that were never accepted
    ''' before this form opened.
    ''' </summary>
    Private Sub CancelEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelEditButton.Click
        Dim rowView As DataRowView
        If TblBirdDataGridView.CurrentRow IsNot Nothing Then
            ' The grid index maps straight to the view because the grid is bound to the same
            ' DataView.
            rowView = DataView(TblBirdDataGridView.CurrentRow.Index)
            rowView.CancelEdit()
        End If
        DataView.Table.RejectChanges()

        Me.Close()
    End Sub

    'ユーザーが鳥を絞り込んだ場合にフォーカスを一覧に移すためのキーイベント
    'MDIParentの方にも入力があるが、ユーザーがMDIChidの隅にセンサーを置いてるケース対応。
    'ユーザーの入力を制限しないようにMDIParent側の入力はオフにしてある
    Private Sub EditBirdForm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Only typing while the list has focus filters it, so letters typed into the edit fields
        ' are left alone.
        If TblBirdDataGridView.Focused Then
            Select Case e.KeyChar
                ' Only lowercase letters, space and hyphen extend the prefix, and other keys pass
                ' through. For example, with the US list shown, typing s then p gives InputName sp
                ' and the filter USName LIKE 'sp%'. The new filter replaces the country filter
                ' rather than adding to it.
                Case "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z", " ", "-"
                    InputName = InputName & e.KeyChar
                    ' Under Mono the position stays past the end of a list that shrinks, so the
                    ' first bird is selected before each filter that can shrink it.
                    BindingContext(DataView).Position = 0
                    If JPBirdsToolStripMenuItem.Checked Then
                        DataView.RowFilter = "Yomi LIKE '" & InputName & "%'"
                    ElseIf USBirdsToolStripMenuItem.Checked Then
                        DataView.RowFilter = "USName LIKE '" & InputName & "%'"
                    Else
                        ' In the all-birds mode a row matches when either its US name or its
                        ' reading starts with the prefix.
                        DataView.RowFilter = "USName LIKE '" & InputName & "%'" & _
                                             " OR Yomi LIKE '" & InputName & "%'"
                    End If
                ' Backspace clears the whole prefix rather than one character. It then reapplies
                ' the country filter and name sort of the checked menu item.
                Case Chr(Keys.Back)
                    InputName = ""
                    DataView.RowFilter = ""
                    If JPBirdsToolStripMenuItem.Checked Then
                        ShowJPBirds()
                    ElseIf USBirdsToolStripMenuItem.Checked Then
                        ShowUSBirds()
                    Else
                        ShowAllBirds()
                    End If
            End Select

        End If
    End Sub

    'oneメータのキーイベント
    Private Sub EditBirdForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Once the grid has focus, the arrow keys are left to the grid itself. Elsewhere, Up or
        ' Down moves focus to the grid, after which typed letters filter the list.
        If TblBirdDataGridView.Focused Then
            Exit Sub
        End If
        'Upキー・Downキーが押された気もなら、鳥リストにフォーカスを移す
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            TblBirdDataGridView.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shared by the three picture boxes. An empty box does nothing; otherwise the same Image
    ''' object is shown in a modal viewer, which is disposed when it closes.
    ''' </summary>
    Private Sub PictureBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick, PictureBox2.DoubleClick, PictureBox3.DoubleClick
        Dim ptr As PictureBox = CType(sender, PictureBox)
        If Not ptr.Image Is Nothing Then
            Dim f As ViewPictureForm
            f = New ViewPictureForm
            f.Text = "鳥の写真"
            f.PictureBox1.Image = ptr.Image
            f.ShowDialog()
            f.Dispose()
        End If
    End Sub

    '鳥を選択したときのイベント
    Private Sub TblBirdDataGridView_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged, TblBirdDataGridView.SelectionChanged
        ' Runs on both a row change and a tab change. Photos load only while the second tab is
        ' showing and reload when the user switches to it, but the sighting count label is
        ' refreshed in every case.
        Dim fileName As String
        Dim ctl As Object
        Dim CtlPictureBox As PictureBox
        Dim No As String

        Dim currentPath As String

        '画像が保存してあるパスを生成
        If Not TabControl1.SelectedTab Is TabControl1.TabPages(1) Then
            GoTo AFTER_LOADING_IMAGE
        End If

        For Each ctl In TableLayoutPanel6.Controls()
            If ctl.GetType Is GetType(PictureBox) Then
                CtlPictureBox = ctl

                ' The slot number comes from the picture box's name: removing the 10-character
                ' PictureBox prefix from PictureBox2 leaves 2, which is padded to 002.
                No = Val(CtlPictureBox.Name.Remove(0, 10)).ToString("000")

                currentPath = Application.StartupPath & "\birdimages\"

                ' The file name is CommonID_slot_JPName_USName, with slashes turned into hyphens,
                ' which matches what EditButton_Click writes. The names come from the bound text
                ' boxes, so they already show the newly selected row.
                fileName = CommonIDTextBox.Text & "_" & _
                          No & "_" & _
                         JPNameTextBox.Text.Replace("/", "-") & "_" & _
                         USNameTextBox.Text.Replace("/", "-")

                Try
                    ' The pattern ends in .* so any extension matches. When no file matches,
                    ' indexing the empty result throws and the catch clears the box, so a slot
                    ' with no photo never shows the previous bird's image.
                    fileName = Directory.GetFiles(currentPath, fileName & ".*")(0)
                    ' The picture is a copy, since an image from FromStream needs its stream
                    ' open; the file is closed even when decoding fails.
                    Using fs As New FileStream(fileName, _
                                    FileMode.Open, _
                                    FileAccess.Read), _
                          photo As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
                        CtlPictureBox.Image = New Bitmap(photo)
                    End Using

                Catch ex As Exception
                    '例外が発生したときは、画像表示を消す
                    CtlPictureBox.Image = Nothing

                End Try

            End If
        Next

AFTER_LOADING_IMAGE:

        ' GetHistoryCount yields 0 when no row is current, so the label still shows a number.
        Label4.Text = "【確認履歴数：" & GetHistoryCount() & "件】"

    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton3.Click, ClearButton2.Click, ClearButton1.Click
        Dim btn As Button = CType(sender, Button)
        Dim No As String

        Dim fileName As String
        Dim currentPath As String

        ' ClearButton is 11 characters long, so ClearButton3 gives slot 003, the same slot as
        ' PictureBox3.
        No = Val(btn.Name.Remove(0, 11)).ToString("000")

        currentPath = Application.StartupPath & "\birdimages\"

        fileName = CommonIDTextBox.Text & "_" & _
                   No & "_" & _
                   JPNameTextBox.Text.Replace("/", "-") & "_" & _
                   USNameTextBox.Text.Replace("/", "-")

        Try
            ' Deletes only the first file matching the pattern. A missing file or a failed delete
            ' is ignored.
            fileName = Directory.GetFiles(currentPath, fileName & ".*")(0)
            File.Delete(fileName)
        Catch ex As Exception
            '例外が発生したときは、何も表示しない
        End Try

        ' Reruns the selection handler to redraw the photos, which clears the emptied slot when
        ' the photo tab is showing.
        TblBirdDataGridView_SelectionChanged(sender, e)

    End Sub

    Private Sub EditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton1.Click, EditButton2.Click, EditButton3.Click

        ' EditButton is 10 characters long, so EditButton1 yields slot 001. The slot must line up
        ' with the picture box of the same number.
        Dim btn As Button = CType(sender, Button)
        Dim No As String
        Dim fileName, ext As String

        'クリックされたボタンの番号を取得する。
        'パディングでゼロ付加
        No = Val(btn.Name.Remove(0, 10)).ToString("000")


        '画像ファイル読み込み、確認ダイアログで対応ファイルの選択を行う
        OpenFileDialog1.Filter = _
                "イメージ|*.jpg;*.jpeg;*.bmp|全てのファイル|*.*"

        ' Cancelling the dialog leaves the stored photos untouched.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        '選択されたファイルの拡張子を取得する
        ext = System.IO.Path.GetExtension(OpenFileDialog1.FileName)

        '画像を保存する
        fileName = Application.StartupPath & "\birdimages\" & _
                   CommonIDTextBox.Text & "_" & _
                   No & "_" & _
                   JPNameTextBox.Text.Replace("/", "-") & "_" & _
                   USNameTextBox.Text.Replace("/", "-") & ext

        Try
            ' The chosen file is copied with its own extension and overwrites a file of the same
            ' name. A copy error is shown, and the photos are still refreshed afterwards.
            File.Copy(OpenFileDialog1.FileName, fileName, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        TblBirdDataGridView_SelectionChanged(sender, e)

    End Sub

    Private Sub BirdTableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    'メニュー・ボタンが操作されると呼ばれる
    Private Sub EndToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Routes to the same commit-and-close path as the end-edit button.
        EndEditButton_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Radio-style check: clears every item in the country dropdown, then checks the sender. Every
    ''' dropdown item must be a ToolStripMenuItem, since each one is assigned to that type.
    ''' </summary>
    Private Sub FilterByCountryMenuCheckOn(ByVal sender As Object)
        Dim ob As ToolStripMenuItem
        Dim i As Integer

        For i = 0 To FilterByCountryToolStripButton1.DropDownItems.Count - 1
            ob = FilterByCountryToolStripButton1.DropDownItems(i)
            ob.Checked = False
        Next

        ob = CType(sender, ToolStripMenuItem)
        ob.Checked = True

    End Sub

    ''' <summary>
    ''' Same radio-style check for the sort dropdown.
    ''' </summary>
    Private Sub SortMenuCheckOn(ByVal sender As Object)
        Dim ob As ToolStripMenuItem
        Dim i As Integer

        For i = 0 To SortToolStripButton.DropDownItems.Count - 1
            ob = SortToolStripButton.DropDownItems(i)
            ob.Checked = False
        Next

        ob = CType(sender, ToolStripMenuItem)
        ob.Checked = True

    End Sub

    ''' <summary>
    ''' The sort key depends on which country item is checked, so callers must update the country
    ''' checks first. In the all-birds mode the name sort falls back to CommonID.
    ''' </summary>
    Private Sub SortByName()

        If JPBirdsToolStripMenuItem.Checked Then
            DataView.Sort = "JPName"
        ElseIf USBirdsToolStripMenuItem.Checked Then
            DataView.Sort = "USName"
        Else
            DataView.Sort = "CommonID"
        End If
    End Sub

    ''' <summary>
    ''' In a single-country mode that country's ID column gives the order. The all-birds mode uses
    ''' CommonID, the same as the name sort.
    ''' </summary>
    Private Sub SortByOrder()

        If JPBirdsToolStripMenuItem.Checked Then
            DataView.Sort = "JPID"
        ElseIf USBirdsToolStripMenuItem.Checked Then
            DataView.Sort = "USID"
        Else
            DataView.Sort = "CommonID"
        End If
    End Sub

    Private Sub ShowJPBirds()
        ' The position goes back to the first row before the filter can shrink the list.
        BindingContext(DataView).Position = 0
        ' Rows whose JPName is the text n/a are hidden from the Japanese list.
        DataView.RowFilter = "JPName <> 'n/a'"
        SortByName()
    End Sub

    Private Sub ShowUSBirds()
        BindingContext(DataView).Position = 0
        DataView.RowFilter = "USName <> 'n/a'"
        SortByName()
    End Sub

    Private Sub ShowAllBirds()
        ' DBNull's string form clears the filter, so every row shows. Unlike the single-country
        ' lists, the position is left as it is.
        DataView.RowFilter = DBNull.Value.ToString
        SortByName()
    End Sub

    ''' <summary>
    ''' Counts the sighting rows whose BirdID equals the current bird's CommonID, with that value
    ''' quoted in the filter expression. Any failure, such as having no current row, falls through
    ''' the empty catch, and the function returns Integer's default of 0.
    ''' </summary>
    Private Function GetHistoryCount() As Integer
        Dim rowView As DataRowView
        Dim CommonID As Integer

        Try
            rowView = DataView(TblBirdDataGridView.CurrentRow.Index)
            CommonID = rowView("CommonID")

            ''tblSightingテーブルの行を取り出す
            Dim sightingRows() As DataRow = _
                BJDataSet.tblSighting.Select( _
                    "BirdID = '" & CommonID & "'")

            Return sightingRows.Length

        Catch ex As Exception

        End Try

    End Function

    Private Sub ShowHistory()
        Dim rowView As DataRowView
        Dim CommonID As Integer

        ' With no rows in the list there is no current row to read, so the method stops with a
        ' message.
        If TblBirdDataGridView.Rows.Count = 0 Then
            MessageBox.Show("鳥が選択されていません", "確認種履歴の表示")
            Return
        End If

        '鳥が選択されているときは、確認・目撃履歴を表示する
        rowView = DataView(TblBirdDataGridView.CurrentRow.Index)
        CommonID = rowView("CommonID")

        ' HistoryFormのインスタンスを作成します。
        Dim f As New HistoryForm()
        f.Text = "確認履歴"

        'ListView にカラムヘッダを追加する
        f.ListView.Columns.Add("日付", 80)
        f.ListView.Columns.Add("探鳥地", 180)
        f.ListView.Columns.Add("数", 40)

        ''tblSightingテーブルの行を取り出す
        Dim sightingRows() As DataRow = _
            BJDataSet.tblSighting.Select( _
                "BirdID = '" & CommonID & "'")

        ' A bird with no sightings gets a message and no dialog.
        If sightingRows.Length = 0 Then
            MessageBox.Show(rowView("JPName") & " (" & rowView("USName") & ")に確認記録はありません")
            Return
        End If
        '''''tblSightingテーブルから該当日付をもつ行を取り出す
        Dim SightRow As DataRow
        For Each SightRow In sightingRows

            Dim HowMany As String
            Dim SiteID As Integer

            Dim DateTimeSighted As String
            Dim SiteName As String

            'Sighted日付
            Try
                ' The site name is reached through the journal: the sighting's JournalID finds the
                ' journal, and its SiteID finds the site. A missing row or a null at either step
                ' throws, and the fallback name is used.
                SiteID = BJDataSet.tblJournal.FindByJournalID(SightRow("JournalID"))("SiteID")
                SiteName = BJDataSet.tblSite.FindBySiteID(SiteID)("SiteName")
            Catch ex As Exception
                SiteName = "不明"
            End Try

            Try
                ' A null date cannot convert to String, so the fallback text is used instead.
                DateTimeSighted = SightRow("DateTimeSighted")
            Catch ex As Exception
                DateTimeSighted = "日付不明"
            End Try

            '数
            If SightRow("HowMany") Is DBNull.Value Then
                '数は記入されていない場合NULLなので、String型には代入できない
                HowMany = Nothing
            Else
                HowMany = SightRow("HowMany")
            End If

            Dim lvitem As New ListViewItem(DateTimeSighted)
            'データを追加するSubItem(カラム)を指定する
            'SubItem番号は、テキストボックス名に対応させている
            lvitem.SubItems.Add(SiteName)
            lvitem.SubItems.Add(HowMany)
            '作成したアイテムをListViewに追加する
            f.ListView.Items.Add(lvitem)
        Next SightRow

        ''中でリストアイテムを日付順にソートしている
        f.ListView.Sorting = SortOrder.Ascending
        ' Sorting uses the item text, so rows are ordered by the date string as text, not by date
        ' value.
        f.ListView.Sort()

        ''タイトルに鳥の名前を入れる
        f.TitleLabel.Text = rowView("JPName") & " (" & rowView("USName") & ")の確認履歴"

        f.ShowDialog()
        f.Dispose()

    End Sub

    Private Sub TblBirdDataGridView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblBirdDataGridView.DoubleClick
        ShowHistory()
    End Sub

    ''' <summary>
    ''' The country check is set before ShowJPBirds because SortByName reads it. The sort menu is
    ''' then reset to Name to match the sort just applied.
    ''' </summary>
    Private Sub JPBirdsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JPBirdsToolStripMenuItem.Click
        FilterByCountryMenuCheckOn(sender)

        ShowJPBirds()
        SortMenuCheckOn(Me.SortByNameToolStripMenuItem)

        '鳥の並び表示をフォーカス
        Me.TblBirdDataGridView.Focus()

    End Sub

    Private Sub USBirdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USBirdsToolStripMenuItem.Click

        FilterByCountryMenuCheckOn(sender)

        ShowUSBirds()
        SortMenuCheckOn(Me.SortByNameToolStripMenuItem)
        Me.TblBirdDataGridView.Focus()

    End Sub

    Private Sub AllBirdsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothBirdsToolStripMenuItem.Click
        FilterByCountryMenuCheckOn(sender)

        ShowAllBirds()
        SortMenuCheckOn(Me.SortByNameToolStripMenuItem)
        Me.TblBirdDataGridView.Focus()

    End Sub

    Private Sub ExportToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripButton.Click

        ' Passes the whole bird table, so the export ignores the current filter and sort.
        ExportDataTable(BJDataSet.tblBird, SaveFileDialog1)

    End Sub

    Private Sub SortByNamesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortByNameToolStripMenuItem.Click
        SortMenuCheckOn(sender)
        SortByName()
        Me.TblBirdDataGridView.Focus()
    End Sub

    Private Sub SortByOrdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortByOrderToolStripMenuItem.Click
        SortMenuCheckOn(sender)
        SortByOrder()
        Me.TblBirdDataGridView.Focus()

    End Sub

    Private Sub SightHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SightHistoryToolStripMenuItem.Click
        ShowHistory()
    End Sub

    '入力文字数のチェック
    Private Sub JPMokuTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles JPMokuTextBox.Validating, JPKaTextBox.Validating, JPNameTextBox.Validating, YomiTextBox.Validating, USNameTextBox.Validating, OrderTextBox.Validating, FamilyTextBox.Validating, _
                                        ScientificNameTextBox.Validating, FirstCheckDate1TextBox.Validating, _
                                        FirstCheckDate2TextBox.Validating, FirstCheckDate3TextBox.Validating, _
                                        LengthTextBox1.Validating, WidthTextBox.Validating, _
                                        FieldMarksTextBox.Validating, HabitatTextBox.Validating, NoteTextBox.Validating
        ' Shared by every text field, this handler checks all of them, not just the one being
        ' left. One over-long field therefore blocks leaving any field until it is shortened; for
        ' example, a 51-character JPName makes leaving the Note box fail too.
        Dim ErrorMessage As String = ""

        '一行入力のものは50字、NOTEは536870910字を超えて入力できない
        If JPMokuTextBox.Text.Length > 50 Or
            JPKaTextBox.Text.Length > 50 Or
            JPNameTextBox.Text.Length > 50 Or
            YomiTextBox.Text.Length > 50 Or
            USNameTextBox.Text.Length > 50 Or
            OrderTextBox.Text.Length > 50 Or
            FamilyTextBox.Text.Length > 50 Or
            ScientificNameTextBox.Text.Length > 50 Or
            FirstCheckDate1TextBox.Text.Length > 50 Or
            FirstCheckDate2TextBox.Text.Length > 50 Or
            FirstCheckDate3TextBox.Text.Length > 50 Or
            LengthTextBox1.Text.Length > 50 Or
            WidthTextBox.Text.Length > 50 Or
            FieldMarksTextBox.Text.Length > 50 Or
            HabitatTextBox.Text.Length > 50 Then

            ErrorMessage += "50文字以内で入力してください。" & vbNewLine
        End If

        If NoteTextBox.Text.Length > 536870910 Then

            ErrorMessage += "「ノート」欄は536870910文字以内で入力して下さい。"
        End If

        If Not ErrorMessage = "" Then
            MessageBox.Show(ErrorMessage, "入力値検証エラー",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Cancelling keeps focus in the field and makes Validate return False in
            ' EndEditButton_Click.
            e.Cancel = True
        End If
    End Sub

End Class
