Public Class frmMenu

    Private Sub btnDetermine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetermine.Click
        ' Starts at zero, so no ticked box shows zero; all four give 39.15+10.81+2.25+55.52 =
        ' 107.73.
        Dim monthlyPlan As Double

        'Adds the cost of the monthlyPlan according to what the user has clicked off of the options provided

        If chkDrug.Checked Then

            ' Each amount must match the price in its checkbox caption.
            monthlyPlan = monthlyPlan + 39.15

        End If

        If chkDental.Checked Then

            monthlyPlan = monthlyPlan + 10.81

        End If
        If chkVision.Checked Then

            monthlyPlan = monthlyPlan + 2.25

        End If

        If chkMedical.Checked Then

            monthlyPlan = monthlyPlan + 55.52

        End If

        'Displays the total monthly cost
        txtTotal.Text = FormatCurrency(monthlyPlan)
    End Sub
End Class
