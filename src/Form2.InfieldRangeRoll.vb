' Rolls an infield range result and shows it on the form. IFRRoll resets and shows the seven range
' options and rolls a number. The roll goes through a threshold table picked by intCounter and the
' hit-and-run box to get a hit description and a fielding position; when chkDPin is checked, a
' single digit picks only the description. The description and position are joined into strDirect
' and shown in fraRange, Label1 and Text1, and the defense, batting and hit-and-run controls are
' then disabled. The user then picks a range option and clicks cmdIFRResult, which stores the
' chosen index in intWind and calls IFRResult. intRolls, intWind, intPos, intCounter, strAddText
' and strDirect are form fields reused across these steps as loop counters and temporaries.
Option Strict Off
Option Explicit On
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
	
	'UPGRADE_NOTE: chkDPin.CheckState was upgraded to chkDPin.CheckState. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	
	Function IFRRoll() As Object
		' Swapping the buttons means a result can only be asked for after a roll has been made.
		cmdIFR.Visible = False
		'UPGRADE_WARNING: Couldn't resolve default property of object cmdIFRResult.Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        cmdIFRResult.Visible = True
		Label1.Text = "Enter Unadjusted Range Rating - "
		'UPGRADE_WARNING: Couldn't resolve default property of object fraRange.Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        fraRange.Visible = True
        'UPGRADE_WARNING: Couldn't resolve default property of object fraRange.Text. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        fraRange.Text = "Range - "
		' intRolls is only a loop counter here; the same field holds the roll further down.
		intRolls = 0
        ' Clears and shows options 0 to 6, so no earlier selection carries into the result click.
        Do
            'UPGRADE_WARNING: Couldn't resolve default property of object optRange(intRolls).Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            optRange(intRolls).Checked = False
            'UPGRADE_WARNING: Couldn't resolve default property of object optRange(intRolls).Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            optRange(intRolls).Visible = True
            intRolls = intRolls + 1
        Loop Until intRolls > 6
        If chkDPin.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            ' The roll is written to Text1 and read back into intRolls through the implicit
            ' string-to-number conversion that Option Strict Off allows, so the number shown is
            ' the number tested.
            Text1.Text = RandomNumber(99, 0)
            intRolls = Text1.Text
            If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then IncrementDiceRolls()
            ' These defaults stand for any roll that passes none of the thresholds below, that is,
            ' a roll at or above the highest one.
            strAddText = "Down the Line "
            intPos = 5
            ' Each table is a cascade: every later test has a smaller threshold and overwrites the
            ' earlier ones, so the text comes from the smallest threshold above the roll and
            ' intPos from the smallest threshold above it that sets a position. Example for
            ' intCounter 0 and roll 60: the tests down to 61 pass, leaving "Up the Middle " with
            ' intPos 1 from the 63 test, giving "Up the Middle P".
            If intCounter = 0 Then
                If intRolls < 99 Then strAddText = "Ripped! "
                If intRolls < 98 Then strAddText = "Off the End "
                If intRolls < 96 Then strAddText = "In the Hole "
                If intRolls < 90 Then strAddText = "In the Hole "
                If intRolls < 90 Then intPos = 6
                If intRolls < 82 Then strAddText = "Off the End "
                If intRolls < 78 Then strAddText = "Ripped! "
                If intRolls < 71 Then strAddText = "Up the Middle "
                If intRolls < 63 Then strAddText = "Off the End "
                If intRolls < 63 Then intPos = 1
                If intRolls < 61 Then strAddText = "Up the Middle "
                If intRolls < 54 Then strAddText = "Ripped! "
                If intRolls < 53 Then strAddText = "Up the Middle "
                If intRolls < 53 Then intPos = 4
                If intRolls < 44 Then strAddText = "Ripped! "
                If intRolls < 37 Then strAddText = "Off the End "
                If intRolls < 26 Then strAddText = "In the Hole "
                If intRolls < 17 Then strAddText = "In the Hole "
                If intRolls < 17 Then intPos = 3
                If intRolls < 11 Then strAddText = "Off the End "
                If intRolls < 8 Then strAddText = "Ripped! "
                If intRolls < 6 Then strAddText = "Down the Line "
            End If
            ' Same cascade for intCounter 1. Example with roll 90: the tests at 99, 98, 97, 95 and
            ' 94 pass and 87 fails, so the text is "Up the Middle " with intPos 6 from the 98
            ' test, giving "Up the Middle SS".
            If intCounter = 1 Then
                strAddText = "Off the End "
                intPos = 5
                If intRolls < 99 Then strAddText = "In the Hole "
                If intRolls < 98 Then strAddText = "In the Hole "
                If intRolls < 98 Then intPos = 6
                If intRolls < 97 Then strAddText = "Off the End "
                If intRolls < 95 Then strAddText = "Ripped! "
                If intRolls < 94 Then strAddText = "Up the Middle "
                If intRolls < 87 Then strAddText = "Off the End "
                If intRolls < 87 Then intPos = 1
                If intRolls < 85 Then strAddText = "Up the Middle "
                If intRolls < 78 Then strAddText = "Up the Middle "
                If intRolls < 78 Then intPos = 4
                If intRolls < 68 Then strAddText = "Ripped! "
                If intRolls < 61 Then strAddText = "Off the End "
                If intRolls < 50 Then strAddText = "In the Hole "
                If intRolls < 41 Then strAddText = "In the Hole "
                If intRolls < 41 Then intPos = 3
                If intRolls < 33 Then strAddText = "Off the End "
                If intRolls < 22 Then strAddText = "Ripped! "
                If intRolls < 13 Then strAddText = "Down the Line "
            End If
            If intCounter = 2 Then
                strAddText = "Down the Line "
                intPos = 5
                If intRolls < 94 Then strAddText = "Ripped! "
                If intRolls < 92 Then strAddText = "Off the End "
                If intRolls < 89 Then strAddText = "In the Hole "
                If intRolls < 83 Then strAddText = "In the Hole "
                If intRolls < 83 Then intPos = 6
                If intRolls < 74 Then strAddText = "Off the End "
                If intRolls < 63 Then strAddText = "Ripped! "
                If intRolls < 56 Then strAddText = "Up the Middle "
                If intRolls < 47 Then strAddText = "Off the End "
                If intRolls < 47 Then intPos = 1
                If intRolls < 45 Then strAddText = "Up the Middle "
                If intRolls < 38 Then strAddText = "Ripped! "
                If intRolls < 37 Then strAddText = "Up the Middle "
                If intRolls < 37 Then intPos = 4
                If intRolls < 29 Then strAddText = "Ripped! "
                If intRolls < 22 Then strAddText = "Off the End "
                If intRolls < 18 Then strAddText = "In the Hole "
                If intRolls < 10 Then strAddText = "In the Hole "
                If intRolls < 10 Then intPos = 3
                If intRolls < 4 Then strAddText = "Off the End "
                If intRolls < 2 Then strAddText = "Ripped! "
                If intRolls < 1 Then strAddText = "Down the Line "
            End If
            If intCounter = 3 Then
                strAddText = "Down the Line "
                intPos = 5
                If intRolls < 87 Then strAddText = "Ripped! "
                If intRolls < 78 Then strAddText = "Off the End "
                If intRolls < 67 Then strAddText = "In the Hole "
                If intRolls < 59 Then strAddText = "In the Hole "
                If intRolls < 59 Then intPos = 6
                If intRolls < 50 Then strAddText = "Off the End "
                If intRolls < 39 Then strAddText = "Ripped! "
                If intRolls < 32 Then strAddText = "Up the Middle "
                If intRolls < 22 Then strAddText = "Off the End "
                If intRolls < 22 Then intPos = 1
                If intRolls < 20 Then strAddText = "Up the Middle "
                If intRolls < 13 Then strAddText = "Up the Middle "
                If intRolls < 13 Then intPos = 4
                If intRolls < 6 Then strAddText = "Ripped! "
                If intRolls < 5 Then strAddText = "Off the End "
                If intRolls < 3 Then strAddText = "In the Hole "
                If intRolls < 2 Then strAddText = "In the Hole "
                If intRolls < 2 Then intPos = 3
                If intRolls < 1 Then strAddText = "Off the End "
            End If
            ' This runs after the intCounter tables and resets both the text and intPos, so with
            ' hit-and-run checked its table replaces whatever they produced. And and Or here do
            ' not short-circuit, so both sides are always evaluated.
            If chkHitRun.CheckState = System.Windows.Forms.CheckState.Checked And (intCounter = 0 Or intCounter = 1) Then
                strAddText = "Ripped! "
                intPos = 5
                If intRolls < 95 Then strAddText = "Off the End "
                If intRolls < 92 Then strAddText = "In the Hole "
                If intRolls < 92 Then intPos = 6
                If intRolls < 62 Then strAddText = "Off the End "
                If intRolls < 57 Then strAddText = "Ripped! "
                If intRolls < 53 Then strAddText = "Off the End "
                If intRolls < 53 Then intPos = 1
                If intRolls < 51 Then strAddText = "Ripped! "
                If intRolls < 50 Then intPos = 4
                If intRolls < 50 Then strAddText = "Ripped! "
                If intRolls < 43 Then strAddText = "Off the End "
                If intRolls < 36 Then strAddText = "In the Hole "
                If intRolls < 31 Then strAddText = "In the Hole "
                If intRolls < 31 Then intPos = 3
                If intRolls < 24 Then strAddText = "Off the End "
                If intRolls < 19 Then strAddText = "Ripped! "
                If intRolls < 9 Then strAddText = "Down the Line "
            End If
            ' Example with roll 30: tests down to 49 pass and 19 fails, so the text is "In the
            ' Hole " with intPos 4 from the 58 test, giving "In the Hole 2B".
            If chkHitRun.CheckState = System.Windows.Forms.CheckState.Checked And (intCounter = 2 Or intCounter = 3) Then
                strAddText = "Ripped! "
                intPos = 5
                If intRolls < 90 Then strAddText = "Off the End "
                If intRolls < 85 Then strAddText = "In the Hole "
                If intRolls < 80 Then strAddText = "In the Hole "
                If intRolls < 80 Then intPos = 6
                If intRolls < 75 Then strAddText = "Off the End "
                If intRolls < 68 Then strAddText = "Ripped! "
                If intRolls < 61 Then strAddText = "Off the End "
                If intRolls < 61 Then intPos = 1
                If intRolls < 59 Then strAddText = "Ripped! "
                If intRolls < 58 Then intPos = 4
                If intRolls < 58 Then strAddText = "Ripped! "
                If intRolls < 54 Then strAddText = "Off the End "
                If intRolls < 49 Then strAddText = "In the Hole "
                If intRolls < 19 Then strAddText = "In the Hole "
                If intRolls < 19 Then intPos = 3
                If intRolls < 12 Then strAddText = "Off the End "
                If intRolls < 9 Then strAddText = "Down the Line "
            End If
        Else
            ' A single digit goes through Text1 into intWind in the same way; intRolls is not set
            ' from it.
            Text1.Text = RandomNumber(9, 0)
            intWind = Text1.Text
            If chkDiceRolls.CheckState = System.Windows.Forms.CheckState.Checked Then IncrementDiceRolls()
            ' Disables location options 0 to 4.
            intRolls = 0
            Do
                'UPGRADE_WARNING: Couldn't resolve default property of object optLocation(intRolls).Enabled. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                optLocation(intRolls).Enabled = False
                intRolls = intRolls + 1
            Loop Until intRolls > 4
            ' intPos is not assigned in this branch, so the position is whatever intPos already
            ' held; here it only chooses between the two low-roll texts. Example: intWind 2 with
            ' intPos 4 gives "Up the Middle 2B".
            strAddText = "Ripped! "
            If intWind < 8 Then strAddText = "In the Hole "
            If intWind < 4 Then
                If intPos = 3 Or intPos = 5 Then
                    strAddText = "Down the Line "
                Else
                    strAddText = "Up the Middle "
                End If
            End If
        End If
        ' Only 1, 3, 4, 5 and 6 are mapped; nothing in this method sets intPos to 2. For any other
        ' value strDirect keeps its previous contents.
        If intPos = 1 Then strDirect = strAddText & "P"
        If intPos = 3 Then strDirect = strAddText & "1B"
        If intPos = 4 Then strDirect = strAddText & "2B"
        If intPos = 5 Then strDirect = strAddText & "3B"
        If intPos = 6 Then strDirect = strAddText & "SS"
        'UPGRADE_WARNING: Couldn't resolve default property of object fraRange.Text. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        fraRange.Text = fraRange.Text & " " & strDirect
		' Label1 still holds the prompt set at the start, so the result is appended to "Enter
		' Unadjusted Range Rating - ".
		Label1.Text = Label1.Text & strDirect
        Text1.Text = strDirect
        ' Unlike the two calls above, this one does not depend on chkDiceRolls.
        IncrementDiceRolls()
        ' Disables defense boxes 0 to 12, which are thirteen controls.
        intRolls = 0
        Do
            'UPGRADE_WARNING: Couldn't resolve default property of object chkIFDefense(intRolls).Enabled. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            chkIFDefense(intRolls).Enabled = False
            intRolls = intRolls + 1
        Loop Until intRolls > 12
        ' Disables batting options 0 to 3, then checks the one matching intCounter to show which
        ' table was used. The tables above cover only intCounter values 0 to 3.
        intRolls = 0
        Do
            'UPGRADE_WARNING: Couldn't resolve default property of object OptBatting(intRolls).Enabled. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            OptBatting(intRolls).Enabled = False
            intRolls = intRolls + 1
        Loop Until intRolls > 3
        OptBatting(intCounter).Checked = True
        ' The hit-and-run choice has already been applied to the roll, so it is locked.
        chkHitRun.Enabled = False
	End Function
	
	''' <summary>
	''' Reads which range option the user picked after IFRRoll and passes control to IFRResult.
	''' </summary>
	Private Sub cmdIFRResult_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIFRResult.Click
		' -1 marks "nothing selected"; intWind is reused to hold the chosen index.
		intWind = -1
		intRolls = 0
		
        ' Scans options 0 to 6; if more than one is checked, the highest index wins.
        Do
            'UPGRADE_WARNING: Couldn't resolve default property of object optRange(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            If optRange(intRolls).Checked = True Then intWind = intRolls
            intRolls = intRolls + 1
        Loop Until intRolls > 6
		' With no option checked nothing happens, so the user must pick a range before the click
		' has any effect.
		If intWind <> - 1 Then IFRResult()
    End Sub
End Class
