Public Class frmFICA

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim dblCurrent, dblTotalTax, dblMedicare, dblSocialSecurity As Double

        'Read earnings to date and for the current pay period
        If Not IsNumeric(txtToDate.Text) OrElse Not IsNumeric(txtCurrent.Text) Then
            MessageBox.Show("You must enter numbers for both earnings.")
            Exit Sub
        End If
        Dim dblToDate As Double = CDbl(txtToDate.Text)
        dblCurrent = CDbl(txtCurrent.Text)

        'Social Security tax applies only up to the yearly wage cap
        If dblToDate + dblCurrent <= 106800 Then
            dblSocialSecurity = 0.062 * dblCurrent
        ElseIf dblToDate < 106800 Then
            ' Only the part below the cap is taxed: 100,000 to date and 10,000 current gives 0.062
            ' * 6,800 = 421.60.
            dblSocialSecurity = 0.062 * (106800 - dblToDate)
        End If

        'Medicare tax applies to all current earnings
        dblMedicare = 0.0145 * dblCurrent

        ' Social Security stays 0 when earnings to date already reach 106,800.
        dblTotalTax = dblSocialSecurity + dblMedicare
        txtTax.Text = FormatCurrency(dblTotalTax)
    End Sub
End Class
