<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BestScoresForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.OKButton = New System.Windows.Forms.Button
        Me.BackNineGroupBox = New System.Windows.Forms.GroupBox
        Me.Hole18Label = New System.Windows.Forms.Label
        Me.Hole17Label = New System.Windows.Forms.Label
        Me.Hole16Label = New System.Windows.Forms.Label
        Me.Hole15Label = New System.Windows.Forms.Label
        Me.Hole14Label = New System.Windows.Forms.Label
        Me.Hole13Label = New System.Windows.Forms.Label
        Me.Hole12Label = New System.Windows.Forms.Label
        Me.Hole11Label = New System.Windows.Forms.Label
        Me.Hole10Label = New System.Windows.Forms.Label
        Me.IdHole18Label = New System.Windows.Forms.Label
        Me.IdHole17Label = New System.Windows.Forms.Label
        Me.IdHole16Label = New System.Windows.Forms.Label
        Me.IdHole15Label = New System.Windows.Forms.Label
        Me.IdHole14Label = New System.Windows.Forms.Label
        Me.IdHole13Label = New System.Windows.Forms.Label
        Me.IdHole12Label = New System.Windows.Forms.Label
        Me.IdHole11Label = New System.Windows.Forms.Label
        Me.IdHole10Label = New System.Windows.Forms.Label
        Me.FrontNineGroupBox = New System.Windows.Forms.GroupBox
        Me.Hole9Label = New System.Windows.Forms.Label
        Me.Hole8Label = New System.Windows.Forms.Label
        Me.Hole7Label = New System.Windows.Forms.Label
        Me.Hole6Label = New System.Windows.Forms.Label
        Me.Hole5Label = New System.Windows.Forms.Label
        Me.Hole4Label = New System.Windows.Forms.Label
        Me.Hole3Label = New System.Windows.Forms.Label
        Me.Hole2Label = New System.Windows.Forms.Label
        Me.Hole1Label = New System.Windows.Forms.Label
        Me.IdHole9Label = New System.Windows.Forms.Label
        Me.IdHole8Label = New System.Windows.Forms.Label
        Me.IdHole7Label = New System.Windows.Forms.Label
        Me.IdHole6Label = New System.Windows.Forms.Label
        Me.IdHole5Label = New System.Windows.Forms.Label
        Me.IdHole4Label = New System.Windows.Forms.Label
        Me.IdHole3Label = New System.Windows.Forms.Label
        Me.IdHole2Label = New System.Windows.Forms.Label
        Me.IdHole1Label = New System.Windows.Forms.Label
        Me.IdFrontTotalLabel = New System.Windows.Forms.Label
        Me.IdBackTotalLabel = New System.Windows.Forms.Label
        Me.IdCourseTotalLabel = New System.Windows.Forms.Label
        Me.FrontTotalLabel = New System.Windows.Forms.Label
        Me.BackTotalLabel = New System.Windows.Forms.Label
        Me.CourseTotalLabel = New System.Windows.Forms.Label
        Me.BackNineGroupBox.SuspendLayout()
        Me.FrontNineGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(152, 469)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "OK"
        '
        'BackNineGroupBox
        '
        Me.BackNineGroupBox.Controls.AddRange(New System.Windows.Forms.Control() {Me.Hole18Label, Me.Hole17Label, Me.Hole16Label, Me.Hole15Label, Me.Hole14Label, Me.Hole13Label, Me.Hole12Label, Me.Hole11Label, Me.Hole10Label, Me.IdHole18Label, Me.IdHole17Label, Me.IdHole16Label, Me.IdHole15Label, Me.IdHole14Label, Me.IdHole13Label, Me.IdHole12Label, Me.IdHole11Label, Me.IdHole10Label})
        Me.BackNineGroupBox.Location = New System.Drawing.Point(214, 21)
        Me.BackNineGroupBox.Name = "BackNineGroupBox"
        Me.BackNineGroupBox.Size = New System.Drawing.Size(127, 317)
        Me.BackNineGroupBox.TabIndex = 7
        Me.BackNineGroupBox.TabStop = False
        Me.BackNineGroupBox.Text = "Back Nine"
        '
        'Hole18Label
        '
        Me.Hole18Label.AutoSize = True
        Me.Hole18Label.Location = New System.Drawing.Point(80, 272)
        Me.Hole18Label.Name = "Hole18Label"
        Me.Hole18Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole18Label.TabIndex = 26
        '
        'Hole17Label
        '
        Me.Hole17Label.AutoSize = True
        Me.Hole17Label.Location = New System.Drawing.Point(80, 243)
        Me.Hole17Label.Name = "Hole17Label"
        Me.Hole17Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole17Label.TabIndex = 25
        '
        'Hole16Label
        '
        Me.Hole16Label.AutoSize = True
        Me.Hole16Label.Location = New System.Drawing.Point(80, 214)
        Me.Hole16Label.Name = "Hole16Label"
        Me.Hole16Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole16Label.TabIndex = 24
        '
        'Hole15Label
        '
        Me.Hole15Label.AutoSize = True
        Me.Hole15Label.Location = New System.Drawing.Point(80, 185)
        Me.Hole15Label.Name = "Hole15Label"
        Me.Hole15Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole15Label.TabIndex = 23
        '
        'Hole14Label
        '
        Me.Hole14Label.AutoSize = True
        Me.Hole14Label.Location = New System.Drawing.Point(80, 156)
        Me.Hole14Label.Name = "Hole14Label"
        Me.Hole14Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole14Label.TabIndex = 22
        '
        'Hole13Label
        '
        Me.Hole13Label.AutoSize = True
        Me.Hole13Label.Location = New System.Drawing.Point(80, 127)
        Me.Hole13Label.Name = "Hole13Label"
        Me.Hole13Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole13Label.TabIndex = 21
        '
        'Hole12Label
        '
        Me.Hole12Label.AutoSize = True
        Me.Hole12Label.Location = New System.Drawing.Point(80, 98)
        Me.Hole12Label.Name = "Hole12Label"
        Me.Hole12Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole12Label.TabIndex = 20
        '
        'Hole11Label
        '
        Me.Hole11Label.AutoSize = True
        Me.Hole11Label.Location = New System.Drawing.Point(80, 69)
        Me.Hole11Label.Name = "Hole11Label"
        Me.Hole11Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole11Label.TabIndex = 19
        '
        'Hole10Label
        '
        Me.Hole10Label.AutoSize = True
        Me.Hole10Label.Location = New System.Drawing.Point(80, 40)
        Me.Hole10Label.Name = "Hole10Label"
        Me.Hole10Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole10Label.TabIndex = 18
        '
        'IdHole18Label
        '
        Me.IdHole18Label.AutoSize = True
        Me.IdHole18Label.Location = New System.Drawing.Point(32, 272)
        Me.IdHole18Label.Name = "IdHole18Label"
        Me.IdHole18Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole18Label.TabIndex = 16
        Me.IdHole18Label.Text = "Hole 18:"
        '
        'IdHole17Label
        '
        Me.IdHole17Label.AutoSize = True
        Me.IdHole17Label.Location = New System.Drawing.Point(32, 243)
        Me.IdHole17Label.Name = "IdHole17Label"
        Me.IdHole17Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole17Label.TabIndex = 14
        Me.IdHole17Label.Text = "Hole 17:"
        '
        'IdHole16Label
        '
        Me.IdHole16Label.AutoSize = True
        Me.IdHole16Label.Location = New System.Drawing.Point(32, 214)
        Me.IdHole16Label.Name = "IdHole16Label"
        Me.IdHole16Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole16Label.TabIndex = 12
        Me.IdHole16Label.Text = "Hole 16:"
        '
        'IdHole15Label
        '
        Me.IdHole15Label.AutoSize = True
        Me.IdHole15Label.Location = New System.Drawing.Point(32, 185)
        Me.IdHole15Label.Name = "IdHole15Label"
        Me.IdHole15Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole15Label.TabIndex = 10
        Me.IdHole15Label.Text = "Hole 15:"
        '
        'IdHole14Label
        '
        Me.IdHole14Label.AutoSize = True
        Me.IdHole14Label.Location = New System.Drawing.Point(32, 156)
        Me.IdHole14Label.Name = "IdHole14Label"
        Me.IdHole14Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole14Label.TabIndex = 8
        Me.IdHole14Label.Text = "Hole 14:"
        '
        'IdHole13Label
        '
        Me.IdHole13Label.AutoSize = True
        Me.IdHole13Label.Location = New System.Drawing.Point(32, 127)
        Me.IdHole13Label.Name = "IdHole13Label"
        Me.IdHole13Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole13Label.TabIndex = 6
        Me.IdHole13Label.Text = "Hole 13:"
        '
        'IdHole12Label
        '
        Me.IdHole12Label.AutoSize = True
        Me.IdHole12Label.Location = New System.Drawing.Point(32, 98)
        Me.IdHole12Label.Name = "IdHole12Label"
        Me.IdHole12Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole12Label.TabIndex = 4
        Me.IdHole12Label.Text = "Hole 12:"
        '
        'IdHole11Label
        '
        Me.IdHole11Label.AutoSize = True
        Me.IdHole11Label.Location = New System.Drawing.Point(32, 69)
        Me.IdHole11Label.Name = "IdHole11Label"
        Me.IdHole11Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole11Label.TabIndex = 2
        Me.IdHole11Label.Text = "Hole 11:"
        '
        'IdHole10Label
        '
        Me.IdHole10Label.AutoSize = True
        Me.IdHole10Label.Location = New System.Drawing.Point(32, 40)
        Me.IdHole10Label.Name = "IdHole10Label"
        Me.IdHole10Label.Size = New System.Drawing.Size(46, 13)
        Me.IdHole10Label.TabIndex = 0
        Me.IdHole10Label.Text = "Hole 10:"
        '
        'FrontNineGroupBox
        '
        Me.FrontNineGroupBox.Controls.AddRange(New System.Windows.Forms.Control() {Me.Hole9Label, Me.Hole8Label, Me.Hole7Label, Me.Hole6Label, Me.Hole5Label, Me.Hole4Label, Me.Hole3Label, Me.Hole2Label, Me.Hole1Label, Me.IdHole9Label, Me.IdHole8Label, Me.IdHole7Label, Me.IdHole6Label, Me.IdHole5Label, Me.IdHole4Label, Me.IdHole3Label, Me.IdHole2Label, Me.IdHole1Label})
        Me.FrontNineGroupBox.Location = New System.Drawing.Point(37, 21)
        Me.FrontNineGroupBox.Name = "FrontNineGroupBox"
        Me.FrontNineGroupBox.Size = New System.Drawing.Size(127, 317)
        Me.FrontNineGroupBox.TabIndex = 6
        Me.FrontNineGroupBox.TabStop = False
        Me.FrontNineGroupBox.Text = "Front Nine"
        '
        'Hole9Label
        '
        Me.Hole9Label.AutoSize = True
        Me.Hole9Label.Location = New System.Drawing.Point(80, 272)
        Me.Hole9Label.Name = "Hole9Label"
        Me.Hole9Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole9Label.TabIndex = 25
        '
        'Hole8Label
        '
        Me.Hole8Label.AutoSize = True
        Me.Hole8Label.Location = New System.Drawing.Point(80, 243)
        Me.Hole8Label.Name = "Hole8Label"
        Me.Hole8Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole8Label.TabIndex = 24
        '
        'Hole7Label
        '
        Me.Hole7Label.AutoSize = True
        Me.Hole7Label.Location = New System.Drawing.Point(80, 214)
        Me.Hole7Label.Name = "Hole7Label"
        Me.Hole7Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole7Label.TabIndex = 23
        '
        'Hole6Label
        '
        Me.Hole6Label.AutoSize = True
        Me.Hole6Label.Location = New System.Drawing.Point(80, 185)
        Me.Hole6Label.Name = "Hole6Label"
        Me.Hole6Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole6Label.TabIndex = 22
        '
        'Hole5Label
        '
        Me.Hole5Label.AutoSize = True
        Me.Hole5Label.Location = New System.Drawing.Point(80, 156)
        Me.Hole5Label.Name = "Hole5Label"
        Me.Hole5Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole5Label.TabIndex = 21
        '
        'Hole4Label
        '
        Me.Hole4Label.AutoSize = True
        Me.Hole4Label.Location = New System.Drawing.Point(80, 127)
        Me.Hole4Label.Name = "Hole4Label"
        Me.Hole4Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole4Label.TabIndex = 20
        '
        'Hole3Label
        '
        Me.Hole3Label.AutoSize = True
        Me.Hole3Label.Location = New System.Drawing.Point(80, 98)
        Me.Hole3Label.Name = "Hole3Label"
        Me.Hole3Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole3Label.TabIndex = 19
        '
        'Hole2Label
        '
        Me.Hole2Label.AutoSize = True
        Me.Hole2Label.Location = New System.Drawing.Point(80, 69)
        Me.Hole2Label.Name = "Hole2Label"
        Me.Hole2Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole2Label.TabIndex = 18
        '
        'Hole1Label
        '
        Me.Hole1Label.AutoSize = True
        Me.Hole1Label.Location = New System.Drawing.Point(80, 40)
        Me.Hole1Label.Name = "Hole1Label"
        Me.Hole1Label.Size = New System.Drawing.Size(0, 13)
        Me.Hole1Label.TabIndex = 17
        '
        'IdHole9Label
        '
        Me.IdHole9Label.AutoSize = True
        Me.IdHole9Label.Location = New System.Drawing.Point(32, 272)
        Me.IdHole9Label.Name = "IdHole9Label"
        Me.IdHole9Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole9Label.TabIndex = 16
        Me.IdHole9Label.Text = "Hole 9:"
        '
        'IdHole8Label
        '
        Me.IdHole8Label.AutoSize = True
        Me.IdHole8Label.Location = New System.Drawing.Point(32, 243)
        Me.IdHole8Label.Name = "IdHole8Label"
        Me.IdHole8Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole8Label.TabIndex = 14
        Me.IdHole8Label.Text = "Hole 8:"
        '
        'IdHole7Label
        '
        Me.IdHole7Label.AutoSize = True
        Me.IdHole7Label.Location = New System.Drawing.Point(32, 214)
        Me.IdHole7Label.Name = "IdHole7Label"
        Me.IdHole7Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole7Label.TabIndex = 12
        Me.IdHole7Label.Text = "Hole 7:"
        '
        'IdHole6Label
        '
        Me.IdHole6Label.AutoSize = True
        Me.IdHole6Label.Location = New System.Drawing.Point(32, 185)
        Me.IdHole6Label.Name = "IdHole6Label"
        Me.IdHole6Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole6Label.TabIndex = 10
        Me.IdHole6Label.Text = "Hole 6:"
        '
        'IdHole5Label
        '
        Me.IdHole5Label.AutoSize = True
        Me.IdHole5Label.Location = New System.Drawing.Point(32, 156)
        Me.IdHole5Label.Name = "IdHole5Label"
        Me.IdHole5Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole5Label.TabIndex = 8
        Me.IdHole5Label.Text = "Hole 5:"
        '
        'IdHole4Label
        '
        Me.IdHole4Label.AutoSize = True
        Me.IdHole4Label.Location = New System.Drawing.Point(32, 127)
        Me.IdHole4Label.Name = "IdHole4Label"
        Me.IdHole4Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole4Label.TabIndex = 6
        Me.IdHole4Label.Text = "Hole 4:"
        '
        'IdHole3Label
        '
        Me.IdHole3Label.AutoSize = True
        Me.IdHole3Label.Location = New System.Drawing.Point(32, 98)
        Me.IdHole3Label.Name = "IdHole3Label"
        Me.IdHole3Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole3Label.TabIndex = 4
        Me.IdHole3Label.Text = "Hole 3:"
        '
        'IdHole2Label
        '
        Me.IdHole2Label.AutoSize = True
        Me.IdHole2Label.Location = New System.Drawing.Point(32, 69)
        Me.IdHole2Label.Name = "IdHole2Label"
        Me.IdHole2Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole2Label.TabIndex = 2
        Me.IdHole2Label.Text = "Hole 2:"
        '
        'IdHole1Label
        '
        Me.IdHole1Label.AutoSize = True
        Me.IdHole1Label.Location = New System.Drawing.Point(32, 40)
        Me.IdHole1Label.Name = "IdHole1Label"
        Me.IdHole1Label.Size = New System.Drawing.Size(40, 13)
        Me.IdHole1Label.TabIndex = 0
        Me.IdHole1Label.Text = "Hole 1:"
        '
        'IdFrontTotalLabel
        '
        Me.IdFrontTotalLabel.AutoSize = True
        Me.IdFrontTotalLabel.Location = New System.Drawing.Point(136, 368)
        Me.IdFrontTotalLabel.Name = "IdFrontTotalLabel"
        Me.IdFrontTotalLabel.Size = New System.Drawing.Size(88, 13)
        Me.IdFrontTotalLabel.TabIndex = 8
        Me.IdFrontTotalLabel.Text = "Front Nine Total:"
        '
        'IdBackTotalLabel
        '
        Me.IdBackTotalLabel.AutoSize = True
        Me.IdBackTotalLabel.Location = New System.Drawing.Point(136, 397)
        Me.IdBackTotalLabel.Name = "IdBackTotalLabel"
        Me.IdBackTotalLabel.Size = New System.Drawing.Size(87, 13)
        Me.IdBackTotalLabel.TabIndex = 9
        Me.IdBackTotalLabel.Text = "Back Nine Total:"
        '
        'IdCourseTotalLabel
        '
        Me.IdCourseTotalLabel.AutoSize = True
        Me.IdCourseTotalLabel.Location = New System.Drawing.Point(136, 426)
        Me.IdCourseTotalLabel.Name = "IdCourseTotalLabel"
        Me.IdCourseTotalLabel.Size = New System.Drawing.Size(72, 13)
        Me.IdCourseTotalLabel.TabIndex = 10
        Me.IdCourseTotalLabel.Text = "Course Total:"
        '
        'FrontTotalLabel
        '
        Me.FrontTotalLabel.AutoSize = True
        Me.FrontTotalLabel.Location = New System.Drawing.Point(225, 368)
        Me.FrontTotalLabel.Name = "FrontTotalLabel"
        Me.FrontTotalLabel.Size = New System.Drawing.Size(0, 13)
        Me.FrontTotalLabel.TabIndex = 11
        '
        'BackTotalLabel
        '
        Me.BackTotalLabel.AutoSize = True
        Me.BackTotalLabel.Location = New System.Drawing.Point(225, 397)
        Me.BackTotalLabel.Name = "BackTotalLabel"
        Me.BackTotalLabel.Size = New System.Drawing.Size(0, 13)
        Me.BackTotalLabel.TabIndex = 12
        '
        'CourseTotalLabel
        '
        Me.CourseTotalLabel.AutoSize = True
        Me.CourseTotalLabel.Location = New System.Drawing.Point(225, 426)
        Me.CourseTotalLabel.Name = "CourseTotalLabel"
        Me.CourseTotalLabel.Size = New System.Drawing.Size(0, 13)
        Me.CourseTotalLabel.TabIndex = 13
        '
        'BestScoresForm
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(378, 509)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CourseTotalLabel, Me.BackTotalLabel, Me.FrontTotalLabel, Me.IdCourseTotalLabel, Me.IdBackTotalLabel, Me.IdFrontTotalLabel, Me.BackNineGroupBox, Me.FrontNineGroupBox, Me.OKButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "BestScoresForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Best Scores"
        Me.BackNineGroupBox.ResumeLayout(False)
        Me.FrontNineGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents IdFrontTotalLabel As System.Windows.Forms.Label
    Friend WithEvents IdBackTotalLabel As System.Windows.Forms.Label
    Friend WithEvents Hole1Label As System.Windows.Forms.Label
    Friend WithEvents IdCourseTotalLabel As System.Windows.Forms.Label
    Friend WithEvents FrontTotalLabel As System.Windows.Forms.Label
    Friend WithEvents BackTotalLabel As System.Windows.Forms.Label
    Friend WithEvents Hole2Label As System.Windows.Forms.Label
    Friend WithEvents CourseTotalLabel As System.Windows.Forms.Label
    Friend WithEvents Hole3Label As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents Hole4Label As System.Windows.Forms.Label
    Friend WithEvents BackNineGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IdHole18Label As System.Windows.Forms.Label
    Friend WithEvents IdHole17Label As System.Windows.Forms.Label
    Friend WithEvents Hole5Label As System.Windows.Forms.Label
    Friend WithEvents IdHole16Label As System.Windows.Forms.Label
    Friend WithEvents IdHole15Label As System.Windows.Forms.Label
    Friend WithEvents Hole6Label As System.Windows.Forms.Label
    Friend WithEvents IdHole14Label As System.Windows.Forms.Label
    Friend WithEvents IdHole13Label As System.Windows.Forms.Label
    Friend WithEvents IdHole12Label As System.Windows.Forms.Label
    Friend WithEvents IdHole11Label As System.Windows.Forms.Label
    Friend WithEvents Hole7Label As System.Windows.Forms.Label
    Friend WithEvents IdHole10Label As System.Windows.Forms.Label
    Friend WithEvents FrontNineGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IdHole9Label As System.Windows.Forms.Label
    Friend WithEvents Hole8Label As System.Windows.Forms.Label
    Friend WithEvents IdHole8Label As System.Windows.Forms.Label
    Friend WithEvents IdHole7Label As System.Windows.Forms.Label
    Friend WithEvents IdHole6Label As System.Windows.Forms.Label
    Friend WithEvents Hole9Label As System.Windows.Forms.Label
    Friend WithEvents IdHole5Label As System.Windows.Forms.Label
    Friend WithEvents IdHole4Label As System.Windows.Forms.Label
    Friend WithEvents IdHole3Label As System.Windows.Forms.Label
    Friend WithEvents IdHole2Label As System.Windows.Forms.Label
    Friend WithEvents Hole10Label As System.Windows.Forms.Label
    Friend WithEvents IdHole1Label As System.Windows.Forms.Label
    Friend WithEvents Hole18Label As System.Windows.Forms.Label
    Friend WithEvents Hole17Label As System.Windows.Forms.Label
    Friend WithEvents Hole11Label As System.Windows.Forms.Label
    Friend WithEvents Hole16Label As System.Windows.Forms.Label
    Friend WithEvents Hole15Label As System.Windows.Forms.Label
    Friend WithEvents Hole14Label As System.Windows.Forms.Label
    Friend WithEvents Hole12Label As System.Windows.Forms.Label
    Friend WithEvents Hole13Label As System.Windows.Forms.Label

End Class
