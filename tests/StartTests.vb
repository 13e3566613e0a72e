''' <summary>
''' Drives the program's main form through a Harness that clicks buttons, picks options, and records
''' the messages shown and the roll history, then checks what the form shows after each step. Every
''' test builds its own Harness in a Using block, so no form state carries from one test to the
''' next. The tests cover the opening screen, the four dice buttons and their history of the last
''' eight rolls, the dice-roll checkbox, Cancel restoring the chart menu, and the message shown when
''' a chart is rolled with no rating picked.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub OpensOnTheSeasonPicker()
        Using h As New Harness()
            ' Only visible controls are compared, and both sides are sorted by name, so the order
            ' of the Controls collection does not matter.
            Dim shown = h.Form.Controls.Cast(Of Control)().Where(Function(c) c.Visible).Select(Function(c) c.Name)
            Assert.Equal({"Label1", "cmdExit", "cmdYear", "fraSeasons"}.OrderBy(Function(n) n), shown.OrderBy(Function(n) n))
            Assert.StartsWith("ELRIRA Assistant Program ", h.Form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DiceRollInRangeAndKeepTheLastEight()
        Using h As New Harness()
            ' The opening-screen test shows these buttons are hidden at start, so they are made
            ' visible here before they are clicked.
            h.Form.cmdOne.Visible = True : h.Form.cmdTwo.Visible = True
            h.Form.cmdThree.Visible = True : h.Form.cmdTwenty.Visible = True
            ' Each tuple holds a button and the inclusive range its roll must fall in; for
            ' example, cmdTwenty must give 1 to 20, while the other three start at 0.
            Dim dice = {(h.Form.cmdOne, 0, 9), (h.Form.cmdTwo, 0, 99), (h.Form.cmdThree, 0, 999), (h.Form.cmdTwenty, 1, 20)}
            Dim rolled As New List(Of String)
            For round As Integer = 1 To 3
                For Each die In dice
                    h.Click(die.Item1)
                    Dim value As Integer = CInt(h.Form.Text1.Text)
                    Assert.InRange(value, die.Item2, die.Item3)
                    Assert.Equal(Color.White, die.Item1.BackColor)
                    rolled.Add(h.Form.Text1.Text)
                Next
            Next
            ' Twelve rolls are made (three rounds of four dice), and skipping the first four
            ' leaves the last eight, so the history must keep only the eight most recent rolls,
            ' oldest first.
            Assert.Equal(rolled.Skip(4), h.History())
        End Using
    End Sub

    <Fact>
    Public Sub ShowDiceRollsAddsTheRawRollsToTheHistory()
        Using h As New Harness()
            h.SelectSeason()
            ' Ticked when the program starts; the user clears it.
            Assert.True(h.Form.chkDiceRolls.Checked AndAlso h.Form.chkDiceRolls.Visible)
            h.Form.chkDiceRolls.CheckState = CheckState.Unchecked
            h.Click(h.Form.cmdChart(13))
            h.Pick(h.Form.Option1(2))
            h.Click(h.Form.cmdBalk)
            ' With the box cleared, the balk roll adds just its result, the text in Text1, as the
            ' only history entry.
            Assert.Equal({h.Form.Text1.Text}, h.History())
            h.Click(h.Form.cmdCancel)
            h.OpenChart(13)
            h.Pick(h.Form.Option1(2))
            h.Click(h.Form.cmdBalk)
            ' After Cancel and reopening chart 13, the second balk roll takes the history from one
            ' entry to three, so it adds two; the entry h.Back(1) returns is a single digit from 0
            ' to 9.
            Assert.Equal(3, h.History().Count)
            Assert.InRange(CInt(h.Back(1)), 0, 9)
        End Using
    End Sub

    <Fact>
    Public Sub CancelPutsTheChartMenuBackAndReenablesTheInputs()
        Using h As New Harness()
            h.OpenChart(8)
            h.Pick(h.Form.OptBatting(1))
            h.Pick(h.Form.optSurface(1))
            h.Pick(h.Form.optBallpark(3))
            h.Click(h.Form.cmdOFR)
            ' Rolling the outfield chart disables the picked ballpark option, and rolling the
            ' stealing chart below disables optTime(0); Cancel must enable both again.
            Assert.False(h.Form.optBallpark(3).Enabled)
            h.Click(h.Form.cmdCancel)
            h.OpenChart(10)
            h.Pick(h.Form.optJump(5))
            h.Click(h.Form.cmdStealing)
            Assert.False(h.Form.optTime(0).Enabled)
            h.Click(h.Form.cmdCancel)
            ' Cancel restores the window caption and the Cancel button's caption, and it shows all
            ' fourteen chart buttons, numbered 0 to 13.
            Assert.Equal("ELRIRA Assistant 2004", h.Form.Text)
            Assert.Equal("&Cancel", h.Form.cmdCancel.Text)
            For chart As Short = 0 To 13
                Assert.True(h.Form.cmdChart(chart).Visible)
            Next
            Assert.False(h.Form.fraJump.Visible OrElse h.Form.fraCrazyPlay.Visible OrElse h.Form.fraBallparks.Visible)
            Assert.True(h.Form.optBallpark(3).Enabled AndAlso h.Form.OptBatting(1).Enabled AndAlso h.Form.optSurface(1).Enabled)
            Assert.True(h.Form.optJump(5).Enabled AndAlso h.Form.optTime(0).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingRatingShowsItsMessageAndRollsNothing()
        ' Each case pairs a chart number with a selector for its roll button and the message
        ' expected when no rating is picked. The selector is needed because the button must be
        ' read from the harness's form.
        Dim cases As (Chart As Short, Roll As Func(Of Form2, Button), Message As String)() = {
            (0S, Function(f) f.cmdRollBPE, "You must select a batting style"),
            (1S, Function(f) f.cmdRollBunt, "You must select a bunting rating"),
            (3S, Function(f) f.cmdDeep, "You must select a wind speed"),
            (5S, Function(f) f.cmdIFR, "You must select a playing surface"),
            (6S, Function(f) f.cmdRecovered, "You must select a injury rating"),
            (7S, Function(f) f.cmdJump, "You must select a jump rating"),
            (8S, Function(f) f.cmdOFR, "You must select a ballpark"),
            (9S, Function(f) f.cmdRunners, "You must select a Speed rating"),
            (10S, Function(f) f.cmdStealing, "You must select a Steal rating"),
            (11S, Function(f) f.cmdWeather, "You must select a month"),
            (13S, Function(f) f.cmdBalk, "You must select a balk rating")}
        Using h As New Harness()
            For Each c In cases
                h.OpenChart(c.Chart)
                h.Click(c.Roll(h.Form))
                Assert.Contains(c.Message, h.Messages)
                ' A refused roll leaves the result box empty and adds nothing to the history. The
                ' roll button stays visible, so the user can pick a rating and roll again.
                Assert.Equal("", h.Form.Text1.Text)
                Assert.Empty(h.History())
                Assert.True(c.Roll(h.Form).Visible)
                ' Cancel returns to the chart menu, so the next case's OpenChart starts from the
                ' same state.
                h.Click(h.Form.cmdCancel)
            Next
        End Using
    End Sub
End Class
