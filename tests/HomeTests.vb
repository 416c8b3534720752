Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>The start, the home window's links, and what every window's Exit menu does.</summary>
Public Class HomeTests

    Public Sub New()
        Reset()
    End Sub

    <Fact>
    Sub StartMakesForm1TheMainForm()
        Dim app As New JalmeZo.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' Calls the protected OnCreateMainForm through reflection, as startup would. It then reads
        ' the non-public MainForm property to check that it is the default Form1.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.Same(Forms.Form1, GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app))
    End Sub

    <Theory>
    <InlineData("uOffice Text", "Form2", False)>
    <InlineData("uOffice Spread", "Form5", False)>
    <InlineData("uOffice Equation", "Form4", False)>
    <InlineData("uOffice Paint", "Form7", False)>
    <InlineData("About uOffice", "Form8", True)>
    Sub HomeLinkOpensItsWindow(title As String, window As String, homeStays As Boolean)
        Forms.Form1.Show()
        ' Links are found by their exact text, and Single throws unless exactly one LinkLabel
        ' matches.
        ClickLink(Forms.Form1.Controls.OfType(Of LinkLabel)().Single(Function(l) l.Text = title))
        Dim opened = CType(Member(Forms, window), Form)
        Assert.True(opened.Visible)
        Assert.Equal(title, opened.Text)
        ' Among these rows, only the About link leaves the home window visible; every other link
        ' hides it.
        Assert.Equal(homeStays, Forms.Form1.Visible)
    End Sub

    <Theory>
    <InlineData("uOffice Text", "ExitUOfficeTextToolStripMenuItem", Nothing, False)>
    <InlineData("uOffice Paint", "ExitUOfficePaintToolStripMenuItem", Nothing, False)>
    <InlineData("uOffice Equation", "ExitUOfficeEquationToolStripMenuItem", "No", False)>
    <InlineData("uOffice Equation", "ExitUOfficeEquationToolStripMenuItem", "Yes", True)>
    <InlineData("uOffice Spread", "ExitUOfficeSpreadToolStripMenuItem", "No", False)>
    <InlineData("uOffice Spread", "ExitUOfficeSpreadToolStripMenuItem", "Yes", True)>
    Sub ExitWindowShowsHomeAgain(title As String, item As String, reply As String, staysOpen As Boolean)
        Forms.Form1.Show()
        ClickLink(Forms.Form1.Controls.OfType(Of LinkLabel)().Single(Function(l) l.Text = title))
        ' The opened window is looked up among open forms by its title, so one row shape serves
        ' every window.
        Dim window = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = title)
        ' Equation and Spread ask a question before leaving, so the reply is queued before the
        ' click. Nothing means no prompt is expected.
        If reply IsNot Nothing Then Answer(Nothing, reply)
        CType(Member(window, item), ToolStripItem).PerformClick()
        ' In the rows, No closes the window and shows home again, while Yes keeps the window open
        ' and home hidden.
        Assert.Equal(staysOpen, window.Visible)
        Assert.Equal(Not staysOpen, Forms.Form1.Visible)
    End Sub

    <Theory>
    <InlineData("Form2")>
    <InlineData("Form4")>
    <InlineData("Form5")>
    <InlineData("Form7")>
    Sub AboutOpensModelessAndOkClosesIt(window As String)
        Dim opened = CType(Member(Forms, window), Form)
        opened.Show()
        CType(Member(opened, "AboutUOfficeToolStripMenuItem"), ToolStripItem).PerformClick()
        Dim about = Forms.Form8
        Assert.True(about.Visible)
        ' Modal is False, so the about window was opened with Show and the click returned at once.
        Assert.False(about.Modal)
        about.Button1.PerformClick()
        Assert.False(about.Visible)
        ' Closing the about window must leave the window that opened it showing.
        Assert.True(opened.Visible)
    End Sub

    <Fact>
    Sub TypedTextStaysInTheTextWindow()
        Dim text = Forms.Form2
        text.Show()
        ' TypeKeys sends character messages straight to the box's WndProc, so the text arrives as
        ' keystrokes rather than through a Text assignment.
        TypeKeys(text.RichTextBox1, "Dear sheet")
        Assert.Equal("Dear sheet", text.RichTextBox1.Text)
    End Sub

    <Fact>
    Sub DragWithLeftButtonDrawsOnTheCanvas()
        Dim paint = Forms.Form7
        paint.Show()
        ' Presses at (10,20) and drags with the left button to (110,20). It then moves to
        ' (110,120) with no button held, so only the first move should draw.
        Mouse(paint.PictureBox1, "OnMouseDown", MouseButtons.Left, 10, 20)
        Mouse(paint.PictureBox1, "OnMouseMove", MouseButtons.Left, 110, 20)
        Mouse(paint.PictureBox1, "OnMouseMove", MouseButtons.None, 110, 120)
        paint.Refresh()
        Dim canvas = CType(paint.PictureBox1.Image, Bitmap)
        ' (60,20) lies on the drawn segment, so it is dark. (110,70) lies on the buttonless path
        ' and (60,80) lies off both paths, so both stay white.
        Assert.True(canvas.GetPixel(60, 20).GetBrightness() < 0.5)
        Assert.Equal(Color.White.ToArgb(), canvas.GetPixel(110, 70).ToArgb())
        Assert.Equal(Color.White.ToArgb(), canvas.GetPixel(60, 80).ToArgb())
    End Sub

    Private Shared Sub Mouse(target As Control, handler As String, button As MouseButtons, x As Integer, y As Integer)
        ' Invokes the control's protected OnMouseDown or OnMouseMove by name, so its mouse events
        ' fire with the given button and position without a real mouse.
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(target, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub
End Class
