Public Class frmStatus

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click

        Dim Rev, Costs, Profit, Loss As Double

        ' Implicit Text-to-Double conversion; empty or non-numeric input throws
        ' InvalidCastException.
        Costs = txtCosts.Text
        Rev = txtRev.Text
        If Costs = Rev Then
            txtResult.Text = "Break even"
        ElseIf Costs < Rev Then
            Profit = Rev - Costs
            txtResult.Text = "Profit is " & FormatCurrency(Profit) & "."
        Else
            ' Reversed subtraction keeps the loss positive.
            Loss = Costs - Rev
            txtResult.Text = "Loss is " & FormatCurrency(Loss) & "."
        End If

    End Sub
End Class
