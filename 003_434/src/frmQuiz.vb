''' <summary>
''' On a button click, uppercases the typed name and checks it against three fixed answers, so
''' "thomas" counts as correct; anything else, including empty or space-padded text, gets the
''' default reply.
''' </summary>
Public Class frmQuiz

    Private Sub btnInterpret_Click(sender As Object, e As EventArgs) Handles btnInterpret.Click
        Dim strName As String = txtName.Text.ToUpper
        Select Case strName
            Case "THOMAS"
                txtReply.Text = "Correct."
            Case "WOODROW"
                txtReply.Text = "Sorry, his full name was Thomas Woodrow Wilson."
            Case "PRESIDENT"
                txtReply.Text = "Are you for real?"
            Case Else
                txtReply.Text = "Nice try, but no cigar."
        End Select
    End Sub
End Class
