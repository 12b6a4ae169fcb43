''' <summary>
''' Loads the saved user settings into the option controls when the form opens, and writes the
''' controls back to the same settings when Save is clicked. The bird count, picture flag, JP/US
''' mode and three bold flags map one to one.
''' </summary>
Public Class OptionsForm

    Private Sub OptionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NumOfRecentBirdsNumericUpDown.Value = My.Settings.numOfRecentBirds
        ShowBirdPictureCheckBox.Checked = My.Settings.ShowBirdPicture
        If My.Settings.JPMode Then
            JPRadioButton.Checked = True
        Else
            USRadioButton.Checked = True
        End If
        ' Bold boxes are only ever checked here, so a false setting leaves each box as the
        ' designer set it.
        If My.Settings.check1Bold Then
            BoldCheck1CheckBox.Checked = True
        End If
        If My.Settings.check2Bold Then
            BoldCheck2CheckBox.Checked = True
        End If
        If My.Settings.check3Bold Then
            BoldCheck3CheckBox.Checked = True
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' CInt rounds the decimal Value, and SaveData.New sizes its recent list from this setting.
        My.Settings.numOfRecentBirds = CInt(NumOfRecentBirdsNumericUpDown.Value)
        My.Settings.ShowBirdPicture = ShowBirdPictureCheckBox.Checked
        If JPRadioButton.Checked Then
            My.Settings.JPMode = True
        Else
            My.Settings.JPMode = False
        End If
        My.Settings.check1Bold = BoldCheck1CheckBox.Checked
        My.Settings.check2Bold = BoldCheck2CheckBox.Checked
        My.Settings.check3Bold = BoldCheck3CheckBox.Checked
    End Sub

End Class
