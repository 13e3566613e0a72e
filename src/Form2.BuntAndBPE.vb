' Resolves two dice-driven play results on the form and then puts the form back to its starting
' layout. BuntResult rolls for a fielder and adjusts the shared intCounter rating for that fielder
' and the defence checkboxes. It then rolls again and maps that roll through ballpark-dependent
' threshold tables to a result text, opening whatever panel the result needs next. BPEResult rolls
' once, reads eight thresholds for the selected ballpark from a text file and picks a result
' against four of them chosen by intCounter. Both depend on form-level state set elsewhere
' (intCounter, intRolls, intBallpark, strAddText, strDirect, strYear), and cmdCancel_Click hides
' the result panels and restores the main controls so another play can start.
Option Strict Off
Option Explicit On
Partial Class Form2
	Inherits System.Windows.Forms.Form

	'Variables for The Bunt Calculations
	
	Private Function BuntResult() As Object
		
		' When the outfield-in box is checked the rating drops by one; this and every later
		' decrement is floored at 1, so a lowered value never falls below 1.
		If chkOFin.CheckState = System.Windows.Forms.CheckState.Checked Then
			intCounter = intCounter - 1
			If intCounter < 1 Then intCounter = 1
		End If
		
		' The first roll picks the fielder; Text1 shows it and the next line converts the text
		' back to a number, an implicit conversion that Option Strict Off allows.
		Text1.Text = CStr(RandomNumber(9, 0)) 'Getting the first roll
		intRolls = Text1.Text
		' This roll is counted only when the dice-roll box is checked, whereas each fielder block
		' below counts unconditionally.
		If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then Call IncrementDiceRolls()
		
		' Rolls 0-1 go to the catcher, 2-4 to first base, 5-7 to third base and 8-9 to the
		' pitcher; intPos holds the fielder number that the next blocks test.
		If intRolls = 0 Or intRolls = 1 Then
			intPos = 2
		End If
		If intRolls = 2 Or intRolls = 3 Or intRolls = 4 Then
			intPos = 3
		End If
		If intRolls = 5 Or intRolls = 6 Or intRolls = 7 Then
			intPos = 5
		End If
		If intRolls = 8 Or intRolls = 9 Then
			intPos = 1
		End If
		
		' Catcher and pitcher always lower the rating. The corners lower it only when one of their
		' listed infield defence boxes is checked: boxes 1, 2 and 6 for first base, and 1, 2 and 3
		' for third. Example: a roll of 3 with intCounter 4 and chkIFDefense(6) checked gives
		' FirstBase and intCounter 3.
		If intPos = 2 Then
			Text1.Text = "Catcher"
			Call IncrementDiceRolls()
			intCounter = intCounter - 1
			If intCounter < 1 Then intCounter = 1
		End If
		
		If intPos = 3 Then
			Text1.Text = "FirstBase"
			Call IncrementDiceRolls()
			If chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Then
				intCounter = intCounter - 1
				If intCounter < 1 Then intCounter = 1
			End If
		End If
		
		If intPos = 5 Then
			Text1.Text = "ThirdBase"
			Call IncrementDiceRolls()
			If chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Then
				intCounter = intCounter - 1
				If intCounter < 1 Then intCounter = 1
			End If
		End If
		
		If intPos = 1 Then
			Text1.Text = "Pitcher"
			Call IncrementDiceRolls()
			intCounter = intCounter - 1
			If intCounter < 1 Then intCounter = 1
		End If
		'Finished with the Personnel Calculations
		
		cmdRollBunt.Visible = False
		' The second roll decides the outcome; it appears briefly in Text1 and is replaced by the
		' result text once the lookup ends.
		Text1.Text = CStr(RandomNumber(99, 0))
		intRolls = Text1.Text
		If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then Call IncrementDiceRolls()
		
		' Tough Play is the default for rolls of 90 and above, and Beat Out? covers anything below
		' 90 that no finer band below catches.
		strAddText = "Tough Play"
		If intRolls < 90 Then strAddText = "Beat Out?"
		
		' Each later If overwrites strAddText, and for every intCounter value the thresholds
		' shrink down the list, so the smallest band the roll falls into wins. Example with
		' intBallpark 1 and intCounter 3: a roll of 40 passes the Lead Out? (83), SH (73) and
		' Strikeout? (48) tests but fails Error? (38), giving Strikeout?. An intCounter outside 1
		' to 5 matches none of these lines.
		If intBallpark = 1 Then
			If (intRolls < 79 And intCounter = 5) Or (intRolls < 81 And intCounter = 4) Or (intRolls < 83 And intCounter = 3) Or (intRolls < 85 And intCounter = 2) Or (intRolls < 87 And intCounter = 1) Then strAddText = "Lead Out?"
			If (intRolls < 69 And intCounter = 5) Or (intRolls < 71 And intCounter = 4) Or (intRolls < 73 And intCounter = 3) Or (intRolls < 75 And intCounter = 2) Or (intRolls < 77 And intCounter = 1) Then strAddText = "SH"
			If (intRolls < 24 And intCounter = 5) Or (intRolls < 36 And intCounter = 4) Or (intRolls < 48 And intCounter = 3) Or (intRolls < 60 And intCounter = 2) Or (intRolls < 72 And intCounter = 1) Then strAddText = "Strikeout?"
			If (intRolls < 18 And intCounter = 5) Or (intRolls < 28 And intCounter = 4) Or (intRolls < 38 And intCounter = 3) Or (intRolls < 48 And intCounter = 2) Or (intRolls < 58 And intCounter = 1) Then strAddText = "Error?"
			If (intRolls < 13 And intCounter = 5) Or (intRolls < 23 And intCounter = 4) Or (intRolls < 33 And intCounter = 3) Or (intRolls < 43 And intCounter = 2) Or (intRolls < 53 And intCounter = 1) Then strAddText = "Lead Runner"
			If (intRolls < 3 And intCounter = 5) Or (intRolls < 6 And intCounter = 4) Or (intRolls < 9 And intCounter = 3) Or (intRolls < 12 And intCounter = 2) Or (intRolls < 15 And intCounter = 1) Then strAddText = "Popout"
			If (intRolls < 2 And intCounter = 5) Or (intRolls < 4 And intCounter = 4) Or (intRolls < 6 And intCounter = 3) Or (intRolls < 8 And intCounter = 2) Or (intRolls < 10 And intCounter = 1) Then strAddText = "DP?"
		Else
			' Every ballpark other than 1 uses this second table, with the same override order.
			If (intRolls < 74 And intCounter = 5) Or (intRolls < 76 And intCounter = 4) Or (intRolls < 78 And intCounter = 3) Or (intRolls < 80 And intCounter = 2) Or (intRolls < 82 And intCounter = 1) Then strAddText = "Lead Out?"
			If (intRolls < 67 And intCounter = 5) Or (intRolls < 69 And intCounter = 4) Or (intRolls < 71 And intCounter = 3) Or (intRolls < 73 And intCounter = 2) Or (intRolls < 75 And intCounter = 1) Then strAddText = "SH"
			If (intRolls < 17 And intCounter = 5) Or (intRolls < 28 And intCounter = 4) Or (intRolls < 39 And intCounter = 3) Or (intRolls < 50 And intCounter = 2) Or (intRolls < 61 And intCounter = 1) Then strAddText = "Strikeout?"
			If (intRolls < 11 And intCounter = 5) Or (intRolls < 20 And intCounter = 4) Or (intRolls < 29 And intCounter = 3) Or (intRolls < 38 And intCounter = 2) Or (intRolls < 47 And intCounter = 1) Then strAddText = "Error?"
			If (intRolls < 6 And intCounter = 5) Or (intRolls < 15 And intCounter = 4) Or (intRolls < 24 And intCounter = 3) Or (intRolls < 33 And intCounter = 2) Or (intRolls < 42 And intCounter = 1) Then strAddText = "Lead Runner"
			If (intRolls < 2 And intCounter = 5) Or (intRolls < 4 And intCounter = 4) Or (intRolls < 6 And intCounter = 3) Or (intRolls < 8 And intCounter = 2) Or (intRolls < 10 And intCounter = 1) Then strAddText = "Popout"
			If (intRolls < 1 And intCounter = 5) Or (intRolls < 2 And intCounter = 4) Or (intRolls < 3 And intCounter = 3) Or (intRolls < 4 And intCounter = 2) Or (intRolls < 5 And intCounter = 1) Then strAddText = "DP?"
		End If
		
		' The result replaces the roll in Text1, and the infield defence frame gives way to the
		' result frame.
		Text1.Text = strAddText
		Call IncrementDiceRolls()
		fraIFDefense.Visible = False
		fraCrazyPlay.Visible = True
		lblCrazyPlay.Text = "" 'This automatically resets it from previous crazy play.
		lblCrazyPlay.Visible = True
		
		' DP?, Popout, Lead Runner and SH are settled by the text alone and switch the cancel
		' button to Continue, which leads back into cmdCancel_Click.
		If strAddText = "DP?" Then 'Sacrifice Bunt Double Play
			fraCrazyPlay.Text = strAddText
			lblCrazyPlay.Text = "DP? - Batter bunts into DP with runner on 1st." & vbCr & "Runner on 2nd advances only if forced." & vbCr & "Runner on 3rd advances only if forced or DP." & vbCr & "Home to 1st DP with bases loaded." & vbCr & "Suicide Squeeze - Runner on 3rd out at plate."
			
			cmdCancel.Text = "&Continue"
			Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
		End If
		
		If strAddText = "Popout" Then 'Runner on third batter pops out
			fraCrazyPlay.Text = strAddText
			lblCrazyPlay.Text = "Popout - Batter pops out.  Runners hold." & vbCr & "Suicide Squeeze - Runner on 3rd doubled up."
			cmdCancel.Text = "&Continue"
			Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
		End If
		
		If strAddText = "Lead Runner" Then 'Lead runner stealing. Batter pops up
			fraCrazyPlay.Text = strAddText
			lblCrazyPlay.Text = "Lead Runner - Lead runner is out trying to advance.  Other runners advance one base."
			cmdCancel.Text = "&Continue"
			Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
		End If
		
		' Error? and Strikeout? need more input, so they show an option group and the button that
		' carries the play on. Their loops reuse intCounter as the index, so the rating is no
		' longer held there afterwards.
		If strAddText = "Error?" Then 'Sacrifice Bunt Error
			fraCrazyPlay.Text = strAddText
			For intCounter = 0 To 19
				optError(intCounter).Checked = False
				optError(intCounter).Visible = True
			Next intCounter
			fraError.Visible = True
			chkError(0).Visible = True
			chkError(1).Visible = True
			Label1.Text = "Select Unadjusted Error Rating"
			cmdBuntError.Visible = True
		End If
		
		If strAddText = "Strikeout?" Then 'Sacrifice Bunt Strikeout
			fraCrazyPlay.Text = strAddText
			fraKper9.Visible = True
			For intCounter = 0 To 4
				optK9(intCounter).Checked = False
				optK9(intCounter).Visible = True
			Next intCounter
			Label1.Text = "Select Pitcher's K/9 Rating"
			cmdBuntStrikeout.Visible = True
		End If
		
		' The answers can change strAddText to "Beat Out?" or "SH".
		' Those blocks come after this one, so the new value is handled in the same call; moving
		' them above would drop it.
		If strAddText = "Lead Out?" Then 'Runner on second bunting
			fraCrazyPlay.Text = strAddText
			' intRolls is reused to hold the dialog answer. Yes turns the play into Beat Out?. No
			' asks whether the defence goes for the lead runner: No there yields SH, and Yes keeps
			' Lead Out? and opens the speed picker.
			intRolls = MsgBox("Are you bunting for a hit?", MsgBoxStyle.YesNo, "Lead Out?")
			If intRolls = MsgBoxResult.Yes Then strAddText = "Beat Out?"
			If strAddText = "Lead Out?" Then 'Bunting for a hit was not chosen
				intRolls = MsgBox("Do you want to try to get the lead runner? (Speed -4 if in)", MsgBoxStyle.YesNo, "Defensive Manager") 'Going for the lead runner
				If intRolls <> MsgBoxResult.Yes Then strAddText = "SH"
				If strAddText = "Lead Out?" Then 'Trying to get the lead runner going
					cmdBuntSpeed.Visible = True
					fraJump.Visible = True
					fraJump.Text = "Lead Runner's Speed"
					Label1.Text = "Enter Lead Runner's Speed Rating"
					For intCounter = 0 To 10
						optJump(intCounter).Checked = False
						optJump(intCounter).Visible = True
					Next intCounter
				End If 'Calculating speed of the lead runner
			End If
		End If
		
		If strAddText = "SH" Then 'Sacrifice Hit
			fraCrazyPlay.Text = strAddText
			lblCrazyPlay.Text = "SH - Sacrifice.  Batter out at first, other runners advance one base." & vbCr & "Bunting for a hit - Batter out at first."
			cmdCancel.Text = "&Continue"
			Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
		End If
		
		' Beat Out? shows the same speed picker as Lead Out?, labelled for the batter, with
		' cmdBuntSpeed shown to continue.
		If strAddText = "Beat Out?" Then 'Bunting for hit
			fraCrazyPlay.Text = strAddText
			cmdBuntSpeed.Visible = True
			fraJump.Visible = True
			fraJump.Text = "Batter's Speed Rating"
			Label1.Text = "Enter Batter's Speed Rating"
			For intCounter = 0 To 10
				optJump(intCounter).Checked = False
				optJump(intCounter).Visible = True
			Next intCounter
		End If
		
		' Tough Play asks for the fielder's range through optRange 0 to 6, with cmdToughPlay shown
		' to continue.
		If strAddText = "Tough Play" Then 'Tough Play
			fraCrazyPlay.Text = strAddText
			fraRange.Visible = True
			fraRange.Text = strAddText
			For intCounter = 0 To 6
				optRange(intCounter).Checked = False
				optRange(intCounter).Visible = True
			Next intCounter
			Label1.Text = "Tough Play - Enter Fielder's Range"
			cmdToughPlay.Visible = True
		End If
		
	End Function
	
	''' <summary>
	''' Rolls a ballpark event and maps it through the thresholds of the selected ballpark, which
	''' are read from the year's bpe.elrira file.
	''' </summary>
	Private Function BPEResult() As Object
		
		' This roll is always counted, unlike the checkbox-dependent counting in BuntResult.
		Text1.Text = CStr(RandomNumber(99, 0)) 'Getting the first roll
		Call IncrementDiceRolls()
		
		' The file name is appended to whatever strDirect holds on entry, together with strYear.
		strDirect = strDirect & strYear & "bpe.elrira"
		
		FileOpen(1, strDirect, OpenMode.Input)
		' Each ballpark record in the file is eight values followed by one more field. The loop
		' skips intBallpark whole records and then reads the next eight values into arrBPE(1) to
		' arrBPE(8). With intBallpark 2, records 0 and 1 are skipped and the third record's
		' thresholds are kept; with 0 the first record is used.
		For intRolls = 0 To intBallpark - 1
			For intCounting = 1 To 8
				Input(1, arrBPE(intCounting))
			Next intCounting
			Input(1, strAddText)
		Next intRolls
		For intRolls = 1 To 8
			Input(1, arrBPE(intRolls))
		Next intRolls
		FileClose(1)
		Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
		
		' intCounter 2 or 3 compares the roll against arrBPE(1) to (4), and 0 or 1 against
		' arrBPE(5) to (8). Each chain tests from the highest threshold down, so the first one
		' exceeded decides. Any other intCounter leaves the roll number in Text1.
		If intCounter = 3 Or intCounter = 2 Then 'Clutch not hitter
			If Text1.Text > arrBPE(4) Then 'going deep!
				Text1.Text = "Deep!"
				Call IncrementDiceRolls()
			ElseIf Text1.Text > arrBPE(3) Then 'Grounder
				Text1.Text = "1B gcf"
				Call IncrementDiceRolls()
			ElseIf Text1.Text > arrBPE(2) Then
				Text1.Text = "E?"
				Call IncrementDiceRolls()
			ElseIf Text1.Text > arrBPE(1) Then 'Strikeout
				Text1.Text = "K"
				Call IncrementDiceRolls()
			Else
				Text1.Text = "EF cf" 'Error
				Call IncrementDiceRolls()
			End If
		End If
		
		If intCounter = 1 Or intCounter = 0 Then 'Not Clutch not hitter
			If Text1.Text > arrBPE(8) Then 'going deep!
				Text1.Text = "Deep!"
				Call IncrementDiceRolls()
			ElseIf Text1.Text > arrBPE(7) Then 'Grounder
				Text1.Text = "1B gcf"
				Call IncrementDiceRolls()
			ElseIf Text1.Text > arrBPE(6) Then
				Text1.Text = "E?"
				Call IncrementDiceRolls()
			ElseIf Text1.Text > arrBPE(5) Then 'strikeout
				Text1.Text = "K"
				Call IncrementDiceRolls()
			Else
				Text1.Text = "EF cf" 'Error
				Call IncrementDiceRolls()
			End If
		End If
		
		' The roll button is hidden so the result stays on screen until Continue runs
		' cmdCancel_Click.
		cmdRollBPE.Visible = False
		Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
		cmdCancel.Text = "&Continue"
	End Function

    ''' <summary>
    ''' Restores the form's starting layout after a play: it hides every control, shows the main
    ''' buttons and lists again, re-enables the option groups and clears the per-play selections.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        Me.Text = "ELRIRA Assistant " & strYear
        cmdCancel.Text = "&Cancel"

        intCounter = Me.Controls.Count
        ' Hiding every top-level control first closes any result frame or option group that
        ' BuntResult or BPEResult left open; only the controls set below reappear.
        For intCounting = 0 To Me.Controls.Count - 1
            Me.Controls.Item(intCounting).Visible = False
        Next

        lblCrazyPlay.Text = ""
        ' The outfield-in box is unchecked so the next bunt starts without its extra decrement.
        chkOFin.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkOFin.Text = "Outfield In"
        chkDeep.Visible = False
        chkDiceRolls.Visible = True
        For intCounter = 0 To 13
            cmdChart(intCounter).Visible = True
        Next intCounter
        For intCounter = 0 To 3
            OptBatting(intCounter).Visible = False
        Next intCounter
        cmdOne.Visible = True
        cmdTwo.Visible = True
        cmdThree.Visible = True
        cmdTwenty.Visible = True
        fraBallparks.Visible = False
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
        cmdExit.Visible = True

        cmdCancel.Visible = True
        Text1.Visible = True
        List1.Visible = True
        Label1.Visible = True
        fraCrazyPlay.Visible = False
        fraCrazyPlay.Text = "Crazy Play Result"
        imgLogo.Visible = True


        'Code to re-enable all features of the program
        For intRolls = 0 To 10 'Re-enable the infield defense options
            ' Setting Visible does not change Enabled, so options disabled earlier have to be
            ' re-enabled separately.
            chkIFDefense(intRolls).Enabled = True
        Next intRolls

        optSurface(0).Enabled = True 'Re-enable the surface type options
        optSurface(1).Enabled = True 'Re-enable the surface type options

        For intRolls = 0 To 3 'Re-enable the hitter handedness options
            OptBatting(intRolls).Enabled = True
        Next intRolls

        For intCounter = 0 To 29 'Re-enable the ballpark options
            optBallpark(intCounter).Enabled = True
        Next intCounter

        'Reset the 2008 crazy plays
        intRolls = 0
        ' Both counters are zeroed here, and the following loops then take intCounter over as
        ' their index.
        intCounter = 0
        For intCounter = 0 To 3
            optClutch(intCounter).Checked = False
        Next intCounter
        chkHitRun.CheckState = System.Windows.Forms.CheckState.Unchecked

        'Reset the 2009 crazy plays
        For intCounter = 0 To 4
            Option1(intCounter).Checked = False
        Next intCounter
        optTime(0).Enabled = True 'Re-enable the daytime or nighttime options
        optTime(1).Enabled = True 'Re-enable the daytime or nighttime options

        'Reset the 2013 crazy plays
        For intCounting = 0 To 13
            ' optJump is re-enabled for indexes 0 to 13, while the bunt pickers above show indexes
            ' 0 to 10.
            optJump(intCounting).Enabled = True 'Re-enable jump ball ratings
        Next intCounting

        'Reset the 2014 crazy plays radio button options
        optTime(0).Checked = False
        ' Both day/night options are cleared after being re-enabled above, leaving neither chosen
        ' for the next play.
        optTime(1).Checked = False
    End Sub
End Class
