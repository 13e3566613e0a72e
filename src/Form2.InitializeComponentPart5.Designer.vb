Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.cmdRollBPE.Size = New System.Drawing.Size(113, 33)
        Me.cmdRollBPE.TabIndex = 23
        Me.cmdRollBPE.Text = "Roll Dice"
        Me.cmdRollBPE.UseVisualStyleBackColor = False
        Me.cmdRollBPE.Visible = False
        Me._OptBatting_3.BackColor = System.Drawing.SystemColors.Control
        Me._OptBatting_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptBatting_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OptBatting_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBatting.SetIndex(Me._OptBatting_3, CType(3, Short))
        Me._OptBatting_3.Location = New System.Drawing.Point(449, 472)
        Me._OptBatting_3.Name = "_OptBatting_3"
        Me._OptBatting_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptBatting_3.Size = New System.Drawing.Size(89, 33)
        Me._OptBatting_3.TabIndex = 22
        Me._OptBatting_3.TabStop = True
        Me._OptBatting_3.Text = "RP"
        Me._OptBatting_3.UseVisualStyleBackColor = False
        Me._OptBatting_3.Visible = False
        Me._OptBatting_2.BackColor = System.Drawing.SystemColors.Control
        Me._OptBatting_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptBatting_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OptBatting_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBatting.SetIndex(Me._OptBatting_2, CType(2, Short))
        Me._OptBatting_2.Location = New System.Drawing.Point(449, 432)
        Me._OptBatting_2.Name = "_OptBatting_2"
        Me._OptBatting_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptBatting_2.Size = New System.Drawing.Size(89, 33)
        Me._OptBatting_2.TabIndex = 21
        Me._OptBatting_2.TabStop = True
        Me._OptBatting_2.Text = "RSP"
        Me._OptBatting_2.UseVisualStyleBackColor = False
        Me._OptBatting_2.Visible = False
        Me._OptBatting_1.BackColor = System.Drawing.SystemColors.Control
        Me._OptBatting_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptBatting_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OptBatting_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBatting.SetIndex(Me._OptBatting_1, CType(1, Short))
        Me._OptBatting_1.Location = New System.Drawing.Point(361, 472)
        Me._OptBatting_1.Name = "_OptBatting_1"
        Me._OptBatting_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptBatting_1.Size = New System.Drawing.Size(73, 33)
        Me._OptBatting_1.TabIndex = 20
        Me._OptBatting_1.TabStop = True
        Me._OptBatting_1.Text = "LP"
        Me._OptBatting_1.UseVisualStyleBackColor = False
        Me._OptBatting_1.Visible = False
        Me._OptBatting_0.BackColor = System.Drawing.SystemColors.Control
        Me._OptBatting_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptBatting_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OptBatting_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptBatting.SetIndex(Me._OptBatting_0, CType(0, Short))
        Me._OptBatting_0.Location = New System.Drawing.Point(361, 432)
        Me._OptBatting_0.Name = "_OptBatting_0"
        Me._OptBatting_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptBatting_0.Size = New System.Drawing.Size(73, 33)
        Me._OptBatting_0.TabIndex = 19
        Me._OptBatting_0.TabStop = True
        Me._OptBatting_0.Text = "LSP"
        Me._OptBatting_0.UseVisualStyleBackColor = False
        Me._OptBatting_0.Visible = False
        Me._cmdChart_12.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_12, CType(12, Short))
        Me._cmdChart_12.Location = New System.Drawing.Point(120, 344)
        Me._cmdChart_12.Name = "_cmdChart_12"
        Me._cmdChart_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_12.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_12.TabIndex = 18
        Me._cmdChart_12.Text = "WP / PB / Foul?"
        Me._cmdChart_12.UseVisualStyleBackColor = False
        Me._cmdChart_11.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_11, CType(11, Short))
        Me._cmdChart_11.Location = New System.Drawing.Point(120, 312)
        Me._cmdChart_11.Name = "_cmdChart_11"
        Me._cmdChart_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_11.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_11.TabIndex = 17
        Me._cmdChart_11.Text = "Weather"
        Me._cmdChart_11.UseVisualStyleBackColor = False
        Me._cmdChart_10.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_10, CType(10, Short))
        Me._cmdChart_10.Location = New System.Drawing.Point(120, 280)
        Me._cmdChart_10.Name = "_cmdChart_10"
        Me._cmdChart_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_10.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_10.TabIndex = 16
        Me._cmdChart_10.Text = "Steal"
        Me._cmdChart_10.UseVisualStyleBackColor = False
        Me._cmdChart_9.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_9, CType(9, Short))
        Me._cmdChart_9.Location = New System.Drawing.Point(120, 248)
        Me._cmdChart_9.Name = "_cmdChart_9"
        Me._cmdChart_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_9.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_9.TabIndex = 15
        Me._cmdChart_9.Text = "Sending Runners?"
        Me._cmdChart_9.UseVisualStyleBackColor = False
        Me._cmdChart_8.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_8, CType(8, Short))
        Me._cmdChart_8.Location = New System.Drawing.Point(120, 216)
        Me._cmdChart_8.Name = "_cmdChart_8"
        Me._cmdChart_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_8.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_8.TabIndex = 14
        Me._cmdChart_8.Text = "Range - Outfield"
        Me._cmdChart_8.UseVisualStyleBackColor = False
        Me._cmdChart_7.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_7, CType(7, Short))
        Me._cmdChart_7.Location = New System.Drawing.Point(120, 184)
        Me._cmdChart_7.Name = "_cmdChart_7"
        Me._cmdChart_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_7.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_7.TabIndex = 13
        Me._cmdChart_7.Text = "Jump"
        Me._cmdChart_7.UseVisualStyleBackColor = False
        Me._cmdChart_5.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_5, CType(5, Short))
        Me._cmdChart_5.Location = New System.Drawing.Point(24, 344)
        Me._cmdChart_5.Name = "_cmdChart_5"
        Me._cmdChart_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_5.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_5.TabIndex = 11
        Me._cmdChart_5.Text = "Range - Infield"
        Me._cmdChart_5.UseVisualStyleBackColor = False
        Me._cmdChart_4.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_4, CType(4, Short))
        Me._cmdChart_4.Location = New System.Drawing.Point(24, 312)
        Me._cmdChart_4.Name = "_cmdChart_4"
        Me._cmdChart_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_4.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_4.TabIndex = 10
        Me._cmdChart_4.Text = "Error"
        Me._cmdChart_4.UseVisualStyleBackColor = False
        Me._cmdChart_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_3, CType(3, Short))
        Me._cmdChart_3.Location = New System.Drawing.Point(24, 280)
        Me._cmdChart_3.Name = "_cmdChart_3"
        Me._cmdChart_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_3.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_3.TabIndex = 9
        Me._cmdChart_3.Text = "Deep!"
        Me._cmdChart_3.UseVisualStyleBackColor = False
        Me._cmdChart_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_2, CType(2, Short))
        Me._cmdChart_2.Location = New System.Drawing.Point(24, 248)
        Me._cmdChart_2.Name = "_cmdChart_2"
        Me._cmdChart_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_2.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_2.TabIndex = 8
        Me._cmdChart_2.Text = "Crazy Play!"
        Me._cmdChart_2.UseVisualStyleBackColor = False
        Me._cmdChart_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_1, CType(1, Short))
        Me._cmdChart_1.Location = New System.Drawing.Point(24, 216)
        Me._cmdChart_1.Name = "_cmdChart_1"
        Me._cmdChart_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_1.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_1.TabIndex = 7
        Me._cmdChart_1.Text = "Bunt"
        Me._cmdChart_1.UseVisualStyleBackColor = False
        Me._cmdChart_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdChart_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdChart_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdChart_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChart.SetIndex(Me._cmdChart_0, CType(0, Short))
        Me._cmdChart_0.Location = New System.Drawing.Point(24, 184)
        Me._cmdChart_0.Name = "_cmdChart_0"
        Me._cmdChart_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdChart_0.Size = New System.Drawing.Size(89, 33)
        Me._cmdChart_0.TabIndex = 6
        Me._cmdChart_0.Text = "BPE"
        Me._cmdChart_0.UseVisualStyleBackColor = False
        Me.cmdThree.BackColor = System.Drawing.SystemColors.Control
        Me.cmdThree.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdThree.Font = New System.Drawing.Font("Arial", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdThree.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdThree.Location = New System.Drawing.Point(24, 88)
        Me.cmdThree.Name = "cmdThree"
        Me.cmdThree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdThree.Size = New System.Drawing.Size(113, 33)
        Me.cmdThree.TabIndex = 4
        Me.cmdThree.Text = "THREE"
        Me.cmdThree.UseVisualStyleBackColor = False
        Me.cmdTwo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTwo.Font = New System.Drawing.Font("Arial", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTwo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTwo.Location = New System.Drawing.Point(152, 88)
        Me.cmdTwo.Name = "cmdTwo"
        Me.cmdTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTwo.Size = New System.Drawing.Size(113, 33)
        Me.cmdTwo.TabIndex = 3
        Me.cmdTwo.Text = "TWO"
        Me.cmdTwo.UseVisualStyleBackColor = False
        Me.cmdOne.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOne.Font = New System.Drawing.Font("Arial", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOne.Location = New System.Drawing.Point(24, 136)
        Me.cmdOne.Name = "cmdOne"
        Me.cmdOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOne.Size = New System.Drawing.Size(113, 33)
        Me.cmdOne.TabIndex = 2
        Me.cmdOne.Text = "ONE"
        Me.cmdOne.UseVisualStyleBackColor = False
        Me.cmdTwenty.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTwenty.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTwenty.Font = New System.Drawing.Font("Arial", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTwenty.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTwenty.Location = New System.Drawing.Point(152, 136)
        Me.cmdTwenty.Name = "cmdTwenty"
        Me.cmdTwenty.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTwenty.Size = New System.Drawing.Size(113, 33)
        Me.cmdTwenty.TabIndex = 1
        Me.cmdTwenty.Text = "TWENTY"
        Me.cmdTwenty.UseVisualStyleBackColor = False
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("Arial", 15.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.ItemHeight = 36
        Me.List1.Location = New System.Drawing.Point(336, 32)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(217, 218)
        Me.List1.TabIndex = 0
        Me.List1.TabStop = False
        Me.fraBuntRating.BackColor = System.Drawing.SystemColors.Control
        Me.fraBuntRating.Controls.Add(Me._Option1_4)
        Me.fraBuntRating.Controls.Add(Me._Option1_3)
        Me.fraBuntRating.Controls.Add(Me._Option1_2)
        Me.fraBuntRating.Controls.Add(Me._Option1_1)
        Me.fraBuntRating.Controls.Add(Me._Option1_0)
        Me.fraBuntRating.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBuntRating.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBuntRating.Location = New System.Drawing.Point(24, 136)
        Me.fraBuntRating.Name = "fraBuntRating"
        Me.fraBuntRating.Padding = New System.Windows.Forms.Padding(0)
        Me.fraBuntRating.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBuntRating.Size = New System.Drawing.Size(305, 57)
        Me.fraBuntRating.TabIndex = 55
        Me.fraBuntRating.TabStop = False
        Me.fraBuntRating.Text = "Bunt Rating"
        Me.fraBuntRating.Visible = False
        Me._Option1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_4, CType(4, Short))
        Me._Option1_4.Location = New System.Drawing.Point(200, 16)
        Me._Option1_4.Name = "_Option1_4"
        Me._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_4.Size = New System.Drawing.Size(41, 17)
        Me._Option1_4.TabIndex = 60
        Me._Option1_4.TabStop = True
        Me._Option1_4.Text = "1"
        Me._Option1_4.UseVisualStyleBackColor = False
        Me._Option1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_3, CType(3, Short))
        Me._Option1_3.Location = New System.Drawing.Point(104, 32)
        Me._Option1_3.Name = "_Option1_3"
        Me._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_3.Size = New System.Drawing.Size(73, 17)
        Me._Option1_3.TabIndex = 59
        Me._Option1_3.TabStop = True
        Me._Option1_3.Text = "2"
        Me._Option1_3.UseVisualStyleBackColor = False
        Me._Option1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
        Me._Option1_2.Location = New System.Drawing.Point(104, 16)
        Me._Option1_2.Name = "_Option1_2"
        Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_2.Size = New System.Drawing.Size(73, 17)
        Me._Option1_2.TabIndex = 58
        Me._Option1_2.TabStop = True
        Me._Option1_2.Text = "3"
        Me._Option1_2.UseVisualStyleBackColor = False
        Me._Option1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
        Me._Option1_1.Location = New System.Drawing.Point(8, 32)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(73, 17)
        Me._Option1_1.TabIndex = 57
        Me._Option1_1.TabStop = True
        Me._Option1_1.Text = "4"
        Me._Option1_1.UseVisualStyleBackColor = False
        Me._Option1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
        Me._Option1_0.Location = New System.Drawing.Point(8, 16)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(73, 17)
        Me._Option1_0.TabIndex = 56
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "5"
        Me._Option1_0.UseVisualStyleBackColor = False
        Me.fraIFDefense.BackColor = System.Drawing.SystemColors.Control
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_12)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_11)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_10)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_9)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_8)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_7)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_6)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_5)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_4)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_3)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_2)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_1)
        Me.fraIFDefense.Controls.Add(Me._chkIFDefense_0)
        Me.fraIFDefense.Controls.Add(Me.lblDefense)
        Me.fraIFDefense.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraIFDefense.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraIFDefense.Location = New System.Drawing.Point(24, 248)
        Me.fraIFDefense.Name = "fraIFDefense"
        Me.fraIFDefense.Padding = New System.Windows.Forms.Padding(0)
        Me.fraIFDefense.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraIFDefense.Size = New System.Drawing.Size(305, 105)
        Me.fraIFDefense.TabIndex = 65
        Me.fraIFDefense.TabStop = False
        Me.fraIFDefense.Text = "Infield Defense"
        Me.fraIFDefense.Visible = False
        Me._chkIFDefense_12.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_12, CType(12, Short))
        Me._chkIFDefense_12.Location = New System.Drawing.Point(8, 80)
        Me._chkIFDefense_12.Name = "_chkIFDefense_12"
        Me._chkIFDefense_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_12.Size = New System.Drawing.Size(97, 17)
        Me._chkIFDefense_12.TabIndex = 194
        Me._chkIFDefense_12.Text = "2B In"
        Me._chkIFDefense_12.UseVisualStyleBackColor = False
        Me._chkIFDefense_11.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_11, CType(11, Short))
        Me._chkIFDefense_11.Location = New System.Drawing.Point(200, 64)
        Me._chkIFDefense_11.Name = "_chkIFDefense_11"
        Me._chkIFDefense_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_11.Size = New System.Drawing.Size(97, 17)
        Me._chkIFDefense_11.TabIndex = 193
        Me._chkIFDefense_11.Text = "2B Holds Run."
        Me._chkIFDefense_11.UseVisualStyleBackColor = False
        Me._chkIFDefense_10.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_10, CType(10, Short))
        Me._chkIFDefense_10.Location = New System.Drawing.Point(104, 64)
        Me._chkIFDefense_10.Name = "_chkIFDefense_10"
        Me._chkIFDefense_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_10.Size = New System.Drawing.Size(97, 17)
        Me._chkIFDefense_10.TabIndex = 77
        Me._chkIFDefense_10.Text = "SS In"
        Me._chkIFDefense_10.UseVisualStyleBackColor = False
        Me._chkIFDefense_9.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_9, CType(9, Short))
        Me._chkIFDefense_9.Location = New System.Drawing.Point(8, 64)
        Me._chkIFDefense_9.Name = "_chkIFDefense_9"
        Me._chkIFDefense_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_9.Size = New System.Drawing.Size(97, 17)
        Me._chkIFDefense_9.TabIndex = 76
        Me._chkIFDefense_9.Text = "SS Holds Run."
        Me._chkIFDefense_9.UseVisualStyleBackColor = False
        Me._chkIFDefense_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_8, CType(8, Short))
        Me._chkIFDefense_8.Location = New System.Drawing.Point(200, 48)
        Me._chkIFDefense_8.Name = "_chkIFDefense_8"
        Me._chkIFDefense_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_8.Size = New System.Drawing.Size(89, 17)
        Me._chkIFDefense_8.TabIndex = 75
        Me._chkIFDefense_8.Text = "1B Holds Run."
        Me._chkIFDefense_8.UseVisualStyleBackColor = False
        Me._chkIFDefense_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_7, CType(7, Short))
        Me._chkIFDefense_7.Location = New System.Drawing.Point(104, 48)
        Me._chkIFDefense_7.Name = "_chkIFDefense_7"
        Me._chkIFDefense_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_7.Size = New System.Drawing.Size(97, 17)
        Me._chkIFDefense_7.TabIndex = 74
        Me._chkIFDefense_7.Text = "1B Guards Line"
        Me._chkIFDefense_7.UseVisualStyleBackColor = False
        Me._chkIFDefense_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_6, CType(6, Short))
        Me._chkIFDefense_6.Location = New System.Drawing.Point(8, 48)
        Me._chkIFDefense_6.Name = "_chkIFDefense_6"
        Me._chkIFDefense_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_6.Size = New System.Drawing.Size(97, 17)
        Me._chkIFDefense_6.TabIndex = 73
        Me._chkIFDefense_6.Text = "1B In"
        Me._chkIFDefense_6.UseVisualStyleBackColor = False
        Me._chkIFDefense_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_5, CType(5, Short))
        Me._chkIFDefense_5.Location = New System.Drawing.Point(200, 32)
        Me._chkIFDefense_5.Name = "_chkIFDefense_5"
        Me._chkIFDefense_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_5.Size = New System.Drawing.Size(89, 17)
        Me._chkIFDefense_5.TabIndex = 72
        Me._chkIFDefense_5.Text = "3B Holds Run."
        Me._chkIFDefense_5.UseVisualStyleBackColor = False
        Me._chkIFDefense_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_4, CType(4, Short))
        Me._chkIFDefense_4.Location = New System.Drawing.Point(104, 32)
        Me._chkIFDefense_4.Name = "_chkIFDefense_4"
        Me._chkIFDefense_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_4.Size = New System.Drawing.Size(97, 17)
        Me._chkIFDefense_4.TabIndex = 71
        Me._chkIFDefense_4.Text = "3B Guards Line"
        Me._chkIFDefense_4.UseVisualStyleBackColor = False
        Me._chkIFDefense_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_3, CType(3, Short))
        Me._chkIFDefense_3.Location = New System.Drawing.Point(8, 32)
        Me._chkIFDefense_3.Name = "_chkIFDefense_3"
        Me._chkIFDefense_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_3.Size = New System.Drawing.Size(89, 17)
        Me._chkIFDefense_3.TabIndex = 70
        Me._chkIFDefense_3.Text = "3B In"
        Me._chkIFDefense_3.UseVisualStyleBackColor = False
        Me._chkIFDefense_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_2, CType(2, Short))
        Me._chkIFDefense_2.Location = New System.Drawing.Point(200, 16)
        Me._chkIFDefense_2.Name = "_chkIFDefense_2"
        Me._chkIFDefense_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_2.Size = New System.Drawing.Size(89, 17)
        Me._chkIFDefense_2.TabIndex = 69
        Me._chkIFDefense_2.Text = "Corners In"
        Me._chkIFDefense_2.UseVisualStyleBackColor = False
        Me._chkIFDefense_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_1, CType(1, Short))
        Me._chkIFDefense_1.Location = New System.Drawing.Point(104, 16)
        Me._chkIFDefense_1.Name = "_chkIFDefense_1"
        Me._chkIFDefense_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_1.Size = New System.Drawing.Size(89, 17)
        Me._chkIFDefense_1.TabIndex = 68
        Me._chkIFDefense_1.Text = "Infield In"
        Me._chkIFDefense_1.UseVisualStyleBackColor = False
        Me._chkIFDefense_0.BackColor = System.Drawing.SystemColors.Control
        Me._chkIFDefense_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIFDefense_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIFDefense_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIFDefense.SetIndex(Me._chkIFDefense_0, CType(0, Short))
        Me._chkIFDefense_0.Location = New System.Drawing.Point(8, 16)
        Me._chkIFDefense_0.Name = "_chkIFDefense_0"
        Me._chkIFDefense_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIFDefense_0.Size = New System.Drawing.Size(89, 17)
        Me._chkIFDefense_0.TabIndex = 67
        Me._chkIFDefense_0.Text = "Normal"
        Me._chkIFDefense_0.UseVisualStyleBackColor = False
        Me.lblDefense.BackColor = System.Drawing.SystemColors.Control
        Me.lblDefense.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDefense.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefense.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDefense.Location = New System.Drawing.Point(120, 80)
        Me.lblDefense.Name = "lblDefense"
        Me.lblDefense.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDefense.Size = New System.Drawing.Size(177, 17)
        Me.lblDefense.TabIndex = 195
        Me.lblDefense.Text = "Use SS or 2B Holds for Hit and Run"
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(473, 272)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(80, 47)
        Me.imgLogo.TabIndex = 258
        Me.imgLogo.TabStop = False
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Text1.Font = New System.Drawing.Font("Arial", 15.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Text1.Location = New System.Drawing.Point(24, 32)
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(241, 41)
        Me.Text1.TabIndex = 82
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(18, 588)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(521, 57)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "ELRIRA Assistant Program (C) 2006 www.dice-helper.example"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(623, 670)
        Me.Controls.Add(Me.cmdNormIFR)
        Me.Controls.Add(Me.chkDeep)
        Me.Controls.Add(Me._cmdChart_6)
        Me.Controls.Add(Me.fraBallparks)
        Me.Controls.Add(Me.fraAdjust)
        Me.Controls.Add(Me.cmdYear)
        Me.Controls.Add(Me.fraSeasons)
        Me.Controls.Add(Me.fraLocation)
        Me.Controls.Add(Me.chkDPin)
        Me.Controls.Add(Me.cmdRobbed)
        Me.Controls.Add(Me.cmdToughPlay)
        Me.Controls.Add(Me.cmdBuntStrikeout)
        Me.Controls.Add(Me.fraKper9)
        Me.Controls.Add(Me.cmdBuntError)
        Me.Controls.Add(Me.cmdBuntSpeed)
        Me.Controls.Add(Me.cmdCollision)
        Me.Controls.Add(Me.cmdRunError)
        Me.Controls.Add(Me.cmdRunners)
        Me.Controls.Add(Me.cmdOFRResult)
        Me.Controls.Add(Me.cmdOFR)
        Me.Controls.Add(Me.chkOFin)
        Me.Controls.Add(Me.cmdIFRResult)
        Me.Controls.Add(Me.fraRange)
        Me.Controls.Add(Me.cmdIFR)
        Me.Controls.Add(Me.chkHitRun)
        Me.Controls.Add(Me.fraPB)
        Me.Controls.Add(Me.cmdWildPitch)
        Me.Controls.Add(Me.cmdFoulBall)
        Me.Controls.Add(Me.cmdRundown)
        Me.Controls.Add(Me.cmdStealError)
        Me.Controls.Add(Me.cmdStealing)
        Me.Controls.Add(Me.chkDiceRolls)
        Me.Controls.Add(Me.cmdJumpError)
        Me.Controls.Add(Me.cmdPickoff)
        Me.Controls.Add(Me.cmdBalk)
        Me.Controls.Add(Me.fraJump)
        Me.Controls.Add(Me.cmdJump)
        Me.Controls.Add(Me.cmdRecovered)
        Me.Controls.Add(Me.cmdNewInjury)
        Me.Controls.Add(Me.fraTime)
        Me.Controls.Add(Me.fraMonth)
        Me.Controls.Add(Me.cmdWeather)
        Me.Controls.Add(Me.fraError)
        Me.Controls.Add(Me.fraCrazyPlay)
        Me.Controls.Add(Me.cmdError)
        Me.Controls.Add(Me.fraClutch)
        Me.Controls.Add(Me.fraWind)
        Me.Controls.Add(Me.cmdDeep)
        Me.Controls.Add(Me._cmdChart_13)
        Me.Controls.Add(Me.cmdCrazyPlay)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdRollBunt)
        Me.Controls.Add(Me.fraSurface)
        Me.Controls.Add(Me.cmdRollBPE)
        Me.Controls.Add(Me._OptBatting_3)
        Me.Controls.Add(Me._OptBatting_2)
        Me.Controls.Add(Me._OptBatting_1)
        Me.Controls.Add(Me._OptBatting_0)
        Me.Controls.Add(Me._cmdChart_12)
        Me.Controls.Add(Me._cmdChart_11)
        Me.Controls.Add(Me._cmdChart_10)
        Me.Controls.Add(Me._cmdChart_9)
        Me.Controls.Add(Me._cmdChart_8)
        Me.Controls.Add(Me._cmdChart_7)
        Me.Controls.Add(Me._cmdChart_5)
        Me.Controls.Add(Me._cmdChart_4)
        Me.Controls.Add(Me._cmdChart_3)
        Me.Controls.Add(Me._cmdChart_2)
        Me.Controls.Add(Me._cmdChart_1)
        Me.Controls.Add(Me._cmdChart_0)
        Me.Controls.Add(Me.cmdThree)
        Me.Controls.Add(Me.cmdTwo)
        Me.Controls.Add(Me.cmdOne)
        Me.Controls.Add(Me.cmdTwenty)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.fraBuntRating)
        Me.Controls.Add(Me.fraIFDefense)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 24)
        Me.Name = "Form2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ELRIRA Assistant"
        Me.fraBallparks.ResumeLayout(False)
        Me.fraAdjust.ResumeLayout(False)
        Me.fraSeasons.ResumeLayout(False)
        Me.fraLocation.ResumeLayout(False)
        Me.fraKper9.ResumeLayout(False)
        Me.fraRange.ResumeLayout(False)
        Me.fraPB.ResumeLayout(False)
        Me.fraJump.ResumeLayout(False)
        Me.fraTime.ResumeLayout(False)
        Me.fraMonth.ResumeLayout(False)
        Me.fraError.ResumeLayout(False)
        Me.fraCrazyPlay.ResumeLayout(False)
        Me.fraClutch.ResumeLayout(False)
        Me.fraWind.ResumeLayout(False)
        Me.fraSurface.ResumeLayout(False)
        Me.fraBuntRating.ResumeLayout(False)
        Me.fraIFDefense.ResumeLayout(False)
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptBatting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIFDefense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBallpark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optClutch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optJump, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optK9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPBRating, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSurface, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optWind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
