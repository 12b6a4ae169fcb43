''' <summary>
''' Tests that the options dialog shows and saves user settings, and that the recent birds list
''' keeps the newest first within its set number.
''' </summary>
Public Class OptionsAndSaveDataTests

    <Fact>
    Public Sub OptionsShowAndSaveTheSettings()
        Dim db As New TestDatabase
        Dim main As MainForm = db.OpenMainForm()
        Try
            ' Set before the dialog opens, so the dialog must show check 2 as bold.
            Global.BJ.My.Settings.check2Bold = True
            Dim shown As String = Nothing
            Dialogs.Answer(Sub() main.OptionToolStripButton.PerformClick(), DialogResult.OK, _
                           Sub(dialog)
                               Dim f = CType(dialog, OptionsForm)
                               shown = f.NumOfRecentBirdsNumericUpDown.Value & " " & f.JPRadioButton.Checked & " " & f.BoldCheck2CheckBox.Checked
                               f.NumOfRecentBirdsNumericUpDown.Value = 3
                               f.ShowBirdPictureCheckBox.Checked = True
                               f.USRadioButton.Checked = True
                               f.BoldCheck3CheckBox.Checked = True
                               f.btnSave.PerformClick()
                           End Sub)

            ' These are the values the dialog showed before any change was made.
            Assert.Equal("10 True True", shown)
            With Global.BJ.My.Settings
                Assert.Equal(3, .numOfRecentBirds)
                Assert.True(.ShowBirdPicture)
                Assert.False(.JPMode)
                Assert.True(.check3Bold)
            End With
        Finally
            ' Reload drops the settings changed in memory here, so other tests see the stored
            ' values.
            Global.BJ.My.Settings.Reload()
        End Try
    End Sub

    <Fact>
    Public Sub RecentBirdsKeepTheNewestFirstWithinTheirNumber()
        Dim data As New SaveData
        data.InitializeNumOfRecentBirds(3)
        For Each id As Integer In {1, 2, 3, 4}
            data.AddRecentBird(id, "bird" & id)
        Next
        ' With room for three, adding 1 to 4 drops the oldest, 1.
        Assert.Equal({4, 3, 2}, Array.ConvertAll(data.GetRecentBirds(), Function(b) b.BirdID))

        data.InitializeNumOfRecentBirds(2)
        Assert.Equal({4, 3}, Array.ConvertAll(data.GetRecentBirds(), Function(b) b.BirdID))
        ' Zero does not empty the list: one entry, the newest, is kept.
        data.InitializeNumOfRecentBirds(0)
        Assert.Equal({4}, Array.ConvertAll(data.GetRecentBirds(), Function(b) b.BirdID))
    End Sub

End Class
