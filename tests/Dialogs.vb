Imports System.Reflection
Imports System.Runtime.ExceptionServices

''' <summary>
''' Plays the user's part: answers the modal windows that BJ opens, and raises the events that
''' typing and clicking raise.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs action; the first modal window that it opens (a MessageBox, a file dialog or one of
    ''' BJ's own) is handed to fill, then closed with result. Returns that window, or Nothing.
    ''' What fill throws is thrown again once action returns.
    ''' </summary>
    Public Function Answer(ByVal action As Action, ByVal result As DialogResult, Optional ByVal fill As Action(Of Form) = Nothing) As Form
        Dim answered As Form = Nothing
        Dim failure As Exception = Nothing
        Dim seen As New List(Of Form)
        For Each open As Form In Application.OpenForms
            seen.Add(open)
        Next
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If answered IsNot Nothing Then Exit Sub
                                   ' A window shown with an owner need not be the last of OpenForms.
                                   For Each open As Form In Application.OpenForms
                                       If open.Visible AndAlso Not seen.Contains(open) Then answered = open
                                   Next
                                   If answered Is Nothing Then Exit Sub
                                   timer.Stop()
                                   Try
                                       If fill IsNot Nothing Then fill(answered)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   answered.DialogResult = result
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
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
