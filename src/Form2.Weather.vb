' Rolls a game's weather for the selected ballpark. It first loads that park's 141-value row from
' a per-year data file into arrDeep, then rolls for sky, temperature and wind, with extra rolls
' for storms and snow. Each roll is checked against cumulative thresholds in arrDeep. Each outcome
' is written to Text1 and followed by IncrementDiceRolls, rules text builds up in lblCrazyPlay,
' and chkError(0) and optWind are set from the results. strDirect, strYear, intBallpark, intStyle
' and intWind must be set before the call.
Option Strict Off
Option Explicit On
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form

    Function WeatherResult() As Object
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-weather.example " & Chr(169) & "2008-2020"
        cmdWeather.Visible = False
        lblCrazyPlay.Text = ""
        ' The file name is appended to whatever strDirect already holds, so strDirect must contain
        ' the folder path on entry; later it is reused as a scratch value and as the dome marker.
        strDirect = strDirect & strYear & "Weather.elrira"

        FileOpen(1, strDirect, OpenMode.Input)
        ' The first value is a record count; the loop reads intRolls - 1 records, each a park name
        ' followed by 141 numbers.
        Input(1, intRolls)

        For intCounting = 1 To intRolls - 1
            Input(1, strAddText)
            intPos = 0
            Do
                ' Only the record whose name matches the selected ballpark option fills
                ' arrDeep(0..140); other values go into strDirect just to move through the file,
                ' and with no match arrDeep keeps its earlier contents.
                If strAddText = optBallpark(intBallpark).Text Then
                    Input(1, arrDeep(intPos))
                Else
                    Input(1, strDirect)
                End If
                intPos = intPos + 1
            Loop While intPos <= 140
        Next
        FileClose(1)
        strAddText = ""
        ' arrDeep(0) chooses between rolling weather (0 or 1) and a closed dome with no wind;
        ' inside this branch the dome tests below are true only when it is 1.
        If arrDeep(0) = 1 Or arrDeep(0) = 0 Then
            Text1.Text = RandomNumber(99, 0)
            intRolls = CShort(Text1.Text)
            If (chkDiceRolls.CheckState = CheckState.Checked) Then IncrementDiceRolls()
            intPos = 0
            ' intPos acts as a matched flag: the first threshold hit sets it to -1 so later checks
            ' are skipped, and strDirect is cleared so it can mark a dome.
            strDirect = ""
            ' Sky thresholds sit at intStyle + 56, +63 up to +98, and the first one the roll does
            ' not exceed wins; for example with intStyle 2, arrDeep(58) = 30 and arrDeep(65) = 55,
            ' a roll of 40 misses Clear and gives P/C.
            If intRolls <= arrDeep(intStyle + 56) And intPos <> -1 Then intPos = -1 : Text1.Text = "Clear" : IncrementDiceRolls()
            If intRolls <= arrDeep(intStyle + 63) And intPos <> -1 Then intPos = -1 : Text1.Text = "P/C" : IncrementDiceRolls()
            If intRolls <= arrDeep(intStyle + 70) And intPos <> -1 Then
                intPos = -1 : Text1.Text = "Overcast" : IncrementDiceRolls()
                If arrDeep(0) = 1 Or arrDeep(0) = 2 Then strDirect = "Dome"
                chkError(0).CheckState = CheckState.Unchecked
            End If
            ' In these one-line Ifs the Else belongs to the inner dome test, so the rules text is
            ' added only outside a dome.
            If intRolls <= arrDeep(intStyle + 77) And intPos <> -1 Then intPos = -1 : Text1.Text = "Wet Field" : IncrementDiceRolls() : If arrDeep(0) = 1 Or arrDeep(0) = 2 Then strDirect = "Dome" : chkError(0).CheckState = CheckState.Unchecked Else lblCrazyPlay.Text = lblCrazyPlay.Text & "Wet Field - Light showers before the game.  Wet field if not in dome."
            If intRolls <= arrDeep(intStyle + 84) And intPos <> -1 Then intPos = -1 : Text1.Text = "Rain" : IncrementDiceRolls() : If arrDeep(0) = 1 Or arrDeep(0) = 2 Then strDirect = "Dome" : chkError(0).CheckState = CheckState.Unchecked Else lblCrazyPlay.Text = lblCrazyPlay.Text & "Rain - Persistent rain during the game.  Roll two dice every half inning.  If # is 0-5, the game is called because of rain.  Ignore in dome."
            If intRolls <= arrDeep(intStyle + 91) And intPos <> -1 Then
                intPos = -1 : Text1.Text = "T-Storms" : IncrementDiceRolls()
                If arrDeep(0) = 1 Or arrDeep(0) = 2 Then
                    strDirect = "Dome" : chkError(0).CheckState = CheckState.Unchecked
                Else
                    ' A second roll decides the storm: below 40 the game is rained out, otherwise
                    ' it is delayed.
                    Text1.Text = RandomNumber(99, 0)
                    If (chkDiceRolls.CheckState = CheckState.Checked) Then IncrementDiceRolls()
                    lblCrazyPlay.Text = lblCrazyPlay.Text & "T-Storms - Strong thunderstorms roll in." & vbCr & ""
                    If CShort(Text1.Text) < 40 Then
                        lblCrazyPlay.Text = lblCrazyPlay.Text & "Game is rained out."
                    Else
                        lblCrazyPlay.Text = lblCrazyPlay.Text & "Game held up by rain delay.  Wet field."
                    End If
                End If
            End If
            If intRolls <= arrDeep(intStyle + 98) And intPos <> -1 Then
                intPos = -1 : Text1.Text = "Snow" : chkError(0).CheckState = CheckState.Checked : IncrementDiceRolls()
                If arrDeep(0) = 1 Or arrDeep(0) = 2 Then
                    strDirect = "Dome" : chkError(0).CheckState = CheckState.Unchecked
                Else
                    ' Saving "Snow" forces the temperature roll to 99 below, so only thresholds of
                    ' 99 or more can match.
                    strAddText = Text1.Text
                    Text1.Text = RandomNumber(99, 0)
                    If (chkDiceRolls.CheckState = CheckState.Checked) Then IncrementDiceRolls()
                    lblCrazyPlay.Text = lblCrazyPlay.Text & "Snow - Snow before the game." & vbCr & vbCr
                    If CShort(Text1.Text) < 60 Then
                        lblCrazyPlay.Text = lblCrazyPlay.Text & "Game is snowed out." & vbCr
                    Else
                        lblCrazyPlay.Text = lblCrazyPlay.Text & "Game is played in snow.  Wet field." & vbCr
                    End If
                End If
            End If
            If strAddText = "Snow" Then
                Text1.Text = "99"
            Else
                Text1.Text = RandomNumber(99, 0)
            End If
            intRolls = CShort(Text1.Text)
            If (chkDiceRolls.CheckState = CheckState.Checked) Then IncrementDiceRolls()
            intPos = 0
            If lblCrazyPlay.Text <> "" Then lblCrazyPlay.Text = lblCrazyPlay.Text & vbCr
            ' Temperature thresholds use a 28-entry block chosen by intWind, offset by intStyle
            ' and stepped by 7; with intWind 1 and intStyle 2 the Hot, Warm, Cool and Cold limits
            ' are arrDeep(30), (37), (44) and (51).
            If intRolls <= arrDeep(intWind * 28 + intStyle) And intPos <> -1 Then
                intPos = -1
                Text1.Text = "Hot"
                IncrementDiceRolls()
                chkError(0).CheckState = CheckState.Unchecked
                If arrDeep(0) = 1 Or arrDeep(0) = 2 Then
                    strDirect = "Dome"
                    lblCrazyPlay.Text = lblCrazyPlay.Text & "Dome Cool - Increase starter's stamina by 4.  No Wind."
                Else
                    lblCrazyPlay.Text = lblCrazyPlay.Text & "Hot - Reduce starter's stamina by 8"
                End If
            End If
            If intRolls <= arrDeep(intWind * 28 + intStyle + 7) And intPos <> -1 Then Text1.Text = "Warm" : IncrementDiceRolls() : chkError(0).CheckState = CheckState.Unchecked : intPos = -1
            If intRolls <= arrDeep(intWind * 28 + intStyle + 14) And intPos <> -1 Then Text1.Text = "Cool" : IncrementDiceRolls() : chkError(0).CheckState = CheckState.Unchecked : intPos = -1 : lblCrazyPlay.Text = lblCrazyPlay.Text & "Cool - Increase starter's stamina by 4"
            If intRolls <= arrDeep(intWind * 28 + intStyle + 21) And intPos <> -1 Then
                Text1.Text = "Cold"
                IncrementDiceRolls()
                intPos = -1
                ' Cold checks chkError(0) as Snow does, while Hot, Warm and Cool uncheck it, so
                ' the temperature result overrides the sky setting.
                chkError(0).CheckState = CheckState.Checked
                If arrDeep(0) = 1 Or arrDeep(0) = 2 Then
                    strDirect = "Dome"
                    chkError(0).CheckState = CheckState.Unchecked
                    lblCrazyPlay.Text = lblCrazyPlay.Text & "Dome Cool - Increase starter's stamina by 4.  No Wind."
                Else
                    lblCrazyPlay.Text = lblCrazyPlay.Text & "Cold - Reduce starter's stamina by 4 and fielder's error ratings by 6"
                End If
            End If
            Text1.Text = RandomNumber(99, 0)
            intRolls = CShort(Text1.Text)
            If (chkDiceRolls.CheckState = CheckState.Checked) Then IncrementDiceRolls()
            intPos = 0
            ' The wind roll maps thresholds intStyle + 105 through +133 to optWind indexes 1, 0,
            ' 3, 4 and 2 in that order.
            If intRolls <= arrDeep(intStyle + 105) And intPos <> -1 Then intPos = -1 : Text1.Text = "Wind In" : IncrementDiceRolls() : optWind(1).Checked = True
            If intRolls <= arrDeep(intStyle + 112) And intPos <> -1 Then intPos = -1 : Text1.Text = "No Wind" : IncrementDiceRolls() : optWind(0).Checked = True
            If intRolls <= arrDeep(intStyle + 119) And intPos <> -1 Then intPos = -1 : Text1.Text = "Cross L-R" : IncrementDiceRolls() : optWind(3).Checked = True
            If intRolls <= arrDeep(intStyle + 126) And intPos <> -1 Then intPos = -1 : Text1.Text = "Cross R-L" : IncrementDiceRolls() : optWind(4).Checked = True
            If intRolls <= arrDeep(intStyle + 133) And intPos <> -1 Then intPos = -1 : Text1.Text = "Wind Out" : IncrementDiceRolls() : optWind(2).Checked = True
            ' A dome hit above leaves strDirect as "Dome", which replaces the rolled wind with a
            ' closed roof and no wind.
            If strDirect <> "" Then
                Text1.Text = strDirect
                IncrementDiceRolls()
                Text1.Text = "Closed"
                IncrementDiceRolls()
                optWind(0).Checked = True
            End If
        Else
            ' A dome that stays closed skips every roll and just reports no wind.
            Text1.Text = "Dome Closed"
            IncrementDiceRolls()
            Text1.Text = "No Wind"
            IncrementDiceRolls()
            optWind(0).Checked = True
        End If
        ' The form swaps the month, time and ballpark frames for the result frame, and clears the
        ' month and time choices so the next game starts fresh.
        fraMonth.Visible = False
        fraTime.Visible = False
        fraBallparks.Visible = False
        fraCrazyPlay.Text = "Weather Result"
        fraCrazyPlay.Visible = True
        lblCrazyPlay.Visible = True
        For intCounter = 0 To 6
            optMonth(intCounter).Checked = False
        Next
        optTime(0).Checked = False
        optTime(1).Checked = False
    End Function
End Class
