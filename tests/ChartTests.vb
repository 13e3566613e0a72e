''' <summary>The charts that read no season file. Each result is checked against the raw rolls
''' that the history shows with Show Dice Rolls ticked, and the tables in the code.</summary>
Public Class ChartTests
    ''' <summary>
    ''' Seven range codes indexed 0 to 6. The range tests start from the picked optRange index, add
    ''' a defence or park shift, and expect the history entry at that index. For example,
    ''' optRange(2) with a shift of 2 gives index 4, "MD".
    ''' </summary>
    Private Shared ReadOnly RangeCodes As String() = {"SP", "VG", "AV", "FR", "MD", "PR", "WK"}

    ''' <summary>The Bunt table on grass for adjusted bunt rating c (1 to 5).</summary>
    Private Shared Function BuntOnGrass(roll As Integer, c As Integer) As String
        ' The expected Bunt result is built from the roll and rating c. The pairs run from the
        ' widest window to the narrowest, as in the form's charts, so the narrowest limit still
        ' above the roll decides. Each array has an unused placeholder at index 0 so that c
        ' indexes it directly. Example with c = 2 and roll 35: under 80 gives Lead Out?, under 73
        ' SH, under 50 Strikeout?, under 38 Error?, and 35 is not under 33, so the result is
        ' Error?.
        Return Harness.Cascade(roll, If(roll >= 90, "Tough Play", "Beat Out?"),
            ({0, 82, 80, 78, 76, 74}(c), "Lead Out?"), ({0, 75, 73, 71, 69, 67}(c), "SH"),
            ({0, 61, 50, 39, 28, 17}(c), "Strikeout?"), ({0, 47, 38, 29, 20, 11}(c), "Error?"),
            ({0, 42, 33, 24, 15, 6}(c), "Lead Runner"), ({0, 10, 8, 6, 4, 2}(c), "Popout"),
            ({0, 5, 4, 3, 2, 1}(c), "DP?"))
    End Function

    <Fact>
    Public Sub BuntGivesTheTableResultAndEachFollowUp()
        Using h As New Harness()
            ' This is declared outside both lambdas so that the follow-up Sub can read which
            ' fielder handled the roll in the same attempt.
            Dim battery As Boolean
            ' The roll function returns the result it saw, and that string is what PlayUntilSeen
            ' compares with the listed names. The follow-up Sub then plays the second step for
            ' that result.
            h.PlayUntilSeen({"Beat Out?", "Lead Out?", "Error?", "Strikeout?", "Tough Play"}, 600,
                Function(attempt)
                    h.OpenChart(1)
                    h.Pick(h.Form.Option1(2))
                    h.Pick(h.Form.optSurface(0))
                    ' The lead-runner expectations below rely on box 8 being ticked as soon as the
                    ' chart opens.
                    Assert.True(h.Form.chkIFDefense(8).Checked)
                    ' Not bunting for a hit; the defence goes for the lead runner.
                    h.Reply("No", "Yes")
                    h.Click(h.Form.cmdRollBunt)
                    ' The replies are queued before the click because the prompts come during it.
                    ' They are cleared afterwards so that a reply left unused cannot answer a
                    ' later prompt.
                    h.ClearReplies()
                    Dim fielder As String = h.Back(2)
                    ' The fielder roll maps 0 to 1 to the catcher, 2 to 4 to first base, 5 to 7 to
                    ' third base and 8 to 9 to the pitcher.
                    Assert.Equal({"Catcher", "Catcher", "FirstBase", "FirstBase", "FirstBase", "ThirdBase", "ThirdBase", "ThirdBase", "Pitcher", "Pitcher"}(CInt(h.Back(3))), fielder)
                    ' Rating 3 drops to 2 when the catcher or pitcher fields; no box 1, 2, 3 or 6.
                    battery = fielder = "Catcher" OrElse fielder = "Pitcher"
                    Dim result As String = BuntOnGrass(CInt(h.Back(1)), If(battery, 2, 3))
                    Assert.Equal(result, h.Back(0))
                    Return result
                End Function,
                Sub(result)
                    Select Case result
                        Case "Beat Out?", "Lead Out?"
                            If result = "Lead Out?" Then Assert.Equal("Do you want to try to get the lead runner? (Speed -4 if in)", h.Messages.Last())
                            h.Pick(h.Form.optJump(3))
                            h.Click(h.Form.cmdBuntSpeed)
                            ' The threshold is 3 only for Lead Out? with the catcher or pitcher
                            ' fielding, and 7 otherwise. A roll above it gives the out. For
                            ' example, Lead Out? with the battery and a roll of 5 gives Lead Out,
                            ' since 5 is above 3.
                            Dim speed As Integer = If(result = "Lead Out?" AndAlso battery, 3, 7)
                            Dim outcomes = If(result = "Lead Out?", {"Lead Out", "All Safe!"}, {"Out at First", "Infield Single"})
                            Assert.Equal(If(CInt(h.Back(1)) > speed, outcomes(0), outcomes(1)), h.Back(0))
                        Case "Error?"
                            h.Pick(h.Form.optError(5))
                            h.Click(h.Form.cmdBuntError)
                            ' With the rating picked here, a roll of 15 or more is an Error and
                            ' anything lower gets the lead runner.
                            Assert.Equal(If(CInt(h.Back(1)) >= 15, "Error", "Lead Runner"), h.Back(0))
                        Case "Strikeout?"
                            h.Pick(h.Form.optK9(2))
                            h.Click(h.Form.cmdBuntStrikeout)
                            ' A roll under 50 is K, 50 to 84 is Miss, and 85 and up is SH.
                            Assert.Equal(Harness.Cascade(CInt(h.Back(1)), "SH", (85, "Miss"), (50, "K")), h.Back(0))
                        Case "Tough Play"
                            h.Pick(h.Form.optRange(3))
                            h.Click(h.Form.cmdToughPlay)
                            ' Row 3, or row 1 after the battery's penalty of 2.
                            Dim row = If(battery, (11, 31), (31, 61))
                            Assert.Equal(Harness.Cascade(CInt(h.Back(1)), "Lead Out", (row.Item2, "SH"), (row.Item1, "Infield Single")), h.Back(0))
                    End Select
                End Sub)
            ' Rating 1 stays 1 whoever fields: rolls 5 to 9 are Popout, not DP?.
            h.PlayUntilSeen({"Popout"}, 400,
                Function(attempt)
                    h.OpenChart(1)
                    h.Pick(h.Form.Option1(4))
                    h.Pick(h.Form.optSurface(0))
                    h.Reply("No", "Yes")
                    h.Click(h.Form.cmdRollBunt)
                    h.ClearReplies()
                    Dim roll As Integer = CInt(h.Back(1))
                    Assert.Equal(BuntOnGrass(roll, 1), h.Back(0))
                    ' Only a Popout on rolls 5 to 9 counts as seen. Other rolls return "", which
                    ' matches nothing in the list, so the loop keeps going. At rating 1 a roll
                    ' under 5 gives DP? instead.
                    Return If(roll >= 5 AndAlso roll < 10, h.Back(0), "")
                End Function)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorLowersTheRatingForColdAndInAndReadsThePositionTable()
        Using h As New Harness()
            h.PlayUntilSeen({"P", "2b", "RG P"}, 300,
                Function(attempt)
                    h.OpenChart(4)
                    Dim position As String = h.Form.Text1.Text
                    ' The position comes from the roll in Back(1), taken as an index from 0 to 9.
                    Assert.Equal({"RG P", "P", "C", "1b", "2b", "3b", "SS", "LF", "CF", "RF"}(CInt(h.Back(1))), position)
                    If position = "RG P" Then Assert.Equal("Continue", h.Form.cmdCancel.Text)
                    Return position
                End Function,
                Sub(position)
                    ' RG P finishes the chart on the first click, so there is no rating step to
                    ' play.
                    If position = "RG P" Then Return
                    ' Rating 16, less 6 for Cold (pitcher) or for In (second base): 10.
                    h.Pick(h.Form.optError(4))
                    ' Box 0 is cleared first so that the second-base case applies only box 1's
                    ' reduction.
                    h.Form.chkError(0).Checked = False
                    h.Pick(h.Form.chkError(If(position = "P", 0, 1)))
                    h.Click(h.Form.cmdError)
                    ' The last four history entries are the condition, the rating, the roll and
                    ' the result. Skip and Take pick out the first two of them.
                    Assert.Equal({If(position = "P", "Cold", "In"), "Rating 10"}, h.History().Skip(h.History().Count - 4).Take(2))
                    Dim roll As Integer = CInt(h.Back(1))
                    ' Example for the pitcher: a roll of 30 is under 46 but not under 16, so the
                    ' result is E(1).
                    Dim expected As String = If(position = "P",
                        Harness.Cascade(roll, "DP", (46, "E(1)"), (16, "E(2)")),
                        Harness.Cascade(roll, "Popout", (90, "RG+"), (51, "E(1)"), (11, "E(2)")))
                    Assert.Equal(expected, h.Back(0))
                    Assert.Contains(expected, h.Form.lblCrazyPlay.Text)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub InfieldRangeGivesDirectionThenResult()
        Using h As New Harness()
            ' The chart runs twice, once with a normal batting roll and once with DP in, which
            ' replaces the direction roll with a wind roll at a chosen location.
            For Each dpIn As Boolean In {False, True}
                h.OpenChart(5)
                h.Pick(h.Form.optSurface(0))
                Dim direction As String, fielder As String, shift As Integer = 0
                If dpIn Then
                    h.Pick(h.Form.chkDPin)
                    h.Click(h.Form.cmdIFR)
                    Assert.Equal("Select Location of DP", h.Messages.Last())
                    h.Pick(h.Form.optLocation(1))
                    ' The second click comes after the DP location is chosen. The first click only
                    ' brought up the location prompt.
                    h.Click(h.Form.cmdIFR)
                    Dim wind As Integer = CInt(h.Back(1))
                    ' A wind roll of 8 or more gives Ripped!, 4 to 7 In the Hole, and less than
                    ' that Down the Line.
                    direction = If(wind >= 8, "Ripped! ", If(wind >= 4, "In the Hole ", "Down the Line "))
                    fielder = "1B"
                    ' With DP in at this location, the test expects the same +2 first-base shift
                    ' as In the Hole.
                    shift = 2
                Else
                    h.Pick(h.Form.OptBatting(0))
                    h.Click(h.Form.cmdIFR)
                    Dim roll As Integer = CInt(h.Back(1))
                    direction = Harness.Cascade(roll, "Down the Line ", (99, "Ripped! "), (98, "Off the End "), (96, "In the Hole "),
                        (82, "Off the End "), (78, "Ripped! "), (71, "Up the Middle "), (63, "Off the End "), (61, "Up the Middle "),
                        (54, "Ripped! "), (53, "Up the Middle "), (44, "Ripped! "), (37, "Off the End "), (26, "In the Hole "),
                        (11, "Off the End "), (8, "Ripped! "), (6, "Down the Line "))
                    fielder = Harness.Cascade(roll, "3B", (90, "SS"), (63, "P"), (53, "2B"), (17, "1B"))
                    ' Box 8 (ticked when the chart opens) moves first base: +2 in the hole, -1 down the line.
                    If fielder = "1B" AndAlso direction = "In the Hole " Then shift = 2
                    If fielder = "1B" AndAlso direction = "Down the Line " Then shift = -1
                End If
                Assert.Equal(direction & fielder, h.Back(0))
                ' Once the direction is rolled, the batting option is locked.
                Assert.False(h.Form.OptBatting(0).Enabled)
                h.Pick(h.Form.optRange(2))
                h.Click(h.Form.cmdIFRResult)
                ' The base range is 2 from optRange(2), and the sum is clamped to 0 to 6. A shift
                ' of -1 gives 1, "VG", and +2 gives 4, "MD".
                Dim range As Integer = Math.Max(0, Math.Min(6, 2 + shift))
                Assert.Equal(RangeCodes(range), h.Back(2))
                Dim r As Integer = CInt(h.Back(1))
                Dim kept = {100, 84, 68, 52, 36, 25, 9}(range), diving = {70, 60, 50, 40, 30, 20, 5}(range)
                ' Close is 0 from range 4 up, so the Close Call and Toss? windows vanish there.
                Dim close = If(range < 4, {90, 75, 60, 45}(range), 0)
                Dim expected As String
                Select Case direction
                    Case "Ripped! " : expected = Harness.Cascade(r, "Goes Past", ({95, 80, 65, 50, 35, 20, 5}(range), "Snagged"))
                    Case "Off the End " : expected = Harness.Cascade(r, "Kept in Infield", (close, "Close Call"), (diving, "Diving Stop"))
                    ' Example at range 2, Up the Middle, roll 55: under 68 gives Kept in Infield,
                    ' under 60 Toss?, and 55 is not under 50, so the result is Toss?.
                    Case Else : expected = Harness.Cascade(r, "Goes Past", (kept, "Kept in Infield"), (close, If(direction = "Up the Middle ", "Toss?", "Close Call")), (diving, "Diving Stop"))
                End Select
                Assert.Equal(expected, h.Back(0))
                ' Cancel closes the chart so the next pass opens it fresh.
                h.Click(h.Form.cmdCancel)
            Next
        End Using
    End Sub

    Private Shared Function Locked(f As Form2, ParamArray boxes() As Short) As Boolean
        ' This is True only when every listed box is both disabled and unticked. With no boxes
        ' given, All returns True.
        Return boxes.All(Function(i) Not f.chkIFDefense(i).Enabled AndAlso Not f.chkIFDefense(i).Checked)
    End Function

    <Fact>
    Public Sub InfieldDefenceBoxesThatExcludeEachOtherAreClearedAndLocked()
        Using h As New Harness()
            h.OpenChart(5)
            Dim box = Function(i As Short) h.Form.chkIFDefense(i)
            ' Box 8 starts ticked and locks 0-2, 6 and 7.
            Assert.True(box(8).Checked)
            Assert.True(Locked(h.Form, 0, 1, 2, 6, 7))
            h.Pick(box(3))
            Assert.True(Locked(h.Form, 0, 1, 2, 4, 5))
            Assert.True(box(8).Checked)
            h.Pick(box(9))
            Assert.True(Locked(h.Form, 10))
            ' The state is set directly to untick box 9. Box 10 must then become enabled again.
            box(9).CheckState = CheckState.Unchecked
            Assert.True(box(10).Enabled)
            ' Normal: box 0 alone, every other box locked.
            h.Click(h.Form.cmdNormIFR)
            Assert.True(box(0).Checked AndAlso box(0).Enabled)
            Assert.True(Locked(h.Form, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12))
            ' The Normal button stays disabled while box 0 is on and is enabled again once box 0
            ' is cleared.
            Assert.False(h.Form.cmdNormIFR.Enabled)
            ' Clearing box 0 frees the rest and ticks box 8 again.
            box(0).CheckState = CheckState.Unchecked
            Assert.True(box(8).Checked)
            Assert.True(box(3).Enabled AndAlso box(12).Enabled)
            Assert.True(Locked(h.Form, 0, 1, 2, 6, 7))
            Assert.True(h.Form.cmdNormIFR.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub InjuryGivesDaysMissedAndRecovery()
        Using h As New Harness()
            h.OpenChart(6)
            h.Pick(h.Form.Option1(2))
            h.Click(h.Form.cmdNewInjury)
            ' Rating 3: the first band the roll is under gives the days; 88 and up, 21 days.
            Dim roll As Integer = CInt(h.Back(1))
            Dim limits = {20, 32, 42, 47, 52, 57, 61, 64, 67, 70, 73, 88, 100}
            ' FindIndex takes the first limit above the roll. A roll of 45 hits 47 at index 3,
            ' giving 3 days, and a roll of 99 hits 100, giving 21 days.
            Dim days = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 15, 21}(Array.FindIndex(limits, Function(l) roll < l))
            ' Only 1 takes the singular "Day". Zero is written as "0 Days".
            Assert.Equal(days & If(days = 1, " Day", " Days"), h.Back(0))
            h.Click(h.Form.cmdCancel)

            ' The chart is opened again so the recovery roll starts from the same rating.
            h.OpenChart(6)
            h.Pick(h.Form.Option1(2))
            h.Click(h.Form.cmdRecovered)
            roll = CInt(h.Back(1))
            ' Below 14 the player plays, exactly 14 gives Sore, and above 14 gives Out.
            Assert.Equal(If(roll < 14, "Play", If(roll = 14, "Sore", "Out")), h.Back(0))
            Assert.StartsWith("Injury Rating - 3", h.Form.lblCrazyPlay.Text)
        End Using
    End Sub

    <Fact>
    Public Sub JumpGivesHoldsOrItsFollowUps()
        Using h As New Harness()
            h.PlayUntilSeen({"Balk?", "Pickoff?", "E1?", "Steal"}, 400,
                Function(attempt)
                    h.OpenChart(7)
                    h.Pick(h.Form.Option1(0))
                    h.Pick(h.Form.optJump(0))
                    h.Click(h.Form.cmdJump)
                    ' Hold 5, jump 10, second base.
                    Dim result As String = Harness.Cascade(CInt(h.Back(1)), "Pickoff?", (90, "Balk?"), (80, "Holds"), (64, "Jump -2"), (53, "Attempts"), (10, "E1?"))
                    If result = "Attempts" OrElse result = "Jump -2" Then
                        Assert.Equal(result, h.Back(0))
                        Assert.Equal("Stealing", h.Form.Text)
                        Assert.True(h.Form.cmdStealing.Visible)
                        ' Both steal results return one name, so either of them satisfies "Steal".
                        Return "Steal"
                    ElseIf result = "E1?" Then
                        Assert.Equal("You must select an Error rating", h.Messages.Last())
                        h.Pick(h.Form.optError(10))
                        h.Click(h.Form.cmdJumpError)
                        ' This matches JumpResult, where a roll above the error rating held in
                        ' intStyle gives E1 + Choice.
                        Assert.Equal(If(CInt(h.Back(1)) > 10, "E1 + Choice", "Holds"), h.Back(0))
                    ElseIf result <> "Holds" Then
                        Dim balk As Boolean = result = "Balk?"
                        Assert.Equal(If(balk, "You must select a balk rating", "You must select a pickoff rating"), h.Messages.Last())
                        h.Pick(h.Form.Option1(0))
                        h.Click(If(balk, h.Form.cmdBalk, h.Form.cmdPickoff))
                        ' Rating 5: a balk only on 0, a pickoff under 9.
                        Dim second As Integer = CInt(h.Back(1))
                        ' The expectations match Balk and Pickoff with intCounter at 5. Balk fires
                        ' only on a roll of 0, and Pickoff fires on rolls under 9.
                        Assert.Equal(If(balk, If(second = 0, "Balk", "Holds"), If(second < 9, "Pickoff", "Holds")), h.Back(0))
                    Else
                        Assert.Equal("Holds", h.Back(0))
                    End If
                    Return result
                End Function)
        End Using
    End Sub

    <Fact>
    Public Sub OutfieldRangeGivesLocationAndAdjustsTheRangeByPark()
        ' Only membership of the final outcome is checked, because its value depends on a second
        ' roll.
        Dim results = {"Running Catch", "Cut Off", "Into the Corner", "To the Wall", "Off the Wall", "Bounces Past", "Falls In", "Game winning single", "Caught - Runners hold."}
        Using h As New Harness()
            ' Arizona, Colorado, Chicago NL on a warm day, and Boston.
            For Each park As Short In {0S, 4S, 2S, 17S}
                h.OpenChart(8)
                h.Pick(h.Form.OptBatting(0))
                h.Pick(h.Form.optSurface(0))
                h.Pick(h.Form.optBallpark(park))
                h.Click(h.Form.cmdOFR)
                Dim roll As Integer = CInt(h.Back(1))
                Dim location As String = Harness.Cascade(roll, "Shallow Blooper 3B", (99, "Shallow Blooper SS"), (98, "Shallow Blooper 2B"),
                    (92, "Shallow Blooper 1B"), (91, "Down the Line LF"), (87, "Shallow Blooper LF"), (86, "Over the Head LF"),
                    (78, "Texas Leaguer LF"), (75, "Into the Gap LF"), (66, "Into the Gap LCF"), (59, "Texas Leaguer CF"),
                    (50, "Over the Head CF"), (41, "Shallow Blooper CF"), (39, "Into the Gap RCF"), (32, "Into the Gap RF"),
                    (23, "Texas Leaguer RF"), (20, "Over the Head RF"), (12, "Shallow Blooper RF"), (11, "Down the Line RF"))
                Assert.Equal(location, h.Back(0))
                ' After the first roll the ballpark is locked, so the park adjustment cannot
                ' change before the result.
                Assert.False(h.Form.optBallpark(park).Enabled)
                h.Pick(h.Form.optRange(1))
                ' This Yes answers the prompt raised during the result click.
                h.Reply("Yes")
                h.Click(h.Form.cmdOFRResult)
                h.ClearReplies()
                Dim shift As Integer = 0
                If park = 4 Then shift = 3
                If park = 2 Then shift = 2
                ' Boston's shift depends on the location: +2 over the head in left or centre, -1
                ' for a shallow blooper to left. Every other location gets no shift.
                If park = 17 AndAlso (location = "Over the Head LF" OrElse location = "Over the Head CF") Then shift = 2
                If park = 17 AndAlso location = "Shallow Blooper LF" Then shift = -1
                ' The base range is 1 from optRange(1). Colorado's +3 gives index 4, "MD".
                Assert.Equal(RangeCodes(1 + shift), h.Back(2))
                Assert.Contains(h.Back(0), results)
                h.Click(h.Form.cmdCancel)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WildPitchAndPassedBallFollowTheRatings()
        Using h As New Harness()
            h.SelectSeason()
            For Each hitAndRun As Boolean In {False, True}
                h.Reply("No")
                h.OpenChart(12)
                h.Pick(h.Form.Option1(2))
                h.Pick(h.Form.optPBRating(2))
                If hitAndRun Then h.Pick(h.Form.chkHitRun)
                h.Click(h.Form.cmdWildPitch)
                ' WP rating 3, PB rating 3.
                Dim code As String = Harness.Cascade(CInt(h.Back(1)), "BLK+", (98, "BLK"), (79, "PB"), (66, "WP"), (3, "WP+"))
                Assert.Equal(code, h.Back(0))
                If hitAndRun Then
                    ' With hit and run the description starts with the automatic steal and not
                    ' with the code.
                    Assert.StartsWith("Automatic stolen base", h.Form.lblCrazyPlay.Text)
                Else
                    Assert.StartsWith(code & " - ", h.Form.lblCrazyPlay.Text)
                End If
                h.Click(h.Form.cmdCancel)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BalkFollowsTheRating()
        Using h As New Harness()
            h.OpenChart(13)
            h.Pick(h.Form.Option1(2))
            h.Click(h.Form.cmdBalk)
            ' A balk on rolls under 5 matches Balk when intCounter is 3, the Ground Ball row.
            Assert.Equal(If(CInt(h.Back(1)) < 5, "Balk", "Holds"), h.Back(0))
        End Using
    End Sub
End Class
