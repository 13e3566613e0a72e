Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Option Strict Off applies to this whole file. An Integer, Long or Single value stored in one
    ''' of the Short fields below converts implicitly, and a value outside -32768 to 32767, such as
    ''' 40000, throws OverflowException at run time instead of failing to compile.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Adding two Short values gives a Short, so intCounter += 1 at 32767 throws OverflowException
    ''' rather than wrapping to -32768.
    ''' </summary>
    Private intCounter As Short
    Private intRolls As Short
    ''' <summary>
    ''' Both intBallpark and intStyle are Short, since the single As clause covers the whole list.
    ''' </summary>
    Private intBallpark, intStyle As Short
    Private intCounting As Short
    Private intWind As Short
    Private strDirect As String
    ''' <summary>
    ''' Both intIncrementCount and intDiceRolls are Short, with the same 32767 ceiling as
    ''' intCounter.
    ''' </summary>
    Private intIncrementCount, intDiceRolls As Short
    ''' <summary>
    ''' Dim at class level declares Private fields, the same as the Private lines around it. intPos
    ''' and intTeams are both Short.
    ''' </summary>
    Dim intPos, intTeams As Short
    ''' <summary>
    ''' Single keeps only about seven significant digits. If sngK is stored into a Short under
    ''' Option Strict Off, it is rounded half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim sngK As Single
    ''' <summary>
    ''' String fields start as Nothing. VB treats Nothing as equal to "" in = comparisons and &amp;
    ''' joins, but calling a member such as Length on it throws.
    ''' </summary>
    Dim strYear As String
    Dim intYear As Short
    Dim strAddText As String
    Private intNeed As Short

End Class
