' Edits one sighting row and its bird row through text boxes and check boxes. SetData stores the
' data set and the two rows. The caption methods and PopulateControlData then fill the controls
' from the sighting, its journal and its bird. RetrieveSightingData and RetrieveBirdData later
' write the control values back into those same row objects and return them. One shared handler
' keeps three check boxes paired with three first-date boxes, and one Validating handler on six
' text boxes rechecks every field and keeps focus in place while any is malformed; both buttons
' only close the form.
Option Strict On
Option Explicit On

Public Class AddBirdForm
    ''' <summary>
    ''' Row received by SetData and updated in place by RetrieveSightingData; the caption methods,
    ''' PopulateControlData and RetrieveSightingData all read it, so SetData must run before any of
    ''' them.
    ''' </summary>
    Private rowSighting As DataRow
    Private BJDataSet As BJDataSet
    ''' <summary>
    ''' RetrieveBirdData writes into this row, while PopulateControlData reads bird columns by
    ''' looking up the sighting's BirdID in tblBird rather than from this row.
    ''' </summary>
    Private rowBird As DataRow
    ''' <summary>
    ''' Shown in the count box when the sighting has no HowMany value, so RetrieveSightingData
    ''' stores 1 unless the user clears or changes it.
    ''' </summary>
    Private Const HOWMANY_DEFAULT As Integer = 1

    Public Sub SetData(ByRef ds As BJDataSet, _
                       ByRef aSighting As DataRow, _
                       ByVal aBird As DataRow)
        Me.BJDataSet = ds
        rowSighting = aSighting
        rowBird = aBird
    End Sub

    ''' <summary>
    ''' Both initializers only set the caption from the sighting's IDs; the controls are filled by
    ''' PopulateControlData.
    ''' </summary>
    Public Sub InitializeForAdd()
        Me.Text = "確認種の追加-SightingID:" + rowSighting("SightingID").ToString + _
            "、JournalID:" + rowSighting("JournalID").ToString
    End Sub

    Public Sub InitializeForEdit()
        Me.Text = "確認種の編集-SightingID:" + rowSighting("SightingID").ToString + _
            "、JournalID:" + rowSighting("JournalID").ToString
    End Sub

    Public Sub PopulateControlData()
        Dim BirdID As Object = rowSighting("BirdID")
        Dim JournalID As Object = rowSighting("JournalID")

        ' The bird is looked up again for each column read below; every lookup uses the same
        ' BirdID.
        JPNameTextBox.Text = CStr(Me.BJDataSet.tblBird.FindByCommonID _
        (CInt(BirdID))("JPName"))
        USNameTextBox.Text = CStr(Me.BJDataSet.tblBird.FindByCommonID _
             (CInt(BirdID))("USName"))

        ' The date shown comes from the journal row, but RetrieveSightingData writes this box into
        ' the sighting's DateTimeSighted column.
        If Me.BJDataSet.tblJournal.FindByJournalID _
        (CInt(JournalID))("Date") Is DBNull.Value Then
            DateTimeSightedTextBox.Text = ""
        Else
            Dim sightingDate As Date = CDate(Me.BJDataSet.tblJournal.FindByJournalID _
                                    (CInt(JournalID))("Date"))
            ' Short-date format of the current culture; Date.Parse in the Retrieve methods uses
            ' the same culture, so an unedited value parses back.
            DateTimeSightedTextBox.Text = sightingDate.ToString("d")
        End If

        If rowSighting("HowMany") Is DBNull.Value Then
            HowManyTextBox.Text = CStr(HOWMANY_DEFAULT)
        Else
            HowManyTextBox.Text = CStr(rowSighting("HowMany"))
        End If

        If rowSighting("Note") Is DBNull.Value Then
            NoteTextBox.Text = ""
        Else
            NoteTextBox.Text = CStr(rowSighting("Note"))
        End If

        ' Setting Checked raises CheckedChanged when the value changes, which can copy the
        ' sighting date into an empty first-date box; the date boxes are filled after this, so
        ' their stored values or blanks replace whatever the handler wrote.
        CheckBox1.Checked = CBool(Me.BJDataSet.tblBird.FindByCommonID _
                    (CInt(BirdID))("Check1"))
        CheckBox2.Checked = CBool(Me.BJDataSet.tblBird.FindByCommonID _
                (CInt(BirdID))("Check2"))
        CheckBox3.Checked = CBool(Me.BJDataSet.tblBird.FindByCommonID _
                (CInt(BirdID))("Check3"))

        If Me.BJDataSet.tblBird.FindByCommonID _
        (CInt(BirdID))("FirstCheckDate1") Is DBNull.Value Then
            FirstDate1TextBox.Text = ""
        Else
            Dim firstDate1 As Date = CDate(Me.BJDataSet.tblBird.FindByCommonID _
                                     (CInt(BirdID))("FirstCheckDate1"))
            FirstDate1TextBox.Text = firstDate1.ToString("d")
        End If

        If Me.BJDataSet.tblBird.FindByCommonID _
        (CInt(BirdID))("FirstCheckDate2") Is DBNull.Value Then
            FirstDate2TextBox.Text = ""
        Else
            Dim firstDate2 As Date = CDate(Me.BJDataSet.tblBird.FindByCommonID _
                                     (CInt(BirdID))("FirstCheckDate2"))
            FirstDate2TextBox.Text = firstDate2.ToString("d")
        End If

        If Me.BJDataSet.tblBird.FindByCommonID _
        (CInt(BirdID))("FirstCheckDate3") Is DBNull.Value Then
            FirstDate3TextBox.Text = ""
        Else
            Dim firstDate3 As Date = CDate(Me.BJDataSet.tblBird.FindByCommonID _
                                     (CInt(BirdID))("FirstCheckDate3"))
            FirstDate3TextBox.Text = firstDate3.ToString("d")
        End If

        ' Selects the whole count so typing replaces it.
        HowManyTextBox.Select(0, HowManyTextBox.Text.Length)
    End Sub

    Public Function RetrieveSightingData() As DataRow
        ' A parse failure shows a message and still returns the row with the fields before the
        ' failure already written: for a count of "x", ToInt32 throws and neither HowMany, the
        ' date nor the note is changed.
        Try
            If HowManyTextBox.Text = "" Then
                rowSighting("HowMany") = DBNull.Value
            Else
                rowSighting("HowMany") = System.Convert.ToInt32 _
                                                        (HowManyTextBox.Text)
            End If
            If DateTimeSightedTextBox.Text = "" Then
                rowSighting("DateTimeSighted") = DBNull.Value
            Else
                rowSighting("DateTimeSighted") = Date.Parse(DateTimeSightedTextBox.Text)
            End If

            If NoteTextBox.Text = "" Then
                rowSighting("Note") = DBNull.Value
            Else
                rowSighting("Note") = NoteTextBox.Text
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AddBirdForm:RetrieveSightingData()")
        End Try
        Return rowSighting
    End Function

    Public Function RetrieveBirdData() As DataRow
        ' The check flags are written outside the Try, so they are stored even when a date below
        ' fails to parse.
        rowBird("Check1") = CheckBox1.Checked
        rowBird("Check2") = CheckBox2.Checked
        rowBird("Check3") = CheckBox3.Checked

        Try
            ' Dates are written in order 1, 2, 3; a parse failure leaves the later ones unchanged.
            If FirstDate1TextBox.Text = "" Then
                rowBird("FirstCheckDate1") = DBNull.Value
            Else
                rowBird("FirstCheckDate1") = Date.Parse(FirstDate1TextBox.Text)
            End If

            If FirstDate2TextBox.Text = "" Then
                rowBird("FirstCheckDate2") = DBNull.Value
            Else
                rowBird("FirstCheckDate2") = Date.Parse(FirstDate2TextBox.Text)
            End If

            If FirstDate3TextBox.Text = "" Then
                rowBird("FirstCheckDate3") = DBNull.Value
            Else
                rowBird("FirstCheckDate3") = Date.Parse(FirstDate3TextBox.Text)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AddBirdForm:RetrieveBirdData()")
        End Try
        Return rowBird
    End Function

    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles CheckBox3.CheckedChanged, _
                                            CheckBox2.CheckedChanged, _
                                            CheckBox1.CheckedChanged
        ' Each check box is paired with its first-date box by control name.
        Dim ctlChk As CheckBox = CType(sender, CheckBox)

        Dim blnIsChecked As Boolean = ctlChk.Checked
        Select Case ctlChk.Name
            Case "CheckBox1"
                ' Checking fills the first-date box from the sighting date only when the sighting
                ' date is set and the box is still empty, so an existing date is kept; unchecking
                ' always clears it.
                If blnIsChecked = True Then
                    If DateTimeSightedTextBox.Text <> "" And
                        FirstDate1TextBox.Text = "" Then
                        FirstDate1TextBox.Text = DateTimeSightedTextBox.Text
                    End If
                Else
                    FirstDate1TextBox.Text = ""
                End If

            Case "CheckBox2"
                If blnIsChecked = True Then
                    If DateTimeSightedTextBox.Text <> "" And
                        FirstDate2TextBox.Text = "" Then
                        FirstDate2TextBox.Text = DateTimeSightedTextBox.Text
                    End If
                Else
                    FirstDate2TextBox.Text = ""
                End If

            Case "CheckBox3"
                If blnIsChecked = True Then
                    If DateTimeSightedTextBox.Text <> "" And _
                       FirstDate3TextBox.Text = "" Then
                        FirstDate3TextBox.Text = DateTimeSightedTextBox.Text
                    End If
                Else
                    FirstDate3TextBox.Text = ""
                End If

        End Select
    End Sub

    Private Sub CancelEditButton_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
               Handles CancelEditButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Like the cancel button, this only closes the form; the rows are not written here.
    ''' </summary>
    Private Sub AddBirdButton_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles AddBirdButton.Click
        Me.Close()
    End Sub

    '「確認数」「確認日」が正しく入力されていることを検証する
    Private Sub HowManyTextBox_Validating(ByVal sender As Object, _
       ByVal e As System.ComponentModel.CancelEventArgs) _
      Handles FirstDate1TextBox.Validating, DateTimeSightedTextBox.Validating, _
HowManyTextBox.Validating, NoteTextBox.Validating, FirstDate2TextBox.Validating, FirstDate3TextBox.Validating
        ' Every field is rechecked whichever box raised the event, so focus cannot leave any of
        ' the six boxes while any field is invalid.
        Dim strMessage As String = ""
        '　「確認数」欄は正の整数でなければならない
        If HowManyTextBox.Text <> "" Then
            Try
                ' 0 and -3 fail the range test, while "abc" or a value beyond Integer range
                ' throws; both give the same message, and a blank count is allowed.
                Dim intHowMany As Integer = System.Convert.ToInt32 _
                                            (HowManyTextBox.Text)
                If intHowMany <= 0 Then
                    strMessage = strMessage + "「確認数」欄は正の整数で入力してください"
                End If
            Catch ex As Exception
                strMessage = strMessage + "「確認数」欄は正の整数で入力してください"
            End Try
        End If

        ' 「確認日」「初めてチェックした日」は日付として変換可能でなければならない
        If DateTimeSightedTextBox.Text <> "" Then
            Try
                Dim aDate As DateTime = System.Convert.ToDateTime _
                                            (DateTimeSightedTextBox.Text)
            Catch ex As Exception
                ' Later messages start with a line break, so when only a date is wrong the text
                ' begins with an empty line.
                strMessage = strMessage + ControlChars.CrLf + _
                    "「確認日」欄は日付け形式で入力する必要があります。"
                strMessage = strMessage + ControlChars.CrLf + _
                                    "例：2000/1/30"
            End Try
        End If

        ' One Try covers all three boxes: the first bad date stops the rest from being checked,
        ' which still yields the single shared message.
        Try
            If FirstDate1TextBox.Text <> "" Then
                Dim aDay As DateTime = _
                             System.Convert.ToDateTime(FirstDate1TextBox.Text)
            End If
            If FirstDate2TextBox.Text <> "" Then
                Dim aDay As DateTime = _
                             System.Convert.ToDateTime(FirstDate2TextBox.Text)
            End If
            If FirstDate3TextBox.Text <> "" Then
                Dim aDay As DateTime = _
                             System.Convert.ToDateTime(FirstDate3TextBox.Text)
            End If
        Catch ex As Exception
            strMessage = strMessage + ControlChars.CrLf + _
                "「初めてチェックした日」欄は日付け形式で入力する必要があります。"
            strMessage = strMessage + ControlChars.CrLf + _
                                "例：2000/1/30"
        End Try

        'もし問題があればメッセージボックスを表示し、フォーカスの移動を中止する
        If strMessage <> "" Then
            MessageBox.Show(strMessage, "入力値の検証エラー", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Cancelling keeps focus in the box that raised the event.
            e.Cancel = True
        End If
    End Sub

End Class
