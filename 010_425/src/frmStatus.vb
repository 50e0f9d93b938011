''' <summary>
''' Reads costs and revenue from two text boxes when the button is clicked, then shows break-even,
''' profit or loss as currency in the result box.
''' </summary>
Public Class frmStatus

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click

        Dim Rev, Costs, Profit, Loss As Double

        ' Implicit Text-to-Double conversion; empty or non-numeric input gets a message instead.
        If Not IsNumeric(txtCosts.Text) OrElse Not IsNumeric(txtRev.Text) Then
            MessageBox.Show("You must enter numbers for costs and revenue.")
            Exit Sub
        End If
        Costs = txtCosts.Text
        Rev = txtRev.Text
        If Costs = Rev Then
            txtResult.Text = "Break even"
        ElseIf Costs < Rev Then
            Profit = Rev - Costs
            txtResult.Text = "Profit is " & FormatCurrency(Profit) & "."
        Else
            ' Subtracting in this order keeps the loss positive; costs 150 and revenue 100 give a
            ' loss of 50.
            Loss = Costs - Rev
            txtResult.Text = "Loss is " & FormatCurrency(Loss) & "."
        End If

    End Sub
End Class
