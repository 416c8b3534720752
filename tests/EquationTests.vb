''' <summary>uOffice Equation (Form4): its toolbar, context menus and File menu.</summary>
Public Class EquationTests

    ''' <summary>
    ''' Reset disposes every open window first, so Forms.Form4 yields a fresh default instance for
    ''' each test.
    ''' </summary>
    Private ReadOnly equation As JalmeZo.Form4

    Public Sub New()
        Reset()
        equation = Forms.Form4
        equation.Show()
    End Sub

    <Fact>
    Sub OperatorButtonsAppendToTheCompletedBox()
        equation.RichTextBox1.Text = "9"
        equation.RichTextBox2.Text = "2"
        For Each button In {equation.ToolStripButton1, equation.ToolStripButton2, equation.ToolStripButton3, equation.ToolStripButton4}
            button.PerformClick()
        Next
        Assert.Equal("2+-*/", equation.RichTextBox2.Text)
        Assert.Equal("9", equation.RichTextBox1.Text)
    End Sub

    <Fact>
    Sub CreateReplacesTheCompletedBoxWithTheTypedOne()
        equation.RichTextBox2.Text = "old+"
        equation.RichTextBox1.Text = "1+1"
        ' An arithmetic entry replaces the old completed text outright, so "old+" is gone.
        equation.ToolStripButton5.PerformClick()
        Assert.Equal("1+1", equation.RichTextBox2.Text)
        equation.RichTextBox1.Text = "dark horse"
        ' A non-arithmetic entry also replaces it, but only its leading words are fixed, so just
        ' the prefix is checked.
        equation.ToolStripButton5.PerformClick()
        Assert.StartsWith("dark horse is ", equation.RichTextBox2.Text)
    End Sub

    <Theory>
    <InlineData("RichTextBox1", "")>
    <InlineData("RichTextBox2", "1")>
    Sub ContextMenuClearsCopiesAndPastes(box As String, suffix As String)
        ' box picks the text box and suffix picks its context menu's items; for example,
        ' RichTextBox2 uses CopyToolStripMenuItem1 and its siblings.
        Dim target = CType(Member(equation, box), RichTextBox)
        target.Text = "7*6"
        target.SelectAll()
        CType(Member(equation, "CopyToolStripMenuItem" & suffix), ToolStripItem).PerformClick()
        CType(Member(equation, "ClearToolStripMenuItem" & suffix), ToolStripItem).PerformClick()
        ' The box is empty between copy and paste, so the restored text can only come from the
        ' clipboard.
        Assert.Equal("", target.Text)
        CType(Member(equation, "PasteToolStripMenuItem" & suffix), ToolStripItem).PerformClick()
        ' Mono pastes a rich text box's copy with a closing paragraph mark.
        Assert.Equal("7*6", target.Text.TrimEnd())
    End Sub

    <Fact>
    Sub NewEquationEmptiesBothBoxes()
        equation.RichTextBox1.Text = "1+1"
        equation.RichTextBox2.Text = "1+1+"
        equation.NewEquationToolStripMenuItem.PerformClick()
        Assert.Equal("", equation.RichTextBox1.Text)
        Assert.Equal("", equation.RichTextBox2.Text)
    End Sub

    <Fact>
    Sub ClearEquationEmptiesOnlyTheTypedBox()
        equation.RichTextBox1.Text = "1+1"
        equation.RichTextBox2.Text = "1+1+"
        equation.ClearEquationToolStripMenuItem.PerformClick()
        Assert.Equal("", equation.RichTextBox1.Text)
        Assert.Equal("1+1+", equation.RichTextBox2.Text)
    End Sub

    <Theory>
    <InlineData("Save", True)>
    <InlineData("Cancel", False)>
    Sub SaveEquationWritesTheCompletedBox(button As String, written As Boolean)
        ' NewFile gives an unused temporary path, so Exists afterwards shows whether the dialog's
        ' Save wrote the file.
        Dim file = NewFile(".txt")
        equation.RichTextBox1.Text = "typed"
        equation.RichTextBox2.Text = "6*7"
        ' The dialog blocks inside PerformClick, so Answer's timer must be armed first to press
        ' the button once the dialog is open.
        Answer(file, button)
        equation.SaveEquationToolStripMenuItem.PerformClick()
        Assert.Equal(written, IO.File.Exists(file))
        ' Only the completed box is written; the typed box's "typed" never reaches the file.
        If written Then Assert.Equal("6*7", IO.File.ReadAllText(file))
    End Sub
End Class
