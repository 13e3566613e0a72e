' Rolls a number, looks it up in a table chosen by the fielding position intPos and the rating
' intStyle, and shows the resulting play code and its description on this form. The roll goes
' through Text1 into intCounting, and the block for the current intPos turns it into a short code
' in strDirect. Text1 then keeps that bare code, while strDirect gets a description and spacing
' and is shown in lblCrazyPlay. The method reads the shared fields intPos, intStyle and intYear
' and writes strDirect and intCounting. strDirect must be cleared before the tables run, because
' two of the blocks test for an empty string to mean that nothing matched.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Declared as a Function but never assigns or returns a value, so a caller gets Nothing; its
	''' effects are the control updates and the shared fields strDirect and intCounting. Every table
	''' lookup below compares intStyle by exact equality, so at most one line of any group can fire
	''' for a given roll.
	''' </summary>
	Function ErrorResult()
		' The roll is written to Text1 first and read back on the next lines, so the textbox
		' briefly shows the raw number before it is replaced by the result code.
		Text1.Text = CStr(RandomNumber(99, 0))
        ' The dice-roll counter is bumped here only when the checkbox is ticked; it is bumped
        ' again unconditionally once the result code is known, further down.
        If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then IncrementDiceRolls()

        ' Hiding the error button and relabelling the cancel button as Continue moves the form
        ' into its result-display state; the ampersand makes C the keyboard access key.
        cmdError.Visible = False
        cmdCancel.Text = "&Continue"
		' intCounting is parsed back from the textbox text with CShort, so it always equals the
		' number just displayed. Every threshold test below compares it with a plain less-than, so
		' a smaller roll falls into more of the ranges.
		intCounting = CShort(Text1.Text)
		' Reset before the lookups because the position 1 and position 2 blocks detect a roll that
		' hit no range by checking for an empty string. If intPos is outside 1 to 9, no block runs
		' and the result stays empty.
		strDirect = ""

        ' The title label is rebuilt from the running assembly's major, minor and revision version
        ' numbers on each call.
        Label1.Text = "ELRIRA Assistant Program " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & " www.tabletopgame.example " & Chr(169) & "2008-2020"
        ' lblCrazyPlay is the label that receives the final result text at the end of this method.
        lblCrazyPlay.Visible = True
		' Position 1 works as a priority chain. A two-base error is checked first, then, only if
		' nothing matched, a one-base error, with DP as the fallback. For example, with intStyle
		' 10: a roll of 12 is below 16 and gives E(2); a roll of 30 misses that but is below 46
		' and gives E(1); a roll of 50 misses both and gives DP.
		If intPos = 1 Then
			' Rating 20 uses an equality test on zero where the other ratings use a less-than
			' bound, so only a roll of exactly 0 gives E(2) at that rating.
			If intStyle = 20 And intCounting = 0 Then strDirect = "E(2)"
            If intStyle = 19 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 18 And intCounting < 4 Then strDirect = "E(2)"
            If intStyle = 17 And intCounting < 5 Then strDirect = "E(2)"
            If intStyle = 16 And intCounting < 7 Then strDirect = "E(2)"
            If intStyle = 15 And intCounting < 8 Then strDirect = "E(2)"
            If intStyle = 14 And intCounting < 10 Then strDirect = "E(2)"
            If intStyle = 13 And intCounting < 11 Then strDirect = "E(2)"
            If intStyle = 12 And intCounting < 13 Then strDirect = "E(2)"
            If intStyle = 11 And intCounting < 14 Then strDirect = "E(2)"
            If intStyle = 10 And intCounting < 16 Then strDirect = "E(2)"
            If intStyle = 9 And intCounting < 17 Then strDirect = "E(2)"
            If intStyle = 8 And intCounting < 19 Then strDirect = "E(2)"
            If intStyle = 7 And intCounting < 20 Then strDirect = "E(2)"
            If intStyle = 6 And intCounting < 22 Then strDirect = "E(2)"
            If intStyle = 5 And intCounting < 23 Then strDirect = "E(2)"
            If intStyle = 4 And intCounting < 25 Then strDirect = "E(2)"
            If intStyle = 3 And intCounting < 26 Then strDirect = "E(2)"
            If intStyle = 2 And intCounting < 28 Then strDirect = "E(2)"
            If intStyle = 1 And intCounting < 29 Then strDirect = "E(2)"
            ' The one-base-error table is consulted only when the two-base table left strDirect
            ' empty. Its bounds are all larger than the E(2) bounds for the same rating, so the
            ' E(2) range sits inside the E(1) range and the guard keeps the rarer result.
            If strDirect = "" Then
                If intStyle = 20 And intCounting < 3 Then strDirect = "E(1)"
                If intStyle = 19 And intCounting < 5 Then strDirect = "E(1)"
                If intStyle = 18 And intCounting < 10 Then strDirect = "E(1)"
                If intStyle = 17 And intCounting < 14 Then strDirect = "E(1)"
                If intStyle = 16 And intCounting < 19 Then strDirect = "E(1)"
                If intStyle = 15 And intCounting < 23 Then strDirect = "E(1)"
                If intStyle = 14 And intCounting < 28 Then strDirect = "E(1)"
                If intStyle = 13 And intCounting < 32 Then strDirect = "E(1)"
                If intStyle = 12 And intCounting < 37 Then strDirect = "E(1)"
                If intStyle = 11 And intCounting < 41 Then strDirect = "E(1)"
                If intStyle = 10 And intCounting < 46 Then strDirect = "E(1)"
                If intStyle = 9 And intCounting < 50 Then strDirect = "E(1)"
                If intStyle = 8 And intCounting < 55 Then strDirect = "E(1)"
                If intStyle = 7 And intCounting < 59 Then strDirect = "E(1)"
                If intStyle = 6 And intCounting < 64 Then strDirect = "E(1)"
                If intStyle = 5 And intCounting < 68 Then strDirect = "E(1)"
                If intStyle = 4 And intCounting < 73 Then strDirect = "E(1)"
                If intStyle = 3 And intCounting < 77 Then strDirect = "E(1)"
                If intStyle = 2 And intCounting < 82 Then strDirect = "E(1)"
                If intStyle = 1 And intCounting < 86 Then strDirect = "E(1)"
            End If
            ' Any roll at or above the E(1) bound for the current rating ends here; with intStyle
            ' 1 that means rolls of 86 and up.
            If strDirect = "" Then strDirect = "DP"
        End If
		' Position 2 works by overwriting instead of guarding. Each later group has smaller
		' bounds, so the last group that matches wins and the narrowest range takes priority:
		' E(2), then E(0), then SG, then Popout, and Foul Out when none match. For example, with
		' intStyle 10: a roll of 2 gives E(2), 5 gives E(0), 20 gives SG, 40 gives Popout, and 60
		' gives Foul Out.
		If intPos = 2 Then
			If intStyle = 20 And intCounting < 51 Then strDirect = "Popout"
			If intStyle = 19 And intCounting < 52 Then strDirect = "Popout"
            If intStyle = 18 And intCounting < 52 Then strDirect = "Popout"
            If intStyle = 17 And intCounting < 52 Then strDirect = "Popout"
            If intStyle = 16 And intCounting < 52 Then strDirect = "Popout"
            If intStyle = 15 And intCounting < 53 Then strDirect = "Popout"
            If intStyle = 14 And intCounting < 52 Then strDirect = "Popout"
            If intStyle = 13 And intCounting < 53 Then strDirect = "Popout"
            If intStyle = 12 And intCounting < 53 Then strDirect = "Popout"
            If intStyle = 11 And intCounting < 53 Then strDirect = "Popout"
            If intStyle = 10 And intCounting < 53 Then strDirect = "Popout"
            If intStyle = 9 And intCounting < 54 Then strDirect = "Popout"
            If intStyle = 8 And intCounting < 53 Then strDirect = "Popout"
            If intStyle = 7 And intCounting < 54 Then strDirect = "Popout"
            If intStyle = 6 And intCounting < 54 Then strDirect = "Popout"
            If intStyle = 5 And intCounting < 54 Then strDirect = "Popout"
            If intStyle = 4 And intCounting < 54 Then strDirect = "Popout"
            If intStyle = 3 And intCounting < 55 Then strDirect = "Popout"
            If intStyle = 2 And intCounting < 54 Then strDirect = "Popout"
            If intStyle = 1 And intCounting < 55 Then strDirect = "Popout"

            ' These SG bounds all lie below the Popout bounds for the same rating, so this group
            ' replaces Popout for low rolls.
            If intStyle = 20 And intCounting < 31 Then strDirect = "SG"
            If intStyle = 19 And intCounting < 32 Then strDirect = "SG"
            If intStyle = 18 And intCounting < 32 Then strDirect = "SG"
            If intStyle = 17 And intCounting < 32 Then strDirect = "SG"
            If intStyle = 16 And intCounting < 32 Then strDirect = "SG"
            If intStyle = 15 And intCounting < 33 Then strDirect = "SG"
            If intStyle = 14 And intCounting < 32 Then strDirect = "SG"
            If intStyle = 13 And intCounting < 33 Then strDirect = "SG"
            If intStyle = 12 And intCounting < 33 Then strDirect = "SG"
            If intStyle = 11 And intCounting < 33 Then strDirect = "SG"
            If intStyle = 10 And intCounting < 33 Then strDirect = "SG"
            If intStyle = 9 And intCounting < 34 Then strDirect = "SG"
            If intStyle = 8 And intCounting < 33 Then strDirect = "SG"
            If intStyle = 7 And intCounting < 34 Then strDirect = "SG"
            If intStyle = 6 And intCounting < 34 Then strDirect = "SG"
            If intStyle = 5 And intCounting < 34 Then strDirect = "SG"
            If intStyle = 4 And intCounting < 34 Then strDirect = "SG"
            If intStyle = 3 And intCounting < 35 Then strDirect = "SG"
            If intStyle = 2 And intCounting < 34 Then strDirect = "SG"
            If intStyle = 1 And intCounting < 35 Then strDirect = "SG"

            ' There is no line for rating 20, so at that rating the smallest result position 2 can
            ' give is SG, for rolls below 31.
            If intStyle = 19 And intCounting < 1 Then strDirect = "E(0)"
            If intStyle = 18 And intCounting < 2 Then strDirect = "E(0)"
            If intStyle = 17 And intCounting < 2 Then strDirect = "E(0)"
            If intStyle = 16 And intCounting < 3 Then strDirect = "E(0)"
            If intStyle = 15 And intCounting < 4 Then strDirect = "E(0)"
            If intStyle = 14 And intCounting < 4 Then strDirect = "E(0)"
            If intStyle = 13 And intCounting < 5 Then strDirect = "E(0)"
            If intStyle = 12 And intCounting < 6 Then strDirect = "E(0)"
            If intStyle = 11 And intCounting < 6 Then strDirect = "E(0)"
            If intStyle = 10 And intCounting < 7 Then strDirect = "E(0)"
            If intStyle = 9 And intCounting < 8 Then strDirect = "E(0)"
            If intStyle = 8 And intCounting < 8 Then strDirect = "E(0)"
            If intStyle = 7 And intCounting < 9 Then strDirect = "E(0)"
            If intStyle = 6 And intCounting < 10 Then strDirect = "E(0)"
            If intStyle = 5 And intCounting < 10 Then strDirect = "E(0)"
            If intStyle = 4 And intCounting < 11 Then strDirect = "E(0)"
            If intStyle = 3 And intCounting < 12 Then strDirect = "E(0)"
            If intStyle = 2 And intCounting < 12 Then strDirect = "E(0)"
            If intStyle = 1 And intCounting < 13 Then strDirect = "E(0)"

            ' This is the final overwrite. Ratings 20 and 19 have no line here, so E(2) cannot
            ' occur at those ratings for position 2.
            If intStyle = 18 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 17 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 16 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 15 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 14 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 13 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 12 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 11 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 10 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 9 And intCounting < 4 Then strDirect = "E(2)"
            If intStyle = 8 And intCounting < 4 Then strDirect = "E(2)"
            If intStyle = 7 And intCounting < 4 Then strDirect = "E(2)"
            If intStyle = 6 And intCounting < 5 Then strDirect = "E(2)"
            If intStyle = 5 And intCounting < 5 Then strDirect = "E(2)"
            If intStyle = 4 And intCounting < 5 Then strDirect = "E(2)"
            If intStyle = 3 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 2 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 1 And intCounting < 6 Then strDirect = "E(2)"

            ' Only an empty strDirect reaches this point, which means the roll was at or above the
            ' Popout bound for the current rating.
            If strDirect = "" Then strDirect = "Foul Out"
        End If

        ' Positions 3, 4, 5 and 6 start from Popout and replace it with RG+ for any roll below 90.
        ' Rating-specific error groups then overwrite that, again so that the last matching,
        ' narrowest range wins. For example, at position 3 with intStyle 10: a roll of 5 gives
        ' E(2), 20 gives E(1), 44 gives E(2)+, 60 gives RG+, and 95 gives Popout.
        If intPos = 3 Then
            strDirect = "Popout"
            If intCounting < 90 Then strDirect = "RG+"

            ' Only ratings 14 down to 1 have an E(2)+ line, and the E(1) group that follows
            ' overwrites most of each range. E(2)+ survives only in the gap between the two
            ' bounds. With intStyle 14 that is a roll of exactly 27, because E(1) takes everything
            ' below 27.
            If intStyle = 14 And intCounting < 28 Then strDirect = "E(2)+"
            If intStyle = 13 And intCounting < 33 Then strDirect = "E(2)+"
            If intStyle = 12 And intCounting < 37 Then strDirect = "E(2)+"
            If intStyle = 11 And intCounting < 41 Then strDirect = "E(2)+"
            If intStyle = 10 And intCounting < 45 Then strDirect = "E(2)+"
            If intStyle = 9 And intCounting < 50 Then strDirect = "E(2)+"
            If intStyle = 8 And intCounting < 54 Then strDirect = "E(2)+"
            If intStyle = 7 And intCounting < 58 Then strDirect = "E(2)+"
            If intStyle = 6 And intCounting < 63 Then strDirect = "E(2)+"
            If intStyle = 5 And intCounting < 68 Then strDirect = "E(2)+"
            If intStyle = 4 And intCounting < 73 Then strDirect = "E(2)+"
            If intStyle = 3 And intCounting < 77 Then strDirect = "E(2)+"
            If intStyle = 2 And intCounting < 82 Then strDirect = "E(2)+"
            If intStyle = 1 And intCounting < 87 Then strDirect = "E(2)+"

            ' This overwrites both RG+ and most of E(2)+. For ratings 20 to 15 it is the only
            ' error range above E(2), since those ratings have no E(2)+ line.
            If intStyle = 20 And intCounting < 6 Then strDirect = "E(1)"
            If intStyle = 19 And intCounting < 9 Then strDirect = "E(1)"
            If intStyle = 18 And intCounting < 13 Then strDirect = "E(1)"
            If intStyle = 17 And intCounting < 16 Then strDirect = "E(1)"
            If intStyle = 16 And intCounting < 20 Then strDirect = "E(1)"
            If intStyle = 15 And intCounting < 23 Then strDirect = "E(1)"
            If intStyle = 14 And intCounting < 27 Then strDirect = "E(1)"
            If intStyle = 13 And intCounting < 31 Then strDirect = "E(1)"
            If intStyle = 12 And intCounting < 35 Then strDirect = "E(1)"
            If intStyle = 11 And intCounting < 39 Then strDirect = "E(1)"
            If intStyle = 10 And intCounting < 43 Then strDirect = "E(1)"
            If intStyle = 9 And intCounting < 47 Then strDirect = "E(1)"
            If intStyle = 8 And intCounting < 51 Then strDirect = "E(1)"
            If intStyle = 7 And intCounting < 55 Then strDirect = "E(1)"
            If intStyle = 6 And intCounting < 60 Then strDirect = "E(1)"
            If intStyle = 5 And intCounting < 64 Then strDirect = "E(1)"
            If intStyle = 4 And intCounting < 69 Then strDirect = "E(1)"
            If intStyle = 3 And intCounting < 73 Then strDirect = "E(1)"
            If intStyle = 2 And intCounting < 78 Then strDirect = "E(1)"
            If intStyle = 1 And intCounting < 82 Then strDirect = "E(1)"

            ' This is the last and smallest group for position 3. Its bounds run from 1 at rating
            ' 20 up to 20 at rating 1, one step per rating.
            If intStyle = 20 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 19 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 18 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 17 And intCounting < 4 Then strDirect = "E(2)"
            If intStyle = 16 And intCounting < 5 Then strDirect = "E(2)"
            If intStyle = 15 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 14 And intCounting < 7 Then strDirect = "E(2)"
            If intStyle = 13 And intCounting < 8 Then strDirect = "E(2)"
            If intStyle = 12 And intCounting < 9 Then strDirect = "E(2)"
            If intStyle = 11 And intCounting < 10 Then strDirect = "E(2)"
            If intStyle = 10 And intCounting < 11 Then strDirect = "E(2)"
            If intStyle = 9 And intCounting < 12 Then strDirect = "E(2)"
            If intStyle = 8 And intCounting < 13 Then strDirect = "E(2)"
            If intStyle = 7 And intCounting < 14 Then strDirect = "E(2)"
            If intStyle = 6 And intCounting < 15 Then strDirect = "E(2)"
            If intStyle = 5 And intCounting < 16 Then strDirect = "E(2)"
            If intStyle = 4 And intCounting < 17 Then strDirect = "E(2)"
            If intStyle = 3 And intCounting < 18 Then strDirect = "E(2)"
            If intStyle = 2 And intCounting < 19 Then strDirect = "E(2)"
            If intStyle = 1 And intCounting < 20 Then strDirect = "E(2)"
        End If
        ' Position 4 follows the same Popout, then RG+, then override pattern as position 3, but
        ' without the E(2)+ group. With intStyle 20: a roll of 0 gives E(2), 5 gives E(1), 50
        ' gives RG+, and 95 gives Popout.
        If intPos = 4 Then
            strDirect = "Popout"
            If intCounting < 90 Then strDirect = "RG+"

            ' The bounds grow by four for each rating step, from 11 at rating 20 to 87 at rating
            ' 1, so a lower intStyle makes an E(1) more likely here.
            If intStyle = 20 And intCounting < 11 Then strDirect = "E(1)"
            If intStyle = 19 And intCounting < 15 Then strDirect = "E(1)"
            If intStyle = 18 And intCounting < 19 Then strDirect = "E(1)"
            If intStyle = 17 And intCounting < 23 Then strDirect = "E(1)"
            If intStyle = 16 And intCounting < 27 Then strDirect = "E(1)"
            If intStyle = 15 And intCounting < 31 Then strDirect = "E(1)"
            If intStyle = 14 And intCounting < 35 Then strDirect = "E(1)"
            If intStyle = 13 And intCounting < 39 Then strDirect = "E(1)"
            If intStyle = 12 And intCounting < 43 Then strDirect = "E(1)"
            If intStyle = 11 And intCounting < 47 Then strDirect = "E(1)"
            If intStyle = 10 And intCounting < 51 Then strDirect = "E(1)"
            If intStyle = 9 And intCounting < 55 Then strDirect = "E(1)"
            If intStyle = 8 And intCounting < 59 Then strDirect = "E(1)"
            If intStyle = 7 And intCounting < 63 Then strDirect = "E(1)"
            If intStyle = 6 And intCounting < 67 Then strDirect = "E(1)"
            If intStyle = 5 And intCounting < 71 Then strDirect = "E(1)"
            If intStyle = 4 And intCounting < 75 Then strDirect = "E(1)"
            If intStyle = 3 And intCounting < 79 Then strDirect = "E(1)"
            If intStyle = 2 And intCounting < 83 Then strDirect = "E(1)"
            If intStyle = 1 And intCounting < 87 Then strDirect = "E(1)"

            ' This has the same bounds as the final E(2) group of position 3, so both positions
            ' give E(2) on exactly the same low rolls.
            If intStyle = 20 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 19 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 18 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 17 And intCounting < 4 Then strDirect = "E(2)"
            If intStyle = 16 And intCounting < 5 Then strDirect = "E(2)"
            If intStyle = 15 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 14 And intCounting < 7 Then strDirect = "E(2)"
            If intStyle = 13 And intCounting < 8 Then strDirect = "E(2)"
            If intStyle = 12 And intCounting < 9 Then strDirect = "E(2)"
            If intStyle = 11 And intCounting < 10 Then strDirect = "E(2)"
            If intStyle = 10 And intCounting < 11 Then strDirect = "E(2)"
            If intStyle = 9 And intCounting < 12 Then strDirect = "E(2)"
            If intStyle = 8 And intCounting < 13 Then strDirect = "E(2)"
            If intStyle = 7 And intCounting < 14 Then strDirect = "E(2)"
            If intStyle = 6 And intCounting < 15 Then strDirect = "E(2)"
            If intStyle = 5 And intCounting < 16 Then strDirect = "E(2)"
            If intStyle = 4 And intCounting < 17 Then strDirect = "E(2)"
            If intStyle = 3 And intCounting < 18 Then strDirect = "E(2)"
            If intStyle = 2 And intCounting < 19 Then strDirect = "E(2)"
            If intStyle = 1 And intCounting < 20 Then strDirect = "E(2)"
        End If

        ' Positions 5 and 6 share one table. For ratings 3, 2 and 1 the E(1) bound is at least 91,
        ' so it covers every roll below 90 and RG+ cannot appear. With intStyle 1, a roll of 98
        ' still gives E(1) rather than Popout.
        If intPos = 5 Or intPos = 6 Then
            strDirect = "Popout"
            If intCounting < 90 Then strDirect = "RG+"

            ' Because this group runs after the RG+ assignment, any roll below its bound loses the
            ' RG+ result. RG+ remains only between this bound and 90. With intStyle 10, that means
            ' rolls 64 to 89.
            If intStyle = 20 And intCounting < 24 Then strDirect = "E(1)"
            If intStyle = 19 And intCounting < 27 Then strDirect = "E(1)"
            If intStyle = 18 And intCounting < 32 Then strDirect = "E(1)"
            If intStyle = 17 And intCounting < 35 Then strDirect = "E(1)"
            If intStyle = 16 And intCounting < 40 Then strDirect = "E(1)"
            If intStyle = 15 And intCounting < 43 Then strDirect = "E(1)"
            If intStyle = 14 And intCounting < 48 Then strDirect = "E(1)"
            If intStyle = 13 And intCounting < 51 Then strDirect = "E(1)"
            If intStyle = 12 And intCounting < 56 Then strDirect = "E(1)"
            If intStyle = 11 And intCounting < 59 Then strDirect = "E(1)"
            If intStyle = 10 And intCounting < 64 Then strDirect = "E(1)"
            If intStyle = 9 And intCounting < 67 Then strDirect = "E(1)"
            If intStyle = 8 And intCounting < 72 Then strDirect = "E(1)"
            If intStyle = 7 And intCounting < 75 Then strDirect = "E(1)"
            If intStyle = 6 And intCounting < 80 Then strDirect = "E(1)"
            If intStyle = 5 And intCounting < 83 Then strDirect = "E(1)"
            If intStyle = 4 And intCounting < 88 Then strDirect = "E(1)"
            If intStyle = 3 And intCounting < 91 Then strDirect = "E(1)"
            If intStyle = 2 And intCounting < 96 Then strDirect = "E(1)"
            If intStyle = 1 And intCounting < 99 Then strDirect = "E(1)"

            ' The bounds rise in pairs of ratings, for example below 2 for both 20 and 19. So two
            ' neighbouring ratings give the same 1B+E(1) range here.
            If intStyle = 20 And intCounting < 2 Then strDirect = "1B+E(1)"
            If intStyle = 19 And intCounting < 2 Then strDirect = "1B+E(1)"
            If intStyle = 18 And intCounting < 4 Then strDirect = "1B+E(1)"
            If intStyle = 17 And intCounting < 4 Then strDirect = "1B+E(1)"
            If intStyle = 16 And intCounting < 6 Then strDirect = "1B+E(1)"
            If intStyle = 15 And intCounting < 6 Then strDirect = "1B+E(1)"
            If intStyle = 14 And intCounting < 8 Then strDirect = "1B+E(1)"
            If intStyle = 13 And intCounting < 8 Then strDirect = "1B+E(1)"
            If intStyle = 12 And intCounting < 10 Then strDirect = "1B+E(1)"
            If intStyle = 11 And intCounting < 10 Then strDirect = "1B+E(1)"
            If intStyle = 10 And intCounting < 12 Then strDirect = "1B+E(1)"
            If intStyle = 9 And intCounting < 12 Then strDirect = "1B+E(1)"
            If intStyle = 8 And intCounting < 14 Then strDirect = "1B+E(1)"
            If intStyle = 7 And intCounting < 14 Then strDirect = "1B+E(1)"
            If intStyle = 6 And intCounting < 16 Then strDirect = "1B+E(1)"
            If intStyle = 5 And intCounting < 16 Then strDirect = "1B+E(1)"
            If intStyle = 4 And intCounting < 18 Then strDirect = "1B+E(1)"
            If intStyle = 3 And intCounting < 18 Then strDirect = "1B+E(1)"
            If intStyle = 2 And intCounting < 20 Then strDirect = "1B+E(1)"
            If intStyle = 1 And intCounting < 20 Then strDirect = "1B+E(1)"

            ' This final group also moves in rating pairs. Its bounds are half the 1B+E(1) bounds
            ' just above, so the lowest half of that range becomes E(2).
            If intStyle = 20 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 19 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 18 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 17 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 16 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 15 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 14 And intCounting < 4 Then strDirect = "E(2)"
            If intStyle = 13 And intCounting < 4 Then strDirect = "E(2)"
            If intStyle = 12 And intCounting < 5 Then strDirect = "E(2)"
            If intStyle = 11 And intCounting < 5 Then strDirect = "E(2)"
            If intStyle = 10 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 9 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 8 And intCounting < 7 Then strDirect = "E(2)"
            If intStyle = 7 And intCounting < 7 Then strDirect = "E(2)"
            If intStyle = 6 And intCounting < 8 Then strDirect = "E(2)"
            If intStyle = 5 And intCounting < 8 Then strDirect = "E(2)"
            If intStyle = 4 And intCounting < 9 Then strDirect = "E(2)"
            If intStyle = 3 And intCounting < 9 Then strDirect = "E(2)"
            If intStyle = 2 And intCounting < 10 Then strDirect = "E(2)"
            If intStyle = 1 And intCounting < 10 Then strDirect = "E(2)"
        End If
        ' Positions 7, 8 and 9 default to Short Fly and have no RG+ step. Seven groups follow,
        ' each narrower than the one before, and the last one that matches wins. For example, with
        ' intStyle 12: a roll of 1 gives E(3), 3 gives 2B+E(1), 5 gives E(2), 10 gives 1B+E(1), 12
        ' gives E(1), 14 gives Wet Field?, 20 gives EF, and 40 gives Short Fly.
        If intPos = 7 Or intPos = 8 Or intPos = 9 Then
            strDirect = "Short Fly"
            ' Rating 20 has a line only in this group, so at that rating the only outcomes for
            ' these positions are EF below 15 and Short Fly otherwise.
            If intStyle = 20 And intCounting < 15 Then strDirect = "EF"
            If intStyle = 19 And intCounting < 18 Then strDirect = "EF"
            If intStyle = 18 And intCounting < 19 Then strDirect = "EF"
            If intStyle = 17 And intCounting < 20 Then strDirect = "EF"
            If intStyle = 16 And intCounting < 21 Then strDirect = "EF"
            If intStyle = 15 And intCounting < 23 Then strDirect = "EF"
            If intStyle = 14 And intCounting < 24 Then strDirect = "EF"
            If intStyle = 13 And intCounting < 25 Then strDirect = "EF"
            If intStyle = 12 And intCounting < 29 Then strDirect = "EF"
            If intStyle = 11 And intCounting < 30 Then strDirect = "EF"
            If intStyle = 10 And intCounting < 31 Then strDirect = "EF"
            If intStyle = 9 And intCounting < 32 Then strDirect = "EF"
            If intStyle = 8 And intCounting < 34 Then strDirect = "EF"
            If intStyle = 7 And intCounting < 36 Then strDirect = "EF"
            If intStyle = 6 And intCounting < 38 Then strDirect = "EF"
            If intStyle = 5 And intCounting < 39 Then strDirect = "EF"
            If intStyle = 4 And intCounting < 41 Then strDirect = "EF"
            If intStyle = 3 And intCounting < 43 Then strDirect = "EF"
            If intStyle = 2 And intCounting < 44 Then strDirect = "EF"
            If intStyle = 1 And intCounting < 45 Then strDirect = "EF"

            ' Wet Field? is a result code of its own. Its description below leaves the choice
            ' between a two-base error and EF to the current field conditions.
            If intStyle = 19 And intCounting < 4 Then strDirect = "Wet Field?"
            If intStyle = 18 And intCounting < 5 Then strDirect = "Wet Field?"
            If intStyle = 17 And intCounting < 6 Then strDirect = "Wet Field?"
            If intStyle = 16 And intCounting < 7 Then strDirect = "Wet Field?"
            If intStyle = 15 And intCounting < 9 Then strDirect = "Wet Field?"
            If intStyle = 14 And intCounting < 10 Then strDirect = "Wet Field?"
            If intStyle = 13 And intCounting < 11 Then strDirect = "Wet Field?"
            If intStyle = 12 And intCounting < 15 Then strDirect = "Wet Field?"
            If intStyle = 11 And intCounting < 16 Then strDirect = "Wet Field?"
            If intStyle = 10 And intCounting < 17 Then strDirect = "Wet Field?"
            If intStyle = 9 And intCounting < 19 Then strDirect = "Wet Field?"
            If intStyle = 8 And intCounting < 21 Then strDirect = "Wet Field?"
            If intStyle = 7 And intCounting < 23 Then strDirect = "Wet Field?"
            If intStyle = 6 And intCounting < 25 Then strDirect = "Wet Field?"
            If intStyle = 5 And intCounting < 26 Then strDirect = "Wet Field?"
            If intStyle = 4 And intCounting < 28 Then strDirect = "Wet Field?"
            If intStyle = 3 And intCounting < 30 Then strDirect = "Wet Field?"
            If intStyle = 2 And intCounting < 31 Then strDirect = "Wet Field?"
            If intStyle = 1 And intCounting < 32 Then strDirect = "Wet Field?"

            ' Each E(1) bound here is one or two below the Wet Field? bound for the same rating.
            ' So Wet Field? keeps only a thin band; with intStyle 12 that is a roll of exactly 14.
            If intStyle = 19 And intCounting < 3 Then strDirect = "E(1)"
            If intStyle = 18 And intCounting < 4 Then strDirect = "E(1)"
            If intStyle = 17 And intCounting < 5 Then strDirect = "E(1)"
            If intStyle = 16 And intCounting < 6 Then strDirect = "E(1)"
            If intStyle = 15 And intCounting < 8 Then strDirect = "E(1)"
            If intStyle = 14 And intCounting < 9 Then strDirect = "E(1)"
            If intStyle = 13 And intCounting < 10 Then strDirect = "E(1)"
            If intStyle = 12 And intCounting < 14 Then strDirect = "E(1)"
            If intStyle = 11 And intCounting < 15 Then strDirect = "E(1)"
            If intStyle = 10 And intCounting < 16 Then strDirect = "E(1)"
            If intStyle = 9 And intCounting < 17 Then strDirect = "E(1)"
            If intStyle = 8 And intCounting < 19 Then strDirect = "E(1)"
            If intStyle = 7 And intCounting < 21 Then strDirect = "E(1)"
            If intStyle = 6 And intCounting < 23 Then strDirect = "E(1)"
            If intStyle = 5 And intCounting < 24 Then strDirect = "E(1)"
            If intStyle = 4 And intCounting < 26 Then strDirect = "E(1)"
            If intStyle = 3 And intCounting < 28 Then strDirect = "E(1)"
            If intStyle = 2 And intCounting < 29 Then strDirect = "E(1)"
            If intStyle = 1 And intCounting < 30 Then strDirect = "E(1)"

            ' Some ratings get an empty band after the E(2) overwrite below. For example, intStyle
            ' 13 has 1B+E(1) below 7 and E(2) below 3, so rolls of 3 to 6 give 1B+E(1).
            If intStyle = 19 And intCounting < 2 Then strDirect = "1B+E(1)"
            If intStyle = 18 And intCounting < 3 Then strDirect = "1B+E(1)"
            If intStyle = 17 And intCounting < 3 Then strDirect = "1B+E(1)"
            If intStyle = 16 And intCounting < 4 Then strDirect = "1B+E(1)"
            If intStyle = 15 And intCounting < 6 Then strDirect = "1B+E(1)"
            If intStyle = 14 And intCounting < 7 Then strDirect = "1B+E(1)"
            If intStyle = 13 And intCounting < 7 Then strDirect = "1B+E(1)"
            If intStyle = 12 And intCounting < 11 Then strDirect = "1B+E(1)"
            If intStyle = 11 And intCounting < 11 Then strDirect = "1B+E(1)"
            If intStyle = 10 And intCounting < 12 Then strDirect = "1B+E(1)"
            If intStyle = 9 And intCounting < 13 Then strDirect = "1B+E(1)"
            If intStyle = 8 And intCounting < 15 Then strDirect = "1B+E(1)"
            If intStyle = 7 And intCounting < 16 Then strDirect = "1B+E(1)"
            If intStyle = 6 And intCounting < 18 Then strDirect = "1B+E(1)"
            If intStyle = 5 And intCounting < 18 Then strDirect = "1B+E(1)"
            If intStyle = 4 And intCounting < 20 Then strDirect = "1B+E(1)"
            If intStyle = 3 And intCounting < 22 Then strDirect = "1B+E(1)"
            If intStyle = 2 And intCounting < 23 Then strDirect = "1B+E(1)"
            If intStyle = 1 And intCounting < 23 Then strDirect = "1B+E(1)"

            ' This group replaces the low end of 1B+E(1). Some later ratings share a bound, for
            ' example ratings 12, 11 and 10 all use below 6.
            If intStyle = 19 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 18 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 17 And intCounting < 1 Then strDirect = "E(2)"
            If intStyle = 16 And intCounting < 2 Then strDirect = "E(2)"
            If intStyle = 15 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 14 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 13 And intCounting < 3 Then strDirect = "E(2)"
            If intStyle = 12 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 11 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 10 And intCounting < 6 Then strDirect = "E(2)"
            If intStyle = 9 And intCounting < 7 Then strDirect = "E(2)"
            If intStyle = 8 And intCounting < 8 Then strDirect = "E(2)"
            If intStyle = 7 And intCounting < 9 Then strDirect = "E(2)"
            If intStyle = 6 And intCounting < 10 Then strDirect = "E(2)"
            If intStyle = 5 And intCounting < 10 Then strDirect = "E(2)"
            If intStyle = 4 And intCounting < 11 Then strDirect = "E(2)"
            If intStyle = 3 And intCounting < 13 Then strDirect = "E(2)"
            If intStyle = 2 And intCounting < 13 Then strDirect = "E(2)"
            If intStyle = 1 And intCounting < 13 Then strDirect = "E(2)"

            ' Only ratings 16 down to 1 have a line here, and each bound is small. For rating 16
            ' only a roll of 0 reaches this result, and even that roll is not overwritten by E(3),
            ' which has no rating 16 line.
            If intStyle = 16 And intCounting < 1 Then strDirect = "2B+E(1)"
            If intStyle = 15 And intCounting < 2 Then strDirect = "2B+E(1)"
            If intStyle = 14 And intCounting < 2 Then strDirect = "2B+E(1)"
            If intStyle = 13 And intCounting < 2 Then strDirect = "2B+E(1)"
            If intStyle = 12 And intCounting < 4 Then strDirect = "2B+E(1)"
            If intStyle = 11 And intCounting < 4 Then strDirect = "2B+E(1)"
            If intStyle = 10 And intCounting < 4 Then strDirect = "2B+E(1)"
            If intStyle = 9 And intCounting < 5 Then strDirect = "2B+E(1)"
            If intStyle = 8 And intCounting < 6 Then strDirect = "2B+E(1)"
            If intStyle = 7 And intCounting < 6 Then strDirect = "2B+E(1)"
            If intStyle = 6 And intCounting < 7 Then strDirect = "2B+E(1)"
            If intStyle = 5 And intCounting < 7 Then strDirect = "2B+E(1)"
            If intStyle = 4 And intCounting < 8 Then strDirect = "2B+E(1)"
            If intStyle = 3 And intCounting < 9 Then strDirect = "2B+E(1)"
            If intStyle = 2 And intCounting < 9 Then strDirect = "2B+E(1)"
            If intStyle = 1 And intCounting < 9 Then strDirect = "2B+E(1)"

            ' This is the narrowest group. For ratings 15 to 13 only a roll of 0 gives E(3), and
            ' ratings 20 to 16 can never produce it.
            If intStyle = 15 And intCounting < 1 Then strDirect = "E(3)"
            If intStyle = 14 And intCounting < 1 Then strDirect = "E(3)"
            If intStyle = 13 And intCounting < 1 Then strDirect = "E(3)"
            If intStyle = 12 And intCounting < 2 Then strDirect = "E(3)"
            If intStyle = 11 And intCounting < 2 Then strDirect = "E(3)"
            If intStyle = 10 And intCounting < 2 Then strDirect = "E(3)"
            If intStyle = 9 And intCounting < 3 Then strDirect = "E(3)"
            If intStyle = 8 And intCounting < 3 Then strDirect = "E(3)"
            If intStyle = 7 And intCounting < 3 Then strDirect = "E(3)"
            If intStyle = 6 And intCounting < 4 Then strDirect = "E(3)"
            If intStyle = 5 And intCounting < 4 Then strDirect = "E(3)"
            If intStyle = 4 And intCounting < 4 Then strDirect = "E(3)"
            If intStyle = 3 And intCounting < 5 Then strDirect = "E(3)"
            If intStyle = 2 And intCounting < 5 Then strDirect = "E(3)"
            If intStyle = 1 And intCounting < 5 Then strDirect = "E(3)"
        End If

        ' Text1 receives the bare code before any description is appended. The final font choice
        ' later tests Text1, not strDirect, for the same reason.
        Text1.Text = strDirect
        ' This increment runs for every result, in addition to the conditional one made just after
        ' the roll.
        IncrementDiceRolls()

        ' Each description is appended only on an exact match with the bare code, so the order of
        ' these checks does not matter. DP and SG have no entry and are shown as the code alone,
        ' and an empty result stays empty.
        If strDirect = "E(0)" Then
            strDirect = strDirect & " - Catcher hovers under foul pop, but drops it.  Runners hold."
        End If

        If strDirect = "E(1)" Then
            strDirect = strDirect & " - Batter reaches first on error.  Runners advance one base"
        End If

        ' The codes that combine a hit with an error read as a base hit plus an error, matching
        ' the wording appended to them here.
        If strDirect = "1B+E(1)" Then
            strDirect = strDirect & " - Batter reaches first on single and advances to 2nd on error.  Runners advance two bases."
        End If

        If strDirect = "2B+E(1)" Then
            strDirect = strDirect & " - Batter doubles and advances to 3rd on error.  All runners score."
        End If

        If strDirect = "E(2)" Then
            strDirect = strDirect & " - Batter reaches 2nd on two-base error.  Runners advance two bases."
        End If

        If strDirect = "E(2)+" Then
            strDirect = strDirect & " - Batter reaches 2nd on two-base error and can advance to third using Sending Runners? Chart.  RF throws.  All runners score."
        End If

        If strDirect = "E(3)" Then
            strDirect = strDirect & " - Batter reaches 3rd on three-base error.  All runners score."
        End If

        If strDirect = "Popout" Then
            strDirect = strDirect & " - Fielder catches easy pop, all runners hold."
        End If

        ' The question mark is part of the code itself, so this comparison must include it exactly
        ' as the position 7 to 9 table assigns it.
        If strDirect = "Wet Field?" Then
            strDirect = strDirect & " - Wet Field, outfielder slips going after fly E(2).  All other conditions, EF."
        End If

        If strDirect = "Foul Out" Then
            strDirect = strDirect & " - Catcher gets to foul pop and catches it for the out.  Runners hold."
        End If

        If strDirect = "Short Fly" Then
            strDirect = strDirect & " - Outfielder makes easy catch, runners hold."
        End If

        If strDirect = "EF" Then
            strDirect = strDirect & " - Batter out.  Runner on 3rd may attempt to score, other runners hold."
        End If

        ' Every result except RG+, including an empty one, is pushed down in the label by five
        ' leading carriage returns. The long RG+ text gets no such padding, so it can use the full
        ' height of the label.
        If strDirect <> "RG+" Then
            strDirect = vbCr & vbCr & vbCr & vbCr & vbCr & strDirect
        End If
        ' strDirect can still equal "RG+" here only because no description check above matches it
        ' and the padding step skipped it.
        If strDirect = "RG+" Then
            ' The two texts differ only in their last two lines. The ejection wording applies when
            ' intYear is below the cutoff year in the test, and the injured-today wording applies
            ' otherwise.
            If intYear < 2016 Then
                strDirect = strDirect & " - (No runner on first, use RG results) Runner on first out at second, with a chance of DP.  Roll one die (0=10)" & vbCr & "If # > batter's speed rating +/-5 pivot rating, DP, other runners advance one base." & vbCr & "If # < batter's speed rating +/- pivot rating, safe at first, other runners advance one base." & vbCr & "If # = batter's speed rating +/- pivot rating, roll again.. " & vbCr & "# 0-4 batter is out (DP) and ejected" & vbCr & "# 5-9 batter is safe (FC) 1B ejected"
            Else
                    strDirect = strDirect & " - (No runner on first, use RG results) Runner on first out at second, with a chance of DP.  Roll one die (0=10)" & vbCr & "If # > batter's speed rating +/-5 pivot rating, DP, other runners advance one base." & vbCr & "If # < batter's speed rating +/- pivot rating, safe at first, other runners advance one base." & vbCr & "If # = batter's speed rating +/- pivot rating, roll again.. " & vbCr & "# 0-4 batter is out (DP) and injured today only" & vbCr & "# 5-9 batter is safe (FC) 1B injured today only"
                End If
            ' Hides all twenty optError controls, indexes 0 through 19, to make room for the long
            ' text. Nothing in this method shows them again.
            For intCounter = 0 To 19
                optError(intCounter).Visible = False
            Next intCounter
            ' FontChangeSize returns a font built from the label's current font at size 10, so the
            ' long RG+ instructions fit in the label.
            lblCrazyPlay.Font = VB6.FontChangeSize(lblCrazyPlay.Font, 10)
        End If
		' The label gets the full text, with a description where one exists, while Text1 keeps
		' only the short code. RG+ keeps the smaller size set above for its long text.
		lblCrazyPlay.Text = strDirect
		' strDirect has had its description or padding added by this point, so the bare-code test
		' reads Text1 instead. Any result other than RG+, including an empty one, is set back to
		' size 12.
		If Text1.Text <> "RG+" Then lblCrazyPlay.Font = VB6.FontChangeSize(lblCrazyPlay.Font, 12)
    End Function
End Class
