''' <summary>
''' Shows, when btnDetermine is clicked, the actor name for the selected lstLines entry in txtActor,
''' choosing it by the entry's first character.
''' </summary>
Public Class frmLines

    Private Sub btnDetermine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetermine.Click

        Dim strActorName As String = ""
        ' Only the first character is taken, so an entry beginning "12" would select case "1";
        ' with nothing selected it is empty and no case matches.
        Dim strLineNumber As String = Strings.Left(lstLines.Text, 1)

        Select Case strLineNumber

            Case "1", "2"

                strActorName = "Marlon Brando"

            Case "3", "4"

                strActorName = "Humphrey Bogart"

            Case "5", "6"

                strActorName = "Harrison Ford"

            Case "7"

                strActorName = "Leonardo DiCaprio"

            Case "8"

                strActorName = "Roy Scheider"

        End Select

        ' Any unmatched character leaves the empty default, which clears txtActor.
        txtActor.Text = strActorName

    End Sub
End Class
