' Runs the chart screen of the form: a control array of chart buttons hides the previous controls
' and shows the inputs that one chart needs, and a roll button for that chart then checks the
' inputs and calls a result routine. The selection helpers return their answers through shared
' form fields (intCounter, intBallpark, intStyle, intWind, intRolls), with -1 meaning nothing
' chosen. Because several helpers write the same field, a caller must copy or test each value
' before the next helper overwrites it. Rolls made here go into Text1 first, and
' IncrementDiceRolls then copies Text1 into an eight-entry history shown in List1. Option Strict
' Off is needed for the late-bound Checked access on eventSender.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared handler for all fourteen chart buttons. Each call clears the previous roll and
    ''' strDirect, hides the chart buttons and the generic dice buttons, and then shows only the
    ''' frames, options and roll button that the chosen chart uses.
    ''' </summary>
    Private Sub cmdChart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChart.Click
        ' The position of the clicked button in the cmdChart control array selects the If block
        ' below; indexes run from 0 to 13.
        Dim Index As Short = cmdChart.GetIndex(eventSender)
        Text1.Text = ""
        strDirect = ""
        intCounter = 0
        ' The loop bound 13 matches the highest chart index, so every chart button is hidden,
        ' including the one that was clicked.
        Do Until intCounter > 13
            cmdChart(intCounter).Visible = False
            intCounter = intCounter + 1
        Loop
        cmdThree.Visible = False
		cmdTwo.Visible = False
		cmdOne.Visible = False
		cmdTwenty.Visible = False
		If Index = 0 Then
			Me.Text = "Ball Park Effects"
			
			' One ballpark option is shown per team, so intTeams must already hold the number of
			' teams or optBallpark will be indexed past its loaded members.
			For intCounter = 0 To intTeams - 1
				optBallpark(intCounter).Visible = True
			Next 
			For intCounter = 0 To 3
				OptBatting(intCounter).Checked = False
				OptBatting(intCounter).Visible = True
			Next 
			
			Label1.Text = "Select Batting Style, Ballpark, and Roll Dice"
			
			cmdRollBPE.Visible = True
			fraBallparks.Visible = True
		End If
		If Index = 1 Then
			Me.Text = "Bunting"
			fraBuntRating.Text = "Bunt Rating"
			fraBuntRating.Visible = True
			
			fraSurface.Visible = True
			fraSurface.Visible = True
			
			cmdRollBunt.Visible = True
			fraIFDefense.Visible = True
			
			chkOFin.Visible = True
			chkOFin.Text = "Squeeze Play"
			chkOFin.CheckState = System.Windows.Forms.CheckState.Unchecked
			Label1.Font = VB6.FontChangeSize(Label1.Font, 10)
			
			Label1.Text = "Select Bunting Rating, Playing Field, Defense, and Roll Dice"
			
			
			For intCounter = 0 To 12
				chkIFDefense(intCounter).Enabled = True
				chkIFDefense(intCounter).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(intCounter).Visible = True
			Next 
			
			' After all thirteen defense boxes are cleared, box 8 is checked as the starting
			' defense, so a user who changes nothing still passes the defense check in the bunt
			' roll.
			chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked
			
			For intCounter = 0 To 4
				Option1(intCounter).Checked = False
				Option1(intCounter).Visible = True
			Next 
			
			optSurface(1).Visible = True
			optSurface(0).Visible = True
		End If
        If Index = 2 Then
            Me.Text = "Crazy Play"
            cmdCrazyPlay.Visible = True
            fraCrazyPlay.Visible = True
            lblCrazyPlay.Text = ""
            lblCrazyPlay.Visible = True
            Label1.Text = "Click Roll Dice for result of Crazy Play!"
        End If
		If Index = 3 Then
			Me.Text = "Deep!"
			chkDeep.Visible = True
			fraBuntRating.Text = "Power Rating"
			fraBuntRating.Visible = True
			cmdDeep.Visible = True
			fraBallparks.Visible = True
			
			
			For intCounter = 0 To 4
				Option1(intCounter).Checked = False
				Option1(intCounter).Visible = True
			Next 
			
			For intCounter = 0 To intTeams - 1
				optBallpark(intCounter).Visible = True
			Next 
			
			Label1.Text = "Enter Batting, Power, Ballpark, and Wind - Clutch optional"
			
			fraWind.Visible = True
			
			For intCounter = 0 To 4
				optWind(intCounter).Visible = True
			Next 
			
			For intCounter = 0 To 3
				OptBatting(intCounter).Checked = False
				OptBatting(intCounter).Visible = True
			Next 
			
			fraClutch.Text = "Clutch"
            fraClutch.Visible = True
			
			For intCounter = 0 To 3
				optClutch(intCounter).Visible = True
			Next 
			optClutch(3).Checked = True

            chkTired.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTired.Visible = True
        End If
		If Index = 4 Then
			Me.Text = "Error"
			' The result of RandomNumber(9, 0) is stored as text and read back into intPos. The
			' values 1 through 9 map to position letters below, and 0 goes to the Else branch.
			Text1.Text = CStr(RandomNumber(9, 0))
			intPos = CShort(Text1.Text)
			
			If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then
				IncrementDiceRolls()
			End If
			
			' Each position number replaces the digit in Text1 with the label of a fielding
			' position, in scorecard order from 1 (P) to 9 (RF).
			If intPos = 1 Then
				Text1.Text = "P"
			End If
			If intPos = 2 Then
				Text1.Text = "C"
			End If
			If intPos = 3 Then
				Text1.Text = "1b"
			End If
			If intPos = 4 Then
				Text1.Text = "2b"
			End If
			If intPos = 5 Then
				Text1.Text = "3b"
			End If
			If intPos = 6 Then
				Text1.Text = "SS"
			End If
			If intPos = 7 Then
				Text1.Text = "LF"
			End If
			If intPos = 8 Then
				Text1.Text = "CF"
			End If
			If intPos = 9 Then
				Text1.Text = "RF"
			End If
			
			' For a nonzero position the error-rating inputs are shown so the roll can continue.
			' The history records Text1 after it was replaced, so List1 shows the position label
			' and not the digit.
			If intPos <> 0 Then
				IncrementDiceRolls()
				cmdError.Visible = True
				fraError.Visible = True
				chkError(0).Visible = True
				chkError(1).Visible = True
				chkError(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				fraCrazyPlay.Text = "Error Rating"
				
				
				fraCrazyPlay.Visible = True
				
				Label1.Text = "Enter Error rating - Cold or Infielder In if applicable"
				
				For intCounter = 0 To 19
					optError(intCounter).Visible = True
					optError(intCounter).Checked = False
				Next 
			Else
				' A roll of 0 produces the fixed "RG P" result, and Cancel is relabelled Continue
				' because no further input is needed.
				Text1.Text = "RG P"
				IncrementDiceRolls()
				cmdCancel.Text = "Continue"
			End If
		End If
		If Index = 5 Then
			cmdNormIFR.Visible = True
			Me.Text = "Range - Infield"
			chkDPin.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkDPin.Enabled = True
			chkDPin.Visible = True
			
			For intCounter = 0 To 3
				OptBatting(intCounter).Visible = True
				OptBatting(intCounter).Checked = False
				optLocation(intCounter).Checked = False
			Next 
			
			optLocation(4).Checked = False
			chkHitRun.Visible = True
			chkHitRun.Enabled = True
			fraSurface.Visible = True
			optSurface(0).Visible = True
			optSurface(1).Visible = True
			cmdIFR.Visible = True
			fraIFDefense.Visible = True
			
			For intCounter = 0 To 12
				chkIFDefense(intCounter).Enabled = True
				chkIFDefense(intCounter).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(intCounter).Visible = True
			Next 
			
			chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked
			Label1.Text = "Select Batting Style, Surface, and Defense"
		End If
		If Index = 6 Then
			Me.Text = "Injury"
			
			fraBuntRating.Visible = True
			fraBuntRating.Text = "Injury Rating"
			
			
			For intCounter = 0 To 4
				Option1(intCounter).Visible = True
				Option1(intCounter).Checked = False
			Next 
			
			cmdNewInjury.Visible = True
			cmdRecovered.Visible = True
			Label1.Text = "Enter Injury Rating and New Injury or Recovery"
		End If
		If Index = 7 Then
			Me.Text = "Jump"
			fraBuntRating.Visible = True
			fraBuntRating.Text = "Pitcher's Hold Rating"
			
			For intCounter = 0 To 4
				Option1(intCounter).Visible = True
				Option1(intCounter).Checked = False
			Next 
			Label1.Text = "Enter Hold Rating and Jump Rating"
			
			cmdJump.Visible = True
			fraJump.Text = "Jump Rating"
			fraJump.Visible = True
			
			For intCounter = 0 To 9
				optJump(intCounter).Checked = False
				optJump(intCounter).Visible = True
			Next 
			' The jump options are labelled in descending order, so option index 0 stands for
			' rating 10 and index 9 for rating 1.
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
			
			fraTime.Text = "Jump Adjustment"
			fraTime.Visible = True
			optTime(0).Text = "Third Base"
			optTime(1).Text = "Home"
			optTime(0).Visible = True
			optTime(1).Visible = True
		End If
		If Index = 8 Then
			Me.Text = "Range - Outfield"
			
			For intCounter = 0 To 3
				OptBatting(intCounter).Visible = True
				OptBatting(intCounter).Checked = False
			Next 
			
			fraSurface.Visible = True
			optSurface(0).Visible = True
			optSurface(1).Visible = True
			
			Label1.Text = "Select Batting Style, Surface, Ballpark, and Defense"
			fraBallparks.Visible = True
			
			For intCounter = 0 To intTeams - 1
				optBallpark(intCounter).Visible = True
			Next 
			chkOFin.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkOFin.Enabled = True
			chkOFin.Visible = True
			cmdOFR.Visible = True
		End If
		If Index = 9 Then
			Me.Text = "Sending Runners?"
			fraCrazyPlay.Text = "Sending Runners?"
			fraCrazyPlay.Visible = True
			lblCrazyPlay.Text = "Runner trying for 3rd on hit to OF: -2 lf or lfl, +2 rf or rfl" & vbCr & "Hit and Run +5" & vbCr & "Infield In throwing to home -5" & vbCr & vbCr & vbCr & vbCr & vbCr & vbCr & "Two outs +2 (Ignore on Hit and Run)"
			lblCrazyPlay.Visible = True
			
			fraJump.Visible = True
			fraJump.Text = "Adjusted Speed Rating"
			
			' This chart uses fourteen jump options, with index 0 labelled 12 and index 13
			' labelled -1. Code that reads the selection must map the index back to the rating in
			' the same way.
			For intCounter = 0 To 13
				optJump(intCounter).Checked = False
				optJump(intCounter).Visible = True
			Next 
			
			optJump(0).Text = "12"
			optJump(1).Text = "11"
			optJump(2).Text = "10"
			optJump(3).Text = "9"
			optJump(4).Text = "8"
			optJump(5).Text = "7"
			optJump(6).Text = "6"
			optJump(7).Text = "5"
			optJump(8).Text = "4"
			optJump(9).Text = "3"
			optJump(10).Text = "2"
			optJump(11).Text = "1"
			optJump(12).Text = "0"
			optJump(13).Text = "-1"
			Label1.Text = "Enter Adjusted Speed Rating"
			cmdRunners.Visible = True
		End If
		If Index = 10 Then
			Me.Text = "Stealing"
			fraCrazyPlay.Visible = True
			fraCrazyPlay.Text = "Stealing Adjustments"
			lblCrazyPlay.Text = "Catcher's Arm" & vbCr & "Pitcher's Steal Rating"
			fraAdjust.Visible = True
			lblAdjust.Text = "Turf  +1 to Steal" & vbCr & "Hit and Run  -3 Stealing" & vbCr & "Not Held  +2 Stealing"
			lblAdjust.Visible = True
			lblCrazyPlay.Visible = True
			fraJump.Visible = True
			fraJump.Text = "Adjusted Steal Rating"
			
			For intCounter = 0 To 13
				optJump(intCounter).Checked = False
				optJump(intCounter).Visible = True
			Next 
			fraTime.Visible = True
			fraTime.Text = "Base (Second is Default)"
			optTime(0).Visible = True
			optTime(0).Text = "Third Base"
			optTime(1).Visible = True
			optTime(1).Text = "Home"
			cmdStealing.Visible = True
			Label1.Text = "Select Adjusted Steal Rating (base if necessary)"
		End If
		If Index = 11 Then
			fraBallparks.Visible = True
			Me.Text = "Weather"
			cmdWeather.Visible = True
			Label1.Text = "Select Month, Day or Night, and Ballpark"
			
			fraMonth.Visible = True
			
			For intCounter = 0 To 6
				optMonth(intCounter).Visible = True
			Next 
			
			fraTime.Visible = True
			fraTime.Text = "Time"
			
			optTime(0).Visible = True
			optTime(0).Text = "Day"
			
			optTime(1).Visible = True
			optTime(1).Text = "Night"
			
			For intCounter = 0 To intTeams - 1
				optBallpark(intCounter).Visible = True
			Next 
		End If
		If Index = 12 Then
			Me.Text = "WP/PB/Foul?"
			
			' The Yes/No answer is kept in intRolls. Yes sets up the foul-ball inputs (ballpark
			' only), and No sets up the wild pitch and passed ball rating inputs.
			intRolls = MsgBox("Possible Foul Ball?", MsgBoxStyle.YesNo, "WP/PB/Foul?")
			If intRolls = MsgBoxResult.Yes Then
				Label1.Text = "Select Ballpark"
				For intCounter = 0 To intTeams - 1
					optBallpark(intCounter).Visible = True
				Next 
				fraBallparks.Visible = True
				cmdFoulBall.Visible = True
			Else
				chkHitRun.Enabled = True
				fraBuntRating.Visible = True
				fraBuntRating.Text = "Wild Pitch Rating"
				cmdWildPitch.Visible = True
				fraPB.Visible = True
				
				For intCounter = 0 To 4
					Option1(intCounter).Checked = False
					Option1(intCounter).Visible = True
					optPBRating(intCounter).Checked = False
					optPBRating(intCounter).Visible = True
				Next 
				
				chkHitRun.Visible = True
				chkHitRun.CheckState = System.Windows.Forms.CheckState.Unchecked
				
				Label1.Text = "Enter WP and PB ratings (Hit and Run if applicable)"
			End If
		End If
		If Index = 13 Then
			Me.Text = "Balk"
			fraBuntRating.Text = "Balk Rating"
			cmdBalk.Visible = True
			
			For intCounter = 0 To 4
				Option1(intCounter).Checked = False
				Option1(intCounter).Visible = True
			Next 
			
			fraBuntRating.Visible = True
			Label1.Text = "Select Balk Rating"
		End If
	End Sub
    ''' <summary>
    ''' Rolls a value from RandomNumber(999, 0), records it, and looks up the crazy-play text for
    ''' that roll in a year-specific data file.
    ''' </summary>
    Private Sub cmdCrazyPlay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCrazyPlay.Click
        Text1.Text = CStr(RandomNumber(999, 0))
        IncrementDiceRolls()
        
        cmdCrazyPlay.Visible = False
        cmdCancel.Text = "&Continue"
        
        ' strDirect was cleared when the chart was opened, so the file name is strYear followed by
        ' "CPlay.elrira".
        strDirect = strDirect & strYear & "CPlay.elrira"
        ' File number 1 is opened for sequential input. The file starts with a record count and
        ' then holds that many pairs of threshold and text.
        FileOpen(1, strDirect, OpenMode.Input)
        Input(1, intPos)
        ' Every pair is read, and each pair whose threshold is at or below the roll overwrites
        ' strDirect, so the last qualifying pair wins. With thresholds 0, 300 and 600 in that
        ' order, a roll of 450 keeps the text paired with 300.
        For intCounting = 1 To intPos
            Input(1, intCounter)
            Input(1, strAddText)
            intRolls = CShort(Text1.Text)
            If intRolls >= intCounter Then
                strDirect = strAddText
            End If
        Next intCounting
        FileClose(1)
        ' strDirect now holds the chosen text rather than a path. intRolls is reset because it
        ' served only as a scratch copy of the roll.
        lblCrazyPlay.Text = strDirect
        intRolls = 0
        
    End Sub
    ''' <summary>
    ''' Each missing selection produces its own message, and WeatherResult runs only when the
    ''' ballpark, the month and the time are all set. The month comes back in intStyle and the time
    ''' in intWind.
    ''' </summary>
    Private Sub cmdWeather_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWeather.Click


        SelectBallpark()

        If intBallpark = -1 Then
            intRolls = MsgBox("You must select a ballpark")
        End If

        SelectMonth()

        If intStyle = -1 Then
            intRolls = MsgBox("You must select a month")
        End If

        SelectTime()

        If intWind = -1 Then
            intRolls = MsgBox("You must select a time")
        End If

        If intBallpark <> -1 And intStyle <> -1 And intWind <> -1 Then

            WeatherResult()

        End If

    End Sub
    ''' <summary>
    ''' Collects the batting style, ballpark, power rating and wind for the Deep chart, then calls
    ''' DeepResult only when all four are present.
    ''' </summary>
    Private Sub cmdDeep_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDeep.Click


        SelectBattingStyle()
        intStyle = -1

        If intCounter = -1 Then
            intRolls = MsgBox("You must select a batting style")
        End If

        ' The batting style has to be copied out of intCounter at this point, because
        ' SelectBuntRating below reports the power rating through the same field and would
        ' overwrite it.
        intStyle = intCounter

        SelectBallpark()

        If intBallpark = -1 Then
            intRolls = MsgBox("You must select a ballpark")
        End If

        SelectBuntRating()

        If intCounter = -1 Then
            intRolls = MsgBox("You must select a bunting rating")
        End If

        SelectWind()

        If intWind = -1 Then
            intRolls = MsgBox("You must select a wind speed")
        End If

        ' At this point intCounter holds the power rating and intStyle holds the batting style; -1
        ' in any of the four fields skips the result.
        If intStyle <> -1 And intBallpark <> -1 And intCounter <> -1 And intWind <> -1 Then

            DeepResult()

        End If
    End Sub
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		
		intRolls = MsgBox("Confirm Exit", MsgBoxStyle.YesNo, "Exit Assistant")
		
		' End stops the application at once, without raising the form's closing events.
		If intRolls = MsgBoxResult.Yes Then
			End
		End If
		
	End Sub
	''' <summary>
	''' The batting style comes back in intCounter and the ballpark in intBallpark. BPEResult runs
	''' only when neither is -1.
	''' </summary>
	Private Sub cmdRollBPE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRollBPE.Click

        SelectBattingStyle()

        If intCounter = -1 Then
            intRolls = MsgBox("You must select a batting style")
        End If

        SelectBallpark()

        If intBallpark = -1 Then
            intRolls = MsgBox("You must select a ballpark")
        End If

        If intCounter <> -1 And intBallpark <> -1 Then
            BPEResult()
        End If

    End Sub
	Private Sub cmdRollBunt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRollBunt.Click

        SelectBuntRating()

        If intCounter = -1 Then
            intRolls = MsgBox("You must select a bunting rating")
        End If

        ' SelectSurface reports grass or turf through intBallpark, so that field means surface
        ' here and not ballpark.
        SelectSurface()

        If intBallpark = -1 Then
            intRolls = MsgBox("You must select Grass or Turf")
        End If

        ' IFDefense reports through intRolls, with -1 meaning no defense box is checked. The
        ' message box result goes into intPos so that intRolls keeps that flag.
        IFDefense()

        If intRolls = -1 Then
            intPos = MsgBox("You must select an IF Defense")
        End If

        ' BuntResult needs all three values, so any -1 leaves the form waiting for the missing
        ' input.
        If intCounter <> -1 And intBallpark <> -1 And intRolls <> -1 Then

            BuntResult()

        End If

    End Sub
	''' <summary>
	''' The dice buttons each roll a different range and record it. The button just used turns white
	''' and the other three turn blue, which shows which die produced the value in Text1.
	''' </summary>
	Private Sub CmdThree_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdThree.Click
		
		Text1.Text = CStr(RandomNumber(999, 0))
		IncrementDiceRolls()
		
		cmdTwo.BackColor = System.Drawing.Color.Blue
		cmdOne.BackColor = System.Drawing.Color.Blue
		cmdTwenty.BackColor = System.Drawing.Color.Blue
		
		cmdThree.BackColor = System.Drawing.Color.White
    End Sub
    Private Sub CmdTwo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTwo.Click

        Text1.Text = CStr(RandomNumber(99, 0))
        IncrementDiceRolls()

        cmdTwo.BackColor = System.Drawing.Color.White
        cmdOne.BackColor = System.Drawing.Color.Blue
        cmdTwenty.BackColor = System.Drawing.Color.Blue
        cmdThree.BackColor = System.Drawing.Color.Blue
    End Sub
    Private Sub CmdOne_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOne.Click


        Text1.Text = CStr(RandomNumber(9, 0))
        IncrementDiceRolls()

        cmdTwo.BackColor = System.Drawing.Color.Blue
        cmdOne.BackColor = System.Drawing.Color.White
        cmdTwenty.BackColor = System.Drawing.Color.Blue
        cmdThree.BackColor = System.Drawing.Color.Blue
    End Sub
    Private Sub cmdTwenty_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTwenty.Click

        ' Unlike the zero-based dice, this call passes 1 as its second argument, so its range
        ' differs from the others.
        Text1.Text = CStr(RandomNumber(20, 1))
        IncrementDiceRolls()

        cmdTwo.BackColor = System.Drawing.Color.Blue
        cmdOne.BackColor = System.Drawing.Color.Blue
        cmdTwenty.BackColor = System.Drawing.Color.White
        cmdThree.BackColor = System.Drawing.Color.Blue
    End Sub
	''' <summary>
	''' CheckedChanged fires both for the option being cleared and for the one being set. Testing
	''' Checked means only the newly selected option runs SelectBattingStyle.
	''' </summary>
	Private Sub OptBatting_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptBatting.CheckedChanged
		If eventSender.Checked Then
			SelectBattingStyle()
			
		End If
	End Sub
	
	''' <summary>
	''' Appends the current Text1 value to the roll history in arrRolls, using slots 1 through 8,
	''' and redraws List1 from it. Callers must set Text1 before calling.
	''' </summary>
	Public Function IncrementDiceRolls()
		
		
		intDiceRolls = intDiceRolls + 1
		
		' Once the history is full the entries shift down one slot. On the ninth roll, slot 1
		' takes slot 2's value, and so on through slot 7, which takes slot 8's; the new roll goes
		' into slot 8 and the count returns to 8.
		If intDiceRolls > 8 Then
			
			For intIncrementCount = 2 To 8
				arrRolls(intIncrementCount - 1) = arrRolls(intIncrementCount)
			Next 
			arrRolls(8) = Text1.Text
			
			intDiceRolls = 8
		Else
			arrRolls(intDiceRolls) = Text1.Text
		End If
		
		
		' The list is rebuilt from slot 1 upward, so the oldest kept roll is shown first and the
		' newest last.
		List1.Items.Clear()
		For intIncrementCount = 1 To intDiceRolls
			List1.Items.Add(arrRolls(intIncrementCount))
		Next 
	End Function
End Class
