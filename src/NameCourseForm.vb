Option Explicit On
Option Strict On

''' <summary>
''' Pressing Enter runs the same check, because OKButton is the form's AcceptButton.
''' </summary>
Public Class NameCourseForm

    '---------------------------------------------------------------------------------------------------------------------------
    '   Name:           OKButton_Click
    '   Description:    Checks that some text was entered in both the NameTextBox and CourseTextBox.  If some text is not
    '                   entered in both of these, a message box appears asking the user to input text into both boxes.  If
    '                   both boxes have text then the dialog closes.
    '---------------------------------------------------------------------------------------------------------------------------
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click

        'Checks that the user has entered text into both the NameTextBox and the CourseTextBox and shows a MessageBox
        'telling the user that both boxes have to be filled in before pressing OK
        If NameTextBox.Text = "" OrElse CourseTextBox.Text = "" Then
            ' A box holding only spaces still passes this check; only a completely empty box shows
            ' the message.
            MessageBox.Show("You must fill in both of the text boxes.", "Name and Course Entry", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Returning without Close keeps the dialog open, since the form has no control box.
            Exit Sub
        End If

        Me.Close()

    End Sub

End Class
