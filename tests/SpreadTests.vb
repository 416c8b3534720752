Imports System.IO

''' <summary>uOffice Spread (Form5): its File and Edit menus, toolbar and context menu.</summary>
Public Class SpreadTests

    Private ReadOnly sheet As JalmeZo.Form5

    Public Sub New()
        Reset()
        sheet = Forms.Form5
        sheet.Show()
        ' Every test starts from the same text, "a;b;c".
        sheet.rtf.Text = "a;b;c"
    End Sub

    <Theory>
    <InlineData("No", Nothing)>
    <InlineData("Yes", "Save")>
    <InlineData("Yes", "Cancel")>
    Sub NewClearsOnlyWhenNotSaving(reply As String, dialogButton As String)
        Dim file = NewFile(".rtf")
        ' Queues the reply to the save question, then, when one is given, the file dialog's
        ' button. For example, ("No", Nothing) queues only "No".
        Answer(file, {reply, dialogButton}.Where(Function(b) b IsNot Nothing).ToArray())
        sheet.NewToolStripMenuItem.PerformClick()
        ' The sheet empties only when saving is declined. With Yes, the text stays whether the
        ' dialog then saves or cancels.
        Assert.Equal(If(reply = "No", "", "a;b;c"), sheet.rtf.Text)
        ' A file appears only when the dialog's Save was pressed, and it then holds exactly the
        ' sheet's text.
        Assert.Equal(dialogButton = "Save", IO.File.Exists(file))
        If dialogButton = "Save" Then Assert.Equal("a;b;c", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Sub OpenReplacesTheSheetWithTheFile()
        Dim file = NewFile(".txt")
        IO.File.WriteAllText(file, "x;y")
        Answer(file, "Open")
        sheet.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("x;y", sheet.rtf.Text)
    End Sub

    <Theory>
    <InlineData("SaveAsToolStripMenuItem")>
    <InlineData("ToolStripButton2")>
    Sub SaveWritesTheSheet(item As String)
        Dim file = NewFile(".rtf")
        Answer(file, "Save")
        ' Save As and toolbar button 2 must behave the same.
        CType(Member(sheet, item), ToolStripItem).PerformClick()
        Assert.Equal("a;b;c", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Sub FontButtonSetsTheChosenFont()
        sheet.FontDialog1.Font = New Font(FontFamily.GenericSerif, 20)
        ' OK accepts the 20-point font preset on FontDialog1 above.
        Answer(Nothing, "OK")
        sheet.ToolStripButton3.PerformClick()
        Assert.Equal(20, sheet.rtf.Font.Size)
    End Sub

    <Theory>
    <InlineData("SelectAllToolStripMenuItem", "CopyToolStripMenuItem", "CutToolStripMenuItem", "PasteToolStripMenuItem")>
    <InlineData("SelectEntireSpreadsheetToolStripMenuItem", "CopyToolStripMenuItem1", "CutToolStripMenuItem2", "PasteToolStripMenuItem1")>
    Sub SelectCopyCutAndPaste(selectAll As String, copy As String, cut As String, paste As String)
        CType(Member(sheet, selectAll), ToolStripItem).PerformClick()
        Assert.Equal("a;b;c", sheet.rtf.SelectedText)
        CType(Member(sheet, copy), ToolStripItem).PerformClick()
        ' Caret at index 5 is the end of "a;b;c", so the paste yields "a;b;ca;b;c".
        sheet.rtf.Select(5, 0)
        CType(Member(sheet, paste), ToolStripItem).PerformClick()
        Assert.Equal("a;b;ca;b;c", sheet.rtf.Text.TrimEnd())
        ' Cutting the first four characters, "a;b;", leaves "ca;b;c"; StartsWith tolerates a
        ' trailing paragraph mark.
        sheet.rtf.Select(0, 4)
        CType(Member(sheet, cut), ToolStripItem).PerformClick()
        Assert.StartsWith("ca;b;c", sheet.rtf.Text)
    End Sub

    <Fact>
    Sub UndoAndRedoTyping()
        sheet.rtf.Select(5, 0)
        ' Typing by key messages creates an undo step, which Undo removes and Redo restores,
        ' giving "a;b;cd".
        TypeKeys(sheet.rtf, "d")
        sheet.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("a;b;c", sheet.rtf.Text)
        sheet.RedoToolStripMenuItem.PerformClick()
        Assert.Equal("a;b;cd", sheet.rtf.Text)
    End Sub

    <Theory>
    <InlineData("PrintToolStripMenuItem")>
    <InlineData("ToolStripButton5")>
    Sub PrintedPageHoldsTheSheet(item As String)
        ' The tick count makes the text unique, so an older PDF in the folder cannot pass the
        ' check.
        Dim text = "cell " & Date.Now.Ticks
        sheet.rtf.Text = text
        ' Printed pages are expected to appear as PDFs under HOME/PDF. The loop polls every 500 ms
        ' for up to 60 seconds for one containing the marker.
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        CType(Member(sheet, item), ToolStripItem).PerformClick()
        Dim deadline = Date.Now.AddSeconds(60)
        Do Until Date.Now > deadline OrElse (Directory.Exists(folder) AndAlso Directory.GetFiles(folder, "*.pdf").Any(Function(pdf) PdfText(pdf).Contains(text)))
            Threading.Thread.Sleep(500)
        Loop
        Assert.True(Date.Now <= deadline, "no PDF in " & folder & " holds the sheet's text")
    End Sub

    Private Shared Function PdfText(pdf As String) As String
        ' pdftotext with "-" as its output writes the extracted text to standard output, which is
        ' read to the end.
        Dim info As New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using reader = Process.Start(info)
            Return reader.StandardOutput.ReadToEnd()
        End Using
    End Function

    ''' <summary>Sends through stubs/mailserver, which listens where App.config points the mail.</summary>
    <Fact>
    Sub EmailSendsTheSheetToTheAddress()
        ' Climbs four folders up from the test binaries to reach stubs/mailserver.
        Dim info As New ProcessStartInfo(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/mailserver"))) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        ' Unbuffered output lets each line the server prints be read as soon as it is written.
        info.EnvironmentVariables("PYTHONUNBUFFERED") = "1"
        Using server = Process.Start(info)
            Try
                sheet.ToolStripButton4.PerformClick()
                Dim mail = Forms.Form3
                mail.TextBox2.Text = "Budget"
                ' OK dismisses the warning shown for an empty To box; the window must then stay
                ' open.
                Answer(Nothing, "OK")
                mail.Button1.PerformClick()
                Assert.True(mail.Visible, "an empty To box sends nothing")
                mail.TextBox1.Text = "someone@example.com"
                Answer(Nothing, "OK")
                ' Retries up to 50 times, 200 ms apart, while the server may not be listening yet.
                ' The When filter lets the fiftieth failure propagate.
                For tries = 1 To 50
                    Try
                        mail.Button1.PerformClick()
                        Exit For
                    Catch ex As Net.Mail.SmtpException When tries < 50
                        Threading.Thread.Sleep(200)
                    End Try
                Next
                Assert.False(mail.Visible)
                Dim message = ""
                ' Collects server output line by line until the END MESSAGE marker or the end of
                ' the stream.
                Do Until message.Contains("END MESSAGE") OrElse server.StandardOutput.EndOfStream
                    message &= server.StandardOutput.ReadLine() & vbLf
                Loop
                Assert.Contains("To: someone@example.com", message)
                Assert.Contains("Subject: Budget", message)
                ' The body must hold the sheet's text as a line of its own.
                Assert.Contains(vbLf & "a;b;c" & vbLf, message)
            Finally
                ' Kill in Finally stops the server even when an assertion fails.
                server.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Sub InsertPutsTextAtTheCaret()
        ' Caret after "a;", so inserting "X;" gives "a;X;b;c".
        sheet.rtf.Select(2, 0)
        sheet.ToolStripButton1.PerformClick()
        Forms.Form6.TextBox1.Text = "X;"
        Forms.Form6.Button1.PerformClick()
        Assert.Equal("a;X;b;c", sheet.rtf.Text)
        Assert.False(Forms.Form6.Visible)
    End Sub
End Class
