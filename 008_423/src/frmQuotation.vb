''' <summary>
''' Clicking display shows a definition only when the answer is N, then always puts the quotation in
''' the text box.
''' </summary>
Public Class frmQuotation

    Private Sub btnDisplay_Click(sender As Object, e As EventArgs) Handles btnDisplay.Click
        Dim strDefinition As String

        strDefinition = "Skittles is an old form of bowling in which a wooden disk is used to knock down nine pins arranged in a square."

        ' ToUpper lets a lowercase n match too.
        If mtbAnswer.Text.ToUpper = "N" Then
            MessageBox.Show(strDefinition, "Definition")
        End If
        txtQuote.Text = "Life ain't all beer and skittles. - Du Maurier (1894)"
    End Sub
End Class
