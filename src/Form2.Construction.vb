Option Strict Off
Option Explicit On

Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
#Region "Vars"
    ''' <summary>
    ''' IncrementDiceRolls keeps the last eight Text1 values in slots 1 to 8, oldest in slot 1. From
    ''' the ninth value on, it shifts slots 2 to 8 down one, writes the newest into slot 8, then
    ''' rebuilds List1 from these slots.
    ''' </summary>
    Dim arrRolls(10) As String
    Dim arrBPE(8) As Short
    ''' <summary>
    ''' DeepResult fills slots 0 to 14 from the ballpark record whose name matches the chosen
    ''' option. Slots 0 to 6 are depths for directions LFL through RFL, shifted by 5 for wind,
    ''' clutch and tired. Slot intPos + 7 is the wall value for the same direction, so a CF hit
    ''' (intPos 3) uses depth arrDeep(3) and checks arrDeep(10) when the distance ties the depth.
    ''' </summary>
    Dim arrDeep(140) As Short
    ''' <summary>
    ''' DeepResult fills these 32 rising thresholds: 0 to 84 in steps of 4, then 87, 90, 93, and 94
    ''' to 100 in steps of 1. A 0-99 roll maps to the highest index whose threshold it reaches, and
    ''' then the power offset is added. For example, roll 95 gives index 26, and power 3 adds 3 for
    ''' distance 29. The same table, indexed the other way, gives the roll needed.
    ''' </summary>
    Dim arrDistance(31) As Short
#End Region

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor and treat it as non-user
    ''' code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposing is True only for an explicit Dispose call, which is the one case where components
    ''' is released. The base Dispose runs in both cases, after components.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' cmdChart_Click shows this button only for chart 5, Range - Infield, together with cmdIFR.
    ''' </summary>
    Public WithEvents cmdNormIFR As System.Windows.Forms.Button
    ''' <summary>
    ''' When this is checked, DeepResult works out the roll needed from the depth and power rating
    ''' and shows it in a message box before the distance roll; when it is unchecked, that step is
    ''' skipped.
    ''' </summary>
    Public WithEvents chkDeep As System.Windows.Forms.CheckBox
    Public WithEvents _cmdChart_6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Ballpark choices are read through optBallpark, index 0 to 29. SelectBallpark keeps the last
    ''' checked index, and cmdChart_Click shows only the first intTeams. DeepResult matches the
    ''' option's text against the data file's ballpark names, and the text Boston selects the
    ''' off-the-wall rules.
    ''' </summary>
    Public WithEvents _optBallpark_29 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_28 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_27 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_26 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_25 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_24 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_23 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_22 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_21 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_20 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_19 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_18 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_17 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_16 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_15 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_14 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_13 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_12 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_11 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_10 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_9 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_8 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_7 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_6 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_5 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_4 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_3 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optBallpark_0 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Charts 0, 3, 8 and 11 show this, as does the foul ball path of chart 12; Robbed hides it
    ''' once a wall leap begins.
    ''' </summary>
    Public WithEvents fraBallparks As System.Windows.Forms.GroupBox
    Public WithEvents lblAdjust As System.Windows.Forms.Label
    ''' <summary>
    ''' Only chart 10, Stealing, shows this; there lblAdjust lists the fixed steal adjustments.
    ''' </summary>
    Public WithEvents fraAdjust As System.Windows.Forms.GroupBox
    Public WithEvents cmdYear As System.Windows.Forms.Button
    Public WithEvents _optYear_53 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_52 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_51 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_50 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_49 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_48 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_47 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_46 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_45 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_44 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_43 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_42 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_41 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_40 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_39 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_38 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_37 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_36 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_35 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_34 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_33 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_32 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_31 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_30 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_29 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_28 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_27 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_26 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_25 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_24 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_23 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_22 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_21 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_20 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_19 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_18 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_17 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_16 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_15 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_14 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_13 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_12 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_11 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_10 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_9 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_8 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_7 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_6 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_5 As System.Windows.Forms.RadioButton
    Public WithEvents _optYear_4 As System.Windows.Forms.RadioButton
End Class
