'***********************************************************************************************************************************
'File: frmWeather.vb
'Project: 4-2-4 beacon sign creator
'Description: This program is the GUI for a weather forecaster
'Date: September 26 2012
'***********************************************************************************************************************************
Public Class frmWeather

    '***********************************************************************************************************************************
    'Name:btnInterpret_Click
    'CalledBy:My.MyApplication
    'Parameters: sender - Me, e - the Event
    'Returns:Void
    'Calls:N/A
    'Called Objects:N/A
    '***********************************************************************************************************************************
    Private Sub btnInterpret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInterpret.Click
        Dim strColor As String 'the color that will be used
        Dim strmode As String
        Dim strToCompare As String

        ' The "L" mask lets each box hold at most one letter, so the key is at most two
        ' characters.
        strColor = mtbColor.Text
        strmode = mtbMode.Text

        ' The key is mode first, then colour: mode "s" and colour "b" give "SB". Changing the
        ' order breaks every Case below. ToUpper lets lower-case letters match.
        strToCompare = strmode.ToUpper & strColor.ToUpper
        ' Any other key, such as a blank box or another letter, matches no Case and leaves the
        ' previous forecast shown.
        Select Case strToCompare
            Case "SB"
                txtForecast.Text = "CLEAR VIEW"
            Case "FB"
                txtForecast.Text = "CLOUDS DUE"
            Case "SR"
                txtForecast.Text = "RAIN AHEAD"
            Case "FR"
                txtForecast.Text = "SNOW AHEAD"
        End Select
    End Sub

End Class
'***********************************************************************************************************************************
'********************************************************END OF FILE****************************************************************
'***********************************************************************************************************************************
