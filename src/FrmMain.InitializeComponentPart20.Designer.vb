Partial Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
		Me.Testbutton2_4.BackColor = System.Drawing.SystemColors.Control
		Me.Testbutton2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Testbutton2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Testbutton2_4.Location = New System.Drawing.Point(1, 213)
		Me.Testbutton2_4.Name = "Testbutton2_4"
		Me.Testbutton2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Testbutton2_4.Size = New System.Drawing.Size(34, 20)
		Me.Testbutton2_4.TabIndex = 777
		Me.Testbutton2_4.Text = "P"
		Me.Testbutton2_4.UseVisualStyleBackColor = False
		Me.Testbutton2_4.Visible = False
		Me.Option4_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_16.Location = New System.Drawing.Point(8, 180)
		Me.Option4_16.Name = "Option4_16"
		Me.Option4_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_16.Size = New System.Drawing.Size(17, 13)
		Me.Option4_16.TabIndex = 461
		Me.Option4_16.Text = "Option4"
		Me.Option4_16.UseVisualStyleBackColor = False
		Me.Option4_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_15.Location = New System.Drawing.Point(8, 167)
		Me.Option4_15.Name = "Option4_15"
		Me.Option4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_15.Size = New System.Drawing.Size(17, 13)
		Me.Option4_15.TabIndex = 446
		Me.Option4_15.Text = "Option4"
		Me.Option4_15.UseVisualStyleBackColor = False
		Me.Option4_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_14.Location = New System.Drawing.Point(8, 154)
		Me.Option4_14.Name = "Option4_14"
		Me.Option4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_14.Size = New System.Drawing.Size(17, 13)
		Me.Option4_14.TabIndex = 432
		Me.Option4_14.Text = "Option4"
		Me.Option4_14.UseVisualStyleBackColor = False
		Me.PulsCode_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PulsCode_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.PulsCode_4.Enabled = False
		Me.PulsCode_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PulsCode_4.Location = New System.Drawing.Point(8, 134)
		Me.PulsCode_4.Name = "PulsCode_4"
		Me.PulsCode_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PulsCode_4.Size = New System.Drawing.Size(17, 17)
		Me.PulsCode_4.TabIndex = 425
		Me.PulsCode_4.Text = "Code"
		Me.PulsCode_4.UseVisualStyleBackColor = False
		Me.Option4_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_13.Location = New System.Drawing.Point(8, 398)
		Me.Option4_13.Name = "Option4_13"
		Me.Option4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_13.Size = New System.Drawing.Size(17, 13)
		Me.Option4_13.TabIndex = 381
		Me.Option4_13.Text = "Option4"
		Me.Option4_13.UseVisualStyleBackColor = False
		Me.Option4_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_12.Location = New System.Drawing.Point(8, 372)
		Me.Option4_12.Name = "Option4_12"
		Me.Option4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_12.Size = New System.Drawing.Size(17, 13)
		Me.Option4_12.TabIndex = 380
		Me.Option4_12.Text = "Option4"
		Me.Option4_12.UseVisualStyleBackColor = False
		Me.Option4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_1.Location = New System.Drawing.Point(8, 60)
		Me.Option4_1.Name = "Option4_1"
		Me.Option4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_1.Size = New System.Drawing.Size(17, 13)
		Me.Option4_1.TabIndex = 362
		Me.Option4_1.Text = "Option4"
		Me.Option4_1.UseVisualStyleBackColor = False
		Me.Multi_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Multi_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Multi_4.Enabled = False
		Me.Multi_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Multi_4.Location = New System.Drawing.Point(8, 338)
		Me.Multi_4.Name = "Multi_4"
		Me.Multi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Multi_4.Size = New System.Drawing.Size(17, 17)
		Me.Multi_4.TabIndex = 344
		Me.Multi_4.Text = "Multi"
		Me.Multi_4.UseVisualStyleBackColor = False
		Me.Blink_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Blink_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Blink_4.Enabled = False
		Me.Blink_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Blink_4.Location = New System.Drawing.Point(9, 267)
		Me.Blink_4.Name = "Blink_4"
		Me.Blink_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Blink_4.Size = New System.Drawing.Size(17, 17)
		Me.Blink_4.TabIndex = 326
		Me.Blink_4.Text = "Blink"
		Me.Blink_4.UseVisualStyleBackColor = False
		Me.Option4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_9.Location = New System.Drawing.Point(8, 325)
		Me.Option4_9.Name = "Option4_9"
		Me.Option4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_9.Size = New System.Drawing.Size(17, 13)
		Me.Option4_9.TabIndex = 319
		Me.Option4_9.Text = "Option4"
		Me.Option4_9.UseVisualStyleBackColor = False
		Me.Option4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_8.Location = New System.Drawing.Point(8, 312)
		Me.Option4_8.Name = "Option4_8"
		Me.Option4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_8.Size = New System.Drawing.Size(17, 13)
		Me.Option4_8.TabIndex = 318
		Me.Option4_8.Text = "Option4"
		Me.Option4_8.UseVisualStyleBackColor = False
		Me.Option4_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_11.Location = New System.Drawing.Point(8, 385)
		Me.Option4_11.Name = "Option4_11"
		Me.Option4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_11.Size = New System.Drawing.Size(17, 13)
		Me.Option4_11.TabIndex = 267
		Me.Option4_11.Text = "Option4"
		Me.Option4_11.UseVisualStyleBackColor = False
		Me.Option4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_10.Location = New System.Drawing.Point(8, 359)
		Me.Option4_10.Name = "Option4_10"
		Me.Option4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_10.Size = New System.Drawing.Size(17, 13)
		Me.Option4_10.TabIndex = 266
		Me.Option4_10.Text = "Option4"
		Me.Option4_10.UseVisualStyleBackColor = False
		Me.Option4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_7.Location = New System.Drawing.Point(8, 299)
		Me.Option4_7.Name = "Option4_7"
		Me.Option4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_7.Size = New System.Drawing.Size(17, 13)
		Me.Option4_7.TabIndex = 253
		Me.Option4_7.Text = "Option4"
		Me.Option4_7.UseVisualStyleBackColor = False
		Me.Option4_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_17.Checked = True
		Me.Option4_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_17.Location = New System.Drawing.Point(8, 16)
		Me.Option4_17.Name = "Option4_17"
		Me.Option4_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_17.Size = New System.Drawing.Size(17, 13)
		Me.Option4_17.TabIndex = 216
		Me.Option4_17.TabStop = True
		Me.Option4_17.Text = "Option4"
		Me.Option4_17.UseVisualStyleBackColor = False
		Me.SingleWrite_4.BackColor = System.Drawing.SystemColors.Control
		Me.SingleWrite_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleWrite_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleWrite_4.Location = New System.Drawing.Point(7, 515)
		Me.SingleWrite_4.Name = "SingleWrite_4"
		Me.SingleWrite_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleWrite_4.Size = New System.Drawing.Size(21, 20)
		Me.SingleWrite_4.TabIndex = 187
		Me.SingleWrite_4.Text = "W"
		Me.SingleWrite_4.UseVisualStyleBackColor = False
		Me.SingleRead_4.BackColor = System.Drawing.SystemColors.Control
		Me.SingleRead_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleRead_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleRead_4.Location = New System.Drawing.Point(7, 494)
		Me.SingleRead_4.Name = "SingleRead_4"
		Me.SingleRead_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleRead_4.Size = New System.Drawing.Size(21, 20)
		Me.SingleRead_4.TabIndex = 171
		Me.SingleRead_4.Text = "R"
		Me.SingleRead_4.UseVisualStyleBackColor = False
		Me.Addres1_4.AcceptsReturn = True
		Me.Addres1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres1_4.Enabled = False
		Me.Addres1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres1_4.Location = New System.Drawing.Point(2, 414)
		Me.Addres1_4.MaxLength = 4
		Me.Addres1_4.Name = "Addres1_4"
		Me.Addres1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres1_4.Size = New System.Drawing.Size(30, 20)
		Me.Addres1_4.TabIndex = 111
		Me.Addres1_4.Text = "1"
		Me.Addres1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Option4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_6.Location = New System.Drawing.Point(8, 286)
		Me.Option4_6.Name = "Option4_6"
		Me.Option4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_6.Size = New System.Drawing.Size(17, 13)
		Me.Option4_6.TabIndex = 33
		Me.Option4_6.Text = "Option4"
		Me.Option4_6.UseVisualStyleBackColor = False
		Me.Option4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_5.Location = New System.Drawing.Point(8, 235)
		Me.Option4_5.Name = "Option4_5"
		Me.Option4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_5.Size = New System.Drawing.Size(17, 13)
		Me.Option4_5.TabIndex = 32
		Me.Option4_5.Text = "Option4"
		Me.Option4_5.UseVisualStyleBackColor = False
		Me.Option4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_4.Location = New System.Drawing.Point(8, 119)
		Me.Option4_4.Name = "Option4_4"
		Me.Option4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_4.Size = New System.Drawing.Size(17, 13)
		Me.Option4_4.TabIndex = 31
		Me.Option4_4.Text = "Option4"
		Me.Option4_4.UseVisualStyleBackColor = False
		Me.Option4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_3.Location = New System.Drawing.Point(8, 106)
		Me.Option4_3.Name = "Option4_3"
		Me.Option4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_3.Size = New System.Drawing.Size(17, 13)
		Me.Option4_3.TabIndex = 30
		Me.Option4_3.Text = "Option4"
		Me.Option4_3.UseVisualStyleBackColor = False
		Me.Option4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_2.Location = New System.Drawing.Point(8, 93)
		Me.Option4_2.Name = "Option4_2"
		Me.Option4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_2.Size = New System.Drawing.Size(17, 13)
		Me.Option4_2.TabIndex = 29
		Me.Option4_2.Text = "Option4"
		Me.Option4_2.UseVisualStyleBackColor = False
		Me.Option4_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4_0.Location = New System.Drawing.Point(8, 47)
		Me.Option4_0.Name = "Option4_0"
		Me.Option4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4_0.Size = New System.Drawing.Size(17, 13)
		Me.Option4_0.TabIndex = 28
		Me.Option4_0.Text = "Option4"
		Me.Option4_0.UseVisualStyleBackColor = False
		Me.LabelSimple1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple1_4.Location = New System.Drawing.Point(7, 454)
		Me.LabelSimple1_4.Name = "LabelSimple1_4"
		Me.LabelSimple1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple1_4.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple1_4.TabIndex = 1043
		Me.frmPort_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frmPort_3.Controls.Add(Me.RCD2_3)
		Me.frmPort_3.Controls.Add(Me.TrainAdres_3)
		Me.frmPort_3.Controls.Add(Me.Extra2A_3)
		Me.frmPort_3.Controls.Add(Me.BlockDelay_3)
		Me.frmPort_3.Controls.Add(Me.Feedback_3)
		Me.frmPort_3.Controls.Add(Me.Extra1A_3)
		Me.frmPort_3.Controls.Add(Me.Extra1B_3)
		Me.frmPort_3.Controls.Add(Me.Testbutton2_3)
		Me.frmPort_3.Controls.Add(Me.Option3_16)
		Me.frmPort_3.Controls.Add(Me.Option3_15)
		Me.frmPort_3.Controls.Add(Me.Option3_14)
		Me.frmPort_3.Controls.Add(Me.PulsCode_3)
		Me.frmPort_3.Controls.Add(Me.Option3_13)
		Me.frmPort_3.Controls.Add(Me.Option3_12)
		Me.frmPort_3.Controls.Add(Me.Option3_1)
		Me.frmPort_3.Controls.Add(Me.Multi_3)
		Me.frmPort_3.Controls.Add(Me.Blink_3)
		Me.frmPort_3.Controls.Add(Me.Option3_9)
		Me.frmPort_3.Controls.Add(Me.Option3_8)
		Me.frmPort_3.Controls.Add(Me.Option3_11)
		Me.frmPort_3.Controls.Add(Me.Option3_10)
		Me.frmPort_3.Controls.Add(Me.Option3_7)
		Me.frmPort_3.Controls.Add(Me.Option3_17)
		Me.frmPort_3.Controls.Add(Me.SingleWrite_3)
		Me.frmPort_3.Controls.Add(Me.SingleRead_3)
		Me.frmPort_3.Controls.Add(Me.txtSV_11)
		Me.frmPort_3.Controls.Add(Me.txtSV_10)
		Me.frmPort_3.Controls.Add(Me.txtSV_9)
		Me.frmPort_3.Controls.Add(Me.Addres1_3)
		Me.frmPort_3.Controls.Add(Me.Option3_6)
		Me.frmPort_3.Controls.Add(Me.Option3_5)
		Me.frmPort_3.Controls.Add(Me.Option3_4)
		Me.frmPort_3.Controls.Add(Me.Option3_3)
		Me.frmPort_3.Controls.Add(Me.Option3_2)
		Me.frmPort_3.Controls.Add(Me.Option3_0)
		Me.frmPort_3.Controls.Add(Me.LabelSimple1_3)
		Me.frmPort_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmPort_3.Location = New System.Drawing.Point(77, 24)
		Me.frmPort_3.Name = "frmPort_3"
		Me.frmPort_3.Padding = New System.Windows.Forms.Padding(0)
		Me.frmPort_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPort_3.Size = New System.Drawing.Size(35, 539)
		Me.frmPort_3.TabIndex = 3
		Me.frmPort_3.TabStop = False
		Me.frmPort_3.Text = "3"
		Me.RCD2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RCD2_3.Controls.Add(Me.TrainInf_3)
		Me.RCD2_3.Controls.Add(Me.DIR_3)
		Me.RCD2_3.Controls.Add(Me.RCDbox_4)
		Me.RCD2_3.Controls.Add(Me.RCDbox_5)
		Me.RCD2_3.Controls.Add(Me.RCDbox_6)
		Me.RCD2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.RCD2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RCD2_3.Location = New System.Drawing.Point(2, 92)
		Me.RCD2_3.Name = "RCD2_3"
		Me.RCD2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCD2_3.Size = New System.Drawing.Size(30, 125)
		Me.RCD2_3.TabIndex = 1724
		Me.RCD2_3.Visible = False
		Me.TrainInf_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.TrainInf_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.TrainInf_3.Enabled = False
		Me.TrainInf_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TrainInf_3.Location = New System.Drawing.Point(8, 34)
		Me.TrainInf_3.Name = "TrainInf_3"
		Me.TrainInf_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TrainInf_3.Size = New System.Drawing.Size(17, 17)
		Me.TrainInf_3.TabIndex = 1729
		Me.TrainInf_3.UseVisualStyleBackColor = False
		Me.DIR_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.DIR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.DIR_3.Enabled = False
		Me.DIR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DIR_3.Location = New System.Drawing.Point(8, 57)
		Me.DIR_3.Name = "DIR_3"
		Me.DIR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DIR_3.Size = New System.Drawing.Size(17, 17)
		Me.DIR_3.TabIndex = 1728
		Me.DIR_3.Text = "Check1"
		Me.DIR_3.UseVisualStyleBackColor = False
		Me.RCDbox_4.AcceptsReturn = True
		Me.RCDbox_4.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_4.Location = New System.Drawing.Point(3, 14)
		Me.RCDbox_4.MaxLength = 0
		Me.RCDbox_4.Name = "RCDbox_4"
		Me.RCDbox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_4.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_4.TabIndex = 1727
		Me.RCDbox_4.Text = "0"
		Me.RCDbox_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.RCDbox_4.Visible = False
		Me.RCDbox_5.AcceptsReturn = True
		Me.RCDbox_5.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_5.Enabled = False
		Me.RCDbox_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_5.Location = New System.Drawing.Point(3, 78)
		Me.RCDbox_5.MaxLength = 0
		Me.RCDbox_5.Name = "RCDbox_5"
		Me.RCDbox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_5.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_5.TabIndex = 1726
		Me.RCDbox_5.Text = "0"
		Me.RCDbox_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.RCDbox_6.AcceptsReturn = True
		Me.RCDbox_6.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_6.Enabled = False
		Me.RCDbox_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_6.Location = New System.Drawing.Point(3, 105)
		Me.RCDbox_6.MaxLength = 0
		Me.RCDbox_6.Name = "RCDbox_6"
		Me.RCDbox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_6.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_6.TabIndex = 1725
		Me.RCDbox_6.Text = "0"
		Me.RCDbox_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TrainAdres_3.AcceptsReturn = True
		Me.TrainAdres_3.BackColor = System.Drawing.Color.Yellow
		Me.TrainAdres_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TrainAdres_3.ForeColor = System.Drawing.SystemColors.Desktop
		Me.TrainAdres_3.Location = New System.Drawing.Point(2, 28)
		Me.TrainAdres_3.MaxLength = 0
		Me.TrainAdres_3.Name = "TrainAdres_3"
		Me.TrainAdres_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TrainAdres_3.Size = New System.Drawing.Size(30, 20)
		Me.TrainAdres_3.TabIndex = 1097
		Me.TrainAdres_3.Text = "0"
		Me.TrainAdres_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.TrainAdres_3.Visible = False
		Me.Extra2A_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Extra2A_3.Controls.Add(Me.Option20_8)
		Me.Extra2A_3.Controls.Add(Me.Frame5_18)
		Me.Extra2A_3.Controls.Add(Me.Option20_7)
		Me.Extra2A_3.Controls.Add(Me.Option20_6)
		Me.Extra2A_3.Controls.Add(Me.Addres3_3)
		Me.Extra2A_3.Controls.Add(Me.txtSV_134)
		Me.Extra2A_3.Controls.Add(Me.txtSV_135)
		Me.Extra2A_3.Controls.Add(Me.txtSV_136)
		Me.Extra2A_3.Controls.Add(Me.LabelSimple3_3)
		Me.Extra2A_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra2A_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra2A_3.Location = New System.Drawing.Point(16, 16)
		Me.Extra2A_3.Name = "Extra2A_3"
		Me.Extra2A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra2A_3.Size = New System.Drawing.Size(32, 198)
		Me.Extra2A_3.TabIndex = 855
		Me.Extra2A_3.Visible = False
		Me.Option20_8.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Option20_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option20_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option20_8.Location = New System.Drawing.Point(0, 0)
		Me.Option20_8.Name = "Option20_8"
		Me.Option20_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option20_8.Size = New System.Drawing.Size(17, 13)
		Me.Option20_8.TabIndex = 866
		Me.Option20_8.Text = "Option18"
		Me.Option20_8.UseVisualStyleBackColor = False
		Me.Option20_8.Visible = False
		Me.Frame5_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame5_18.Controls.Add(Me.Option19_8)
		Me.Frame5_18.Controls.Add(Me.Option19_7)
		Me.Frame5_18.Controls.Add(Me.Option19_6)
		Me.Frame5_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5_18.Location = New System.Drawing.Point(5, 2)
		Me.Frame5_18.Name = "Frame5_18"
		Me.Frame5_18.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5_18.Size = New System.Drawing.Size(23, 57)
		Me.Frame5_18.TabIndex = 862
		Me.Frame5_18.TabStop = False
		Me.Option19_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19_8.Location = New System.Drawing.Point(4, 40)
		Me.Option19_8.Name = "Option19_8"
		Me.Option19_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19_8.Size = New System.Drawing.Size(12, 13)
		Me.Option19_8.TabIndex = 865
		Me.Option19_8.TabStop = True
		Me.Option19_8.UseVisualStyleBackColor = False
		Me.Option19_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19_7.Location = New System.Drawing.Point(4, 27)
		Me.Option19_7.Name = "Option19_7"
		Me.Option19_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19_7.Size = New System.Drawing.Size(12, 13)
		Me.Option19_7.TabIndex = 864
		Me.Option19_7.TabStop = True
		Me.Option19_7.UseVisualStyleBackColor = False
		Me.Option19_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19_6.Checked = True
		Me.Option19_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19_6.Location = New System.Drawing.Point(4, 8)
		Me.Option19_6.Name = "Option19_6"
		Me.Option19_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19_6.Size = New System.Drawing.Size(12, 17)
		Me.Option19_6.TabIndex = 863
		Me.Option19_6.TabStop = True
		Me.Option19_6.UseVisualStyleBackColor = False
		Me.Option20_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option20_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option20_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option20_7.Location = New System.Drawing.Point(8, 76)
		Me.Option20_7.Name = "Option20_7"
		Me.Option20_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option20_7.Size = New System.Drawing.Size(17, 13)
		Me.Option20_7.TabIndex = 861
		Me.Option20_7.Text = "Option18"
		Me.Option20_7.UseVisualStyleBackColor = False
		Me.Option20_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option20_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option20_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option20_6.Location = New System.Drawing.Point(8, 63)
		Me.Option20_6.Name = "Option20_6"
		Me.Option20_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option20_6.Size = New System.Drawing.Size(17, 13)
		Me.Option20_6.TabIndex = 860
		Me.Option20_6.Text = "Option18"
		Me.Option20_6.UseVisualStyleBackColor = False
		Me.Addres3_3.AcceptsReturn = True
		Me.Addres3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres3_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres3_3.Enabled = False
		Me.Addres3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres3_3.Location = New System.Drawing.Point(1, 93)
		Me.Addres3_3.MaxLength = 4
		Me.Addres3_3.Name = "Addres3_3"
		Me.Addres3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres3_3.Size = New System.Drawing.Size(30, 20)
		Me.Addres3_3.TabIndex = 859
		Me.Addres3_3.Text = "1"
		Me.Addres3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.LabelSimple3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple3_3.Location = New System.Drawing.Point(7, 133)
		Me.LabelSimple3_3.Name = "LabelSimple3_3"
		Me.LabelSimple3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple3_3.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple3_3.TabIndex = 1072
		Me.BlockDelay_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.BlockDelay_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.BlockDelay_3.Enabled = False
		Me.BlockDelay_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BlockDelay_3.Location = New System.Drawing.Point(8, 74)
		Me.BlockDelay_3.Name = "BlockDelay_3"
		Me.BlockDelay_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BlockDelay_3.Size = New System.Drawing.Size(17, 17)
		Me.BlockDelay_3.TabIndex = 808
		Me.BlockDelay_3.Text = "Check1"
		Me.BlockDelay_3.UseVisualStyleBackColor = False
		Me.Feedback_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Feedback_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Feedback_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Feedback_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Feedback_3.Location = New System.Drawing.Point(9, 33)
		Me.Feedback_3.Name = "Feedback_3"
		Me.Feedback_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Feedback_3.Size = New System.Drawing.Size(13, 13)
		Me.Feedback_3.TabIndex = 791
		Me.Feedback_3.TabStop = False
		Me.Feedback_3.Visible = False
		Me.Extra1A_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Extra1A_3.Controls.Add(Me.Option18_8)
		Me.Extra1A_3.Controls.Add(Me.txtSV_59)
		Me.Extra1A_3.Controls.Add(Me.txtSV_58)
		Me.Extra1A_3.Controls.Add(Me.txtSV_57)
		Me.Extra1A_3.Controls.Add(Me.Addres2_3)
		Me.Extra1A_3.Controls.Add(Me.Option18_6)
		Me.Extra1A_3.Controls.Add(Me.Option18_7)
		Me.Extra1A_3.Controls.Add(Me.Frame5_0)
		Me.Extra1A_3.Controls.Add(Me.LabelSimple2_3)
		Me.Extra1A_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra1A_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra1A_3.Location = New System.Drawing.Point(1, 179)
		Me.Extra1A_3.Name = "Extra1A_3"
		Me.Extra1A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra1A_3.Size = New System.Drawing.Size(32, 198)
		Me.Extra1A_3.TabIndex = 488
		Me.Extra1A_3.Visible = False
		Me.Option18_8.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Option18_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option18_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option18_8.Location = New System.Drawing.Point(0, 0)
		Me.Option18_8.Name = "Option18_8"
		Me.Option18_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option18_8.Size = New System.Drawing.Size(17, 13)
		Me.Option18_8.TabIndex = 668
		Me.Option18_8.UseVisualStyleBackColor = False
		Me.Option18_8.Visible = False
		Me.Addres2_3.AcceptsReturn = True
		Me.Addres2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres2_3.Enabled = False
		Me.Addres2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres2_3.Location = New System.Drawing.Point(1, 93)
		Me.Addres2_3.MaxLength = 4
		Me.Addres2_3.Name = "Addres2_3"
		Me.Addres2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres2_3.Size = New System.Drawing.Size(30, 20)
		Me.Addres2_3.TabIndex = 495
		Me.Addres2_3.Text = "1"
		Me.Addres2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Option18_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option18_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option18_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option18_6.Location = New System.Drawing.Point(8, 63)
		Me.Option18_6.Name = "Option18_6"
		Me.Option18_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option18_6.Size = New System.Drawing.Size(17, 13)
		Me.Option18_6.TabIndex = 494
		Me.Option18_6.UseVisualStyleBackColor = False
		Me.Option18_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option18_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option18_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option18_7.Location = New System.Drawing.Point(8, 76)
		Me.Option18_7.Name = "Option18_7"
		Me.Option18_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option18_7.Size = New System.Drawing.Size(17, 13)
		Me.Option18_7.TabIndex = 493
		Me.Option18_7.UseVisualStyleBackColor = False
		Me.Frame5_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame5_0.Controls.Add(Me.Option17_6)
		Me.Frame5_0.Controls.Add(Me.Option17_7)
		Me.Frame5_0.Controls.Add(Me.Option17_8)
		Me.Frame5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5_0.Location = New System.Drawing.Point(5, 2)
		Me.Frame5_0.Name = "Frame5_0"
		Me.Frame5_0.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5_0.Size = New System.Drawing.Size(23, 57)
		Me.Frame5_0.TabIndex = 489
		Me.Frame5_0.TabStop = False
		Me.Option17_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option17_6.Checked = True
		Me.Option17_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option17_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option17_6.Location = New System.Drawing.Point(4, 8)
		Me.Option17_6.Name = "Option17_6"
		Me.Option17_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option17_6.Size = New System.Drawing.Size(11, 17)
		Me.Option17_6.TabIndex = 492
		Me.Option17_6.TabStop = True
		Me.Option17_6.UseVisualStyleBackColor = False
		Me.Option17_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option17_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option17_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option17_7.Location = New System.Drawing.Point(4, 27)
		Me.Option17_7.Name = "Option17_7"
		Me.Option17_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option17_7.Size = New System.Drawing.Size(11, 13)
		Me.Option17_7.TabIndex = 491
		Me.Option17_7.UseVisualStyleBackColor = False
		Me.Option17_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option17_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option17_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option17_8.Location = New System.Drawing.Point(4, 40)
		Me.Option17_8.Name = "Option17_8"
		Me.Option17_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option17_8.Size = New System.Drawing.Size(11, 13)
		Me.Option17_8.TabIndex = 490
		Me.Option17_8.UseVisualStyleBackColor = False
		Me.LabelSimple2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple2_3.Location = New System.Drawing.Point(7, 133)
		Me.LabelSimple2_3.Name = "LabelSimple2_3"
		Me.LabelSimple2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple2_3.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple2_3.TabIndex = 1056
		Me.Extra1B_3.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Extra1B_3.Controls.Add(Me.Label5_3)
		Me.Extra1B_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra1B_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra1B_3.Location = New System.Drawing.Point(1, 179)
		Me.Extra1B_3.Name = "Extra1B_3"
		Me.Extra1B_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra1B_3.Size = New System.Drawing.Size(32, 198)
		Me.Extra1B_3.TabIndex = 643
		Me.Extra1B_3.Visible = False
		Me.Label5_3.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Label5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label5_3.Location = New System.Drawing.Point(8, 40)
		Me.Label5_3.Name = "Label5_3"
		Me.Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5_3.Size = New System.Drawing.Size(17, 25)
		Me.Label5_3.TabIndex = 690
		Me.Label5_3.Text = "X"
		Me.Testbutton2_3.BackColor = System.Drawing.SystemColors.Control
		Me.Testbutton2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Testbutton2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Testbutton2_3.Location = New System.Drawing.Point(1, 213)
		Me.Testbutton2_3.Name = "Testbutton2_3"
		Me.Testbutton2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Testbutton2_3.Size = New System.Drawing.Size(34, 20)
		Me.Testbutton2_3.TabIndex = 776
		Me.Testbutton2_3.Text = "P"
		Me.Testbutton2_3.UseVisualStyleBackColor = False
		Me.Testbutton2_3.Visible = False
		Me.Option3_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_16.Location = New System.Drawing.Point(8, 180)
		Me.Option3_16.Name = "Option3_16"
		Me.Option3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_16.Size = New System.Drawing.Size(17, 13)
		Me.Option3_16.TabIndex = 460
		Me.Option3_16.Text = "Option3"
		Me.Option3_16.UseVisualStyleBackColor = False
		Me.Option3_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_15.Location = New System.Drawing.Point(8, 167)
		Me.Option3_15.Name = "Option3_15"
		Me.Option3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_15.Size = New System.Drawing.Size(17, 13)
		Me.Option3_15.TabIndex = 445
		Me.Option3_15.Text = "Option3"
		Me.Option3_15.UseVisualStyleBackColor = False
		Me.Option3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_14.Location = New System.Drawing.Point(8, 154)
		Me.Option3_14.Name = "Option3_14"
		Me.Option3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_14.Size = New System.Drawing.Size(17, 13)
		Me.Option3_14.TabIndex = 431
		Me.Option3_14.Text = "Option3"
		Me.Option3_14.UseVisualStyleBackColor = False
		Me.PulsCode_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PulsCode_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.PulsCode_3.Enabled = False
		Me.PulsCode_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PulsCode_3.Location = New System.Drawing.Point(8, 134)
		Me.PulsCode_3.Name = "PulsCode_3"
		Me.PulsCode_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PulsCode_3.Size = New System.Drawing.Size(17, 17)
		Me.PulsCode_3.TabIndex = 426
		Me.PulsCode_3.Text = "Code"
		Me.PulsCode_3.UseVisualStyleBackColor = False
		Me.Option3_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_13.Location = New System.Drawing.Point(8, 398)
		Me.Option3_13.Name = "Option3_13"
		Me.Option3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_13.Size = New System.Drawing.Size(17, 13)
		Me.Option3_13.TabIndex = 379
		Me.Option3_13.Text = "Option3"
		Me.Option3_13.UseVisualStyleBackColor = False
		Me.Option3_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_12.Location = New System.Drawing.Point(8, 372)
		Me.Option3_12.Name = "Option3_12"
		Me.Option3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_12.Size = New System.Drawing.Size(17, 13)
		Me.Option3_12.TabIndex = 378
		Me.Option3_12.Text = "Option3"
		Me.Option3_12.UseVisualStyleBackColor = False
		Me.Option3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_1.Location = New System.Drawing.Point(8, 60)
		Me.Option3_1.Name = "Option3_1"
		Me.Option3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_1.Size = New System.Drawing.Size(17, 13)
		Me.Option3_1.TabIndex = 361
		Me.Option3_1.Text = "Option3"
		Me.Option3_1.UseVisualStyleBackColor = False
		Me.Multi_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Multi_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Multi_3.Enabled = False
		Me.Multi_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Multi_3.Location = New System.Drawing.Point(8, 338)
		Me.Multi_3.Name = "Multi_3"
		Me.Multi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Multi_3.Size = New System.Drawing.Size(17, 17)
		Me.Multi_3.TabIndex = 343
		Me.Multi_3.Text = "Multi"
		Me.Multi_3.UseVisualStyleBackColor = False
		Me.Blink_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Blink_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Blink_3.Enabled = False
		Me.Blink_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Blink_3.Location = New System.Drawing.Point(9, 267)
		Me.Blink_3.Name = "Blink_3"
		Me.Blink_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Blink_3.Size = New System.Drawing.Size(17, 17)
		Me.Blink_3.TabIndex = 325
		Me.Blink_3.Text = "Blink"
		Me.Blink_3.UseVisualStyleBackColor = False
		Me.Option3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_9.Location = New System.Drawing.Point(8, 325)
		Me.Option3_9.Name = "Option3_9"
		Me.Option3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_9.Size = New System.Drawing.Size(17, 13)
		Me.Option3_9.TabIndex = 321
		Me.Option3_9.Text = "Option3"
		Me.Option3_9.UseVisualStyleBackColor = False
		Me.Option3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_8.Location = New System.Drawing.Point(8, 312)
		Me.Option3_8.Name = "Option3_8"
		Me.Option3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_8.Size = New System.Drawing.Size(17, 13)
		Me.Option3_8.TabIndex = 320
		Me.Option3_8.Text = "Option3"
		Me.Option3_8.UseVisualStyleBackColor = False
		Me.Option3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_11.Location = New System.Drawing.Point(8, 385)
		Me.Option3_11.Name = "Option3_11"
		Me.Option3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_11.Size = New System.Drawing.Size(17, 13)
		Me.Option3_11.TabIndex = 265
		Me.Option3_11.Text = "Option3"
		Me.Option3_11.UseVisualStyleBackColor = False
		Me.Option3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_10.Location = New System.Drawing.Point(8, 359)
		Me.Option3_10.Name = "Option3_10"
		Me.Option3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_10.Size = New System.Drawing.Size(17, 13)
		Me.Option3_10.TabIndex = 264
		Me.Option3_10.Text = "Option3"
		Me.Option3_10.UseVisualStyleBackColor = False
		Me.Option3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_7.Location = New System.Drawing.Point(8, 299)
		Me.Option3_7.Name = "Option3_7"
		Me.Option3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_7.Size = New System.Drawing.Size(17, 13)
		Me.Option3_7.TabIndex = 254
		Me.Option3_7.Text = "Option3"
		Me.Option3_7.UseVisualStyleBackColor = False
		Me.Option3_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_17.Checked = True
		Me.Option3_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_17.Location = New System.Drawing.Point(8, 16)
		Me.Option3_17.Name = "Option3_17"
		Me.Option3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_17.Size = New System.Drawing.Size(17, 13)
		Me.Option3_17.TabIndex = 215
		Me.Option3_17.TabStop = True
		Me.Option3_17.Text = "Option3"
		Me.Option3_17.UseVisualStyleBackColor = False
		Me.SingleWrite_3.BackColor = System.Drawing.SystemColors.Control
		Me.SingleWrite_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleWrite_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleWrite_3.Location = New System.Drawing.Point(7, 515)
		Me.SingleWrite_3.Name = "SingleWrite_3"
		Me.SingleWrite_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleWrite_3.Size = New System.Drawing.Size(21, 20)
		Me.SingleWrite_3.TabIndex = 186
		Me.SingleWrite_3.Text = "W"
		Me.SingleWrite_3.UseVisualStyleBackColor = False
		Me.SingleRead_3.BackColor = System.Drawing.SystemColors.Control
		Me.SingleRead_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleRead_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleRead_3.Location = New System.Drawing.Point(7, 494)
		Me.SingleRead_3.Name = "SingleRead_3"
		Me.SingleRead_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleRead_3.Size = New System.Drawing.Size(21, 20)
		Me.SingleRead_3.TabIndex = 170
		Me.SingleRead_3.Text = "R"
		Me.SingleRead_3.UseVisualStyleBackColor = False
		Me.Addres1_3.AcceptsReturn = True
		Me.Addres1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres1_3.Enabled = False
		Me.Addres1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres1_3.Location = New System.Drawing.Point(2, 414)
		Me.Addres1_3.MaxLength = 4
		Me.Addres1_3.Name = "Addres1_3"
		Me.Addres1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres1_3.Size = New System.Drawing.Size(30, 20)
		Me.Addres1_3.TabIndex = 110
		Me.Addres1_3.Text = "1"
		Me.Addres1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Option3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_6.Location = New System.Drawing.Point(8, 286)
		Me.Option3_6.Name = "Option3_6"
		Me.Option3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_6.Size = New System.Drawing.Size(17, 13)
		Me.Option3_6.TabIndex = 27
		Me.Option3_6.Text = "Option3"
		Me.Option3_6.UseVisualStyleBackColor = False
		Me.Option3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_5.Location = New System.Drawing.Point(8, 235)
		Me.Option3_5.Name = "Option3_5"
		Me.Option3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_5.Size = New System.Drawing.Size(17, 13)
		Me.Option3_5.TabIndex = 26
		Me.Option3_5.Text = "Option3"
		Me.Option3_5.UseVisualStyleBackColor = False
		Me.Option3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_4.Location = New System.Drawing.Point(8, 119)
		Me.Option3_4.Name = "Option3_4"
		Me.Option3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_4.Size = New System.Drawing.Size(17, 13)
		Me.Option3_4.TabIndex = 25
		Me.Option3_4.Text = "Option3"
		Me.Option3_4.UseVisualStyleBackColor = False
		Me.Option3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_3.Location = New System.Drawing.Point(8, 106)
		Me.Option3_3.Name = "Option3_3"
		Me.Option3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_3.Size = New System.Drawing.Size(17, 13)
		Me.Option3_3.TabIndex = 24
		Me.Option3_3.Text = "Option3"
		Me.Option3_3.UseVisualStyleBackColor = False
		Me.Option3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_2.Location = New System.Drawing.Point(8, 93)
		Me.Option3_2.Name = "Option3_2"
		Me.Option3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_2.Size = New System.Drawing.Size(17, 13)
		Me.Option3_2.TabIndex = 23
		Me.Option3_2.Text = "Option3"
		Me.Option3_2.UseVisualStyleBackColor = False
		Me.Option3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3_0.Location = New System.Drawing.Point(8, 47)
		Me.Option3_0.Name = "Option3_0"
		Me.Option3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3_0.Size = New System.Drawing.Size(17, 13)
		Me.Option3_0.TabIndex = 22
		Me.Option3_0.Text = "Option3"
		Me.Option3_0.UseVisualStyleBackColor = False
		Me.LabelSimple1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple1_3.Location = New System.Drawing.Point(7, 454)
		Me.LabelSimple1_3.Name = "LabelSimple1_3"
		Me.LabelSimple1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple1_3.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple1_3.TabIndex = 1042
		Me.frmPort_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frmPort_2.Controls.Add(Me.Extra2A_2)
		Me.frmPort_2.Controls.Add(Me.RCD2_2)
		Me.frmPort_2.Controls.Add(Me.TrainAdres_2)
		Me.frmPort_2.Controls.Add(Me.Option2_18)
		Me.frmPort_2.Controls.Add(Me.BlockDelay_2)
		Me.frmPort_2.Controls.Add(Me.Feedback_2)
		Me.frmPort_2.Controls.Add(Me.Extra1A_2)
		Me.frmPort_2.Controls.Add(Me.Extra1B_2)
		Me.frmPort_2.Controls.Add(Me.Option2_16)
		Me.frmPort_2.Controls.Add(Me.Option2_15)
		Me.frmPort_2.Controls.Add(Me.Option2_14)
		Me.frmPort_2.Controls.Add(Me.PulsCode_2)
		Me.frmPort_2.Controls.Add(Me.Option2_13)
		Me.frmPort_2.Controls.Add(Me.Option2_12)
		Me.frmPort_2.Controls.Add(Me.Option2_1)
		Me.frmPort_2.Controls.Add(Me.Multi_2)
		Me.frmPort_2.Controls.Add(Me.Blink_2)
		Me.frmPort_2.Controls.Add(Me.Option2_9)
		Me.frmPort_2.Controls.Add(Me.Option2_8)
		Me.frmPort_2.Controls.Add(Me.Option2_11)
		Me.frmPort_2.Controls.Add(Me.Option2_10)
		Me.frmPort_2.Controls.Add(Me.Option2_7)
		Me.frmPort_2.Controls.Add(Me.Option2_17)
		Me.frmPort_2.Controls.Add(Me.SingleWrite_2)
		Me.frmPort_2.Controls.Add(Me.SingleRead_2)
		Me.frmPort_2.Controls.Add(Me.txtSV_8)
		Me.frmPort_2.Controls.Add(Me.txtSV_7)
		Me.frmPort_2.Controls.Add(Me.txtSV_6)
		Me.frmPort_2.Controls.Add(Me.Addres1_2)
		Me.frmPort_2.Controls.Add(Me.Option2_6)
		Me.frmPort_2.Controls.Add(Me.Option2_5)
		Me.frmPort_2.Controls.Add(Me.Option2_4)
		Me.frmPort_2.Controls.Add(Me.Option2_3)
		Me.frmPort_2.Controls.Add(Me.Option2_2)
		Me.frmPort_2.Controls.Add(Me.Option2_0)
		Me.frmPort_2.Controls.Add(Me.LabelSimple1_2)
		Me.frmPort_2.Controls.Add(Me.Testbutton2_2)
		Me.frmPort_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmPort_2.Location = New System.Drawing.Point(42, 24)
		Me.frmPort_2.Name = "frmPort_2"
		Me.frmPort_2.Padding = New System.Windows.Forms.Padding(0)
		Me.frmPort_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPort_2.Size = New System.Drawing.Size(35, 539)
		Me.frmPort_2.TabIndex = 1
		Me.frmPort_2.TabStop = False
		Me.frmPort_2.Text = "2"
		Me.Extra2A_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Extra2A_2.Controls.Add(Me.Option20_5)
		Me.Extra2A_2.Controls.Add(Me.Frame5_17)
		Me.Extra2A_2.Controls.Add(Me.Option20_4)
		Me.Extra2A_2.Controls.Add(Me.Option20_3)
		Me.Extra2A_2.Controls.Add(Me.Addres3_2)
		Me.Extra2A_2.Controls.Add(Me.txtSV_131)
		Me.Extra2A_2.Controls.Add(Me.txtSV_132)
		Me.Extra2A_2.Controls.Add(Me.txtSV_133)
		Me.Extra2A_2.Controls.Add(Me.LabelSimple3_2)
		Me.Extra2A_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra2A_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra2A_2.Location = New System.Drawing.Point(24, 16)
		Me.Extra2A_2.Name = "Extra2A_2"
		Me.Extra2A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra2A_2.Size = New System.Drawing.Size(32, 198)
		Me.Extra2A_2.TabIndex = 843
		Me.Extra2A_2.Visible = False
		Me.Option20_5.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Option20_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option20_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option20_5.Location = New System.Drawing.Point(0, 0)
		Me.Option20_5.Name = "Option20_5"
	End Sub
#End Region
End Class
