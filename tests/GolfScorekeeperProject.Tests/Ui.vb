Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms as a user would. A modal dialog blocks the click that opens it,
''' so it is answered from a Windows Forms timer started before that click.
''' </summary>
Friend Module Ui

    ''' <summary>The text of each message box shown since StartProgram; each one is answered OK.</summary>
    Friend ReadOnly Messages As New List(Of String)

    ''' <summary>Runs answer on the first open form that match accepts (on every one unless once).</summary>
    Friend Function WhenOpen(match As Func(Of Form, Boolean), answer As Action(Of Form), Optional once As Boolean = True) As Timer
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  Dim found = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                                  If found Is Nothing Then Return
                                  If once Then poll.Dispose()
                                  answer(found)
                              End Sub
        poll.Start()
        Return poll
    End Function

    ''' <summary>Clicks the form's accept button: OK, Save or Open.</summary>
    Friend Sub Accept(form As Form)
        CType(form.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>Opens the main window as Main does, with every message box answered and kept in Messages.</summary>
    Friend Function StartProgram() As ScorekeeperForm
        Dim form As New ScorekeeperForm
        Messages.Clear()
        Dim answerer = WhenOpen(Function(f) f.GetType().Name = "MessageBoxForm",
                                Sub(f)
                                    Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                    Accept(f)
                                End Sub, once:=False)
        AddHandler form.Disposed, Sub() answerer.Dispose()
        form.Show()
        Return form
    End Function

    ''' <summary>Answers the next file dialog (a form under Mono) with path, or cancels it when path is Nothing.</summary>
    Friend Sub AnswerFileDialog(path As String)
        WhenOpen(Function(f) f.GetType().Name = "DialogForm",
                 Sub(f)
                     If path Is Nothing Then
                         CType(f.CancelButton, Button).PerformClick()
                     Else
                         f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                         Accept(f)
                     End If
                 End Sub)
    End Sub

    ''' <summary>A path for a .golf file in the temporary folder.</summary>
    Friend Function TempGolfFile() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".golf")
    End Function

    ''' <summary>File > New: path in the save dialog, then name and course in the Name and Course Entry dialog.</summary>
    Friend Sub NewFile(form As ScorekeeperForm, path As String, name As String, course As String)
        AnswerFileDialog(path)
        WhenOpen(Function(f) TypeOf f Is NameCourseForm,
                 Sub(f)
                     Dim entry = CType(f, NameCourseForm)
                     entry.NameTextBox.Text = name
                     entry.CourseTextBox.Text = course
                     Accept(entry)
                 End Sub)
        form.FileNewMenuItem.PerformClick()
    End Sub

    ''' <summary>Writes lines to a new .golf file and opens it with File > Open; returns its path.</summary>
    Friend Function OpenFile(form As ScorekeeperForm, ParamArray lines() As String) As String
        Dim path = TempGolfFile()
        File.WriteAllLines(path, lines)
        AnswerFileDialog(path)
        form.FileOpenMenuItem.PerformClick()
        Return path
    End Function

    ''' <summary>Hole box number hole of the main window.</summary>
    Friend Function HoleBox(form As ScorekeeperForm, hole As Integer) As TextBox
        Return CType(form.Controls.Find("Hole" & hole & "TextBox", True).Single(), TextBox)
    End Function

    ''' <summary>Puts scores into the hole boxes from hole first on.</summary>
    Friend Sub TypeScores(form As ScorekeeperForm, first As Integer, ParamArray scores() As String)
        For i = 0 To scores.Length - 1
            HoleBox(form, first + i).Text = scores(i)
        Next
    End Sub

    ''' <summary>Types keys into box as the keyboard does, one WM_CHAR message a character.</summary>
    Friend Sub TypeKeys(box As TextBox, keys As String)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each key In keys
            wndProc.Invoke(box, New Object() {Message.Create(box.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>Clicks item and returns the Best Scores form it showed, after its OK, or Nothing.</summary>
    Friend Function BestScoresFrom(item As Action) As BestScoresForm
        Dim best As BestScoresForm = Nothing
        Dim answerer = WhenOpen(Function(f) TypeOf f Is BestScoresForm, Sub(f)
                                                                            best = CType(f, BestScoresForm)
                                                                            Accept(f)
                                                                        End Sub)
        item()
        answerer.Dispose()
        Return best
    End Function

End Module
