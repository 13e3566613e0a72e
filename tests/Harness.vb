Imports System.Collections.Generic
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens Form2 as the program does and answers its message and input boxes.</summary>
Friend Class Harness
    Implements IDisposable

    Public ReadOnly Form As Form2
    ''' <summary>The text of every message box answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly replies As New Queue(Of String)
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents answerer As New Timer With {.Interval = 20}

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Form = New Form2()
        Form.Show()
        Application.DoEvents()
        answerer.Start()
    End Sub

    ''' <summary>Queues the answers for the next dialogs: a button caption, or the text for an
    ''' input box. A dialog with no queued answer is closed with OK.</summary>
    Public Sub Reply(ParamArray answers() As String)
        For Each answer As String In answers
            replies.Enqueue(answer)
        Next
    End Sub

    ''' <summary>Drops the answers that no dialog took.</summary>
    Public Sub ClearReplies()
        replies.Clear()
    End Sub

    ''' <summary>A chart table read as the code reads it: each step whose limit the roll is under
    ''' replaces the result, so the last one that holds wins.</summary>
    Public Shared Function Cascade(roll As Integer, result As String, ParamArray steps() As (Limit As Integer, Name As String)) As String
        For Each [step] In steps
            If roll < [step].Limit Then result = [step].Name
        Next
        Return result
    End Function

    ''' <summary>A history entry counted from the newest, 0 being the newest; "" past the
    ''' oldest.</summary>
    Public Function Back(k As Integer) As String
        Dim rolls = History()
        Return If(k < rolls.Count, rolls(rolls.Count - 1 - k), "")
    End Function

    Private Sub Answer(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each dialog As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            If dialog Is Form OrElse Not dialog.Modal OrElse Not answered.Add(dialog) Then Continue For
            Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(dialog)))
            Dim reply As String = If(replies.Count > 0, replies.Dequeue(), "OK")
            Dim buttons = AllControls(dialog).OfType(Of Button)()
            Dim box As TextBox = AllControls(dialog).OfType(Of TextBox)().FirstOrDefault()
            If box IsNot Nothing Then
                box.Text = reply
                reply = "OK"
            End If
            buttons.First(Function(b) b.Text.Replace("&", "") = reply).PerformClick()
        Next
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Clicks a button as the user does: only a shown button responds.</summary>
    Public Sub Click(button As Button)
        Assert.True(button.Visible, button.Name & " is not shown")
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Ticks an option or box as the user does: only a shown, enabled one.</summary>
    Public Sub Pick(choice As Control)
        Assert.True(choice.Visible AndAlso choice.Enabled, choice.Name & " cannot be picked")
        ' A click on a box goes through CheckState, which raises CheckStateChanged.
        If TypeOf choice Is RadioButton Then DirectCast(choice, RadioButton).Checked = True Else DirectCast(choice, CheckBox).CheckState = CheckState.Checked
        Application.DoEvents()
    End Sub

    ''' <summary>Plays a chart again and again until each outcome named has come up once: play
    ''' rolls (given the try's number) and returns the outcome, followUp runs on the first of each,
    ''' and Cancel puts the chart menu back after every try.</summary>
    Public Sub PlayUntilSeen(outcomes As String(), tries As Integer, play As Func(Of Integer, String), Optional followUp As Action(Of String) = Nothing)
        Dim pending As New HashSet(Of String)(outcomes)
        For attempt As Integer = 1 To tries
            If pending.Count = 0 Then Exit For
            Dim outcome As String = play(attempt)
            If pending.Remove(outcome) AndAlso followUp IsNot Nothing Then followUp(outcome)
            Click(Form.cmdCancel)
        Next
        Assert.Empty(pending)
    End Sub

    ''' <summary>Select Season with the year typed into its prompt.</summary>
    Public Sub SelectSeason(Optional year As String = "2004")
        Reply(year)
        Click(Form.cmdYear)
    End Sub

    ''' <summary>Opens a chart from the chart menu, with Show Dice Rolls ticked.</summary>
    Public Sub OpenChart(index As Short)
        If Form.cmdYear.Visible Then SelectSeason()
        Form.chkDiceRolls.Checked = True
        Click(Form.cmdChart(index))
    End Sub

    ''' <summary>The fields of a season file, as Input reads them: comma-separated, quotes
    ''' dropped.</summary>
    Public Shared Function Fields(file As String) As List(Of String)
        Return Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(file), """([^""]*)""|[^,\r\n]+").
            Cast(Of Text.RegularExpressions.Match)().
            Select(Function(m) If(m.Groups(1).Success, m.Groups(1).Value, m.Value.Trim())).ToList()
    End Function

    ''' <summary>The raw history in List1, oldest first.</summary>
    Public Function History() As List(Of String)
        Return Form.List1.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Stop()
        Form.Dispose()
    End Sub
End Class
