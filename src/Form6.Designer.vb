<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.ForeColor = System.Drawing.Color.Lime
        Me.TextBox1.Lines = New String() {"The first drop-down menu holds the rap albums, the second the J-pop albums. Pick an artist and an album, then:", _
            "  Link1, Link2 - play the album from the first or the second address.", _
            "  Premium Link1 - play the album from its premium address.", _
            "  [Custom Link] - type the address of any stream or playlist and press Play.", _
            "", _
            "Full Screen - the player fills the window. No Screen - the player goes back to its place.", _
            "Compress Player - shrink the window to the mini player. Expand Player - bring the whole window back.", _
            "Enable Chat - open the chat with the other listeners. Closing the chat brings the button back.", _
            "UPDATE - check whether a newer version is out.", _
            "Donate - open the donation page in your browser.", _
            "About - the player's title, version and copyright.", _
            "", _
            "Title strip: drag it to move the window, double-click it to minimise.", _
            "The two boxes at its right end minimise and close the player."}
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.TabIndex = 0
        '
        'Form6
        '
        Me.ClientSize = New System.Drawing.Size(420, 300)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
