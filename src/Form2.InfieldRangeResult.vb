' Resolves infield range plays and handles three related button clicks. IFRResult adjusts the
' shared intWind rating from the fielder position, the checked infield-defense boxes and the ball
' direction in strAddText, clamps it to 0-6, rolls, then picks an outcome in strDirect and writes
' the play text to lblCrazyPlay. cmdJumpError_Click turns the chosen error option into intStyle
' before calling JumpResult. cmdNormIFR_Click resets the defense boxes so only the first is
' checked. cmdOFR_Click gathers batting style, surface and ballpark before calling OFRLocation.
' All of them pass data through form-level fields rather than parameters.
Option Strict Off
Option Explicit On

Partial Friend Class Form2
	Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Resolves the play from form state that earlier steps must already have set: intPos, intWind,
    ''' intBallpark, intCounter and strAddText. The outcome is left in strDirect as well as shown on
    ''' the form, and the function assigns no return value.
    ''' </summary>
    Function IFRResult()

    ' Hides the input frames and options so only the result frame shows, and relabels Cancel as
    ' Continue for leaving the result.
    fraLocation.Visible = False
    fraSurface.Visible = False
    chkHitRun.Visible = False
    fraIFDefense.Visible = False
    ' intRolls is borrowed as the loop counter here and later overwritten by the roll.
    For intRolls = 0 To 3
        OptBatting(intRolls).Visible = False
    Next intRolls
    cmdCancel.Text = "&Continue"
    fraRange.Visible = False
    fraCrazyPlay.Visible = True
    lblCrazyPlay.Text = ""
    lblCrazyPlay.Visible = True
    ' The version text is built from the running assembly's major, minor and revision numbers.
    Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.game-helper.example " & Chr(169) & "2008-2020"

    ' Shows the previous strDirect until the outcome below replaces it.
    fraCrazyPlay.Text = strDirect
    ' Each applicable checked defense box shifts intWind by 2 (a few by -1 or -2). Example: intPos
    ' 5, boxes 1 and 2 checked, intWind 2 gives 2 + 2 + 2 = 6.
    If chkDPin.CheckState = System.Windows.Forms.CheckState.Unchecked Then 'Adjust for positions
        If (intPos <> 1) And (chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked) Then intWind = intWind + 2
        If ((intPos = 3) Or (intPos = 5)) And (chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked) Then intWind = intWind + 2
        If (intPos = 5) And chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Then intWind = intWind + 2
        ' Direction tests compare against strAddText exactly, trailing space included; any other
        ' spelling makes no adjustment.
        If (intPos = 5) And chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "In the Hole " Then intWind = intWind + 2
        If (intPos = 5) And chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "Down the Line " Then intWind = intWind - 2
        If (intPos = 5) And chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "In the Hole " Then intWind = intWind + 2
        If (intPos = 5) And chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "Down the Line " Then intWind = intWind - 1
        If (intPos = 3) And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Then intWind = intWind + 2
        If (intPos = 3) And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "In the Hole " Then intWind = intWind + 2
        If (intPos = 3) And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "Down the Line " Then intWind = intWind - 2
        If (intPos = 3) And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "In the Hole " Then intWind = intWind + 2
        If (intPos = 3) And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "Down the Line " Then intWind = intWind - 1
        If (intPos = 6) And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "Up the Middle " Then intWind = intWind - 2
        If (intPos = 6) And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "In the Hole " Then intWind = intWind + 2
        If (intPos = 6) And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Then intWind = intWind + 2
        If (intPos = 4) And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "Up the Middle " Then intWind = intWind - 2
        If (intPos = 4) And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked And strAddText = "In the Hole " Then intWind = intWind + 2
        If (intPos = 4) And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then intWind = intWind + 2
        ' With hit and run, intCounter 0 or 1 adjusts position 6 and intCounter 2 or 3 adjusts
        ' position 4, raising "In the Hole" and lowering "Up the Middle".
        If chkHitRun.CheckState = System.Windows.Forms.CheckState.Checked Then
            If (intPos = 6) And (intCounter = 0 Or intCounter = 1) And strAddText = "In the Hole " Then intWind = intWind + 2
            If (intPos = 4) And (intCounter = 2 Or intCounter = 3) And strAddText = "In the Hole " Then intWind = intWind + 2
            If (intPos = 6) And (intCounter = 0 Or intCounter = 1) And strAddText = "Up the Middle " Then intWind = intWind - 2
            If (intPos = 4) And (intCounter = 2 Or intCounter = 3) And strAddText = "Up the Middle " Then intWind = intWind - 2
        End If
    Else
        ' When chkDPin is checked, all position and box adjustments are skipped and a flat 2 is
        ' added instead.
        intWind = intWind + 2
    End If
    ' Clamping keeps intWind inside 0-6 so every threshold table below has an entry for it; for
    ' example 5 + 4 = 9 becomes 6.
    If intWind < 0 Then intWind = 0 'Cannot go over wind chart limits
    If intWind > 6 Then intWind = 6 'Cannot go over wind chart limits
    If intWind = 0 Then Text1.Text = "SP"
    If intWind = 1 Then Text1.Text = "VG"
    If intWind = 2 Then Text1.Text = "AV"
    If intWind = 3 Then Text1.Text = "FR"
    If intWind = 4 Then Text1.Text = "MD"
    If intWind = 5 Then Text1.Text = "PR"
    If intWind = 6 Then Text1.Text = "WK"
    Call IncrementDiceRolls()
    ' The roll is shown in Text1, replacing the rating code, and parsed back into intRolls as a
    ' Short for the comparisons.
    Text1.Text = RandomNumber(99, 0)
    intRolls = CShort(Text1.Text)
    ' An extra roll is counted only when chkDiceRolls is checked.
    If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then Call IncrementDiceRolls()
    ' Hiding the button prevents a second roll for the same play.
    cmdIFRResult.Visible = False

    ' Each later If overwrites strDirect, so the narrowest band that matches wins. Example with
    ' intBallpark 0 and intWind 2: roll 55 passes <68 and <60 but not <50, giving Close Call; roll
    ' 45 gives Diving Stop; roll 70 stays Goes Past.
    If strAddText = "Down the Line " Then
        strDirect = "Goes Past"
        ' intBallpark 0 and 1 use separate tables; any other value leaves Goes Past.
        If intBallpark = 0 And ((intWind = 0 And intRolls < 100) Or (intWind = 1 And intRolls < 84) Or (intWind = 2 And intRolls < 68) Or (intWind = 3 And intRolls < 52) Or (intWind = 4 And intRolls < 36) Or (intWind = 5 And intRolls < 25) Or (intWind = 6 And intRolls < 9)) Then strDirect = "Kept in Infield"
        ' Close Call has entries only for intWind 0-3, so at 4 and above a roll falls straight
        ' from Diving Stop to Kept in Infield.
        If intBallpark = 0 And ((intWind = 0 And intRolls < 90) Or (intWind = 1 And intRolls < 75) Or (intWind = 2 And intRolls < 60) Or (intWind = 3 And intRolls < 45)) Then strDirect = "Close Call"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 70) Or (intWind = 1 And intRolls < 60) Or (intWind = 2 And intRolls < 50) Or (intWind = 3 And intRolls < 40) Or (intWind = 4 And intRolls < 30) Or (intWind = 5 And intRolls < 20) Or (intWind = 6 And intRolls < 5)) Then strDirect = "Diving Stop"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 93) Or (intWind = 1 And intRolls < 75) Or (intWind = 2 And intRolls < 57) Or (intWind = 3 And intRolls < 39) Or (intWind = 4 And intRolls < 25) Or (intWind = 5 And intRolls < 12) Or (intWind = 6 And intRolls < 8)) Then strDirect = "Kept in Infield"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 79) Or (intWind = 1 And intRolls < 62) Or (intWind = 2 And intRolls < 45) Or (intWind = 3 And intRolls < 28)) Then strDirect = "Close Call"
        ' This table has no intWind 6 term, so Diving Stop cannot occur at rating 6 when
        ' intBallpark is 1.
        If intBallpark = 1 And ((intWind = 0 And intRolls < 59) Or (intWind = 1 And intRolls < 47) Or (intWind = 2 And intRolls < 35) Or (intWind = 3 And intRolls < 23) Or (intWind = 4 And intRolls < 15) Or (intWind = 5 And intRolls < 3)) Then strDirect = "Diving Stop"
    End If
    ' Uses the same tables as Down the Line; only the play text later differs.
    If strAddText = "In the Hole " Then
        strDirect = "Goes Past"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 100) Or (intWind = 1 And intRolls < 84) Or (intWind = 2 And intRolls < 68) Or (intWind = 3 And intRolls < 52) Or (intWind = 4 And intRolls < 36) Or (intWind = 5 And intRolls < 25) Or (intWind = 6 And intRolls < 9)) Then strDirect = "Kept in Infield"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 90) Or (intWind = 1 And intRolls < 75) Or (intWind = 2 And intRolls < 60) Or (intWind = 3 And intRolls < 45)) Then strDirect = "Close Call"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 70) Or (intWind = 1 And intRolls < 60) Or (intWind = 2 And intRolls < 50) Or (intWind = 3 And intRolls < 40) Or (intWind = 4 And intRolls < 30) Or (intWind = 5 And intRolls < 20) Or (intWind = 6 And intRolls < 5)) Then strDirect = "Diving Stop"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 93) Or (intWind = 1 And intRolls < 75) Or (intWind = 2 And intRolls < 57) Or (intWind = 3 And intRolls < 39) Or (intWind = 4 And intRolls < 25) Or (intWind = 5 And intRolls < 12) Or (intWind = 6 And intRolls < 8)) Then strDirect = "Kept in Infield"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 79) Or (intWind = 1 And intRolls < 62) Or (intWind = 2 And intRolls < 45) Or (intWind = 3 And intRolls < 28)) Then strDirect = "Close Call"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 59) Or (intWind = 1 And intRolls < 47) Or (intWind = 2 And intRolls < 35) Or (intWind = 3 And intRolls < 23) Or (intWind = 4 And intRolls < 15) Or (intWind = 5 And intRolls < 3)) Then strDirect = "Diving Stop"
    End If
    ' Same bands as above, but the middle band is "Toss?" instead of Close Call.
    If strAddText = "Up the Middle " Then
        strDirect = "Goes Past"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 100) Or (intWind = 1 And intRolls < 84) Or (intWind = 2 And intRolls < 68) Or (intWind = 3 And intRolls < 52) Or (intWind = 4 And intRolls < 36) Or (intWind = 5 And intRolls < 25) Or (intWind = 6 And intRolls < 9)) Then strDirect = "Kept in Infield"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 90) Or (intWind = 1 And intRolls < 75) Or (intWind = 2 And intRolls < 60) Or (intWind = 3 And intRolls < 45)) Then strDirect = "Toss?"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 70) Or (intWind = 1 And intRolls < 60) Or (intWind = 2 And intRolls < 50) Or (intWind = 3 And intRolls < 40) Or (intWind = 4 And intRolls < 30) Or (intWind = 5 And intRolls < 20) Or (intWind = 6 And intRolls < 5)) Then strDirect = "Diving Stop"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 93) Or (intWind = 1 And intRolls < 75) Or (intWind = 2 And intRolls < 57) Or (intWind = 3 And intRolls < 39) Or (intWind = 4 And intRolls < 25) Or (intWind = 5 And intRolls < 12) Or (intWind = 6 And intRolls < 8)) Then strDirect = "Kept in Infield"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 79) Or (intWind = 1 And intRolls < 62) Or (intWind = 2 And intRolls < 45) Or (intWind = 3 And intRolls < 28)) Then strDirect = "Toss?"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 59) Or (intWind = 1 And intRolls < 47) Or (intWind = 2 And intRolls < 35) Or (intWind = 3 And intRolls < 23) Or (intWind = 4 And intRolls < 15) Or (intWind = 5 And intRolls < 3)) Then strDirect = "Diving Stop"
    End If
    ' Starts from Kept in Infield, so this direction can never produce Goes Past.
    If strAddText = "Off the End " Then
        strDirect = "Kept in Infield"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 90) Or (intWind = 1 And intRolls < 75) Or (intWind = 2 And intRolls < 60) Or (intWind = 3 And intRolls < 45)) Then strDirect = "Close Call"
        If intBallpark = 0 And ((intWind = 0 And intRolls < 70) Or (intWind = 1 And intRolls < 60) Or (intWind = 2 And intRolls < 50) Or (intWind = 3 And intRolls < 40) Or (intWind = 4 And intRolls < 30) Or (intWind = 5 And intRolls < 20) Or (intWind = 6 And intRolls < 5)) Then strDirect = "Diving Stop"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 79) Or (intWind = 1 And intRolls < 62) Or (intWind = 2 And intRolls < 45) Or (intWind = 3 And intRolls < 28)) Then strDirect = "Close Call"
        If intBallpark = 1 And ((intWind = 0 And intRolls < 59) Or (intWind = 1 And intRolls < 47) Or (intWind = 2 And intRolls < 35) Or (intWind = 3 And intRolls < 23) Or (intWind = 4 And intRolls < 15) Or (intWind = 5 And intRolls < 3)) Then strDirect = "Diving Stop"
    End If
    ' Ignores intBallpark and uses one threshold that drops by 15 per rating step; with intWind 3,
    ' roll 49 is Snagged and 50 Goes Past.
    If strAddText = "Ripped! " Then
        strDirect = "Goes Past"
        If (intWind = 0 And intRolls < 95) Or (intWind = 1 And intRolls < 80) Or (intWind = 2 And intRolls < 65) Or (intWind = 3 And intRolls < 50) Or (intWind = 4 And intRolls < 35) Or (intWind = 5 And intRolls < 20) Or (intWind = 6 And intRolls < 5) Then strDirect = "Snagged"
    End If
    ' The final outcome goes to both the frame caption and Text1.
    fraCrazyPlay.Text = strDirect
    Text1.Text = strDirect
    Call IncrementDiceRolls()
    ' The base sentence is written first, then direction- and defense-specific notes are appended
    ' after the blank lines.
    If strDirect = "Diving Stop" Then
        lblCrazyPlay.Text = strDirect & " - Batter out at 1st, runners advance one base." & vbCr & vbCr
        If strAddText = "Up the Middle " Then lblCrazyPlay.Text = lblCrazyPlay.Text & strAddText & "- Runner on 1st forced at 2nd, batter out at 1st (DP) unless Hit and Run, then runners advance one base, batter out at first."
        If strAddText = "Down the Line " And intPos = 5 Then lblCrazyPlay.Text = lblCrazyPlay.Text & strAddText & "- Runner on 2nd forced at 3rd unless H&R, batter safe at 1st (FC)."
        ' And binds tighter than Or here, so box 1 alone triggers the note at any position, while
        ' boxes 2, 3 and 6 need their matching positions.
        If chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked And (intPos = 3 Or intPos = 5) Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked And intPos = 5 Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked And intPos = 3 Then lblCrazyPlay.Text = lblCrazyPlay.Text & "Infield In - Runner may attempt for home, defense has option to throw home using Sending Runners? Chart or take the out at first."

    End If
    ' Close Call text is the same for every direction and replaces any earlier label text.
    If strDirect = "Close Call" Then lblCrazyPlay.Text = strDirect & " - Roll one number for play at first (or home with infielder in) 0 = 10" & vbCr & vbCr & "Batter out if # > player's speed, other runners advance one base." & vbCr & "Batter safe if # < player's speed, other runners advance one base." & vbCr & "If # = player's speed, then roll again..." & vbCr & "   If # is 0-4 player is out and ejected, other runners advance one base." & vbCr & "   If # is 5-9 player is safe, 1b or C ejected, other runners advance one base."
    If strDirect = "Kept in Infield" Then
        lblCrazyPlay.Text = strDirect & " - Ball goes off glove, infield single" & vbCr & vbCr
        ' Only Down the Line at positions 5 or 3 and Up the Middle add a note; other directions
        ' keep just the base sentence.
        If strAddText = "Down the Line " And intPos = 5 Then lblCrazyPlay.Text = lblCrazyPlay.Text & strAddText & " 3B - Runner on 2nd is forced if speed < 4"
        If strAddText = "Down the Line " And intPos = 3 Then lblCrazyPlay.Text = lblCrazyPlay.Text & strAddText & " 1B - Batter out at 1st if speed < 4"
        If strAddText = "Up the Middle " Then lblCrazyPlay.Text = lblCrazyPlay.Text & strAddText & "- Runner on 1st is out at 2nd if speed < 4"
    End If
    ' Down the Line uses its own text without the outcome prefix; every other direction gets the
    ' single with runners advancing two bases.
    If strDirect = "Goes Past" Then
        If strAddText = "Down the Line " Then
            lblCrazyPlay.Text = strAddText & "- Batter makes it to 2nd for a double, runners may try to score from first using the Sending Runners? Chart."
        Else
            lblCrazyPlay.Text = strDirect & " - Hot smash goes past fielder for a single.  Runners advance two bases."
        End If
    End If
    ' Toss? only arises from Up the Middle, so this text is reached only for that direction.
    If strDirect = "Toss?" Then lblCrazyPlay.Text = strDirect & " - No runner on 1st, Hit and Run, or Infielder In then ignore force at 2nd and pivot ratings" & vbCr & "Force at 2nd and roll one die for result of throw to first" & vbCr & "   If # > batter's speed +/- pivot rating, DP, other runners advance one base." & vbCr & "   If # < batter's speed +/- pivot rating, batter safe, runners advance one base." & vbCr & "   If # = player's speed, then roll again..." & vbCr & "     One player will be ejected - consult charts"
    ' Snagged only arises from Ripped!.
    If strDirect = "Snagged" Then lblCrazyPlay.Text = strDirect & " - Hot liner caught and closest runner is doubled up.  Runner only doubled off 3B if ball is hit to third."
    End Function


    ''' <summary>
    ''' Maps option index i to intStyle = 20 - i, so optError(3) gives 17; a later checked option
    ''' would overwrite an earlier one. intStyle stays -1 when none is checked.
    ''' </summary>
    Private Sub cmdJumpError_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdJumpError.Click

    intStyle = -1
    strDirect = ""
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

    ' The MsgBox return value lands in intRolls, overwriting it; JumpResult runs only when a
    ' rating was chosen.
    If intStyle = -1 Then intRolls = MsgBox("You must select an Error rating")
    ' The prompt label is set whether or not a rating was selected.
    Label1.Text = "Select Pitcher Error Rating"
    If intStyle <> -1 Then
        Call JumpResult()
    End If


    End Sub


    ''' <summary>
    ''' Unchecks and disables boxes 0-12, then re-checks and re-enables box 0, so only box 0 stays
    ''' selected and usable; the button disables itself.
    ''' </summary>
    Private Sub cmdNormIFR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNormIFR.Click
        chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Checked
        cmdNormIFR.Enabled = False
        chkIFDefense(0).Enabled = True
        For intCounting = 0 To 12
            chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
            chkIFDefense(intCounting).Enabled = False
        Next intCounting
        chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Checked
        cmdNormIFR.Enabled = False
        chkIFDefense(0).Enabled = True
    End Sub


    ''' <summary>
    ''' Order matters: batting style, then surface, then ballpark, with each routine leaving its
    ''' result in a shared field checked here.
    ''' </summary>
    Private Sub cmdOFR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOFR.Click

    Call SelectBattingStyle()
    If intCounter = -1 Then intRolls = MsgBox("You must select a batting style")
    Call SelectSurface() 'Get ballpark type
    If intBallpark = -1 Then
        intRolls = MsgBox("You must select a surface")
        ' A missing surface forces intCounter to -1 so OFRLocation is skipped even when a batting
        ' style was chosen.
        intCounter = -1
    End If
    ' Saves the surface result in intStyle before SelectBallpark reuses intBallpark for the
    ' ballpark style.
    intStyle = intBallpark
    Call SelectBallpark() 'Get ballpark style
    If intBallpark = -1 Then
        intRolls = MsgBox("You must select a ballpark")
    End If
    ' OFRLocation runs only when style, ballpark and intWind are all set; intWind at -1 also
    ' blocks it, without a message.
    If intCounter <> -1 And intWind <> -1 And intBallpark <> -1 Then
        Call OFRLocation()
    End If

    End Sub
End Class
