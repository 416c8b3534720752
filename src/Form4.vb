''' <summary>
''' Lets the user type an equation in one rich text box, copy it into a second box with a toolbar
''' button, append operators there, and then search the web for it or save it as a text file.
''' RichTextBox1 holds the typed text and RichTextBox2 the completed text that the search, save and
''' operator buttons work on. Copying replaces RichTextBox2, so operators only survive if added
''' after that step. Clear, Copy and Paste come as two sets of menu items, one per box. Closing the
''' form goes through FormClosing, which asks a Yes/No question, while the exit-program item ends
''' the program without that prompt.
''' </summary>
Public Class Form4


    Private Sub SearchGoogleForAnswerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchGoogleForAnswerToolStripMenuItem.Click

        ' EscapeDataString keeps operators intact in the query: "2+3" is sent as "2%2B3", so "+"
        ' is not read as a space.
        Process.Start("http:\\www.google.com/search?hl=en&q=" & Uri.EscapeDataString(RichTextBox2.Text) & "&aq=f&oq=")
    End Sub

    ''' <summary>
    ''' The address is handed to the shell as it stands, and the shell decides what opens it.
    ''' </summary>
    Private Sub OpenCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenCalculatorToolStripMenuItem.Click
        Process.Start("www.calculator.com")
    End Sub

    ''' <summary>
    ''' The operator buttons append to the end of the completed box, not the typed one, whatever the
    ''' caret position.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        RichTextBox2.Text = RichTextBox2.Text + "+"
    End Sub

    ''' <summary>
    ''' Like the plus button, this rebuilds Text from the old text plus one character, so the new
    ''' symbol always lands at the end.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        RichTextBox2.Text = RichTextBox2.Text + "-"
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        RichTextBox2.Text = RichTextBox2.Text + "*"
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        RichTextBox2.Text = RichTextBox2.Text + "/"
    End Sub

    ''' <summary>
    ''' These three items act on the typed box; the items ending in 1 act on the completed box.
    ''' </summary>
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        RichTextBox1.Clear()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub

    Private Sub ContextMenuStrip2_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening

    End Sub

    ''' <summary>
    ''' Clears only the completed box, so the typed equation can be copied across again.
    ''' </summary>
    Private Sub ClearToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem1.Click
        RichTextBox2.Clear()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        RichTextBox2.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        RichTextBox2.Paste()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' This replaces the completed box outright, so any operators added there before are lost.
        RichTextBox2.Text = RichTextBox1.Text
        ' Only text equal to the whole phrase gets the suffix; any extra character or space skips
        ' it.
        If RichTextBox2.Text = "dark horse" Then
            RichTextBox2.Text = RichTextBox2.Text + " is the most disgusting and stupid music video on youtube"
        End If
    End Sub

    ''' <summary>
    ''' Empties both boxes, unlike the clear-equation item, which leaves the completed box as it
    ''' was.
    ''' </summary>
    Private Sub NewEquationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewEquationToolStripMenuItem.Click
        RichTextBox1.Clear()
        RichTextBox2.Clear()
    End Sub

    Private Sub ClearEquationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearEquationToolStripMenuItem.Click
        RichTextBox1.Clear()
    End Sub

    Private Sub SaveEquationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveEquationToolStripMenuItem.Click
        ' The filter is set before every showing, so the dialog always offers only .txt files.
        SaveFileDialog1.Filter = "TXT Files(*.txt)|*.txt"
        ' Any result other than Cancel writes the file; closing the dialog with its close box also
        ' returns Cancel, so nothing is written.
        If (SaveFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel) Then
            ' False overwrites an existing file instead of appending, and only the completed box
            ' is saved, not the typed one.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, RichTextBox2.Text, False)
        End If
    End Sub

    ''' <summary>
    ''' End stops the program at once without raising FormClosing, so the save question is not
    ''' asked.
    ''' </summary>
    Private Sub ExitUOfficeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitUOfficeToolStripMenuItem.Click
        End
    End Sub

    Private Sub ExitUOfficeEquationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitUOfficeEquationToolStripMenuItem.Click
        ' Close raises FormClosing first. If the user answers Yes, this form stays open and Form1
        ' is not shown.
        Me.Close()
        If Not Me.Visible Then Form1.Show()
    End Sub

    Private Sub AboutUOfficeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUOfficeToolStripMenuItem.Click
        ' Show opens the About form without blocking, so this form stays usable while it is open.
        Form8.Show()
    End Sub

    Private Sub Form4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering Yes cancels the close and keeps the form open. Answering No lets it close.
        ' Nothing is saved here.
        Dim response As MsgBoxResult = MsgBox("Do you want to save your work before quitting?", MsgBoxStyle.YesNo, "Save work?")
        If response = MsgBoxResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
