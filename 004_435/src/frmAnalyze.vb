Public Class frmAnalyze

	Private Sub btnAnalyze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalyze.Click
        'Analyze the first character of the input
        Dim strInputString As String     'Holds the input string
        Dim strFirstCharacter As String  'Holds the first character of the string

        'Get the input string.
        'Get the first character.
        strInputString = txtString.Text.ToUpper()
        ' Substring needs at least one character, so empty input gets a message instead.
        If strInputString = "" Then
            MessageBox.Show("You must enter a string.")
            Exit Sub
        End If
        strFirstCharacter = strInputString.Substring(0, 1)

        'Analyze the first character.
        If strFirstCharacter = "S" OrElse strFirstCharacter = "Z" Then
            txtResult.Text = "The string begins with a sibilant."
        ElseIf strFirstCharacter >= "A" AndAlso strFirstCharacter <= "Z" Then
            ' Reached only for letters other than S and Z, since the sibilant test runs first;
            ' ToUpper lets lowercase letters match too.
            txtResult.Text = "The string begins with a nonsibilant."
        ElseIf strFirstCharacter >= "0" AndAlso strFirstCharacter <= "9" Then
            txtResult.Text = "The string begins with a digit."
        ElseIf strFirstCharacter < "0" Then
            ' Reached for characters ordered before "0", such as a space.
            txtResult.Text = "The string begins with a character of ANSI value less than 48."
        Else
            txtResult.Text = "The string begins with :  ;  <  =  >  ?  @" _
                         & "  [  \  ]  ^  _  or  ' ."
        End If
    End Sub

End Class
