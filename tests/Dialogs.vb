Imports System.Reflection

''' <summary>
''' Plays the user's part: answers the modal windows that BJ opens, and raises the events that
''' typing and clicking raise.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs action; the first modal window that it opens (a MessageBox, a file dialog or one of
    ''' BJ's own) is handed to fill, then closed with result. Returns that window, or Nothing.
    ''' </summary>
    Public Function Answer(ByVal action As Action, ByVal result As DialogResult, Optional ByVal fill As Action(Of Form) = Nothing) As Form
        Dim answered As Form = Nothing
        Dim seen As Integer = Application.OpenForms.Count
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If answered IsNot Nothing OrElse Application.OpenForms.Count <= seen Then Exit Sub
                                   Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                   If Not dialog.Visible Then Exit Sub
                                   answered = dialog
                                   timer.Stop()
                                   If fill IsNot Nothing Then fill(dialog)
                                   dialog.DialogResult = result
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return answered
    End Function

    ''' <summary>Types fileName into a file dialog and presses its Save or Open button.</summary>
    Public Function ChooseFile(ByVal fileName As String) As Action(Of Form)
        Return Sub(dialog)
                   dialog.ActiveControl.Text = fileName
                   dialog.AcceptButton.PerformClick()
               End Sub
    End Function

    ''' <summary>Raises an event of a control through its protected On... method.</summary>
    Public Sub Raise(ByVal target As Control, ByVal onMethod As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, _
            Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>Types one key into a form, as KeyPress hands it on.</summary>
    Public Sub Type(ByVal target As Control, ByVal key As Char)
        Raise(target, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub
End Module
