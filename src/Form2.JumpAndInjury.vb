' Resolves three roll-driven outcomes for the form: a runner's jump, how long a new injury lasts,
' and whether an injured player recovers. Each method draws a roll through RandomNumber, passes it
' through Text1 into intRolls, and looks it up in a table keyed by the rating in intCounter (and,
' for jumps, the adjusted intStyle). It then shows the result in Text1 and in the form's frames.
' The fields intCounter, intStyle, intRolls, strAddText and strDirect are shared with the rest of
' the form, so callers must set intCounter (and intStyle for Jump) first and should expect these
' methods to overwrite them. Jump also hands its result to the balk, pickoff, pitcher-error or
' chart click handlers.
Partial Friend Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Works by overwriting: each matching line below replaces strAddText, so a later, narrower
    ''' band outranks an earlier one. The resulting precedence is Pickoff? &lt; Balk? &lt; Holds
    ''' &lt; Jump -2 &lt; Attempts &lt; E1?. Example: intStyle 6 with optTime(1) checked becomes 2;
    ''' at intCounter 4 a roll of 15 passes Holds (&lt;88), Jump -2 (&lt;20) and Attempts (&lt;16)
    ''' but not E1? (&lt;2), so the result is Attempts and the chart handler runs.
    ''' </summary>
    Public Function Jump()
        ' The time options lower the style before the lookup; with neither option checked, the
        ' style is used as given.
        If optTime(0).Checked Then intStyle = intStyle - 2
        If optTime(1).Checked Then intStyle = intStyle - 4
        cmdJump.Visible = False
        cmdCancel.Text = "&Continue"
        ' Only the low end is clamped, so the tables, which start at style 1, still apply. A style
        ' above 10 matches no Holds, Jump -2, Attempts or E1? row and falls back to Balk? or
        ' Pickoff?.
        If intStyle < 1 Then intStyle = 1
        Text1.Text = RandomNumber(99, 0)
        ' The roll goes through Text1 as text and is parsed back into a Short.
        intRolls = CShort(Text1.Text)
        If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()
        ' Pickoff? is the default for the top of the range; any roll under 90 becomes at least a
        ' balk check, and the style rows below carve Holds out of that.
        strAddText = "Pickoff?"
        If intRolls < 90 Then strAddText = "Balk?"
        If intStyle = 1 And intRolls < 89 Then strAddText = "Holds"
        If intStyle = 2 And intRolls < 88 Then strAddText = "Holds"
        If intStyle = 3 And intRolls < 87 Then strAddText = "Holds"
        If intStyle = 4 And intRolls < 86 Then strAddText = "Holds"
        If intStyle = 5 And intRolls < 85 Then strAddText = "Holds"
        If intStyle = 6 And intRolls < 84 Then strAddText = "Holds"
        If intStyle = 7 And intRolls < 83 Then strAddText = "Holds"
        If intStyle = 8 And intRolls < 82 Then strAddText = "Holds"
        If intStyle = 9 And intRolls < 81 Then strAddText = "Holds"
        If intStyle = 10 And intRolls < 80 Then strAddText = "Holds"
        ' Only ratings 1 to 5 in intCounter have jump rows, so any other value leaves Holds or a
        ' balk or pickoff check. At rating 5, style 1 has no row, so it never reaches Jump -2 or
        ' Attempts here.
        If intCounter = 5 Then
            If intStyle = 2 And intRolls < 8 Then strAddText = "Jump -2"
            If intStyle = 3 And intRolls < 15 Then strAddText = "Jump -2"
            If intStyle = 4 And intRolls < 22 Then strAddText = "Jump -2"
            If intStyle = 5 And intRolls < 29 Then strAddText = "Jump -2"
            If intStyle = 6 And intRolls < 36 Then strAddText = "Jump -2"
            If intStyle = 7 And intRolls < 43 Then strAddText = "Jump -2"
            If intStyle = 8 And intRolls < 50 Then strAddText = "Jump -2"
            If intStyle = 9 And intRolls < 57 Then strAddText = "Jump -2"
            If intStyle = 10 And intRolls < 64 Then strAddText = "Jump -2"
            ' For each style, the Attempts threshold sits below the Jump -2 threshold, so these
            ' lines overwrite Jump -2 for the lowest rolls.
            If intStyle = 2 And intRolls < 6 Then strAddText = "Attempts"
            If intStyle = 3 And intRolls < 11 Then strAddText = "Attempts"
            If intStyle = 4 And intRolls < 17 Then strAddText = "Attempts"
            If intStyle = 5 And intRolls < 23 Then strAddText = "Attempts"
            If intStyle = 6 And intRolls < 29 Then strAddText = "Attempts"
            If intStyle = 7 And intRolls < 35 Then strAddText = "Attempts"
            If intStyle = 8 And intRolls < 41 Then strAddText = "Attempts"
            If intStyle = 9 And intRolls < 47 Then strAddText = "Attempts"
            If intStyle = 10 And intRolls < 53 Then strAddText = "Attempts"
        End If
        If intCounter = 4 Then
            If intStyle = 1 And intRolls < 12 Then strAddText = "Jump -2"
            If intStyle = 2 And intRolls < 20 Then strAddText = "Jump -2"
            If intStyle = 3 And intRolls < 27 Then strAddText = "Jump -2"
            If intStyle = 4 And intRolls < 34 Then strAddText = "Jump -2"
            If intStyle = 5 And intRolls < 41 Then strAddText = "Jump -2"
            If intStyle = 6 And intRolls < 48 Then strAddText = "Jump -2"
            If intStyle = 7 And intRolls < 55 Then strAddText = "Jump -2"
            If intStyle = 8 And intRolls < 62 Then strAddText = "Jump -2"
            If intStyle = 9 And intRolls < 69 Then strAddText = "Jump -2"
            If intStyle = 10 And intRolls < 76 Then strAddText = "Jump -2"
            If intStyle = 1 And intRolls < 10 Then strAddText = "Attempts"
            If intStyle = 2 And intRolls < 16 Then strAddText = "Attempts"
            If intStyle = 3 And intRolls < 21 Then strAddText = "Attempts"
            If intStyle = 4 And intRolls < 27 Then strAddText = "Attempts"
            If intStyle = 5 And intRolls < 32 Then strAddText = "Attempts"
            If intStyle = 6 And intRolls < 38 Then strAddText = "Attempts"
            If intStyle = 7 And intRolls < 43 Then strAddText = "Attempts"
            If intStyle = 8 And intRolls < 49 Then strAddText = "Attempts"
            If intStyle = 9 And intRolls < 54 Then strAddText = "Attempts"
            If intStyle = 10 And intRolls < 60 Then strAddText = "Attempts"
        End If
        If intCounter = 3 Then
            If intStyle = 1 And intRolls < 25 Then strAddText = "Jump -2"
            If intStyle = 2 And intRolls < 32 Then strAddText = "Jump -2"
            If intStyle = 3 And intRolls < 39 Then strAddText = "Jump -2"
            If intStyle = 4 And intRolls < 46 Then strAddText = "Jump -2"
            If intStyle = 5 And intRolls < 53 Then strAddText = "Jump -2"
            If intStyle = 6 And intRolls < 60 Then strAddText = "Jump -2"
            If intStyle = 7 And intRolls < 67 Then strAddText = "Jump -2"
            If intStyle = 8 And intRolls < 74 Then strAddText = "Jump -2"
            If intStyle = 9 And intRolls < 81 Then strAddText = "Jump -2"
            If intStyle = 10 And intRolls < 80 Then strAddText = "Jump -2"
            If intStyle = 1 And intRolls < 19 Then strAddText = "Attempts"
            If intStyle = 2 And intRolls < 25 Then strAddText = "Attempts"
            If intStyle = 3 And intRolls < 30 Then strAddText = "Attempts"
            If intStyle = 4 And intRolls < 36 Then strAddText = "Attempts"
            If intStyle = 5 And intRolls < 41 Then strAddText = "Attempts"
            If intStyle = 6 And intRolls < 47 Then strAddText = "Attempts"
            If intStyle = 7 And intRolls < 52 Then strAddText = "Attempts"
            If intStyle = 8 And intRolls < 58 Then strAddText = "Attempts"
            If intStyle = 9 And intRolls < 63 Then strAddText = "Attempts"
            If intStyle = 10 And intRolls < 69 Then strAddText = "Attempts"
        End If
        If intCounter = 2 Then
            If intStyle = 1 And intRolls < 37 Then strAddText = "Jump -2"
            If intStyle = 2 And intRolls < 43 Then strAddText = "Jump -2"
            If intStyle = 3 And intRolls < 48 Then strAddText = "Jump -2"
            If intStyle = 4 And intRolls < 54 Then strAddText = "Jump -2"
            If intStyle = 5 And intRolls < 59 Then strAddText = "Jump -2"
            If intStyle = 6 And intRolls < 65 Then strAddText = "Jump -2"
            If intStyle = 7 And intRolls < 70 Then strAddText = "Jump -2"
            If intStyle = 8 And intRolls < 76 Then strAddText = "Jump -2"
            If intStyle = 9 And intRolls < 81 Then strAddText = "Jump -2"
            If intStyle = 10 And intRolls < 80 Then strAddText = "Jump -2"
            If intStyle = 1 And intRolls < 28 Then strAddText = "Attempts"
            If intStyle = 2 And intRolls < 34 Then strAddText = "Attempts"
            If intStyle = 3 And intRolls < 39 Then strAddText = "Attempts"
            If intStyle = 4 And intRolls < 45 Then strAddText = "Attempts"
            If intStyle = 5 And intRolls < 50 Then strAddText = "Attempts"
            If intStyle = 6 And intRolls < 56 Then strAddText = "Attempts"
            If intStyle = 7 And intRolls < 61 Then strAddText = "Attempts"
            If intStyle = 8 And intRolls < 67 Then strAddText = "Attempts"
            If intStyle = 9 And intRolls < 72 Then strAddText = "Attempts"
            If intStyle = 10 And intRolls < 78 Then strAddText = "Attempts"
        End If
        If intCounter = 1 Then
            If intStyle = 1 And intRolls < 47 Then strAddText = "Jump -2"
            If intStyle = 2 And intRolls < 54 Then strAddText = "Jump -2"
            If intStyle = 3 And intRolls < 61 Then strAddText = "Jump -2"
            If intStyle = 4 And intRolls < 68 Then strAddText = "Jump -2"
            If intStyle = 5 And intRolls < 75 Then strAddText = "Jump -2"
            If intStyle = 6 And intRolls < 82 Then strAddText = "Jump -2"
            If intStyle = 7 And intRolls < 83 Then strAddText = "Jump -2"
            If intStyle = 8 And intRolls < 82 Then strAddText = "Jump -2"
            If intStyle = 9 And intRolls < 81 Then strAddText = "Jump -2"
            If intStyle = 10 And intRolls < 80 Then strAddText = "Jump -2"
            If intStyle = 1 And intRolls < 36 Then strAddText = "Attempts"
            If intStyle = 2 And intRolls < 42 Then strAddText = "Attempts"
            If intStyle = 3 And intRolls < 47 Then strAddText = "Attempts"
            If intStyle = 4 And intRolls < 53 Then strAddText = "Attempts"
            If intStyle = 5 And intRolls < 58 Then strAddText = "Attempts"
            If intStyle = 6 And intRolls < 64 Then strAddText = "Attempts"
            If intStyle = 7 And intRolls < 69 Then strAddText = "Attempts"
            If intStyle = 8 And intRolls < 75 Then strAddText = "Attempts"
            If intStyle = 9 And intRolls < 80 Then strAddText = "Attempts"
            If intStyle = 10 And intRolls < 80 Then strAddText = "Attempts"
        End If
        ' E1? is checked last, so it outranks every other result: a roll below the style number
        ' (only roll 0 at style 1, rolls under 10 at style 10) asks for a pitcher error rating.
        If intStyle = 1 And intRolls < 1 Then strAddText = "E1?"
        If intStyle = 2 And intRolls < 2 Then strAddText = "E1?"
        If intStyle = 3 And intRolls < 3 Then strAddText = "E1?"
        If intStyle = 4 And intRolls < 4 Then strAddText = "E1?"
        If intStyle = 5 And intRolls < 5 Then strAddText = "E1?"
        If intStyle = 6 And intRolls < 6 Then strAddText = "E1?"
        If intStyle = 7 And intRolls < 7 Then strAddText = "E1?"
        If intStyle = 8 And intRolls < 8 Then strAddText = "E1?"
        If intStyle = 9 And intRolls < 9 Then strAddText = "E1?"
        If intStyle = 10 And intRolls < 10 Then strAddText = "E1?"
        Text1.Text = strAddText
        ' Runs whether or not chkDiceRolls is checked, after Text1 has switched from the number to
        ' the outcome text.
        IncrementDiceRolls()
        ' Resets the caption using the assembly's major, minor and revision numbers; the outcome
        ' branches below may replace it with a prompt.
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.game-assistant.example " & Chr(169) & "2008-2020"
        If strAddText = "Balk?" Then
            fraBuntRating.Text = "Balk Rating"
            cmdBalk.Visible = True
            ' The loop reuses intCounter as its index, so after a Balk? or Pickoff? result the
            ' rating field is left at 5.
            For intCounter = 0 To 4
                Option1(intCounter).Checked = False
            Next intCounter
            fraJump.Visible = False
            fraTime.Visible = False
            ' Calls the balk handler directly, as if the button were clicked, after the rating
            ' options are cleared so no earlier choice carries over.
            cmdBalk_Click(cmdBalk, New System.EventArgs())
            Label1.Text = "Select Balk Rating"
        End If
        If strAddText = "Pickoff?" Then
            fraBuntRating.Text = "Pickoff Rating"
            cmdPickoff.Visible = True
            For intCounter = 0 To 4
                Option1(intCounter).Checked = False
            Next intCounter
            fraJump.Visible = False
            fraTime.Visible = False
            ' Same pattern as the balk branch, but for the pickoff rating.
            cmdPickoff_Click(cmdPickoff, New System.EventArgs())
            Label1.Text = "Select Pickoff Rating"
        End If
        ' A pitcher error check hides the jump, rating and time frames and shows all twenty error
        ' options unchecked, along with both error check boxes.
        If strAddText = "E1?" Then
            fraJump.Visible = False
            fraBuntRating.Visible = False
            fraTime.Visible = False
            fraCrazyPlay.Text = "Pitcher Error Rating"
            fraCrazyPlay.Visible = True
            fraError.Visible = True
            chkError(0).Visible = True
            chkError(1).Visible = True
            ' Here too intCounter is the loop index, and it ends at 20.
            For intCounter = 0 To 19
                optError(intCounter).Checked = False
                optError(intCounter).Visible = True
            Next intCounter
            Label1.Text = "Select Pitcher Error Rating"
            cmdJumpError.Visible = True
            cmdJumpError_Click(cmdJumpError, New System.EventArgs())
        End If
        ' Both jump outcomes go to the chart button at index 10.
        If strAddText = "Attempts" Or strAddText = "Jump -2" Then cmdChart_Click(cmdChart.Item(10), New System.EventArgs())
    End Function
    ''' <summary>
    ''' Turns the injury rating in intCounter and one roll into days missed, using intStyle as the
    ''' result, with -1 meaning no band has matched yet. Each line after the first fires only while
    ''' intStyle is still -1, so the first band whose threshold exceeds the roll wins. Example:
    ''' rating 3 with a roll of 45 fails &lt;20, &lt;32 and &lt;42 but passes &lt;47, giving 3 days.
    ''' </summary>
    Public Function NewInjury()
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.game-assistant.example " & Chr(169) & "2008-2020"
        cmdNewInjury.Visible = False
        cmdRecovered.Visible = False
        cmdCancel.Text = "&Continue"
        Text1.Text = RandomNumber(99, 0)
        intRolls = CShort(Text1.Text)
        If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()
        strDirect = ""
        intStyle = -1
        ' In VB, And binds tighter than Or, so each clause pairs one rating with its threshold; at
        ' rating 5, rolls under 80 give 0 days.
        If intCounter = 5 And intRolls < 80 Or intCounter = 4 And intRolls < 30 Or intCounter = 3 And intRolls < 20 Or intCounter = 2 And intRolls < 10 Or intCounter = 1 And intRolls < 5 Then intStyle = 0
        If intStyle = -1 And (intCounter = 5 And intRolls < 93 Or intCounter = 4 And intRolls < 50 Or intCounter = 3 And intRolls < 32 Or intCounter = 2 And intRolls < 17 Or intCounter = 1 And intRolls < 10) Then intStyle = 1
        If intStyle = -1 And (intCounter = 5 And intRolls < 98 Or intCounter = 4 And intRolls < 65 Or intCounter = 3 And intRolls < 42 Or intCounter = 2 And intRolls < 22 Or intCounter = 1 And intRolls < 15) Then intStyle = 2
        If intStyle = -1 And (intCounter = 5 And intRolls < 100 Or intCounter = 4 And intRolls < 75 Or intCounter = 3 And intRolls < 47 Or intCounter = 2 And intRolls < 26 Or intCounter = 1 And intRolls < 19) Then intStyle = 3
        ' Rating 5 has no bands beyond 3 days, so from here on only ratings 1 to 4 can reach
        ' longer absences.
        If intStyle = -1 And (intCounter = 4 And intRolls < 81 Or intCounter = 3 And intRolls < 52 Or intCounter = 2 And intRolls < 30 Or intCounter = 1 And intRolls < 23) Then intStyle = 4
        If intStyle = -1 And (intCounter = 4 And intRolls < 86 Or intCounter = 3 And intRolls < 57 Or intCounter = 2 And intRolls < 34 Or intCounter = 1 And intRolls < 26) Then intStyle = 5
        If intStyle = -1 And (intCounter = 4 And intRolls < 90 Or intCounter = 3 And intRolls < 61 Or intCounter = 2 And intRolls < 38 Or intCounter = 1 And intRolls < 29) Then intStyle = 6
        If intStyle = -1 And (intCounter = 4 And intRolls < 93 Or intCounter = 3 And intRolls < 64 Or intCounter = 2 And intRolls < 41 Or intCounter = 1 And intRolls < 31) Then intStyle = 7
        If intStyle = -1 And (intCounter = 4 And intRolls < 96 Or intCounter = 3 And intRolls < 67 Or intCounter = 2 And intRolls < 44 Or intCounter = 1 And intRolls < 33) Then intStyle = 8
        If intStyle = -1 And (intCounter = 4 And intRolls < 98 Or intCounter = 3 And intRolls < 70 Or intCounter = 2 And intRolls < 47 Or intCounter = 1 And intRolls < 35) Then intStyle = 9
        If intStyle = -1 And (intCounter = 4 And intRolls < 100 Or intCounter = 3 And intRolls < 73 Or intCounter = 2 And intRolls < 50 Or intCounter = 1 And intRolls < 37) Then intStyle = 10
        ' Past 10 days, the bands jump straight to 15 and then 21 days.
        If intStyle = -1 And (intCounter = 3 And intRolls < 88 Or intCounter = 2 And intRolls < 80 Or intCounter = 1 And intRolls < 49) Then intStyle = 15
        If intStyle = -1 And (intCounter = 3 And intRolls < 100 Or intCounter = 2 And intRolls < 100 Or intCounter = 1 And intRolls < 60) Then intStyle = 21
        ' Only rating 1 can reach 30 days or more.
        If intStyle = -1 And (intCounter = 1 And intRolls < 80) Then intStyle = 30
        ' A roll above 89 at rating 1 draws a second roll, which becomes the day count itself, and
        ' Text1 shows a label before the count is displayed. Rolls of 80 to 89 at rating 1 match
        ' no band and stay at -1.
        If intStyle = -1 And (intCounter = 1 And intRolls > 89) Then
            Text1.Text = RandomNumber(99, 0)
            intRolls = CShort(Text1.Text)
            Text1.Text = "# Missed"
            IncrementDiceRolls()
            intStyle = intRolls
        End If
        ' At this point -1 means season-ending; any other value, including 0, is shown as a day
        ' count, and only 1 takes the singular.
        If intStyle = -1 Then
            Text1.Text = "Out"
            IncrementDiceRolls()
        Else
            strDirect = intStyle & " Days"
            If intStyle = 1 Then strDirect = intStyle & " Day"
            Text1.Text = strDirect
            IncrementDiceRolls()
        End If
        Me.fraCrazyPlay.Text = "Injury Result"
        fraCrazyPlay.Visible = True
        lblCrazyPlay.Visible = True
        ' The note about the current game is kept for every outcome except 0, where the message is
        ' replaced outright.
        strAddText = "Days missed includes game now in progress." & vbCr & vbCr
        If intStyle = 0 Then strAddText = "Player is shaken up but stays in the game."
        If intStyle = 1 Then strAddText = strAddText & "Player is injured and will miss " & intStyle & " day."
        If intStyle > 1 Then strAddText = strAddText & "Player is injured and will miss " & intStyle & " days."
        If intStyle = -1 Then strAddText = strAddText & "Player is injured for the remainder of the season and post-season."
        lblCrazyPlay.Text = strAddText
    End Function
    ''' <summary>
    ''' Decides, with a roll from RandomNumber(20, 1), whether an injured player with rating
    ''' intCounter may play, is sore, or sits out; strDirect carries the verdict into both Text1 and
    ''' the label. Each of ratings 1 to 4 has one cut point: below it Play, at it Sore, above it
    ''' Out. Example: rating 3 gives Play on 13, Sore on 14 and Out on 15.
    ''' </summary>
    Public Function InjuryRecovery()
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.game-assistant.example " & Chr(169) & "2008-2020"
        cmdNewInjury.Visible = False
        cmdRecovered.Visible = False
        cmdCancel.Text = "&Continue"
        Text1.Text = RandomNumber(20, 1)
        intRolls = CShort(Text1.Text)
        strDirect = ""
        If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()
        ' Rating 5 plays whatever the roll. A rating outside 1 to 5 matches none of the three
        ' lines, so strDirect stays empty and the label shows only the rating and the roll.
        If intCounter = 5 Or intCounter = 4 And intRolls < 17 Or intCounter = 3 And intRolls < 14 Or intCounter = 2 And intRolls < 11 Or intCounter = 1 And intRolls < 8 Then strDirect = "Play"
        If intCounter = 4 And intRolls = 17 Or intCounter = 3 And intRolls = 14 Or intCounter = 2 And intRolls = 11 Or intCounter = 1 And intRolls = 8 Then strDirect = "Sore"
        If intCounter = 4 And intRolls > 17 Or intCounter = 3 And intRolls > 14 Or intCounter = 2 And intRolls > 11 Or intCounter = 1 And intRolls > 8 Then strDirect = "Out"
        Text1.Text = strDirect
        IncrementDiceRolls()
        fraCrazyPlay.Visible = True
        ' The label reads rating, roll, a blank line, then the verdict with its explanation
        ' appended below.
        strAddText = "Injury Rating - " & intCounter & vbCr
        strAddText = strAddText & "Die Roll - " & intRolls & vbCr & vbCr
        lblCrazyPlay.Visible = True
        strAddText = strAddText & strDirect
        If strDirect = "Play" Then strAddText = strAddText & " - Player is eligible to play."
        If strDirect = "Sore" Then strAddText = strAddText & " - Player may only DH or PH, and speed, stealing, and jump are reduced by 4.  Roll again before next game."
        If strDirect = "Out" Then strAddText = strAddText & " - Player must miss this game.  Roll again before next game."
        lblCrazyPlay.Text = strAddText
    End Function
End Class
