Partial Class ScorekeeperForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents FileMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileSeparator As System.Windows.Forms.MenuItem
    Friend WithEvents FileNewMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileScoresMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileOpenMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents GolfScorekeeperSaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents GolfScorekeeperOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CourseLabel As System.Windows.Forms.Label
    Friend WithEvents IdNameLabel As System.Windows.Forms.Label
    Friend WithEvents IdCourseLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents BackNineGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Hole1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole18Label As System.Windows.Forms.Label
    Friend WithEvents Hole2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GolfScorekeeperMainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents IdHole17Label As System.Windows.Forms.Label
    Friend WithEvents Hole3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BothRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents IdHole16Label As System.Windows.Forms.Label
    Friend WithEvents Hole4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole15Label As System.Windows.Forms.Label
    Friend WithEvents Hole5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BackNineRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents IdHole14Label As System.Windows.Forms.Label
    Friend WithEvents Hole6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole1Label As System.Windows.Forms.Label
    Friend WithEvents IdHole13Label As System.Windows.Forms.Label
    Friend WithEvents Hole7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole12Label As System.Windows.Forms.Label
    Friend WithEvents Hole8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FrontNineRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents IdHole11Label As System.Windows.Forms.Label
    Friend WithEvents Hole9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole2Label As System.Windows.Forms.Label
    Friend WithEvents Hole18TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole10Label As System.Windows.Forms.Label
    Friend WithEvents Hole17TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FrontNineGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents EnterScoreButton As System.Windows.Forms.Button
    Friend WithEvents Hole16TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole9Label As System.Windows.Forms.Label
    Friend WithEvents IdHole3Label As System.Windows.Forms.Label
    Friend WithEvents Hole15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole8Label As System.Windows.Forms.Label
    Friend WithEvents Hole14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole7Label As System.Windows.Forms.Label
    Friend WithEvents Hole10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Hole13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole6Label As System.Windows.Forms.Label
    Friend WithEvents IdHole4Label As System.Windows.Forms.Label
    Friend WithEvents Hole12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdHole5Label As System.Windows.Forms.Label
    Friend WithEvents Hole11TextBox As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ScorekeeperForm))
        Me.IdNameLabel = New System.Windows.Forms.Label
        Me.IdCourseLabel = New System.Windows.Forms.Label
        Me.FrontNineGroupBox = New System.Windows.Forms.GroupBox
        Me.IdHole9Label = New System.Windows.Forms.Label
        Me.IdHole8Label = New System.Windows.Forms.Label
        Me.IdHole7Label = New System.Windows.Forms.Label
        Me.IdHole6Label = New System.Windows.Forms.Label
        Me.IdHole5Label = New System.Windows.Forms.Label
        Me.IdHole4Label = New System.Windows.Forms.Label
        Me.IdHole3Label = New System.Windows.Forms.Label
        Me.IdHole2Label = New System.Windows.Forms.Label
        Me.IdHole1Label = New System.Windows.Forms.Label
        Me.Hole9TextBox = New System.Windows.Forms.TextBox
        Me.Hole8TextBox = New System.Windows.Forms.TextBox
        Me.Hole7TextBox = New System.Windows.Forms.TextBox
        Me.Hole6TextBox = New System.Windows.Forms.TextBox
        Me.Hole5TextBox = New System.Windows.Forms.TextBox
        Me.Hole4TextBox = New System.Windows.Forms.TextBox
        Me.Hole3TextBox = New System.Windows.Forms.TextBox
        Me.Hole2TextBox = New System.Windows.Forms.TextBox
        Me.Hole1TextBox = New System.Windows.Forms.TextBox
        Me.BackNineGroupBox = New System.Windows.Forms.GroupBox
        Me.IdHole18Label = New System.Windows.Forms.Label
        Me.IdHole17Label = New System.Windows.Forms.Label
        Me.IdHole16Label = New System.Windows.Forms.Label
        Me.IdHole15Label = New System.Windows.Forms.Label
        Me.IdHole14Label = New System.Windows.Forms.Label
        Me.IdHole13Label = New System.Windows.Forms.Label
        Me.IdHole12Label = New System.Windows.Forms.Label
        Me.IdHole11Label = New System.Windows.Forms.Label
        Me.IdHole10Label = New System.Windows.Forms.Label
        Me.Hole18TextBox = New System.Windows.Forms.TextBox
        Me.Hole17TextBox = New System.Windows.Forms.TextBox
        Me.Hole16TextBox = New System.Windows.Forms.TextBox
        Me.Hole15TextBox = New System.Windows.Forms.TextBox
        Me.Hole14TextBox = New System.Windows.Forms.TextBox
        Me.Hole13TextBox = New System.Windows.Forms.TextBox
        Me.Hole12TextBox = New System.Windows.Forms.TextBox
        Me.Hole11TextBox = New System.Windows.Forms.TextBox
        Me.Hole10TextBox = New System.Windows.Forms.TextBox
        Me.EnterScoreButton = New System.Windows.Forms.Button
        Me.ClearButton = New System.Windows.Forms.Button
        Me.FrontNineRadioButton = New System.Windows.Forms.RadioButton
        Me.BackNineRadioButton = New System.Windows.Forms.RadioButton
        Me.BothRadioButton = New System.Windows.Forms.RadioButton
        Me.GolfScorekeeperMainMenu = New System.Windows.Forms.MainMenu
        Me.FileMenuItem = New System.Windows.Forms.MenuItem
        Me.FileNewMenuItem = New System.Windows.Forms.MenuItem
        Me.FileOpenMenuItem = New System.Windows.Forms.MenuItem
        Me.FileScoresMenuItem = New System.Windows.Forms.MenuItem
        Me.FileSeparator = New System.Windows.Forms.MenuItem
        Me.FileExitMenuItem = New System.Windows.Forms.MenuItem
        Me.AboutMenuItem = New System.Windows.Forms.MenuItem
        Me.NameLabel = New System.Windows.Forms.Label
        Me.CourseLabel = New System.Windows.Forms.Label
        Me.GolfScorekeeperOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.GolfScorekeeperSaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.FrontNineGroupBox.SuspendLayout()
        Me.BackNineGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdNameLabel
        '
        Me.IdNameLabel.AutoSize = True
        Me.IdNameLabel.Location = New System.Drawing.Point(140, 24)
        Me.IdNameLabel.Name = "IdNameLabel"
        Me.IdNameLabel.Size = New System.Drawing.Size(37, 14)
        Me.IdNameLabel.TabIndex = 0
        Me.IdNameLabel.Text = "Name:"
        Me.IdNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IdNameLabel.Visible = False
        '
        'IdCourseLabel
        '
        Me.IdCourseLabel.AutoSize = True
        Me.IdCourseLabel.Location = New System.Drawing.Point(140, 56)
        Me.IdCourseLabel.Name = "IdCourseLabel"
        Me.IdCourseLabel.Size = New System.Drawing.Size(66, 14)
        Me.IdCourseLabel.TabIndex = 2
        Me.IdCourseLabel.Text = "Golf Course:"
        Me.IdCourseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IdCourseLabel.Visible = False
        '
        'FrontNineGroupBox
        '
        Me.FrontNineGroupBox.Controls.AddRange(New System.Windows.Forms.Control() {Me.IdHole9Label, Me.IdHole8Label, Me.IdHole7Label, Me.IdHole6Label, Me.IdHole5Label, Me.IdHole4Label, Me.IdHole3Label, Me.IdHole2Label, Me.IdHole1Label, Me.Hole9TextBox, Me.Hole8TextBox, Me.Hole7TextBox, Me.Hole6TextBox, Me.Hole5TextBox, Me.Hole4TextBox, Me.Hole3TextBox, Me.Hole2TextBox, Me.Hole1TextBox})
        Me.FrontNineGroupBox.Location = New System.Drawing.Point(50, 104)
        Me.FrontNineGroupBox.Name = "FrontNineGroupBox"
        Me.FrontNineGroupBox.Size = New System.Drawing.Size(152, 317)
        Me.FrontNineGroupBox.TabIndex = 4
        Me.FrontNineGroupBox.TabStop = False
        Me.FrontNineGroupBox.Text = "&Front Nine"
        Me.FrontNineGroupBox.Visible = False
        '
        'IdHole9Label
        '
        Me.IdHole9Label.AutoSize = True
        Me.IdHole9Label.Location = New System.Drawing.Point(32, 272)
        Me.IdHole9Label.Name = "IdHole9Label"
        Me.IdHole9Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole9Label.TabIndex = 16
        Me.IdHole9Label.Text = "Hole 9:"
        '
        'IdHole8Label
        '
        Me.IdHole8Label.AutoSize = True
        Me.IdHole8Label.Location = New System.Drawing.Point(32, 243)
        Me.IdHole8Label.Name = "IdHole8Label"
        Me.IdHole8Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole8Label.TabIndex = 14
        Me.IdHole8Label.Text = "Hole 8:"
        '
        'IdHole7Label
        '
        Me.IdHole7Label.AutoSize = True
        Me.IdHole7Label.Location = New System.Drawing.Point(32, 214)
        Me.IdHole7Label.Name = "IdHole7Label"
        Me.IdHole7Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole7Label.TabIndex = 12
        Me.IdHole7Label.Text = "Hole 7:"
        '
        'IdHole6Label
        '
        Me.IdHole6Label.AutoSize = True
        Me.IdHole6Label.Location = New System.Drawing.Point(32, 185)
        Me.IdHole6Label.Name = "IdHole6Label"
        Me.IdHole6Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole6Label.TabIndex = 10
        Me.IdHole6Label.Text = "Hole 6:"
        '
        'IdHole5Label
        '
        Me.IdHole5Label.AutoSize = True
        Me.IdHole5Label.Location = New System.Drawing.Point(32, 156)
        Me.IdHole5Label.Name = "IdHole5Label"
        Me.IdHole5Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole5Label.TabIndex = 8
        Me.IdHole5Label.Text = "Hole 5:"
        '
        'IdHole4Label
        '
        Me.IdHole4Label.AutoSize = True
        Me.IdHole4Label.Location = New System.Drawing.Point(32, 127)
        Me.IdHole4Label.Name = "IdHole4Label"
        Me.IdHole4Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole4Label.TabIndex = 6
        Me.IdHole4Label.Text = "Hole 4:"
        '
        'IdHole3Label
        '
        Me.IdHole3Label.AutoSize = True
        Me.IdHole3Label.Location = New System.Drawing.Point(32, 98)
        Me.IdHole3Label.Name = "IdHole3Label"
        Me.IdHole3Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole3Label.TabIndex = 4
        Me.IdHole3Label.Text = "Hole 3:"
        '
        'IdHole2Label
        '
        Me.IdHole2Label.AutoSize = True
        Me.IdHole2Label.Location = New System.Drawing.Point(32, 69)
        Me.IdHole2Label.Name = "IdHole2Label"
        Me.IdHole2Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole2Label.TabIndex = 2
        Me.IdHole2Label.Text = "Hole 2:"
        '
        'IdHole1Label
        '
        Me.IdHole1Label.AutoSize = True
        Me.IdHole1Label.Location = New System.Drawing.Point(32, 40)
        Me.IdHole1Label.Name = "IdHole1Label"
        Me.IdHole1Label.Size = New System.Drawing.Size(40, 14)
        Me.IdHole1Label.TabIndex = 0
        Me.IdHole1Label.Text = "Hole 1:"
        '
        'Hole9TextBox
        '
        Me.Hole9TextBox.Location = New System.Drawing.Point(80, 269)
        Me.Hole9TextBox.Name = "Hole9TextBox"
        Me.Hole9TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole9TextBox.TabIndex = 17
        Me.Hole9TextBox.Text = ""
        '
        'Hole8TextBox
        '
        Me.Hole8TextBox.Location = New System.Drawing.Point(80, 240)
        Me.Hole8TextBox.Name = "Hole8TextBox"
        Me.Hole8TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole8TextBox.TabIndex = 15
        Me.Hole8TextBox.Text = ""
        '
        'Hole7TextBox
        '
        Me.Hole7TextBox.Location = New System.Drawing.Point(80, 211)
        Me.Hole7TextBox.Name = "Hole7TextBox"
        Me.Hole7TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole7TextBox.TabIndex = 13
        Me.Hole7TextBox.Text = ""
        '
        'Hole6TextBox
        '
        Me.Hole6TextBox.Location = New System.Drawing.Point(80, 182)
        Me.Hole6TextBox.Name = "Hole6TextBox"
        Me.Hole6TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole6TextBox.TabIndex = 11
        Me.Hole6TextBox.Text = ""
        '
        'Hole5TextBox
        '
        Me.Hole5TextBox.Location = New System.Drawing.Point(80, 153)
        Me.Hole5TextBox.Name = "Hole5TextBox"
        Me.Hole5TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole5TextBox.TabIndex = 9
        Me.Hole5TextBox.Text = ""
        '
        'Hole4TextBox
        '
        Me.Hole4TextBox.Location = New System.Drawing.Point(80, 124)
        Me.Hole4TextBox.Name = "Hole4TextBox"
        Me.Hole4TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole4TextBox.TabIndex = 7
        Me.Hole4TextBox.Text = ""
        '
        'Hole3TextBox
        '
        Me.Hole3TextBox.Location = New System.Drawing.Point(80, 95)
        Me.Hole3TextBox.Name = "Hole3TextBox"
        Me.Hole3TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole3TextBox.TabIndex = 5
        Me.Hole3TextBox.Text = ""
        '
        'Hole2TextBox
        '
        Me.Hole2TextBox.Location = New System.Drawing.Point(80, 66)
        Me.Hole2TextBox.Name = "Hole2TextBox"
        Me.Hole2TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole2TextBox.TabIndex = 3
        Me.Hole2TextBox.Text = ""
        '
        'Hole1TextBox
        '
        Me.Hole1TextBox.Location = New System.Drawing.Point(80, 37)
        Me.Hole1TextBox.Name = "Hole1TextBox"
        Me.Hole1TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole1TextBox.TabIndex = 1
        Me.Hole1TextBox.Text = ""
        '
        'BackNineGroupBox
        '
        Me.BackNineGroupBox.Controls.AddRange(New System.Windows.Forms.Control() {Me.IdHole18Label, Me.IdHole17Label, Me.IdHole16Label, Me.IdHole15Label, Me.IdHole14Label, Me.IdHole13Label, Me.IdHole12Label, Me.IdHole11Label, Me.IdHole10Label, Me.Hole18TextBox, Me.Hole17TextBox, Me.Hole16TextBox, Me.Hole15TextBox, Me.Hole14TextBox, Me.Hole13TextBox, Me.Hole12TextBox, Me.Hole11TextBox, Me.Hole10TextBox})
        Me.BackNineGroupBox.Location = New System.Drawing.Point(254, 104)
        Me.BackNineGroupBox.Name = "BackNineGroupBox"
        Me.BackNineGroupBox.Size = New System.Drawing.Size(152, 317)
        Me.BackNineGroupBox.TabIndex = 5
        Me.BackNineGroupBox.TabStop = False
        Me.BackNineGroupBox.Text = "&Back Nine"
        Me.BackNineGroupBox.Visible = False
        '
        'IdHole18Label
        '
        Me.IdHole18Label.AutoSize = True
        Me.IdHole18Label.Location = New System.Drawing.Point(32, 272)
        Me.IdHole18Label.Name = "IdHole18Label"
        Me.IdHole18Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole18Label.TabIndex = 16
        Me.IdHole18Label.Text = "Hole 18:"
        '
        'IdHole17Label
        '
        Me.IdHole17Label.AutoSize = True
        Me.IdHole17Label.Location = New System.Drawing.Point(32, 243)
        Me.IdHole17Label.Name = "IdHole17Label"
        Me.IdHole17Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole17Label.TabIndex = 14
        Me.IdHole17Label.Text = "Hole 17:"
        '
        'IdHole16Label
        '
        Me.IdHole16Label.AutoSize = True
        Me.IdHole16Label.Location = New System.Drawing.Point(32, 214)
        Me.IdHole16Label.Name = "IdHole16Label"
        Me.IdHole16Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole16Label.TabIndex = 12
        Me.IdHole16Label.Text = "Hole 16:"
        '
        'IdHole15Label
        '
        Me.IdHole15Label.AutoSize = True
        Me.IdHole15Label.Location = New System.Drawing.Point(32, 185)
        Me.IdHole15Label.Name = "IdHole15Label"
        Me.IdHole15Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole15Label.TabIndex = 10
        Me.IdHole15Label.Text = "Hole 15:"
        '
        'IdHole14Label
        '
        Me.IdHole14Label.AutoSize = True
        Me.IdHole14Label.Location = New System.Drawing.Point(32, 156)
        Me.IdHole14Label.Name = "IdHole14Label"
        Me.IdHole14Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole14Label.TabIndex = 8
        Me.IdHole14Label.Text = "Hole 14:"
        '
        'IdHole13Label
        '
        Me.IdHole13Label.AutoSize = True
        Me.IdHole13Label.Location = New System.Drawing.Point(32, 127)
        Me.IdHole13Label.Name = "IdHole13Label"
        Me.IdHole13Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole13Label.TabIndex = 6
        Me.IdHole13Label.Text = "Hole 13:"
        '
        'IdHole12Label
        '
        Me.IdHole12Label.AutoSize = True
        Me.IdHole12Label.Location = New System.Drawing.Point(32, 98)
        Me.IdHole12Label.Name = "IdHole12Label"
        Me.IdHole12Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole12Label.TabIndex = 4
        Me.IdHole12Label.Text = "Hole 12:"
        '
        'IdHole11Label
        '
        Me.IdHole11Label.AutoSize = True
        Me.IdHole11Label.Location = New System.Drawing.Point(32, 69)
        Me.IdHole11Label.Name = "IdHole11Label"
        Me.IdHole11Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole11Label.TabIndex = 2
        Me.IdHole11Label.Text = "Hole 11:"
        '
        'IdHole10Label
        '
        Me.IdHole10Label.AutoSize = True
        Me.IdHole10Label.Location = New System.Drawing.Point(32, 40)
        Me.IdHole10Label.Name = "IdHole10Label"
        Me.IdHole10Label.Size = New System.Drawing.Size(46, 14)
        Me.IdHole10Label.TabIndex = 0
        Me.IdHole10Label.Text = "Hole 10:"
        '
        'Hole18TextBox
        '
        Me.Hole18TextBox.Enabled = False
        Me.Hole18TextBox.Location = New System.Drawing.Point(80, 269)
        Me.Hole18TextBox.Name = "Hole18TextBox"
        Me.Hole18TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole18TextBox.TabIndex = 17
        Me.Hole18TextBox.Text = ""
        '
        'Hole17TextBox
        '
        Me.Hole17TextBox.Enabled = False
        Me.Hole17TextBox.Location = New System.Drawing.Point(80, 240)
        Me.Hole17TextBox.Name = "Hole17TextBox"
        Me.Hole17TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole17TextBox.TabIndex = 15
        Me.Hole17TextBox.Text = ""
        '
        'Hole16TextBox
        '
        Me.Hole16TextBox.Enabled = False
        Me.Hole16TextBox.Location = New System.Drawing.Point(80, 211)
        Me.Hole16TextBox.Name = "Hole16TextBox"
        Me.Hole16TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole16TextBox.TabIndex = 13
        Me.Hole16TextBox.Text = ""
        '
        'Hole15TextBox
        '
        Me.Hole15TextBox.Enabled = False
        Me.Hole15TextBox.Location = New System.Drawing.Point(80, 182)
        Me.Hole15TextBox.Name = "Hole15TextBox"
        Me.Hole15TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole15TextBox.TabIndex = 11
        Me.Hole15TextBox.Text = ""
        '
        'Hole14TextBox
        '
        Me.Hole14TextBox.Enabled = False
        Me.Hole14TextBox.Location = New System.Drawing.Point(80, 153)
        Me.Hole14TextBox.Name = "Hole14TextBox"
        Me.Hole14TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole14TextBox.TabIndex = 9
        Me.Hole14TextBox.Text = ""
        '
        'Hole13TextBox
        '
        Me.Hole13TextBox.Enabled = False
        Me.Hole13TextBox.Location = New System.Drawing.Point(80, 124)
        Me.Hole13TextBox.Name = "Hole13TextBox"
        Me.Hole13TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole13TextBox.TabIndex = 7
        Me.Hole13TextBox.Text = ""
        '
        'Hole12TextBox
        '
        Me.Hole12TextBox.Enabled = False
        Me.Hole12TextBox.Location = New System.Drawing.Point(80, 95)
        Me.Hole12TextBox.Name = "Hole12TextBox"
        Me.Hole12TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole12TextBox.TabIndex = 5
        Me.Hole12TextBox.Text = ""
        '
        'Hole11TextBox
        '
        Me.Hole11TextBox.Enabled = False
        Me.Hole11TextBox.Location = New System.Drawing.Point(80, 66)
        Me.Hole11TextBox.Name = "Hole11TextBox"
        Me.Hole11TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole11TextBox.TabIndex = 3
        Me.Hole11TextBox.Text = ""
        '
        'Hole10TextBox
        '
        Me.Hole10TextBox.Enabled = False
        Me.Hole10TextBox.Location = New System.Drawing.Point(80, 37)
        Me.Hole10TextBox.Name = "Hole10TextBox"
        Me.Hole10TextBox.Size = New System.Drawing.Size(40, 21)
        Me.Hole10TextBox.TabIndex = 1
        Me.Hole10TextBox.Text = ""
        '
        'EnterScoreButton
        '
        Me.EnterScoreButton.Location = New System.Drawing.Point(128, 504)
        Me.EnterScoreButton.Name = "EnterScoreButton"
        Me.EnterScoreButton.TabIndex = 9
        Me.EnterScoreButton.Text = "&Enter Scores"
        Me.EnterScoreButton.Visible = False
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(254, 504)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.TabIndex = 11
        Me.ClearButton.Text = "&Clear"
        Me.ClearButton.Visible = False
        '
        'FrontNineRadioButton
        '
        Me.FrontNineRadioButton.Checked = True
        Me.FrontNineRadioButton.Location = New System.Drawing.Point(92, 456)
        Me.FrontNineRadioButton.Name = "FrontNineRadioButton"
        Me.FrontNineRadioButton.Size = New System.Drawing.Size(84, 24)
        Me.FrontNineRadioButton.TabIndex = 6
        Me.FrontNineRadioButton.TabStop = True
        Me.FrontNineRadioButton.Text = "F&ront Nine"
        Me.FrontNineRadioButton.Visible = False
        '
        'BackNineRadioButton
        '
        Me.BackNineRadioButton.Location = New System.Drawing.Point(206, 456)
        Me.BackNineRadioButton.Name = "BackNineRadioButton"
        Me.BackNineRadioButton.Size = New System.Drawing.Size(80, 24)
        Me.BackNineRadioButton.TabIndex = 7
        Me.BackNineRadioButton.Text = "Bac&k Nine"
        Me.BackNineRadioButton.Visible = False
        '
        'BothRadioButton
        '
        Me.BothRadioButton.Location = New System.Drawing.Point(316, 456)
        Me.BothRadioButton.Name = "BothRadioButton"
        Me.BothRadioButton.Size = New System.Drawing.Size(48, 24)
        Me.BothRadioButton.TabIndex = 8
        Me.BothRadioButton.Text = "Bo&th"
        Me.BothRadioButton.Visible = False
        '
        'GolfScorekeeperMainMenu
        '
        Me.GolfScorekeeperMainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FileMenuItem, Me.AboutMenuItem})
        '
        'FileMenuItem
        '
        Me.FileMenuItem.Index = 0
        Me.FileMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FileNewMenuItem, Me.FileOpenMenuItem, Me.FileScoresMenuItem, Me.FileSeparator, Me.FileExitMenuItem})
        Me.FileMenuItem.Text = "&File"
        '
        'FileNewMenuItem
        '
        Me.FileNewMenuItem.Index = 0
        Me.FileNewMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.FileNewMenuItem.Text = "&New"
        '
        'FileOpenMenuItem
        '
        Me.FileOpenMenuItem.Index = 1
        Me.FileOpenMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.FileOpenMenuItem.Text = "&Open"
        '
        'FileScoresMenuItem
        '
        Me.FileScoresMenuItem.Index = 2
        Me.FileScoresMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlV
        Me.FileScoresMenuItem.Text = "&View Top Scores"
        '
        'FileSeparator
        '
        Me.FileSeparator.Index = 3
        Me.FileSeparator.Text = "-"
        '
        'FileExitMenuItem
        '
        Me.FileExitMenuItem.Index = 4
        Me.FileExitMenuItem.Text = "E&xit"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Index = 1
        Me.AboutMenuItem.Text = "&About"
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(216, 24)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(0, 14)
        Me.NameLabel.TabIndex = 13
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NameLabel.Visible = False
        '
        'CourseLabel
        '
        Me.CourseLabel.AutoSize = True
        Me.CourseLabel.Location = New System.Drawing.Point(216, 56)
        Me.CourseLabel.Name = "CourseLabel"
        Me.CourseLabel.Size = New System.Drawing.Size(0, 14)
        Me.CourseLabel.TabIndex = 14
        Me.CourseLabel.Visible = False
        '
        'GolfScorekeeperOpenFileDialog
        '
        Me.GolfScorekeeperOpenFileDialog.DefaultExt = "golf"
        Me.GolfScorekeeperOpenFileDialog.Filter = "Golf Scores (*.golf)|*.golf"
        '
        'GolfScorekeeperSaveFileDialog
        '
        Me.GolfScorekeeperSaveFileDialog.DefaultExt = "golf"
        Me.GolfScorekeeperSaveFileDialog.Filter = "Golf Scores (*.golf)|*.golf"
        Me.GolfScorekeeperSaveFileDialog.Title = "New"
        '
        'ScorekeeperForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(456, 543)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CourseLabel, Me.NameLabel, Me.BothRadioButton, Me.BackNineRadioButton, Me.FrontNineRadioButton, Me.ClearButton, Me.EnterScoreButton, Me.BackNineGroupBox, Me.FrontNineGroupBox, Me.IdCourseLabel, Me.IdNameLabel})
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.GolfScorekeeperMainMenu
        Me.Name = "ScorekeeperForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Golf Scorekeeper"
        Me.FrontNineGroupBox.ResumeLayout(False)
        Me.BackNineGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
