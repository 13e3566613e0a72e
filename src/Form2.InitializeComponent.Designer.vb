Partial Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdNormIFR = New System.Windows.Forms.Button()
		Me.chkDeep = New System.Windows.Forms.CheckBox()
		Me._cmdChart_6 = New System.Windows.Forms.Button()
		Me.fraBallparks = New System.Windows.Forms.GroupBox()
		Me._optBallpark_29 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_28 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_27 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_26 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_25 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_24 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_23 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_22 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_21 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_20 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_19 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_18 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_17 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_16 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_15 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_14 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_13 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_12 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_11 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_10 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_9 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_8 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_7 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_6 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_5 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_4 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_3 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_2 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_1 = New System.Windows.Forms.RadioButton()
		Me._optBallpark_0 = New System.Windows.Forms.RadioButton()
		Me.fraAdjust = New System.Windows.Forms.GroupBox()
		Me.lblAdjust = New System.Windows.Forms.Label()
		Me.cmdYear = New System.Windows.Forms.Button()
		Me.fraSeasons = New System.Windows.Forms.GroupBox()
		Me._optYear_53 = New System.Windows.Forms.RadioButton()
		Me._optYear_52 = New System.Windows.Forms.RadioButton()
		Me._optYear_51 = New System.Windows.Forms.RadioButton()
		Me._optYear_50 = New System.Windows.Forms.RadioButton()
		Me._optYear_49 = New System.Windows.Forms.RadioButton()
		Me._optYear_48 = New System.Windows.Forms.RadioButton()
		Me._optYear_47 = New System.Windows.Forms.RadioButton()
		Me._optYear_46 = New System.Windows.Forms.RadioButton()
		Me._optYear_45 = New System.Windows.Forms.RadioButton()
		Me._optYear_44 = New System.Windows.Forms.RadioButton()
		Me._optYear_43 = New System.Windows.Forms.RadioButton()
		Me._optYear_42 = New System.Windows.Forms.RadioButton()
		Me._optYear_41 = New System.Windows.Forms.RadioButton()
		Me._optYear_40 = New System.Windows.Forms.RadioButton()
		Me._optYear_39 = New System.Windows.Forms.RadioButton()
		Me._optYear_38 = New System.Windows.Forms.RadioButton()
		Me._optYear_37 = New System.Windows.Forms.RadioButton()
		Me._optYear_36 = New System.Windows.Forms.RadioButton()
		Me._optYear_35 = New System.Windows.Forms.RadioButton()
		Me._optYear_34 = New System.Windows.Forms.RadioButton()
		Me._optYear_33 = New System.Windows.Forms.RadioButton()
		Me._optYear_32 = New System.Windows.Forms.RadioButton()
		Me._optYear_31 = New System.Windows.Forms.RadioButton()
		Me._optYear_30 = New System.Windows.Forms.RadioButton()
		Me._optYear_29 = New System.Windows.Forms.RadioButton()
		Me._optYear_28 = New System.Windows.Forms.RadioButton()
		Me._optYear_27 = New System.Windows.Forms.RadioButton()
		Me._optYear_26 = New System.Windows.Forms.RadioButton()
		Me._optYear_25 = New System.Windows.Forms.RadioButton()
		Me._optYear_24 = New System.Windows.Forms.RadioButton()
		Me._optYear_23 = New System.Windows.Forms.RadioButton()
		Me._optYear_22 = New System.Windows.Forms.RadioButton()
		Me._optYear_21 = New System.Windows.Forms.RadioButton()
		Me._optYear_20 = New System.Windows.Forms.RadioButton()
		Me._optYear_19 = New System.Windows.Forms.RadioButton()
		Me._optYear_18 = New System.Windows.Forms.RadioButton()
		Me._optYear_17 = New System.Windows.Forms.RadioButton()
		Me._optYear_16 = New System.Windows.Forms.RadioButton()
		Me._optYear_15 = New System.Windows.Forms.RadioButton()
		Me._optYear_14 = New System.Windows.Forms.RadioButton()
		Me._optYear_13 = New System.Windows.Forms.RadioButton()
		Me._optYear_12 = New System.Windows.Forms.RadioButton()
		Me._optYear_11 = New System.Windows.Forms.RadioButton()
		Me._optYear_10 = New System.Windows.Forms.RadioButton()
		Me._optYear_9 = New System.Windows.Forms.RadioButton()
		Me._optYear_8 = New System.Windows.Forms.RadioButton()
		Me._optYear_7 = New System.Windows.Forms.RadioButton()
		Me._optYear_6 = New System.Windows.Forms.RadioButton()
		Me._optYear_5 = New System.Windows.Forms.RadioButton()
		Me._optYear_4 = New System.Windows.Forms.RadioButton()
		Me._optYear_3 = New System.Windows.Forms.RadioButton()
		Me._optYear_2 = New System.Windows.Forms.RadioButton()
		Me._optYear_1 = New System.Windows.Forms.RadioButton()
		Me._optYear_0 = New System.Windows.Forms.RadioButton()
		Me.fraLocation = New System.Windows.Forms.GroupBox()
		Me._optLocation_4 = New System.Windows.Forms.RadioButton()
		Me._optLocation_3 = New System.Windows.Forms.RadioButton()
		Me._optLocation_2 = New System.Windows.Forms.RadioButton()
		Me._optLocation_1 = New System.Windows.Forms.RadioButton()
		Me._optLocation_0 = New System.Windows.Forms.RadioButton()
		Me.chkDPin = New System.Windows.Forms.CheckBox()
		Me.cmdRobbed = New System.Windows.Forms.Button()
		Me.cmdToughPlay = New System.Windows.Forms.Button()
		Me.cmdBuntStrikeout = New System.Windows.Forms.Button()
		Me.fraKper9 = New System.Windows.Forms.GroupBox()
		Me._optK9_4 = New System.Windows.Forms.RadioButton()
		Me._optK9_3 = New System.Windows.Forms.RadioButton()
		Me._optK9_2 = New System.Windows.Forms.RadioButton()
		Me._optK9_1 = New System.Windows.Forms.RadioButton()
		Me._optK9_0 = New System.Windows.Forms.RadioButton()
		Me.cmdBuntError = New System.Windows.Forms.Button()
		Me.cmdBuntSpeed = New System.Windows.Forms.Button()
		Me.cmdCollision = New System.Windows.Forms.Button()
		Me.cmdRunError = New System.Windows.Forms.Button()
		Me.cmdRunners = New System.Windows.Forms.Button()
		Me.cmdOFRResult = New System.Windows.Forms.Button()
		Me.cmdOFR = New System.Windows.Forms.Button()
		Me.chkOFin = New System.Windows.Forms.CheckBox()
		Me.cmdIFRResult = New System.Windows.Forms.Button()
		Me.fraRange = New System.Windows.Forms.GroupBox()
		Me._optRange_6 = New System.Windows.Forms.RadioButton()
		Me._optRange_5 = New System.Windows.Forms.RadioButton()
		Me._optRange_4 = New System.Windows.Forms.RadioButton()
		Me._optRange_3 = New System.Windows.Forms.RadioButton()
		Me._optRange_2 = New System.Windows.Forms.RadioButton()
		Me._optRange_1 = New System.Windows.Forms.RadioButton()
		Me._optRange_0 = New System.Windows.Forms.RadioButton()
		Me.cmdIFR = New System.Windows.Forms.Button()
		Me.chkHitRun = New System.Windows.Forms.CheckBox()
		Me.fraPB = New System.Windows.Forms.GroupBox()
		Me._optPBRating_4 = New System.Windows.Forms.RadioButton()
		Me._optPBRating_3 = New System.Windows.Forms.RadioButton()
		Me._optPBRating_2 = New System.Windows.Forms.RadioButton()
		Me._optPBRating_1 = New System.Windows.Forms.RadioButton()
		Me._optPBRating_0 = New System.Windows.Forms.RadioButton()
		Me.cmdWildPitch = New System.Windows.Forms.Button()
		Me.cmdFoulBall = New System.Windows.Forms.Button()
		Me.cmdRundown = New System.Windows.Forms.Button()
		Me.cmdStealError = New System.Windows.Forms.Button()
		Me.cmdStealing = New System.Windows.Forms.Button()
		Me.chkDiceRolls = New System.Windows.Forms.CheckBox()
		Me.cmdJumpError = New System.Windows.Forms.Button()
		Me.cmdPickoff = New System.Windows.Forms.Button()
		Me.cmdBalk = New System.Windows.Forms.Button()
		Me.fraJump = New System.Windows.Forms.GroupBox()
		Me._optJump_13 = New System.Windows.Forms.RadioButton()
		Me._optJump_12 = New System.Windows.Forms.RadioButton()
		Me._optJump_11 = New System.Windows.Forms.RadioButton()
		Me._optJump_10 = New System.Windows.Forms.RadioButton()
		Me._optJump_9 = New System.Windows.Forms.RadioButton()
		Me._optJump_8 = New System.Windows.Forms.RadioButton()
		Me._optJump_7 = New System.Windows.Forms.RadioButton()
		Me._optJump_6 = New System.Windows.Forms.RadioButton()
		Me._optJump_5 = New System.Windows.Forms.RadioButton()
		Me._optJump_4 = New System.Windows.Forms.RadioButton()
		Me._optJump_3 = New System.Windows.Forms.RadioButton()
		Me._optJump_2 = New System.Windows.Forms.RadioButton()
		Me._optJump_1 = New System.Windows.Forms.RadioButton()
		Me._optJump_0 = New System.Windows.Forms.RadioButton()
		Me.cmdJump = New System.Windows.Forms.Button()
		Me.cmdRecovered = New System.Windows.Forms.Button()
		Me.cmdNewInjury = New System.Windows.Forms.Button()
		Me.fraTime = New System.Windows.Forms.GroupBox()
		Me._optTime_0 = New System.Windows.Forms.RadioButton()
		Me._optTime_1 = New System.Windows.Forms.RadioButton()
		Me.fraMonth = New System.Windows.Forms.GroupBox()
		Me._optMonth_6 = New System.Windows.Forms.RadioButton()
		Me._optMonth_3 = New System.Windows.Forms.RadioButton()
		Me._optMonth_2 = New System.Windows.Forms.RadioButton()
		Me._optMonth_0 = New System.Windows.Forms.RadioButton()
		Me._optMonth_1 = New System.Windows.Forms.RadioButton()
		Me._optMonth_4 = New System.Windows.Forms.RadioButton()
		Me._optMonth_5 = New System.Windows.Forms.RadioButton()
		Me.cmdWeather = New System.Windows.Forms.Button()
		Me.fraError = New System.Windows.Forms.GroupBox()
		Me._chkError_1 = New System.Windows.Forms.CheckBox()
		Me._chkError_0 = New System.Windows.Forms.CheckBox()
		Me.fraCrazyPlay = New System.Windows.Forms.GroupBox()
		Me._optError_19 = New System.Windows.Forms.RadioButton()
		Me._optError_18 = New System.Windows.Forms.RadioButton()
		Me._optError_17 = New System.Windows.Forms.RadioButton()
		Me._optError_16 = New System.Windows.Forms.RadioButton()
		Me._optError_15 = New System.Windows.Forms.RadioButton()
		Me._optError_14 = New System.Windows.Forms.RadioButton()
		Me._optError_13 = New System.Windows.Forms.RadioButton()
		Me._optError_12 = New System.Windows.Forms.RadioButton()
		Me._optError_11 = New System.Windows.Forms.RadioButton()
		Me._optError_10 = New System.Windows.Forms.RadioButton()
		Me._optError_9 = New System.Windows.Forms.RadioButton()
		Me._optError_8 = New System.Windows.Forms.RadioButton()
		Me._optError_7 = New System.Windows.Forms.RadioButton()
		Me._optError_6 = New System.Windows.Forms.RadioButton()
		Me._optError_5 = New System.Windows.Forms.RadioButton()
		Me._optError_4 = New System.Windows.Forms.RadioButton()
		Me._optError_3 = New System.Windows.Forms.RadioButton()
		Me._optError_2 = New System.Windows.Forms.RadioButton()
		Me._optError_1 = New System.Windows.Forms.RadioButton()
		Me._optError_0 = New System.Windows.Forms.RadioButton()
		Me.lblCrazyPlay = New System.Windows.Forms.Label()
		Me.cmdError = New System.Windows.Forms.Button()
		Me.fraClutch = New System.Windows.Forms.GroupBox()
		Me.chkTired = New System.Windows.Forms.CheckBox()
		Me._optClutch_3 = New System.Windows.Forms.RadioButton()
		Me._optClutch_2 = New System.Windows.Forms.RadioButton()
		Me._optClutch_1 = New System.Windows.Forms.RadioButton()
		Me._optClutch_0 = New System.Windows.Forms.RadioButton()
		Me.fraWind = New System.Windows.Forms.GroupBox()
		Me._optWind_4 = New System.Windows.Forms.RadioButton()
		Me._optWind_3 = New System.Windows.Forms.RadioButton()
		Me._optWind_2 = New System.Windows.Forms.RadioButton()
		Me._optWind_1 = New System.Windows.Forms.RadioButton()
		Me._optWind_0 = New System.Windows.Forms.RadioButton()
		Me.cmdDeep = New System.Windows.Forms.Button()
		Me._cmdChart_13 = New System.Windows.Forms.Button()
		Me.cmdCrazyPlay = New System.Windows.Forms.Button()
		Me.cmdCancel = New System.Windows.Forms.Button()
		Me.cmdExit = New System.Windows.Forms.Button()
		Me.cmdRollBunt = New System.Windows.Forms.Button()
		Me.fraSurface = New System.Windows.Forms.GroupBox()
		Me._optSurface_1 = New System.Windows.Forms.RadioButton()
		Me._optSurface_0 = New System.Windows.Forms.RadioButton()
		Me.cmdRollBPE = New System.Windows.Forms.Button()
		Me._OptBatting_3 = New System.Windows.Forms.RadioButton()
		Me._OptBatting_2 = New System.Windows.Forms.RadioButton()
		Me._OptBatting_1 = New System.Windows.Forms.RadioButton()
		Me._OptBatting_0 = New System.Windows.Forms.RadioButton()
		Me._cmdChart_12 = New System.Windows.Forms.Button()
		Me._cmdChart_11 = New System.Windows.Forms.Button()
		Me._cmdChart_10 = New System.Windows.Forms.Button()
		Me._cmdChart_9 = New System.Windows.Forms.Button()
		Me._cmdChart_8 = New System.Windows.Forms.Button()
		Me._cmdChart_7 = New System.Windows.Forms.Button()
		Me._cmdChart_5 = New System.Windows.Forms.Button()
		Me._cmdChart_4 = New System.Windows.Forms.Button()
		Me._cmdChart_3 = New System.Windows.Forms.Button()
		Me._cmdChart_2 = New System.Windows.Forms.Button()
		Me._cmdChart_1 = New System.Windows.Forms.Button()
		Me._cmdChart_0 = New System.Windows.Forms.Button()
		Me.cmdThree = New System.Windows.Forms.Button()
		Me.cmdTwo = New System.Windows.Forms.Button()
		Me.cmdOne = New System.Windows.Forms.Button()
		Me.cmdTwenty = New System.Windows.Forms.Button()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.fraBuntRating = New System.Windows.Forms.GroupBox()
		Me._Option1_4 = New System.Windows.Forms.RadioButton()
		Me._Option1_3 = New System.Windows.Forms.RadioButton()
		Me._Option1_2 = New System.Windows.Forms.RadioButton()
		Me._Option1_1 = New System.Windows.Forms.RadioButton()
		Me._Option1_0 = New System.Windows.Forms.RadioButton()
		Me.fraIFDefense = New System.Windows.Forms.GroupBox()
		Me._chkIFDefense_12 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_11 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_10 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_9 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_8 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_7 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_6 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_5 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_4 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_3 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_2 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_1 = New System.Windows.Forms.CheckBox()
		Me._chkIFDefense_0 = New System.Windows.Forms.CheckBox()
		Me.lblDefense = New System.Windows.Forms.Label()
		Me.imgLogo = New System.Windows.Forms.PictureBox()
		Me.Text1 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.OptBatting = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.chkError = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.chkIFDefense = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.cmdChart = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.optBallpark = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optClutch = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optError = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optJump = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optK9 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optLocation = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optMonth = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optPBRating = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optRange = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optSurface = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optTime = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optWind = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.optYear = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.fraBallparks.SuspendLayout()
		Me.fraAdjust.SuspendLayout()
		Me.fraSeasons.SuspendLayout()
		Me.fraLocation.SuspendLayout()
		Me.fraKper9.SuspendLayout()
		Me.fraRange.SuspendLayout()
		Me.fraPB.SuspendLayout()
		Me.fraJump.SuspendLayout()
		Me.fraTime.SuspendLayout()
		Me.fraMonth.SuspendLayout()
		Me.fraError.SuspendLayout()
		Me.fraCrazyPlay.SuspendLayout()
		Me.fraClutch.SuspendLayout()
		Me.fraWind.SuspendLayout()
		Me.fraSurface.SuspendLayout()
		Me.fraBuntRating.SuspendLayout()
		Me.fraIFDefense.SuspendLayout()
		CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OptBatting, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkError, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkIFDefense, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdChart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optBallpark, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optClutch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optError, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optJump, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optK9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optLocation, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optMonth, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optPBRating, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optRange, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optSurface, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optWind, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optYear, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdNormIFR
		'
		Me.cmdNormIFR.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNormIFR.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNormIFR.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNormIFR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNormIFR.Location = New System.Drawing.Point(24, 352)
		Me.cmdNormIFR.Name = "cmdNormIFR"
		Me.cmdNormIFR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNormIFR.Size = New System.Drawing.Size(305, 25)
		Me.cmdNormIFR.TabIndex = 257
		Me.cmdNormIFR.Text = "&Normal Defensive Alignment"
		Me.cmdNormIFR.UseVisualStyleBackColor = False
		Me.cmdNormIFR.Visible = False
		'
		'chkDeep
		'
		Me.chkDeep.BackColor = System.Drawing.SystemColors.Control
		Me.chkDeep.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDeep.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDeep.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDeep.Location = New System.Drawing.Point(248, 80)
		Me.chkDeep.Name = "chkDeep"
		Me.chkDeep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDeep.Size = New System.Drawing.Size(81, 41)
		Me.chkDeep.TabIndex = 249
		Me.chkDeep.Text = "Distance Pause"
		Me.chkDeep.UseVisualStyleBackColor = False
		Me.chkDeep.Visible = False
		'
		'_cmdChart_6
		'
		Me._cmdChart_6.BackColor = System.Drawing.SystemColors.Control
		Me._cmdChart_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdChart_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdChart_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdChart.SetIndex(Me._cmdChart_6, CType(6, Short))
		Me._cmdChart_6.Location = New System.Drawing.Point(24, 376)
		Me._cmdChart_6.Name = "_cmdChart_6"
		Me._cmdChart_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdChart_6.Size = New System.Drawing.Size(89, 33)
		Me._cmdChart_6.TabIndex = 12
		Me._cmdChart_6.Text = "Injury"
		Me._cmdChart_6.UseVisualStyleBackColor = False
		'
		'fraBallparks
		'
		Me.fraBallparks.BackColor = System.Drawing.SystemColors.Control
		Me.fraBallparks.Controls.Add(Me._optBallpark_29)
		Me.fraBallparks.Controls.Add(Me._optBallpark_28)
		Me.fraBallparks.Controls.Add(Me._optBallpark_27)
		Me.fraBallparks.Controls.Add(Me._optBallpark_26)
		Me.fraBallparks.Controls.Add(Me._optBallpark_25)
		Me.fraBallparks.Controls.Add(Me._optBallpark_24)
		Me.fraBallparks.Controls.Add(Me._optBallpark_23)
		Me.fraBallparks.Controls.Add(Me._optBallpark_22)
		Me.fraBallparks.Controls.Add(Me._optBallpark_21)
		Me.fraBallparks.Controls.Add(Me._optBallpark_20)
		Me.fraBallparks.Controls.Add(Me._optBallpark_19)
		Me.fraBallparks.Controls.Add(Me._optBallpark_18)
		Me.fraBallparks.Controls.Add(Me._optBallpark_17)
		Me.fraBallparks.Controls.Add(Me._optBallpark_16)
		Me.fraBallparks.Controls.Add(Me._optBallpark_15)
		Me.fraBallparks.Controls.Add(Me._optBallpark_14)
		Me.fraBallparks.Controls.Add(Me._optBallpark_13)
		Me.fraBallparks.Controls.Add(Me._optBallpark_12)
		Me.fraBallparks.Controls.Add(Me._optBallpark_11)
		Me.fraBallparks.Controls.Add(Me._optBallpark_10)
		Me.fraBallparks.Controls.Add(Me._optBallpark_9)
		Me.fraBallparks.Controls.Add(Me._optBallpark_8)
		Me.fraBallparks.Controls.Add(Me._optBallpark_7)
		Me.fraBallparks.Controls.Add(Me._optBallpark_6)
		Me.fraBallparks.Controls.Add(Me._optBallpark_5)
		Me.fraBallparks.Controls.Add(Me._optBallpark_4)
		Me.fraBallparks.Controls.Add(Me._optBallpark_3)
		Me.fraBallparks.Controls.Add(Me._optBallpark_2)
		Me.fraBallparks.Controls.Add(Me._optBallpark_1)
		Me.fraBallparks.Controls.Add(Me._optBallpark_0)
		Me.fraBallparks.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBallparks.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBallparks.Location = New System.Drawing.Point(24, 280)
		Me.fraBallparks.Name = "fraBallparks"
		Me.fraBallparks.Padding = New System.Windows.Forms.Padding(0)
		Me.fraBallparks.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBallparks.Size = New System.Drawing.Size(331, 225)
		Me.fraBallparks.TabIndex = 24
		Me.fraBallparks.TabStop = False
		Me.fraBallparks.Text = "Ballparks"
		Me.fraBallparks.Visible = False
		'
		'_optBallpark_29
		'
		Me._optBallpark_29.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_29, CType(29, Short))
		Me._optBallpark_29.Location = New System.Drawing.Point(223, 160)
		Me._optBallpark_29.Name = "_optBallpark_29"
		Me._optBallpark_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_29.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_29.TabIndex = 54
		Me._optBallpark_29.TabStop = True
		Me._optBallpark_29.Text = "Toronto"
		Me._optBallpark_29.UseVisualStyleBackColor = False
		Me._optBallpark_29.Visible = False
		'
		'_optBallpark_28
		'
		Me._optBallpark_28.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_28, CType(28, Short))
		Me._optBallpark_28.Location = New System.Drawing.Point(223, 144)
		Me._optBallpark_28.Name = "_optBallpark_28"
		Me._optBallpark_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_28.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_28.TabIndex = 53
		Me._optBallpark_28.TabStop = True
		Me._optBallpark_28.Text = "Texas"
		Me._optBallpark_28.UseVisualStyleBackColor = False
		Me._optBallpark_28.Visible = False
		'
		'_optBallpark_27
		'
		Me._optBallpark_27.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_27, CType(27, Short))
		Me._optBallpark_27.Location = New System.Drawing.Point(223, 128)
		Me._optBallpark_27.Name = "_optBallpark_27"
		Me._optBallpark_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_27.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_27.TabIndex = 52
		Me._optBallpark_27.TabStop = True
		Me._optBallpark_27.Text = "Tampa Bay"
		Me._optBallpark_27.UseVisualStyleBackColor = False
		Me._optBallpark_27.Visible = False
		'
		'_optBallpark_26
		'
		Me._optBallpark_26.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_26, CType(26, Short))
		Me._optBallpark_26.Location = New System.Drawing.Point(223, 112)
		Me._optBallpark_26.Name = "_optBallpark_26"
		Me._optBallpark_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_26.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_26.TabIndex = 51
		Me._optBallpark_26.TabStop = True
		Me._optBallpark_26.Text = "Seattle"
		Me._optBallpark_26.UseVisualStyleBackColor = False
		Me._optBallpark_26.Visible = False
		'
		'_optBallpark_25
		'
		Me._optBallpark_25.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_25, CType(25, Short))
		Me._optBallpark_25.Location = New System.Drawing.Point(223, 96)
		Me._optBallpark_25.Name = "_optBallpark_25"
		Me._optBallpark_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_25.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_25.TabIndex = 50
		Me._optBallpark_25.TabStop = True
		Me._optBallpark_25.Text = "Oakland"
		Me._optBallpark_25.UseVisualStyleBackColor = False
		Me._optBallpark_25.Visible = False
		'
		'_optBallpark_24
		'
		Me._optBallpark_24.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_24, CType(24, Short))
		Me._optBallpark_24.Location = New System.Drawing.Point(223, 80)
		Me._optBallpark_24.Name = "_optBallpark_24"
		Me._optBallpark_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_24.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_24.TabIndex = 49
		Me._optBallpark_24.TabStop = True
		Me._optBallpark_24.Text = "New York AL"
		Me._optBallpark_24.UseVisualStyleBackColor = False
		Me._optBallpark_24.Visible = False
		'
		'_optBallpark_23
		'
		Me._optBallpark_23.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_23, CType(23, Short))
		Me._optBallpark_23.Location = New System.Drawing.Point(223, 64)
		Me._optBallpark_23.Name = "_optBallpark_23"
		Me._optBallpark_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_23.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_23.TabIndex = 48
		Me._optBallpark_23.TabStop = True
		Me._optBallpark_23.Text = "Minnesota"
		Me._optBallpark_23.UseVisualStyleBackColor = False
		Me._optBallpark_23.Visible = False
		'
		'_optBallpark_22
		'
		Me._optBallpark_22.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_22, CType(22, Short))
		Me._optBallpark_22.Location = New System.Drawing.Point(223, 48)
		Me._optBallpark_22.Name = "_optBallpark_22"
		Me._optBallpark_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_22.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_22.TabIndex = 47
		Me._optBallpark_22.TabStop = True
		Me._optBallpark_22.Text = "Los Angeles AL"
		Me._optBallpark_22.UseVisualStyleBackColor = False
		Me._optBallpark_22.Visible = False
		'
		'_optBallpark_21
		'
		Me._optBallpark_21.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_21, CType(21, Short))
		Me._optBallpark_21.Location = New System.Drawing.Point(223, 32)
		Me._optBallpark_21.Name = "_optBallpark_21"
		Me._optBallpark_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_21.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_21.TabIndex = 46
		Me._optBallpark_21.TabStop = True
		Me._optBallpark_21.Text = "Kansas City"
		Me._optBallpark_21.UseVisualStyleBackColor = False
		Me._optBallpark_21.Visible = False
		'
		'_optBallpark_20
		'
		Me._optBallpark_20.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_20, CType(20, Short))
		Me._optBallpark_20.Location = New System.Drawing.Point(223, 16)
		Me._optBallpark_20.Name = "_optBallpark_20"
		Me._optBallpark_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_20.Size = New System.Drawing.Size(97, 17)
		Me._optBallpark_20.TabIndex = 45
		Me._optBallpark_20.TabStop = True
		Me._optBallpark_20.Text = "Detroit"
		Me._optBallpark_20.UseVisualStyleBackColor = False
		Me._optBallpark_20.Visible = False
		'
		'_optBallpark_19
		'
		Me._optBallpark_19.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_19, CType(19, Short))
		Me._optBallpark_19.Location = New System.Drawing.Point(112, 160)
		Me._optBallpark_19.Name = "_optBallpark_19"
		Me._optBallpark_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_19.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_19.TabIndex = 44
		Me._optBallpark_19.TabStop = True
		Me._optBallpark_19.Text = "Cleveland"
		Me._optBallpark_19.UseVisualStyleBackColor = False
		Me._optBallpark_19.Visible = False
		'
		'_optBallpark_18
		'
		Me._optBallpark_18.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_18, CType(18, Short))
		Me._optBallpark_18.Location = New System.Drawing.Point(112, 144)
		Me._optBallpark_18.Name = "_optBallpark_18"
		Me._optBallpark_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_18.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_18.TabIndex = 43
		Me._optBallpark_18.TabStop = True
		Me._optBallpark_18.Text = "Chicago AL"
		Me._optBallpark_18.UseVisualStyleBackColor = False
		Me._optBallpark_18.Visible = False
		'
		'_optBallpark_17
		'
		Me._optBallpark_17.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_17, CType(17, Short))
		Me._optBallpark_17.Location = New System.Drawing.Point(112, 128)
		Me._optBallpark_17.Name = "_optBallpark_17"
		Me._optBallpark_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_17.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_17.TabIndex = 42
		Me._optBallpark_17.TabStop = True
		Me._optBallpark_17.Text = "Boston"
		Me._optBallpark_17.UseVisualStyleBackColor = False
		Me._optBallpark_17.Visible = False
		'
		'_optBallpark_16
		'
		Me._optBallpark_16.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_16, CType(16, Short))
		Me._optBallpark_16.Location = New System.Drawing.Point(112, 112)
		Me._optBallpark_16.Name = "_optBallpark_16"
		Me._optBallpark_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_16.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_16.TabIndex = 41
		Me._optBallpark_16.TabStop = True
		Me._optBallpark_16.Text = "Baltimore"
		Me._optBallpark_16.UseVisualStyleBackColor = False
		Me._optBallpark_16.Visible = False
		'
		'_optBallpark_15
		'
		Me._optBallpark_15.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_15, CType(15, Short))
		Me._optBallpark_15.Location = New System.Drawing.Point(112, 96)
		Me._optBallpark_15.Name = "_optBallpark_15"
		Me._optBallpark_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_15.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_15.TabIndex = 40
		Me._optBallpark_15.TabStop = True
		Me._optBallpark_15.Text = "St. Louis"
		Me._optBallpark_15.UseVisualStyleBackColor = False
		Me._optBallpark_15.Visible = False
		'
		'_optBallpark_14
		'
		Me._optBallpark_14.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_14, CType(14, Short))
		Me._optBallpark_14.Location = New System.Drawing.Point(112, 80)
		Me._optBallpark_14.Name = "_optBallpark_14"
		Me._optBallpark_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_14.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_14.TabIndex = 39
		Me._optBallpark_14.TabStop = True
		Me._optBallpark_14.Text = "San Francisco"
		Me._optBallpark_14.UseVisualStyleBackColor = False
		Me._optBallpark_14.Visible = False
		'
		'_optBallpark_13
		'
		Me._optBallpark_13.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_13, CType(13, Short))
		Me._optBallpark_13.Location = New System.Drawing.Point(112, 64)
		Me._optBallpark_13.Name = "_optBallpark_13"
		Me._optBallpark_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_13.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_13.TabIndex = 38
		Me._optBallpark_13.TabStop = True
		Me._optBallpark_13.Text = "San Diego"
		Me._optBallpark_13.UseVisualStyleBackColor = False
		Me._optBallpark_13.Visible = False
		'
		'_optBallpark_12
		'
		Me._optBallpark_12.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_12, CType(12, Short))
		Me._optBallpark_12.Location = New System.Drawing.Point(112, 48)
		Me._optBallpark_12.Name = "_optBallpark_12"
		Me._optBallpark_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_12.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_12.TabIndex = 37
		Me._optBallpark_12.TabStop = True
		Me._optBallpark_12.Text = "Pittsburgh"
		Me._optBallpark_12.UseVisualStyleBackColor = False
		Me._optBallpark_12.Visible = False
		'
		'_optBallpark_11
		'
		Me._optBallpark_11.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_11, CType(11, Short))
		Me._optBallpark_11.Location = New System.Drawing.Point(112, 32)
		Me._optBallpark_11.Name = "_optBallpark_11"
		Me._optBallpark_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_11.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_11.TabIndex = 36
		Me._optBallpark_11.TabStop = True
		Me._optBallpark_11.Text = "Philadelphia"
		Me._optBallpark_11.UseVisualStyleBackColor = False
		Me._optBallpark_11.Visible = False
		'
		'_optBallpark_10
		'
		Me._optBallpark_10.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_10, CType(10, Short))
		Me._optBallpark_10.Location = New System.Drawing.Point(112, 16)
		Me._optBallpark_10.Name = "_optBallpark_10"
		Me._optBallpark_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_10.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_10.TabIndex = 35
		Me._optBallpark_10.TabStop = True
		Me._optBallpark_10.Text = "New York NL"
		Me._optBallpark_10.UseVisualStyleBackColor = False
		Me._optBallpark_10.Visible = False
		'
		'_optBallpark_9
		'
		Me._optBallpark_9.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_9, CType(9, Short))
		Me._optBallpark_9.Location = New System.Drawing.Point(8, 160)
		Me._optBallpark_9.Name = "_optBallpark_9"
		Me._optBallpark_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_9.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_9.TabIndex = 34
		Me._optBallpark_9.TabStop = True
		Me._optBallpark_9.Text = "Montreal"
		Me._optBallpark_9.UseVisualStyleBackColor = False
		Me._optBallpark_9.Visible = False
		'
		'_optBallpark_8
		'
		Me._optBallpark_8.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_8, CType(8, Short))
		Me._optBallpark_8.Location = New System.Drawing.Point(8, 144)
		Me._optBallpark_8.Name = "_optBallpark_8"
		Me._optBallpark_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_8.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_8.TabIndex = 33
		Me._optBallpark_8.TabStop = True
		Me._optBallpark_8.Text = "Milwaukee"
		Me._optBallpark_8.UseVisualStyleBackColor = False
		Me._optBallpark_8.Visible = False
		'
		'_optBallpark_7
		'
		Me._optBallpark_7.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_7, CType(7, Short))
		Me._optBallpark_7.Location = New System.Drawing.Point(8, 128)
		Me._optBallpark_7.Name = "_optBallpark_7"
		Me._optBallpark_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_7.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_7.TabIndex = 32
		Me._optBallpark_7.TabStop = True
		Me._optBallpark_7.Text = "Los Angeles NL"
		Me._optBallpark_7.UseVisualStyleBackColor = False
		Me._optBallpark_7.Visible = False
		'
		'_optBallpark_6
		'
		Me._optBallpark_6.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_6, CType(6, Short))
		Me._optBallpark_6.Location = New System.Drawing.Point(8, 112)
		Me._optBallpark_6.Name = "_optBallpark_6"
		Me._optBallpark_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_6.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_6.TabIndex = 31
		Me._optBallpark_6.TabStop = True
		Me._optBallpark_6.Text = "Houston"
		Me._optBallpark_6.UseVisualStyleBackColor = False
		Me._optBallpark_6.Visible = False
		'
		'_optBallpark_5
		'
		Me._optBallpark_5.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_5, CType(5, Short))
		Me._optBallpark_5.Location = New System.Drawing.Point(8, 96)
		Me._optBallpark_5.Name = "_optBallpark_5"
		Me._optBallpark_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_5.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_5.TabIndex = 30
		Me._optBallpark_5.TabStop = True
		Me._optBallpark_5.Text = "Florida"
		Me._optBallpark_5.UseVisualStyleBackColor = False
		Me._optBallpark_5.Visible = False
		'
		'_optBallpark_4
		'
		Me._optBallpark_4.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_4, CType(4, Short))
		Me._optBallpark_4.Location = New System.Drawing.Point(8, 80)
		Me._optBallpark_4.Name = "_optBallpark_4"
		Me._optBallpark_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_4.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_4.TabIndex = 29
		Me._optBallpark_4.TabStop = True
		Me._optBallpark_4.Text = "Colorado"
		Me._optBallpark_4.UseVisualStyleBackColor = False
		Me._optBallpark_4.Visible = False
		'
		'_optBallpark_3
		'
		Me._optBallpark_3.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_3, CType(3, Short))
		Me._optBallpark_3.Location = New System.Drawing.Point(8, 64)
		Me._optBallpark_3.Name = "_optBallpark_3"
		Me._optBallpark_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_3.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_3.TabIndex = 28
		Me._optBallpark_3.TabStop = True
		Me._optBallpark_3.Text = "Cincinnati"
		Me._optBallpark_3.UseVisualStyleBackColor = False
		Me._optBallpark_3.Visible = False
		'
		'_optBallpark_2
		'
		Me._optBallpark_2.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_2, CType(2, Short))
		Me._optBallpark_2.Location = New System.Drawing.Point(8, 48)
		Me._optBallpark_2.Name = "_optBallpark_2"
		Me._optBallpark_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_2.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_2.TabIndex = 27
		Me._optBallpark_2.TabStop = True
		Me._optBallpark_2.Text = "Chicago NL"
		Me._optBallpark_2.UseVisualStyleBackColor = False
		Me._optBallpark_2.Visible = False
		'
		'_optBallpark_1
		'
		Me._optBallpark_1.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_1, CType(1, Short))
		Me._optBallpark_1.Location = New System.Drawing.Point(8, 32)
		Me._optBallpark_1.Name = "_optBallpark_1"
		Me._optBallpark_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_1.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_1.TabIndex = 26
		Me._optBallpark_1.TabStop = True
		Me._optBallpark_1.Text = "Atlanta"
		Me._optBallpark_1.UseVisualStyleBackColor = False
		Me._optBallpark_1.Visible = False
		'
		'_optBallpark_0
		'
		Me._optBallpark_0.BackColor = System.Drawing.SystemColors.Control
		Me._optBallpark_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._optBallpark_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optBallpark_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBallpark.SetIndex(Me._optBallpark_0, CType(0, Short))
		Me._optBallpark_0.Location = New System.Drawing.Point(8, 16)
		Me._optBallpark_0.Name = "_optBallpark_0"
		Me._optBallpark_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optBallpark_0.Size = New System.Drawing.Size(105, 17)
		Me._optBallpark_0.TabIndex = 25
		Me._optBallpark_0.TabStop = True
		Me._optBallpark_0.Text = "Arizona"
		Me._optBallpark_0.UseVisualStyleBackColor = False
		Me._optBallpark_0.Visible = False
		'
		'fraAdjust
		'
		Me.fraAdjust.BackColor = System.Drawing.SystemColors.Control
		Me.fraAdjust.Controls.Add(Me.lblAdjust)
		Me.fraAdjust.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraAdjust.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAdjust.Location = New System.Drawing.Point(24, 336)
		Me.fraAdjust.Name = "fraAdjust"
		Me.fraAdjust.Padding = New System.Windows.Forms.Padding(0)
		Me.fraAdjust.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraAdjust.Size = New System.Drawing.Size(305, 97)
		Me.fraAdjust.TabIndex = 242
		Me.fraAdjust.TabStop = False
		Me.fraAdjust.Text = "Stealing Adjustments"
		Me.fraAdjust.Visible = False
		'
		'lblAdjust
		'
		Me.lblAdjust.BackColor = System.Drawing.SystemColors.Control
		Me.lblAdjust.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAdjust.Font = New System.Drawing.Font("Arial", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAdjust.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAdjust.Location = New System.Drawing.Point(8, 16)
		Me.lblAdjust.Name = "lblAdjust"
		Me.lblAdjust.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAdjust.Size = New System.Drawing.Size(289, 73)
		Me.lblAdjust.TabIndex = 243
		'
		'cmdYear
		'
		Me.cmdYear.BackColor = System.Drawing.SystemColors.Control
		Me.cmdYear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdYear.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdYear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdYear.Location = New System.Drawing.Point(24, 88)
		Me.cmdYear.Name = "cmdYear"
		Me.cmdYear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdYear.Size = New System.Drawing.Size(113, 33)
		Me.cmdYear.TabIndex = 241
		Me.cmdYear.Text = "Select Season"
		Me.cmdYear.UseVisualStyleBackColor = False
		'
		'fraSeasons
		'
		Me.fraSeasons.BackColor = System.Drawing.SystemColors.Control
		Me.fraSeasons.Controls.Add(Me._optYear_53)
		Me.fraSeasons.Controls.Add(Me._optYear_52)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region
End Class
