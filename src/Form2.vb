Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Being Public, this ToolTip can be reached directly by code outside the form.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip

    Private intCounter As Short
    Private intRolls As Short
    ''' <summary>
    ''' One As clause covers every name in the list, so both fields are Short, ranging from -32768
    ''' to 32767.
    ''' </summary>
    Private intBallpark, intStyle As Short
    Private intCounting As Short
    Private intWind As Short
    Private strDirect As String
    Private intIncrementCount, intDiceRolls As Short
    ''' <summary>
    ''' Dim at class level declares private fields, the same access as the Private lines around it.
    ''' </summary>
    Dim intPos, intTeams As Short
    Dim sngK As Single
    Dim strYear As String
    Dim intYear As Short
    Dim strAddText As String
    Private intNeed As Short

End Class
