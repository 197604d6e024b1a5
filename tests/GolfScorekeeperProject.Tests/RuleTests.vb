''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Public Sub NameAndCourseEntryKeepsTheDialogOpenUntilBothBoxesAreFilled()
        Using form = StartProgram()
            Dim stayedOpen As Boolean
            AnswerFileDialog(TempGolfFile())
            WhenOpen(Function(f) TypeOf f Is NameCourseForm,
                     Sub(f)
                         Dim entry = CType(f, NameCourseForm)
                         entry.NameTextBox.Text = "Ann"
                         ' Only the name is filled, so OK shows the message, which StartProgram's
                         ' answerer dismisses, and the dialog stays open; Visible is read while
                         ' the dialog is still up.
                         entry.OKButton.PerformClick()
                         stayedOpen = entry.Visible
                         entry.CourseTextBox.Text = "Pine Hills"
                         ' With both boxes filled, the same dialog now accepts.
                         Accept(entry)
                     End Sub)
            form.FileNewMenuItem.PerformClick()

            Assert.Equal({"You must fill in both of the text boxes."}, Messages)
            Assert.True(stayedOpen)
            Assert.Equal("Pine Hills", form.CourseLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelledFileDialogsChangeNothing()
        Using form = StartProgram()
            Dim asked As Boolean
            ' This is armed only to record whether the entry dialog ever opens; it never fires
            ' here, so it is disposed by hand below.
            Dim entry = WhenOpen(Function(f) TypeOf f Is NameCourseForm, Sub(f)
                                                                             asked = True
                                                                             f.Close()
                                                                         End Sub)
            ' Each file dialog needs its own one-shot answer, armed before the click that opens
            ' it.
            AnswerFileDialog(Nothing)
            form.FileNewMenuItem.PerformClick()
            AnswerFileDialog(Nothing)
            form.FileOpenMenuItem.PerformClick()
            entry.Dispose()

            Assert.False(asked)
            ' The name label stays hidden, so neither cancelled dialog changed the form.
            Assert.False(form.IdNameLabel.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EnterScoresWithAnEmptyBoxOfTheSelectedNinesShowsOneMessageAndNoBestScores()
        Using form = StartProgram()
            Dim path = OpenFile(form, "Ann", "Pine Hills")
            ' Holes 5 and 9 of the selected front nine are left empty.
            TypeScores(form, 1, "4", "4", "4", "4", "", "4", "4", "4", "")
            Dim frontMissing = BestScoresFrom(AddressOf form.EnterScoreButton.PerformClick)
            TypeScores(form, 5, "4")
            TypeScores(form, 9, "4")
            ' The front gaps are now filled, but Both adds the back nine, whose boxes are empty.
            form.BothRadioButton.PerformClick()
            Dim backMissing = BestScoresFrom(AddressOf form.EnterScoreButton.PerformClick)

            Assert.Null(frontMissing)
            Assert.Null(backMissing)
            ' Each click gives one message and no Best Scores form, and the file keeps only its
            ' two header lines.
            Assert.Equal({"You did not fill in all of the scores.", "You did not fill in all of the scores."}, Messages)
            Assert.Equal({"Ann", "Pine Hills"}, File.ReadAllLines(path))
        End Using
    End Sub

    <Fact>
    Public Sub ViewTopScoresWithNoFileOpenShowsAMessage()
        Using form = StartProgram()
            ' Without an open file, the scores item shows a message instead of the Best Scores
            ' form.
            Assert.Null(BestScoresFrom(AddressOf form.FileScoresMenuItem.PerformClick))
            Assert.Equal({"There is no file open."}, Messages)
        End Using
    End Sub

    <Fact>
    Public Sub OnlyOneNinePlayedKeepsTheOtherNineAndTheSavedCourseTotal()
        Using form = StartProgram()
            Dim path = OpenFile(form, "Ann", "Pine Hills", "4", "4", "4", "4", "4", "4", "4", "4", "4", "5", "5", "5", "5", "5", "5", "5", "5", "5", "36", "45", "81")
            form.BackNineRadioButton.PerformClick()
            ' Only the back nine is played: nine 3s give 27, which beats the saved 45.
            TypeScores(form, 10, "3", "3", "3", "3", "3", "3", "3", "3", "3")
            Dim best = BestScoresFrom(AddressOf form.EnterScoreButton.PerformClick)

            ' The front holes and the 36 stay as saved, and the course total stays 81 rather than
            ' becoming 36 + 27 = 63, since no whole course was played.
            Assert.Equal({"Ann", "Pine Hills", "4", "4", "4", "4", "4", "4", "4", "4", "4", "3", "3", "3", "3", "3", "3", "3", "3", "3", "36", "27", "81"}, File.ReadAllLines(path))
            Assert.True(best.BackTotalLabel.Font.Bold)
            Assert.False(best.CourseTotalLabel.Font.Bold OrElse best.Hole1Label.Font.Bold)
        End Using
    End Sub

    <Fact>
    Public Sub ASavedNineThatIsEmptyIsTakenWholeInBold()
        Using form = StartProgram()
            Dim path = TempGolfFile()
            NewFile(form, path, "Ann", "Pine Hills")
            TypeScores(form, 1, "4", "4", "4", "4", "4", "4", "4", "4", "4")
            ' Only the front nine is entered, so nothing is saved for the back nine; the returned
            ' form is not needed.
            BestScoresFrom(AddressOf form.EnterScoreButton.PerformClick)
            form.BothRadioButton.PerformClick()
            ' Both keeps the front 4s in their boxes, so this round is complete: the back nine
            ' gives 9 * 6 = 54 and the course 36 + 54 = 90.
            TypeScores(form, 10, "6", "6", "6", "6", "6", "6", "6", "6", "6")
            Dim best = BestScoresFrom(AddressOf form.EnterScoreButton.PerformClick)

            Assert.Equal({"Ann", "Pine Hills", "4", "4", "4", "4", "4", "4", "4", "4", "4", "6", "6", "6", "6", "6", "6", "6", "6", "6", "36", "54", "90"}, File.ReadAllLines(path))
            ' Nothing was saved for the back nine, so its high 6s are all taken and shown bold,
            ' along with the back and course totals.
            Assert.True(best.Hole10Label.Font.Bold AndAlso best.IdHole18Label.Font.Bold AndAlso best.BackTotalLabel.Font.Bold AndAlso best.CourseTotalLabel.Font.Bold)
            ' The front 4s only equal the saved ones, so they and the front total stay plain.
            Assert.False(best.Hole1Label.Font.Bold OrElse best.FrontTotalLabel.Font.Bold)
        End Using
    End Sub

End Class
