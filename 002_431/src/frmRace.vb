Public Class frmRace
    Private Sub btnDescribe_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDescribe.Click
        'describes the horse's finishing position

        Dim position As Integer
        ' Implicit conversion: decimals round to a whole number; empty or non-numeric text gets a
        ' message instead.
        If Not IsNumeric(txtPosition.Text) Then
            MessageBox.Show("You must enter a number.")
            Exit Sub
        End If
        position = txtPosition.Text

        Select Case position
            Case 1
                txtOutcome.Text = "Win"
            Case 2
                txtOutcome.Text = "Place"
            Case 3
                txtOutcome.Text = "Show"
            Case 4, 5
                txtOutcome.Text = "You almost placed in the money."
            ' Zero and negative numbers also land here.
            Case Else
                txtOutcome.Text = "Out of the money."
        End Select

    End Sub
End Class
