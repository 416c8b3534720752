' Runs an editor window around the rich text box rtf. Toolbar buttons and menu items route to file
' dialogs, the clipboard, undo/redo, font choice and printing, and all of them act on that one
' control. Its content is the only state the handlers share. Saving writes rtf.Text through
' SaveFileDialog1, and opening replaces it with a text file's contents. Closing passes through
' Form5_FormClosing, which asks about saving first, while the Exit UOffice item ends the whole
' process.
Imports System.Drawing.Printing

Public Class Form5
    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        Form3.Show()
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Form6.Show()
    End Sub

    Private Sub NewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' Yes only writes the file and leaves the text in place. Any other answer empties the box
        ' without saving.
        Dim msg As MsgBoxResult = MsgBox("Do you want to save this spreadsheet?", MsgBoxStyle.YesNo, "Save Spreadsheet?")
        If msg = MsgBoxResult.Yes Then
            SaveFileDialog1.Filter = "RTF Files(*.rtf)|*.rtf*"
            ' Comparing against Cancel rather than OK means any non-Cancel result goes on to
            ' write. WriteAllText with append False replaces an existing file.
            If (SaveFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel) Then
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, rtf.Text, False)
            End If
        Else
            rtf.Clear()
        End If

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' Clearing FileName stops the dialog from offering the previously chosen file.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "TXT Files | *.txt"
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then

            ' The whole file is read at once and replaces the box's text, discarding unsaved edits
            ' without asking.
            rtf.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The same filter-and-write steps appear here, in the New handler and in
    ''' ToolStripButton2_Click, so a change to the save format must be made in all three.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveFileDialog1.Filter = "RTF Files(*.rtf)|*.rtf*"
        If (SaveFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel) Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, rtf.Text, False)
        End If
    End Sub

    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        ' Print sends straight to the default printer with no dialog, and each page is drawn by
        ' PrintDocument1_PrintPage.
        PrintDocument1.Print()
    End Sub
    ''' <summary>
    ''' All text is drawn once from the point (100, 100) in 13-point Arial, whatever font the box
    ''' shows. HasMorePages is never set, so one page is printed. Drawing at a point gives no
    ''' wrapping, so text past the page edges is lost. The font is disposed after drawing because
    ''' one is created per page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim lFont As System.Drawing.Font
        lFont = New System.Drawing.Font("arial", 13, FontStyle.Regular)
        e.Graphics.DrawString(rtf.Text, lFont, Brushes.Black, 100, 100)
        lFont.Dispose()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintDocument1.Print()
    End Sub

    Private Sub EmailToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EmailToolStripMenuItem.Click
        Form3.Show()
    End Sub

    ''' <summary>
    ''' The Cut, Copy, Paste and Select All commands each appear twice, as a numbered and an
    ''' unnumbered menu item. Both copies call the same rtf method.
    ''' </summary>
    Private Sub CopyToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        rtf.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        rtf.Paste()
    End Sub

    Private Sub CutToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem2.Click
        rtf.Cut()
    End Sub

    Private Sub SelectEntireSpreadsheetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SelectEntireSpreadsheetToolStripMenuItem.Click
        rtf.SelectAll()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        rtf.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        rtf.Redo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem.Click
        rtf.Cut()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        rtf.SelectAll()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        rtf.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        rtf.Paste()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing on this form is not raised and no save prompt
    ''' appears.
    ''' </summary>
    Private Sub ExitUOfficeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitUOfficeToolStripMenuItem.Click
        End
    End Sub

    Private Sub ExitUOfficeSpreadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitUOfficeSpreadToolStripMenuItem.Click
        ' Close raises FormClosing first. If the user answers Yes there, this form stays open and
        ' Form1 is not shown.
        Me.Close()
        If Not Me.Visible Then Form1.Show()

    End Sub

    Private Sub Form5_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only Yes cancels the close, so the form stays open for the user to save. No lets the
        ' close go ahead without saving.
        Dim msg As MsgBoxResult = MsgBox("Do you want to save your work before quitting?", MsgBoxStyle.YesNo, "Save work?")
        If msg = MsgBoxResult.Yes Then
            e.Cancel = True
        End If

    End Sub

    Private Sub Form5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        ' The chosen font is applied to the whole control, not just the selection.
        If (FontDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel) Then
            rtf.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        SaveFileDialog1.Filter = "RTF Files(*.rtf)|*.rtf*"
        If (SaveFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel) Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, rtf.Text, False)
        End If
    End Sub

    Private Sub AboutUOfficeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutUOfficeToolStripMenuItem.Click
        Form8.Show()
    End Sub
End Class
