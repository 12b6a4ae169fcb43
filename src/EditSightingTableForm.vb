''' <summary>
''' Loads tblSighting into BJDataSet on open for editing through TblSightingBindingSource, and saves
''' in a fixed order: Validate, EndEdit to commit the current row, then
''' TblSightingTableAdapter.Update to write to the database. The end button saves after confirmation
''' before closing; the cancel button closes without writing.
''' </summary>
Public Class EditSightingTableForm

    Private Sub bindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.Validate Then
            Me.TblSightingBindingSource.EndEdit()
            Me.TblSightingTableAdapter.Update(Me.BJDataSet.tblSighting)
        Else
            System.Windows.Forms.MessageBox.Show(Me, "検証エラーが発生しました。", "保存", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub EditSightingTableForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblSightingTableAdapter.Fill(Me.BJDataSet.tblSighting)
    End Sub

    Private Sub EndEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndEditButton.Click
        ' Choosing Cancel returns with the form open and the edits still held in the dataset.
        Dim result As DialogResult = MessageBox.Show("データを保存しますか？", "データの保存", MessageBoxButtons.OKCancel)

        If result = DialogResult.Cancel Then
            Exit Sub
        End If

        If Me.Validate Then
            ' EndEdit must come before HasChanges, or an edit still in progress on the current row
            ' could go uncounted and unsaved.
            Me.TblSightingBindingSource.EndEdit()
            If Me.BJDataSet.HasChanges Then
                Me.TblSightingTableAdapter.Update(Me.BJDataSet.tblSighting)
            End If
        Else
            System.Windows.Forms.MessageBox.Show(Me, "検証エラーが発生しました。", "保存", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
            ' The form stays open, so that the value can be corrected.
            Exit Sub
        End If

        ' Reached only after a successful save or when nothing had changed.
        Me.Close()
    End Sub

    Private Sub CancelEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelEditButton.Click
        ' Closes without calling Update, so edits are not written to the database.
        Me.Close()
    End Sub
End Class
