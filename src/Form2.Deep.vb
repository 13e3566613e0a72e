Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
Public Function DeepResult()
cmdDeep.Visible = False
cmdCancel.Text = "&Continue"
'let user know this button won't function now
Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major &  "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-game-helper.example " & Chr(169) & "2008-2020"
'underneath disclaimer about program
strDirect = strDirect & strYear & "Deep.elrira"
' File number 1 must not already be open.
FileOpen(1, strDirect, OpenMode.Input)
	Input(1, intRolls)
	'distance table rolls used when sorting
	For intCounting = 0 To intRolls - 1
		Input(1, strAddText)
		intPos = 0
		Do
			' Each record is a ballpark name followed by 16 values. A non-matching record is
			' skipped by reading its 16 values into strAddText. For the matching record, values 1
			' to 15 fill arrDeep(0 To 14) and the 16th is read and dropped. If no name matches,
			' arrDeep keeps its previous contents.
			If strAddText <> optBallpark(intBallpark).Text Then
				Input(1, strAddText)
				'sorting to find proper ballpark
			Else
				If intPos <> 15 Then Input(1, arrDeep(intPos))
				'dynamic array to hold values to compare deepness for distance of hit ball
				If intPos = 15 Then Input(1, strAddText)
				
			End If
			intPos = intPos + 1
		Loop Until intPos > 15
		'sorting until find proper ballpark
	Next 'intCounting
FileClose(1)

'apply wind and clutch, if used in app
If intWind = 4 Then For intCounting = 0 To 6: arrDeep(intCounting) = arrDeep(intCounting) + 5: Next 'intCounting
If intWind = 3 Then For intCounting = 0 To 6: arrDeep(intCounting) = arrDeep(intCounting) - 5: Next 'intCounting
If intWind = 2 Then For intCounting = 0 To 2: arrDeep(intCounting) = arrDeep(intCounting) + 5: Next 'intCounting
If intWind = 2 Then For intCounting = 4 To 6: arrDeep(intCounting) = arrDeep(intCounting) - 5: Next 'intCounting
If intWind = 1 Then For intCounting = 4 To 6: arrDeep(intCounting) = arrDeep(intCounting) + 5: Next 'intCounting
If intWind = 1 Then For intCounting = 0 To 2: arrDeep(intCounting) = arrDeep(intCounting) - 5: Next 'intCounting
' Clutch and tired each add or subtract 5 on top of wind, so a depth can drop below 1. The floor
' is applied only after the direction is known.
If optClutch(0).Checked = True Then For intPos = 0 To 6: arrDeep(intPos) = arrDeep(intPos) + 5: Next 'intPos
If optClutch(1).Checked = True Then For intPos = 0 To 6: arrDeep(intPos) = arrDeep(intPos) - 5: Next 'intPos
If chkTired.CheckState = CheckState.Checked Then For intPos = 0 To 6: arrDeep(intPos) = arrDeep(intPos) - 5: Next 'intPos

Text1.Text = RandomNumber(9, 0)

' The roll goes through the label text and back, so it is shown before it is used.
intRolls = Text1.Text
' VB evaluates And before Or, so each clause is one style and roll pair. Style 0 reaches
' directions 1 to 6, style 2 reaches 0 to 5, style 1 only 3 to 6 and style 3 only 0 to 3. intStyle
' must be 0 to 3, or intPos keeps whatever the loops above left in it.
If intStyle = 0 And intRolls = 1 Or intStyle = 1 And intRolls = 1 Or intStyle = 1 And intRolls = 2 Then intPos = 6
If intStyle = 0 And intRolls = 2 Or intStyle = 0 And intRolls = 3 Or intStyle = 1 And intRolls = 3 Or intStyle = 1 And intRolls = 4 Or intStyle = 1 And intRolls = 5 Then intPos = 5
If intStyle = 2 And intRolls = 0 Then intPos = 5
If intStyle = 0 And intRolls = 4 Or intStyle = 0 And intRolls = 5 Or intStyle = 1 And intRolls = 6 Or intStyle = 1 And intRolls = 7 Or intStyle = 1 And intRolls = 8 Then intPos = 4
If intStyle = 2 And intRolls = 8 Or intStyle = 2 And intRolls = 9 Then intPos = 4
If intStyle = 0 And intRolls = 6 Or intStyle = 0 And intRolls = 7 Or intStyle = 1 And intRolls = 9 Or intStyle = 1 And intRolls = 0 Then intPos = 3
If intStyle = 2 And intRolls = 6 Or intStyle = 2 And intRolls = 7 Then intPos = 3
If intStyle = 3 And intRolls = 9 Or intStyle = 3 And intRolls = 0 Then intPos = 3
If intStyle = 0 And intRolls = 8 Or intStyle = 0 And intRolls = 9 Or intStyle = 2 And intRolls = 4 Or intStyle = 2 And intRolls = 5 Then intPos = 2
If intStyle = 3 And intRolls = 8 Or intStyle = 3 And intRolls = 7 Or intStyle = 3 And intRolls = 6 Then intPos = 2
If intStyle = 0 And intRolls = 0 Then intPos = 1
If intStyle = 2 And intRolls = 2 Or intStyle = 2 And intRolls = 3 Or intStyle = 3 And intRolls = 3 Or intStyle = 3 And intRolls = 4 Or intStyle = 3 And intRolls = 5 Then intPos = 1
If intStyle = 2 And intRolls = 1 Or intStyle = 3 And intRolls = 1 Or intStyle = 3 And intRolls = 2 Then intPos = 0

If chkDiceRolls.CheckState = CheckState.Checked Then Call IncrementDiceRolls()

If intPos = 6 Then Text1.Text = "RFL"
If intPos = 5 Then Text1.Text = "RF"
If intPos = 4 Then Text1.Text = "RCF"
If intPos = 3 Then Text1.Text = "CF"
If intPos = 2 Then Text1.Text = "LCF"
If intPos = 1 Then Text1.Text = "LF"
If intPos = 0 Then Text1.Text = "LFL"
Call IncrementDiceRolls()

'roll grounder, fly ball into foul territory or if competer a
'drunken, drugged, disorganized and just plain hit sloppy ball hit that is out of the park
If intPos = 0 Or intPos = 6 Then
Text1.Text = RandomNumber(99, 0)
intRolls = Text1.Text

If chkDiceRolls.CheckState = CheckState.Checked Then Call IncrementDiceRolls()

' Rolls 0 to 25, 26 of 100, are foul. This check runs only for the two line directions.
If intRolls < 26 Then
Text1.Text = "Foul Ball!"
Call IncrementDiceRolls()
GoTo Line1
End If
'don't continue if ball not fair
		
Text1.Text = "Fair Ball"
Call IncrementDiceRolls()
End If
'variable used to decide if need to roll again
'for homerun if, the ball hit is in the outfield, but above the wall

Line1:
' The foul case is detected by comparing the label text, so the message above and this test must
' match exactly.
If Text1.Text = "Foul Ball!" Then
Call cmdCancel_Click(cmdCancel, New System.EventArgs())
Exit Function
End If
'if ball not a fair ball, answer done
		
If arrDeep(intPos) < 1 Then arrDeep(intPos) = 1
'minimum defense is 1 feet

		
strDirect = "Distance " & arrDeep(intPos)
Text1.Text = strDirect

Call IncrementDiceRolls()
		
'guarantees at least one roll result falls back into column 0 as default
'otherwise, column zero is default result
' need to sort through other columns to match roll location to find
' pass through values
		
arrDistance(0) = 0
arrDistance(1) = 4
arrDistance(2) = 8
arrDistance(3) = 12
arrDistance(4) = 16
arrDistance(5) = 20
arrDistance(6) = 24
arrDistance(7) = 28
arrDistance(8) = 32
arrDistance(9) = 36
arrDistance(10) = 40
arrDistance(11) = 44
arrDistance(12) = 48
arrDistance(13) = 52
arrDistance(14) = 56
arrDistance(15) = 60
arrDistance(16) = 64
arrDistance(17) = 68
arrDistance(18) = 72
arrDistance(19) = 76
arrDistance(20) = 80
arrDistance(21) = 84
arrDistance(22) = 87
arrDistance(23) = 90
arrDistance(24) = 93
arrDistance(25) = 94
arrDistance(26) = 95
arrDistance(27) = 96
arrDistance(28) = 97
arrDistance(29) = 98
arrDistance(30) = 99
arrDistance(31) = 100

If chkDeep.CheckState = CheckState.Checked Then
'indicates ball is in outfield and not above wall
'could be in play or not; roll #s needed to make play
'no play at all, home run, clip wall, some distance beyond wall
		
'these lines of code locate the defensive #s to compare
'where the game wants to efficiently locate distance vs. depth compared
'the 6 throws positions dictated for outfield defense
		
If intCounter = 5 Then
If arrDeep(intPos) > 12 And arrDeep(intPos) < 45 Then
'translation code turning defense arrDistance() array to and fro makes hard to follow
intNeed = arrDistance(arrDeep(intPos) - 13)
Else
If arrDeep(intPos) < 13 Then intNeed = 0
If arrDeep(intPos) > 44 Then intNeed = 100
End If
End If

If intCounter = 4 Then
If arrDeep(intPos) > 7 And arrDeep(intPos) < 40 Then
intNeed = arrDistance(arrDeep(intPos) - 8)
Else
If arrDeep(intPos) < 8 Then intNeed = 0
If arrDeep(intPos) > 39 Then intNeed = 100
End If
End If

If intCounter = 3 Then
If arrDeep(intPos) > 2 And arrDeep(intPos) < 35 Then
intNeed = arrDistance(arrDeep(intPos) - 3)
Else
If arrDeep(intPos) < 3 Then intNeed = 0
If arrDeep(intPos) > 34 Then intNeed = 100
End If
End If

If intCounter = 2 Then
If arrDeep(intPos) > 1 And arrDeep(intPos) < 30 Then
' The -2 distance offset becomes +2 on the index. Depth 1 is reached by any roll because distances
' floor at 1.
intNeed = arrDistance(arrDeep(intPos) + 2)
Else
If arrDeep(intPos) = 1 Then intNeed = 0
If arrDeep(intPos) > 29 Then intNeed = 100
End If
End If

If intCounter = 1 Then
If arrDeep(intPos) > 1 And arrDeep(intPos) < 25 Then
intNeed = arrDistance(arrDeep(intPos) + 7)
Else
If arrDeep(intPos) = 1 Then intNeed = 0
If arrDeep(intPos) > 24 Then intNeed = 100
End If
End If

If intNeed < 100 Then strDirect = "Roll Needed " & intNeed Else strDirect = "Not Possible"
' intNeed is replaced by the message box result and is not read again.
intNeed = MsgBox(strDirect, , "Deep!")
End If
'message if want to indicate roll needed, for advanced style gaming only


Text1.Text = RandomNumber(99, 0)
intRolls = Text1.Text
strDirect = "Roll " & intRolls

If chkDiceRolls.CheckState = CheckState.Checked Then
Text1.Text = strDirect
Call IncrementDiceRolls()
End If

' The thresholds rise, so the last match is the highest index the roll reaches. Roll 50 gives 12,
' since 48 <= 50 < 52, and rolls 0 to 3 give column 0. Entry 31 (100) is never reached by a 0-99
' roll. intStyle is reused here, so the batting style is gone after this.
For intCounting = 0 To 31
'all rolls done in first column, manipulate others to line up with this column 0
If intRolls >= arrDistance(intCounting) Then
intStyle = intCounting
End If
Next 'intCounting

' Each offset must match the index shift used for intNeed above: intCounter 5 uses d - 13 there
' and adds 13 here. Change both together. intCounter 5 gives distances 13 to 43.
If intCounter = 5 Then intStyle = intStyle + 13
If intCounter = 4 Then intStyle = intStyle + 8
If intCounter = 3 Then intStyle = intStyle + 3
If intCounter = 2 Then intStyle = intStyle - 2
If intCounter = 1 Then intStyle = intStyle - 7
If intStyle < 1 Then intStyle = 1
strDirect = "Distance " & intStyle
Text1.Text = strDirect 'this is distance of outfield hit...homerun if far enough and deep enough defense

Call IncrementDiceRolls()

' Check for home run
If intStyle > arrDeep(intPos) Then
Text1.Text = "Home Run!"
Call IncrementDiceRolls()

cmdCancel_Click(cmdCancel, New System.EventArgs())
End If

If intStyle = arrDeep(intPos) Then
'check for home run
If arrDeep(intPos + 7) < 12 Then
Text1.Text = "Robbed?"

Call IncrementDiceRolls()

Call Robbed()
Else
Text1.Text = arrDeep(intPos + 7) & " ft"

Call IncrementDiceRolls()

Text1.Text = "Home Run!"

Call IncrementDiceRolls()

cmdCancel_Click(cmdCancel, New System.EventArgs())
End If
End If

If intStyle < arrDeep(intPos) Then
    ' The Boston rules are chosen by exact match on the option's display text.
    If optBallpark(intBallpark).Text <> "Boston" Then


        fraCrazyPlay.Text = "Deep! Result"
        fraCrazyPlay.Visible = True
        fraCrazyPlay.Top = VB6.TwipsToPixelsY(2000)

        If intPos = 5 Or intPos = 6 Then strDirect = "RF"
        If intPos = 2 Or intPos = 3 Or intPos = 4 Then strDirect = "CF"
        If intPos = 0 Or intPos = 1 Then strDirect = "LF"


        Text1.Text = "Caught - " & strDirect
        Call IncrementDiceRolls()

        strDirect = "Ball caught.  Batter out, runners on 2nd and 3rd advance, runner on 1st may attempt to advance.  "
        If intPos = 5 Or intPos = 6 Then strDirect = strDirect & "RF"
        If intPos = 2 Or intPos = 3 Or intPos = 4 Then strDirect = strDirect & "CF"
        If intPos = 0 Or intPos = 1 Then strDirect = strDirect & "LF"
        strDirect = strDirect & " throws."

        lblCrazyPlay.Text = strDirect
        lblCrazyPlay.Visible = True
    Else
        'Boston




        fraCrazyPlay.Text = "Deep! Result"
        fraCrazyPlay.Visible = True

        ' A short ball within 10 of the depth comes off the wall: at depth 30, distances 20 to 29
        ' do. The even or odd split reuses the 0-99 distance roll.
        If intStyle + 10 >= arrDeep(intPos) Then
            strDirect = "Off the Wall!  "
            If intRolls Mod 2 = 0 Then
                strDirect = strDirect & "Double!  "
            Else
                strDirect = strDirect & "Single, you can stretch into a double.  "

                If intPos = 5 Or intPos = 6 Then strDirect = strDirect & "RF"
                If intPos = 2 Or intPos = 3 Or intPos = 4 Then strDirect = strDirect & "CF"
                If intPos = 0 Or intPos = 1 Then strDirect = strDirect & "LF"
                strDirect = strDirect & " fields ball.  "
            End If
            strDirect = strDirect & "Runners advance two bases."

        Else
            strDirect = "Ball caught.  Batter out, runners on 2nd and 3rd advance, runner on 1st may attempt to advance.  "
            If intPos = 5 Or intPos = 6 Then strDirect = strDirect & "RF"
            If intPos = 2 Or intPos = 3 Or intPos = 4 Then strDirect = strDirect & "CF"
            If intPos = 0 Or intPos = 1 Then strDirect = strDirect & "LF"
            strDirect = strDirect & " would throw."

        End If


        lblCrazyPlay.Text = strDirect
        lblCrazyPlay.Visible = True

    End If

End If
'dependent on batter hitting the ball far enough to clear the fence
Exit Function

End Function

Public Function DeepRobbed()
cmdRobbed.Visible = False
Text1.Text = RandomNumber(20, 1)
' intWind and intCounter are overwritten here, so the wind and batting selections no longer hold
' after a leap.
intWind = Text1.Text
intCounter = arrDeep(intPos + 7)

If chkDiceRolls.CheckState = CheckState.Checked Then Call IncrementDiceRolls()

' This is a d20 roll against range intRolls and wall value intCounter. The branches are disjoint,
' so at most one sets the -1 flag, which a 1-20 roll never equals. Range 1 with a wall of 5 or
' less catches on 17 to 20. Only ranges 1 to 4 can catch; any other value gives a home run.
If intRolls = 1 And (intCounter = 10 Or intCounter = 11) And intWind = 20 Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1 'being used as flag
End If

If intRolls = 1 And (intCounter = 8 Or intCounter = 9) And (intWind = 20 Or intWind = 19) Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intRolls = 1 And (intCounter = 6 Or intCounter = 7) And (intWind = 20 Or intWind = 19 Or intWind = 18) Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intRolls = 1 And intCounter <= 5 And (intWind = 20 Or intWind = 19 Or intWind = 18 Or intWind = 17) Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intRolls = 2 And (intCounter = 10 Or intCounter = 11) And intWind = 20 Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1 'being used as flag
End If

If intRolls = 2 And (intCounter = 8 Or intCounter = 9) And intWind = 20 Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intRolls = 2 And (intCounter = 6 Or intCounter = 7) And (intWind = 20 Or intWind = 19) Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intRolls = 2 And intCounter <= 5 And (intWind = 20 Or intWind = 19 Or intWind = 18) Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intRolls = 3 And (intCounter = 8 Or intCounter = 9) And intWind = 20 Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1 'being used as flag
End If

If intRolls = 3 And (intCounter = 6 Or intCounter = 7) And intWind = 20 Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intRolls = 3 And intCounter <= 5 And (intWind = 20 Or intWind = 19) Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intRolls = 4 And intCounter <= 5 And intWind = 20 Then
Text1.Text = "Caught!!"
Call IncrementDiceRolls()

intWind = -1
End If

If intWind <> -1 Then
Text1.Text = "Home Run!"
Call IncrementDiceRolls()

End If

cmdCancel.Text = "&Continue"
Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major &  "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-game-helper.example " & Chr(169) & "2008-2020"

End Function


Public Function Robbed()
If intPos = 1 Or intPos = 0 Then strDirect = "LF"
If intPos = 2 Or intPos = 3 Or intPos = 4 Then strDirect = "CF"
If intPos = 5 Or intPos = 6 Then strDirect = "RF"
strDirect = strDirect & " leaps at the wall!  Enter Range"
Label1.Text = strDirect
fraRange.Text = strDirect
fraRange.Visible = True
' These loops reuse intRolls and leave it at 4. DeepRobbed reads that value unless intRolls is set
' again after this returns.
For intRolls = 0 To 6
'force user to manually input numbers...
optRange(intRolls).Checked = False
optRange(intRolls).Visible = True
Next 'intRolls

cmdRobbed.Visible = True
fraBallparks.Visible = False
fraWind.Visible = False
fraClutch.Visible = False
For intRolls = 0 To 3
OptBatting(intRolls).Visible = False
Next 'intRolls
End Function

Public Function RandomNumber(ByRef Upper As Short, ByRef Lower As Short) As Short
' Returns a random integer within a specified range
On Error GoTo RandomError
Randomize()
' Rnd is in [0, 1), so the result runs from Lower to Upper inclusive: (9, 0) gives 0 to 9 and (20,
' 1) gives 1 to 20. Any error returns 1.
RandomNumber = Fix(((Upper - Lower) + 1) * Rnd() + Lower)
Exit Function
RandomError:
	RandomNumber = 1
End Function

Private Function SelectSurface()
intBallpark = -1 'array starting at zero so starting value avoids zero
If optSurface(0).Checked = True Then intBallpark = 0
If optSurface(1).Checked = True Then intBallpark = 1
End Function

Private Function SelectBattingStyle()
' SelectBuntRating also writes intCounter, as 1 to 5. Whichever runs last decides the value, and
' the distance offsets handle only 1 to 5.
intCounter = -1 'array starting at zero so starting value avoids zero
If OptBatting(0).Checked = True Then intCounter = 0
If OptBatting(1).Checked = True Then intCounter = 1
If OptBatting(2).Checked = True Then intCounter = 2
If OptBatting(3).Checked = True Then intCounter = 3

End Function

Private Function SelectMonth()
intStyle = -1 'array starting at zero so starting value avoids zero
If optMonth(0).Checked = True Then intStyle = 1
If optMonth(1).Checked = True Then intStyle = 2
If optMonth(2).Checked = True Then intStyle = 3
If optMonth(3).Checked = True Then intStyle = 4
If optMonth(4).Checked = True Then intStyle = 5
If optMonth(5).Checked = True Then intStyle = 6
If optMonth(6).Checked = True Then intStyle = 7

End Function

Private Function SelectTime()
' SelectWind also writes intWind. Only values 1 to 4 change depths.
intWind = -1 'array starting at zero so starting value avoids zero
If optTime(0).Checked = True Then intWind = 0
If optTime(1).Checked = True Then intWind = 1
End Function

Private Function SelectBuntRating()
intCounter = -1 'array starting at zero so starting value avoids zero
If Option1(0).Checked = True Then intCounter = 5
If Option1(1).Checked = True Then intCounter = 4
If Option1(2).Checked = True Then intCounter = 3
If Option1(3).Checked = True Then intCounter = 2
If Option1(4).Checked = True Then intCounter = 1

End Function

Private Function SelectWind()
intWind = -1 'array starting at zero so starting value avoids zero
If optWind(0).Checked = True Then intWind = 5
If optWind(1).Checked = True Then intWind = 4
If optWind(2).Checked = True Then intWind = 3
If optWind(3).Checked = True Then intWind = 2
If optWind(4).Checked = True Then intWind = 1
End Function

Private Function SelectBallpark()
intBallpark = -1 'array starting at zero so starting value avoids zero
' The last checked of the 30 options wins. If none is checked, intBallpark stays -1.
For intCounting = 0 To 29
If optBallpark(intCounting).Checked Then intBallpark = intCounting
Next 'intCounting
End Function

Private Function IFDefense()
' intRolls is 0 if any of the 13 boxes is checked, else -1. DeepResult overwrites intRolls with
' the file's count.
intRolls = -1 'array starting at zero so starting value avoids zero
For intCounting = 0 To 12
If chkIFDefense(intCounting).CheckState = CheckState.Checked Then intRolls = 0
Next 'intCounting
End Function

End Class
