Public Class StartTests
    <Fact>
    Public Sub OpensOnTheSeasonPicker()
        Using h As New Harness()
            Dim shown = h.Form.Controls.Cast(Of Control)().Where(Function(c) c.Visible).Select(Function(c) c.Name)
            Assert.Equal({"Label1", "cmdExit", "cmdYear", "fraSeasons"}.OrderBy(Function(n) n), shown.OrderBy(Function(n) n))
            Assert.StartsWith("ELRIRA Assistant Program ", h.Form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DiceRollInRangeAndKeepTheLastEight()
        Using h As New Harness()
            h.Form.cmdOne.Visible = True : h.Form.cmdTwo.Visible = True
            h.Form.cmdThree.Visible = True : h.Form.cmdTwenty.Visible = True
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
            Assert.Equal(rolled.Skip(4), h.History())
        End Using
    End Sub
End Class
