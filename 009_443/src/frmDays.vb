''' <summary>
''' Reads a month and year from the two masked boxes and writes that month's day count to the output
''' box, settling February by counting the days in the year.
''' </summary>
Public Class frmDays
    Private Sub btnDetermine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetermine.Click
        ' An empty box can't be read as a number, so it gets a message instead.
        If Not IsNumeric(mtbMonth.Text) OrElse Not IsNumeric(mtbYear.Text) Then
            MessageBox.Show("You must enter a month and a year.")
            Exit Sub
        End If
        Dim iMonth As Integer = mtbMonth.Text
        Dim iYear As Integer = mtbYear.Text
        Dim iDays As Integer
        Dim dtFirst As Date
        Dim dtSecond As Date
        Select Case iMonth
            Case 4, 6, 9, 11
                iDays = 30
            Case 2
                dtFirst = "1/1/" & iYear
                ' Addition binds tighter than &, so 2023 yields "1/1/2024"; day and month are both
                ' 1, so either date order parses the same.
                dtSecond = "1/1/" & iYear + 1
                ' A 366-day gap means a leap year: 2024 gives 29, 2023 gives 28.
                If DateDiff(DateInterval.Day, dtFirst, dtSecond) = 366 Then
                    iDays = 29
                Else
                    iDays = 28
                End If
            Case Else
                iDays = 31
        End Select
        txtOutput.Text = iMonth & "/" & iYear & "  has " & iDays & " days."
    End Sub
End Class
