' Runs dice-driven play results and season loading for one form. WPResult and ToughPlay each take
' a number from RandomNumber and look it up in threshold tables keyed by shared form-level
' integers, then show the outcome in Text1 and lblCrazyPlay. cmdYear_Click reads a season file
' into the ballpark option buttons and hands control to cmdCancel_Click. Form2_Load first hides
' the top-level controls so that only season selection is offered. The methods share fields such
' as intRolls, intCounter, intStyle, intPos, strAddText and strDirect, and a field can hold a
' different kind of value in each method, so each method's inputs are whatever earlier code left
' there.
Option Explicit On
Partial Friend Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses a wild pitch, passed ball or block result from a roll. intCounter picks one of five
    ''' tables (1 to 5) and intStyle picks the column within it. Any other intCounter leaves the
    ''' default "BLK+".
    ''' </summary>
    Public Function WPResult()

        cmdWildPitch.Visible = False
        cmdCancel.Text = "&Continue"
        Text1.Text = CStr(RandomNumber(99, 0))
        ' The roll is read back from Text1 through implicit string-to-integer conversion, so
        ' intRolls holds the same number that is displayed.
        intRolls = Text1.Text
        If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dicegame-site.example " & Chr(169) & "2008-2020"
        lblCrazyPlay.Text = ""
        ' Default result, which is kept when the roll is above every threshold, or when intCounter
        ' is outside 1 to 5.
        strAddText = "BLK+"
        ' Within each table, the checks run from the widest threshold to the narrowest, so the
        ' last matching test wins. For example, with intCounter 4, intStyle 3 and a roll of 50,
        ' BLK (<97) and PB (<60) match but WP (<47) does not, giving "PB". A roll of 10 gives "WP"
        ' and a roll of 1 gives "WP+".
        If intCounter = 5 Then
            If (intStyle = 5 And intRolls < 95) Or (intStyle = 4 And intRolls < 95) Or (intStyle = 3 And intRolls < 96) Or (intStyle = 2 And intRolls < 96) Or (intStyle = 1 And intRolls < 96) Then strAddText = "BLK"
            If (intStyle = 5 And intRolls < 9) Or (intStyle = 4 And intRolls < 17) Or (intStyle = 3 And intRolls < 26) Or (intStyle = 2 And intRolls < 34) Or (intStyle = 1 And intRolls < 42) Then strAddText = "PB"
            If (intStyle = 5 And intRolls < 6) Or (intStyle = 4 And intRolls < 9) Or (intStyle = 3 And intRolls < 13) Or (intStyle = 2 And intRolls < 16) Or (intStyle = 1 And intRolls < 19) Then strAddText = "WP"
            If (intStyle = 3 And intRolls < 1) Or (intStyle = 2 And intRolls < 1) Or (intStyle = 1 And intRolls < 1) Then strAddText = "WP+"
        End If
        If intCounter = 4 Then
            If (intStyle = 5 And intRolls < 96) Or (intStyle = 4 And intRolls < 96) Or (intStyle = 3 And intRolls < 97) Or (intStyle = 2 And intRolls < 97) Or (intStyle = 1 And intRolls < 97) Then strAddText = "BLK"
            If (intStyle = 5 And intRolls < 41) Or (intStyle = 4 And intRolls < 50) Or (intStyle = 3 And intRolls < 60) Or (intStyle = 2 And intRolls < 70) Or (intStyle = 1 And intRolls < 78) Then strAddText = "PB"
            If (intStyle = 5 And intRolls < 38) Or (intStyle = 4 And intRolls < 42) Or (intStyle = 3 And intRolls < 47) Or (intStyle = 2 And intRolls < 51) Or (intStyle = 1 And intRolls < 55) Then strAddText = "WP"
            If (intStyle = 5 And intRolls < 1) Or (intStyle = 4 And intRolls < 1) Or (intStyle = 3 And intRolls < 2) Or (intStyle = 2 And intRolls < 2) Or (intStyle = 1 And intRolls < 2) Then strAddText = "WP+"
        End If
        If intCounter = 3 Then
            If (intStyle = 5 And intRolls < 97) Or (intStyle = 4 And intRolls < 97) Or (intStyle = 3 And intRolls < 98) Or (intStyle = 2 And intRolls < 98) Or (intStyle = 1 And intRolls < 100) Then strAddText = "BLK"
            If (intStyle = 5 And intRolls < 60) Or (intStyle = 4 And intRolls < 69) Or (intStyle = 3 And intRolls < 79) Or (intStyle = 2 And intRolls < 88) Or (intStyle = 1 And intRolls < 97) Then strAddText = "PB"
            If (intStyle = 5 And intRolls < 57) Or (intStyle = 4 And intRolls < 61) Or (intStyle = 3 And intRolls < 66) Or (intStyle = 2 And intRolls < 70) Or (intStyle = 1 And intRolls < 74) Then strAddText = "WP"
            If (intStyle = 5 And intRolls < 2) Or (intStyle = 4 And intRolls < 2) Or (intStyle = 3 And intRolls < 3) Or (intStyle = 2 And intRolls < 3) Or (intStyle = 1 And intRolls < 3) Then strAddText = "WP+"
        End If
        If intCounter = 2 Then
            If (intStyle = 5 And intRolls < 98) Or (intStyle = 4 And intRolls < 98) Or (intStyle = 3 And intRolls < 99) Or (intStyle = 2 And intRolls < 99) Then strAddText = "BLK"
            If (intStyle = 5 And intRolls < 70) Or (intStyle = 4 And intRolls < 79) Or (intStyle = 3 And intRolls < 89) Or (intStyle = 2 And intRolls < 98) Or (intStyle = 1 And intRolls < 100) Then strAddText = "PB"
            If (intStyle = 5 And intRolls < 67) Or (intStyle = 4 And intRolls < 71) Or (intStyle = 3 And intRolls < 76) Or (intStyle = 2 And intRolls < 80) Or (intStyle = 1 And intRolls < 84) Then strAddText = "WP"
            If (intStyle = 5 And intRolls < 3) Or (intStyle = 4 And intRolls < 3) Or (intStyle = 3 And intRolls < 4) Or (intStyle = 2 And intRolls < 4) Or (intStyle = 1 And intRolls < 4) Then strAddText = "WP+"
        End If
        If intCounter = 1 Then
            If (intStyle = 5 And intRolls < 99) Or (intStyle = 4 And intRolls < 99) Or (intStyle = 3 And intRolls < 100) Then strAddText = "BLK"
            If (intStyle = 5 And intRolls < 78) Or (intStyle = 4 And intRolls < 86) Or (intStyle = 3 And intRolls < 95) Or (intStyle = 2 And intRolls < 100) Or (intStyle = 1 And intRolls < 100) Then strAddText = "PB"
            If (intStyle = 5 And intRolls < 75) Or (intStyle = 4 And intRolls < 78) Or (intStyle = 3 And intRolls < 82) Or (intStyle = 2 And intRolls < 85) Or (intStyle = 1 And intRolls < 88) Then strAddText = "WP"
            If (intStyle = 5 And intRolls < 4) Or (intStyle = 4 And intRolls < 4) Or (intStyle = 3 And intRolls < 5) Or (intStyle = 2 And intRolls < 5) Or (intStyle = 1 And intRolls < 5) Then strAddText = "WP+"
        End If
        ' The roll shown in Text1 is replaced by the result code before IncrementDiceRolls runs a
        ' second time.
        Text1.Text = strAddText
        IncrementDiceRolls()
        fraCrazyPlay.Text = "WP/PB"
        ' With hit-and-run unchecked, each code gets its own plain wild-pitch description. With it
        ' checked, the same code is described as an extra on top of an automatic stolen base.
        If chkHitRun.CheckState = CheckState.Unchecked Then
            If strAddText = "WP+" Then
                fraPB.Visible = False
                fraBuntRating.Visible = False
                fraCrazyPlay.Visible = True
                lblCrazyPlay.Visible = True
                lblCrazyPlay.Text = "WP+ - Wild pitch.  Runners advance one base and may attempt an extra base if speed > 6."
            End If
            If strAddText = "WP" Then
                fraPB.Visible = False
                fraBuntRating.Visible = False
                fraCrazyPlay.Visible = True
                lblCrazyPlay.Visible = True
                lblCrazyPlay.Text = "WP - Wild pitch.  Runners advance one base."
            End If
            If strAddText = "PB" Then
                fraPB.Visible = False
                fraBuntRating.Visible = False
                fraCrazyPlay.Visible = True
                lblCrazyPlay.Visible = True
                lblCrazyPlay.Text = "PB - Passed ball.  Runners advance one base."
            End If
            If strAddText = "BLK" Then
                fraPB.Visible = False
                fraBuntRating.Visible = False
                fraCrazyPlay.Visible = True
                lblCrazyPlay.Visible = True
                lblCrazyPlay.Text = "BLK - Pitch in dirt blocked."
            End If
            If strAddText = "BLK+" Then
                fraPB.Visible = False
                fraBuntRating.Visible = False
                fraCrazyPlay.Visible = True
                lblCrazyPlay.Visible = True
                lblCrazyPlay.Text = "BLK+ - Pitch in dirt blocked.  Lead runner is picked off if catcher has a -1 arm or better."
            End If
        Else
            fraPB.Visible = False
            fraBuntRating.Visible = False
            fraCrazyPlay.Visible = True
            ' strDirect is reused here as a message buffer, which overwrites the folder prefix
            ' that cmdYear_Click joins into the season file name.
            strDirect = "Automatic stolen base" & vbCr & vbCr
            If strAddText = "WP+" Then strDirect = strDirect & "WP+ - Runners take an extra base."
            If strAddText = "WP" Then strDirect = strDirect & "WP - Runners may attempt an extra base if speed > 6."
            If strAddText = "PB" Then strDirect = strDirect & "PB - Runners may attempt an extra base if speed > 6."
            If strAddText = "BLK" Then strDirect = strDirect & "BK - No additional advancement."
            If strAddText = "BLK+" Then strDirect = strDirect & "BLK+ - Runners round stolen base, but lead runner is picked off trying to get back if catcher's arm is -1 or better."
            lblCrazyPlay.Visible = True
            lblCrazyPlay.Text = strDirect
        End If

    End Function
    Private Sub cmdYear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYear.Click

        ' -1 marks "no year entered" and controls every later branch in this handler.
        intYear = -1
        strAddText = InputBox("Enter 4-Digit Year")
        If IsNumeric(strAddText) Then
            intYear = strAddText
        Else
            MsgBox("Numeric Values Only")
        End If
        If intYear <> -1 Then strYear = CStr(intYear)
        If intYear = -1 Then
            ' Only the MsgBox return value is stored in intRolls, and the season-file reads below
            ' overwrite it.
            intRolls = MsgBox("You must select a season for the charts", , "Select Year")
            Application.Restart()
        End If
        ' The season file name is strDirect followed by the year and "Deep.elrira", e.g. strDirect &
        ' "1985Deep.elrira".
        strAddText = strDirect & intYear & "Deep.elrira"
        ' intStyle starts at 1, but the file loop below assigns every integer it reads to
        ' intStyle, so after a load it holds the last value in the file.
        intWind = 0 : intStyle = 1
        If intYear <> -1 Then
            If My.Computer.FileSystem.FileExists(strAddText) Then
                ' File layout: a team count, then for each team a name, 15 integers and one more
                ' string. The names fill optBallpark from index 0, and the other values are read
                ' only to move past them.
                FileOpen(1, strAddText, OpenMode.Input)
                Input(1, intRolls) : intTeams = intRolls
                For intCounting = 1 To intRolls
                    Input(1, strAddText)
                    optBallpark(intCounting - 1).Text = strAddText
                    For intPos = 1 To 15
                        Input(1, intStyle)
                    Next
                    Input(1, strAddText)
                Next
                FileClose(1)
            Else
                MsgBox("Season Not Found")
                Application.Restart()
            End If
        End If
        ' intRolls still holds the team count from the file, so only the buttons that were filled
        ' get the smaller font.
        For intCounting = 0 To intRolls - 1
            optBallpark(intCounting).Font = New Font(optBallpark(intCounting).Font.FontFamily, 7)
        Next
        ' Continuing through cmdCancel_Click happens only after a year was accepted.
        If intYear <> -1 Then cmdCancel_Click(cmdCancel, New System.EventArgs())

    End Sub

    Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dicegame-site.example " & Chr(169) & "2008-2020"
        cmdCancel.Text = "&Cancel"
        ' The control count stored here is only a temporary use of intCounter, which WPResult and
        ' ToughPlay later reuse for their own values.
        intCounter = Me.Controls.Count
        ' Me.Controls lists only top-level controls, so controls inside a frame are hidden through
        ' their parent rather than one by one.
        For intCounting = 0 To Me.Controls.Count - 1
            Me.Controls.Item(intCounting).Visible = False
        Next
        Label1.Visible = True : fraSeasons.Visible = True : cmdExit.Visible = True
        cmdYear.Visible = True
        ' Resets all 54 year buttons (indexes 0 to 53) to unchecked, hidden and disabled. Later
        ' code decides which years to offer.
        For intCounting = 0 To 53
            optYear(intCounting).Checked = False : optYear(intCounting).Visible = False
            optYear(intCounting).Enabled = False
        Next

    End Sub
    ''' <summary>
    ''' Disables the option for intYear. The index is intYear - 1972, so 1985 maps to optYear(13),
    ''' and the 54 buttons cover 1972 through 2025. A year outside that range gives an out-of-range
    ''' index.
    ''' </summary>
    Public Function NoYear()
        optYear(intYear - 1972).Enabled = False
    End Function
    ''' <summary>
    ''' On entry, intRolls is a rating set elsewhere and intPos is a fielding position. The rating
    ''' is lowered by 2 + intBallpark for positions 1 and 2, and for positions 3 and 5 when infield
    ''' defense box 1, 2 or 6 is checked.
    ''' </summary>
    Public Function ToughPlay()

        cmdToughPlay.Visible = False
        If intPos = 2 Or intPos = 1 Then intRolls = intRolls - 2 - intBallpark
        If intPos = 3 AndAlso (chkIFDefense(1).CheckState = CheckState.Checked Or chkIFDefense(2).CheckState = CheckState.Checked Or chkIFDefense(6).CheckState = CheckState.Checked) Then intRolls = intRolls - 2 - intBallpark
        If intPos = 5 AndAlso (chkIFDefense(1).CheckState = CheckState.Checked Or chkIFDefense(2).CheckState = CheckState.Checked Or chkIFDefense(6).CheckState = CheckState.Checked) Then intRolls = intRolls - 2 - intBallpark
        ' The floor of -1 keeps the rating inside the lowest row of the table below.
        If intRolls < -1 Then intRolls = -1
        Text1.Text = CStr(RandomNumber(99, 0))
        ' In this method intCounter holds the roll, while intRolls holds the adjusted rating.
        intCounter = Text1.Text
        If chkDiceRolls.CheckState = CheckState.Checked Then IncrementDiceRolls()
        ' Each rating r from -1 to 6 has a single band below its threshold and a sacrifice band
        ' just above it. Everything else is a fielder's choice. For example, with rating 2, a roll
        ' of 15 is a single, 30 is SH and 50 is Lead Out. Rating 6 has no fielder's-choice band,
        ' and ratings above 6 match neither test, so they always reach the Else branch.
        If (intRolls = -1 And intCounter < 2) Or (intRolls = 0 And intCounter < 6) Or (intRolls = 1 And intCounter < 11) Or (intRolls = 2 And intCounter < 21) Or (intRolls = 3 And intCounter < 31) Or (intRolls = 4 And intCounter < 41) Or (intRolls = 5 And intCounter < 51) Or (intRolls = 6 And intCounter < 61) Then
            strAddText = "Batter safe at first, other runners advance one base (1B)."
            Text1.Text = "Infield Single"
            IncrementDiceRolls()
        ElseIf (intRolls = -1 And intCounter > 1 And intCounter < 12) Or (intRolls = 0 And intCounter > 5 And intCounter < 21) Or (intRolls = 1 And intCounter > 10 And intCounter < 31) Or (intRolls = 2 And intCounter > 20 And intCounter < 46) Or (intRolls = 3 And intCounter > 30 And intCounter < 61) Or (intRolls = 4 And intCounter > 40 And intCounter < 76) Or (intRolls = 5 And intCounter > 50 And intCounter < 91) Or (intRolls = 6 And intCounter > 60) Then
            strAddText = "Batter out at first, other runners advance one base (SH)."
            Text1.Text = "SH"
            IncrementDiceRolls()
        Else
            strAddText = "Lead runner is thrown out.  Other runners advance one base (FC)."
            Text1.Text = "Lead Out"
            IncrementDiceRolls()
        End If
        ' The three leading carriage returns push the result text lower in the label.
        lblCrazyPlay.Text = vbCr & vbCr & vbCr & strAddText
        cmdCancel.Text = "&Continue"
        ' Label1 is rewritten after each result, the same way WPResult and Form2_Load set it.
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.dicegame-site.example " & Chr(169) & "2008-2020"

    End Function
End Class
