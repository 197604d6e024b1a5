Public Class BestScoresForm

    Private Sub OKButton_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every load of the form. When blnEvaluateScores is False it only shows the saved best
    ''' scores. Otherwise it merges the new round in SharedClass.strScores with the saved scores,
    ''' shows the result, and rewrites the file. The file at SharedClass.strFileName must already
    ''' exist, because OpenText fails on a missing file.
    ''' </summary>
    Private Sub BestScoresForm_Load(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles Me.Load
        'this is the event for the Best_Score form load
        Dim arrLines(20) As String
        'this array will hold every score line of the open .golf file
        Dim StreamReaderFile As IO.StreamReader 'reads the information from textfile

        StreamReaderFile = IO.File.OpenText(SharedClass.strFileName)
        'the open text method opens the file named in SharedClass.strFileName for reading

        StreamReaderFile.ReadLine()
        ' The file layout is one line for the name, one for the course, then 18 hole scores, the
        ' front total, the back total and the course total. These first two lines are skipped here
        ' and read again before the file is rewritten.
        StreamReaderFile.ReadLine()

        For intCount As Integer = 0 To 20
            ' ReadLine returns Nothing past the end of the file. In VB a Nothing string compares
            ' equal to "", so a short file looks the same as empty saved scores to the checks
            ' below.
            arrLines(intCount) = StreamReaderFile.ReadLine()
        Next
        'this loop goes through the .golf file and puts each
        'line into an element of the array

        StreamReaderFile.Close()
        'this method closes the file

        'the if statement checks to see if you are trying to evaluate 'new
        'scores or just want to see the best scores from your file
        If SharedClass.blnEvaluateScores = False Then
            ' This flag is only ever set to True in this method, so every later load of this form
            ' goes into the merge branch.
            SharedClass.blnEvaluateScores = True
            'sets the boolean variable blnEvaluateScores to true.  This will
            'not allow the program to then evaluate the array with itself

            Hole1Label.Text = arrLines(0)
            ' In display-only mode nothing is compared and no font is changed. Labels show the
            ' file text exactly, including empty lines.
            Hole2Label.Text = arrLines(1)
            Hole3Label.Text = arrLines(2)
            Hole4Label.Text = arrLines(3)
            Hole5Label.Text = arrLines(4)
            Hole6Label.Text = arrLines(5)
            Hole7Label.Text = arrLines(6)
            Hole8Label.Text = arrLines(7)
            Hole9Label.Text = arrLines(8)
            Hole10Label.Text = arrLines(9)
            Hole11Label.Text = arrLines(10)
            Hole12Label.Text = arrLines(11)
            Hole13Label.Text = arrLines(12)
            Hole14Label.Text = arrLines(13)
            Hole15Label.Text = arrLines(14)
            Hole16Label.Text = arrLines(15)
            Hole17Label.Text = arrLines(16)
            Hole18Label.Text = arrLines(17)
            'this prints the words in elements 0-17 of the array (the scores
            'for each hole) to the labels which display the scores on the 
            'best score form

            FrontTotalLabel.Text = arrLines(18)
            ' The saved totals are shown as stored. They are not recalculated from the hole
            ' labels.
            BackTotalLabel.Text = arrLines(19)
            CourseTotalLabel.Text = arrLines(20)
            'prints the words in elements 18-20 of the array (the total
            'scores for each nine) to the labels which display the total 
            'scores on the best score form

        Else
            'the following if statements will execute if you arived to the
            'best score screen from the score entering screen and want to 
            'display the best scores for all 18 holes on the best score
            'screen combining your best scores with the ones from the file

            If SharedClass.strScores(0) <> "" Then 'the first hole has been evaluated
                'the if statement checks to see whether the first hole has
                'been evaluated which is depended on whether or not the 
                'golfer has entered a score.  If the first hole was evaluated
                'the score in the first hole from the score entering screen
                'is compared with the first hole score from the file

                If CDbl(SharedClass.strScores(0)) < Val(arrLines(0)) Then
                    'if the first hole has been evaluated and the array
                    'value of strScores(0) is less than the array 
                    'value of arrLines(0), the expression strScores
                    'is more appropriate and must be printed to the 
                    'first hole score label.  If this is the case, a different
                    'font must be applied to the label (see below to read 
                    'about why)

                    Hole1Label.Text = SharedClass.strScores(0)
                    'if this expression is true, the value of the array
                    'strScores(0) is printed to the label Hole1Label in 
                    'Best Scores form
                    Hole1Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    ' The caption label is also bolded so the improved row stands out, not just
                    ' the number.
                    IdHole1Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    'this applies a different font so that the golfer will 
                    'be able to tell which scores are the better scores
                Else
                    ' A tie does not count as an improvement. A new 4 against a saved "4" keeps
                    ' the saved text and leaves the font unchanged, so only strictly lower scores
                    ' are shown in bold.
                    Hole1Label.Text = arrLines(0)
                    'if this expression is false, the value from the array
                    'arrLines(0) is printed to the label Hole1Label in the 
                    'Best Scores form
                End If

                ' Only strScores(0) was checked for an empty value, so the rest of the front nine
                ' and strScores(18) must hold numbers whenever hole 1 does, because CDbl does not
                ' accept an empty string.
                If CDbl(SharedClass.strScores(1)) < Val(arrLines(1)) Then
                    Hole2Label.Text = SharedClass.strScores(1)
                    Hole2Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole2Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole2Label.Text = arrLines(1)
                End If

                If CDbl(SharedClass.strScores(2)) < Val(arrLines(2)) Then
                    Hole3Label.Text = SharedClass.strScores(2)
                    Hole3Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole3Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole3Label.Text = arrLines(2)
                End If

                If CDbl(SharedClass.strScores(3)) < Val(arrLines(3)) Then
                    Hole4Label.Text = SharedClass.strScores(3)
                    Hole4Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole4Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole4Label.Text = arrLines(3)
                End If

                If CDbl(SharedClass.strScores(4)) < Val(arrLines(4)) Then
                    Hole5Label.Text = SharedClass.strScores(4)
                    Hole5Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole5Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole5Label.Text = arrLines(4)
                End If

                If CDbl(SharedClass.strScores(5)) < Val(arrLines(5)) Then
                    Hole6Label.Text = SharedClass.strScores(5)
                    Hole6Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole6Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole6Label.Text = arrLines(5)
                End If

                If CDbl(SharedClass.strScores(6)) < Val(arrLines(6)) Then
                    Hole7Label.Text = SharedClass.strScores(6)
                    Hole7Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole7Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole7Label.Text = arrLines(6)
                End If

                If CDbl(SharedClass.strScores(7)) < Val(arrLines(7)) Then
                    Hole8Label.Text = SharedClass.strScores(7)
                    Hole8Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole8Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole8Label.Text = arrLines(7)
                End If

                If CDbl(SharedClass.strScores(8)) < Val(arrLines(8)) Then
                    Hole9Label.Text = SharedClass.strScores(8)
                    Hole9Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole9Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole9Label.Text = arrLines(8)
                End If

                ' Totals are compared on their own and not summed from the best holes. For
                ' example, with saved holes 4 and 5 (total 9) and new holes 5 and 3 (total 8), the
                ' labels end up showing 4 and 3 with a total of 8.
                If CDbl(SharedClass.strScores(18)) < Val(arrLines(18)) Then
                    FrontTotalLabel.Text = SharedClass.strScores(18)
                    FrontTotalLabel.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdFrontTotalLabel.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    FrontTotalLabel.Text = arrLines(18)
                End If

                ' This must come after the comparisons above. Val("") is 0, so no new score is
                ' ever less than an empty saved score, and the comparisons keep the empty file
                ' text. Only hole 1 is checked, on the rule that the front nine is always saved as
                ' a whole.
                If arrLines(0) = "" Then
                    Hole1Label.Text = SharedClass.strScores(0)
                    Hole2Label.Text = SharedClass.strScores(1)
                    Hole3Label.Text = SharedClass.strScores(2)
                    Hole4Label.Text = SharedClass.strScores(3)
                    Hole5Label.Text = SharedClass.strScores(4)
                    Hole6Label.Text = SharedClass.strScores(5)
                    Hole7Label.Text = SharedClass.strScores(6)
                    Hole8Label.Text = SharedClass.strScores(7)
                    Hole9Label.Text = SharedClass.strScores(8)

                    FrontTotalLabel.Text = SharedClass.strScores(18)

                    ' FrontNineGroupBox holds both the score labels and the "Hole n:" caption
                    ' labels, so the whole front nine column turns bold.
                    For Each labelControl As Control In FrontNineGroupBox.Controls
                        labelControl.Font = New Font("Microsoft Sans Serif", _
                           8.0!, FontStyle.Bold)
                    Next

                    FrontTotalLabel.Font = New Font("Microsoft Sans Serif", _
                    8.0!, FontStyle.Bold)

                    IdFrontTotalLabel.Font = New Font("Microsoft Sans Serif", _
                    8.0!, FontStyle.Bold)
                End If
                'The if statement above is only used if the file holds no
                'saved score for the first hole.  In that case the scores
                'from the score screen are printed to the front nine and
                'front total labels without comparing them, and all of
                'these labels are shown in the bold font
            Else
                ' When hole 1 has no new score, the front nine and front total come only from the
                ' file and nothing is shown in bold.
                Hole1Label.Text = arrLines(0)
                Hole2Label.Text = arrLines(1)
                Hole3Label.Text = arrLines(2)
                Hole4Label.Text = arrLines(3)
                Hole5Label.Text = arrLines(4)
                Hole6Label.Text = arrLines(5)
                Hole7Label.Text = arrLines(6)
                Hole8Label.Text = arrLines(7)
                Hole9Label.Text = arrLines(8)

                FrontTotalLabel.Text = arrLines(18)

            End If

            'the code is the same as that above in for the else
            'used in the front 9 front totals.  strScores is
            'compared with elements 9-17 and 19 of arrLines and if the
            'array value from the score screen is better than that of
            'the array value from the file, it is printed to the best
            'score screen

            If SharedClass.strScores(9) <> "" Then 'the tenth hole has been evaluated
                ' Same rule as the front nine: strScores(9) stands for the whole back nine, so
                ' holes 11-18 and strScores(19) must be numeric whenever hole 10 is.
                If CDbl(SharedClass.strScores(9)) < Val(arrLines(9)) Then
                    Hole10Label.Text = SharedClass.strScores(9)
                    Hole10Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole10Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole10Label.Text = arrLines(9)
                End If

                If CDbl(SharedClass.strScores(10)) < Val(arrLines(10)) Then
                    Hole11Label.Text = SharedClass.strScores(10)
                    Hole11Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole11Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole11Label.Text = arrLines(10)
                End If

                If CDbl(SharedClass.strScores(11)) < Val(arrLines(11)) Then
                    Hole12Label.Text = SharedClass.strScores(11)
                    Hole12Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole12Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole12Label.Text = arrLines(11)
                End If

                If CDbl(SharedClass.strScores(12)) < Val(arrLines(12)) Then
                    Hole13Label.Text = SharedClass.strScores(12)
                    Hole13Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole13Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole13Label.Text = arrLines(12)
                End If

                If CDbl(SharedClass.strScores(13)) < Val(arrLines(13)) Then
                    Hole14Label.Text = SharedClass.strScores(13)
                    Hole14Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole14Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole14Label.Text = arrLines(13)
                End If

                If CDbl(SharedClass.strScores(14)) < Val(arrLines(14)) Then
                    Hole15Label.Text = SharedClass.strScores(14)
                    Hole15Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole15Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole15Label.Text = arrLines(14)
                End If

                If CDbl(SharedClass.strScores(15)) < Val(arrLines(15)) Then
                    Hole16Label.Text = SharedClass.strScores(15)
                    Hole16Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole16Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole16Label.Text = arrLines(15)
                End If

                If CDbl(SharedClass.strScores(16)) < Val(arrLines(16)) Then
                    Hole17Label.Text = SharedClass.strScores(16)
                    Hole17Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole17Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole17Label.Text = arrLines(16)
                End If

                If CDbl(SharedClass.strScores(17)) < Val(arrLines(17)) Then
                    Hole18Label.Text = SharedClass.strScores(17)
                    Hole18Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdHole18Label.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    Hole18Label.Text = arrLines(17)
                End If


                ' The back total is compared on its own, just like the front total, so it need not
                ' equal the sum of the back nine labels.
                If CDbl(SharedClass.strScores(19)) < Val(arrLines(19)) Then
                    BackTotalLabel.Text = SharedClass.strScores(19)
                    BackTotalLabel.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdBackTotalLabel.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    BackTotalLabel.Text = arrLines(19)
                End If

                ' Must come after the back nine comparisons, for the same reason as the front nine
                ' check. An empty saved hole 10 means the new back nine is taken whole and all of
                ' it is shown in bold.
                If arrLines(9) = "" Then
                    Hole10Label.Text = SharedClass.strScores(9)
                    Hole11Label.Text = SharedClass.strScores(10)
                    Hole12Label.Text = SharedClass.strScores(11)
                    Hole13Label.Text = SharedClass.strScores(12)
                    Hole14Label.Text = SharedClass.strScores(13)
                    Hole15Label.Text = SharedClass.strScores(14)
                    Hole16Label.Text = SharedClass.strScores(15)
                    Hole17Label.Text = SharedClass.strScores(16)
                    Hole18Label.Text = SharedClass.strScores(17)
                    BackTotalLabel.Text = SharedClass.strScores(19)

                    ' BackNineGroupBox contains the caption labels too, so the whole column turns
                    ' bold.
                    For Each labelControl As Control In BackNineGroupBox.Controls
                        labelControl.Font = New Font("Microsoft Sans Serif", _
                           8.0!, FontStyle.Bold)
                    Next

                    BackTotalLabel.Font = New Font("Microsoft Sans Serif", _
                    8.0!, FontStyle.Bold)

                    IdBackTotalLabel.Font = New Font("Microsoft Sans Serif", _
                    8.0!, FontStyle.Bold)
                End If
                'If statements for if the file holds no saved score
                'for the tenth hole.  This is being used to ensure that
                'the back total score is printed to the Best_Score form
                'and the Elements from the score entering screen array
                'are printed instead of elements from the file
            Else
                ' When hole 10 has no new score, the back nine and back total come only from the
                ' file.
                Hole10Label.Text = arrLines(9)
                Hole11Label.Text = arrLines(10)
                Hole12Label.Text = arrLines(11)
                Hole13Label.Text = arrLines(12)
                Hole14Label.Text = arrLines(13)
                Hole15Label.Text = arrLines(14)
                Hole16Label.Text = arrLines(15)
                Hole17Label.Text = arrLines(16)
                Hole18Label.Text = arrLines(17)
                BackTotalLabel.Text = arrLines(19)
            End If

            'the code is the same as that above for the course total.
            'strScores is compared with element 20 of arrLines and if the
            'array value from the score screen is better than that of
            'the array value from the file, it is printed to the best
            'score screen

            If SharedClass.strScores(0) <> "" AndAlso SharedClass.strScores(9) <> "" Then
                ' The new course total is only considered when both nines were played. With only
                ' one nine entered, strScores(20) is never compared and the saved course total is
                ' kept.
                If CDbl(SharedClass.strScores(20)) < Val(arrLines(20)) Then
                    CourseTotalLabel.Text = SharedClass.strScores(20)
                    CourseTotalLabel.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                    IdCourseTotalLabel.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                Else
                    CourseTotalLabel.Text = arrLines(20)
                End If

                ' Val("") is 0, so the comparison above keeps an empty saved course total. This
                ' check, placed after it, puts the new total in its place and shows it in bold.
                If arrLines(20) = "" Then
                    CourseTotalLabel.Text = SharedClass.strScores(20)
                    CourseTotalLabel.Font = New Font("Microsoft Sans Serif", _
                    8.0!, FontStyle.Bold)
                    IdCourseTotalLabel.Font = New Font("Microsoft Sans Serif", _
                        8.0!, FontStyle.Bold)
                End If
            Else
                ' If either hole 1 or hole 10 has no new score, only the saved course total is
                ' shown and written back.
                CourseTotalLabel.Text = arrLines(20)
            End If
            'this if statement program is used to ensure that 
            'if either the first or tenth hole is not played
            'the saved course total is shown on the best_score
            'form
            StreamReaderFile = IO.File.OpenText(SharedClass.strFileName)
            ' The file is read again because the first reader skipped the name and course lines
            ' without keeping them. This has to happen before CreateText below, which empties the
            ' file, or those two lines would be lost.
            Dim strName As String = StreamReaderFile.ReadLine()
            'this variable holds the first line of the file

            Dim strCourse As String = StreamReaderFile.ReadLine()
            'this variable holds the second line of the file
            StreamReaderFile.Close()

            'Open the file again, this time for writing
            Dim newStreamWriterFile As IO.StreamWriter = _
              IO.File.CreateText(SharedClass.strFileName)

            'this writes the first two lines back and then the best
            'scores shown in the labels into the lines in the text file
            newStreamWriterFile.WriteLine(strName)
            newStreamWriterFile.WriteLine(strCourse)

            ' Write order must match the read order above: holes 1-18, then the front, back and
            ' course totals. Whatever the labels show at this point becomes the saved best scores.
            newStreamWriterFile.WriteLine(Hole1Label.Text)
            newStreamWriterFile.WriteLine(Hole2Label.Text)
            newStreamWriterFile.WriteLine(Hole3Label.Text)
            newStreamWriterFile.WriteLine(Hole4Label.Text)
            newStreamWriterFile.WriteLine(Hole5Label.Text)
            newStreamWriterFile.WriteLine(Hole6Label.Text)
            newStreamWriterFile.WriteLine(Hole7Label.Text)
            newStreamWriterFile.WriteLine(Hole8Label.Text)
            newStreamWriterFile.WriteLine(Hole9Label.Text)

            newStreamWriterFile.WriteLine(Hole10Label.Text)
            newStreamWriterFile.WriteLine(Hole11Label.Text)
            newStreamWriterFile.WriteLine(Hole12Label.Text)
            newStreamWriterFile.WriteLine(Hole13Label.Text)
            newStreamWriterFile.WriteLine(Hole14Label.Text)
            newStreamWriterFile.WriteLine(Hole15Label.Text)
            newStreamWriterFile.WriteLine(Hole16Label.Text)
            newStreamWriterFile.WriteLine(Hole17Label.Text)
            newStreamWriterFile.WriteLine(Hole18Label.Text)

            newStreamWriterFile.WriteLine(FrontTotalLabel.Text)
            newStreamWriterFile.WriteLine(BackTotalLabel.Text)
            newStreamWriterFile.WriteLine(CourseTotalLabel.Text)


            'this method closes the file
            newStreamWriterFile.Close()
        End If

    End Sub

End Class
