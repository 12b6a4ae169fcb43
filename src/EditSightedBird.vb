' Lets the user edit the birds recorded for one journal entry in a shared BJDataSet. The caller
' must call SetDataSet and SetSightingTableAdapter, set JournalID and SiteName, and then call
' InitializeEditSightedBird before showing the form. The bird grid shows a DataView over tblBird
' that the radio buttons, search pad and typed keys filter; a bird picked from it is added through
' AddBirdForm and then kept in the recent list of SaveData. The recent and everyday lists add rows
' directly through tblSightingBindingSource. Every change stays pending in the shared data set
' until Cancel rejects it or the adapter's RowUpdated handler sets the new SightingID.
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.IO
Imports System.Xml.Serialization
Imports System.Collections.Generic

Public Class EditSightedBird

    ''' <summary>
    ''' Journal whose sightings are listed; it is used in the Select filter and written as JournalID
    ''' into every new sighting row.
    ''' </summary>
    Private curJournalID As Integer

  ''' <summary>
  ''' Replaced by SetDataSet with the caller's data set, so rows added or edited here change the
  ''' caller's tables directly.
  ''' </summary>
  Private BJDataSet As New BJDataSet
  Private curSiteName As String

  ''' <summary>
  ''' Bound to tblSighting in InitializeEditSightedBird; only AddSighting uses it, to create rows
  ''' through AddNew.
  ''' </summary>
  Private tblSightingBindingSource As New BindingSource
  Private tblBirdBindingSource As New BindingSource
  ''' <summary>
  ''' Data source of the grid, so a grid row index is also an index into this view, with the same
  ''' filter and sort; CreateSightingData depends on that.
  ''' </summary>
  Private DataViewBird As New DataView

  ''' <summary>
  ''' Search prefix built by the search pad and the keyboard; every filter mode change and
  ''' ClearButton reset it to empty.
  ''' </summary>
  Private InputName As String

  Private tblSightingTableAdapter As BJ.BJDataSetTableAdapters.tblSightingTableAdapter

  '最近の鳥・いつもの鳥（SaveData.xmlに保存）
  Private mySaveData As SaveData

  '確認種リストの鳥のアイコン（キーは目ごとの絵の名前）
  Private BirdImageList As New ImageList
  ''' <summary>
  ''' Built from the data set during initialisation; FillListView asks it for each bird's icon index
  ''' in BirdImageList.
  ''' </summary>
  Private speciesClassification As SpeciesClassification


#Region "オープン前のセットアップ"

  ''' <summary>
  ''' Must come before the SiteName setter and InitializeEditSightedBird, since both read the tables
  ''' of this data set.
  ''' </summary>
  Public Sub SetDataSet(ByRef ds As BJDataSet)
    BJDataSet = ds
  End Sub
  ''' <summary>
  ''' The adapter must be set before initialisation, which attaches HandleRowUpdated to its
  ''' OleDbAdapter.
  ''' </summary>
  Public Sub SetSightingTableAdapter(ByRef sta As BJ.BJDataSetTableAdapters.tblSightingTableAdapter)
    tblSightingTableAdapter = sta
  End Sub

  Public Property JournalID() As Integer
    Get
      Return curJournalID
    End Get
    Set(ByVal value As Integer)
      curJournalID = value
    End Set
  End Property

  ''' <summary>
  ''' The setter takes a SiteID and stores that site's SiteName; the getter returns the name. If the
  ''' lookup finds no row, the indexer throws, the message is shown and the previous name stays.
  ''' </summary>
  Public Property SiteName() As String
    Get
      Return curSiteName
    End Get
    Set(ByVal value As String)
      Try
        curSiteName = BJDataSet.tblSite.FindBySiteID(value)("SiteName")
      Catch ex As Exception
        MessageBox.Show(ex.Message, "EditSightedBird:SetSiteName")
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Steps run in this order: bind the sources, build the grid columns, load SaveData, set the mode
  ''' radio, set the title, add the icons, fill the sighting list, then attach the RowUpdated
  ''' handler.
  ''' </summary>
  Public Sub InitializeEditSightedBird()

    'バインディングソース設定
    tblBirdBindingSource.DataSource = DataViewBird
    ' Used only as the target of AddNew in AddSighting; the ListView is filled from the table
    ' itself.
    tblSightingBindingSource.DataSource = BJDataSet.tblSighting

    'DataViewとテーブルの紐付用意
    DataViewBird.Table = BJDataSet.tblBird


    'DataGridView１の列を作る
    TblBirdDataGridView.AutoGenerateColumns = False
    ' AutoGenerateColumns is off, so only these two read-only columns appear, each bound by
    ' DataPropertyName and splitting the width 50/50.
    JPName = New DataGridViewTextBoxColumn
    USName = New DataGridViewTextBoxColumn
    TblBirdDataGridView.Columns.Add(JPName)
    TblBirdDataGridView.Columns.Add(USName)


    'バインディング
    TblBirdDataGridView.DataSource = DataViewBird
    JPName.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    JPName.DataPropertyName = "JPName"
    JPName.FillWeight = 50
    JPName.HeaderText = "和名"
    JPName.Name = "JPName"
    JPName.ReadOnly = True
    USName.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    USName.DataPropertyName = "USName"
    USName.FillWeight = 50
    USName.HeaderText = "米名"
    USName.Name = "USName"
    USName.ReadOnly = True


    ' Starts the search key empty, so the first key press or pad click filters on a single
    ' character.
    InputName = ""


    'セーブデータのアンシリアライズ処理
    'XmlSerializerオブジェクトを作成
    Dim serializer As New XmlSerializer(GetType(SaveData))
    '読み込むファイルを開く
    Dim filename As String = "SaveData.xml"
      ' The relative file name is resolved against the process's current directory; without the
      ' file a fresh SaveData is used and the recent list stays empty.
      If File.Exists(filename) Then
        Using fs As New FileStream(filename, FileMode.Open)
          'XMLファイルから読み込み、逆シリアル化する
          mySaveData = CType(serializer.Deserialize(fs), SaveData)
        '閉じる
        End Using
        ' The number of recent birds may have been set in the main window's options since.
        mySaveData.InitializeNumOfRecentBirds(My.Settings.numOfRecentBirds)
          ' Called only after a successful load, because a new SaveData has no recent birds to
          ' show.
          FillRecentBirdListView()
        Else
          mySaveData = New SaveData
        End If


        '抽出分類の初期設定（ソートを最後にソート、フィルターの初期設定で絞り込み）
    If My.Settings.JPMode Then
      ' Setting Checked raises CheckedChanged when the state changes, and that handler applies the
      ' mode's RowFilter and Sort.
      JPRadioButton.Checked = True
    Else
      USRadioButton.Checked = True
    End If

    ' Uses curSiteName, so SiteName has to be set before this call or the title ends with an empty
    ' name.
    Me.Text = "確認種記録の編集 - " & JournalID.ToString & " " & curSiteName

    '鳥のアイコン（絵はまだないので空白の画像）
    speciesClassification = New SpeciesClassification(BJDataSet)
    ' Each key gets a blank 16x16 placeholder image; GetBirdImageIndex later returns an index into
    ' this list for a bird.
    For Each key As String In New String() {"ABI", "AMATSUBAME", "KAITSUBURI", "GANKAMO", "KIJI", "KITSUTSUKI", "KOUNOTORI", "SUZUME", "CHIDORI", _
                                            "TSURU", "HATO", "FUKUROU", "BUPPOUSOU", "PELICAN", "HOTOTOGISU", "MIZUNAGIDORI", "YOTAKA", "WASHITAKA", "WHITE"}
      BirdImageList.Images.Add(key, New Bitmap(16, 16))
    Next

    'ListView部分のセットアップ
    FillListView()

    'KeyPreview設定
    Me.KeyPreview = True

    'RowUpdatedイベントハンドラ追加
    AddHandler tblSightingTableAdapter.OleDbAdapter.RowUpdated, AddressOf HandleRowUpdated


  End Sub
#End Region

#Region "抽出条件変更"
  ''' <summary>
  ''' Japanese mode hides birds whose JPName is n/a, sorts by JPName and discards any partial search
  ''' key.
  ''' </summary>
  Private Sub JPRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JPRadioButton.CheckedChanged

    'Pre-Setting
    DataViewBird.RowFilter = "JPName <> 'n/a'"
    DataViewBird.Sort = "JPName"
    TblBirdDataGridView.Focus()

    'InputNameをクリア
    InputName = ""
    InputNameLabel.Text = ""
  End Sub
  ''' <summary>
  ''' English mode mirrors the Japanese mode, using USName for both the filter and the sort.
  ''' </summary>
  Private Sub USRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USRadioButton.CheckedChanged

    'Pre-Setting
    DataViewBird.RowFilter = "USName <> 'n/a'"
    DataViewBird.Sort = "USName"
    TblBirdDataGridView.Focus()

    'InputNameをクリア
    InputName = ""
    InputNameLabel.Text = ""

  End Sub

  ''' <summary>
  ''' Removes every filter but keeps the Sort left by the previous mode, so the rows stay in JPName
  ''' or USName order.
  ''' </summary>
  Private Sub BothRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothRadioButton.CheckedChanged
    DataViewBird.RowFilter = ""
    TblBirdDataGridView.Focus()

    'InputNameをクリア
    InputName = ""
    InputNameLabel.Text = ""
  End Sub

#End Region

#Region "編集終了・キャンセル"
  ''' <summary>
  ''' RejectChanges rolls back every pending change in both tables since their last AcceptChanges,
  ''' including changes made before this form opened.
  ''' </summary>
  Private Sub CancelEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelEditButton.Click
    BJDataSet.tblBird.RejectChanges()
    BJDataSet.tblSighting.RejectChanges()
    Me.Close()
  End Sub


  ''' <summary>
  ''' Only SaveData is written here; the form never calls the adapter's Update, so the sighting
  ''' edits stay as pending changes in the shared data set. FileMode.Create truncates an existing
  ''' SaveData.xml.
  ''' </summary>
  Private Sub EndEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndEditButton.Click

    'シリアライズして終了
    'XmlSerializerオブジェクトを作成
    Dim serializer As New XmlSerializer(GetType(SaveData))

    '書き込むファイルを開く
    Dim filename As String = "SaveData.xml"
    Dim fs As New FileStream(filename, FileMode.Create)
    'シリアル化し、XMLファイルに保存する
    serializer.Serialize(fs, mySaveData)
    '閉じる
    fs.Close()

    '終了
    Me.Close()

  End Sub

#End Region

#Region "確認された鳥鳥の追加・削除・編集"

#Region "削除"
  ''' <summary>
  ''' Each selected item's Tag holds a SightingID. Delete marks an existing row as Deleted and
  ''' removes a row still in the Added state. A failed lookup throws, is reported, and the loop goes
  ''' on to the next item.
  ''' </summary>
  Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click

    Dim item As ListViewItem

    For Each item In ListView1.SelectedItems


      Try

        'データの取得
        Dim targetSightingID As Integer
        targetSightingID = item.Tag
        Dim targetSightingRow As BJDataSet.tblSightingRow
        targetSightingRow = BJDataSet.tblSighting.FindBySightingID(targetSightingID)


        'データに対する作業
        targetSightingRow.Delete()
        ' Closes any open edit on the row so the deletion is final before the item leaves the
        ' list.
        targetSightingRow.EndEdit()

        'ビューの更新（バインディングソースにデータを反映させる）
        ListView1.Items.Remove(item)

      Catch ex As Exception
        MessageBox.Show(ex.Message)
      End Try

    Next
    ' Returns focus to the list so keyboard input keeps working after the deletion.
    ListView1.Focus()

  End Sub

#End Region

#Region "追加"


  'Add
  'AddBirdForm を呼んで、IDを返すとともに、データを追加する
  'データが追加されればCommonIDが、キャンセルされれば-1が返る
  Private Function AddBird() As Integer

    '鳥が選択されていなければ何もしない
    If TblBirdDataGridView.CurrentRow Is Nothing Then Return -1

    'Sightingに対する新規行を設定
    Dim newSightingData As DataRow = CreateSightingData()

    'BirdのCommonIDを読み出し
    Dim birdCID As Integer
    ' This BirdID was copied from the grid's current row in CreateSightingData, so it names the
    ' bird the user picked.
    birdCID = newSightingData("BirdID")

    'birdの行をもってくる
    Dim targetBirdRow As BJDataSet.tblBirdRow
    ' The dialog receives this tblBird row and may edit it, for example to update its check data.
    targetBirdRow = BJDataSet.tblBird.FindByCommonID(birdCID)

    'Dialogの用意
    Dim dialog As New AddBirdForm
    ' The sighting row passed here is already in tblSighting, so the dialog edits a live row, not
    ' a detached copy.
    dialog.SetData(BJDataSet, newSightingData, targetBirdRow)
    dialog.InitializeForAdd()
    dialog.PopulateControlData()

    'Dialog実行
    If (dialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

      'データを取得
      newSightingData = dialog.RetrieveSightingData
      targetBirdRow = dialog.RetrieveBirdData


      ' EndEdit on both rows commits any edit the dialog left open.
      newSightingData.EndEdit()
      targetBirdRow.EndEdit()
      dialog.Dispose()

      'CommonIDを返す
      Return birdCID
    Else
      ' キャンセルされた場合はDataSetへの追加をキャンセル
      newSightingData.RejectChanges()
      ' The sighting row is already in the table, so RejectChanges on the Added row removes it.
      ' The dialog wrote nothing to the bird row, so only an edit still open on it is cancelled;
      ' changes confirmed by an earlier add stay.
      targetBirdRow.CancelEdit()
      ' The dialog is disposed on both branches, after its data has been read back.
      dialog.Dispose()

      'Return -1として返す
      Return -1
    End If

  End Function
  ''' <summary>
  ''' A -1 from AddBird means the dialog was cancelled, so nothing is recorded. The stored label is
  ''' JPName followed by USName in parentheses; a bird with JPName A and USName B is stored as
  ''' "A(B)".
  ''' </summary>
  Private Sub AddRecentBird(ByVal _commonID As Integer)

    If Not (_commonID = -1) Then


      Dim JPName As String = Me.BJDataSet.tblBird.FindByCommonID(_commonID)("JPName")
      Dim USName As String = Me.BJDataSet.tblBird.FindByCommonID(_commonID)("USName")

      mySaveData.AddRecentBird(_commonID, JPName & "(" & USName & ")")
    End If

  End Sub
  ''' <summary>
  ''' Requires a current grid row, which AddBird checks first. The new row gets this journal's ID,
  ''' the picked bird's CommonID and the journal date when one is set, and it is added to
  ''' tblSighting at once, so a cancelled dialog has to remove it again.
  ''' </summary>
  Private Function CreateSightingData() As DataRow

    Dim newSightingData As DataRow = BJDataSet.tblSighting.NewRow

    'JIDセット
    newSightingData("JournalID") = JournalID

    'CommonIDを取り出し
    newSightingData("BirdID") = DataViewBird(TblBirdDataGridView.CurrentRow.Index)("CommonID")

    'Dateセット
    If BJDataSet.tblJournal.FindByJournalID(JournalID)("Date") IsNot DBNull.Value Then
      ' When the journal has no date, DateTimeSighted is left at its default value.
      newSightingData("DateTimeSighted") = BJDataSet.tblJournal.FindByJournalID(JournalID)("Date")
    End If

    'SightingにAddrow
    BJDataSet.tblSighting.AddtblSightingRow(newSightingData)

    'データをリターン
    Return newSightingData

  End Function

  'この関数で追加された行のsightingidの値が修正される   
  Private Sub HandleRowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs)
    ' Only inserts that succeeded and let the update continue are handled. The database identity
    ' is written into the row, and AcceptChanges marks the row unchanged so the new key is not
    ' seen as a pending edit.
    If e.Status = UpdateStatus.Continue AndAlso _
    e.StatementType = StatementType.Insert Then
      e.Row("SightingID") = CType(tblSightingTableAdapter.GetIdentity, Integer)
      e.Row.AcceptChanges()
    End If

  End Sub
  ''' <summary>
  ''' Also runs on a grid double-click and on Enter in KeyPress. AddBird runs first, its result
  ''' (possibly -1) goes to AddRecentBird, both lists are rebuilt, and clearing the search key
  ''' re-applies the mode filter.
  ''' </summary>
  Private Sub AddBirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBirdButton.Click, TblBirdDataGridView.DoubleClick


    'お気に入り登録画面を開く
    Dim _commonID As Integer = AddBird()     ' CommonID

    'お気に入り鳥リストに登録する
    AddRecentBird(_commonID)


    'ListViewへの反映
    FillListView()
    FillRecentBirdListView()


    '検索キーをクリア
    ClearButton_Click(sender, e)

  End Sub

#End Region

#Region "編集"
  ''' <summary>
  ''' Uses the focused item rather than the selection, so with several items selected only the
  ''' focused one is edited; with none focused nothing happens.
  ''' </summary>
  Private Sub EditBird()

    'IDの取得
    If ListView1.FocusedItem Is Nothing Then Exit Sub
    ' The Tag set in FillListView holds the row's SightingID.
    Dim sID As Integer = ListView1.FocusedItem.Tag

    'データの取得
    Dim targetSightingData As DataRow = BJDataSet.tblSighting.FindBySightingID(sID)
    Dim CID As Integer = targetSightingData("BirdID")
    Dim targetBirdRow As DataRow = BJDataSet.tblBird.FindByCommonID(CID)


    'ダイアログの呼び出し
    Dim dialog As New AddBirdForm
    ' The same dialog is used for editing, with its confirm button relabelled.
    dialog.AddBirdButton.Text = "保存"
    dialog.SetData(BJDataSet, targetSightingData, targetBirdRow)
    dialog.InitializeForEdit()
    dialog.PopulateControlData()

    '実行
    If (dialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
      'データを取得
      targetSightingData = dialog.RetrieveSightingData
      targetBirdRow = dialog.RetrieveBirdData


      ' With OK, EndEdit commits any edit the dialog left open on either row; with Cancel,
      ' CancelEdit discards it.
      targetSightingData.EndEdit()
      targetBirdRow.EndEdit()

    Else
      ' キャンセルされた場合はDataSetへの修正をキャンセル
      targetSightingData.CancelEdit()
      targetBirdRow.CancelEdit()
    End If

    dialog.Dispose()

  End Sub

  ''' <summary>
  ''' Also handles the Edit button. After the edit the list is rebuilt and the search key cleared,
  ''' so the grid is back to the mode filter.
  ''' </summary>
  Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick, EditButton.Click
    EditBird()

    'ListViewに反映
    FillListView()

    '検索キーをクリア
    ClearButton_Click(sender, e)

  End Sub
#End Region

#Region "ListView表示関連"
  ''' <summary>
  ''' Rebuilds the list from scratch on every call. Rows in the Deleted state are skipped through
  ''' CurrentRows. Each item shows the name for the current mode and falls back to the other name
  ''' when that one is n/a.
  ''' </summary>
  Private Sub FillListView()

    'まず、クリア
    ListView1.Items.Clear()
    ' Icons show only while the ShowBirdPicture option is on.
    ListView1.SmallImageList = If(My.Settings.ShowBirdPicture, BirdImageList, Nothing)

    Dim BirdName As String
    Dim howMany As String

    Dim criteria As String

    ' Val returns a Double, so for JournalID 7 the criteria is JournalID = '7'.
    criteria = "JournalID" & " = '" & Val(JournalID) & "'"
    Dim rows() As DataRow = BJDataSet.tblSighting.Select(criteria, Nothing, DataViewRowState.CurrentRows)

    Dim sightingBirdCID As Integer

    For Each rowData As DataRow In rows

      sightingBirdCID = rowData("BirdID")

      'モードによって表示する名前を変える
      If My.Settings.JPMode Then

        '和名がn/aでなければそのまま表示
        If BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("JPName") <> "n/a" Then
          BirdName = BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("JPName")
        Else
          BirdName = BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("USName")
        End If
      Else

        '米名がn/aでなければそのまま表示
        If BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("USName") <> "n/a" Then
          BirdName = BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("USName")
        Else
          BirdName = BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("JPName")
        End If

      End If


      'listviewitemを作る　タグとしてSightingIDを入れる
      Dim item As New ListViewItem

      item.Text = BirdName
      ' A null HowMany leaves the count sub-item empty.
      If rowData("HowMany") Is DBNull.Value Then
        howMany = Nothing
      Else
        howMany = rowData("HowMany")
      End If

      item.SubItems.Add(howMany)
      ' Delete and EditBird read this SightingID back to find the row.
      item.Tag = rowData("SightingID")
      If My.Settings.ShowBirdPicture Then
        ' Icons are assigned only while ShowBirdPicture is on, matching the SmallImageList set
        ' above.
        item.ImageIndex = speciesClassification.GetBirdImageIndex(sightingBirdCID, BirdImageList)
      End If

      Dim sDateTime As DateTime

      ' A sighting without a date cannot match a first-check date, so it is never bolded.
      If Not rowData("DateTimeSighted") Is DBNull.Value Then
        sDateTime = CType(rowData("DateTimeSighted"), DateTime)
        BoldCheckedListItem(sDateTime, sightingBirdCID, item)
      End If

      ' ToolTip作成
      Dim note As String = ""

      ' The tooltip lists the bird's names, classification and any first-check dates that are set,
      ' followed by the sighting's note.
      note += "和名：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("JPName")
      note += ControlChars.CrLf & "目：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("JPMoku")
      note += ControlChars.CrLf & "科：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("JPKa")
      note += ControlChars.CrLf & "学名：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("ScientificName")
      note += ControlChars.CrLf & "米名：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("USName")
      note += ControlChars.CrLf & "Order：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("Order")
      note += ControlChars.CrLf & "Family：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("Family")
      If Not (Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("FirstCheckDate1") Is DBNull.Value) Then
        note += ControlChars.CrLf & "初めてチェックした日１：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("FirstCheckDate1")
      End If
      If Not (Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("FirstCheckDate2") Is DBNull.Value) Then
        note += ControlChars.CrLf & "初めてチェックした日２：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("FirstCheckDate2")
      End If
      If Not (Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("FirstCheckDate3") Is DBNull.Value) Then
        note += ControlChars.CrLf & "初めてチェックした日３：" & Me.BJDataSet.tblBird.FindByCommonID(sightingBirdCID)("FirstCheckDate3")
      End If
      note += ControlChars.CrLf & "ノート：" & rowData("Note")

      'ノートを追加
      item.ToolTipText = note

      ListView1.Items.Add(item)
      ' The label is set on each pass; after the loop it shows the current search key.
      InputNameLabel.Text = InputName
    Next

  End Sub

  ''' <summary>
  ''' Bolds the item when the sighting time equals any first-check date whose bold option is on.
  ''' Example: with check2Bold on and FirstCheckDate2 equal to the DateTimeSighted, the item is
  ''' bold. The comparison is an exact DateTime match, time included.
  ''' </summary>
  Private Sub BoldCheckedListItem(ByVal dateTimeSighted As DateTime, ByVal CID As Integer, ByRef lvi As ListViewItem)

    'チェック1~3かつbold設定がONならBold表示
    Dim boldTarget As Boolean = False

    If My.Settings.check1Bold Then
      If Not (Me.BJDataSet.tblBird.FindByCommonID(CID)("FirstCheckDate1") Is DBNull.Value) Then
        If (dateTimeSighted = Me.BJDataSet.tblBird.FindByCommonID(CID)("FirstCheckDate1")) Then
          boldTarget = True
        End If
      End If
    End If

    If My.Settings.check2Bold Then
      If Not (Me.BJDataSet.tblBird.FindByCommonID(CID)("FirstCheckDate2") Is DBNull.Value) Then
        If (dateTimeSighted = Me.BJDataSet.tblBird.FindByCommonID(CID)("FirstCheckDate2")) Then
          boldTarget = True
        End If
      End If
    End If

    If My.Settings.check3Bold Then
      If Not (Me.BJDataSet.tblBird.FindByCommonID(CID)("FirstCheckDate3") Is DBNull.Value) Then
        If (dateTimeSighted = Me.BJDataSet.tblBird.FindByCommonID(CID)("FirstCheckDate3")) Then
          boldTarget = True
        End If
      End If
    End If

    If boldTarget Then
      ' Creates a new bold copy of the form font; items that don't match keep the list's default
      ' font.
      lvi.Font = New Font(Me.Font, FontStyle.Bold)
    End If

  End Sub
    ''' <summary>
    ''' Rebuilds the recent birds list from SaveData, skipping entries whose BirdID equals Nothing,
    ''' which is the default value of its type.
    ''' </summary>
    Private Sub FillRecentBirdListView()

        'まず、クリア
        RecentBirdsListView.Items.Clear()


        For Each bird As SaveData.BirdData In mySaveData.GetRecentBirds
            If bird.BirdID <> Nothing Then

                Dim item As New ListViewItem

                item.Text = bird.BirdName
                ' The Tag carries the CommonID, which AddRecentBirdsButton_Click uses to look up
                ' the bird.
                item.Tag = bird.BirdID
                RecentBirdsListView.Items.Add(item)

            End If
        Next


    End Sub

#End Region
#End Region

#Region "Sightingにデータを追加するためのヘルパー関数"

  'Setupした作業用バインディングソースを使ってSightingテーブルにデータを追加する
  Private Sub AddSighting(ByVal JournalID As String, ByVal BirdID As Integer, ByVal HowMany As String, ByVal DateTimeSighted As String, ByVal Note As String)

    'Sightingテーブルに行を追加する
    Dim dvSighting As DataRowView = CType(tblSightingBindingSource.AddNew, DataRowView)

    'それ以降の重複する処理をヘルパーメソッドに渡す

    AddSightingToDataRowView(dvSighting, JournalID, BirdID, HowMany, DateTimeSighted, Note)

  End Sub

  'AddSightingを実行した後、内容をデータローにセットする
  Private Sub AddSightingToDataRowView(ByRef dvSighting As DataRowView, ByVal JournalID As String, ByVal BirdID As Integer, ByVal HowMany As String, ByVal DateTimeSighted As String, ByVal Note As String)

    ' Set the column values for this new row
    dvSighting("JournalID") = JournalID
    ' dvSighting comes from tblSightingBindingSource.AddNew, so these assignments fill a pending
    ' new row that is committed by the EndEdit below.
    dvSighting("BirdID") = BirdID
    Try
      ' In Visual Basic a String equals Nothing when it is empty, so both "" and Nothing store
      ' DBNull.
      If HowMany = Nothing Then
        MessageBox.Show("HowManyをNullにします")
        dvSighting("HowMany") = DBNull.Value
      Else
        dvSighting("HowMany") = HowMany
      End If
    Catch ex As Exception
      ' If the column rejects the value, for example text that can't be converted, the count falls
      ' back to DBNull instead of stopping the add.
      MessageBox.Show(ex.Message + ControlChars.CrLf + "HowManyを空に設定します")
      dvSighting("HowMany") = DBNull.Value
    End Try

    Try
      ' The string is converted by the column; if the assignment throws, the sighting is stored
      ' with no date.
      dvSighting("DateTimeSighted") = DateTimeSighted
    Catch ex As Exception
      dvSighting("DateTimeSighted") = DBNull.Value
    End Try
    dvSighting("Note") = Note
    ' Ends the AddNew edit, which commits the row into tblSighting.
    dvSighting.EndEdit()

  End Sub


#End Region

#Region "検索パット"

    ''' <summary>
    ''' Shared by the 27 search-pad buttons: each appends its caption to the key, and the caption
    ''' "space" appends a blank. The new RowFilter replaces the mode filter, so n/a rows are no
    ''' longer excluded. Example: in Japanese mode with key "ka" the filter is Yomi LIKE 'ka%'.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click
    Dim char_sp As String = CType(sender, Button).Text
    If char_sp = "space" Then char_sp = " "
    'キークリックを記録
    InputName = InputName + char_sp

    'フィルタ実行
    If JPRadioButton.Checked Then
      DataViewBird.RowFilter = "Yomi LIKE '" & InputName & "%'"
    ElseIf USRadioButton.Checked Then
      DataViewBird.RowFilter = "USName LIKE '" & InputName & "%'"
    Else
      DataViewBird.RowFilter = "USName LIKE '" & InputName _
            & "%' OR Yomi LIKE '" & InputName & "%'"
    End If

    '入力された検索キーを表示
    InputNameLabel.Text = InputName

  End Sub
  ''' <summary>
  ''' Clears the key and then calls the handler of the checked radio directly, which restores that
  ''' mode's filter and sort.
  ''' </summary>
  Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
    'キーをクリア
    InputName = ""

    'ラベル表示もクリア
    InputNameLabel.Text = InputName

    If JPRadioButton.Checked Then
      JPRadioButton_CheckedChanged(sender, e)
    ElseIf USRadioButton.Checked Then
      USRadioButton_CheckedChanged(sender, e)
    Else
      BothRadioButton_CheckedChanged(sender, e)
    End If

  End Sub

  'キー入力に対するフォーカスの設定
  Private Sub EditSightedBird_KeyPress(ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    ' KeyPreview lets the form see the key first. Only lowercase a-z, space and hyphen extend the
    ' key; Backspace clears the whole key, not one character; Enter adds the grid's current bird;
    ' any other key returns before the label is updated.
    Dim a_z As String = e.KeyChar
    If a_z = "a" _
    Or a_z = "b" _
    Or a_z = "c" _
    Or a_z = "d" _
    Or a_z = "e" _
    Or a_z = "f" _
    Or a_z = "g" _
    Or a_z = "h" _
    Or a_z = "i" _
    Or a_z = "j" _
    Or a_z = "k" _
    Or a_z = "l" _
    Or a_z = "m" _
    Or a_z = "n" _
    Or a_z = "o" _
    Or a_z = "p" _
    Or a_z = "q" _
    Or a_z = "r" _
    Or a_z = "s" _
    Or a_z = "t" _
    Or a_z = "u" _
    Or a_z = "v" _
    Or a_z = "w" _
    Or a_z = "x" _
    Or a_z = "y" _
    Or a_z = "z" _
    Or a_z = " " _
    Or a_z = "-" Then

      'キークリックを記録
      InputName = InputName + e.KeyChar

      'フィルタ反映（and n/aが無いバージョン）
      If JPRadioButton.Checked Then
        ' Unlike the search pad, the keyboard filter still excludes n/a names in the
        ' single-language modes.
        DataViewBird.RowFilter = "Yomi NOT LIKE 'n/a' AND Yomi LIKE '" & InputName & "%'"
      ElseIf USRadioButton.Checked Then
        DataViewBird.RowFilter = "USName NOT LIKE 'n/a' AND USName LIKE '" & InputName & "%'"
      Else
        DataViewBird.RowFilter = "USName LIKE '" & InputName _
            & "%' OR Yomi LIKE '" & InputName & "%'"
      End If

    ElseIf Asc(e.KeyChar) = Keys.Back Then
      'backspace
      ClearButton_Click(sender, e)
    ElseIf Asc(e.KeyChar) = Keys.Enter Then
      'enter
      AddBirdButton_Click(sender, e)
    Else
      ' Leaving here keeps the label unchanged for keys that are not used.
      Exit Sub
    End If

    'ラベルに反映
    InputNameLabel.Text = InputName

    ' The key is not consumed, so the focused control still receives it.
    e.Handled = False

  End Sub


  ''' <summary>
  ''' Marks Enter as handled at the KeyDown stage; the add action for Enter is triggered in
  ''' KeyPress.
  ''' </summary>
  Private Sub EditSightedBird_KeyDown(ByVal sender As System.Object, _
      ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    'KeyDownはこれで基本不変
    If e.KeyCode = Keys.Enter Then
      e.Handled = True
    End If
  End Sub
#End Region


#Region "最近見た鳥から追加"
  ''' <summary>
  ''' Also runs on a double-click in the recent list. Each selected bird is added with HowMany "1",
  ''' the journal date and an empty note. For a bird whose Check1 is False, the user is asked
  ''' whether to set it.
  ''' </summary>
  Private Sub AddRecentBirdsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRecentBirdsButton.Click, RecentBirdsListView.DoubleClick
    Dim newIV As ListViewItem
    Dim commonID, name, sDateTime As String
    ' The journal date is converted to a String here and converted back with CType when
    ' FirstCheckDate1 is stored.
    If BJDataSet.tblJournal.FindByJournalID(JournalID)("Date") IsNot DBNull.Value Then
      sDateTime = BJDataSet.tblJournal.FindByJournalID(JournalID)("Date")
    Else
      sDateTime = ""
    End If


    For Each newIV In RecentBirdsListView.SelectedItems

      'CommonID,和名の取得
      commonID = newIV.Tag
      name = BJDataSet.tblBird.FindByCommonID(commonID)("JPName")

      '確認種への追加
      Me.AddSighting(JournalID.ToString, commonID, "1", sDateTime, "")

      'チェック１への追加
      If BJDataSet.tblBird.FindByCommonID(commonID)("Check1") = False Then
        Dim r As DialogResult = MessageBox.Show( _
        name & "はチェック１に登録されていません。登録しますか？", "ライフリスト登録の確認", _
        MessageBoxButtons.YesNo)
        If r = DialogResult.Yes Then
          BJDataSet.tblBird.FindByCommonID(commonID)("Check1") = True
          ' An empty date string compares equal to Nothing, so without a journal date only Check1
          ' is set.
          If Not (sDateTime = Nothing) Then

            BJDataSet.tblBird.FindByCommonID(commonID)("FirstCheckDate1") = CType(sDateTime, Date)
          End If
        End If
      End If
    Next

    'ListViewへの反映
    FillListView()
    ListView1.Focus()

  End Sub

#End Region

#Region "いつもの鳥から追加"
  ''' <summary>
  ''' If no everyday birds exist, the user may open the editor first. The loop then adds whatever
  ''' the list holds, which may still be empty. Each bird gets the same Check1 prompt as in the
  ''' recent-bird path.
  ''' </summary>
  Private Sub AddEverydayBirdsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEverydayBirdsButton.Click
    'いつもの鳥が未登録なら登録してもらう
    If mySaveData.GetEverydayBirds.Count = 0 Then
      Dim result As DialogResult = _
          MessageBox.Show("いつもの鳥を登録しますか？", "いつもの鳥の登録確認", MessageBoxButtons.YesNo)

      '「Yes」がクリックされたとき
      If result = DialogResult.Yes Then
        EditEverydayBirdToolStripButton1_Click(sender, e)
      Else
        Exit Sub
      End If
    End If

    '繰り返し追加
    For Each bird As SaveData.BirdData In mySaveData.GetEverydayBirds
      Dim sDateTime As String

      '日付の設定
      If BJDataSet.tblJournal.FindByJournalID(JournalID.ToString)("Date") IsNot DBNull.Value Then
        sDateTime = BJDataSet.tblJournal.FindByJournalID(JournalID)("Date")
      Else
        sDateTime = ""
      End If

      '確認種への追加
      If sDateTime = "" Then
        ' With no journal date, Nothing is passed, so AddSightingToDataRowView's date branch
        ' decides what the row gets.
        Me.AddSighting(JournalID.ToString, bird.BirdID, "1", Nothing, "")
      Else
        Me.AddSighting(JournalID.ToString, bird.BirdID, "1", sDateTime, "")
      End If


      'チェック１への追加
      If BJDataSet.tblBird.FindByCommonID(bird.BirdID)("Check1") = False Then
        Dim r As DialogResult = MessageBox.Show( _
        bird.BirdName & "はチェック１に登録されていません。登録しますか？", "ライフリスト登録の確認", _
        MessageBoxButtons.YesNo)
        If r = DialogResult.Yes Then
          BJDataSet.tblBird.FindByCommonID(bird.BirdID)("Check1") = True
          If Not (sDateTime = "") Then
            BJDataSet.tblBird.FindByCommonID(bird.BirdID)("FirstCheckDate1") = CType(sDateTime, Date)
          End If
        End If
      End If
    Next

    'ListViewへの反映
    FillListView()
    ListView1.Focus()
  End Sub
#End Region


  ''' <summary>
  ''' Has no Handles clause; when called, it takes the same save-and-close path as the End button.
  ''' </summary>
  Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    EndEditButton_Click(sender, e)
  End Sub

  ''' <summary>
  ''' After OK, the recent count is taken from the dialog's numeric control and both lists are
  ''' rebuilt, so display options read by FillListView take effect too.
  ''' </summary>
  Private Sub OptionToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionToolStripButton2.Click
    Dim dialog As New OptionsForm
    'OKを押したら操作実行
    If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
      mySaveData.InitializeNumOfRecentBirds(Convert.ToInt32(dialog.NumOfRecentBirdsNumericUpDown.Value))
      Me.FillRecentBirdListView()
      FillListView()
    End If
  End Sub

  ''' <summary>
  ''' Fills the dialog's first list with every bird sorted by JPName and its second list with the
  ''' current everyday birds. On OK, the saved list is replaced by the second list's items in their
  ''' order; any other result leaves it unchanged.
  ''' </summary>
  Private Sub EditEverydayBirdToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditEverydayBirdToolStripButton1.Click

    'リストボックス作成、要素取得
    Dim targetBird As SaveData.BirdData
    Dim targetBirdRow As DataRow
    Dim birdRows As DataRow()


    'Dialog作成
    Dim dialog As New EditEverydayBirdsForm

    Try
      ' A null filter with a JPName sort returns all tblBird rows in Japanese name order.
      birdRows = Me.BJDataSet.tblBird.Select(Nothing, "JPName")


    Catch ex As Exception
      MessageBox.Show(ex.Message)
      Exit Sub
    End Try
    '全鳥種を追加
    For Each targetBirdRow In birdRows
      Dim item As New ListViewItem
      item.Text = targetBirdRow("JPName") & "(" & targetBirdRow("USName") & ")"
      ' The Tag carries the CommonID, which is later saved as the everyday bird's ID.
      item.Tag = targetBirdRow("CommonID")
      dialog.ListView1.Items.Add(item)
    Next

    '現在のいつもの鳥を追加
    dialog.ListView2.Items.Clear()
    For Each targetBird In mySaveData.GetEverydayBirds
    
      Dim item As New ListViewItem
      item.Text = targetBird.BirdName
      item.Tag = targetBird.BirdID
      dialog.ListView2.Items.Add(item)

    Next


    'ダイアログ表示
    Dim result As DialogResult
    result = dialog.ShowDialog

    If (result = DialogResult.OK) Then

      'EverydayBirdsの要素を破棄
      mySaveData.ClearEverydayBirds()

      'EverydayBirdsに追加する
      For Each item As ListViewItem In dialog.ListView2.Items
        ' Tag and Text are stored as the bird's ID and display name.
        mySaveData.AddEverydayBirds(item.Tag, item.Text)
      Next

    End If
    ' Disposed on every path once ListView2 has been read.
    dialog.Dispose()

  End Sub


End Class
