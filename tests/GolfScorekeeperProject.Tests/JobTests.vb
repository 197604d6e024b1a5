''' <summary>One short test for each job of ../shared/JOBS.md, through the program's own forms and menus.</summary>
Public Class JobTests

    ''' <summary>
    ''' A saved .golf file as the tests expect it: name, course, the eighteen hole scores, then the
    ''' front, back and course totals; nine 4s give 36, nine 5s give 45, and 36 + 45 = 81.
    ''' </summary>
    Private Shared ReadOnly SavedRound As String() = {"Ann", "Pine Hills", "4", "4", "4", "4", "4", "4", "4", "4", "4", "5", "5", "5", "5", "5", "5", "5", "5", "5", "36", "45", "81"}

    <Fact>
    Public Sub StartShowsTheMenusWithEveryOtherControlHidden()
        Using form = StartProgram()
            Assert.Equal("Golf Scorekeeper", form.Text)
            Assert.Equal({"&File", "&About"}, form.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text))
            ' Only the form's direct children are checked, so the menus show while every top-level
            ' control is hidden.
            Assert.DoesNotContain(form.Controls.Cast(Of Control)(), Function(c) c.Visible)
            ' Though still hidden, the front-nine boxes start enabled and the back-nine boxes
            ' disabled, as if the front nine were already chosen.
            Assert.True(form.Hole1TextBox.Enabled)
            Assert.False(form.Hole10TextBox.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NewFileWritesTheNameAndCourseAndShowsTheEntryControls()
        Using form = StartProgram()
            Dim path = TempGolfFile()
            ' NewFile arms the answers for the save dialog and the entry dialog before its click,
            ' since each modal dialog blocks the click that opens it.
            NewFile(form, path, "Ann", "Pine Hills")

            ' A new file holds only the two header lines; scores are written only when a round is
            ' entered.
            Assert.Equal({"Ann", "Pine Hills"}, File.ReadAllLines(path))
            Assert.Equal("Ann", form.NameLabel.Text)
            Assert.Equal("Pine Hills", form.CourseLabel.Text)
            Assert.True(form.EnterScoreButton.Visible AndAlso form.FrontNineRadioButton.Checked)
            Assert.True(form.Hole9TextBox.Visible AndAlso form.Hole9TextBox.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OpenFileShowsItsNameAndCourseWithEmptyHoleBoxes()
        Using form = StartProgram()
            form.BackNineRadioButton.Checked = True
            ' The back nine and a hole 10 score are set first, so the test can show that opening
            ' resets both.
            form.Hole10TextBox.Text = "5"
            OpenFile(form, SavedRound)

            Assert.Equal("Ann", form.NameLabel.Text)
            Assert.Equal("Pine Hills", form.CourseLabel.Text)
            ' Opening loads the name and course but not the saved hole scores, and returns the
            ' form to the front nine.
            Assert.Equal("", form.Hole10TextBox.Text)
            Assert.True(form.FrontNineRadioButton.Checked AndAlso form.EnterScoreButton.Visible)
            Assert.False(form.Hole10TextBox.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingANineEnablesItsBoxesAndEmptiesTheOther()
        Using form = StartProgram()
            OpenFile(form, "Ann", "Pine Hills")
            form.Hole1TextBox.Text = "4"
            ' Both enables every box and keeps what the front nine already holds.
            form.BothRadioButton.PerformClick()
            Assert.True(form.Hole1TextBox.Enabled AndAlso form.Hole10TextBox.Enabled)
            Assert.Equal("4", form.Hole1TextBox.Text)

            form.Hole10TextBox.Text = "5"
            ' Back nine empties and disables the front boxes but keeps the score in hole 10.
            form.BackNineRadioButton.PerformClick()
            Assert.False(form.Hole1TextBox.Enabled)
            Assert.True(form.Hole10TextBox.Enabled)
            Assert.Equal({"", "5"}, {form.Hole1TextBox.Text, form.Hole10TextBox.Text})

            form.Hole1TextBox.Text = "4"
            form.FrontNineRadioButton.PerformClick()
            Assert.True(form.Hole1TextBox.Enabled)
            Assert.False(form.Hole10TextBox.Enabled)
            Assert.Equal({"4", ""}, {form.Hole1TextBox.Text, form.Hole10TextBox.Text})
        End Using
    End Sub

    <Fact>
    Public Sub OnlyDigitsAndBackspaceReachAHoleBox()
        Using form = StartProgram()
            OpenFile(form, "Ann", "Pine Hills")
            ' Trace: 4 gives "4", x is dropped, 5 gives "45", backspace removes the 5, and 7 gives
            ' "47".
            TypeKeys(form.Hole1TextBox, "4x5" & ChrW(Keys.Back) & "7")
            Assert.Equal("47", form.Hole1TextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBoxesAndStartsOnTheSelectedNine()
        Using form = StartProgram()
            OpenFile(form, "Ann", "Pine Hills")
            form.BackNineRadioButton.PerformClick()
            form.Hole10TextBox.Text = "5"
            form.Hole1TextBox.Text = "4"
            ' Clear keeps the chosen back nine and puts focus on its first box, hole 10.
            form.ClearButton.PerformClick()

            Assert.Equal({"", ""}, {form.Hole1TextBox.Text, form.Hole10TextBox.Text})
            Assert.False(form.Hole1TextBox.Enabled)
            Assert.True(form.Hole10TextBox.Enabled)
            Assert.Same(form.Hole10TextBox, form.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub EnterARoundKeepsTheBestScoreOfEachHole()
        Using form = StartProgram()
            Dim path = TempGolfFile()
            NewFile(form, path, "Ann", "Pine Hills")
            form.BothRadioButton.PerformClick()
            ' Skip(2).Take(18) are the eighteen hole scores of SavedRound, typed into holes 1 to
            ' 18.
            TypeScores(form, 1, SavedRound.Skip(2).Take(18).ToArray())
            Dim first = BestScoresFrom(AddressOf form.EnterScoreButton.PerformClick)
            Assert.Equal(SavedRound, File.ReadAllLines(path))
            ' With no saved scores yet, every score of the first round is a best score and is
            ' shown bold.
            Assert.True(first.Hole18Label.Font.Bold AndAlso first.CourseTotalLabel.Font.Bold)

            ' Hole 1 lower, hole 2 equal, hole 3 higher; hole 10 lower, so the back nine and the course improve.
            TypeScores(form, 1, "3", "4", "5")
            ' The other boxes still hold the first round's scores, so this second round is
            ' complete.
            TypeScores(form, 10, "4")
            Dim second = BestScoresFrom(AddressOf form.EnterScoreButton.PerformClick)

            ' Totals come from the entered round, not from sums of the kept holes: the front nine
            ' gives 3+4+5+6*4 = 36, which only equals the saved 36, so it stays even though the
            ' kept holes add to 35; the back nine gives 4+8*5 = 44, which beats 45, and the course
            ' total of 80 beats 81.
            Assert.Equal({"Ann", "Pine Hills", "3", "4", "4", "4", "4", "4", "4", "4", "4", "4", "5", "5", "5", "5", "5", "5", "5", "5", "36", "44", "80"}, File.ReadAllLines(path))
            Assert.True(second.Hole1Label.Font.Bold AndAlso second.IdHole1Label.Font.Bold)
            ' Equal and higher scores keep the saved value and are not bold.
            Assert.False(second.Hole2Label.Font.Bold OrElse second.Hole3Label.Font.Bold OrElse second.FrontTotalLabel.Font.Bold)
            Assert.True(second.BackTotalLabel.Font.Bold AndAlso second.CourseTotalLabel.Font.Bold)
        End Using
    End Sub

    <Fact>
    Public Sub ViewTopScoresShowsTheSavedScoresAndWritesNothing()
        Using form = StartProgram()
            Dim path = OpenFile(form, SavedRound)
            ' The scores menu item shows the saved scores without entering a round, so nothing is
            ' bold and the file is unchanged.
            Dim best = BestScoresFrom(AddressOf form.FileScoresMenuItem.PerformClick)

            Assert.Equal({"4", "5", "36", "45", "81"}, {best.Hole1Label.Text, best.Hole18Label.Text, best.FrontTotalLabel.Text, best.BackTotalLabel.Text, best.CourseTotalLabel.Text})
            Assert.False(best.Hole1Label.Font.Bold)
            Assert.Equal(SavedRound, File.ReadAllLines(path))
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutDialogAndOkClosesIt()
        Using form = StartProgram()
            Dim about As AboutForm = Nothing
            ' This is armed before the click, since the modal About dialog blocks PerformClick
            ' until the answer clicks OK.
            WhenOpen(Function(f) TypeOf f Is AboutForm, Sub(f)
                                                            about = CType(f, AboutForm)
                                                            Accept(f)
                                                        End Sub)
            form.AboutMenuItem.PerformClick()

            Assert.Equal("Golf Scorekeeper", about.ProgramNameLabel.Text)
            Assert.Contains(about.ProgramLogoPictureBox, about.Controls.Cast(Of Control)())
            Assert.NotEqual("", about.AuthorLabel.Text)
            Assert.False(about.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' No Using here: Exit itself disposes the form, which also stops the message answerer that
        ' StartProgram set up.
        Dim form = StartProgram()
        form.FileExitMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
