Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProgramNameLabel = New System.Windows.Forms.Label
        Me.AuthorLabel = New System.Windows.Forms.Label
        Me.ProgramLogoPictureBox = New System.Windows.Forms.PictureBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ProgramNameLabel
        '
        Me.ProgramNameLabel.AutoSize = True
        Me.ProgramNameLabel.Location = New System.Drawing.Point(104, 24)
        Me.ProgramNameLabel.Name = "ProgramNameLabel"
        Me.ProgramNameLabel.TabIndex = 0
        Me.ProgramNameLabel.Text = "Golf Scorekeeper"
        '
        'AuthorLabel
        '
        Me.AuthorLabel.AutoSize = True
        Me.AuthorLabel.Location = New System.Drawing.Point(104, 52)
        Me.AuthorLabel.Name = "AuthorLabel"
        Me.AuthorLabel.TabIndex = 1
        Me.AuthorLabel.Text = "Written in Visual Basic .NET"
        '
        'ProgramLogoPictureBox
        '
        Me.ProgramLogoPictureBox.Location = New System.Drawing.Point(24, 20)
        Me.ProgramLogoPictureBox.Name = "ProgramLogoPictureBox"
        Me.ProgramLogoPictureBox.Size = New System.Drawing.Size(64, 64)
        Me.ProgramLogoPictureBox.TabIndex = 2
        Me.ProgramLogoPictureBox.TabStop = False
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(112, 100)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.TabIndex = 3
        Me.OKButton.Text = "OK"
        '
        'AboutForm
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(300, 143)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.OKButton, Me.ProgramLogoPictureBox, Me.AuthorLabel, Me.ProgramNameLabel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Golf Scorekeeper"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents AuthorLabel As System.Windows.Forms.Label
    Friend WithEvents ProgramLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ProgramNameLabel As System.Windows.Forms.Label
End Class
