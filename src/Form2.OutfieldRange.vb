' Runs a two-roll outfield range play inside Form2 and also handles the pickoff and error rating
' buttons. OFRLocation rolls to pick where the ball goes and whose range rating is needed, then
' locks the batting, ballpark and surface choices. The user checks a range option, and
' cmdOFRResult_Click passes its index to OFRRoll, which adjusts it, rolls again and writes the
' outcome and base-running text into the crazy-play frame. The methods share form-level fields
' instead of parameters: intCounter is the batting choice, intBallpark the park, intStyle the
' surface, intPos the fielder, strAddText the hit type and strDirect the outcome, so OFRLocation
' must run before OFRRoll. Each IncrementDiceRolls call here follows a write to Text1, and
' cmdError_Click reuses intStyle and intRolls, overwriting what the range play left there.
Option Strict Off
Option Explicit On
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Rolls the ball's location with RandomNumber(99, 0), keeps the number in intRolls, and
	''' freezes the batting, ballpark and surface options at intCounter, intBallpark and intStyle so
	''' OFRRoll works from the same choices.
	''' </summary>
	Function OFRLocation() As Object

		' Swapping the buttons leaves cmdOFRResult as the only way forward; its handler moves the
		' play on to OFRRoll.
		cmdOFR.Visible = False

		cmdOFRResult.Visible = True

		Label1.Text = "Enter Unadjusted Range Rating - "

		' The roll goes through Text1 and back into intRolls, so the number shown and the number
		' compared in the tables below are the same.
		Text1.Text = CStr(RandomNumber(99, 0))

		intRolls = CShort(Text1.Text)

		' The raw roll gets its own IncrementDiceRolls call only when chkDiceRolls is checked; the
		' hit-type result at the end of this method is counted either way.
		If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then

			IncrementDiceRolls()

		End If

		fraRange.Visible = True

		fraRange.Text = "Range - "

		intPos = 0

		' Indexes 0 through 6 are cleared so no range rating is preselected; cmdOFRResult_Click
		' does nothing until the user checks one.
		Do Until intPos > 6

			optRange(intPos).Checked = False

			optRange(intPos).Visible = True

			intPos = intPos + 1

		Loop 

		' The four batting options and thirty ballpark options are disabled and the current choice
		' is checked again, so the table and park used later cannot change mid-play.
		intCounting = 0

		Do Until intCounting > 3

			OptBatting(intCounting).Enabled = False

			intCounting = intCounting + 1

		Loop

		OptBatting(intCounter).Checked = True

		intCounting = 0

		Do Until intCounting > 29

			optBallpark(intCounting).Enabled = False

			intCounting = intCounting + 1

		Loop 

		optBallpark(intBallpark).Checked = True

		optSurface(0).Enabled = False

		optSurface(1).Enabled = False

		optSurface(intStyle).Checked = True


		' Each intCounter block is a cascade: every If tests a smaller threshold and overwrites
		' earlier assignments, so the last test the roll still passes decides the hit type and
		' fielder. With intCounter 0 and a roll of 70, the tests under 91, 87, 86, 78 and 75 pass
		' in turn and 66 fails, leaving Into the Gap LF with intPos 7.
		If intCounter = 0 Then

			' Rolls above the Down the Line threshold keep the bare Shallow Blooper text, and the
			' intPos tests above it choose the infielder: a roll of 99 leaves intPos 5, while 95
			' passes the test under 98 but not under 92, giving 4.
			strAddText = "Shallow Blooper " 

			intPos = 5

			If intRolls < 99 Then intPos = 6

			If intRolls < 98 Then intPos = 4

			If intRolls < 92 Then intPos = 3

			If intRolls < 91 Then strAddText = "Down the Line LF" 

			If intRolls < 91 Then intPos = 7

			If intRolls < 87 Then strAddText = "Shallow Blooper LF"

			If intRolls < 86 Then strAddText = "Over the Head LF"

			If intRolls < 78 Then strAddText = "Texas Leaguer LF"

			If intRolls < 75 Then strAddText = "Into the Gap LF"

			If intRolls < 66 Then strAddText = "Into the Gap LCF"

			' intPos 8 also covers the RCF gap and the CF results; only rolls under 32 move the
			' fielder to 9.
			If intRolls < 66 Then intPos = 8

			If intRolls < 59 Then strAddText = "Texas Leaguer CF"

			If intRolls < 50 Then strAddText = "Over the Head CF"

			If intRolls < 41 Then strAddText = "Shallow Blooper CF"

			If intRolls < 39 Then strAddText = "Into the Gap RCF"

			If intRolls < 32 Then strAddText = "Into the Gap RF"

			If intRolls < 32 Then intPos = 9

			If intRolls < 23 Then strAddText = "Texas Leaguer RF"

			If intRolls < 20 Then strAddText = "Over the Head RF"

			If intRolls < 12 Then strAddText = "Shallow Blooper RF"

			If intRolls < 11 Then strAddText = "Down the Line RF"

		End If

		' Same cascade with other thresholds for intCounter 1; left field results fall in a
		' narrower band of rolls and right field results in a wider one than in table 0.
		If intCounter = 1 Then

			strAddText = "Shallow Blooper " 

			intPos = 5

			If intRolls < 99 Then intPos = 6

			If intRolls < 98 Then intPos = 4

			If intRolls < 97 Then intPos = 3

			If intRolls < 91 Then strAddText = "Down the Line LF" 

			If intRolls < 91 Then intPos = 7

			If intRolls < 90 Then strAddText = "Shallow Blooper LF"

			If intRolls < 90 Then strAddText = "Over the Head LF"

			If intRolls < 89 Then strAddText = "Texas Leaguer LF"

			If intRolls < 88 Then strAddText = "Into the Gap LF"

			If intRolls < 86 Then strAddText = "Into the Gap LCF"

			If intRolls < 86 Then intPos = 8

			If intRolls < 79 Then strAddText = "Texas Leaguer CF"

			If intRolls < 70 Then strAddText = "Over the Head CF"

			If intRolls < 61 Then strAddText = "Shallow Blooper CF"

			If intRolls < 59 Then strAddText = "Into the Gap RCF"

			If intRolls < 52 Then strAddText = "Into the Gap RF"

			If intRolls < 52 Then intPos = 9

			If intRolls < 41 Then strAddText = "Texas Leaguer RF"

			If intRolls < 31 Then strAddText = "Over the Head RF"

			If intRolls < 21 Then strAddText = "Shallow Blooper RF"

			If intRolls < 19 Then strAddText = "Down the Line RF"

		End If

		' Table for intCounter 2: its LF results span rolls 59 to 90 and its RF results need a
		' roll under 25.
		If intCounter = 2 Then

			strAddText = "Shallow Blooper " 

			intPos = 5

			If intRolls < 99 Then intPos = 6

			If intRolls < 93 Then intPos = 4

			If intRolls < 92 Then intPos = 3

			If intRolls < 91 Then strAddText = "Down the Line LF"

			If intRolls < 91 Then intPos = 7

			If intRolls < 80 Then strAddText = "Shallow Blooper LF"

			If intRolls < 79 Then strAddText = "Over the Head LF"

			If intRolls < 71 Then strAddText = "Texas Leaguer LF"

			If intRolls < 68 Then strAddText = "Into the Gap LF"

			If intRolls < 59 Then strAddText = "Into the Gap LCF"

			If intRolls < 59 Then intPos = 8

			If intRolls < 52 Then strAddText = "Texas Leaguer CF"

			If intRolls < 43 Then strAddText = "Over the Head CF"

			If intRolls < 34 Then strAddText = "Shallow Blooper CF"

			If intRolls < 32 Then strAddText = "Into the Gap RCF"

			If intRolls < 25 Then strAddText = "Into the Gap RF"

			If intRolls < 25 Then intPos = 9

			If intRolls < 16 Then strAddText = "Texas Leaguer RF"

			If intRolls < 13 Then strAddText = "Over the Head RF"

			If intRolls < 5 Then strAddText = "Shallow Blooper RF"

			If intRolls < 4 Then strAddText = "Down the Line RF"

		End If

		' Table for intCounter 3 pushes most results left: LF covers 39 to 90, RF needs a roll
		' under 5, and the infield tests start at 94 instead of 99.
		If intCounter = 3 Then

			strAddText = "Shallow Blooper " 

			intPos = 5

			If intRolls < 94 Then intPos = 6

			If intRolls < 93 Then intPos = 4

			If intRolls < 92 Then intPos = 3

			If intRolls < 91 Then strAddText = "Down the Line LF"

			If intRolls < 91 Then intPos = 7

			If intRolls < 72 Then strAddText = "Shallow Blooper LF"

			If intRolls < 70 Then strAddText = "Over the Head LF"

			If intRolls < 60 Then strAddText = "Texas Leaguer LF"

			If intRolls < 50 Then strAddText = "Into the Gap LF"

			If intRolls < 39 Then strAddText = "Into the Gap LCF"

			If intRolls < 39 Then intPos = 8

			If intRolls < 32 Then strAddText = "Texas Leaguer CF"

			If intRolls < 23 Then strAddText = "Over the Head CF"

			If intRolls < 14 Then strAddText = "Shallow Blooper CF"

			If intRolls < 12 Then strAddText = "Into the Gap RCF"

			If intRolls < 5 Then strAddText = "Into the Gap RF"

			If intRolls < 5 Then intPos = 9

			If intRolls < 3 Then strAddText = "Texas Leaguer RF"

			If intRolls < 2 Then strAddText = "Over the Head RF"

			If intRolls < 1 Then strAddText = "Shallow Blooper RF"

			If intRolls < 1 Then strAddText = "Down the Line RF" 

		End If

		' Only a bare Shallow Blooper gets an infield suffix here; outfield results already end in
		' a field name, so they never match.
		If strAddText = "Shallow Blooper " And intPos = 5 Then strAddText = strAddText & "3B"  

		If strAddText = "Shallow Blooper " And intPos = 4 Then strAddText = strAddText & "2B" 

		If strAddText = "Shallow Blooper " And intPos = 3 Then strAddText = strAddText & "1B"  

		If strAddText = "Shallow Blooper " And intPos = 6 Then strAddText = strAddText & "SS" 

		fraRange.Text = fraRange.Text & strAddText

		' Label1 is completed with the fielder named by intPos, so the user knows whose unadjusted
		' range rating to check in fraRange.
		If intPos = 3 Then Label1.Text = Label1.Text & "1B"

		If intPos = 4 Then Label1.Text = Label1.Text & "2B" 

		If intPos = 5 Then Label1.Text = Label1.Text & "3B"

		If intPos = 6 Then Label1.Text = Label1.Text & "SS" 

		If intPos = 7 Then Label1.Text = Label1.Text & "LF"

		If intPos = 8 Then Label1.Text = Label1.Text & "CF"

		If intPos = 9 Then Label1.Text = Label1.Text & "RF" 


		' Text1 now holds the hit type instead of the roll, and that is the value present when
		' IncrementDiceRolls runs.
		Text1.Text = strAddText

		IncrementDiceRolls()


	End Function
	
	''' <summary>
	''' The checked optRange index, 0 to 6, becomes intWind, the range rating OFRRoll adjusts.
	''' intRolls is the loop counter here, replacing the location roll, which OFRLocation no longer
	''' needs. With nothing checked intWind stays -1 and the click has no effect.
	''' </summary>
	Private Sub cmdOFRResult_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOFRResult.Click
		intWind = -1
		For intRolls = 0 To 6
			If optRange(intRolls).Checked = True Then intWind = intRolls
		Next 
		
		If intWind <> -1 Then
			OFRRoll()
		End If
		
		
	End Sub
	
	''' <summary>
	''' Adjusts the chosen range rating for the ballpark and hit type, clamps it to 0 through 6,
	''' then rolls again and compares the roll with per-rating thresholds to pick strDirect and its
	''' base-running text.
	''' </summary>
	Function OFRRoll() As Object
		' The ampersand makes C the keyboard access key of the button.
		cmdCancel.Text = "&Continue"
		Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
		cmdOFRResult.Visible = False
		' chkOFin is locked here, before the outcome tables below read it.
		chkOFin.Enabled = False
		' Ballpark checks compare the option's display text, so renaming an option changes the
		' adjustment. At Colorado a rating of 4 becomes 7 and is clamped to 6 below.
		If optBallpark(intBallpark).Text = "Colorado" Then intWind = intWind + 3
		
		If optBallpark(intBallpark).Text = "Chicago NL" Then
			' MsgBox returns the button pressed; only Yes adds two.
			intRolls = MsgBox("Is it a warm or hot day?", MsgBoxStyle.YesNo, "Weather")
			If intRolls = MsgBoxResult.Yes Then intWind = intWind + 2
		End If
		
		If optBallpark(intBallpark).Text = "Boston" Then
			If strAddText = "Over the Head LF" Or strAddText = "Over the Head CF" Then intWind = intWind + 2
			If strAddText = "Shallow Blooper LF" Then intWind = intWind - 1
		End If
		
		' Clamping keeps intWind inside the 0 to 6 range that every threshold list below assumes;
		' a Boston Shallow Blooper LF rated 0 would otherwise be -1.
		If intWind < 0 Then intWind = 0
		
		If intWind > 6 Then intWind = 6
		
		' The two-letter code for the adjusted rating is shown and counted before the outcome roll
		' replaces it in Text1.
		If intWind = 0 Then Text1.Text = "SP" 
		
		If intWind = 1 Then Text1.Text = "VG" 
		
		If intWind = 2 Then Text1.Text = "AV" 
		
		If intWind = 3 Then Text1.Text = "FR" 
		
		If intWind = 4 Then Text1.Text = "MD" 
		
		If intWind = 5 Then Text1.Text = "PR" 
		
		If intWind = 6 Then Text1.Text = "WK" 

		IncrementDiceRolls()

		Text1.Text = CStr(RandomNumber(99, 0))

		intRolls = CShort(Text1.Text)

		If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then

			IncrementDiceRolls()

		End If

		cmdOFRResult.Visible = False

		' The default is set first and each later matching If replaces it, so Running Catch beats
		' Cut Off, which beats the default. With intStyle 0, intWind 2 and a roll of 60, the Cut
		' Off test (under 67) passes and the Running Catch test (under 53) fails, giving Cut Off.
		If strAddText = "Down the Line LF" Or strAddText = "Down the Line CF" Or strAddText = "Down the Line RF" Then
			strDirect = "Into the Corner"
			If intStyle = 0 And (intWind = 0 And intRolls < 100 Or intWind = 1 And intRolls < 83 Or intWind = 2 And intRolls < 67 Or intWind = 3 And intRolls < 51 Or intWind = 4 And intRolls < 35 Or intWind = 5 And intRolls < 19 Or intWind = 6 And intRolls < 13) Then strDirect = "Cut Off"
			If intStyle = 0 And (intWind = 0 And intRolls < 83 Or intWind = 1 And intRolls < 68 Or intWind = 2 And intRolls < 53 Or intWind = 3 And intRolls < 38 Or intWind = 4 And intRolls < 23 Or intWind = 5 And intRolls < 8 Or intWind = 6 And intRolls < 3) Then strDirect = "Running Catch"
			' With intStyle 1, Cut Off is possible only for ratings 0 to 3; for ratings 4 to 6 a
			' failed Running Catch test leaves Into the Corner.
			If intStyle = 1 And (intWind = 0 And intRolls < 97 Or intWind = 1 And intRolls < 76 Or intWind = 2 And intRolls < 57 Or intWind = 3 And intRolls < 39) Then strDirect = "Cut Off"
			If intStyle = 1 And (intWind = 0 And intRolls < 83 Or intWind = 1 And intRolls < 68 Or intWind = 2 And intRolls < 53 Or intWind = 3 And intRolls < 38 Or intWind = 4 And intRolls < 23 Or intWind = 5 And intRolls < 8 Or intWind = 6 And intRolls < 3) Then strDirect = "Running Catch" 
		End If
		
		If strAddText = "Over the Head LF" Or strAddText = "Over the Head CF" Or strAddText = "Over the Head RF" Then
			strDirect = "Off the Wall"
			If intStyle = 0 And (intWind = 0 And intRolls < 83 Or intWind = 1 And intRolls < 68 Or intWind = 2 And intRolls < 53 Or intWind = 3 And intRolls < 38 Or intWind = 4 And intRolls < 23 Or intWind = 5 And intRolls < 8 Or intWind = 6 And intRolls < 3) Then strDirect = "Running Catch"
			If intStyle = 1 And (intWind = 0 And intRolls < 83 Or intWind = 1 And intRolls < 68 Or intWind = 2 And intRolls < 53 Or intWind = 3 And intRolls < 38 Or intWind = 4 And intRolls < 23 Or intWind = 5 And intRolls < 8 Or intWind = 6 And intRolls < 3) Then strDirect = "Running Catch"
			' A checked chkOFin overrides whatever the roll produced.
			If chkOFin.CheckState = System.Windows.Forms.CheckState.Checked Then strDirect = "Game winning single"
		End If
		
		If strAddText = "Into the Gap LF" Or strAddText = "Into the Gap LCF" Or strAddText = "Into the Gap RCF" Or strAddText = "Into the Gap RF" Then
			strDirect = "To the Wall"
			If intStyle = 0 And (intWind = 0 And intRolls < 100 Or intWind = 1 And intRolls < 83 Or intWind = 2 And intRolls < 67 Or intWind = 3 And intRolls < 51 Or intWind = 4 And intRolls < 35 Or intWind = 5 And intRolls < 19 Or intWind = 6 And intRolls < 13) Then strDirect = "Cut Off"
			If intStyle = 0 And (intWind = 0 And intRolls < 83 Or intWind = 1 And intRolls < 68 Or intWind = 2 And intRolls < 53 Or intWind = 3 And intRolls < 38 Or intWind = 4 And intRolls < 23 Or intWind = 5 And intRolls < 8 Or intWind = 6 And intRolls < 3) Then strDirect = "Running Catch"
			If intStyle = 1 And (intWind = 0 And intRolls < 97 Or intWind = 1 And intRolls < 76 Or intWind = 2 And intRolls < 57 Or intWind = 3 And intRolls < 39) Then strDirect = "Cut Off"
			If intStyle = 1 And (intWind = 0 And intRolls < 83 Or intWind = 1 And intRolls < 68 Or intWind = 2 And intRolls < 53 Or intWind = 3 And intRolls < 38 Or intWind = 4 And intRolls < 23 Or intWind = 5 And intRolls < 8 Or intWind = 6 And intRolls < 3) Then strDirect = "Running Catch"
			If chkOFin.CheckState = System.Windows.Forms.CheckState.Checked Then strDirect = "Game winning single"
		End If
		
		If strAddText = "Texas Leaguer LF" Or strAddText = "Texas Leaguer CF" Or strAddText = "Texas Leaguer RF" Then
			strDirect = "Falls In"
			' Texas Leaguer thresholds have no intStyle split: under the lower list gives Running
			' Catch, between the lists Bounces Past, otherwise Falls In. Rating 3 with a roll of
			' 57 passes the test under 60 but not under 55, giving Bounces Past.
			If intWind = 0 And intRolls < 96 Or intWind = 1 And intRolls < 84 Or intWind = 2 And intRolls < 72 Or intWind = 3 And intRolls < 60 Or intWind = 4 And intRolls < 50 Or intWind = 5 And intRolls < 28 Or intWind = 6 And intRolls < 21 Then strDirect = "Bounces Past"
			If intWind = 0 And intRolls < 93 Or intWind = 1 And intRolls < 80 Or intWind = 2 And intRolls < 68 Or intWind = 3 And intRolls < 55 Or intWind = 4 And intRolls < 43 Or intWind = 5 And intRolls < 21 Or intWind = 6 And intRolls < 11 Then strDirect = "Running Catch"
			If chkOFin.CheckState = System.Windows.Forms.CheckState.Checked Then strDirect = "Caught - Runners hold."
		End If
		
		If strAddText = "Shallow Blooper LF" Or strAddText = "Shallow Blooper CF" Or strAddText = "Shallow Blooper RF" Or strAddText = "Shallow Blooper 1B" Or strAddText = "Shallow Blooper 2B" Or strAddText = "Shallow Blooper SS" Or strAddText = "Shallow Blooper 3B" Then
			strDirect = "Falls In"
			If intWind = 0 And intRolls < 93 Or intWind = 1 And intRolls < 80 Or intWind = 2 And intRolls < 68 Or intWind = 3 And intRolls < 55 Or intWind = 4 And intRolls < 43 Or intWind = 5 And intRolls < 21 Or intWind = 6 And intRolls < 11 Then strDirect = "Running Catch"
			If chkOFin.CheckState = System.Windows.Forms.CheckState.Checked Then strDirect = "Caught - Runners hold."
		End If
		
		' Hiding the selection frames and showing fraCrazyPlay ends the input stage; the
		' explanation is then built up in lblCrazyPlay.
		fraBallparks.Visible = False
		
		fraRange.Visible = False
		
		fraSurface.Visible = False
		
		For intCounting = 0 To 3
			OptBatting(intCounting).Visible = False
		Next 
		
		fraCrazyPlay.Visible = True
		
		lblCrazyPlay.Visible = True
		
		fraCrazyPlay.Text = strAddText & " " & strDirect
		
		' The two carriage returns separate the outcome heading from the explanation that the
		' checks below append.
		lblCrazyPlay.Text = strDirect & vbCr & vbCr
		
		Text1.Text = strDirect

		IncrementDiceRolls()
		
		' Running Catch text depends on the hit type; only the Down the Line cases vary with
		' chkOFin, because for the other hit types a checked chkOFin already replaced Running
		' Catch above.
		If strDirect = "Running Catch" Then
			If strAddText = "Down the Line LF" Then
				If chkOFin.CheckState = System.Windows.Forms.CheckState.Unchecked Then
					lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner on third scores"
				Else
					lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner on third can attempt to score"
				End If
			End If
			If strAddText = "Down the Line RF" Then
				If chkOFin.CheckState = System.Windows.Forms.CheckState.Unchecked Then
					lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner on third scores, runner on 2nd may try for third if Speed > 7"
				Else
					lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner on third can attempt to score"
				End If
			End If
			If strAddText = "Into the Gap LF" Or strAddText = "Into the Gap LCF" Then lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner on third scores"
			If strAddText = "Into the Gap RF" Or strAddText = "Into the Gap RCF" Then lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner on third scores, runner on 2nd may try for third if Speed > 7"
			If strAddText = "Over the Head LF" Or strAddText = "Over the Head CF" Or strAddText = "Over the Head RF" Then lblCrazyPlay.Text = lblCrazyPlay.Text & "Runner on third scores, runner on 2nd may try for third"
			If strAddText = "Shallow Blooper LF" Or strAddText = "Shallow Blooper CF" Or strAddText = "Shallow Blooper RF" Or strAddText = "Shallow Blooper 3B" Or strAddText = "Shallow Blooper 1B" Or strAddText = "Shallow Blooper 2B" Or strAddText = "Shallow Blooper SS" Or strAddText = "Texas Leaguer LF" Or strAddText = "Texas Leaguer CF" Or strAddText = "Texas Leaguer RF" Then
				lblCrazyPlay.Text = lblCrazyPlay.Text & "Runners hold, unless Hit and Run, where runners are doubled or tripled off base as they can not get back in time"
			End If
		End If
		
		If strDirect = "Cut Off" Then lblCrazyPlay.Text = lblCrazyPlay.Text & "Batter held to single, may stretch into double; runners advance 2 bases"
		
		' Into the Corner comes only from a Down the Line result, whose fielder OFRLocation sets
		' to 7 or 9, so only those intPos values get text; right field allows stretching at a
		' lower Speed.
		If strDirect = "Into the Corner" Then
			If intPos = 9 Then lblCrazyPlay.Text = lblCrazyPlay.Text & "Batter doubles and can stretch if Speed > 4.  Runner on first may attempt to score."
			If intPos = 7 Then lblCrazyPlay.Text = lblCrazyPlay.Text & "Batter doubles and can stretch if Speed > 7.  Runner on first may attempt to score."
		End If
		
		If strDirect = "To the Wall" Then lblCrazyPlay.Text = lblCrazyPlay.Text & "Batter doubles, all runners score."
		
		' Off the Wall becomes a triple only for the center fielder, intPos 8.
		If strDirect = "Off the Wall" Then
			If intPos = 8 Then
				lblCrazyPlay.Text = lblCrazyPlay.Text & "Batter triples and can stretch if Speed > 7.  All runners score."
			Else
				lblCrazyPlay.Text = lblCrazyPlay.Text & "Batter doubles and can stretch.  All runners score."
			End If
		End If
		
		' intStyle, the surface index checked in OFRLocation, makes a ball that gets past the
		' fielder a double when 0 and a triple otherwise.
		If strDirect = "Bounces Past" Then
			lblCrazyPlay.Text = lblCrazyPlay.Text & "Ball gets by fielder!" & vbCr
			If intStyle = 0 Then
				lblCrazyPlay.Text = lblCrazyPlay.Text & "Batter credited with a double and can stretch.  All runners score."
			Else
				lblCrazyPlay.Text = lblCrazyPlay.Text & "Batter credited with a triple and can stretch.  All runners score."
			End If
		End If
		
		' Falls In also splits on the surface index, with the second wording for any intStyle
		' other than 0.
		If strDirect = "Falls In" Then
			If intStyle = 0 Then
				lblCrazyPlay.Text = lblCrazyPlay.Text & "Fielder can't get to the ball and it falls in for a single.  Runners may attempt to take an extra base."
			Else
				lblCrazyPlay.Text = lblCrazyPlay.Text & "Ball takes a high bounce on the turf, batter singles and may attempt to stretch into a double.  Runners advance two bases."
			End If
		End If
		
	End Function
	
	''' <summary>
	''' intCounter is read right after SelectBuntRating returns; -1 means no pickoff rating was
	''' chosen, so only the message is shown. Any other value replaces the batting index the range
	''' play used.
	''' </summary>
	Private Sub cmdPickoff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPickoff.Click
		SelectBuntRating()

		If intCounter = -1 Then intRolls = MsgBox("You must select a pickoff rating")
		If intCounter <> -1 Then Pickoff()

	End Sub
	
	''' <summary>
	''' Turns the checked optError button into an error rating, lowers it for the checked
	''' adjustments, and passes it to ErrorResult through intStyle, overwriting the surface index
	''' the range play stored there.
	''' </summary>
	Private Sub cmdError_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdError.Click
		intStyle = -1
		strDirect = ""
		' Option index i maps to rating 20 - i, so optError(0) is 20 and optError(19) is 1; -1
		' marks no selection.
		If optError(0).Checked = True Then intStyle = 20
		If optError(1).Checked = True Then intStyle = 19
		If optError(2).Checked = True Then intStyle = 18
		If optError(3).Checked = True Then intStyle = 17
		If optError(4).Checked = True Then intStyle = 16
		If optError(5).Checked = True Then intStyle = 15
		If optError(6).Checked = True Then intStyle = 14
		If optError(7).Checked = True Then intStyle = 13
		If optError(8).Checked = True Then intStyle = 12
		If optError(9).Checked = True Then intStyle = 11
		If optError(10).Checked = True Then intStyle = 10
		If optError(11).Checked = True Then intStyle = 9
		If optError(12).Checked = True Then intStyle = 8
		If optError(13).Checked = True Then intStyle = 7
		If optError(14).Checked = True Then intStyle = 6
		If optError(15).Checked = True Then intStyle = 5
		If optError(16).Checked = True Then intStyle = 4
		If optError(17).Checked = True Then intStyle = 3
		If optError(18).Checked = True Then intStyle = 2
		If optError(19).Checked = True Then intStyle = 1
		If intStyle = -1 Then
			intRolls = MsgBox("You must select an Error rating")
		End If
		' intRolls keeps the unadjusted rating as a flag: -1 skips the display, IncrementDiceRolls
		' and ErrorResult below, although intStyle is still adjusted.
		intRolls = intStyle
		If chkError(0).CheckState = System.Windows.Forms.CheckState.Checked Then
			intStyle = intStyle - 6
			strDirect = "Cold"
			If intRolls <> -1 Then
				Text1.Text = strDirect
				IncrementDiceRolls()
			End If
		End If
		' The In adjustment applies only when intPos, left by the last range play, is an infield
		' position from 3 to 6.
		If (intPos = 3 Or intPos = 4 Or intPos = 5 Or intPos = 6) AndAlso chkError(1).CheckState = System.Windows.Forms.CheckState.Checked Then
			intStyle = intStyle - 6
			strDirect = "In"
			If intRolls <> -1 Then
				Text1.Text = strDirect
				IncrementDiceRolls()
			End If
		End If
		' Floor at 1: rating 8 with both adjustments gives 8 - 6 - 6 = -4, which becomes 1, while
		' rating 16 with Cold alone gives 10.
		If intStyle < 1 Then intStyle = 1
		strDirect = "Rating " & intStyle
		If intRolls <> -1 Then
			Text1.Text = strDirect
			IncrementDiceRolls()
			ErrorResult()
		End If
	End Sub
End Class
