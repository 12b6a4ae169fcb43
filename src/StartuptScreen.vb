' Startup form whose Load and Label1 click handlers are wired to events but contain no statements.
Imports System.Windows.Forms


Public Class StartuptScreen

    Private Sub StartuptScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
