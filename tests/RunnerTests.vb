''' <summary>Steal, Sending Runners? and the Rundown, Error? and Collision! follow-ups.</summary>
Public Class RunnerTests
    ''' <summary>Steals home (optTime 1) with steal rating 0 until the chart gives Rundown.</summary>
    Private Shared Sub StealUntilRundown(h As Harness)
        For attempt As Integer = 1 To 400
            h.OpenChart(10)
            h.Pick(h.Form.optJump(10))
            h.Pick(h.Form.optTime(1))
            h.Click(h.Form.cmdStealing)
            If h.Form.Text1.Text = "Rundown" Then Exit For
            h.Click(h.Form.cmdCancel)
        Next
        Assert.Equal("Rundown", h.Form.Text1.Text)
        Assert.InRange(CInt(h.History()(h.History().Count - 2)), 9, 16)
    End Sub

    <Fact>
    Public Sub RundownYesOpensSendingRunners()
        Using h As New Harness()
            StealUntilRundown(h)
            ' Speed 10: a 1-10 roll never beats it, so the runner stays in the rundown.
            h.Pick(h.Form.optJump(0))
            h.Reply("Yes")
            h.Click(h.Form.cmdRundown)
            Assert.Equal("Do you want to go to the Sending Runners? chart for another runner?", h.Messages.Last())
            Assert.Equal("Sending Runners?", h.Form.Text)
            h.Pick(h.Form.optJump(3))
            h.Click(h.Form.cmdRunners)
            Assert.False(h.Form.cmdRunners.Visible)
        End Using
    End Sub
End Class
