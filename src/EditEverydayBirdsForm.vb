''' <summary>
''' A form for picking the usual birds, up to 20 of them. Rows selected in ListView1 are copied into
''' ListView2, and rows selected in ListView2 can be removed.
''' </summary>
Public Class EditEverydayBirdsForm

    Private Sub EditEverydayBirdsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub


    Private Sub EndEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndEditButton.Click

        ' This is the same action as CancelEditButton: it only closes the form.
        Me.Close()

    End Sub

    Private Sub CancelEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelEditButton.Click

        Me.Close()

    End Sub

   
    ''' <summary>
    ''' Double-clicking ListView1 runs the same copy as the button. Copying leaves the source list
    ''' unchanged, and nothing stops the same bird being added twice.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click, ListView1.DoubleClick


        Dim ListItem As ListViewItem

        For Each ListItem In Me.ListView1.SelectedItems

            'いつもの鳥は20羽までしか登録できない
            If Me.ListView2.Items.Count = 20 Then
                MessageBox.Show("いつもの鳥は２０羽までしか登録できません")
                ' The limit is checked before each add. For example, with 18 birds listed and 5
                ' selected, 2 are added, then the message appears and the other 3 are skipped.
                Exit Sub
            End If

            Dim ListItemWork As ListViewItem

            ' A ListViewItem can belong to only one ListView, so a clone is added instead of the
            ' original.
            ListItemWork = DirectCast(ListItem.Clone, ListViewItem)
            ' Under Mono the copy stays selected, and adding a selected item fails once the list
            ' outgrows the rows it has laid out.
            ListItemWork.Selected = False

            Me.ListView2.Items.Add(ListItemWork)

            
        Next

    End Sub

    Private Sub Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete.Click

        Dim ListItem As ListViewItem

        For Each ListItem In Me.ListView2.SelectedItems
            ListItem.Remove()
        Next

    End Sub
End Class
