Partial Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me.fraSeasons.Controls.Add(_optYear_51)
		Me.fraSeasons.Controls.Add(_optYear_50)
		Me.fraSeasons.Controls.Add(_optYear_49)
		Me.fraSeasons.Controls.Add(_optYear_48)
		Me.fraSeasons.Controls.Add(_optYear_47)
		Me.fraSeasons.Controls.Add(_optYear_46)
		Me.fraSeasons.Controls.Add(_optYear_45)
		Me.fraSeasons.Controls.Add(_optYear_44)
		Me.fraSeasons.Controls.Add(_optYear_43)
		Me.fraSeasons.Controls.Add(_optYear_42)
		Me.fraSeasons.Controls.Add(_optYear_41)
		Me.fraSeasons.Controls.Add(_optYear_40)
		Me.fraSeasons.Controls.Add(_optYear_39)
		Me.fraSeasons.Controls.Add(_optYear_38)
		Me.fraSeasons.Controls.Add(_optYear_37)
		Me.fraSeasons.Controls.Add(_optYear_36)
		Me.fraSeasons.Controls.Add(_optYear_35)
		Me.fraSeasons.Controls.Add(_optYear_34)
		Me.fraSeasons.Controls.Add(_optYear_33)
		Me.fraSeasons.Controls.Add(_optYear_32)
		Me.fraSeasons.Controls.Add(_optYear_31)
		Me.fraSeasons.Controls.Add(_optYear_30)
		Me.fraSeasons.Controls.Add(_optYear_29)
		Me.fraSeasons.Controls.Add(_optYear_28)
		Me.fraSeasons.Controls.Add(_optYear_27)
		Me.fraSeasons.Controls.Add(_optYear_26)
		Me.fraSeasons.Controls.Add(_optYear_25)
		Me.fraSeasons.Controls.Add(_optYear_24)
		Me.fraSeasons.Controls.Add(_optYear_23)
		Me.fraSeasons.Controls.Add(_optYear_22)
		Me.fraSeasons.Controls.Add(_optYear_21)
		Me.fraSeasons.Controls.Add(_optYear_20)
		Me.fraSeasons.Controls.Add(_optYear_19)
		Me.fraSeasons.Controls.Add(_optYear_18)
		Me.fraSeasons.Controls.Add(_optYear_17)
		Me.fraSeasons.Controls.Add(_optYear_16)
		Me.fraSeasons.Controls.Add(_optYear_15)
		Me.fraSeasons.Controls.Add(_optYear_14)
		Me.fraSeasons.Controls.Add(_optYear_13)
		Me.fraSeasons.Controls.Add(_optYear_12)
		Me.fraSeasons.Controls.Add(_optYear_11)
		Me.fraSeasons.Controls.Add(_optYear_10)
		Me.fraSeasons.Controls.Add(_optYear_9)
		Me.fraSeasons.Controls.Add(_optYear_8)
		Me.fraSeasons.Controls.Add(_optYear_7)
		Me.fraSeasons.Controls.Add(_optYear_6)
		Me.fraSeasons.Controls.Add(_optYear_5)
		Me.fraSeasons.Controls.Add(_optYear_4)
		Me.fraSeasons.Controls.Add(_optYear_3)
		Me.fraSeasons.Controls.Add(_optYear_2)
		Me.fraSeasons.Controls.Add(_optYear_1)
		Me.fraSeasons.Controls.Add(_optYear_0)
		Me.fraSeasons.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSeasons.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSeasons.Location = New System.Drawing.Point(24, 120)
		Me.fraSeasons.Name = "fraSeasons"
		Me.fraSeasons.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSeasons.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSeasons.Size = New System.Drawing.Size(305, 313)
		Me.fraSeasons.TabIndex = 204
		Me.fraSeasons.TabStop = False
		Me.fraSeasons.Text = "Seasons"
		Me._optYear_53.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_53.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_53, CType(53, Short))
		Me._optYear_53.Location = New System.Drawing.Point(200, 288)
		Me._optYear_53.Name = "_optYear_53"
		Me._optYear_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_53.Size = New System.Drawing.Size(65, 17)
		Me._optYear_53.TabIndex = 263
		Me._optYear_53.TabStop = True
		Me._optYear_53.Text = "2025"
		Me._optYear_53.UseVisualStyleBackColor = False
		Me._optYear_52.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_52.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_52, CType(52, Short))
		Me._optYear_52.Location = New System.Drawing.Point(200, 272)
		Me._optYear_52.Name = "_optYear_52"
		Me._optYear_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_52.Size = New System.Drawing.Size(65, 17)
		Me._optYear_52.TabIndex = 262
		Me._optYear_52.TabStop = True
		Me._optYear_52.Text = "2024"
		Me._optYear_52.UseVisualStyleBackColor = False
		Me._optYear_51.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_51.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_51, CType(51, Short))
		Me._optYear_51.Location = New System.Drawing.Point(200, 256)
		Me._optYear_51.Name = "_optYear_51"
		Me._optYear_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_51.Size = New System.Drawing.Size(65, 17)
		Me._optYear_51.TabIndex = 261
		Me._optYear_51.TabStop = True
		Me._optYear_51.Text = "2023"
		Me._optYear_51.UseVisualStyleBackColor = False
		Me._optYear_50.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_50.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_50, CType(50, Short))
		Me._optYear_50.Location = New System.Drawing.Point(200, 240)
		Me._optYear_50.Name = "_optYear_50"
		Me._optYear_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_50.Size = New System.Drawing.Size(65, 17)
		Me._optYear_50.TabIndex = 260
		Me._optYear_50.TabStop = True
		Me._optYear_50.Text = "2022"
		Me._optYear_50.UseVisualStyleBackColor = False
		Me._optYear_49.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_49.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_49, CType(49, Short))
		Me._optYear_49.Location = New System.Drawing.Point(200, 224)
		Me._optYear_49.Name = "_optYear_49"
		Me._optYear_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_49.Size = New System.Drawing.Size(65, 17)
		Me._optYear_49.TabIndex = 259
		Me._optYear_49.TabStop = True
		Me._optYear_49.Text = "2021"
		Me._optYear_49.UseVisualStyleBackColor = False
		Me._optYear_48.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_48.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_48, CType(48, Short))
		Me._optYear_48.Location = New System.Drawing.Point(200, 208)
		Me._optYear_48.Name = "_optYear_48"
		Me._optYear_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_48.Size = New System.Drawing.Size(65, 17)
		Me._optYear_48.TabIndex = 258
		Me._optYear_48.TabStop = True
		Me._optYear_48.Text = "2020"
		Me._optYear_48.UseVisualStyleBackColor = False
		Me._optYear_47.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_47.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_47, CType(47, Short))
		Me._optYear_47.Location = New System.Drawing.Point(200, 192)
		Me._optYear_47.Name = "_optYear_47"
		Me._optYear_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_47.Size = New System.Drawing.Size(65, 17)
		Me._optYear_47.TabIndex = 256
		Me._optYear_47.TabStop = True
		Me._optYear_47.Text = "2019"
		Me._optYear_47.UseVisualStyleBackColor = False
		Me._optYear_46.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_46.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_46, CType(46, Short))
		Me._optYear_46.Location = New System.Drawing.Point(200, 176)
		Me._optYear_46.Name = "_optYear_46"
		Me._optYear_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_46.Size = New System.Drawing.Size(65, 17)
		Me._optYear_46.TabIndex = 255
		Me._optYear_46.TabStop = True
		Me._optYear_46.Text = "2018"
		Me._optYear_46.UseVisualStyleBackColor = False
		Me._optYear_45.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_45.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_45, CType(45, Short))
		Me._optYear_45.Location = New System.Drawing.Point(200, 160)
		Me._optYear_45.Name = "_optYear_45"
		Me._optYear_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_45.Size = New System.Drawing.Size(65, 17)
		Me._optYear_45.TabIndex = 254
		Me._optYear_45.TabStop = True
		Me._optYear_45.Text = "2017"
		Me._optYear_45.UseVisualStyleBackColor = False
		Me._optYear_44.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_44.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_44, CType(44, Short))
		Me._optYear_44.Location = New System.Drawing.Point(223, 145)
		Me._optYear_44.Name = "_optYear_44"
		Me._optYear_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_44.Size = New System.Drawing.Size(65, 17)
		Me._optYear_44.TabIndex = 253
		Me._optYear_44.TabStop = True
		Me._optYear_44.Text = "2016"
		Me._optYear_44.UseVisualStyleBackColor = False
		Me._optYear_43.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_43.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_43, CType(43, Short))
		Me._optYear_43.Location = New System.Drawing.Point(223, 129)
		Me._optYear_43.Name = "_optYear_43"
		Me._optYear_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_43.Size = New System.Drawing.Size(65, 17)
		Me._optYear_43.TabIndex = 252
		Me._optYear_43.TabStop = True
		Me._optYear_43.Text = "2015"
		Me._optYear_43.UseVisualStyleBackColor = False
		Me._optYear_42.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_42.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_42, CType(42, Short))
		Me._optYear_42.Location = New System.Drawing.Point(223, 113)
		Me._optYear_42.Name = "_optYear_42"
		Me._optYear_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_42.Size = New System.Drawing.Size(65, 17)
		Me._optYear_42.TabIndex = 251
		Me._optYear_42.TabStop = True
		Me._optYear_42.Text = "2014"
		Me._optYear_42.UseVisualStyleBackColor = False
		Me._optYear_41.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_41.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_41, CType(41, Short))
		Me._optYear_41.Location = New System.Drawing.Point(223, 97)
		Me._optYear_41.Name = "_optYear_41"
		Me._optYear_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_41.Size = New System.Drawing.Size(65, 17)
		Me._optYear_41.TabIndex = 250
		Me._optYear_41.TabStop = True
		Me._optYear_41.Text = "2013"
		Me._optYear_41.UseVisualStyleBackColor = False
		Me._optYear_40.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_40.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_40, CType(40, Short))
		Me._optYear_40.Location = New System.Drawing.Point(223, 81)
		Me._optYear_40.Name = "_optYear_40"
		Me._optYear_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_40.Size = New System.Drawing.Size(65, 17)
		Me._optYear_40.TabIndex = 248
		Me._optYear_40.TabStop = True
		Me._optYear_40.Text = "2012"
		Me._optYear_40.UseVisualStyleBackColor = False
		Me._optYear_39.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_39.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_39, CType(39, Short))
		Me._optYear_39.Location = New System.Drawing.Point(223, 65)
		Me._optYear_39.Name = "_optYear_39"
		Me._optYear_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_39.Size = New System.Drawing.Size(65, 17)
		Me._optYear_39.TabIndex = 247
		Me._optYear_39.TabStop = True
		Me._optYear_39.Text = "2011"
		Me._optYear_39.UseVisualStyleBackColor = False
		Me._optYear_38.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_38.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_38, CType(38, Short))
		Me._optYear_38.Location = New System.Drawing.Point(223, 49)
		Me._optYear_38.Name = "_optYear_38"
		Me._optYear_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_38.Size = New System.Drawing.Size(65, 17)
		Me._optYear_38.TabIndex = 246
		Me._optYear_38.TabStop = True
		Me._optYear_38.Text = "2010"
		Me._optYear_38.UseVisualStyleBackColor = False
		Me._optYear_37.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_37.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_37, CType(37, Short))
		Me._optYear_37.Location = New System.Drawing.Point(223, 33)
		Me._optYear_37.Name = "_optYear_37"
		Me._optYear_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_37.Size = New System.Drawing.Size(65, 17)
		Me._optYear_37.TabIndex = 245
		Me._optYear_37.TabStop = True
		Me._optYear_37.Text = "2009"
		Me._optYear_37.UseVisualStyleBackColor = False
		Me._optYear_36.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_36.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_36, CType(36, Short))
		Me._optYear_36.Location = New System.Drawing.Point(223, 17)
		Me._optYear_36.Name = "_optYear_36"
		Me._optYear_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_36.Size = New System.Drawing.Size(65, 17)
		Me._optYear_36.TabIndex = 244
		Me._optYear_36.TabStop = True
		Me._optYear_36.Text = "2008"
		Me._optYear_36.UseVisualStyleBackColor = False
		Me._optYear_35.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_35, CType(35, Short))
		Me._optYear_35.Location = New System.Drawing.Point(104, 288)
		Me._optYear_35.Name = "_optYear_35"
		Me._optYear_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_35.Size = New System.Drawing.Size(65, 17)
		Me._optYear_35.TabIndex = 240
		Me._optYear_35.TabStop = True
		Me._optYear_35.Text = "2007"
		Me._optYear_35.UseVisualStyleBackColor = False
		Me._optYear_34.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_34.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_34, CType(34, Short))
		Me._optYear_34.Location = New System.Drawing.Point(104, 272)
		Me._optYear_34.Name = "_optYear_34"
		Me._optYear_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_34.Size = New System.Drawing.Size(65, 17)
		Me._optYear_34.TabIndex = 239
		Me._optYear_34.TabStop = True
		Me._optYear_34.Text = "2006"
		Me._optYear_34.UseVisualStyleBackColor = False
		Me._optYear_33.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_33, CType(33, Short))
		Me._optYear_33.Location = New System.Drawing.Point(104, 256)
		Me._optYear_33.Name = "_optYear_33"
		Me._optYear_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_33.Size = New System.Drawing.Size(65, 17)
		Me._optYear_33.TabIndex = 238
		Me._optYear_33.TabStop = True
		Me._optYear_33.Text = "2005"
		Me._optYear_33.UseVisualStyleBackColor = False
		Me._optYear_32.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_32, CType(32, Short))
		Me._optYear_32.Location = New System.Drawing.Point(104, 240)
		Me._optYear_32.Name = "_optYear_32"
		Me._optYear_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_32.Size = New System.Drawing.Size(65, 17)
		Me._optYear_32.TabIndex = 237
		Me._optYear_32.TabStop = True
		Me._optYear_32.Text = "2004"
		Me._optYear_32.UseVisualStyleBackColor = False
		Me._optYear_31.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_31, CType(31, Short))
		Me._optYear_31.Location = New System.Drawing.Point(104, 224)
		Me._optYear_31.Name = "_optYear_31"
		Me._optYear_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_31.Size = New System.Drawing.Size(65, 17)
		Me._optYear_31.TabIndex = 236
		Me._optYear_31.TabStop = True
		Me._optYear_31.Text = "2003"
		Me._optYear_31.UseVisualStyleBackColor = False
		Me._optYear_30.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_30, CType(30, Short))
		Me._optYear_30.Location = New System.Drawing.Point(104, 208)
		Me._optYear_30.Name = "_optYear_30"
		Me._optYear_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_30.Size = New System.Drawing.Size(65, 17)
		Me._optYear_30.TabIndex = 235
		Me._optYear_30.TabStop = True
		Me._optYear_30.Text = "2002"
		Me._optYear_30.UseVisualStyleBackColor = False
		Me._optYear_29.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_29, CType(29, Short))
		Me._optYear_29.Location = New System.Drawing.Point(104, 192)
		Me._optYear_29.Name = "_optYear_29"
		Me._optYear_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_29.Size = New System.Drawing.Size(65, 17)
		Me._optYear_29.TabIndex = 234
		Me._optYear_29.TabStop = True
		Me._optYear_29.Text = "2001"
		Me._optYear_29.UseVisualStyleBackColor = False
		Me._optYear_28.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_28, CType(28, Short))
		Me._optYear_28.Location = New System.Drawing.Point(104, 176)
		Me._optYear_28.Name = "_optYear_28"
		Me._optYear_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_28.Size = New System.Drawing.Size(65, 17)
		Me._optYear_28.TabIndex = 233
		Me._optYear_28.TabStop = True
		Me._optYear_28.Text = "2000"
		Me._optYear_28.UseVisualStyleBackColor = False
		Me._optYear_27.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_27, CType(27, Short))
		Me._optYear_27.Location = New System.Drawing.Point(104, 160)
		Me._optYear_27.Name = "_optYear_27"
		Me._optYear_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_27.Size = New System.Drawing.Size(65, 17)
		Me._optYear_27.TabIndex = 232
		Me._optYear_27.TabStop = True
		Me._optYear_27.Text = "1999"
		Me._optYear_27.UseVisualStyleBackColor = False
		Me._optYear_26.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_26, CType(26, Short))
		Me._optYear_26.Location = New System.Drawing.Point(123, 145)
		Me._optYear_26.Name = "_optYear_26"
		Me._optYear_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_26.Size = New System.Drawing.Size(65, 17)
		Me._optYear_26.TabIndex = 231
		Me._optYear_26.TabStop = True
		Me._optYear_26.Text = "1998"
		Me._optYear_26.UseVisualStyleBackColor = False
		Me._optYear_25.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_25, CType(25, Short))
		Me._optYear_25.Location = New System.Drawing.Point(123, 129)
		Me._optYear_25.Name = "_optYear_25"
		Me._optYear_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_25.Size = New System.Drawing.Size(65, 17)
		Me._optYear_25.TabIndex = 230
		Me._optYear_25.TabStop = True
		Me._optYear_25.Text = "1997"
		Me._optYear_25.UseVisualStyleBackColor = False
		Me._optYear_24.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_24, CType(24, Short))
		Me._optYear_24.Location = New System.Drawing.Point(123, 113)
		Me._optYear_24.Name = "_optYear_24"
		Me._optYear_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_24.Size = New System.Drawing.Size(65, 17)
		Me._optYear_24.TabIndex = 229
		Me._optYear_24.TabStop = True
		Me._optYear_24.Text = "1996"
		Me._optYear_24.UseVisualStyleBackColor = False
		Me._optYear_23.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_23, CType(23, Short))
		Me._optYear_23.Location = New System.Drawing.Point(123, 97)
		Me._optYear_23.Name = "_optYear_23"
		Me._optYear_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_23.Size = New System.Drawing.Size(65, 17)
		Me._optYear_23.TabIndex = 228
		Me._optYear_23.TabStop = True
		Me._optYear_23.Text = "1995"
		Me._optYear_23.UseVisualStyleBackColor = False
		Me._optYear_22.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_22, CType(22, Short))
		Me._optYear_22.Location = New System.Drawing.Point(123, 81)
		Me._optYear_22.Name = "_optYear_22"
		Me._optYear_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_22.Size = New System.Drawing.Size(65, 17)
		Me._optYear_22.TabIndex = 227
		Me._optYear_22.TabStop = True
		Me._optYear_22.Text = "1994"
		Me._optYear_22.UseVisualStyleBackColor = False
		Me._optYear_21.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_21, CType(21, Short))
		Me._optYear_21.Location = New System.Drawing.Point(123, 65)
		Me._optYear_21.Name = "_optYear_21"
		Me._optYear_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_21.Size = New System.Drawing.Size(65, 17)
		Me._optYear_21.TabIndex = 226
		Me._optYear_21.TabStop = True
		Me._optYear_21.Text = "1993"
		Me._optYear_21.UseVisualStyleBackColor = False
		Me._optYear_20.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_20, CType(20, Short))
		Me._optYear_20.Location = New System.Drawing.Point(123, 49)
		Me._optYear_20.Name = "_optYear_20"
		Me._optYear_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_20.Size = New System.Drawing.Size(65, 17)
		Me._optYear_20.TabIndex = 225
		Me._optYear_20.TabStop = True
		Me._optYear_20.Text = "1992"
		Me._optYear_20.UseVisualStyleBackColor = False
		Me._optYear_19.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_19, CType(19, Short))
		Me._optYear_19.Location = New System.Drawing.Point(123, 33)
		Me._optYear_19.Name = "_optYear_19"
		Me._optYear_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_19.Size = New System.Drawing.Size(65, 17)
		Me._optYear_19.TabIndex = 224
		Me._optYear_19.TabStop = True
		Me._optYear_19.Text = "1991"
		Me._optYear_19.UseVisualStyleBackColor = False
		Me._optYear_18.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_18, CType(18, Short))
		Me._optYear_18.Location = New System.Drawing.Point(123, 17)
		Me._optYear_18.Name = "_optYear_18"
		Me._optYear_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_18.Size = New System.Drawing.Size(65, 17)
		Me._optYear_18.TabIndex = 223
		Me._optYear_18.TabStop = True
		Me._optYear_18.Text = "1990"
		Me._optYear_18.UseVisualStyleBackColor = False
		Me._optYear_17.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_17, CType(17, Short))
		Me._optYear_17.Location = New System.Drawing.Point(8, 288)
		Me._optYear_17.Name = "_optYear_17"
		Me._optYear_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_17.Size = New System.Drawing.Size(65, 17)
		Me._optYear_17.TabIndex = 222
		Me._optYear_17.TabStop = True
		Me._optYear_17.Text = "1989"
		Me._optYear_17.UseVisualStyleBackColor = False
		Me._optYear_16.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_16, CType(16, Short))
		Me._optYear_16.Location = New System.Drawing.Point(8, 272)
		Me._optYear_16.Name = "_optYear_16"
		Me._optYear_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_16.Size = New System.Drawing.Size(65, 17)
		Me._optYear_16.TabIndex = 221
		Me._optYear_16.TabStop = True
		Me._optYear_16.Text = "1988"
		Me._optYear_16.UseVisualStyleBackColor = False
		Me._optYear_15.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_15, CType(15, Short))
		Me._optYear_15.Location = New System.Drawing.Point(8, 256)
		Me._optYear_15.Name = "_optYear_15"
		Me._optYear_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_15.Size = New System.Drawing.Size(65, 17)
		Me._optYear_15.TabIndex = 220
		Me._optYear_15.TabStop = True
		Me._optYear_15.Text = "1987"
		Me._optYear_15.UseVisualStyleBackColor = False
		Me._optYear_14.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_14, CType(14, Short))
		Me._optYear_14.Location = New System.Drawing.Point(8, 240)
		Me._optYear_14.Name = "_optYear_14"
		Me._optYear_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_14.Size = New System.Drawing.Size(65, 17)
		Me._optYear_14.TabIndex = 219
		Me._optYear_14.TabStop = True
		Me._optYear_14.Text = "1986"
		Me._optYear_14.UseVisualStyleBackColor = False
		Me._optYear_13.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_13, CType(13, Short))
		Me._optYear_13.Location = New System.Drawing.Point(8, 224)
		Me._optYear_13.Name = "_optYear_13"
		Me._optYear_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_13.Size = New System.Drawing.Size(65, 17)
		Me._optYear_13.TabIndex = 218
		Me._optYear_13.TabStop = True
		Me._optYear_13.Text = "1985"
		Me._optYear_13.UseVisualStyleBackColor = False
		Me._optYear_12.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_12, CType(12, Short))
		Me._optYear_12.Location = New System.Drawing.Point(8, 208)
		Me._optYear_12.Name = "_optYear_12"
		Me._optYear_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_12.Size = New System.Drawing.Size(65, 17)
		Me._optYear_12.TabIndex = 217
		Me._optYear_12.TabStop = True
		Me._optYear_12.Text = "1984"
		Me._optYear_12.UseVisualStyleBackColor = False
		Me._optYear_11.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_11, CType(11, Short))
		Me._optYear_11.Location = New System.Drawing.Point(8, 192)
		Me._optYear_11.Name = "_optYear_11"
		Me._optYear_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_11.Size = New System.Drawing.Size(65, 17)
		Me._optYear_11.TabIndex = 216
		Me._optYear_11.TabStop = True
		Me._optYear_11.Text = "1983"
		Me._optYear_11.UseVisualStyleBackColor = False
		Me._optYear_10.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_10, CType(10, Short))
		Me._optYear_10.Location = New System.Drawing.Point(8, 176)
		Me._optYear_10.Name = "_optYear_10"
		Me._optYear_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_10.Size = New System.Drawing.Size(65, 17)
		Me._optYear_10.TabIndex = 215
		Me._optYear_10.TabStop = True
		Me._optYear_10.Text = "1982"
		Me._optYear_10.UseVisualStyleBackColor = False
		Me._optYear_9.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_9, CType(9, Short))
		Me._optYear_9.Location = New System.Drawing.Point(8, 160)
		Me._optYear_9.Name = "_optYear_9"
		Me._optYear_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_9.Size = New System.Drawing.Size(65, 17)
		Me._optYear_9.TabIndex = 214
		Me._optYear_9.TabStop = True
		Me._optYear_9.Text = "1981"
		Me._optYear_9.UseVisualStyleBackColor = False
		Me._optYear_8.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_8, CType(8, Short))
		Me._optYear_8.Location = New System.Drawing.Point(8, 144)
		Me._optYear_8.Name = "_optYear_8"
		Me._optYear_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_8.Size = New System.Drawing.Size(65, 17)
		Me._optYear_8.TabIndex = 213
		Me._optYear_8.TabStop = True
		Me._optYear_8.Text = "1980"
		Me._optYear_8.UseVisualStyleBackColor = False
		Me._optYear_7.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_7, CType(7, Short))
		Me._optYear_7.Location = New System.Drawing.Point(8, 128)
		Me._optYear_7.Name = "_optYear_7"
		Me._optYear_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_7.Size = New System.Drawing.Size(65, 17)
		Me._optYear_7.TabIndex = 212
		Me._optYear_7.TabStop = True
		Me._optYear_7.Text = "1979"
		Me._optYear_7.UseVisualStyleBackColor = False
		Me._optYear_6.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_6, CType(6, Short))
		Me._optYear_6.Location = New System.Drawing.Point(8, 112)
		Me._optYear_6.Name = "_optYear_6"
		Me._optYear_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_6.Size = New System.Drawing.Size(65, 17)
		Me._optYear_6.TabIndex = 211
		Me._optYear_6.TabStop = True
		Me._optYear_6.Text = "1978"
		Me._optYear_6.UseVisualStyleBackColor = False
		Me._optYear_5.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_5, CType(5, Short))
		Me._optYear_5.Location = New System.Drawing.Point(8, 96)
		Me._optYear_5.Name = "_optYear_5"
		Me._optYear_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_5.Size = New System.Drawing.Size(65, 17)
		Me._optYear_5.TabIndex = 210
		Me._optYear_5.TabStop = True
		Me._optYear_5.Text = "1977"
		Me._optYear_5.UseVisualStyleBackColor = False
		Me._optYear_4.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_4, CType(4, Short))
		Me._optYear_4.Location = New System.Drawing.Point(8, 80)
		Me._optYear_4.Name = "_optYear_4"
		Me._optYear_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_4.Size = New System.Drawing.Size(65, 17)
		Me._optYear_4.TabIndex = 209
		Me._optYear_4.TabStop = True
		Me._optYear_4.Text = "1976"
		Me._optYear_4.UseVisualStyleBackColor = False
		Me._optYear_3.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_3, CType(3, Short))
		Me._optYear_3.Location = New System.Drawing.Point(8, 64)
		Me._optYear_3.Name = "_optYear_3"
		Me._optYear_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_3.Size = New System.Drawing.Size(65, 17)
		Me._optYear_3.TabIndex = 208
		Me._optYear_3.TabStop = True
		Me._optYear_3.Text = "1975"
		Me._optYear_3.UseVisualStyleBackColor = False
		Me._optYear_2.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_2, CType(2, Short))
		Me._optYear_2.Location = New System.Drawing.Point(8, 48)
		Me._optYear_2.Name = "_optYear_2"
		Me._optYear_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_2.Size = New System.Drawing.Size(65, 17)
		Me._optYear_2.TabIndex = 207
		Me._optYear_2.TabStop = True
		Me._optYear_2.Text = "1974"
		Me._optYear_2.UseVisualStyleBackColor = False
		Me._optYear_1.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_1, CType(1, Short))
		Me._optYear_1.Location = New System.Drawing.Point(8, 32)
		Me._optYear_1.Name = "_optYear_1"
		Me._optYear_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_1.Size = New System.Drawing.Size(65, 17)
		Me._optYear_1.TabIndex = 206
		Me._optYear_1.TabStop = True
		Me._optYear_1.Text = "1973"
		Me._optYear_1.UseVisualStyleBackColor = False
		Me._optYear_0.BackColor = System.Drawing.SystemColors.Control
		Me._optYear_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYear_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYear_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYear.SetIndex(Me._optYear_0, CType(0, Short))
		Me._optYear_0.Location = New System.Drawing.Point(8, 16)
		Me._optYear_0.Name = "_optYear_0"
		Me._optYear_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYear_0.Size = New System.Drawing.Size(65, 17)
		Me._optYear_0.TabIndex = 205
		Me._optYear_0.TabStop = True
		Me._optYear_0.Text = "1972"
		Me._optYear_0.UseVisualStyleBackColor = False
		Me.fraLocation.BackColor = System.Drawing.SystemColors.Control
		Me.fraLocation.Controls.Add(_optLocation_4)
		Me.fraLocation.Controls.Add(_optLocation_3)
		Me.fraLocation.Controls.Add(_optLocation_2)
		Me.fraLocation.Controls.Add(_optLocation_1)
		Me.fraLocation.Controls.Add(_optLocation_0)
		Me.fraLocation.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraLocation.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraLocation.Location = New System.Drawing.Point(24, 376)
		Me.fraLocation.Name = "fraLocation"
		Me.fraLocation.Padding = New System.Windows.Forms.Padding(0)
		Me.fraLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraLocation.Size = New System.Drawing.Size(305, 57)
		Me.fraLocation.TabIndex = 198
		Me.fraLocation.TabStop = False
		Me.fraLocation.Text = "Location"
		Me.fraLocation.Visible = False
		Me._optLocation_4.BackColor = System.Drawing.SystemColors.Control
		Me._optLocation_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optLocation_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optLocation_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLocation.SetIndex(Me._optLocation_4, CType(4, Short))
		Me._optLocation_4.Location = New System.Drawing.Point(200, 16)
		Me._optLocation_4.Name = "_optLocation_4"
		Me._optLocation_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optLocation_4.Size = New System.Drawing.Size(73, 17)
		Me._optLocation_4.TabIndex = 203
		Me._optLocation_4.TabStop = True
		Me._optLocation_4.Text = "Shortstop"
		Me._optLocation_4.UseVisualStyleBackColor = False
		Me._optLocation_3.BackColor = System.Drawing.SystemColors.Control
		Me._optLocation_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optLocation_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optLocation_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLocation.SetIndex(Me._optLocation_3, CType(3, Short))
		Me._optLocation_3.Location = New System.Drawing.Point(104, 32)
		Me._optLocation_3.Name = "_optLocation_3"
		Me._optLocation_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optLocation_3.Size = New System.Drawing.Size(73, 17)
		Me._optLocation_3.TabIndex = 202
		Me._optLocation_3.TabStop = True
		Me._optLocation_3.Text = "Third Base"
		Me._optLocation_3.UseVisualStyleBackColor = False
		Me._optLocation_2.BackColor = System.Drawing.SystemColors.Control
		Me._optLocation_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optLocation_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optLocation_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLocation.SetIndex(Me._optLocation_2, CType(2, Short))
		Me._optLocation_2.Location = New System.Drawing.Point(104, 16)
		Me._optLocation_2.Name = "_optLocation_2"
		Me._optLocation_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optLocation_2.Size = New System.Drawing.Size(89, 17)
		Me._optLocation_2.TabIndex = 201
		Me._optLocation_2.TabStop = True
		Me._optLocation_2.Text = "Second Base"
		Me._optLocation_2.UseVisualStyleBackColor = False
		Me._optLocation_1.BackColor = System.Drawing.SystemColors.Control
		Me._optLocation_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optLocation_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
