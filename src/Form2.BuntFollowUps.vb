' Resolves the follow-up dice rolls for balks, bunts, bunt errors, home-plate collisions, foul
' balls and infield range on this form. Each click handler first runs a selection routine that
' reads the checked option buttons into a shared form field (intStyle, intCounter, intWind,
' intBallpark or intPos), with -1 or -99 meaning nothing was chosen. If the field holds the
' sentinel, a message box asks for the rating. Otherwise a result routine rolls with RandomNumber,
' shows the roll in Text1, compares it with the rating, writes the play into lblCrazyPlay, hides
' its button and relabels cmdCancel as Continue. The selection routine must run first because the
' result routine reads the field it fills.
Option Strict Off
Option Explicit On

Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' SelectBuntRating reports a missing balk rating by leaving intCounter at -1; the message box
    ''' result lands in intRolls only as a throwaway.
    ''' </summary>
    Private Sub cmdBalk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBalk.Click
        SelectBuntRating()
        If intCounter = -1 Then
            intRolls = MsgBox("You must select a balk rating")
        End If
        If intCounter <> -1 Then
            Balk()
        End If
    End Sub
    'BUNTS
    Private Sub cmdBuntError_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBuntError.Click
        BuntError()
        If intStyle = -1 Then
            intRolls = MsgBox("You must select an Error rating")
        End If
        If intStyle <> -1 Then
            BuntE()
        End If
    End Sub

    ''' <summary>
    ''' Rolls for a bunt fielding error against the threshold BuntError placed in intStyle.
    ''' </summary>
    Public Function BuntE()
        cmdBuntError.Visible = False
        ' The extra error box lowers the threshold by 6. For example, optError(5) gives 15, which
        ' drops to 9, so any roll of 9 or more becomes an error instead of 15 or more.
        If chkError(0).CheckState = CheckState.Checked Then
            intStyle -= 6
        End If
        Text1.Text = RandomNumber(20, 1)
        ' Reads the roll back from the text box as a number, which relies on Option Strict Off
        ' allowing implicit string conversion.
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = CheckState.Checked Then
            IncrementDiceRolls()
        End If
        ' The leading carriage returns push the result text down inside the label.
        strAddText = vbCr & vbCr & vbCr & vbCr & vbCr
        ' The test is inclusive, so a roll equal to the threshold counts as an error.
        If intRolls >= intStyle Then
            Text1.Text = "Error"
            IncrementDiceRolls()
            strAddText = strAddText & "Great stop is forgotten after bad throw trying to get the lead runner.  Batter safe at 1st, other runners advance one base."
        Else
            Text1.Text = "Lead Runner"
            IncrementDiceRolls()
            strAddText = strAddText & "Great play is is made to throw out the lead runner.  Batter safe at 1st (FC), other runners advance one base."
        End If
        lblCrazyPlay.Text = strAddText
        cmdCancel.Text = "&Continue"
        ' Rebuilds the caption from the running assembly's major, minor and revision numbers.
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
    End Function
    ''' <summary>
    ''' Maps optError(i) to the threshold 20 - i, so index 0 gives 20 and index 19 gives 1. It stays
    ''' -1 when no button is checked. Because later checks overwrite earlier ones, the highest
    ''' checked index would win.
    ''' </summary>
    Public Function BuntError()
        intStyle = -1
        If optError(0).Checked Then
            intStyle = 20
        End If
        If optError(1).Checked Then
            intStyle = 19
        End If
        If optError(2).Checked Then
            intStyle = 18
        End If
        If optError(3).Checked Then
            intStyle = 17
        End If
        If optError(4).Checked Then
            intStyle = 16
        End If
        If optError(5).Checked Then
            intStyle = 15
        End If
        If optError(6).Checked Then
            intStyle = 14
        End If
        If optError(7).Checked Then
            intStyle = 13
        End If
        If optError(8).Checked Then
            intStyle = 12
        End If
        If optError(9).Checked Then
            intStyle = 11
        End If
        If optError(10).Checked Then
            intStyle = 10
        End If
        If optError(11).Checked Then
            intStyle = 9
        End If
        If optError(12).Checked Then
            intStyle = 8
        End If
        If optError(13).Checked Then
            intStyle = 7
        End If
        If optError(14).Checked Then
            intStyle = 6
        End If
        If optError(15).Checked Then
            intStyle = 5
        End If
        If optError(16).Checked Then
            intStyle = 4
        End If
        If optError(17).Checked Then
            intStyle = 3
        End If
        If optError(18).Checked Then
            intStyle = 2
        End If
        If optError(19).Checked Then
            intStyle = 1
        End If
    End Function
    ''' <summary>
    ''' JumpRating signals a missing speed with -99. strAddText, set before this click, chooses
    ''' between the lead-runner and beat-out rolls. With any other text no roll is made.
    ''' </summary>
    Private Sub cmdBuntSpeed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBuntSpeed.Click
        JumpRating()
        If intStyle = -99 Then
            intRolls = MsgBox("Enter a Speed rating", MsgBoxStyle.OkOnly, "Speed")
        End If
        If strAddText = "Lead Out?" And intStyle <> -99 Then
            LeadOut()
        End If
        If strAddText = "Beat Out?" And intStyle <> -99 Then
            BeatOut()
        End If
    End Sub
    ''' <summary>
    ''' The batter is out only when the roll is strictly above the speed rating. With speed 6, a
    ''' roll of 6 is a single and 7 is an out.
    ''' </summary>
    Public Function BeatOut()
        Text1.Text = RandomNumber(10, 1)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = CheckState.Checked Then
            IncrementDiceRolls()
        End If
        If intRolls > intStyle Then
            Text1.Text = "Out at First"
            IncrementDiceRolls()
            lblCrazyPlay.Text = "Batter out at first, other runners advance one base."
        Else
            Text1.Text = "Infield Single"
            IncrementDiceRolls()
            lblCrazyPlay.Text = "Batter safe at first with a single, other runners advance one base."
        End If
        cmdBuntSpeed.Visible = False
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
    End Function
    ''' <summary>
    ''' Cuts the speed rating by 4 for positions 1 or 2, for position 3 when infield defense box 1,
    ''' 2 or 6 is checked, and for position 5 when box 1, 2 or 3 is checked. A lower rating makes
    ''' "Lead Out" more likely. For example, speed 7 at position 1 becomes 3, so a roll of 4 retires
    ''' the lead runner.
    ''' </summary>
    Public Function LeadOut()
        If (intPos = 1) Or (intPos = 2) Then
            ' The rating is changed in place, so it is only valid because the click handler reruns
            ' JumpRating before each call.
            intStyle -= 4
        End If
        If (intPos = 3) AndAlso ((chkIFDefense(1).CheckState = CheckState.Checked) Or (chkIFDefense(2).CheckState = CheckState.Checked) Or (chkIFDefense(6).CheckState = CheckState.Checked)) Then
            intStyle -= 4
        End If
        If (intPos = 5) AndAlso ((chkIFDefense(1).CheckState = CheckState.Checked) Or (chkIFDefense(2).CheckState = CheckState.Checked) Or (chkIFDefense(3).CheckState = CheckState.Checked)) Then
            intStyle -= 4
        End If
        Text1.Text = RandomNumber(10, 1)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = CheckState.Checked Then
            IncrementDiceRolls()
        End If
        If intRolls > intStyle Then
            Text1.Text = "Lead Out"
            IncrementDiceRolls()
            lblCrazyPlay.Text = "Lead runner out, batter safe at 1st (FC)."
        Else
            Text1.Text = "All Safe!"
            IncrementDiceRolls()
            lblCrazyPlay.Text = "Everyone is safe!"
        End If
        cmdBuntSpeed.Visible = False
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
    End Function
    Private Sub cmdBuntStrikeout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBuntStrikeout.Click
        BuntStrikeout()
        If intStyle = -1 Then
            intRolls = MsgBox("Enter Pitcher's K/9 Rating", MsgBoxStyle.OkOnly, "Strikeout?")
        End If
        If intStyle <> -1 Then
            BuntK()
        End If
    End Sub
    ''' <summary>
    ''' Starts from a sacrifice, then applies the Miss thresholds, then lets the stricter K
    ''' thresholds override them. With a K/9 index of 3, a roll of 20 is K, 50 is Miss and 80 is SH.
    ''' Index 0 can only give K, and only for rolls below 100.
    ''' </summary>
    Public Function BuntK()
        Text1.Text = RandomNumber(99, 0)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = CheckState.Checked Then
            IncrementDiceRolls()
        End If
        strAddText = "SH"
        If (intStyle = 4 And intRolls < 60) Or (intStyle = 3 And intRolls < 70) Or (intStyle = 2 And intRolls < 85) Or (intStyle = 1 And intRolls < 100) Then
            strAddText = "Miss"
        End If
        If (intStyle = 4 And intRolls < 10) Or (intStyle = 3 And intRolls < 25) Or (intStyle = 2 And intRolls < 50) Or (intStyle = 1 And intRolls < 75) Or (intStyle = 0 And intRolls < 100) Then
            strAddText = "K"
        End If
        ' Text1 changes from the roll to the outcome code, which then selects the description
        ' below.
        Text1.Text = strAddText
        IncrementDiceRolls()
        If strAddText = "SH" Then
            lblCrazyPlay.Text = "SH - Sacrifice.  Batter out at first, other runners advance one base."
        End If
        If strAddText = "Miss" Then
            lblCrazyPlay.Text = "Miss - Batter misses pitch, runners hold." & vbCr & "Suicide Squeeze - Runner must attempt to steal home."
        End If
        If strAddText = "K" Then
            lblCrazyPlay.Text = "K - Batter strikes out, runners hold." & vbCr & "Suicide Squeeze - Runner must attempt to steal home."
        End If
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
        cmdBuntStrikeout.Visible = False
    End Function
    ''' <summary>
    ''' Stores the index (0 to 4) of the checked optK9 button, or -1 if none is checked. The loop
    ''' leaves the shared intCounter at 5.
    ''' </summary>
    Public Function BuntStrikeout()
        intStyle = -1
        intCounter = 0
        Do
            If optK9(intCounter).Checked Then
                intStyle = intCounter
            End If
            intCounter = intCounter + 1
        Loop Until intCounter = 5
    End Function

    ''' <summary>
    ''' Reuses intRolls as the loop index over the seven optRange buttons and puts the chosen range
    ''' index in intWind.
    ''' </summary>
    Private Sub cmdCollision_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCollision.Click
        intWind = -1
        intRolls = 0
        Do
            If optRange(intRolls).Checked Then
                intWind = intRolls
            End If
            intRolls = intRolls + 1
        Loop Until intRolls = 7
        If intWind = -1 Then
            intRolls = MsgBox("You must select a Range rating", vbOKOnly, "Collision!")
        End If
        If intWind <> -1 Then
            CollisionResult()
        End If
    End Sub

    ''' <summary>
    ''' The catcher's range index picks the cutoff 3, 6, 9, 12, 14, 16 or 19, and a roll below it
    ''' means Safe. At index 2, a roll of 8 is safe and 9 is out.
    ''' </summary>
    Public Function CollisionResult()
        strAddText = "Out"
        Text1.Text = RandomNumber(20, 1)
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = CheckState.Checked Then
            IncrementDiceRolls()
        End If
        If (intWind = 0 And intRolls < 3) Or (intWind = 1 And intRolls < 6) Or (intWind = 2 And intRolls < 9) Or (intWind = 3 And intRolls < 12) Or (intWind = 4 And intRolls < 14) Or (intWind = 5 And intRolls < 16) Or (intWind = 6 And intRolls < 19) Then
            strAddText = "Safe"
        End If
        lblCrazyPlay.Text = vbCr & vbCr & vbCr & vbCr & vbCr & strAddText & vbCr & "Other runners hold.  Check for injuries to both players."
        cmdCollision.Visible = False
        Text1.Text = strAddText
        IncrementDiceRolls()
        cmdCancel.Text = "&Continue"
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dice-helper.example " & Chr(169) & "2008-2020"
    End Function

    ''' <summary>
    ''' SelectBallpark leaves intBallpark at -1 when no ballpark is chosen.
    ''' </summary>
    Private Sub cmdFoulBall_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFoulBall.Click
        SelectBallpark()
        If intBallpark = -1 Then
            intRolls = MsgBox("You must select a ballpark")
        End If
        If intBallpark <> -1 Then
            FoulResult()
        End If
    End Sub
    ''' <summary>
    ''' SelectSurface reports a missing surface through intBallpark, the same field the foul-ball
    ''' path uses for the ballpark.
    ''' </summary>
    Private Sub cmdIFR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIFR.Click
        SelectSurface()
        If intBallpark = -1 Then
            intRolls = MsgBox("You must select a playing surface", , "Range - Infield")
        End If
        ' These fields are zeroed so that whichever branch is skipped cannot trip the -1 test at
        ' the end. The infield-in branch never touches intCounter or intRolls, and the normal
        ' branch never touches intPos.
        intCounter = 0
        intRolls = 0
        intPos = 0
        If chkDPin.CheckState = CheckState.Unchecked Then
            SelectBattingStyle()
            If intCounter = -1 Then
                intRolls = MsgBox("You must select a batting style", , "Range - Infield")
            End If
            ' IFDefense reports a missing defense through intRolls = -1.
            IFDefense()
            If intRolls = -1 Then
                intPos = MsgBox("You must select a defense", , "Range - Infield")
            End If
        Else
            'Ask where is DP hit
            fraLocation.Visible = True
            chkDPin.Enabled = False
            ' Uses intWind as the loop variable to enable and show the five location buttons.
            For intWind = 0 To 4
                optLocation(intWind).Enabled = True
                optLocation(intWind).Visible = True
            Next
            FindLocation()
            If intPos = -1 Then
                intWind = MsgBox("Select Location of DP", , "DP - Infielder In")
            End If
        End If
        ' The roll happens only when the surface, the batting style, the defense and the DP
        ' location checks all passed.
        If intCounter <> -1 And intBallpark <> -1 And intRolls <> -1 And intPos <> -1 Then
            cmdNormIFR.Visible = False
            IFRRoll()
        End If
    End Sub

    ''' <summary>
    ''' Maps the five location buttons to intPos values 1, 3, 4, 5 and 6, skipping 2. It returns -1
    ''' when nothing is checked, and the last checked button wins.
    ''' </summary>
    Public Function FindLocation()
        intPos = -1
        If optLocation(0).Checked Then
            intPos = 1
        End If
        If optLocation(1).Checked Then
            intPos = 3
        End If
        If optLocation(2).Checked Then
            intPos = 4
        End If
        If optLocation(3).Checked Then
            intPos = 5
        End If
        If optLocation(4).Checked Then
            intPos = 6
        End If
    End Function
End Class
