''' <summary>Steal, Sending Runners? and the Rundown, Error? and Collision! follow-ups.</summary>
Public Class RunnerTests
    ''' <summary>Steals home (optTime 1) with steal rating 0 until the chart gives Rundown.</summary>
    Private Shared Sub StealUntilRundown(h As Harness)
        ' Each try opens the stealing chart, picks steal rating 0 and a home steal, and rolls. If
        ' Text1 does not show Rundown, Cancel returns to the chart menu for the next try. After
        ' 400 misses the loop simply ends.
        For attempt As Integer = 1 To 400
            h.OpenChart(10)
            h.Pick(h.Form.optJump(10))
            h.Pick(h.Form.optTime(1))
            h.Click(h.Form.cmdStealing)
            If h.Form.Text1.Text = "Rundown" Then Exit For
            h.Click(h.Form.cmdCancel)
        Next
        ' This assert is what fails when no Rundown came up in 400 tries.
        Assert.Equal("Rundown", h.Form.Text1.Text)
        ' The steal roll is the second-newest entry. In the home table that
        ' StealFollowsItsChartsAndTheThrowingErrors cascades, Rundown covers rolls under 17 and
        ' Dropped? takes those under 9, so Rundown means a roll of 9 to 16.
        Assert.InRange(CInt(h.History()(h.History().Count - 2)), 9, 16)
    End Sub

    <Fact>
    Public Sub RundownYesOpensSendingRunners()
        Using h As New Harness()
            StealUntilRundown(h)
            ' Speed 10: a 1-10 roll never beats it, so the runner stays in the rundown.
            h.Pick(h.Form.optJump(0))
            ' The Yes is queued before the click, so the harness timer gives it to the Sending
            ' Runners? question box.
            h.Reply("Yes")
            h.Click(h.Form.cmdRundown)
            Assert.Equal("Do you want to go to the Sending Runners? chart for another runner?", h.Messages.Last())
            Assert.Equal("Sending Runners?", h.Form.Text)
            ' This picks a speed and rolls the Sending Runners? chart; once rolled, its button is
            ' hidden.
            h.Pick(h.Form.optJump(3))
            h.Click(h.Form.cmdRunners)
            Assert.False(h.Form.cmdRunners.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RundownNoRollsAgainForTheRunner()
        Using h As New Harness()
            For attempt As Integer = 1 To 3
                ' From the second round on, Cancel is needed to bring back the chart menu before
                ' StealUntilRundown reopens the chart.
                If attempt > 1 Then h.Click(h.Form.cmdCancel)
                StealUntilRundown(h)
                h.Pick(h.Form.optJump(0))
                ' Answering No keeps the same runner, so the rundown is rolled a second time.
                h.Reply("No")
                h.Click(h.Form.cmdRundown)
                ' Speed 10: neither 1-10 roll beats it, so he stays in the rundown and is safe.
                Assert.InRange(CInt(h.Back(1)), 1, 10)
                Assert.InRange(CInt(h.Back(0)), 1, 10)
                ' The label joins the two rundown outcomes with a carriage return, first roll's
                ' line first.
                Assert.Equal("Runner stays in rundown, other runners may advance." & Chr(13) & "Runner is safe, other runners hold.", h.Form.lblCrazyPlay.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StealFollowsItsChartsAndTheThrowingErrors()
        Using h As New Harness()
            ' Both SB+E2 and Dropped? lead to the throwing-error chart, and the follow-up runs
            ' once for the first of each.
            h.PlayUntilSeen({"SB+E2", "Dropped?"}, 1000,
                Function(attempt)
                    ' In turn: steal rating 10 to second, and rating 0 stealing home.
                    Dim home As Boolean = attempt Mod 2 = 0
                    h.OpenChart(10)
                    h.Pick(h.Form.optJump(If(home, 10S, 0S)))
                    If home Then h.Pick(h.Form.optTime(1))
                    h.Click(h.Form.cmdStealing)
                    ' This finds the steal roll counting from the newest entry. Normally it is
                    ' Back(1). A Collision adds an SB entry after its name, so the roll is
                    ' Back(2). A Blown Call adds its own roll and an SB or CS, so the roll is
                    ' Back(3).
                    Dim first As Integer = If(h.Back(2) = "Blown Call", 3, If(h.Back(1) = "Collision", 2, 1))
                    Dim roll As Integer = CInt(h.Back(first))
                    ' Cascade lets the last passing step win. For a home roll of 7, Rundown (under
                    ' 17) gives way to Dropped? (under 9). Because SB and Collision share the
                    ' limit 6, any home roll under 6 ends as Collision. For a second-base roll of
                    ' 90, the result is SB+E2.
                    Dim result As String = If(home,
                        Harness.Cascade(roll, "CS", (17, "Rundown"), (9, "Dropped?"), (6, "SB"), (6, "Collision"), (1, "Blown Call")),
                        Harness.Cascade(roll, "CS", (94, "Rundown"), (92, "Dropped?"), (91, "SB+E2"), (78, "SB"), (3, "Collision"), (1, "Blown Call")))
                    Assert.Equal(If(result = "SB+E2", "SB + E2?", result), h.Back(first - 1))
                    If result = "Collision" Then Assert.Equal("SB", h.Back(0))
                    If result = "Blown Call" Then Assert.Equal(If(CInt(h.Back(1)) < 5, "SB", "CS"), h.Back(0))
                    Return result
                End Function,
                Sub(result)
                    ' Error rating picked and rolled. A roll above 10 keeps SB+E2, or turns
                    ' Dropped? into Error; otherwise the result is SB or CS.
                    h.Pick(h.Form.optError(10))
                    h.Click(h.Form.cmdStealError)
                    Dim wild As Boolean = CInt(h.Back(1)) > 10
                    Assert.Equal(If(result = "SB+E2", If(wild, "SB+E2", "SB"), If(wild, "Error", "CS")), h.Back(0))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SendingRunnersFollowsTheSpeedAndItsFollowUps()
        Using h As New Harness()
            h.PlayUntilSeen({"Error?", "Collision!"}, 400,
                Function(attempt)
                    h.OpenChart(9)
                    ' Speed 6 from optJump(6), then the 1-20 roll. For example, a roll of 12 gives
                    ' Error?, 11 gives Collision!, and 20 stays Out.
                    h.Pick(h.Form.optJump(6))
                    h.Click(h.Form.cmdRunners)
                    ' Speed 6 on a 1-20 roll.
                    Dim result As String = Harness.Cascade(CInt(h.Back(1)), "Out", (17, "Out +"), (14, "Unusual Play"), (13, "Error?"), (12, "Collision!"), (11, "Safe"), (4, "Safe (Adv?)"), (2, "Safe +"))
                    ' An Unusual Play result adds entries after the roll, so then only its
                    ' presence in the history is checked, not the cascade.
                    If h.Back(2) <> "Unusual Play" AndAlso h.Back(4) <> "Unusual Play" Then
                        Assert.Equal(result, h.Back(0))
                        Assert.StartsWith(result, h.Form.lblCrazyPlay.Text)
                    Else
                        Assert.Contains("Unusual Play", h.History())
                    End If
                    ' The newest entry is returned rather than the computed result, because they
                    ' differ in Unusual Play rounds.
                    Return h.Back(0)
                End Function,
                Sub(result)
                    If result = "Error?" Then
                        h.Pick(h.Form.optError(10))
                        ' The error chart maps a roll above 10 to Wild Throw, and anything else to
                        ' Throw Late.
                        h.Click(h.Form.cmdRunError)
                        Assert.Equal(If(CInt(h.Back(1)) > 10, "Wild Throw", "Throw Late"), h.Back(0))
                    Else
                        h.Pick(h.Form.optRange(3))
                        ' The collision roll with range option 3 gives Safe under 12, and Out from
                        ' 12 up.
                        h.Click(h.Form.cmdCollision)
                        Assert.Equal(If(CInt(h.Back(1)) < 12, "Safe", "Out"), h.Back(0))
                    End If
                End Sub)
        End Using
    End Sub
End Class
