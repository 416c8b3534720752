Public Class Form6

    ''' <summary>
    ''' Puts the typed text into the spreadsheet at its caret, in place of any selection.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form5.rtf.SelectedText = TextBox1.Text
        Me.Close()
    End Sub
End Class
