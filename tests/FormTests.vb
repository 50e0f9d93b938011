<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test opens the real form, fills its controls, presses its button and reads the result.
Friend Module MessageBoxes

    ' Presses the button and closes the message box it opens; returns that box's caption, or
    ' Nothing when no box opened.
    Function PressAndClose(button As Button) As String
        ' caption stays Nothing unless the tick below runs, so a click that opens no modal window
        ' returns Nothing.
        Dim caption As String = Nothing
        ' This Timer raises Tick, so it is the Windows Forms timer. It fires only while messages
        ' are pumped on this thread, which happens inside the modal loop of a box that the click
        ' opens. If no box opens, PerformClick returns and the Using block disposes the timer
        ' before it can tick.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' The tick scans every open form. That is why the assembly turns off parallel
                    ' test runs: otherwise a dialog from another test could be caught here.
                    For Each dialog As Form In Application.OpenForms
                        If dialog.Modal Then
                            caption = dialog.Text
                            ' The timer stops before Close, so a later tick cannot fire while the
                            ' dialog is already closing.
                            timer.Stop()
                            dialog.Close()
                            ' Closing a form changes Application.OpenForms, so the loop must not
                            ' keep enumerating it.
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            ' PerformClick runs the click handler synchronously. It returns only after any modal
            ' box has been closed by the tick.
            button.PerformClick()
        End Using
        Return caption
    End Function
End Module

Public Class FicaTests

    ''' <summary>
    ''' Show is needed before PerformClick, because PerformClick raises Click only when the button
    ''' can be selected, and that requires it to be visible. Disposing the form at End Using closes
    ''' it.
    ''' </summary>
    Private Function Tax(toDate As String, current As String) As String
        Using form As New _4_2_7.frmFICA
            form.Show()
            form.txtToDate.Text = toDate
            form.txtCurrent.Text = current
            form.btnCalculate.PerformClick()
            Return form.txtTax.Text
        End Using
    End Function

    <Fact>
    Public Sub TaxesOnlyThePartBelowTheCapWhenEarningsCrossIt()
        ' 100000 earned so far leaves 6800 below the cap. Only that part gets 6.2%, while all
        ' 10000 gets 1.45%: 421.60 + 145.00 = 566.60. FormatCurrency on both sides keeps the check
        ' independent of the current culture.
        Assert.Equal(FormatCurrency(0.062 * 6800 + 0.0145 * 10000), Tax("100000", "10000"))
    End Sub

    ''' <summary>
    ''' With 50000 earned so far, the whole 1000 is below the cap, giving 62.00 + 14.50. With 106800
    ''' earned so far, nothing is left below the cap, so only the 14.50 Medicare part remains.
    ''' </summary>
    <Theory>
    <InlineData("50000", "1000", 0.062 * 1000 + 0.0145 * 1000)>
    <InlineData("106800", "1000", 0.0145 * 1000)>
    Public Sub SocialSecurityFollowsTheCap(toDate As String, current As String, expected As Double)
        Assert.Equal(FormatCurrency(expected), Tax(toDate, current))
    End Sub

    <Fact>
    Public Sub EmptyBoxAsksForInput()
        Using form As New _4_2_7.frmFICA
            form.Show()
            ' txtToDate is left empty, so the click must open a box and leave txtTax unchanged.
            form.txtCurrent.Text = "1000"
            Assert.NotNull(PressAndClose(form.btnCalculate))
            Assert.Equal("", form.txtTax.Text)
        End Using
    End Sub
End Class

Public Class RaceTests

    Private Function Outcome(position As String) As String
        Using form As New _4_3_1.frmRace
            form.Show()
            form.txtPosition.Text = position
            form.btnDescribe.PerformClick()
            Return form.txtOutcome.Text
        End Using
    End Function

    <Fact>
    Public Sub FirstPlaceWins()
        Assert.Equal("Win", Outcome("1"))
    End Sub

    ''' <summary>
    ''' The case not listed here is not covered by these tests, so the outcome for other positions
    ''' stays unchecked.
    ''' </summary>
    <Theory>
    <InlineData("2", "Place")>
    <InlineData("3", "Show")>
    <InlineData("5", "You almost placed in the money.")>
    <InlineData("6", "Out of the money.")>
    Public Sub OtherPositions(position As String, expected As String)
        Assert.Equal(expected, Outcome(position))
    End Sub

    <Fact>
    Public Sub EmptyBoxAsksForInput()
        Using form As New _4_3_1.frmRace
            form.Show()
            ' No position is entered, so a box must appear and txtOutcome stays empty.
            Assert.NotNull(PressAndClose(form.btnDescribe))
            Assert.Equal("", form.txtOutcome.Text)
        End Using
    End Sub
End Class

Public Class QuizTests

    Private Function Reply(name As String) As String
        Using form As New _4_3_4.frmQuiz
            form.Show()
            form.txtName.Text = name
            form.btnInterpret.PerformClick()
            Return form.txtReply.Text
        End Using
    End Function

    <Fact>
    Public Sub ThomasIsCorrect()
        Assert.Equal("Correct.", Reply("THOMAS"))
    End Sub

    ''' <summary>
    ''' "thomas" gives the same reply as "THOMAS", so the comparison ignores case. "Wilson" falls
    ''' through to the last reply.
    ''' </summary>
    <Theory>
    <InlineData("WOODROW", "Sorry, his full name was Thomas Woodrow Wilson.")>
    <InlineData("PRESIDENT", "Are you for real?")>
    <InlineData("Wilson", "Nice try, but no cigar.")>
    <InlineData("thomas", "Correct.")>
    Public Sub OtherAnswers(name As String, expected As String)
        Assert.Equal(expected, Reply(name))
    End Sub
End Class

Public Class AnalyzeTests

    Private Function Result(text As String) As String
        Using form As New _4_3_5.frmAnalyze
            form.Show()
            form.txtString.Text = text
            form.btnAnalyze.PerformClick()
            Return form.txtResult.Text
        End Using
    End Function

    <Fact>
    Public Sub FindsASibilant()
        Assert.Equal("The string begins with a sibilant.", Result("zoo"))
    End Sub

    ''' <summary>
    ''' The first character alone picks the message. A space is code 32, below 48. '@' falls in the
    ''' punctuation group that the message lists.
    ''' </summary>
    <Theory>
    <InlineData("Apple", "The string begins with a nonsibilant.")>
    <InlineData("7 up", "The string begins with a digit.")>
    <InlineData(" x", "The string begins with a character of ANSI value less than 48.")>
    <InlineData("@home", "The string begins with :  ;  <  =  >  ?  @  [  \  ]  ^  _  or  ' .")>
    Public Sub OtherFirstCharacters(text As String, expected As String)
        Assert.Equal(expected, Result(text))
    End Sub

    <Fact>
    Public Sub EmptyBoxAsksForInput()
        Using form As New _4_3_5.frmAnalyze
            form.Show()
            ' An empty txtString must raise a box rather than produce a message in txtResult.
            Assert.NotNull(PressAndClose(form.btnAnalyze))
            Assert.Equal("", form.txtResult.Text)
        End Using
    End Sub
End Class

Public Class MenuTests

    Private Function Total(chosen As Boolean) As String
        Using form As New _4_4_4.frmMenu
            form.Show()
            ' The same flag goes to all four boxes, so the test checks only two cases: all plans
            ' chosen, or none.
            form.chkDrug.Checked = chosen
            form.chkDental.Checked = chosen
            form.chkVision.Checked = chosen
            form.chkMedical.Checked = chosen
            form.btnDetermine.PerformClick()
            Return form.txtTotal.Text
        End Using
    End Function

    <Fact>
    Public Sub AddsEveryChosenPlan()
        ' 107.73 is the sum of the four plan prices when all are checked.
        Assert.Equal(FormatCurrency(107.73), Total(True))
    End Sub

    <Fact>
    Public Sub NoPlanCostsNothing()
        Assert.Equal(FormatCurrency(0), Total(False))
    End Sub
End Class

Public Class LinesTests

    Private Function Actor(line As Integer) As String
        Using form As New _4_4_2.frmLines
            form.Show()
            ' Tests count lines from 1, while SelectedIndex is zero-based. For example, Actor(2)
            ' selects index 1.
            form.lstLines.SelectedIndex = line - 1
            form.btnDetermine.PerformClick()
            Return form.txtActor.Text
        End Using
    End Function

    <Fact>
    Public Sub NamesTheActorOfTheChosenLine()
        Assert.Equal("Marlon Brando", Actor(2))
    End Sub

    <Theory>
    <InlineData(3, "Humphrey Bogart")>
    <InlineData(6, "Harrison Ford")>
    <InlineData(7, "Leonardo DiCaprio")>
    <InlineData(8, "Roy Scheider")>
    Public Sub OtherActors(line As Integer, expected As String)
        Assert.Equal(expected, Actor(line))
    End Sub
End Class

Public Class WeatherTests

    Private Function Forecast(color As String, mode As String, Optional shown As String = "") As String
        Using form As New WindowsApplication1.frmWeather
            form.Show()
            ' txtForecast is preset so a test can check whether the click overwrites it. The
            ' default of an empty string makes the other tests start blank.
            form.txtForecast.Text = shown
            form.mtbColor.Text = color
            form.mtbMode.Text = mode
            form.btnInterpret.PerformClick()
            Return form.txtForecast.Text
        End Using
    End Function

    <Fact>
    Public Sub SteadyBlueIsClear()
        Assert.Equal("CLEAR VIEW", Forecast("B", "S"))
    End Sub

    <Theory>
    <InlineData("B", "F", "CLOUDS DUE")>
    <InlineData("R", "S", "RAIN AHEAD")>
    <InlineData("R", "F", "SNOW AHEAD")>
    <InlineData("r", "f", "SNOW AHEAD")>
    Public Sub OtherBeacons(color As String, mode As String, expected As String)
        ' "r","f" gives the same forecast as "R","F", so the beacon letters are matched regardless
        ' of case.
        Assert.Equal(expected, Forecast(color, mode))
    End Sub

    <Fact>
    Public Sub UnknownBeaconKeepsTheLastForecast()
        ' An unrecognised color leaves the preset forecast in place instead of clearing it.
        Assert.Equal("RAIN AHEAD", Forecast("G", "S", "RAIN AHEAD"))
    End Sub
End Class

Public Class QuotationTests

    Private Const Quote As String = "Life ain't all beer and skittles. - Du Maurier (1894)"

    <Fact>
    Public Sub ShowsTheQuotation()
        Using form As New _4_2_3.frmQuotation
            form.Show()
            form.mtbAnswer.Text = "Y"
            ' "Y" opens no box, so PressAndClose returns Nothing, and the quote is still shown.
            Assert.Null(PressAndClose(form.btnDisplay))
            Assert.Equal(Quote, form.txtQuote.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NoFirstShowsTheDefinition()
        Using form As New _4_2_3.frmQuotation
            form.Show()
            form.mtbAnswer.Text = "n"
            ' A lowercase "n" opens a box captioned "Definition". The quote is shown as well,
            ' after that box closes.
            Assert.Equal("Definition", PressAndClose(form.btnDisplay))
            Assert.Equal(Quote, form.txtQuote.Text)
        End Using
    End Sub
End Class

Public Class FeeTests

    Private Function Fee(choice As String) As String
        Using form As New _4_4_3.frmFee
            form.Show()
            ' The Controls indexer finds a control in the group box by its Name. DirectCast then
            ' requires that control to be a RadioButton. Checking one radio button unchecks the
            ' others in the same group.
            DirectCast(form.grpAge.Controls(choice), RadioButton).Checked = True
            form.btnDetermine.PerformClick()
            Return form.txtFee.Text
        End Using
    End Function

    <Fact>
    Public Sub AdultsPayTen()
        Assert.Equal(FormatCurrency(10), Fee("radAdult"))
    End Sub

    <Theory>
    <InlineData("radChild", 0)>
    <InlineData("radMinor", 5)>
    <InlineData("radSenior", 7.5)>
    Public Sub OtherAgeGroups(choice As String, expected As Double)
        ' Child pays 0, minor 5 and senior 7.50. Each amount is formatted the same way as the
        ' form's output.
        Assert.Equal(FormatCurrency(expected), Fee(choice))
    End Sub

    <Fact>
    Public Sub NoChoiceAsksForOneAndKeepsTheFee()
        Using form As New _4_4_3.frmFee
            form.Show()
            ' The preset text shows whether the click clears the fee when no age group is chosen.
            form.txtFee.Text = "earlier"
            Assert.NotNull(PressAndClose(form.btnDetermine))
            Assert.Equal("earlier", form.txtFee.Text)
        End Using
    End Sub
End Class

Public Class DaysTests

    Private Function Days(month As String, year As String) As String
        Using form As New _4_4_3.frmDays
            form.Show()
            form.mtbMonth.Text = month
            form.mtbYear.Text = year
            form.btnDetermine.PerformClick()
            Return form.txtOutput.Text
        End Using
    End Function

    <Fact>
    Public Sub FebruaryOfALeapYearHas29()
        ' The month is echoed without its leading zero and is followed by two spaces. February
        ' 2024 has 29 days because 2024 is a leap year.
        Assert.Equal("2/2024  has 29 days.", Days("02", "2024"))
    End Sub

    <Theory>
    <InlineData("04", "2023", "4/2023  has 30 days.")>
    <InlineData("12", "2023", "12/2023  has 31 days.")>
    <InlineData("02", "2023", "2/2023  has 28 days.")>
    Public Sub OtherMonths(month As String, year As String, expected As String)
        Assert.Equal(expected, Days(month, year))
    End Sub

    <Fact>
    Public Sub EmptyBoxAsksForInput()
        Using form As New _4_4_3.frmDays
            form.Show()
            ' Only the year is missing here, and that alone must raise the box.
            form.mtbMonth.Text = "02"
            Assert.NotNull(PressAndClose(form.btnDetermine))
            Assert.Equal("", form.txtOutput.Text)
        End Using
    End Sub
End Class

Public Class StatusTests

    Private Function Status(costs As String, revenue As String) As String
        Using form As New _4_2_5.frmStatus
            form.Show()
            form.txtCosts.Text = costs
            form.txtRev.Text = revenue
            form.btnShow.PerformClick()
            Return form.txtResult.Text
        End Using
    End Function

    <Fact>
    Public Sub ShowsTheProfit()
        ' Revenue minus costs is 150 − 100 = 50, shown as profit.
        Assert.Equal("Profit is " & FormatCurrency(50) & ".", Status("100", "150"))
    End Sub

    <Fact>
    Public Sub ShowsTheLossAsAPositiveAmount()
        ' 100 − 150 = −50, which is shown as a loss of 50, without the sign.
        Assert.Equal("Loss is " & FormatCurrency(50) & ".", Status("150", "100"))
    End Sub

    <Fact>
    Public Sub EqualAmountsBreakEven()
        ' The break-even text has no amount and no closing period.
        Assert.Equal("Break even", Status("100", "100"))
    End Sub

    <Fact>
    Public Sub EmptyBoxAsksForInput()
        Using form As New _4_2_5.frmStatus
            form.Show()
            ' Costs are left empty while revenue is filled, so the missing value alone must raise
            ' the box and leave txtResult empty.
            form.txtRev.Text = "100"
            Assert.NotNull(PressAndClose(form.btnShow))
            Assert.Equal("", form.txtResult.Text)
        End Using
    End Sub
End Class
