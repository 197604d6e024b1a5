''' <summary>One short test for each job of ../shared/JOBS.md, through the program's own forms and menus.</summary>
Public Class JobTests

    <Fact>
    Public Sub StartShowsTheMenusWithEveryOtherControlHidden()
        Using form = StartProgram()
            Assert.Equal("Golf Scorekeeper", form.Text)
            Assert.Equal({"&File", "&About"}, form.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text))
            Assert.DoesNotContain(form.Controls.Cast(Of Control)(), Function(c) c.Visible)
            Assert.True(form.Hole1TextBox.Enabled)
            Assert.False(form.Hole10TextBox.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutDialogAndOkClosesIt()
        Using form = StartProgram()
            Dim about As AboutForm = Nothing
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

End Class
