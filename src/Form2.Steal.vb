' Resolves dice outcomes for base-running plays on this form: foul pops, steal attempts and their
' follow-ups (rundown, dropped or wild throws), jump-throw errors, balks and pickoffs. Each method
' draws a roll into Text1 and intRolls, then compares it with a rating in intStyle, a ballpark
' value or the play code in intCounter. Outcome text goes to Text1 and longer detail to
' lblCrazyPlay. When chkDiceRolls is ticked, IncrementDiceRolls runs after the raw roll, and it
' also runs after each outcome shown. These fields are shared across methods, and StealResult
' leaves strAddText as "SB+E2" or "Dropped?" for StealError to branch on later.
Option Strict Off
Option Explicit On

Partial Friend Class Form2
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the selected ballpark's record in the year's data file, rolls once, and maps the roll
    ''' through a five-row table chosen by arrDeep(14) to either a foul or an out at a named
    ''' position.
    ''' </summary>
    Public Function FoulResult()
        cmdFoulBall.Visible = False
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.tabletop-dice.example " & Chr(169) & "2008-2025"
        ' strDirect must already hold the leading part of the path, because the year and a fixed
        ' file name are appended to it. The loop below also reads discarded values into strDirect,
        ' so it no longer holds the path when this method ends.
        strDirect = strDirect & strYear & "Deep.elrira"
        FileOpen(1, strDirect, OpenMode.Input)
        ' intRolls holds the record count only while the file is read, and the roll replaces it
        ' afterwards.
        Input(1, intRolls)
        ' The first value in the file is the number of ballpark records. A value of 30 reads 30
        ' records, each a ballpark name followed by sixteen values (indexes 0 to 15).
        For intCounting = 1 To intRolls
            Input(1, strAddText)
            intPos = 0
            Do
                ' Only the record whose name equals the checked ballpark option fills
                ' arrDeep(0..15). Values from every other record are read into strDirect just to
                ' move past them. If no name matches, arrDeep keeps its earlier contents. If two
                ' names match, the later record wins.
                If strAddText = optBallpark(intBallpark).Text Then
                    Input(1, arrDeep(intPos))
                Else
                    Input(1, strDirect)
                End If
                intPos = intPos + 1
            Loop While intPos <= 15
        Next intCounting
        FileClose(1)
        ' The thresholds below are written for rolls from 0 up to 99, and the text box value is
        ' copied back into intRolls so it can be compared as a number.
        Text1.Text = RandomNumber(99, 0)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
            IncrementDiceRolls()
        End If
        ' The tests run from widest to narrowest band, so each later match overwrites an earlier
        ' one and the narrowest band the roll falls in decides the result. With arrDeep(14) = 3
        ' and a roll of 60, the result goes RF, then LF (<97), 3B (<94), 1B (<82) and C (<70), but
        ' not Foul (<50), so C stands. If arrDeep(14) is outside 1 to 5, the result stays RF.
        strAddText = "RF"
        If (arrDeep(14) = 2 And intRolls < 98) Or (arrDeep(14) = 3 And intRolls < 97) Or (arrDeep(14) = 4 And intRolls < 96) Or (arrDeep(14) = 5 And intRolls < 90) Then strAddText = "LF"
        If (arrDeep(14) = 1 And intRolls < 100) Or (arrDeep(14) = 2 And intRolls < 96) Or (arrDeep(14) = 3 And intRolls < 94) Or (arrDeep(14) = 4 And intRolls < 92) Or (arrDeep(14) = 5 And intRolls < 80) Then strAddText = "3B"
        If (arrDeep(14) = 1 And intRolls < 96) Or (arrDeep(14) = 2 And intRolls < 88) Or (arrDeep(14) = 3 And intRolls < 82) Or (arrDeep(14) = 4 And intRolls < 75) Or (arrDeep(14) = 5 And intRolls < 69) Then strAddText = "1B"
        If (arrDeep(14) = 1 And intRolls < 92) Or (arrDeep(14) = 2 And intRolls < 80) Or (arrDeep(14) = 3 And intRolls < 70) Or (arrDeep(14) = 4 And intRolls < 58) Or (arrDeep(14) = 5 And intRolls < 48) Then strAddText = "C"
        If (arrDeep(14) = 1 And intRolls < 86) Or (arrDeep(14) = 2 And intRolls < 68) Or (arrDeep(14) = 3 And intRolls < 50) Or (arrDeep(14) = 4 And intRolls < 32) Or (arrDeep(14) = 5 And intRolls < 14) Then strAddText = "Foul"
        ' Every result other than Foul is shown as an out at that position, for example "Out - C"
        ' in the trace above.
        If strAddText = "Foul" Then
            Text1.Text = "Foul"
            IncrementDiceRolls()
        Else
            Text1.Text = "Out - " & strAddText
            IncrementDiceRolls()
        End If
    End Function
    ''' <summary>
    ''' Rolls 1 to 10 against the runner's rating in intStyle. A roll above it puts the runner out.
    ''' Otherwise the defensive manager chooses between a second roll here and the Sending Runners
    ''' chart.
    ''' </summary>
    Public Function RundownResult()
        lblCrazyPlay.Visible = True
        lblCrazyPlay.Text = ""
        fraCrazyPlay.Visible = True
        fraCrazyPlay.Text = "Rundown"
        cmdRundown.Visible = False
        cmdCancel.Text = "&Continue"
        ' With intStyle = 6, a roll of 7 to 10 means out and a roll of 1 to 6 leaves the runner in
        ' the rundown.
        Text1.Text = RandomNumber(10, 1)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
            IncrementDiceRolls()
        End If
        If intRolls > intStyle Then
            lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner is out, other runners hold."
        Else
            lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner stays in rundown, other runners may advance."
            ' intRolls now holds the MsgBox result. Yes hands over to the chart
            ' handler, and No rolls a new runner here.
            intRolls = MsgBox("Do you want to go to the Sending Runners? chart for another runner?", MsgBoxStyle.YesNo, "Defensive Manager's Choice")
            ' A second roll of 7 with intStyle = 6 gives an out, and a roll of 6 gives safe. This
            ' roll can no longer leave the runner in the rundown.
            If intRolls <> MsgBoxResult.Yes Then
                lblCrazyPlay.Text = lblCrazyPlay.Text & vbCr
                Text1.Text = RandomNumber(10, 1)
                intRolls = Text1.Text
                If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
                    IncrementDiceRolls()
                End If
                ' The second roll is also 1 to 10 against the same intStyle.
                If intRolls > intStyle Then
                    lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner is out, other runners hold."
                Else
                    lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner is safe, other runners hold."
                End If
            Else
                fraJump.Visible = False
                fraCrazyPlay.Visible = False
                cmdCancel.Text = "&Cancel"
                Label1.Text = "ELRIRA Assistant Program " & Chr(169) & " 2008-2020 www.tabletop-dice.example " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision
                ' The chart click handler is called directly with the tenth chart button as
                ' sender. It runs to completion before the footer line below executes.
                cmdChart_Click(cmdChart.Item(9), New System.EventArgs())
            End If
        End If
        ' This runs after the chart handler returns, so it replaces the footer set just above.
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.tabletop-dice.example " & Chr(169) & "2008-2020"
    End Function
    ''' <summary>
    ''' Settles the thrown-ball check that StealResult set up, rolling 1 to 20 against the error
    ''' rating in intStyle. A roll above the rating means the throw gets away.
    ''' </summary>
    Public Function StealError()
        cmdStealError.Visible = False
        Text1.Text = RandomNumber(20, 1)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
            IncrementDiceRolls()
        End If
        ' Five leading carriage returns push the result text down inside lblCrazyPlay.
        lblCrazyPlay.Text = vbCr & vbCr & vbCr & vbCr & vbCr
        ' The 6-point cut changes the shared intStyle itself, so each further call with the box
        ' ticked lowers it again. A rating of 12 becomes 6, and then a roll of 9 counts as an
        ' error.
        If chkError(0).CheckState = System.Windows.Forms.CheckState.Checked Then intStyle = intStyle - 6
        ' strAddText still holds StealResult's outcome. "SB+E2" takes the catcher-throw branch,
        ' and any other value takes the dropped-throw branch.
        If strAddText = "SB+E2" Then
            If intRolls > intStyle Then
                Text1.Text = strAddText
                IncrementDiceRolls()
                lblCrazyPlay.Text = lblCrazyPlay.Text & "Throw goes into the outfield.  SB+E2, runners advance one extra base.  Runner may try for an additional base if Speed > 7."
            Else
                Text1.Text = "SB"
                IncrementDiceRolls()
                lblCrazyPlay.Text = lblCrazyPlay.Text & "Wild throw is blocked.  SB, no additional advancement."
            End If
        Else
            If intRolls > intStyle Then
                Text1.Text = "Error"
                IncrementDiceRolls()
                lblCrazyPlay.Text = lblCrazyPlay.Text & "Throw is dropped, no SB - one base error."
            Else
                Text1.Text = "CS"
                IncrementDiceRolls()
                lblCrazyPlay.Text = lblCrazyPlay.Text & "Low throw is scooped out of dirt, CS."
            End If
        End If
        cmdCancel.Text = "&Continue"
    End Function
    ''' <summary>
    ''' Rolls once on one of three steal charts, chosen by the timing options, and turns the roll
    ''' and the runner rating in intStyle into an outcome. Outcomes that need a second input display
    ''' prompts and the button for the follow-up step.
    ''' </summary>
    Public Function StealResult()
        cmdStealing.Visible = False
        Text1.Text = RandomNumber(99, 0)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
            IncrementDiceRolls()
        End If
        ' CS is the result when the roll is above every threshold for the current rating.
        strAddText = "CS"
        ' With neither timing option checked, the default chart below applies. optTime(0) and
        ' optTime(1) each select their own chart in the blocks further down.
        If optTime(0).Checked = False And optTime(1).Checked = False Then
            ' Later tests overwrite earlier ones, so the order from Rundown through Hard Slide is
            ' the order from widest band to narrowest. With intStyle = 5, a roll of 63 is Rundown
            ' (<65 but not <63), 60 is SB+E2 (<62 but not <54), and 2 is Collision.
            If (intStyle = 10 And intRolls < 94) Or (intStyle = 9 And intRolls < 89) Or (intStyle = 8 And intRolls < 84) Or (intStyle = 7 And intRolls < 78) Or (intStyle = 6 And intRolls < 72) Or (intStyle = 5 And intRolls < 65) Or (intStyle = 4 And intRolls < 57) Or (intStyle = 3 And intRolls < 49) Or (intStyle = 2 And intRolls < 41) Or (intStyle = 1 And intRolls < 32) Or (intStyle = 0 And intRolls < 23) Or (intStyle = -1 And intRolls < 13) Or (intStyle = -2 And intRolls < 8) Or (intStyle = -3 And intRolls < 7) Then strAddText = "Rundown"
            If (intStyle = 10 And intRolls < 92) Or (intStyle = 9 And intRolls < 87) Or (intStyle = 8 And intRolls < 82) Or (intStyle = 7 And intRolls < 76) Or (intStyle = 6 And intRolls < 70) Or (intStyle = 5 And intRolls < 63) Or (intStyle = 4 And intRolls < 55) Or (intStyle = 3 And intRolls < 47) Or (intStyle = 2 And intRolls < 39) Or (intStyle = 1 And intRolls < 30) Or (intStyle = 0 And intRolls < 21) Or (intStyle = -1 And intRolls < 11) Or (intStyle = -2 And intRolls < 6) Or (intStyle = -3 And intRolls < 5) Then strAddText = "Dropped?"
            If (intStyle = 10 And intRolls < 91) Or (intStyle = 9 And intRolls < 86) Or (intStyle = 8 And intRolls < 81) Or (intStyle = 7 And intRolls < 75) Or (intStyle = 6 And intRolls < 69) Or (intStyle = 5 And intRolls < 62) Or (intStyle = 4 And intRolls < 54) Or (intStyle = 3 And intRolls < 46) Or (intStyle = 2 And intRolls < 38) Or (intStyle = 1 And intRolls < 29) Or (intStyle = 0 And intRolls < 20) Or (intStyle = -1 And intRolls < 10) Or (intStyle = -2 And intRolls < 5) Or (intStyle = -3 And intRolls < 4) Then strAddText = "SB+E2"
            If (intStyle = 10 And intRolls < 78) Or (intStyle = 9 And intRolls < 74) Or (intStyle = 8 And intRolls < 70) Or (intStyle = 7 And intRolls < 65) Or (intStyle = 6 And intRolls < 60) Or (intStyle = 5 And intRolls < 54) Or (intStyle = 4 And intRolls < 47) Or (intStyle = 3 And intRolls < 40) Or (intStyle = 2 And intRolls < 33) Or (intStyle = 1 And intRolls < 25) Or (intStyle = 0 And intRolls < 17) Or (intStyle = -1 And intRolls < 8) Or (intStyle = -2 And intRolls < 4) Then strAddText = "SB"
            ' Collision, Blown Call and Hard Slide depend only on the roll, not on the rating. On
            ' this chart a rating outside -3 to 10 yields only these outcomes or CS.
            If intRolls < 3 Then strAddText = "Collision"
            ' The two year tests cover every integer year, so a roll of 0 always ends as exactly
            ' one of Blown Call or Hard Slide.
            If intRolls < 1 And intYear < 2016 Then strAddText = "Blown Call"
            If intRolls < 1 And intYear > 2015 Then strAddText = "Hard Slide" 'You do not get a blown call in high-pressure 1 run or greater situations in 2016+ parks
        End If
        If optTime(0).Checked = True Then
            If (intStyle = 10 And intRolls < 90) Or (intStyle = 9 And intRolls < 84) Or (intStyle = 8 And intRolls < 78) Or (intStyle = 7 And intRolls < 71) Or (intStyle = 6 And intRolls < 64) Or (intStyle = 5 And intRolls < 56) Or (intStyle = 4 And intRolls < 47) Or (intStyle = 3 And intRolls < 40) Or (intStyle = 2 And intRolls < 32) Or (intStyle = 1 And intRolls < 24) Or (intStyle = 0 And intRolls < 16) Or (intStyle = -1 And intRolls < 10) Or (intStyle = -2 And intRolls < 8) Or (intStyle = -3 And intRolls < 7) Then strAddText = "Rundown"
            If (intStyle = 10 And intRolls < 88) Or (intStyle = 9 And intRolls < 82) Or (intStyle = 8 And intRolls < 76) Or (intStyle = 7 And intRolls < 69) Or (intStyle = 6 And intRolls < 62) Or (intStyle = 5 And intRolls < 54) Or (intStyle = 4 And intRolls < 45) Or (intStyle = 3 And intRolls < 38) Or (intStyle = 2 And intRolls < 30) Or (intStyle = 1 And intRolls < 22) Or (intStyle = 0 And intRolls < 14) Or (intStyle = -1 And intRolls < 8) Or (intStyle = -2 And intRolls < 6) Or (intStyle = -3 And intRolls < 5) Then strAddText = "Dropped?"
            If (intStyle = 10 And intRolls < 87) Or (intStyle = 9 And intRolls < 81) Or (intStyle = 8 And intRolls < 75) Or (intStyle = 7 And intRolls < 68) Or (intStyle = 6 And intRolls < 61) Or (intStyle = 5 And intRolls < 53) Or (intStyle = 4 And intRolls < 44) Or (intStyle = 3 And intRolls < 37) Or (intStyle = 2 And intRolls < 29) Or (intStyle = 1 And intRolls < 21) Or (intStyle = 0 And intRolls < 13) Or (intStyle = -1 And intRolls < 7) Or (intStyle = -2 And intRolls < 5) Or (intStyle = -3 And intRolls < 4) Then strAddText = "SB+E2"
            If (intStyle = 10 And intRolls < 73) Or (intStyle = 9 And intRolls < 68) Or (intStyle = 8 And intRolls < 63) Or (intStyle = 7 And intRolls < 57) Or (intStyle = 6 And intRolls < 51) Or (intStyle = 5 And intRolls < 44) Or (intStyle = 4 And intRolls < 37) Or (intStyle = 3 And intRolls < 30) Or (intStyle = 2 And intRolls < 23) Or (intStyle = 1 And intRolls < 16) Or (intStyle = 0 And intRolls < 9) Or (intStyle = -1 And intRolls < 4) Then strAddText = "SB"
            If intRolls < 3 Then strAddText = "Collision"
            If intRolls < 1 And intYear < 2016 Then strAddText = "Blown Call"
            If intRolls < 1 And intYear > 2015 Then strAddText = "Hard Slide" 'You do not get a blown call in high-pressure 1 run or greater situations in 2016+ parks
        End If
        ' This chart has no SB+E2 row. Any rating of 2 or lower uses the last column of each row.
        If optTime(1).Checked = True Then
            If (intStyle = 10 And intRolls < 47) Or (intStyle = 9 And intRolls < 43) Or (intStyle = 8 And intRolls < 39) Or (intStyle = 7 And intRolls < 35) Or (intStyle = 6 And intRolls < 31) Or (intStyle = 5 And intRolls < 27) Or (intStyle = 4 And intRolls < 23) Or (intStyle = 3 And intRolls < 19) Or (intStyle <= 2 And intRolls < 17) Then strAddText = "Rundown"
            If (intStyle = 10 And intRolls < 39) Or (intStyle = 9 And intRolls < 35) Or (intStyle = 8 And intRolls < 31) Or (intStyle = 7 And intRolls < 27) Or (intStyle = 6 And intRolls < 23) Or (intStyle = 5 And intRolls < 19) Or (intStyle = 4 And intRolls < 15) Or (intStyle = 3 And intRolls < 11) Or (intStyle <= 2 And intRolls < 9) Then strAddText = "Dropped?"
            If (intStyle = 10 And intRolls < 36) Or (intStyle = 9 And intRolls < 32) Or (intStyle = 8 And intRolls < 28) Or (intStyle = 7 And intRolls < 24) Or (intStyle = 6 And intRolls < 20) Or (intStyle = 5 And intRolls < 16) Or (intStyle = 4 And intRolls < 12) Or (intStyle = 3 And intRolls < 8) Or (intStyle <= 2 And intRolls < 6) Then strAddText = "SB"
            ' The Collision band here is 0 to 5, wider than the 0 to 2 band on the other two
            ' charts.
            If intRolls < 6 Then strAddText = "Collision"
            If intRolls < 1 And intYear < 2016 Then strAddText = "Blown Call"
            If intRolls < 1 And intYear > 2015 Then strAddText = "Hard Slide" 'You do not get a blown call in high-pressure 1 run or greater situations in 2016+ parks
        End If
        ' Each display block below tests the final value of strAddText. Blocks that rewrite
        ' strAddText stop any later block from matching.
        If strAddText = "SB" Then
            Text1.Text = strAddText
            IncrementDiceRolls()
            cmdCancel.Text = "&Continue"
        End If
        If strAddText = "CS" Then
            Text1.Text = strAddText
            IncrementDiceRolls()
            cmdCancel.Text = "&Continue"
        End If
        ' Blown Call and Hard Slide each add text to strAddText, so none of the later equality
        ' tests match them.
        If strAddText = "Blown Call" Then
            Text1.Text = "Blown Call"
            IncrementDiceRolls()
            fraAdjust.Visible = False
            fraTime.Visible = False
            fraJump.Visible = False
            fraCrazyPlay.Visible = True
            fraCrazyPlay.Text = "Blown Call"
            strAddText = strAddText & vbCr & "Umpire blows call!" & vbCr
            ' A 0 to 9 roll splits the call: 0 to 4 means safe with the fielder ejected, and 5 to
            ' 9 means caught stealing with the runner ejected.
            Text1.Text = RandomNumber(9, 0)
            intRolls = Text1.Text
            If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
                IncrementDiceRolls()
            End If
            If intRolls < 5 Then
                strAddText = strAddText & "Runner is safe (SB) and fielder covering the bag is ejected!"
                Text1.Text = "SB"
                IncrementDiceRolls()
            Else
                strAddText = strAddText & "Runner is out (CS) and ejected for arguing!"
                Text1.Text = "CS"
                IncrementDiceRolls()
            End If
            lblCrazyPlay.Text = strAddText
            cmdCancel.Text = "&Continue"
        End If
        If strAddText = "Hard Slide" Then
            Text1.Text = "Hard Slide"
            IncrementDiceRolls()
            fraAdjust.Visible = False
            fraTime.Visible = False
            fraJump.Visible = False
            fraCrazyPlay.Visible = True
            fraCrazyPlay.Text = "Hard Slide"
            strAddText = strAddText & vbCr & "Fight erupts!" & vbCr
            Text1.Text = RandomNumber(9, 0)
            intRolls = Text1.Text
            If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
                IncrementDiceRolls()
            End If
            If intRolls < 5 Then
                strAddText = strAddText & "Runner is safe (SB) and fielder covering the bag is ejected!"
                Text1.Text = "SB"
                IncrementDiceRolls()
            Else
                strAddText = strAddText & "Runner is out (CS) and ejected for fighting!"
                Text1.Text = "CS"
                IncrementDiceRolls()
            End If
            lblCrazyPlay.Text = strAddText
            cmdCancel.Text = "&Continue"
        End If
        ' The outcome display and then the SB credit are each written to Text1 and followed by
        ' IncrementDiceRolls, so a collision passes through it twice.
        If strAddText = "Collision" Then
            Text1.Text = "Collision"
            IncrementDiceRolls()
            fraAdjust.Visible = False
            fraTime.Visible = False
            fraJump.Visible = False
            fraCrazyPlay.Visible = True
            fraCrazyPlay.Text = "Collision!"
            lblCrazyPlay.Text = "Runner and fielder collide and ball is knocked loose!  Runner safe (SB), check for injuries to both players."
            Text1.Text = "SB"
            IncrementDiceRolls()
            cmdCancel.Text = "&Continue"
        End If
        ' The footer is set before the SB+E2 and Dropped? blocks, which then replace it with their
        ' rating prompts.
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.tabletop-dice.example " & Chr(169) & "2008-2020"
        ' Clears and shows the twenty error-rating buttons and both error check boxes, and leaves
        ' strAddText as "SB+E2" for StealError's catcher branch.
        If strAddText = "SB+E2" Then
            Text1.Text = "SB + E2?"
            IncrementDiceRolls()
            fraAdjust.Visible = False
            fraTime.Visible = False
            fraJump.Visible = False
            lblCrazyPlay.Text = ""
            fraCrazyPlay.Text = "SB+E2"
            fraCrazyPlay.Visible = True
            fraError.Visible = True
            chkError(0).Visible = True
            chkError(1).Visible = True
            Label1.Text = "Enter Catcher Error Rating"
            cmdStealError.Visible = True
            For intCounter = 0 To 19
                optError(intCounter).Checked = False
                optError(intCounter).Visible = True
            Next
        End If
        ' Shows the same rating buttons without the check boxes. StealError takes its non-"SB+E2"
        ' branch for this case.
        If strAddText = "Dropped?" Then
            Text1.Text = strAddText
            IncrementDiceRolls()
            fraAdjust.Visible = False
            fraTime.Visible = False
            fraJump.Visible = False
            fraCrazyPlay.Text = "Dropped?"
            fraCrazyPlay.Visible = True
            Label1.Text = "Enter Fielder Error Rating"
            cmdStealError.Visible = True
            For intCounter = 0 To 19
                optError(intCounter).Checked = False
                optError(intCounter).Visible = True
            Next
        End If
        ' Eleven speed buttons, indexes 0 to 10, are cleared and shown, and the rundown button is
        ' made available. intStyle for the rundown roll comes from outside this method.
        If strAddText = "Rundown" Then
            fraAdjust.Visible = False
            Text1.Text = strAddText
            IncrementDiceRolls()
            fraTime.Visible = False
            lblCrazyPlay.Text = ""
            fraCrazyPlay.Text = "Speed Rating"
            Label1.Text = "Enter Speed Rating"
            fraJump.Text = "Speed Rating"
            For intCounter = 0 To 10
                optJump(intCounter).Checked = False
                optJump(intCounter).Visible = True
            Next
            cmdRundown.Visible = True
        End If
        ' Both timing options are locked whatever the outcome, so the chart used for this steal
        ' cannot change before the follow-up roll. The rating buttons stay open for a Rundown,
        ' which asks for the runner's speed on them.
        optTime(0).Enabled = False
        optTime(1).Enabled = False
        ' The loop disables indexes 0 to 13, more than the 0 to 10 that the Rundown block shows.
        For intCounting = 0 To 13
            If strAddText <> "Rundown" Then optJump(intCounting).Enabled = False
        Next
    End Function
    ''' <summary>
    ''' Resolves a wild throw on a jump play by rolling 0 to 20 against the error rating in
    ''' intStyle. A roll above it advances the runner on an E1, and any other roll holds the runner.
    ''' </summary>
    Public Function JumpResult()
        cmdJumpError.Visible = False
        ' As in StealError, ticking chkError(0) permanently lowers the shared intStyle by 6 on
        ' every call.
        If chkError(0).CheckState = System.Windows.Forms.CheckState.Checked Then intStyle = intStyle - 6
        ' The adjusted rating is displayed and counted before the roll, so a reader can see the
        ' number the roll must beat.
        Text1.Text = intStyle
        IncrementDiceRolls()
        Text1.Text = RandomNumber(20, 0)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
            IncrementDiceRolls()
        End If
        strAddText = vbCr & vbCr & vbCr & vbCr & vbCr
        ' The two tests are complementary, so exactly one runs. With a rating of 8, a roll of 8
        ' holds and a roll of 9 gives the E1.
        If intRolls > intStyle Then
            Text1.Text = "E1 + Choice"
            IncrementDiceRolls()
            strAddText = strAddText & "Runner advances one base on E1 and may try for additional base using Sending Runners? Chart. (OF fields)"
        End If
        If intRolls <= intStyle Then
            Text1.Text = "Holds"
            IncrementDiceRolls()
            strAddText = strAddText & "Runner must hold as wild throw is blocked."
        End If
        lblCrazyPlay.Visible = True
        lblCrazyPlay.Text = strAddText
    End Function
    ''' <summary>
    ''' Rolls 0 to 9 and declares a balk when the roll falls under the limit for the play type in
    ''' intCounter. Any intCounter outside 1 to 5 always gives Holds.
    ''' </summary>
    Public Function Balk()
        Text1.Text = RandomNumber(9, 0)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
            IncrementDiceRolls()
        End If
        strAddText = "Holds"
        ' intCounter is shared with the button loops in StealResult, which leave it at 20 or 11.
        ' The caller must set the play type just before this method runs.
        If intCounter = 5 And intRolls = 0 Then strAddText = "Balk" 'Shorthop PFF Balk if 0
        If intCounter = 4 And intRolls < 3 Then strAddText = "Balk" 'Line Drive PFF Balk if 0,1,2
        If intCounter = 3 And intRolls < 5 Then strAddText = "Balk" 'Ground Ball PFF Balk if 0,1,2,3,4
        If intCounter = 2 And intRolls < 7 Then strAddText = "Balk" 'Fly Ball PFF Balk if 0,1,2,3,4,5,6
        If intCounter = 1 And intRolls < 9 Then strAddText = "Balk" 'Bunt PFF Balk if 0,1,2,3,4,5,6,7,8
        cmdBalk.Visible = False
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.tabletop-dice.example " & Chr(169) & "2008-2020"
        Text1.Text = strAddText
        IncrementDiceRolls()
    End Function
    ''' <summary>
    ''' Uses the same 0 to 9 roll and intCounter scheme as Balk, but the limits rise from 1 to 5
    ''' instead of falling. A roll of 4 with intCounter = 3 is a pickoff, and the same roll with
    ''' intCounter = 2 holds.
    ''' </summary>
    Public Function Pickoff()
        Text1.Text = RandomNumber(9, 0)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
            IncrementDiceRolls()
        End If
        strAddText = "Holds"
        If intCounter = 1 And intRolls = 0 Then strAddText = "Pickoff" 'Break Even PFF Pickoff if 0
        If intCounter = 2 And intRolls < 3 Then strAddText = "Pickoff" 'Charlie PFF Pickoff if 0,1,2
        If intCounter = 3 And intRolls < 5 Then strAddText = "Pickoff" 'Baker PFF Pickoff if 0,1,2,3,4
        If intCounter = 4 And intRolls < 7 Then strAddText = "Pickoff" 'Able PFF Pickoff if 0,1,2,3,4,5,6
        If intCounter = 5 And intRolls < 9 Then strAddText = "Pickoff" 'Crafty PFF Pickoff if 0,1,2,3,4,5,6,7,8
        cmdPickoff.Visible = False
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.tabletop-dice.example " & Chr(169) & "2008-2020"
        Text1.Text = strAddText
        IncrementDiceRolls()
    End Function
End Class
