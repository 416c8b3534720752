<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitUOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitUOfficeTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutUOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1106, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitUOfficeToolStripMenuItem, Me.ExitUOfficeTextToolStripMenuItem, Me.AboutUOfficeToolStripMenuItem})
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(45, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ExitUOfficeToolStripMenuItem
        '
        Me.ExitUOfficeToolStripMenuItem.Name = "ExitUOfficeToolStripMenuItem"
        Me.ExitUOfficeToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.ExitUOfficeToolStripMenuItem.Text = "Exit uOffice"
        '
        'ExitUOfficeTextToolStripMenuItem
        '
        Me.ExitUOfficeTextToolStripMenuItem.Name = "ExitUOfficeTextToolStripMenuItem"
        Me.ExitUOfficeTextToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.ExitUOfficeTextToolStripMenuItem.Text = "Exit uOffice Text"
        '
        'AboutUOfficeToolStripMenuItem
        '
        Me.AboutUOfficeToolStripMenuItem.Name = "AboutUOfficeToolStripMenuItem"
        Me.AboutUOfficeToolStripMenuItem.Size = New System.Drawing.Size(205, 24)
        Me.AboutUOfficeToolStripMenuItem.Text = "About uOffice"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 28)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(1106, 537)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1106, 565)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "uOffice Text"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitUOfficeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitUOfficeTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutUOfficeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
