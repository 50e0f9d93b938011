''' <summary>
''' Shows a fee as currency in txtFee for whichever of four radio buttons is checked when the button
''' is clicked, or prompts for a selection.
''' </summary>
Public Class frmFee

    Private Sub btnDetermine_Click(sender As Object, e As EventArgs) Handles btnDetermine.Click

        If radChild.Checked Then
            txtFee.Text = FormatCurrency(0)
        ElseIf radMinor.Checked Then
            txtFee.Text = FormatCurrency(5)
        ElseIf radAdult.Checked Then
            txtFee.Text = FormatCurrency(10)
        ElseIf radSenior.Checked Then
            txtFee.Text = FormatCurrency(7.5)
        Else
            ' With nothing checked, txtFee keeps whatever text it already had.
            MessageBox.Show("You must make a selection.")
        End If
    End Sub
End Class
