''' <summary>Select Season and the charts that read the 2004 season files.</summary>
Public Class SeasonTests
    ''' <summary>
    ''' Each park record takes 17 fields: its name at 1 + park * 17, then 15 numbers. Field 0 comes
    ''' before all records.
    ''' </summary>
    Private Shared ReadOnly Deep As List(Of String) = Harness.Fields("2004Deep.elrira")

    ''' <summary>One of the 15 numbers of a park's Deep record.</summary>
    Private Shared Function DeepValue(park As Integer, index As Integer) As Integer
        ' For example, park 1's first number, index 0, is field 2 + 17 + 0 = 19. Indexes 0-6 are
        ' the depths by direction, 7-13 the wall heights, and 14 the foul column.
        Return CInt(Deep(2 + park * 17 + index))
    End Function

    <Fact>
    Public Sub SelectSeasonShowsTheChartMenuAndTheParks()
        Using h As New Harness()
            ' SelectSeason answers the year prompt with 2004.
            h.SelectSeason()
            Assert.Equal("ELRIRA Assistant 2004", h.Form.Text)
            For chart As Short = 0 To 13
                Assert.True(h.Form.cmdChart(chart).Visible)
            Next
            Assert.False(h.Form.fraSeasons.Visible)
            ' All 30 park options are named in file order, so the last option is the last record.
            For park As Short = 0 To 29
                Assert.Equal(Deep(1 + park * 17), h.Form.optBallpark(park).Text)
            Next
            Assert.Equal("Toronto", h.Form.optBallpark(29).Text)
        End Using
    End Sub

    <Fact>
    Public Sub BpeFollowsTheParkThresholdsForEachBattingStyle()
        Dim bpe = Harness.Fields("2004bpe.elrira")
        Using h As New Harness()
            ' RSP reads numbers 1 to 4 of the park's record and LSP numbers 5 to 8.
            For Each style In {(2S, 0), (0S, 4)}
                h.OpenChart(0)
                h.Pick(h.Form.OptBatting(style.Item1))
                h.Pick(h.Form.optBallpark(4))
                h.Click(h.Form.cmdRollBPE)
                Dim roll As Integer = CInt(h.History()(h.History().Count - 2))
                ' Park 4's limits start at field 4 * 9 = 36. Fields 36-39 are read for the first
                ' tuple, and 40-43 for the second.
                Dim limits = Enumerable.Range(0, 4).Select(Function(i) CInt(bpe(4 * 9 + style.Item2 + i))).ToArray()
                ' A roll must be strictly above a limit to pass it. With limits 10, 20, 30, 40, a
                ' roll of 25 gives E?, and a roll of exactly 10 gives EF cf.
                Dim expected As String = If(roll > limits(3), "Deep!", If(roll > limits(2), "1B gcf", If(roll > limits(1), "E?", If(roll > limits(0), "K", "EF cf"))))
                Assert.Equal(expected, h.Form.Text1.Text)
                h.Click(h.Form.cmdCancel)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CrazyPlayShowsTheLastTextAtOrBelowTheRoll()
        Dim plays = Harness.Fields("2004CPlay.elrira")
        Using h As New Harness()
            h.OpenChart(2)
            h.Click(h.Form.cmdCrazyPlay)
            Dim roll As Integer = CInt(h.History().Last())
            Assert.InRange(roll, 0, 999)
            Dim expected As String = Nothing
            ' Field 0 is the number of (threshold, text) pairs that follow. The last text whose
            ' threshold is at or below the roll is kept, so with thresholds 0, 100 and 500, a roll
            ' of 250 gives the text paired with 100. If the roll is under every threshold, the
            ' expected text stays Nothing.
            For i As Integer = 0 To CInt(plays(0)) - 1
                If roll >= CInt(plays(1 + 2 * i)) Then expected = plays(2 + 2 * i)
            Next
            Assert.Equal(expected, h.Form.lblCrazyPlay.Text)
        End Using
    End Sub

    ''' <summary>Opens Deep! for an LSP batter (or the style given) with power 5, no wind, and
    ''' rolls.</summary>
    Private Shared Sub RollDeep(h As Harness, park As Short, Optional style As Short = 0)
        ' Chart 3 is Deep!. Option1(0) is power 5, and optWind(0) is No Wind, matching the wind
        ' option order in the weather test.
        h.OpenChart(3)
        h.Pick(h.Form.OptBatting(style))
        h.Pick(h.Form.Option1(0))
        h.Pick(h.Form.optBallpark(park))
        h.Pick(h.Form.optWind(0))
        h.Click(h.Form.cmdDeep)
    End Sub

    ''' <summary>
    ''' The direction index also selects the park's depth (0-6) and its wall height (index + 7).
    ''' </summary>
    Private Shared ReadOnly Directions As String() = {"LFL", "LF", "LCF", "CF", "RCF", "RF", "RFL"}

    ''' <summary>Checks one Deep! roll against the history and the park's numbers; returns the
    ''' direction, or -1 for a foul ball.</summary>
    Private Shared Function CheckDeep(h As Harness, park As Integer) As Integer
        Dim rolls = h.History()
        ' A foul ball ends the history as RFL, a roll of 0-25, then Foul Ball!.
        If rolls.Last() = "Foul Ball!" Then
            Assert.InRange(CInt(rolls(rolls.Count - 2)), 0, 25)
            Assert.Equal("RFL", rolls(rolls.Count - 3))
            Return -1
        End If
        ' The newest "Roll " entry is the distance roll. Before it come the park depth line, then
        ' the direction name, then the direction roll.
        Dim at As Integer = rolls.FindLastIndex(Function(r) r.StartsWith("Roll "))
        Dim named As Integer = at - 2
        ' A Fair Ball entry means a fair roll of 26-99 came first, which moves the direction name
        ' two entries further back.
        If rolls(named) = "Fair Ball" Then
            Assert.InRange(CInt(rolls(at - 3)), 26, 99)
            named = at - 4
        End If
        ' LSP: 0 is LF, 1 is RFL, 2-3 RF, 4-5 RCF, 6-7 CF and 8-9 LCF.
        Dim direction As Integer = {1, 6, 5, 5, 4, 4, 3, 3, 2, 2}(CInt(rolls(named - 1)))
        Assert.Equal(Directions(direction), rolls(named))
        Dim depth As Integer = DeepValue(park, direction)
        Assert.Equal("Distance " & depth, rolls(at - 1))
        Dim roll As Integer = CInt(rolls(at).Substring(5))
        Dim steps = {0, 4, 8, 12, 16, 20, 24, 28, 32, 36, 40, 44, 48, 52, 56, 60, 64, 68, 72, 76, 80, 84, 87, 90, 93, 94, 95, 96, 97, 98, 99}
        ' The distance is 13 plus the index of the last step at or below the roll. A roll of 50
        ' matches step 48 at index 12, giving Distance 25. A roll of 99 gives 43, and rolls 0-3
        ' give 13.
        Dim distance As Integer = Array.FindLastIndex(steps, Function(s) roll >= s) + 13
        Assert.Equal("Distance " & distance, rolls(at + 1))
        Dim wall As Integer = DeepValue(park, direction + 7)
        ' A ball past the park's depth is a home run. At exactly the depth, a wall under 12 gives
        ' Robbed?; a higher wall gives exactly two more entries, the wall height and Home Run!. A
        ' shorter ball is caught by the outfielder on that side, except at park 17, where a ball
        ' within 10 of the depth is Off the Wall!.
        If distance > depth Then
            Assert.Equal("Home Run!", rolls(at + 2))
        ElseIf distance = depth AndAlso wall < 12 Then
            Assert.Equal("Robbed?", rolls(at + 2))
        ElseIf distance = depth Then
            Assert.Equal({wall & " ft", "Home Run!"}, rolls.Skip(at + 2))
        ElseIf park <> 17 Then
            Assert.Equal("Caught - " & {"LF", "LF", "CF", "CF", "CF", "RF", "RF"}(direction), rolls(at + 2))
        ElseIf distance + 10 >= depth Then
            Assert.StartsWith("Off the Wall!", h.Form.lblCrazyPlay.Text)
        Else
            Assert.StartsWith("Ball caught.", h.Form.lblCrazyPlay.Text)
        End If
        Return direction
    End Function

    <Fact>
    Public Sub DeepGivesDirectionDistanceAndResult()
        Using h As New Harness()
            ' Parks 0 and 17 are used so that both the Caught branch and the park-17 labels can be
            ' reached.
            For Each park As Short In {0S, 17S}
                RollDeep(h, park)
                CheckDeep(h, park)
                h.Click(h.Form.cmdCancel)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DeepDistanceRollsUnderFourGiveColumnZeroWhateverTheBattingStyle()
        Using h As New Harness()
            For attempt As Integer = 1 To 1000
                If h.Form.cmdCancel.Visible Then h.Click(h.Form.cmdCancel)
                RollDeep(h, 0, 3)
                ' FirstOrDefault gives 0 when no "Roll " entry is among the last three, as after a
                ' foul ball, so such rounds are skipped.
                Dim at As Integer = Enumerable.Range(1, 3).FirstOrDefault(Function(k) h.Back(k).StartsWith("Roll "))
                If at > 0 AndAlso CInt(h.Back(at).Substring(5)) < 4 Then
                    ' Power 5 adds 13 to the column.
                    Assert.Equal("Distance 13", h.Back(at - 1))
                    ' The test passes on the first roll under 4; running out of tries reaches
                    ' Assert.Fail.
                    Return
                End If
            Next
            Assert.Fail("no distance roll under 4")
        End Using
    End Sub

    <Fact>
    Public Sub DeepRobbedLeapCatchesOnTheRangeTable()
        Using h As New Harness()
            Dim direction As Integer
            ' Robbed? only comes up when the distance equals the depth and the wall is under 12,
            ' so Deep! at park 17 is repeated until it does.
            For attempt As Integer = 1 To 1000
                If h.Form.cmdCancel.Visible Then h.Click(h.Form.cmdCancel)
                RollDeep(h, 17)
                direction = CheckDeep(h, 17)
                If h.History().Last() = "Robbed?" Then Exit For
            Next
            Assert.Equal("Robbed?", h.History().Last())
            h.Pick(h.Form.optRange(0))
            h.Click(h.Form.cmdRobbed)
            Dim wall As Integer = DeepValue(17, direction + 7)
            ' The leap roll is the second-newest entry, before the Caught!! or Home Run! result.
            Dim leap As Integer = CInt(h.History()(h.History().Count - 2))
            ' Range 1 catches on 20 at a wall of 10-11, 19 up at 8-9, 18 up at 6-7, 17 up below.
            Dim needed As Integer = If(wall >= 10, 20, If(wall >= 8, 19, If(wall >= 6, 18, 17)))
            Assert.Equal(If(leap >= needed, "Caught!!", "Home Run!"), h.History().Last())
        End Using
    End Sub

    <Fact>
    Public Sub WeatherRollsSkyTemperatureAndWindOrClosesTheDome()
        Dim weather = Harness.Fields("2004Weather.elrira")
        Using h As New Harness()
            ' Atlanta (open air), a July day.
            h.OpenChart(11)
            h.Pick(h.Form.optMonth(3))
            h.Pick(h.Form.optTime(0))
            h.Pick(h.Form.optBallpark(1))
            h.Click(h.Form.cmdWeather)
            ' The first 144 fields are skipped, and the next 141 are read as numbers into v from
            ' index 0.
            Dim v = weather.Skip(1 + 142 + 1).Take(141).Select(Function(x) CInt(x)).ToArray()
            ' Each table's thresholds sit 7 apart starting at first, and the first one the roll
            ' does not exceed names the result. For the sky table, a roll at or under v(60) is
            ' Clear; one above it but at or under v(67) is P/C. A roll above every threshold makes
            ' First throw.
            Dim band = Function(roll As Integer, first As Integer, names As String()) names(Enumerable.Range(0, names.Length).First(Function(k) roll <= v(first + 7 * k)))
            Dim rolls = h.History()
            Dim sky As String = band(CInt(rolls(0)), 4 + 56, {"Clear", "P/C", "Overcast", "Wet Field", "Rain", "T-Storms", "Snow"})
            Assert.Equal(sky, rolls(1))
            ' A T-Storms sky adds an entry, which moves the temperature roll from index 2 to 3.
            Dim at As Integer = If(sky = "T-Storms", 3, 2)
            Assert.Equal(band(CInt(rolls(at)), 4, {"Hot", "Warm", "Cool", "Cold"}), rolls(at + 1))
            ' chkError(0) is ticked exactly when the temperature came out Cold.
            Assert.Equal(rolls(at + 1) = "Cold", h.Form.chkError(0).Checked)
            Dim wind As String = band(CInt(rolls(at + 2)), 4 + 105, {"Wind In", "No Wind", "Cross L-R", "Cross R-L", "Wind Out"})
            Assert.Equal(wind, rolls(at + 3))
            ' The wind options are ordered differently from the wind table, so the rolled name is
            ' mapped to its option index.
            Dim windOption As Short = CShort(Array.IndexOf({"No Wind", "Wind In", "Wind Out", "Cross L-R", "Cross R-L"}, wind))
            Assert.True(h.Form.optWind(windOption).Checked)

            ' Montreal, a closed dome: nothing is rolled.
            h.Click(h.Form.cmdCancel)
            h.OpenChart(11)
            h.Pick(h.Form.optMonth(0))
            h.Pick(h.Form.optTime(1))
            h.Pick(h.Form.optBallpark(9))
            h.Click(h.Form.cmdWeather)
            ' A closed dome rolls nothing. It only records Dome Closed and No Wind, and ticks the
            ' No Wind option.
            Assert.Equal({"Dome Closed", "No Wind"}, h.History().Skip(h.History().Count - 2))
            Assert.True(h.Form.optWind(0).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub FoulReadsTheLastParksColumn()
        Using h As New Harness()
            ' Toronto, the last record, has foul column 5.
            Assert.Equal(5, DeepValue(29, 14))
            ' The season is selected once here, so OpenChart does not prompt for the year in each
            ' round.
            h.SelectSeason()
            For attempt As Integer = 1 To 6
                ' Yes is queued for the next dialog that the round raises.
                h.Reply("Yes")
                h.OpenChart(12)
                h.Pick(h.Form.optBallpark(29))
                h.Click(h.Form.cmdFoulBall)
                Dim roll As Integer = CInt(h.History()(h.History().Count - 2))
                ' With foul column 5, a roll of 13 is Foul and 14 is Out - C. From 48 the result
                ' is Out - 1B, from 69 Out - 3B, from 80 Out - LF, and from 90 Out - RF.
                Dim expected As String = If(roll < 14, "Foul", If(roll < 48, "Out - C", If(roll < 69, "Out - 1B", If(roll < 80, "Out - 3B", If(roll < 90, "Out - LF", "Out - RF")))))
                Assert.Equal(expected, h.Form.Text1.Text)
                h.Click(h.Form.cmdCancel)
            Next
        End Using
    End Sub
End Class
