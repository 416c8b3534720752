''' <summary>
''' A freehand drawing window. Load makes a white bitmap the size of PictureBox1 and shows it in the
''' box. Mouse-down records a start point, and each move with the left button held draws a black
''' segment from that point onto the bitmap. The menu handlers end the application, return to the
''' home form, or open the about window.
''' </summary>
Public Class Form7

    ''' <summary>
    ''' The drawing lives in this bitmap, which PictureBox1 shows, so it stays when the window repaints.
    ''' </summary>
    Private canvas As Bitmap
    ''' <summary>
    ''' Where the previous segment ended. Mouse-down sets it, and each drawn segment advances it.
    ''' </summary>
    Private lastPoint As Point

    Private Sub Form7_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sized once at load, so later drawing outside this area is not kept.
        canvas = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Using g As Graphics = Graphics.FromImage(canvas)
            g.Clear(Color.White)
        End Using
        PictureBox1.Image = canvas
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        lastPoint = e.Location
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If e.Button = MouseButtons.Left Then
            Using g As Graphics = Graphics.FromImage(canvas)
                g.DrawLine(Pens.Black, lastPoint, e.Location)
            End Using
            ' Moving the start point here joins successive moves into one continuous stroke
            ' instead of rays from the press point.
            lastPoint = e.Location
            ' Invalidate repaints the box so the bitmap change becomes visible.
            PictureBox1.Invalidate()
        End If
    End Sub

    Private Sub ExitUOfficeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitUOfficeToolStripMenuItem.Click
        End
    End Sub

    Private Sub ExitUOfficePaintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitUOfficePaintToolStripMenuItem.Click
        Me.Close()
        Form1.Show()
    End Sub

    Private Sub AboutUOfficeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUOfficeToolStripMenuItem.Click
        Form8.Show()
    End Sub
End Class
