Partial Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
        '
        'cmdNewInjury
        '
		Me.cmdNewInjury.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNewInjury.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNewInjury.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNewInjury.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNewInjury.Location = New System.Drawing.Point(24, 88)
		Me.cmdNewInjury.Name = "cmdNewInjury"
		Me.cmdNewInjury.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNewInjury.Size = New System.Drawing.Size(113, 33)
		Me.cmdNewInjury.TabIndex = 132
		Me.cmdNewInjury.Text = "New Injury Roll"
		Me.cmdNewInjury.UseVisualStyleBackColor = False
		Me.cmdNewInjury.Visible = False
		'
		'fraTime
		'
		Me.fraTime.BackColor = System.Drawing.SystemColors.Control
		Me.fraTime.Controls.Add(_optTime_0)
		Me.fraTime.Controls.Add(_optTime_1)
		Me.fraTime.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTime.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTime.Location = New System.Drawing.Point(24, 200)
		Me.fraTime.Name = "fraTime"
		Me.fraTime.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTime.Size = New System.Drawing.Size(305, 33)
		Me.fraTime.TabIndex = 126
		Me.fraTime.TabStop = False
		Me.fraTime.Text = "Time"
		Me.fraTime.Visible = False
		_optTime_0.BackColor = System.Drawing.SystemColors.Control
		_optTime_0.Cursor = System.Windows.Forms.Cursors.Default
		_optTime_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optTime_0.ForeColor = System.Drawing.SystemColors.ControlText
		optTime.SetIndex(_optTime_0, CType(0, Short))
		_optTime_0.Location = New System.Drawing.Point(8, 16)
		_optTime_0.Name = "_optTime_0"
		_optTime_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optTime_0.Size = New System.Drawing.Size(113, 13)
		_optTime_0.TabIndex = 128
		_optTime_0.TabStop = True
		_optTime_0.Text = "Day"
		_optTime_0.UseVisualStyleBackColor = False
		_optTime_1.BackColor = System.Drawing.SystemColors.Control
		_optTime_1.Cursor = System.Windows.Forms.Cursors.Default
		_optTime_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optTime_1.ForeColor = System.Drawing.SystemColors.ControlText
		optTime.SetIndex(_optTime_1, CType(1, Short))
		_optTime_1.Location = New System.Drawing.Point(152, 16)
		_optTime_1.Name = "_optTime_1"
		_optTime_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optTime_1.Size = New System.Drawing.Size(65, 13)
		_optTime_1.TabIndex = 127
		_optTime_1.TabStop = True
		_optTime_1.Text = "Night"
		_optTime_1.UseVisualStyleBackColor = False
		'
		'fraMonth
		'
		Me.fraMonth.BackColor = System.Drawing.SystemColors.Control
		Me.fraMonth.Controls.Add(_optMonth_6)
		Me.fraMonth.Controls.Add(_optMonth_3)
		Me.fraMonth.Controls.Add(_optMonth_2)
		Me.fraMonth.Controls.Add(_optMonth_0)
		Me.fraMonth.Controls.Add(_optMonth_1)
		Me.fraMonth.Controls.Add(_optMonth_4)
		Me.fraMonth.Controls.Add(_optMonth_5)
		Me.fraMonth.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMonth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMonth.Location = New System.Drawing.Point(24, 128)
		Me.fraMonth.Name = "fraMonth"
		Me.fraMonth.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMonth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMonth.Size = New System.Drawing.Size(305, 57)
		Me.fraMonth.TabIndex = 121
		Me.fraMonth.TabStop = False
		Me.fraMonth.Text = "Month"
		Me.fraMonth.Visible = False
		_optMonth_6.BackColor = System.Drawing.SystemColors.Control
		_optMonth_6.Cursor = System.Windows.Forms.Cursors.Default
		_optMonth_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optMonth_6.ForeColor = System.Drawing.SystemColors.ControlText
		optMonth.SetIndex(_optMonth_6, CType(6, Short))
		_optMonth_6.Location = New System.Drawing.Point(224, 16)
		_optMonth_6.Name = "_optMonth_6"
		_optMonth_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optMonth_6.Size = New System.Drawing.Size(73, 13)
		_optMonth_6.TabIndex = 131
		_optMonth_6.TabStop = True
		_optMonth_6.Text = "October"
		_optMonth_6.UseVisualStyleBackColor = False
		_optMonth_3.BackColor = System.Drawing.SystemColors.Control
		_optMonth_3.Cursor = System.Windows.Forms.Cursors.Default
		_optMonth_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optMonth_3.ForeColor = System.Drawing.SystemColors.ControlText
		optMonth.SetIndex(_optMonth_3, CType(3, Short))
		_optMonth_3.Location = New System.Drawing.Point(80, 32)
		_optMonth_3.Name = "_optMonth_3"
		_optMonth_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optMonth_3.Size = New System.Drawing.Size(57, 13)
		_optMonth_3.TabIndex = 130
		_optMonth_3.TabStop = True
		_optMonth_3.Text = "July"
		_optMonth_3.UseVisualStyleBackColor = False
		_optMonth_2.BackColor = System.Drawing.SystemColors.Control
		_optMonth_2.Cursor = System.Windows.Forms.Cursors.Default
		_optMonth_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optMonth_2.ForeColor = System.Drawing.SystemColors.ControlText
		optMonth.SetIndex(_optMonth_2, CType(2, Short))
		_optMonth_2.Location = New System.Drawing.Point(80, 16)
		_optMonth_2.Name = "_optMonth_2"
		_optMonth_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optMonth_2.Size = New System.Drawing.Size(57, 13)
		_optMonth_2.TabIndex = 129
		_optMonth_2.TabStop = True
		_optMonth_2.Text = "June"
		_optMonth_2.UseVisualStyleBackColor = False
		_optMonth_0.BackColor = System.Drawing.SystemColors.Control
		_optMonth_0.Cursor = System.Windows.Forms.Cursors.Default
		_optMonth_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optMonth_0.ForeColor = System.Drawing.SystemColors.ControlText
		optMonth.SetIndex(_optMonth_0, CType(0, Short))
		_optMonth_0.Location = New System.Drawing.Point(8, 16)
		_optMonth_0.Name = "_optMonth_0"
		_optMonth_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optMonth_0.Size = New System.Drawing.Size(57, 13)
		_optMonth_0.TabIndex = 125
		_optMonth_0.TabStop = True
		_optMonth_0.Text = "April"
		_optMonth_0.UseVisualStyleBackColor = False
		_optMonth_1.BackColor = System.Drawing.SystemColors.Control
		_optMonth_1.Cursor = System.Windows.Forms.Cursors.Default
		_optMonth_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optMonth_1.ForeColor = System.Drawing.SystemColors.ControlText
		optMonth.SetIndex(_optMonth_1, CType(1, Short))
		_optMonth_1.Location = New System.Drawing.Point(8, 32)
		_optMonth_1.Name = "_optMonth_1"
		_optMonth_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optMonth_1.Size = New System.Drawing.Size(49, 13)
		_optMonth_1.TabIndex = 124
		_optMonth_1.TabStop = True
		_optMonth_1.Text = "May"
		_optMonth_1.UseVisualStyleBackColor = False
		_optMonth_4.BackColor = System.Drawing.SystemColors.Control
		_optMonth_4.Cursor = System.Windows.Forms.Cursors.Default
		_optMonth_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optMonth_4.ForeColor = System.Drawing.SystemColors.ControlText
		optMonth.SetIndex(_optMonth_4, CType(4, Short))
		_optMonth_4.Location = New System.Drawing.Point(152, 16)
		_optMonth_4.Name = "_optMonth_4"
		_optMonth_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optMonth_4.Size = New System.Drawing.Size(65, 13)
		_optMonth_4.TabIndex = 123
		_optMonth_4.TabStop = True
		_optMonth_4.Text = "August"
		_optMonth_4.UseVisualStyleBackColor = False
		_optMonth_5.BackColor = System.Drawing.SystemColors.Control
		_optMonth_5.Cursor = System.Windows.Forms.Cursors.Default
		_optMonth_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optMonth_5.ForeColor = System.Drawing.SystemColors.ControlText
		optMonth.SetIndex(_optMonth_5, CType(5, Short))
		_optMonth_5.Location = New System.Drawing.Point(152, 32)
		_optMonth_5.Name = "_optMonth_5"
		_optMonth_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optMonth_5.Size = New System.Drawing.Size(89, 13)
		_optMonth_5.TabIndex = 122
		_optMonth_5.TabStop = True
		_optMonth_5.Text = "September"
		_optMonth_5.UseVisualStyleBackColor = False
		'
		'cmdWeather
		'
		Me.cmdWeather.BackColor = System.Drawing.SystemColors.Control
		Me.cmdWeather.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWeather.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWeather.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWeather.Location = New System.Drawing.Point(24, 88)
		Me.cmdWeather.Name = "cmdWeather"
		Me.cmdWeather.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWeather.Size = New System.Drawing.Size(113, 33)
		Me.cmdWeather.TabIndex = 120
		Me.cmdWeather.Text = "Roll Dice"
		Me.cmdWeather.UseVisualStyleBackColor = False
		Me.cmdWeather.Visible = False
		'
		'fraError
		'
		Me.fraError.BackColor = System.Drawing.SystemColors.Control
		Me.fraError.Controls.Add(_chkError_1)
		Me.fraError.Controls.Add(_chkError_0)
		Me.fraError.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraError.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraError.Location = New System.Drawing.Point(361, 288)
		Me.fraError.Name = "fraError"
		Me.fraError.Padding = New System.Windows.Forms.Padding(0)
		Me.fraError.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraError.Size = New System.Drawing.Size(105, 41)
		Me.fraError.TabIndex = 117
		Me.fraError.TabStop = False
		Me.fraError.Text = "Adjustments"
		Me.fraError.Visible = False
		_chkError_1.BackColor = System.Drawing.SystemColors.Control
		_chkError_1.Cursor = System.Windows.Forms.Cursors.Default
		_chkError_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_chkError_1.ForeColor = System.Drawing.SystemColors.ControlText
		chkError.SetIndex(_chkError_1, CType(1, Short))
		_chkError_1.Location = New System.Drawing.Point(56, 16)
		_chkError_1.Name = "_chkError_1"
		_chkError_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_chkError_1.Size = New System.Drawing.Size(41, 17)
		_chkError_1.TabIndex = 119
		_chkError_1.Text = "In"
		_chkError_1.UseVisualStyleBackColor = False
		_chkError_0.BackColor = System.Drawing.SystemColors.Control
		_chkError_0.Cursor = System.Windows.Forms.Cursors.Default
		_chkError_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_chkError_0.ForeColor = System.Drawing.SystemColors.ControlText
		chkError.SetIndex(_chkError_0, CType(0, Short))
		_chkError_0.Location = New System.Drawing.Point(8, 16)
		_chkError_0.Name = "_chkError_0"
		_chkError_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_chkError_0.Size = New System.Drawing.Size(41, 17)
		_chkError_0.TabIndex = 118
		_chkError_0.Text = "Cold"
		_chkError_0.UseVisualStyleBackColor = False
		'
		'fraCrazyPlay
		'
		Me.fraCrazyPlay.BackColor = System.Drawing.SystemColors.Control
		Me.fraCrazyPlay.Controls.Add(_optError_19)
		Me.fraCrazyPlay.Controls.Add(_optError_18)
		Me.fraCrazyPlay.Controls.Add(_optError_17)
		Me.fraCrazyPlay.Controls.Add(_optError_16)
		Me.fraCrazyPlay.Controls.Add(_optError_15)
		Me.fraCrazyPlay.Controls.Add(_optError_14)
		Me.fraCrazyPlay.Controls.Add(_optError_13)
		Me.fraCrazyPlay.Controls.Add(_optError_12)
		Me.fraCrazyPlay.Controls.Add(_optError_11)
		Me.fraCrazyPlay.Controls.Add(_optError_10)
		Me.fraCrazyPlay.Controls.Add(_optError_9)
		Me.fraCrazyPlay.Controls.Add(_optError_8)
		Me.fraCrazyPlay.Controls.Add(_optError_7)
		Me.fraCrazyPlay.Controls.Add(_optError_6)
		Me.fraCrazyPlay.Controls.Add(_optError_5)
		Me.fraCrazyPlay.Controls.Add(_optError_4)
		Me.fraCrazyPlay.Controls.Add(_optError_3)
		Me.fraCrazyPlay.Controls.Add(_optError_2)
		Me.fraCrazyPlay.Controls.Add(_optError_1)
		Me.fraCrazyPlay.Controls.Add(_optError_0)
		Me.fraCrazyPlay.Controls.Add(lblCrazyPlay)
		Me.fraCrazyPlay.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraCrazyPlay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraCrazyPlay.Location = New System.Drawing.Point(24, 128)
		Me.fraCrazyPlay.Name = "fraCrazyPlay"
		Me.fraCrazyPlay.Padding = New System.Windows.Forms.Padding(0)
		Me.fraCrazyPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraCrazyPlay.Size = New System.Drawing.Size(305, 337)
		Me.fraCrazyPlay.TabIndex = 80
		Me.fraCrazyPlay.TabStop = False
		Me.fraCrazyPlay.Text = "Crazy Play Result"
		Me.fraCrazyPlay.Visible = False
		_optError_19.BackColor = System.Drawing.SystemColors.Control
		_optError_19.Cursor = System.Windows.Forms.Cursors.Default
		_optError_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_19.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_19, CType(19, Short))
		_optError_19.Location = New System.Drawing.Point(158, 80)
		_optError_19.Name = "_optError_19"
		_optError_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_19.Size = New System.Drawing.Size(49, 17)
		_optError_19.TabIndex = 116
		_optError_19.TabStop = True
		_optError_19.Text = "1"
		_optError_19.UseVisualStyleBackColor = False
		_optError_19.Visible = False
		_optError_18.BackColor = System.Drawing.SystemColors.Control
		_optError_18.Cursor = System.Windows.Forms.Cursors.Default
		_optError_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_18.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_18, CType(18, Short))
		_optError_18.Location = New System.Drawing.Point(158, 64)
		_optError_18.Name = "_optError_18"
		_optError_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_18.Size = New System.Drawing.Size(49, 17)
		_optError_18.TabIndex = 115
		_optError_18.TabStop = True
		_optError_18.Text = "2"
		_optError_18.UseVisualStyleBackColor = False
		_optError_18.Visible = False
		_optError_17.BackColor = System.Drawing.SystemColors.Control
		_optError_17.Cursor = System.Windows.Forms.Cursors.Default
		_optError_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_17.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_17, CType(17, Short))
		_optError_17.Location = New System.Drawing.Point(158, 48)
		_optError_17.Name = "_optError_17"
		_optError_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_17.Size = New System.Drawing.Size(49, 17)
		_optError_17.TabIndex = 114
		_optError_17.TabStop = True
		_optError_17.Text = "3"
		_optError_17.UseVisualStyleBackColor = False
		_optError_17.Visible = False
		_optError_16.BackColor = System.Drawing.SystemColors.Control
		_optError_16.Cursor = System.Windows.Forms.Cursors.Default
		_optError_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_16.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_16, CType(16, Short))
		_optError_16.Location = New System.Drawing.Point(158, 32)
		_optError_16.Name = "_optError_16"
		_optError_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_16.Size = New System.Drawing.Size(49, 17)
		_optError_16.TabIndex = 113
		_optError_16.TabStop = True
		_optError_16.Text = "4"
		_optError_16.UseVisualStyleBackColor = False
		_optError_16.Visible = False
		_optError_15.BackColor = System.Drawing.SystemColors.Control
		_optError_15.Cursor = System.Windows.Forms.Cursors.Default
		_optError_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_15.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_15, CType(15, Short))
		_optError_15.Location = New System.Drawing.Point(158, 16)
		_optError_15.Name = "_optError_15"
		_optError_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_15.Size = New System.Drawing.Size(49, 17)
		_optError_15.TabIndex = 112
		_optError_15.TabStop = True
		_optError_15.Text = "5"
		_optError_15.UseVisualStyleBackColor = False
		_optError_15.Visible = False
		_optError_14.BackColor = System.Drawing.SystemColors.Control
		_optError_14.Cursor = System.Windows.Forms.Cursors.Default
		_optError_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_14.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_14, CType(14, Short))
		_optError_14.Location = New System.Drawing.Point(108, 80)
		_optError_14.Name = "_optError_14"
		_optError_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_14.Size = New System.Drawing.Size(49, 17)
		_optError_14.TabIndex = 111
		_optError_14.TabStop = True
		_optError_14.Text = "6"
		_optError_14.UseVisualStyleBackColor = False
		_optError_14.Visible = False
		_optError_13.BackColor = System.Drawing.SystemColors.Control
		_optError_13.Cursor = System.Windows.Forms.Cursors.Default
		_optError_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_13.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_13, CType(13, Short))
		_optError_13.Location = New System.Drawing.Point(108, 64)
		_optError_13.Name = "_optError_13"
		_optError_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_13.Size = New System.Drawing.Size(49, 17)
		_optError_13.TabIndex = 110
		_optError_13.TabStop = True
		_optError_13.Text = "7"
		_optError_13.UseVisualStyleBackColor = False
		_optError_13.Visible = False
		_optError_12.BackColor = System.Drawing.SystemColors.Control
		_optError_12.Cursor = System.Windows.Forms.Cursors.Default
		_optError_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_12.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_12, CType(12, Short))
		_optError_12.Location = New System.Drawing.Point(108, 48)
		_optError_12.Name = "_optError_12"
		_optError_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_12.Size = New System.Drawing.Size(49, 17)
		_optError_12.TabIndex = 109
		_optError_12.TabStop = True
		_optError_12.Text = "8"
		_optError_12.UseVisualStyleBackColor = False
		_optError_12.Visible = False
		_optError_11.BackColor = System.Drawing.SystemColors.Control
		_optError_11.Cursor = System.Windows.Forms.Cursors.Default
		_optError_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_11.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_11, CType(11, Short))
		_optError_11.Location = New System.Drawing.Point(108, 32)
		_optError_11.Name = "_optError_11"
		_optError_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_11.Size = New System.Drawing.Size(49, 17)
		_optError_11.TabIndex = 108
		_optError_11.TabStop = True
		_optError_11.Text = "9"
		_optError_11.UseVisualStyleBackColor = False
		_optError_11.Visible = False
		_optError_10.BackColor = System.Drawing.SystemColors.Control
		_optError_10.Cursor = System.Windows.Forms.Cursors.Default
		_optError_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_10.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_10, CType(10, Short))
		_optError_10.Location = New System.Drawing.Point(108, 16)
		_optError_10.Name = "_optError_10"
		_optError_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_10.Size = New System.Drawing.Size(49, 17)
		_optError_10.TabIndex = 107
		_optError_10.TabStop = True
		_optError_10.Text = "10"
		_optError_10.UseVisualStyleBackColor = False
		_optError_10.Visible = False
		_optError_9.BackColor = System.Drawing.SystemColors.Control
		_optError_9.Cursor = System.Windows.Forms.Cursors.Default
		_optError_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_9.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_9, CType(9, Short))
		_optError_9.Location = New System.Drawing.Point(58, 80)
		_optError_9.Name = "_optError_9"
		_optError_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_9.Size = New System.Drawing.Size(49, 17)
		_optError_9.TabIndex = 106
		_optError_9.TabStop = True
		_optError_9.Text = "11"
		_optError_9.UseVisualStyleBackColor = False
		_optError_9.Visible = False
		_optError_8.BackColor = System.Drawing.SystemColors.Control
		_optError_8.Cursor = System.Windows.Forms.Cursors.Default
		_optError_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_8.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_8, CType(8, Short))
		_optError_8.Location = New System.Drawing.Point(58, 64)
		_optError_8.Name = "_optError_8"
		_optError_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_8.Size = New System.Drawing.Size(49, 17)
		_optError_8.TabIndex = 105
		_optError_8.TabStop = True
		_optError_8.Text = "12"
		_optError_8.UseVisualStyleBackColor = False
		_optError_8.Visible = False
		_optError_7.BackColor = System.Drawing.SystemColors.Control
		_optError_7.Cursor = System.Windows.Forms.Cursors.Default
		_optError_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_7.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_7, CType(7, Short))
		_optError_7.Location = New System.Drawing.Point(58, 48)
		_optError_7.Name = "_optError_7"
		_optError_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_7.Size = New System.Drawing.Size(49, 17)
		_optError_7.TabIndex = 104
		_optError_7.TabStop = True
		_optError_7.Text = "13"
		_optError_7.UseVisualStyleBackColor = False
		_optError_7.Visible = False
		_optError_6.BackColor = System.Drawing.SystemColors.Control
		_optError_6.Cursor = System.Windows.Forms.Cursors.Default
		_optError_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_6.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_6, CType(6, Short))
		_optError_6.Location = New System.Drawing.Point(58, 32)
		_optError_6.Name = "_optError_6"
		_optError_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_6.Size = New System.Drawing.Size(49, 17)
		_optError_6.TabIndex = 103
		_optError_6.TabStop = True
		_optError_6.Text = "14"
		_optError_6.UseVisualStyleBackColor = False
		_optError_6.Visible = False
		_optError_5.BackColor = System.Drawing.SystemColors.Control
		_optError_5.Cursor = System.Windows.Forms.Cursors.Default
		_optError_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_5.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_5, CType(5, Short))
		_optError_5.Location = New System.Drawing.Point(58, 16)
		_optError_5.Name = "_optError_5"
		_optError_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_5.Size = New System.Drawing.Size(49, 17)
		_optError_5.TabIndex = 102
		_optError_5.TabStop = True
		_optError_5.Text = "15"
		_optError_5.UseVisualStyleBackColor = False
		_optError_5.Visible = False
		_optError_4.BackColor = System.Drawing.SystemColors.Control
		_optError_4.Cursor = System.Windows.Forms.Cursors.Default
		_optError_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_4.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_4, CType(4, Short))
		_optError_4.Location = New System.Drawing.Point(8, 80)
		_optError_4.Name = "_optError_4"
		_optError_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_4.Size = New System.Drawing.Size(49, 17)
		_optError_4.TabIndex = 101
		_optError_4.TabStop = True
		_optError_4.Text = "16"
		_optError_4.UseVisualStyleBackColor = False
		_optError_4.Visible = False
		_optError_3.BackColor = System.Drawing.SystemColors.Control
		_optError_3.Cursor = System.Windows.Forms.Cursors.Default
		_optError_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_3.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_3, CType(3, Short))
		_optError_3.Location = New System.Drawing.Point(8, 64)
		_optError_3.Name = "_optError_3"
		_optError_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_3.Size = New System.Drawing.Size(49, 17)
		_optError_3.TabIndex = 100
		_optError_3.TabStop = True
		_optError_3.Text = "17"
		_optError_3.UseVisualStyleBackColor = False
		_optError_3.Visible = False
		_optError_2.BackColor = System.Drawing.SystemColors.Control
		_optError_2.Cursor = System.Windows.Forms.Cursors.Default
		_optError_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_2.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_2, CType(2, Short))
		_optError_2.Location = New System.Drawing.Point(8, 48)
		_optError_2.Name = "_optError_2"
		_optError_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_2.Size = New System.Drawing.Size(49, 17)
		_optError_2.TabIndex = 99
		_optError_2.TabStop = True
		_optError_2.Text = "18"
		_optError_2.UseVisualStyleBackColor = False
		_optError_2.Visible = False
		_optError_1.BackColor = System.Drawing.SystemColors.Control
		_optError_1.Cursor = System.Windows.Forms.Cursors.Default
		_optError_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_1.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_1, CType(1, Short))
		_optError_1.Location = New System.Drawing.Point(8, 32)
		_optError_1.Name = "_optError_1"
		_optError_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_1.Size = New System.Drawing.Size(49, 17)
		_optError_1.TabIndex = 98
		_optError_1.TabStop = True
		_optError_1.Text = "19"
		_optError_1.UseVisualStyleBackColor = False
		_optError_1.Visible = False
		_optError_0.BackColor = System.Drawing.SystemColors.Control
		_optError_0.Cursor = System.Windows.Forms.Cursors.Default
		_optError_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optError_0.ForeColor = System.Drawing.SystemColors.ControlText
		optError.SetIndex(_optError_0, CType(0, Short))
		_optError_0.Location = New System.Drawing.Point(8, 16)
		_optError_0.Name = "_optError_0"
		_optError_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optError_0.Size = New System.Drawing.Size(49, 17)
		_optError_0.TabIndex = 97
		_optError_0.TabStop = True
		_optError_0.Text = "20"
		_optError_0.UseVisualStyleBackColor = False
		_optError_0.Visible = False
		lblCrazyPlay.BackColor = System.Drawing.SystemColors.Control
		lblCrazyPlay.Cursor = System.Windows.Forms.Cursors.Default
		lblCrazyPlay.Font = New System.Drawing.Font("Arial", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblCrazyPlay.ForeColor = System.Drawing.SystemColors.ControlText
		lblCrazyPlay.Location = New System.Drawing.Point(8, 16)
		lblCrazyPlay.Name = "lblCrazyPlay"
		lblCrazyPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblCrazyPlay.Size = New System.Drawing.Size(289, 313)
		lblCrazyPlay.TabIndex = 81
		'
		'cmdError
		'
		Me.cmdError.BackColor = System.Drawing.SystemColors.Control
		Me.cmdError.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdError.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdError.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdError.Location = New System.Drawing.Point(24, 88)
		Me.cmdError.Name = "cmdError"
		Me.cmdError.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdError.Size = New System.Drawing.Size(113, 33)
		Me.cmdError.TabIndex = 96
		Me.cmdError.Text = "Roll Dice"
		Me.cmdError.UseVisualStyleBackColor = False
		Me.cmdError.Visible = False
		'
		'fraClutch
		'
		Me.fraClutch.BackColor = System.Drawing.SystemColors.Control
		Me.fraClutch.Controls.Add(chkTired)
		Me.fraClutch.Controls.Add(_optClutch_3)
		Me.fraClutch.Controls.Add(_optClutch_2)
		Me.fraClutch.Controls.Add(_optClutch_1)
		Me.fraClutch.Controls.Add(_optClutch_0)
		Me.fraClutch.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraClutch.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraClutch.Location = New System.Drawing.Point(457, 328)
		Me.fraClutch.Name = "fraClutch"
		Me.fraClutch.Padding = New System.Windows.Forms.Padding(0)
		Me.fraClutch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraClutch.Size = New System.Drawing.Size(89, 105)
		Me.fraClutch.TabIndex = 91
		Me.fraClutch.TabStop = False
		Me.fraClutch.Text = "Clutch"
		Me.fraClutch.Visible = False
		chkTired.BackColor = System.Drawing.SystemColors.Control
		chkTired.Cursor = System.Windows.Forms.Cursors.Default
		chkTired.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkTired.ForeColor = System.Drawing.SystemColors.ControlText
		chkTired.Location = New System.Drawing.Point(8, 80)
		chkTired.Name = "chkTired"
		chkTired.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkTired.Size = New System.Drawing.Size(73, 17)
		chkTired.TabIndex = 196
		chkTired.Text = "Tired?"
		chkTired.UseVisualStyleBackColor = False
		chkTired.Visible = False
		_optClutch_3.BackColor = System.Drawing.SystemColors.Control
		_optClutch_3.Cursor = System.Windows.Forms.Cursors.Default
		_optClutch_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optClutch_3.ForeColor = System.Drawing.SystemColors.ControlText
		optClutch.SetIndex(_optClutch_3, CType(3, Short))
		_optClutch_3.Location = New System.Drawing.Point(8, 64)
		_optClutch_3.Name = "_optClutch_3"
		_optClutch_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optClutch_3.Size = New System.Drawing.Size(65, 17)
		_optClutch_3.TabIndex = 95
		_optClutch_3.TabStop = True
		_optClutch_3.Text = "Neither"
		_optClutch_3.UseVisualStyleBackColor = False
		_optClutch_2.BackColor = System.Drawing.SystemColors.Control
		_optClutch_2.Cursor = System.Windows.Forms.Cursors.Default
		_optClutch_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optClutch_2.ForeColor = System.Drawing.SystemColors.ControlText
		optClutch.SetIndex(_optClutch_2, CType(2, Short))
		_optClutch_2.Location = New System.Drawing.Point(8, 48)
		_optClutch_2.Name = "_optClutch_2"
		_optClutch_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optClutch_2.Size = New System.Drawing.Size(65, 17)
		_optClutch_2.TabIndex = 94
		_optClutch_2.TabStop = True
		_optClutch_2.Text = "Both"
		_optClutch_2.UseVisualStyleBackColor = False
		_optClutch_1.BackColor = System.Drawing.SystemColors.Control
		_optClutch_1.Cursor = System.Windows.Forms.Cursors.Default
		_optClutch_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optClutch_1.ForeColor = System.Drawing.SystemColors.ControlText
		optClutch.SetIndex(_optClutch_1, CType(1, Short))
		_optClutch_1.Location = New System.Drawing.Point(8, 32)
		_optClutch_1.Name = "_optClutch_1"
		_optClutch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optClutch_1.Size = New System.Drawing.Size(65, 17)
		_optClutch_1.TabIndex = 93
		_optClutch_1.TabStop = True
		_optClutch_1.Text = "Hitter"
		_optClutch_1.UseVisualStyleBackColor = False
		_optClutch_0.BackColor = System.Drawing.SystemColors.Control
		_optClutch_0.Cursor = System.Windows.Forms.Cursors.Default
		_optClutch_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optClutch_0.ForeColor = System.Drawing.SystemColors.ControlText
		optClutch.SetIndex(_optClutch_0, CType(0, Short))
		_optClutch_0.Location = New System.Drawing.Point(8, 16)
		_optClutch_0.Name = "_optClutch_0"
		_optClutch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optClutch_0.Size = New System.Drawing.Size(65, 17)
		_optClutch_0.TabIndex = 92
		_optClutch_0.TabStop = True
		_optClutch_0.Text = "Pitcher"
		_optClutch_0.UseVisualStyleBackColor = False
		'
		'fraWind
		'
		Me.fraWind.BackColor = System.Drawing.SystemColors.Control
		Me.fraWind.Controls.Add(_optWind_4)
		Me.fraWind.Controls.Add(_optWind_3)
		Me.fraWind.Controls.Add(_optWind_2)
		Me.fraWind.Controls.Add(_optWind_1)
		Me.fraWind.Controls.Add(_optWind_0)
		Me.fraWind.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraWind.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraWind.Location = New System.Drawing.Point(361, 328)
		Me.fraWind.Name = "fraWind"
		Me.fraWind.Padding = New System.Windows.Forms.Padding(0)
		Me.fraWind.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraWind.Size = New System.Drawing.Size(89, 105)
		Me.fraWind.TabIndex = 85
		Me.fraWind.TabStop = False
		Me.fraWind.Text = "Wind"
		Me.fraWind.Visible = False
		_optWind_4.BackColor = System.Drawing.SystemColors.Control
		_optWind_4.Cursor = System.Windows.Forms.Cursors.Default
		_optWind_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optWind_4.ForeColor = System.Drawing.SystemColors.ControlText
		optWind.SetIndex(_optWind_4, CType(4, Short))
		_optWind_4.Location = New System.Drawing.Point(8, 80)
		_optWind_4.Name = "_optWind_4"
		_optWind_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optWind_4.Size = New System.Drawing.Size(73, 17)
		_optWind_4.TabIndex = 90
		_optWind_4.TabStop = True
		_optWind_4.Text = "Cross R-L"
		_optWind_4.UseVisualStyleBackColor = False
		_optWind_3.BackColor = System.Drawing.SystemColors.Control
		_optWind_3.Cursor = System.Windows.Forms.Cursors.Default
		_optWind_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optWind_3.ForeColor = System.Drawing.SystemColors.ControlText
		optWind.SetIndex(_optWind_3, CType(3, Short))
		_optWind_3.Location = New System.Drawing.Point(8, 64)
		_optWind_3.Name = "_optWind_3"
		_optWind_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optWind_3.Size = New System.Drawing.Size(73, 17)
		_optWind_3.TabIndex = 89
		_optWind_3.TabStop = True
		_optWind_3.Text = "Cross L-R"
		_optWind_3.UseVisualStyleBackColor = False
		_optWind_2.BackColor = System.Drawing.SystemColors.Control
		_optWind_2.Cursor = System.Windows.Forms.Cursors.Default
		_optWind_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optWind_2.ForeColor = System.Drawing.SystemColors.ControlText
		optWind.SetIndex(_optWind_2, CType(2, Short))
		_optWind_2.Location = New System.Drawing.Point(8, 48)
		_optWind_2.Name = "_optWind_2"
		_optWind_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optWind_2.Size = New System.Drawing.Size(73, 17)
		_optWind_2.TabIndex = 88
		_optWind_2.TabStop = True
		_optWind_2.Text = "Wind Out"
		_optWind_2.UseVisualStyleBackColor = False
		_optWind_1.BackColor = System.Drawing.SystemColors.Control
		_optWind_1.Cursor = System.Windows.Forms.Cursors.Default
		_optWind_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optWind_1.ForeColor = System.Drawing.SystemColors.ControlText
		optWind.SetIndex(_optWind_1, CType(1, Short))
		_optWind_1.Location = New System.Drawing.Point(8, 32)
		_optWind_1.Name = "_optWind_1"
		_optWind_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optWind_1.Size = New System.Drawing.Size(65, 17)
		_optWind_1.TabIndex = 87
		_optWind_1.TabStop = True
		_optWind_1.Text = "Wind In"
		_optWind_1.UseVisualStyleBackColor = False
		_optWind_0.BackColor = System.Drawing.SystemColors.Control
		_optWind_0.Cursor = System.Windows.Forms.Cursors.Default
		_optWind_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optWind_0.ForeColor = System.Drawing.SystemColors.ControlText
		optWind.SetIndex(_optWind_0, CType(0, Short))
		_optWind_0.Location = New System.Drawing.Point(8, 16)
		_optWind_0.Name = "_optWind_0"
		_optWind_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optWind_0.Size = New System.Drawing.Size(73, 17)
		_optWind_0.TabIndex = 86
		_optWind_0.TabStop = True
		_optWind_0.Text = "No Wind"
		_optWind_0.UseVisualStyleBackColor = False
		'
		'cmdDeep
		'
		Me.cmdDeep.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDeep.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDeep.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDeep.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDeep.Location = New System.Drawing.Point(24, 88)
		Me.cmdDeep.Name = "cmdDeep"
		Me.cmdDeep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDeep.Size = New System.Drawing.Size(113, 33)
		Me.cmdDeep.TabIndex = 84
		Me.cmdDeep.Text = "Roll Dice"
		Me.cmdDeep.UseVisualStyleBackColor = False
		Me.cmdDeep.Visible = False
		'
		'_cmdChart_13
		'
		Me._cmdChart_13.BackColor = System.Drawing.SystemColors.Control
		Me._cmdChart_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdChart_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdChart_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdChart.SetIndex(Me._cmdChart_13, CType(13, Short))
		Me._cmdChart_13.Location = New System.Drawing.Point(120, 376)
		Me._cmdChart_13.Name = "_cmdChart_13"
		Me._cmdChart_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdChart_13.Size = New System.Drawing.Size(89, 33)
		Me._cmdChart_13.TabIndex = 83
		Me._cmdChart_13.Text = "Balk"
		Me._cmdChart_13.UseVisualStyleBackColor = False
		'
		'cmdCrazyPlay
		'
		Me.cmdCrazyPlay.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCrazyPlay.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCrazyPlay.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCrazyPlay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCrazyPlay.Location = New System.Drawing.Point(24, 88)
		Me.cmdCrazyPlay.Name = "cmdCrazyPlay"
		Me.cmdCrazyPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCrazyPlay.Size = New System.Drawing.Size(113, 33)
		Me.cmdCrazyPlay.TabIndex = 79
		Me.cmdCrazyPlay.Text = "Roll Dice"
		Me.cmdCrazyPlay.UseVisualStyleBackColor = False
		Me.cmdCrazyPlay.Visible = False
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Location = New System.Drawing.Point(24, 521)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(113, 41)
		Me.cmdCancel.TabIndex = 78
		Me.cmdCancel.Text = "&Cancel"
		Me.cmdCancel.UseVisualStyleBackColor = False
		'
		'cmdExit
		'
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(143, 521)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(113, 41)
		Me.cmdExit.TabIndex = 66
		Me.cmdExit.Text = "E&xit"
		Me.cmdExit.UseVisualStyleBackColor = False
		'
		'cmdRollBunt
		'
		Me.cmdRollBunt.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRollBunt.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRollBunt.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRollBunt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRollBunt.Location = New System.Drawing.Point(24, 88)
		Me.cmdRollBunt.Name = "cmdRollBunt"
		Me.cmdRollBunt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRollBunt.Size = New System.Drawing.Size(113, 33)
		Me.cmdRollBunt.TabIndex = 64
		Me.cmdRollBunt.Text = "Roll Dice"
		Me.cmdRollBunt.UseVisualStyleBackColor = False
		Me.cmdRollBunt.Visible = False
		'
		'fraSurface
		'
		Me.fraSurface.BackColor = System.Drawing.SystemColors.Control
		Me.fraSurface.Controls.Add(_optSurface_1)
		Me.fraSurface.Controls.Add(_optSurface_0)
		Me.fraSurface.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSurface.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSurface.Location = New System.Drawing.Point(24, 200)
		Me.fraSurface.Name = "fraSurface"
		Me.fraSurface.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSurface.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSurface.Size = New System.Drawing.Size(305, 41)
		Me.fraSurface.TabIndex = 61
		Me.fraSurface.TabStop = False
		Me.fraSurface.Text = "Playing Field"
		Me.fraSurface.Visible = False
		_optSurface_1.BackColor = System.Drawing.SystemColors.Control
		_optSurface_1.Cursor = System.Windows.Forms.Cursors.Default
		_optSurface_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optSurface_1.ForeColor = System.Drawing.SystemColors.ControlText
		optSurface.SetIndex(_optSurface_1, CType(1, Short))
		_optSurface_1.Location = New System.Drawing.Point(104, 16)
		_optSurface_1.Name = "_optSurface_1"
		_optSurface_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optSurface_1.Size = New System.Drawing.Size(97, 17)
		_optSurface_1.TabIndex = 63
		_optSurface_1.TabStop = True
		_optSurface_1.Text = "Turf"
		_optSurface_1.UseVisualStyleBackColor = False
		_optSurface_0.BackColor = System.Drawing.SystemColors.Control
		_optSurface_0.Cursor = System.Windows.Forms.Cursors.Default
		_optSurface_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_optSurface_0.ForeColor = System.Drawing.SystemColors.ControlText
		optSurface.SetIndex(_optSurface_0, CType(0, Short))
		_optSurface_0.Location = New System.Drawing.Point(8, 16)
		_optSurface_0.Name = "_optSurface_0"
		_optSurface_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_optSurface_0.Size = New System.Drawing.Size(97, 17)
		_optSurface_0.TabIndex = 62
		_optSurface_0.TabStop = True
		_optSurface_0.Text = "Grass"
		_optSurface_0.UseVisualStyleBackColor = False
		'
		'cmdRollBPE
		'
		Me.cmdRollBPE.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRollBPE.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRollBPE.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRollBPE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRollBPE.Location = New System.Drawing.Point(24, 88)
		Me.cmdRollBPE.Name = "cmdRollBPE"
		Me.cmdRollBPE.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region 
End Class
