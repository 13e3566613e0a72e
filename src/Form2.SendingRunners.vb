' Handles a baseball play screen, mainly sending runners and the plays that can follow from it.
' Each Click handler turns the checked option button in a rating group into a number, shows a
' message box if nothing is checked, and otherwise calls a resolver. Handlers and resolvers pass
' values through shared variables instead of parameters: intStyle, intCounter and intWind hold the
' chosen ratings, intRolls holds dice rolls, and strAddText carries the outcome label.
' SendingRunners rolls, picks an outcome from rating-by-roll bands, and for Error?, Rundown and
' Collision! shows the next rating group and button, so the user's next click continues the play.
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Needs two ratings. SelectBuntRating leaves intCounter at -1 when nothing is picked, and
	''' JumpRating leaves intStyle at -99. Jump runs only when both are set, so one click can show
	''' both warnings.
	''' </summary>
	Private Sub cmdJump_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdJump.Click
		SelectBuntRating()
		If intCounter = -1 Then
            intRolls = MsgBox("You must select a hold rating")
        End If
        ' JumpRating runs even after a failed hold check, so the second warning can appear in the
        ' same click.
        JumpRating()
		If intStyle = -99 Then
            intRolls = MsgBox("You must select a jump rating")
        End If
        If intCounter <> -1 And intStyle <> -99 Then
            Jump()
        End If
	End Sub
	''' <summary>
	''' Maps the checked optJump button to intStyle. Index 0 gives 10 and each later index is one
	''' lower, down to index 13 giving -3, which matches the captions SendingRunners writes. For
	''' example, optJump(4) gives 6.
	''' </summary>
	Private Function JumpRating()
		' -99 is the "nothing selected" sentinel. It lies outside the 10 to -3 range, so callers
		' can test for it.
		intStyle = -99
		If optJump(0).Checked = True Then
            intStyle = 10
        End If
        If optJump(1).Checked = True Then
            intStyle = 9
        End If
        If optJump(2).Checked = True Then
            intStyle = 8
        End If
        If optJump(3).Checked = True Then
            intStyle = 7
        End If
        If optJump(4).Checked = True Then
            intStyle = 6
        End If
        If optJump(5).Checked = True Then
            intStyle = 5
        End If
        If optJump(6).Checked = True Then
            intStyle = 4
        End If
        If optJump(7).Checked = True Then
            intStyle = 3
        End If
        If optJump(8).Checked = True Then
            intStyle = 2
        End If
        If optJump(9).Checked = True Then
            intStyle = 1
        End If
        If optJump(10).Checked = True Then
            intStyle = 0
        End If
        If optJump(11).Checked = True Then
            intStyle = -1
        End If
        If optJump(12).Checked = True Then
            intStyle = -2
        End If
        If optJump(13).Checked = True Then
            intStyle = -3
        End If
    End Function

    ''' <summary>
    ''' The injury rating comes from the same SelectBuntRating selection, so intCounter = -1 means
    ''' no rating was chosen.
    ''' </summary>
    Private Sub cmdNewInjury_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNewInjury.Click
		SelectBuntRating()
		If intCounter = -1 Then
            intRolls = MsgBox("You must select an injury rating")
        End If
        If intCounter <> -1 Then
            NewInjury()
        End If
    End Sub

    ''' <summary>
    ''' Same check as the new-injury button, but it calls InjuryRecovery instead.
    ''' </summary>
    Private Sub cmdRecovered_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRecovered.Click
		SelectBuntRating()
		If intCounter = -1 Then
            intRolls = MsgBox("You must select a injury rating")
        End If
        If intCounter <> -1 Then
            InjuryRecovery()
        End If
    End Sub

	''' <summary>
	''' Range rating is taken from the optRange group. It is stored one-based in intRolls, so
	''' optRange(0) gives 1 and optRange(6) gives 7, and -1 means none was picked.
	''' </summary>
	Private Sub cmdRobbed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRobbed.Click
		intRolls = -1
		' intWind is borrowed as the loop index here, and then reused for the MsgBox result.
		For intWind = 0 To 6 
			If optRange(intWind).Checked = True Then
                intRolls = intWind + 1
            End If
        Next intWind
        If intRolls = -1 Then
            intWind = MsgBox("Enter Fielder's Range Rating", MsgBoxStyle.OkOnly, "Robbed?")
        End If
        If intRolls <> -1 Then
            DeepRobbed()
        End If
    End Sub

    ''' <summary>
    ''' Rundown reuses JumpRating. After SendingRunners shows only optJump(0) to optJump(10), the
    ''' speed chosen here ranges from 10 down to 0.
    ''' </summary>
    Private Sub cmdRundown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRundown.Click
		JumpRating()
		If intStyle = -99 Then
            intRolls = MsgBox("You must select an Speed rating")
        End If
        If intStyle <> -99 Then
            RundownResult()
        End If
    End Sub

	''' <summary>
	''' Error rating from the 20 optError buttons goes into intWind. optError(0) gives 20 and each
	''' later index is one lower, so optError(19) gives 1. RunError later reads intWind as the
	''' highest roll that still makes an accurate throw.
	''' </summary>
	Private Sub cmdRunError_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRunError.Click
		' -1 marks "no rating chosen", since valid values run from 1 to 20.
		intWind = -1
		If optError(0).Checked = True Then
            intWind = 20
        End If
        If optError(1).Checked = True Then
            intWind = 19
        End If
        If optError(2).Checked = True Then
            intWind = 18
        End If
        If optError(3).Checked = True Then
            intWind = 17
        End If
        If optError(4).Checked = True Then
            intWind = 16
        End If
        If optError(5).Checked = True Then
            intWind = 15
        End If
        If optError(6).Checked = True Then
            intWind = 14
        End If
        If optError(7).Checked = True Then
            intWind = 13
        End If
        If optError(8).Checked = True Then
            intWind = 12
        End If
        If optError(9).Checked = True Then
            intWind = 11
        End If
        If optError(10).Checked = True Then
            intWind = 10
        End If
        If optError(11).Checked = True Then
            intWind = 9
        End If
        If optError(12).Checked = True Then
            intWind = 8
        End If
        If optError(13).Checked = True Then
            intWind = 7
        End If
        If optError(14).Checked = True Then
            intWind = 6
        End If
        If optError(15).Checked = True Then
            intWind = 5
        End If
        If optError(16).Checked = True Then
            intWind = 4
        End If
        If optError(17).Checked = True Then
            intWind = 3
        End If
        If optError(18).Checked = True Then
            intWind = 2
        End If
        If optError(19).Checked = True Then
            intWind = 1
        End If
        If intWind = -1 Then
            intRolls = MsgBox("You must select an Error rating")
        End If
        If intWind <> -1 Then
            RunError()
        End If
    End Sub

	''' <summary>
	''' Resolves the Error? branch of SendingRunners. It relies on intWind already holding the error
	''' rating from cmdRunError_Click.
	''' </summary>
	Public Function RunError() 
		' Hides the button so the throw cannot be rolled twice for the same play.
		cmdRunError.Visible = False

		cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.tabletop-game.example " & Chr(169) & "2008-2020"
        ' When chkError(0) is checked the threshold drops by 6. For example, rating 14 becomes 8,
        ' and a roll of 9 is then wild.
        If chkError(0).CheckState = System.Windows.Forms.CheckState.Checked Then intWind = intWind - 6

        ' The roll is shown in Text1 first and read back into intRolls, so the displayed number
        ' and the compared number are always the same.
        Text1.Text = CStr(RandomNumber(20, 1))
		intRolls = CShort(Text1.Text)
        If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()
        ' Five carriage returns push the result text down inside the label.
        lblCrazyPlay.Text = vbCr & vbCr & vbCr & vbCr & vbCr
        ' Only a roll strictly above the adjusted rating is wild. A roll equal to it counts as
        ' accurate but late.
        If intRolls > intWind Then
            Text1.Text = "Wild Throw"
            IncrementDiceRolls()
            lblCrazyPlay.Text = lblCrazyPlay.Text & "Throw is wild.  All runners advance one extra base."
        Else
            Text1.Text = "Throw Late"
            IncrementDiceRolls()
            lblCrazyPlay.Text = lblCrazyPlay.Text & "Throw is accurate but late, runner safe.  Other runners hold."
        End If
    End Function

    ''' <summary>
    ''' Speed rating for sending a runner. Each option maps two higher than in JumpRating:
    ''' optJump(0) gives 12, down to optJump(13) giving -1. These are the values the SendingRunners
    ''' bands expect.
    ''' </summary>
    Private Sub cmdRunners_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRunners.Click
        intStyle = -99
        If optJump(0).Checked = True Then
            intStyle = 12
        End If
        If optJump(1).Checked = True Then
            intStyle = 11
        End If
        If optJump(2).Checked = True Then
            intStyle = 10
        End If
        If optJump(3).Checked = True Then
            intStyle = 9
        End If
        If optJump(4).Checked = True Then
            intStyle = 8
        End If
        If optJump(5).Checked = True Then
            intStyle = 7
        End If
        If optJump(6).Checked = True Then
            intStyle = 6
        End If
        If optJump(7).Checked = True Then
            intStyle = 5
        End If
        If optJump(8).Checked = True Then
            intStyle = 4
        End If
        If optJump(9).Checked = True Then
            intStyle = 3
        End If
        If optJump(10).Checked = True Then
            intStyle = 2
        End If
        If optJump(11).Checked = True Then
            intStyle = 1
        End If
        If optJump(12).Checked = True Then
            intStyle = 0
        End If
        If optJump(13).Checked = True Then
            intStyle = -1
        End If

        ' -99 is the same "nothing selected" sentinel that JumpRating uses.
        If intStyle = -99 Then
            intRolls = MsgBox("You must select a Speed rating", MsgBoxStyle.OkOnly, "Sending Runners?")
        End If
        If intStyle <> -99 Then
            SendingRunners()
        End If
    End Sub
    ''' <summary>
    ''' Resolves a sent runner from intStyle, set by cmdRunners_Click, and one roll. Any follow-up
    ''' play is left waiting for another button click.
    ''' </summary>
    Public Function SendingRunners() 
        cmdRunners.Visible = False
        fraJump.Visible = False
        ' Relabels the speed buttons to 10 through -3. These captions match the values JumpRating
        ' assigns, and JumpRating is what the Rundown button uses next.
        optJump(0).Text = "10"
        optJump(1).Text = "9"
        optJump(2).Text = "8"
        optJump(3).Text = "7"
        optJump(4).Text = "6"
        optJump(5).Text = "5"
        optJump(6).Text = "4"
        optJump(7).Text = "3"
        optJump(8).Text = "2"
        optJump(9).Text = "1"
        optJump(10).Text = "0"
        optJump(11).Text = "-1"
        optJump(12).Text = "-2"
        optJump(13).Text = "-3"

        lblCrazyPlay.Text = ""
        Text1.Text = CStr(RandomNumber(20, 1))
        intRolls = CShort(Text1.Text)
        ' When chkDiceRolls is checked, IncrementDiceRolls runs once for the numeric roll. It runs
        ' again without condition once Text1 shows the result text.
        If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()
        ' "Out" is the default result when no band below matches the rating and roll.
        strAddText = "Out"

        ' The bands run from worst to best for the runner, each with lower roll limits, and a
        ' later matching If overwrites an earlier one. The final label therefore comes from the
        ' last band the roll fits. This band only checks ratings 10 through -1.
        If (intStyle = 10 And intRolls < 20) Or (intStyle = 9 And intRolls < 20) Or (intStyle = 8 And intRolls < 19) Or (intStyle = 7 And intRolls < 18) Or (intStyle = 6 And intRolls < 17) Or (intStyle = 5 And intRolls < 16) Or (intStyle = 4 And intRolls < 15) Or (intStyle = 3 And intRolls < 14) Or (intStyle = 2 And intRolls < 13) Or (intStyle = 1 And intRolls < 12) Or (intStyle = 0 And intRolls < 11) Or (intStyle = -1 And intRolls < 10) Then strAddText = "Out +"

        ' Worked example, rating 6 and a roll of 12. Out + matches (12 < 17), Unusual Play matches
        ' (12 < 14), Error? matches (12 < 13), Collision! fails (needs < 12). The result is
        ' Error?.
        If (intStyle = 12 And intRolls < 21) Or (intStyle = 11 And intRolls < 20) Or (intStyle = 10 And intRolls < 19) Or (intStyle = 9 And intRolls < 18) Or (intStyle = 8 And intRolls < 17) Or (intStyle = 7 And intRolls < 16) Or (intStyle = 6 And intRolls < 14) Or (intStyle = 5 And intRolls < 13) Or (intStyle = 4 And intRolls < 11) Or (intStyle = 3 And intRolls < 10) Or (intStyle = 2 And intRolls < 8) Or (intStyle = 1 And intRolls < 7) Or (intStyle = 0 And intRolls < 5) Or (intStyle = -1 And intRolls < 4) Then strAddText = "Unusual Play"
        If (intStyle = 12 And intRolls < 20) Or (intStyle = 11 And intRolls < 19) Or (intStyle = 10 And intRolls < 18) Or (intStyle = 9 And intRolls < 17) Or (intStyle = 8 And intRolls < 16) Or (intStyle = 7 And intRolls < 15) Or (intStyle = 6 And intRolls < 13) Or (intStyle = 5 And intRolls < 12) Or (intStyle = 4 And intRolls < 10) Or (intStyle = 3 And intRolls < 9) Or (intStyle = 2 And intRolls < 7) Or (intStyle = 1 And intRolls < 6) Or (intStyle = 0 And intRolls < 4) Or (intStyle = -1 And intRolls < 3) Then strAddText = "Error?"
        If (intStyle = 12 And intRolls < 19) Or (intStyle = 11 And intRolls < 18) Or (intStyle = 10 And intRolls < 17) Or (intStyle = 9 And intRolls < 16) Or (intStyle = 8 And intRolls < 15) Or (intStyle = 7 And intRolls < 14) Or (intStyle = 6 And intRolls < 12) Or (intStyle = 5 And intRolls < 11) Or (intStyle = 4 And intRolls < 9) Or (intStyle = 3 And intRolls < 8) Or (intStyle = 2 And intRolls < 6) Or (intStyle = 1 And intRolls < 5) Or (intStyle = 0 And intRolls < 3) Or (intStyle = -1 And intRolls < 2) Then strAddText = "Collision!"
        ' The Safe band has no entry for rating -1, and the two bands below have none for 0 or -1.
        ' So a rating of -1 can do no better than Collision! on a roll of 1, and a rating of 0 no
        ' better than Safe.
        If (intStyle = 12 And intRolls < 18) Or (intStyle = 11 And intRolls < 17) Or (intStyle = 10 And intRolls < 16) Or (intStyle = 9 And intRolls < 15) Or (intStyle = 8 And intRolls < 14) Or (intStyle = 7 And intRolls < 13) Or (intStyle = 6 And intRolls < 11) Or (intStyle = 5 And intRolls < 10) Or (intStyle = 4 And intRolls < 8) Or (intStyle = 3 And intRolls < 7) Or (intStyle = 2 And intRolls < 5) Or (intStyle = 1 And intRolls < 4) Or (intStyle = 0 And intRolls < 2) Then strAddText = "Safe"
        ' Worked example, rating 6 and a roll of 3. Collision! matches (< 12), Safe matches (<
        ' 11), Safe (Adv?) matches (< 4), Safe + fails (needs < 2). The result is Safe (Adv?).
        If (intStyle = 12 And intRolls < 5) Or (intStyle = 11 And intRolls < 5) Or (intStyle = 10 And intRolls < 5) Or (intStyle = 9 And intRolls < 5) Or (intStyle = 8 And intRolls < 5) Or (intStyle = 7 And intRolls < 5) Or (intStyle = 6 And intRolls < 4) Or (intStyle = 5 And intRolls < 4) Or (intStyle = 4 And intRolls < 4) Or (intStyle = 3 And intRolls < 4) Or (intStyle = 2 And intRolls < 3) Or (intStyle = 1 And intRolls < 3) Then strAddText = "Safe (Adv?)"
        If (intStyle = 12 And intRolls < 3) Or (intStyle = 11 And intRolls < 3) Or (intStyle = 10 And intRolls < 3) Or (intStyle = 9 And intRolls < 3) Or (intStyle = 8 And intRolls < 3) Or (intStyle = 7 And intRolls < 3) Or (intStyle = 6 And intRolls < 2) Or (intStyle = 5 And intRolls < 2) Or (intStyle = 4 And intRolls < 2) Or (intStyle = 3 And intRolls < 2) Or (intStyle = 2 And intRolls < 2) Or (intStyle = 1 And intRolls < 2) Then strAddText = "Safe +"
        ' Text1 switches from the roll to the short label before any description is added to
        ' strAddText.
        Text1.Text = strAddText
        IncrementDiceRolls()

        fraCrazyPlay.Text = "Sending Runners?"
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.tabletop-game.example " & Chr(169) & "2008-2020"
        ' These tests compare the whole string, so at most one description is appended. The longer
        ' text then stops any later exact comparison from matching.
        If strAddText = "Safe +" Then strAddText = strAddText & " - Runner slides in safe.  Other runners advance one base. Cannot advance past 3rd on throw home."
        If strAddText = "Safe (Adv?)" Then strAddText = strAddText & " - Runner slides in safe.  Other runners may attempt to advance. Cannot advance past 3rd on throw home."
        If strAddText = "Safe" Then strAddText = strAddText & " - Runner slides in safe.  Other runners hold."
        If strAddText = "Out +" Then strAddText = strAddText & " - Runner is tagged out on a good throw.  Other runners advance one base.  Cannot advance past 3rd on throw home."
        If strAddText = "Out" Then strAddText = strAddText & " - Runner nailed on great throw!  Other runners hold."
        ' Unusual Play is replaced by a sub-result drawn with RandomNumber(9, 0). The checks run
        ' in order, so the last one that matches wins.
        If strAddText = "Unusual Play" Then
            Text1.Text = CStr(RandomNumber(9, 0))
            intRolls = CShort(Text1.Text)
            If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()

            strAddText = "Collision!"
            ' Rolls below 7 give Blown Call, or Hard Slide when intYear is above 2015. The next
            ' check can still override both with Rundown.
            If intRolls < 7 Then strAddText = "Blown Call"
            If intRolls < 7 And intYear > 2015 Then strAddText = "Hard Slide"
            ' Rolls below 3 give Rundown. Any roll of 7 or more keeps the default Collision!.
            If intRolls < 3 Then strAddText = "Rundown"
            Text1.Text = strAddText
            IncrementDiceRolls()
        End If

        ' The same intYear cutoff decides the wording below, so Blown Call always gets the
        ' ejection text and Hard Slide always gets the injury text.
        If strAddText = "Blown Call" Or strAddText = "Hard Slide" Then
            Text1.Text = CStr(RandomNumber(9, 0))
            intRolls = CShort(Text1.Text)
            If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()

            ' A third roll below 5 makes the runner safe. Any other roll makes the runner out.
            If intRolls < 5 Then
                Text1.Text = "Safe!"
                IncrementDiceRolls()
                If intYear < 2016 Then
                    strAddText = strAddText & " - Runner safe and fielder covering the bag is ejected for arguing the call!"
                Else
                    strAddText = strAddText & " - Runner safe and fielder covering the bag is injured for today from the hard slide!"
                End If
            Else
                Text1.Text = "Out!"
                IncrementDiceRolls()
                If intYear < 2016 Then
                    strAddText = strAddText & " - Runner out and is ejected for arguing the call!"
                Else
                    strAddText = strAddText & " - Runner out and is injured for today from the hard slide!"
                End If
            End If
        End If

        ' Error? needs the thrower's error rating. This clears and shows all 20 optError buttons
        ' and the two chkError boxes, and shows cmdRunError, whose click handler calls RunError.
        If strAddText = "Error?" Then
            For intCounter = 0 To 19 
                optError(intCounter).Checked = False
                optError(intCounter).Visible = True
            Next intCounter
            fraError.Visible = True
            chkError(0).Visible = True
            chkError(1).Visible = True
            cmdRunError.Visible = True
            fraCrazyPlay.Text = strAddText
            Label1.Text = "Enter Error Rating of Throwing Player"
        End If

        ' Rundown needs the runner's speed. The optJump captions were already relabeled above, so
        ' only values 10 to 0 are offered.
        If strAddText = "Rundown" Then
            fraJump.Visible = True
            fraJump.Text = "Speed Rating"
            ' The first loop unchecks and hides all 14 buttons. The second shows only indexes 0 to
            ' 10, which hides the -1 to -3 options.
            For intCounter = 0 To 13 
                optJump(intCounter).Checked = False
                optJump(intCounter).Visible = False
            Next intCounter
            For intCounter = 0 To 10 
                optJump(intCounter).Visible = True
            Next intCounter
            fraCrazyPlay.Text = strAddText
            Label1.Text = "Enter Unadjusted Speed Rating of Runner"
            cmdRundown.Visible = True
        End If


        ' Collision! shows the seven optRange buttons, unchecked, along with cmdCollision, so the
        ' range rating can be entered next.
        If strAddText = "Collision!" Then
            fraRange.Visible = True
            fraRange.Text = "Range"
            Label1.Text = "Enter Range for Collision!"
            For intCounter = 0 To 6
                optRange(intCounter).Checked = False
                optRange(intCounter).Visible = True
            Next intCounter
            lblCrazyPlay.Text = vbCr & vbCr & vbCr & vbCr & vbCr & "Enter Range Rating for Collision"
            cmdCollision.Visible = True
        End If

        ' Runs last on every path, so lblCrazyPlay always ends with strAddText, including the text
        ' written in the Collision! branch.
        lblCrazyPlay.Text = strAddText
    End Function
    ''' <summary>
    ''' Same 20-to-1 error mapping as cmdRunError_Click, but the value goes into intStyle and then
    ''' on to StealError.
    ''' </summary>
    Private Sub cmdStealError_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStealError.Click
        ' -1 marks "no rating chosen", since valid values run from 1 to 20.
        intStyle = -1
        If optError(0).Checked = True Then
            intStyle = 20
        End If
        If optError(1).Checked = True Then
            intStyle = 19
        End If
        If optError(2).Checked = True Then
            intStyle = 18
        End If
        If optError(3).Checked = True Then
            intStyle = 17
        End If
        If optError(4).Checked = True Then
            intStyle = 16
        End If
        If optError(5).Checked = True Then
            intStyle = 15
        End If
        If optError(6).Checked = True Then
            intStyle = 14
        End If
        If optError(7).Checked = True Then
            intStyle = 13
        End If
        If optError(8).Checked = True Then
            intStyle = 12
        End If
        If optError(9).Checked = True Then
            intStyle = 11
        End If
        If optError(10).Checked = True Then
            intStyle = 10
        End If
        If optError(11).Checked = True Then
            intStyle = 9
        End If
        If optError(12).Checked = True Then
            intStyle = 8
        End If
        If optError(13).Checked = True Then
            intStyle = 7
        End If
        If optError(14).Checked = True Then
            intStyle = 6
        End If
        If optError(15).Checked = True Then
            intStyle = 5
        End If
        If optError(16).Checked = True Then
            intStyle = 4
        End If
        If optError(17).Checked = True Then
            intStyle = 3
        End If
        If optError(18).Checked = True Then
            intStyle = 2
        End If
        If optError(19).Checked = True Then
            intStyle = 1
        End If

        If intStyle = -1 Then
            intRolls = MsgBox("You must select an Error rating")
        End If
        If intStyle <> -1 Then
            StealError()
        End If
    End Sub
    ''' <summary>
    ''' Steal rating is read through JumpRating, so intStyle runs from 10 down to -3, or is -99 when
    ''' nothing is checked.
    ''' </summary>
    Private Sub cmdStealing_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStealing.Click
        JumpRating()
        If intStyle = -99 Then
            intRolls = MsgBox("You must select a Steal rating")
        End If
        If intStyle <> -99 Then
            StealResult()
        End If
    End Sub
    ''' <summary>
    ''' Unlike cmdRobbed_Click, the range here is zero-based: optRange(0) gives 0. When no range is
    ''' checked, nothing happens and no message is shown.
    ''' </summary>
    Private Sub cmdToughPlay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdToughPlay.Click
        intRolls = -1
        For intWind = 0 To 6
            If optRange(intWind).Checked = True Then
                intRolls = intWind
            End If
        Next intWind

        If intRolls <> -1 Then
            ToughPlay()
        End If
    End Sub
    ''' <summary>
    ''' Needs a WP rating, read through SelectBuntRating into intCounter, and a PB rating. WPResult
    ''' runs only when both are set.
    ''' </summary>
    Private Sub cmdWildPitch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWildPitch.Click
        SelectBuntRating()
        If intCounter = -1 Then
            intRolls = MsgBox("You must select a WP rating", MsgBoxStyle.OkOnly, "Wild Pitch / Passed Ball")
        End If

        ' optPBRating(0) gives 5, down to optPBRating(4) giving 1, and -1 means none was selected.
        intStyle = -1
        If optPBRating(0).Checked = True Then
            intStyle = 5
        End If
        If optPBRating(1).Checked = True Then
            intStyle = 4
        End If
        If optPBRating(2).Checked = True Then
            intStyle = 3
        End If
        If optPBRating(3).Checked = True Then
            intStyle = 2
        End If
        If optPBRating(4).Checked = True Then
            intStyle = 1
        End If
        If intStyle = -1 Then
            intRolls = MsgBox("You must select a PB rating", MsgBoxStyle.OkOnly, "Wild Pitch / Passed Ball")
        End If

        ' Both checks have already run, so a click with neither rating shows two messages before
        ' returning.
        If intCounter <> -1 And intStyle <> -1 Then
            WPResult()
        End If
    End Sub

End Class
