Option Strict On

Imports System.IO

''' <summary>
''' Main window. Everything but the menu starts hidden and is shown by File New or File Open; the
''' back nine boxes start disabled to match the checked Front Nine button.
''' </summary>
Public Class ScorekeeperForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Main Procedure "

    'The main method for Golf Scorekeeper
    <STAThread()> _
    Public Shared Sub Main()

        'Show the Golf Scorekeeper form
        Application.Run(New ScorekeeperForm)

    End Sub

#End Region

#Region " ClearButton_Click Procedure "

    'Clears data the from text boxes
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        
        'Declare variables
        Dim ctrControl As Control

        'Clear all of the old scores from the text boxes in the front nine group box
        For Each ctrControl In FrontNineGroupBox.Controls
            If TypeOf ctrControl Is TextBox Then
                ctrControl.Text = ""
            End If
        Next

        'Clear all of the old scores from the text boxes in the back nine gropu box
        For Each ctrControl In BackNineGroupBox.Controls
            If TypeOf ctrControl Is TextBox Then
                ctrControl.Text = ""
            End If
        Next

        'Disable/Enable text boxes according to which radio button is selected at the time
        If FrontNineRadioButton.Checked Then
            ' Exactly one radio button is checked, so exactly one of the three blocks below sets
            ' the enabled state.
            For Each ctrControl In FrontNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = True
                End If
            Next
            For Each ctrControl In BackNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = False
                End If
            Next
        End If
        If BackNineRadioButton.Checked Then
            For Each ctrControl In FrontNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = False
                End If
            Next
            For Each ctrControl In BackNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = True
                End If
            Next
        End If
        If BothRadioButton.Checked Then
            For Each ctrControl In FrontNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = True
                End If
            Next
            For Each ctrControl In BackNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = True
                End If
            Next
        End If

        'Set the focus on the first text box on the selected nine or both nines
        If FrontNineRadioButton.Checked Or BothRadioButton.Checked Then
            ' With Both selected, entry starts on hole 1.
            Hole1TextBox.Focus()
        Else
            Hole10TextBox.Focus()
        End If

    End Sub

#End Region

#Region " FrontNineRadioButton_Click Procedure "

    'Sets up the program to enter scores into the text boxes on the front nine
    Private Sub FrontNineRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontNineRadioButton.Click


        'Disable text boxes in back nine group box and enable text boxes in front nine group box
        Dim ctrControl As Control
        For Each ctrControl In FrontNineGroupBox.Controls
            If TypeOf ctrControl Is TextBox Then
                ctrControl.Enabled = True
            End If
        Next
        For Each ctrControl In BackNineGroupBox.Controls
            If TypeOf ctrControl Is TextBox Then
                ctrControl.Enabled = False
            End If
        Next

        'Clear extraneous text from back nine text boxes
        Hole10TextBox.Text = ""
        ' The back nine boxes are emptied so no leftover digits reach the back nine total, which
        ' sums every back nine box.
        Hole11TextBox.Text = ""
        Hole12TextBox.Text = ""
        Hole13TextBox.Text = ""
        Hole14TextBox.Text = ""
        Hole15TextBox.Text = ""
        Hole16TextBox.Text = ""
        Hole17TextBox.Text = ""
        Hole18TextBox.Text = ""

    End Sub

#End Region

#Region " BackNineRadioButton_Click Procedure "

    'Sets up the program to enter scores into the text boxes on the back nine
    Private Sub BackNineRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackNineRadioButton.Click

        'Disable text boxes in front nine group box and enable text boxes in back group box
        Dim ctrControl As Control
        For Each ctrControl In FrontNineGroupBox.Controls
            If TypeOf ctrControl Is TextBox Then
                ctrControl.Enabled = False
            End If
        Next
        For Each ctrControl In BackNineGroupBox.Controls
            If TypeOf ctrControl Is TextBox Then
                ctrControl.Enabled = True
            End If
        Next

        'Clear extraneous text from front nine text boxes
        Hole1TextBox.Text = ""
        ' The front nine boxes are emptied so no leftover digits reach the front nine total, which
        ' sums every front nine box.
        Hole2TextBox.Text = ""
        Hole3TextBox.Text = ""
        Hole4TextBox.Text = ""
        Hole5TextBox.Text = ""
        Hole6TextBox.Text = ""
        Hole7TextBox.Text = ""
        Hole8TextBox.Text = ""
        Hole9TextBox.Text = ""

    End Sub

#End Region

#Region " BothRadioButton_Click Procedure "

    'Sets up the program to enter scores into the text boxes on both nines
    Private Sub BothRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothRadioButton.Click

        'Enable text boxes in front and back nine group boxes
        Dim ctrControl As Control
        ' Nothing is cleared here, so scores already typed in either nine stay.
        For Each ctrControl In FrontNineGroupBox.Controls
            If TypeOf ctrControl Is TextBox Then
                ctrControl.Enabled = True
            End If
        Next
        For Each ctrControl In BackNineGroupBox.Controls
            If TypeOf ctrControl Is TextBox Then
                ctrControl.Enabled = True
            End If
        Next

    End Sub

#End Region

#Region " EnterScoreButton_Click Procedure "

    'Checks to see if all of the text boxes have scores entered into them and then hides the user input text box controls to display the top scores
    Private Sub EnterScoreButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterScoreButton.Click

        'Declare variables
        Dim blnError As Boolean
        Dim ctrControl As Control
        Dim intCount As Integer
        Dim frmBestScores As BestScoresForm

        'See if you need to check the text boxes for the front nine
        If FrontNineRadioButton.Checked Or BothRadioButton.Checked Then

            'Loop through the text boxes on the front nine group box and check to see if data has been entered or not
            For Each ctrControl In FrontNineGroupBox.Controls
                ' The group boxes also hold the hole labels, whose text is never empty, so only an
                ' empty text box fails this test. Disabled boxes would fail too, which is why only
                ' the selected nine is checked.
                If ctrControl.Text = "" Then
                    ' The flag keeps this to one message per click however many boxes are empty.
                    If blnError = False Then
                        MessageBox.Show("You did not fill in all of the scores.", "Golf Scorekeeper", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        blnError = True
                    End If
                End If
            Next

        End If

        'See if you need to check the text boxes for the back nine
        If BackNineRadioButton.Checked Or BothRadioButton.Checked Then

            'Loop through the text boxes on the back nine group box and check to see if data has been entered or not
            If blnError = False Then
                ' The back nine is checked only if the front nine passed, so the message still
                ' appears at most once.
                For Each ctrControl In BackNineGroupBox.Controls
                    If ctrControl.Text = "" Then
                        If blnError = False Then
                            MessageBox.Show("You did not fill in all of the scores.", "Golf Scorekeeper", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            blnError = True
                        End If
                    End If
                Next
            End If

        End If

        'If there is not an error, then
        If blnError = False Then
            ' Indexes 0 to 17 hold holes 1 to 18, 18 holds the front nine total, 19 the back nine
            ' total and 20 the round. All eighteen boxes are copied whatever nine is selected;
            ' boxes of the unselected nine have been cleared, so Val counts them as 0.
            SharedClass.strScores(0) = Hole1TextBox.Text
            SharedClass.strScores(1) = Hole2TextBox.Text
            SharedClass.strScores(2) = Hole3TextBox.Text
            SharedClass.strScores(3) = Hole4TextBox.Text
            SharedClass.strScores(4) = Hole5TextBox.Text
            SharedClass.strScores(5) = Hole6TextBox.Text
            SharedClass.strScores(6) = Hole7TextBox.Text
            SharedClass.strScores(7) = Hole8TextBox.Text
            SharedClass.strScores(8) = Hole9TextBox.Text
            SharedClass.strScores(9) = Hole10TextBox.Text
            SharedClass.strScores(10) = Hole11TextBox.Text
            SharedClass.strScores(11) = Hole12TextBox.Text
            SharedClass.strScores(12) = Hole13TextBox.Text
            SharedClass.strScores(13) = Hole14TextBox.Text
            SharedClass.strScores(14) = Hole15TextBox.Text
            SharedClass.strScores(15) = Hole16TextBox.Text
            SharedClass.strScores(16) = Hole17TextBox.Text
            SharedClass.strScores(17) = Hole18TextBox.Text
            ' The three totals are reset to empty before summing because Val("") is 0, so each sum
            ' starts from zero and totals from an earlier click are not carried into this round.
            SharedClass.strScores(18) = ""
            SharedClass.strScores(19) = ""
            SharedClass.strScores(20) = ""

            'Add together the front nine holes, back nine holes, and the total scores for the round
            For intCount = 0 To 8
                SharedClass.strScores(18) = CStr(Val(SharedClass.strScores(18)) + Val(SharedClass.strScores(intCount)))
            Next
            For intCount = 9 To 17
                SharedClass.strScores(19) = CStr(Val(SharedClass.strScores(19)) + Val(SharedClass.strScores(intCount)))
            Next
            ' For example, front holes 4,5,3,4,4,5,3,4,4 give 36 at index 18, back holes summing
            ' to 40 give 40 at index 19, and the round here is 76.
            SharedClass.strScores(20) = CStr(Val(SharedClass.strScores(18)) + Val(SharedClass.strScores(19)))

            frmBestScores = New BestScoresForm
            frmBestScores.ShowDialog()

        End If

    End Sub

#End Region

#Region " TextBox_KeyPress Procedure "

    'Ensures that only digits are entered into the Hole Score text boxes
    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Hole1TextBox.KeyPress, Hole2TextBox.KeyPress, Hole3TextBox.KeyPress, Hole4TextBox.KeyPress, Hole5TextBox.KeyPress, Hole6TextBox.KeyPress, Hole7TextBox.KeyPress, Hole8TextBox.KeyPress, Hole9TextBox.KeyPress, Hole10TextBox.KeyPress, Hole11TextBox.KeyPress, Hole12TextBox.KeyPress, Hole13TextBox.KeyPress, Hole14TextBox.KeyPress, Hole15TextBox.KeyPress, Hole16TextBox.KeyPress, Hole17TextBox.KeyPress, Hole18TextBox.KeyPress
        ' Setting Handled to True drops the key, so any character outside 0 to 9 never reaches the
        ' box.
        If CStr(e.KeyChar) < "0" Or CStr(e.KeyChar) > "9" Then
            ' Chr(Keys.Back) is the backspace character; without this exemption a typed digit
            ' could not be erased.
            If e.KeyChar <> Microsoft.VisualBasic.Chr(Keys.Back) Then
                e.Handled = True
            End If
        End If
    End Sub

#End Region

#Region " FileNewMenuItem_Click Procedure "

    'Launches a savefiledialog box from which the user chooses a name, saves a new file, and enter score data for a new round of golf
    Private Sub FileNewMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileNewMenuItem.Click

        'Launch GolfScorekeeperSaveFileDialog
        GolfScorekeeperSaveFileDialog.FileName = ""
        ' FileName was cleared just above, so a cancelled dialog leaves it empty and the test
        ' below treats that as cancel; the dialog result itself is not read.
        GolfScorekeeperSaveFileDialog.ShowDialog()

        Dim ctrControl As Control
        Dim frmNameCourse As NameCourseForm
        Dim swFileOpen As StreamWriter

        'Save the new file to disk unless the user clicked cancel
        If GolfScorekeeperSaveFileDialog.FileName <> "" Then

            'Set the file name
            SharedClass.strFileName = GolfScorekeeperSaveFileDialog.FileName

            'Launch NameCourseForm
            frmNameCourse = New NameCourseForm
            ' A form shown with ShowDialog is not disposed when it closes, so its text boxes can
            ' still be read below.
            frmNameCourse.ShowDialog()

            'Save the file
            swFileOpen = File.CreateText(SharedClass.strFileName)
            ' The file holds the name on the first line and the course on the second;
            ' FileOpenMenuItem_Click reads them back in that order. CreateText overwrites an
            ' existing file of the same name.
            swFileOpen.WriteLine(frmNameCourse.NameTextBox.Text)
            swFileOpen.WriteLine(frmNameCourse.CourseTextBox.Text)
            ' Closing flushes the writer; without it the lines may not reach the disk.
            swFileOpen.Close()

            'Show name and course text labels and put data in them
            NameLabel.Text = frmNameCourse.NameTextBox.Text
            CourseLabel.Text = frmNameCourse.CourseTextBox.Text

            'Clear out front nine and back nine text boxes
            Hole1TextBox.Text = ""
            Hole2TextBox.Text = ""
            Hole3TextBox.Text = ""
            Hole4TextBox.Text = ""
            Hole5TextBox.Text = ""
            Hole6TextBox.Text = ""
            Hole7TextBox.Text = ""
            Hole8TextBox.Text = ""
            Hole9TextBox.Text = ""
            Hole10TextBox.Text = ""
            Hole11TextBox.Text = ""
            Hole12TextBox.Text = ""
            Hole13TextBox.Text = ""
            Hole14TextBox.Text = ""
            Hole15TextBox.Text = ""
            Hole16TextBox.Text = ""
            Hole17TextBox.Text = ""
            Hole18TextBox.Text = ""

            'Start user input on front ninem enable text boxes on front nine group box, disable those on back nine
            FrontNineRadioButton.Checked = True
            ' Setting Checked in code does not raise the radio button's Click event, so the
            ' enabling done by FrontNineRadioButton_Click has to be repeated here.
            For Each ctrControl In FrontNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = True
                End If
            Next
            For Each ctrControl In BackNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = False
                End If
            Next

            'Show all of the hidden controls
            For Each ctrControl In Controls
                ' Only the form's top-level controls are walked; the hole boxes and labels inside
                ' the group boxes were never hidden and appear with their group box. IdNameLabel
                ' becoming visible is what FileScoresMenuItem_Click takes as an open file.
                ctrControl.Visible = True
            Next

        End If

    End Sub

#End Region

#Region " FileOpenMenuItem_Click Procedure "

    'Launches OpenFileDialog and reads previously saved scores into the text boxes for the user to view
    Private Sub FileOpenMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileOpenMenuItem.Click

        'Launch OpenFileDialog
        GolfScorekeeperOpenFileDialog.FileName = ""
        ' FileName was cleared just above, so a cancelled dialog leaves it empty and the test
        ' below skips the read.
        GolfScorekeeperOpenFileDialog.ShowDialog()

        Dim ctrControl As Control
        Dim srFileRead As StreamReader

        'If the user clicked cancel, then don't open the file
        If GolfScorekeeperOpenFileDialog.FileName <> "" Then

            'Set the file name
            SharedClass.strFileName = GolfScorekeeperOpenFileDialog.FileName

            'Read file into labels and textboxes
            srFileRead = File.OpenText(SharedClass.strFileName)
            ' Only the name and course lines are read; the hole boxes are cleared below. A file
            ' with fewer than two lines leaves the matching label empty.
            NameLabel.Text = srFileRead.ReadLine
            CourseLabel.Text = srFileRead.ReadLine
            srFileRead.Close()

            'Clear out front nine and back nine text boxes
            Hole1TextBox.Text = ""
            Hole2TextBox.Text = ""
            Hole3TextBox.Text = ""
            Hole4TextBox.Text = ""
            Hole5TextBox.Text = ""
            Hole6TextBox.Text = ""
            Hole7TextBox.Text = ""
            Hole8TextBox.Text = ""
            Hole9TextBox.Text = ""
            Hole10TextBox.Text = ""
            Hole11TextBox.Text = ""
            Hole12TextBox.Text = ""
            Hole13TextBox.Text = ""
            Hole14TextBox.Text = ""
            Hole15TextBox.Text = ""
            Hole16TextBox.Text = ""
            Hole17TextBox.Text = ""
            Hole18TextBox.Text = ""

            'Enable text boxes on front nine, disable those on back nine
            FrontNineRadioButton.Checked = True
            For Each ctrControl In FrontNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = True
                End If
            Next
            For Each ctrControl In BackNineGroupBox.Controls
                If TypeOf ctrControl Is TextBox Then
                    ctrControl.Enabled = False
                End If
            Next

            'Show all of the hidden controls
            For Each ctrControl In Controls
                ctrControl.Visible = True
            Next

        End If

    End Sub

#End Region

#Region " FileScoresMenuItem_Click Procedure "

    'To view the top scores, you must open a file that has scores in it.  This displays the top scores
    'in the current file that is open (by disabling the text boxes from entering in data)
    Private Sub FileScoresMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileScoresMenuItem.Click

        'You must open a file that has scores in it to view the best scores
        If IdNameLabel.Visible Then
            ' IdNameLabel is hidden at startup and shown only by File New or File Open, so it
            ' serves as the open file test.
            SharedClass.blnEvaluateScores = False
            Dim frmBestScores As BestScoresForm = New BestScoresForm
            frmBestScores.ShowDialog()
        Else
            MessageBox.Show("There is no file open.", "Golf Scorekeeper", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

#End Region

#Region " FileExitMenuItem_Click Procedure "

    'To exit the ScorekeeperForm
    Private Sub FileExitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileExitMenuItem.Click

        Me.Close()

    End Sub

#End Region

#Region " AboutMenuItem_Click Procedure "

    'Launch AboutForm
    Private Sub AboutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuItem.Click

        Dim frmAbout As AboutForm = New AboutForm
        frmAbout.ShowDialog()

    End Sub


#End Region

End Class
