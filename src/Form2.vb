''' <summary>
''' Menu handlers for the text window. One ends the whole application at once, one closes this
''' window and shows the home form again, and one opens the about window beside it.
''' </summary>
Public Class Form2

    Private Sub ExitUOfficeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitUOfficeToolStripMenuItem.Click
        End
    End Sub

    Private Sub ExitUOfficeTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitUOfficeTextToolStripMenuItem.Click
        Me.Close()
        ' Form1 here is the project's default instance of that form.
        Form1.Show()
    End Sub

    Private Sub AboutUOfficeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUOfficeToolStripMenuItem.Click
        Form8.Show()
    End Sub
End Class
