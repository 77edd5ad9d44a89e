<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TopPicture = New System.Windows.Forms.PictureBox()
        Me.SlidePicture = New System.Windows.Forms.PictureBox()
        Me.FolderBox = New System.Windows.Forms.TextBox()
        Me.InstallButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TopPicture
        '
        Me.TopPicture.Image = Global.My.Resources.top
        Me.TopPicture.Location = New System.Drawing.Point(0, 0)
        Me.TopPicture.Name = "TopPicture"
        Me.TopPicture.Size = New System.Drawing.Size(500, 60)
        '
        'SlidePicture
        '
        Me.SlidePicture.Image = Global.My.Resources.Slide
        Me.SlidePicture.Location = New System.Drawing.Point(0, 60)
        Me.SlidePicture.Name = "SlidePicture"
        Me.SlidePicture.Size = New System.Drawing.Size(150, 300)
        '
        'FolderBox
        '
        Me.FolderBox.Location = New System.Drawing.Point(165, 80)
        Me.FolderBox.Name = "FolderBox"
        Me.FolderBox.Size = New System.Drawing.Size(320, 20)
        '
        'InstallButton
        '
        Me.InstallButton.Location = New System.Drawing.Point(410, 320)
        Me.InstallButton.Name = "InstallButton"
        Me.InstallButton.Size = New System.Drawing.Size(75, 23)
        Me.InstallButton.Text = "Install"
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(165, 115)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(320, 40)
        '
        'Setup
        '
        Me.ClientSize = New System.Drawing.Size(500, 360)
        Me.Controls.Add(Me.TopPicture)
        Me.Controls.Add(Me.SlidePicture)
        Me.Controls.Add(Me.FolderBox)
        Me.Controls.Add(Me.InstallButton)
        Me.Controls.Add(Me.StatusLabel)
        Me.Name = "Setup"
        Me.Text = "Quick Notes Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TopPicture As System.Windows.Forms.PictureBox
    Friend WithEvents SlidePicture As System.Windows.Forms.PictureBox
    Friend WithEvents FolderBox As System.Windows.Forms.TextBox
    Friend WithEvents InstallButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label

End Class
