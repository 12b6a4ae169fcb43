''' <summary>
''' Form whose only code closes it when EndButton is clicked.
''' </summary>
Public Class ViewPictureForm


    Private Sub EndButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndButton.Click
        Me.Close()
    End Sub
End Class
