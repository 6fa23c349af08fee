Partial Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart17()
		Option9_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option9_6.Size = New System.Drawing.Size(17, 13)
		Option9_6.TabIndex = 63
		Option9_6.Text = "Option9"
		Option9_6.UseVisualStyleBackColor = False
		Option9_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option9_5.Cursor = System.Windows.Forms.Cursors.Default
		Option9_5.ForeColor = System.Drawing.SystemColors.ControlText
		Option9_5.Location = New System.Drawing.Point(8, 235)
		Option9_5.Name = "Option9_5"
		Option9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option9_5.Size = New System.Drawing.Size(17, 13)
		Option9_5.TabIndex = 62
		Option9_5.Text = "Option9"
		Option9_5.UseVisualStyleBackColor = False
		Option9_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option9_4.Cursor = System.Windows.Forms.Cursors.Default
		Option9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Option9_4.Location = New System.Drawing.Point(8, 119)
		Option9_4.Name = "Option9_4"
		Option9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option9_4.Size = New System.Drawing.Size(17, 13)
		Option9_4.TabIndex = 61
		Option9_4.Text = "Option9"
		Option9_4.UseVisualStyleBackColor = False
		Option9_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option9_3.Cursor = System.Windows.Forms.Cursors.Default
		Option9_3.ForeColor = System.Drawing.SystemColors.ControlText
		Option9_3.Location = New System.Drawing.Point(8, 106)
		Option9_3.Name = "Option9_3"
		Option9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option9_3.Size = New System.Drawing.Size(17, 13)
		Option9_3.TabIndex = 60
		Option9_3.Text = "Option9"
		Option9_3.UseVisualStyleBackColor = False
		Option9_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option9_2.Cursor = System.Windows.Forms.Cursors.Default
		Option9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Option9_2.Location = New System.Drawing.Point(8, 93)
		Option9_2.Name = "Option9_2"
		Option9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option9_2.Size = New System.Drawing.Size(17, 13)
		Option9_2.TabIndex = 59
		Option9_2.Text = "Option9"
		Option9_2.UseVisualStyleBackColor = False
		Option9_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option9_0.Cursor = System.Windows.Forms.Cursors.Default
		Option9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Option9_0.Location = New System.Drawing.Point(8, 47)
		Option9_0.Name = "Option9_0"
		Option9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option9_0.Size = New System.Drawing.Size(17, 13)
		Option9_0.TabIndex = 58
		Option9_0.Text = "Option9"
		Option9_0.UseVisualStyleBackColor = False
		BlockDisplay_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		BlockDisplay_9.Cursor = System.Windows.Forms.Cursors.Default
		BlockDisplay_9.Enabled = False
		BlockDisplay_9.ForeColor = System.Drawing.SystemColors.ControlText
		BlockDisplay_9.Location = New System.Drawing.Point(9, 248)
		BlockDisplay_9.Name = "BlockDisplay_9"
		BlockDisplay_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		BlockDisplay_9.Size = New System.Drawing.Size(17, 17)
		BlockDisplay_9.TabIndex = 1685
		BlockDisplay_9.Text = "Blink"
		BlockDisplay_9.UseVisualStyleBackColor = False
		LabelSimple1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(239, System.Byte), Integer))
		LabelSimple1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple1_9.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple1_9.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple1_9.Location = New System.Drawing.Point(7, 454)
		LabelSimple1_9.Name = "LabelSimple1_9"
		LabelSimple1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple1_9.Size = New System.Drawing.Size(19, 19)
		LabelSimple1_9.TabIndex = 1048
		frmPort_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		frmPort_8.Controls.Add(RCD2_8)
		frmPort_8.Controls.Add(TrainAdres_8)
		frmPort_8.Controls.Add(Option8_18)
		frmPort_8.Controls.Add(Extra2A_8)
		frmPort_8.Controls.Add(BlockDelay_8)
		frmPort_8.Controls.Add(Feedback_8)
		frmPort_8.Controls.Add(Extra1A_8)
		frmPort_8.Controls.Add(Extra1B_8)
		frmPort_8.Controls.Add(Testbutton2_8)
		frmPort_8.Controls.Add(Option8_16)
		frmPort_8.Controls.Add(Option8_15)
		frmPort_8.Controls.Add(Option8_14)
		frmPort_8.Controls.Add(PulsCode_8)
		frmPort_8.Controls.Add(Option8_13)
		frmPort_8.Controls.Add(Option8_12)
		frmPort_8.Controls.Add(Option8_1)
		frmPort_8.Controls.Add(Multi_8)
		frmPort_8.Controls.Add(Blink_8)
		frmPort_8.Controls.Add(Option8_9)
		frmPort_8.Controls.Add(Option8_8)
		frmPort_8.Controls.Add(Option8_11)
		frmPort_8.Controls.Add(Option8_10)
		frmPort_8.Controls.Add(Option8_7)
		frmPort_8.Controls.Add(Option8_17)
		frmPort_8.Controls.Add(SingleWrite_8)
		frmPort_8.Controls.Add(SingleRead_8)
		frmPort_8.Controls.Add(txtSV_26)
		frmPort_8.Controls.Add(txtSV_25)
		frmPort_8.Controls.Add(txtSV_24)
		frmPort_8.Controls.Add(Addres1_8)
		frmPort_8.Controls.Add(Option8_6)
		frmPort_8.Controls.Add(Option8_5)
		frmPort_8.Controls.Add(Option8_4)
		frmPort_8.Controls.Add(Option8_3)
		frmPort_8.Controls.Add(Option8_2)
		frmPort_8.Controls.Add(Option8_0)
		frmPort_8.Controls.Add(LabelSimple1_8)
		frmPort_8.ForeColor = System.Drawing.SystemColors.ControlText
		frmPort_8.Location = New System.Drawing.Point(252, 24)
		frmPort_8.Name = "frmPort_8"
		frmPort_8.Padding = New System.Windows.Forms.Padding(0)
		frmPort_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		frmPort_8.Size = New System.Drawing.Size(35, 539)
		frmPort_8.TabIndex = 8
		frmPort_8.TabStop = False
		frmPort_8.Text = "8"
		RCD2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		RCD2_8.Cursor = System.Windows.Forms.Cursors.Default
		RCD2_8.ForeColor = System.Drawing.SystemColors.ControlText
		RCD2_8.Location = New System.Drawing.Point(2, 92)
		RCD2_8.Name = "RCD2_8"
		RCD2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCD2_8.Size = New System.Drawing.Size(30, 125)
		RCD2_8.TabIndex = 1715
		RCD2_8.Visible = False
		TrainAdres_8.AcceptsReturn = True
		TrainAdres_8.BackColor = System.Drawing.Color.Yellow
		TrainAdres_8.Cursor = System.Windows.Forms.Cursors.IBeam
		TrainAdres_8.ForeColor = System.Drawing.SystemColors.Desktop
		TrainAdres_8.Location = New System.Drawing.Point(2, 28)
		TrainAdres_8.MaxLength = 0
		TrainAdres_8.Name = "TrainAdres_8"
		TrainAdres_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		TrainAdres_8.Size = New System.Drawing.Size(30, 20)
		TrainAdres_8.TabIndex = 1102
		TrainAdres_8.Text = "0"
		TrainAdres_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		TrainAdres_8.Visible = False
		Option8_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_18.Cursor = System.Windows.Forms.Cursors.Default
		Option8_18.Enabled = False
		Option8_18.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_18.Location = New System.Drawing.Point(8, 196)
		Option8_18.Name = "Option8_18"
		Option8_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_18.Size = New System.Drawing.Size(17, 13)
		Option8_18.TabIndex = 1027
		Option8_18.Text = "Option8"
		Option8_18.UseVisualStyleBackColor = False
		Extra2A_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Extra2A_8.Controls.Add(Option20_23)
		Extra2A_8.Controls.Add(Frame5_23)
		Extra2A_8.Controls.Add(Option20_22)
		Extra2A_8.Controls.Add(Option20_21)
		Extra2A_8.Controls.Add(Addres3_8)
		Extra2A_8.Controls.Add(txtSV_149)
		Extra2A_8.Controls.Add(txtSV_150)
		Extra2A_8.Controls.Add(txtSV_151)
		Extra2A_8.Controls.Add(LabelSimple3_8)
		Extra2A_8.Cursor = System.Windows.Forms.Cursors.Default
		Extra2A_8.ForeColor = System.Drawing.SystemColors.ControlText
		Extra2A_8.Location = New System.Drawing.Point(0, 40)
		Extra2A_8.Name = "Extra2A_8"
		Extra2A_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra2A_8.Size = New System.Drawing.Size(32, 198)
		Extra2A_8.TabIndex = 915
		Extra2A_8.Visible = False
		Option20_23.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option20_23.Cursor = System.Windows.Forms.Cursors.Default
		Option20_23.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_23.Location = New System.Drawing.Point(0, 0)
		Option20_23.Name = "Option20_23"
		Option20_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_23.Size = New System.Drawing.Size(17, 13)
		Option20_23.TabIndex = 926
		Option20_23.Text = "Option18"
		Option20_23.UseVisualStyleBackColor = False
		Option20_23.Visible = False
		Frame5_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Frame5_23.Controls.Add(Option19_23)
		Frame5_23.Controls.Add(Option19_22)
		Frame5_23.Controls.Add(Option19_21)
		Frame5_23.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_23.Location = New System.Drawing.Point(5, 2)
		Frame5_23.Name = "Frame5_23"
		Frame5_23.Padding = New System.Windows.Forms.Padding(0)
		Frame5_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_23.Size = New System.Drawing.Size(23, 57)
		Frame5_23.TabIndex = 922
		Frame5_23.TabStop = False
		Option19_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option19_23.Cursor = System.Windows.Forms.Cursors.Default
		Option19_23.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_23.Location = New System.Drawing.Point(4, 40)
		Option19_23.Name = "Option19_23"
		Option19_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_23.Size = New System.Drawing.Size(12, 13)
		Option19_23.TabIndex = 925
		Option19_23.UseVisualStyleBackColor = False
		Option19_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option19_22.Cursor = System.Windows.Forms.Cursors.Default
		Option19_22.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_22.Location = New System.Drawing.Point(4, 27)
		Option19_22.Name = "Option19_22"
		Option19_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_22.Size = New System.Drawing.Size(12, 13)
		Option19_22.TabIndex = 924
		Option19_22.UseVisualStyleBackColor = False
		Option19_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option19_21.Checked = True
		Option19_21.Cursor = System.Windows.Forms.Cursors.Default
		Option19_21.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_21.Location = New System.Drawing.Point(4, 8)
		Option19_21.Name = "Option19_21"
		Option19_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_21.Size = New System.Drawing.Size(12, 17)
		Option19_21.TabIndex = 923
		Option19_21.TabStop = True
		Option19_21.UseVisualStyleBackColor = False
		Option20_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option20_22.Cursor = System.Windows.Forms.Cursors.Default
		Option20_22.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_22.Location = New System.Drawing.Point(8, 76)
		Option20_22.Name = "Option20_22"
		Option20_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_22.Size = New System.Drawing.Size(17, 13)
		Option20_22.TabIndex = 921
		Option20_22.Text = "Option18"
		Option20_22.UseVisualStyleBackColor = False
		Option20_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option20_21.Cursor = System.Windows.Forms.Cursors.Default
		Option20_21.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_21.Location = New System.Drawing.Point(8, 63)
		Option20_21.Name = "Option20_21"
		Option20_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_21.Size = New System.Drawing.Size(17, 13)
		Option20_21.TabIndex = 920
		Option20_21.Text = "Option18"
		Option20_21.UseVisualStyleBackColor = False
		Addres3_8.AcceptsReturn = True
		Addres3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(240, System.Byte), Integer), CType(CType(240, System.Byte), Integer))
		Addres3_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres3_8.Enabled = False
		Addres3_8.ForeColor = System.Drawing.SystemColors.WindowText
		Addres3_8.Location = New System.Drawing.Point(1, 93)
		Addres3_8.MaxLength = 4
		Addres3_8.Name = "Addres3_8"
		Addres3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres3_8.Size = New System.Drawing.Size(30, 20)
		Addres3_8.TabIndex = 919
		Addres3_8.Text = "1"
		Addres3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		LabelSimple3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(239, System.Byte), Integer))
		LabelSimple3_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple3_8.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple3_8.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple3_8.Location = New System.Drawing.Point(7, 133)
		LabelSimple3_8.Name = "LabelSimple3_8"
		LabelSimple3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple3_8.Size = New System.Drawing.Size(19, 19)
		LabelSimple3_8.TabIndex = 1077
		BlockDelay_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		BlockDelay_8.Cursor = System.Windows.Forms.Cursors.Default
		BlockDelay_8.Enabled = False
		BlockDelay_8.ForeColor = System.Drawing.SystemColors.ControlText
		BlockDelay_8.Location = New System.Drawing.Point(8, 74)
		BlockDelay_8.Name = "BlockDelay_8"
		BlockDelay_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		BlockDelay_8.Size = New System.Drawing.Size(17, 17)
		BlockDelay_8.TabIndex = 813
		BlockDelay_8.Text = "Check1"
		BlockDelay_8.UseVisualStyleBackColor = False
		Feedback_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, System.Byte), Integer), CType(CType(192, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Feedback_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Feedback_8.Cursor = System.Windows.Forms.Cursors.Default
		Feedback_8.ForeColor = System.Drawing.SystemColors.ControlText
		Feedback_8.Location = New System.Drawing.Point(9, 33)
		Feedback_8.Name = "Feedback_8"
		Feedback_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Feedback_8.Size = New System.Drawing.Size(13, 13)
		Feedback_8.TabIndex = 796
		Feedback_8.TabStop = False
		Feedback_8.Visible = False
		Extra1A_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer))
		Extra1A_8.Controls.Add(Option18_23)
		Extra1A_8.Controls.Add(txtSV_74)
		Extra1A_8.Controls.Add(txtSV_73)
		Extra1A_8.Controls.Add(txtSV_72)
		Extra1A_8.Controls.Add(Addres2_8)
		Extra1A_8.Controls.Add(Option18_21)
		Extra1A_8.Controls.Add(Option18_22)
		Extra1A_8.Controls.Add(Frame5_7)
		Extra1A_8.Controls.Add(LabelSimple2_8)
		Extra1A_8.Cursor = System.Windows.Forms.Cursors.Default
		Extra1A_8.ForeColor = System.Drawing.SystemColors.ControlText
		Extra1A_8.Location = New System.Drawing.Point(1, 179)
		Extra1A_8.Name = "Extra1A_8"
		Extra1A_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra1A_8.Size = New System.Drawing.Size(32, 198)
		Extra1A_8.TabIndex = 543
		Extra1A_8.Visible = False
		Option18_23.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option18_23.Cursor = System.Windows.Forms.Cursors.Default
		Option18_23.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_23.Location = New System.Drawing.Point(0, 0)
		Option18_23.Name = "Option18_23"
		Option18_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_23.Size = New System.Drawing.Size(17, 13)
		Option18_23.TabIndex = 673
		Option18_23.UseVisualStyleBackColor = False
		Option18_23.Visible = False
		Addres2_8.AcceptsReturn = True
		Addres2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(240, System.Byte), Integer), CType(CType(240, System.Byte), Integer))
		Addres2_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres2_8.Enabled = False
		Addres2_8.ForeColor = System.Drawing.SystemColors.WindowText
		Addres2_8.Location = New System.Drawing.Point(1, 93)
		Addres2_8.MaxLength = 4
		Addres2_8.Name = "Addres2_8"
		Addres2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres2_8.Size = New System.Drawing.Size(30, 20)
		Addres2_8.TabIndex = 550
		Addres2_8.Text = "1"
		Addres2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Option18_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer))
		Option18_21.Cursor = System.Windows.Forms.Cursors.Default
		Option18_21.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_21.Location = New System.Drawing.Point(8, 63)
		Option18_21.Name = "Option18_21"
		Option18_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_21.Size = New System.Drawing.Size(17, 13)
		Option18_21.TabIndex = 549
		Option18_21.UseVisualStyleBackColor = False
		Option18_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer))
		Option18_22.Cursor = System.Windows.Forms.Cursors.Default
		Option18_22.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_22.Location = New System.Drawing.Point(8, 76)
		Option18_22.Name = "Option18_22"
		Option18_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_22.Size = New System.Drawing.Size(17, 13)
		Option18_22.TabIndex = 548
		Option18_22.UseVisualStyleBackColor = False
		Frame5_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer))
		Frame5_7.Controls.Add(Option17_21)
		Frame5_7.Controls.Add(Option17_22)
		Frame5_7.Controls.Add(Option17_23)
		Frame5_7.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_7.Location = New System.Drawing.Point(5, 2)
		Frame5_7.Name = "Frame5_7"
		Frame5_7.Padding = New System.Windows.Forms.Padding(0)
		Frame5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_7.Size = New System.Drawing.Size(23, 57)
		Frame5_7.TabIndex = 544
		Frame5_7.TabStop = False
		Option17_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer))
		Option17_21.Checked = True
		Option17_21.Cursor = System.Windows.Forms.Cursors.Default
		Option17_21.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_21.Location = New System.Drawing.Point(4, 8)
		Option17_21.Name = "Option17_21"
		Option17_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_21.Size = New System.Drawing.Size(11, 17)
		Option17_21.TabIndex = 547
		Option17_21.TabStop = True
		Option17_21.UseVisualStyleBackColor = False
		Option17_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer))
		Option17_22.Cursor = System.Windows.Forms.Cursors.Default
		Option17_22.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_22.Location = New System.Drawing.Point(4, 27)
		Option17_22.Name = "Option17_22"
		Option17_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_22.Size = New System.Drawing.Size(11, 13)
		Option17_22.TabIndex = 546
		Option17_22.UseVisualStyleBackColor = False
		Option17_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer))
		Option17_23.Cursor = System.Windows.Forms.Cursors.Default
		Option17_23.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_23.Location = New System.Drawing.Point(4, 40)
		Option17_23.Name = "Option17_23"
		Option17_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_23.Size = New System.Drawing.Size(11, 13)
		Option17_23.TabIndex = 545
		Option17_23.UseVisualStyleBackColor = False
		LabelSimple2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(239, System.Byte), Integer))
		LabelSimple2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple2_8.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple2_8.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple2_8.Location = New System.Drawing.Point(7, 133)
		LabelSimple2_8.Name = "LabelSimple2_8"
		LabelSimple2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple2_8.Size = New System.Drawing.Size(19, 19)
		LabelSimple2_8.TabIndex = 1062
		Extra1B_8.BackColor = System.Drawing.SystemColors.InactiveBorder
		Extra1B_8.Controls.Add(Label5_8)
		Extra1B_8.Cursor = System.Windows.Forms.Cursors.Default
		Extra1B_8.ForeColor = System.Drawing.SystemColors.ControlText
		Extra1B_8.Location = New System.Drawing.Point(1, 179)
		Extra1B_8.Name = "Extra1B_8"
		Extra1B_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra1B_8.Size = New System.Drawing.Size(32, 198)
		Extra1B_8.TabIndex = 649
		Extra1B_8.Visible = False
		Label5_8.BackColor = System.Drawing.SystemColors.InactiveBorder
		Label5_8.Cursor = System.Windows.Forms.Cursors.Default
		Label5_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(0, System.Byte), Integer), CType(CType(0, System.Byte), Integer))
		Label5_8.Location = New System.Drawing.Point(8, 40)
		Label5_8.Name = "Label5_8"
		Label5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label5_8.Size = New System.Drawing.Size(17, 25)
		Label5_8.TabIndex = 695
		Label5_8.Text = "X"
		Testbutton2_8.BackColor = System.Drawing.SystemColors.Control
		Testbutton2_8.Cursor = System.Windows.Forms.Cursors.Default
		Testbutton2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Testbutton2_8.Location = New System.Drawing.Point(1, 213)
		Testbutton2_8.Name = "Testbutton2_8"
		Testbutton2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Testbutton2_8.Size = New System.Drawing.Size(34, 20)
		Testbutton2_8.TabIndex = 789
		Testbutton2_8.Text = "P"
		Testbutton2_8.UseVisualStyleBackColor = False
		Testbutton2_8.Visible = False
		Option8_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_16.Cursor = System.Windows.Forms.Cursors.Default
		Option8_16.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_16.Location = New System.Drawing.Point(8, 180)
		Option8_16.Name = "Option8_16"
		Option8_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_16.Size = New System.Drawing.Size(17, 13)
		Option8_16.TabIndex = 465
		Option8_16.Text = "Option8"
		Option8_16.UseVisualStyleBackColor = False
		Option8_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_15.Cursor = System.Windows.Forms.Cursors.Default
		Option8_15.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_15.Location = New System.Drawing.Point(8, 167)
		Option8_15.Name = "Option8_15"
		Option8_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_15.Size = New System.Drawing.Size(17, 13)
		Option8_15.TabIndex = 450
		Option8_15.Text = "Option8"
		Option8_15.UseVisualStyleBackColor = False
		Option8_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_14.Cursor = System.Windows.Forms.Cursors.Default
		Option8_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_14.Location = New System.Drawing.Point(8, 154)
		Option8_14.Name = "Option8_14"
		Option8_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_14.Size = New System.Drawing.Size(17, 13)
		Option8_14.TabIndex = 436
		Option8_14.Text = "Option8"
		Option8_14.UseVisualStyleBackColor = False
		PulsCode_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		PulsCode_8.Cursor = System.Windows.Forms.Cursors.Default
		PulsCode_8.Enabled = False
		PulsCode_8.ForeColor = System.Drawing.SystemColors.ControlText
		PulsCode_8.Location = New System.Drawing.Point(8, 134)
		PulsCode_8.Name = "PulsCode_8"
		PulsCode_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		PulsCode_8.Size = New System.Drawing.Size(17, 17)
		PulsCode_8.TabIndex = 421
		PulsCode_8.Text = "Code"
		PulsCode_8.UseVisualStyleBackColor = False
		Option8_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_13.Cursor = System.Windows.Forms.Cursors.Default
		Option8_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_13.Location = New System.Drawing.Point(8, 398)
		Option8_13.Name = "Option8_13"
		Option8_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_13.Size = New System.Drawing.Size(17, 13)
		Option8_13.TabIndex = 389
		Option8_13.Text = "Option8"
		Option8_13.UseVisualStyleBackColor = False
		Option8_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_12.Cursor = System.Windows.Forms.Cursors.Default
		Option8_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_12.Location = New System.Drawing.Point(8, 372)
		Option8_12.Name = "Option8_12"
		Option8_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_12.Size = New System.Drawing.Size(17, 13)
		Option8_12.TabIndex = 388
		Option8_12.Text = "Option8"
		Option8_12.UseVisualStyleBackColor = False
		Option8_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_1.Cursor = System.Windows.Forms.Cursors.Default
		Option8_1.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_1.Location = New System.Drawing.Point(8, 60)
		Option8_1.Name = "Option8_1"
		Option8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_1.Size = New System.Drawing.Size(17, 13)
		Option8_1.TabIndex = 366
		Option8_1.Text = "Option8"
		Option8_1.UseVisualStyleBackColor = False
		Multi_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Multi_8.Cursor = System.Windows.Forms.Cursors.Default
		Multi_8.Enabled = False
		Multi_8.ForeColor = System.Drawing.SystemColors.ControlText
		Multi_8.Location = New System.Drawing.Point(8, 338)
		Multi_8.Name = "Multi_8"
		Multi_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Multi_8.Size = New System.Drawing.Size(17, 17)
		Multi_8.TabIndex = 348
		Multi_8.Text = "Multi"
		Multi_8.UseVisualStyleBackColor = False
		Blink_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Blink_8.Cursor = System.Windows.Forms.Cursors.Default
		Blink_8.Enabled = False
		Blink_8.ForeColor = System.Drawing.SystemColors.ControlText
		Blink_8.Location = New System.Drawing.Point(9, 267)
		Blink_8.Name = "Blink_8"
		Blink_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Blink_8.Size = New System.Drawing.Size(17, 17)
		Blink_8.TabIndex = 330
		Blink_8.Text = "Blink"
		Blink_8.UseVisualStyleBackColor = False
		Option8_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_9.Cursor = System.Windows.Forms.Cursors.Default
		Option8_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_9.Location = New System.Drawing.Point(8, 325)
		Option8_9.Name = "Option8_9"
		Option8_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_9.Size = New System.Drawing.Size(17, 13)
		Option8_9.TabIndex = 311
		Option8_9.Text = "Option8"
		Option8_9.UseVisualStyleBackColor = False
		Option8_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_8.Cursor = System.Windows.Forms.Cursors.Default
		Option8_8.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_8.Location = New System.Drawing.Point(8, 312)
		Option8_8.Name = "Option8_8"
		Option8_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_8.Size = New System.Drawing.Size(17, 13)
		Option8_8.TabIndex = 310
		Option8_8.Text = "Option8"
		Option8_8.UseVisualStyleBackColor = False
		Option8_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_11.Cursor = System.Windows.Forms.Cursors.Default
		Option8_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_11.Location = New System.Drawing.Point(8, 385)
		Option8_11.Name = "Option8_11"
		Option8_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_11.Size = New System.Drawing.Size(17, 13)
		Option8_11.TabIndex = 275
		Option8_11.Text = "Option8"
		Option8_11.UseVisualStyleBackColor = False
		Option8_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_10.Cursor = System.Windows.Forms.Cursors.Default
		Option8_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_10.Location = New System.Drawing.Point(8, 359)
		Option8_10.Name = "Option8_10"
		Option8_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_10.Size = New System.Drawing.Size(17, 13)
		Option8_10.TabIndex = 274
		Option8_10.Text = "Option8"
		Option8_10.UseVisualStyleBackColor = False
		Option8_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_7.Cursor = System.Windows.Forms.Cursors.Default
		Option8_7.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_7.Location = New System.Drawing.Point(8, 299)
		Option8_7.Name = "Option8_7"
		Option8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_7.Size = New System.Drawing.Size(17, 13)
		Option8_7.TabIndex = 249
		Option8_7.Text = "Option8"
		Option8_7.UseVisualStyleBackColor = False
		Option8_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_17.Checked = True
		Option8_17.Cursor = System.Windows.Forms.Cursors.Default
		Option8_17.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_17.Location = New System.Drawing.Point(8, 16)
		Option8_17.Name = "Option8_17"
		Option8_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_17.Size = New System.Drawing.Size(17, 13)
		Option8_17.TabIndex = 220
		Option8_17.TabStop = True
		Option8_17.Text = "Option8"
		Option8_17.UseVisualStyleBackColor = False
		SingleWrite_8.BackColor = System.Drawing.SystemColors.Control
		SingleWrite_8.Cursor = System.Windows.Forms.Cursors.Default
		SingleWrite_8.ForeColor = System.Drawing.SystemColors.ControlText
		SingleWrite_8.Location = New System.Drawing.Point(7, 515)
		SingleWrite_8.Name = "SingleWrite_8"
		SingleWrite_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		SingleWrite_8.Size = New System.Drawing.Size(21, 20)
		SingleWrite_8.TabIndex = 191
		SingleWrite_8.Text = "W"
		SingleWrite_8.UseVisualStyleBackColor = False
		SingleRead_8.BackColor = System.Drawing.SystemColors.Control
		SingleRead_8.Cursor = System.Windows.Forms.Cursors.Default
		SingleRead_8.ForeColor = System.Drawing.SystemColors.ControlText
		SingleRead_8.Location = New System.Drawing.Point(7, 494)
		SingleRead_8.Name = "SingleRead_8"
		SingleRead_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		SingleRead_8.Size = New System.Drawing.Size(21, 20)
		SingleRead_8.TabIndex = 175
		SingleRead_8.Text = "R"
		SingleRead_8.UseVisualStyleBackColor = False
		Addres1_8.AcceptsReturn = True
		Addres1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(240, System.Byte), Integer), CType(CType(240, System.Byte), Integer))
		Addres1_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres1_8.Enabled = False
		Addres1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Addres1_8.Location = New System.Drawing.Point(2, 414)
		Addres1_8.MaxLength = 4
		Addres1_8.Name = "Addres1_8"
		Addres1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres1_8.Size = New System.Drawing.Size(30, 20)
		Addres1_8.TabIndex = 115
		Addres1_8.Text = "1"
		Addres1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Option8_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_6.Cursor = System.Windows.Forms.Cursors.Default
		Option8_6.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_6.Location = New System.Drawing.Point(8, 286)
		Option8_6.Name = "Option8_6"
		Option8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_6.Size = New System.Drawing.Size(17, 13)
		Option8_6.TabIndex = 57
		Option8_6.Text = "Option8"
		Option8_6.UseVisualStyleBackColor = False
		Option8_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_5.Cursor = System.Windows.Forms.Cursors.Default
		Option8_5.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_5.Location = New System.Drawing.Point(8, 235)
		Option8_5.Name = "Option8_5"
		Option8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_5.Size = New System.Drawing.Size(17, 13)
		Option8_5.TabIndex = 56
		Option8_5.Text = "Option8"
		Option8_5.UseVisualStyleBackColor = False
		Option8_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_4.Cursor = System.Windows.Forms.Cursors.Default
		Option8_4.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_4.Location = New System.Drawing.Point(8, 119)
		Option8_4.Name = "Option8_4"
		Option8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_4.Size = New System.Drawing.Size(17, 13)
		Option8_4.TabIndex = 55
		Option8_4.Text = "Option8"
		Option8_4.UseVisualStyleBackColor = False
		Option8_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_3.Cursor = System.Windows.Forms.Cursors.Default
		Option8_3.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_3.Location = New System.Drawing.Point(8, 106)
		Option8_3.Name = "Option8_3"
		Option8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_3.Size = New System.Drawing.Size(17, 13)
		Option8_3.TabIndex = 54
		Option8_3.Text = "Option8"
		Option8_3.UseVisualStyleBackColor = False
		Option8_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_2.Cursor = System.Windows.Forms.Cursors.Default
		Option8_2.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_2.Location = New System.Drawing.Point(8, 93)
		Option8_2.Name = "Option8_2"
		Option8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_2.Size = New System.Drawing.Size(17, 13)
		Option8_2.TabIndex = 53
		Option8_2.Text = "Option8"
		Option8_2.UseVisualStyleBackColor = False
		Option8_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		Option8_0.Cursor = System.Windows.Forms.Cursors.Default
		Option8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Option8_0.Location = New System.Drawing.Point(8, 47)
		Option8_0.Name = "Option8_0"
		Option8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option8_0.Size = New System.Drawing.Size(17, 13)
		Option8_0.TabIndex = 52
		Option8_0.Text = "Option8"
		Option8_0.UseVisualStyleBackColor = False
		LabelSimple1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(239, System.Byte), Integer))
		LabelSimple1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple1_8.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple1_8.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple1_8.Location = New System.Drawing.Point(7, 454)
		LabelSimple1_8.Name = "LabelSimple1_8"
		LabelSimple1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple1_8.Size = New System.Drawing.Size(19, 19)
		LabelSimple1_8.TabIndex = 1047
		frmPort_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		frmPort_7.Controls.Add(RCD2_7)
		frmPort_7.Controls.Add(TrainAdres_7)
		frmPort_7.Controls.Add(Extra2A_7)
		frmPort_7.Controls.Add(BlockDelay_7)
		frmPort_7.Controls.Add(Feedback_7)
		frmPort_7.Controls.Add(Extra1A_7)
		frmPort_7.Controls.Add(Extra1B_7)
		frmPort_7.Controls.Add(Testbutton2_7)
		frmPort_7.Controls.Add(Option7_16)
		frmPort_7.Controls.Add(Option7_15)
		frmPort_7.Controls.Add(Option7_14)
		frmPort_7.Controls.Add(PulsCode_7)
		frmPort_7.Controls.Add(Option7_13)
		frmPort_7.Controls.Add(Option7_12)
		frmPort_7.Controls.Add(Option7_1)
		frmPort_7.Controls.Add(Multi_7)
		frmPort_7.Controls.Add(Blink_7)
		frmPort_7.Controls.Add(Option7_9)
		frmPort_7.Controls.Add(Option7_8)
		frmPort_7.Controls.Add(Option7_11)
		frmPort_7.Controls.Add(Option7_10)
		frmPort_7.Controls.Add(Option7_7)
		frmPort_7.Controls.Add(Option7_17)
		frmPort_7.Controls.Add(SingleWrite_7)
		frmPort_7.Controls.Add(SingleRead_7)
		frmPort_7.Controls.Add(txtSV_23)
		frmPort_7.Controls.Add(txtSV_22)
		frmPort_7.Controls.Add(txtSV_21)
		frmPort_7.Controls.Add(Addres1_7)
		frmPort_7.Controls.Add(Option7_6)
		frmPort_7.Controls.Add(Option7_5)
		frmPort_7.Controls.Add(Option7_4)
		frmPort_7.Controls.Add(Option7_3)
		frmPort_7.Controls.Add(Option7_2)
		frmPort_7.Controls.Add(Option7_0)
		frmPort_7.Controls.Add(LabelSimple1_7)
		frmPort_7.ForeColor = System.Drawing.SystemColors.ControlText
		frmPort_7.Location = New System.Drawing.Point(217, 24)
		frmPort_7.Name = "frmPort_7"
		frmPort_7.Padding = New System.Windows.Forms.Padding(0)
		frmPort_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		frmPort_7.Size = New System.Drawing.Size(35, 539)
		frmPort_7.TabIndex = 7
		frmPort_7.TabStop = False
		frmPort_7.Text = "7"
		RCD2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		RCD2_7.Controls.Add(TrainInf_7)
		RCD2_7.Controls.Add(DIR_7)
		RCD2_7.Controls.Add(RCDbox_10)
		RCD2_7.Controls.Add(RCDbox_11)
		RCD2_7.Controls.Add(RCDbox_12)
		RCD2_7.Cursor = System.Windows.Forms.Cursors.Default
		RCD2_7.ForeColor = System.Drawing.SystemColors.ControlText
		RCD2_7.Location = New System.Drawing.Point(2, 92)
		RCD2_7.Name = "RCD2_7"
		RCD2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCD2_7.Size = New System.Drawing.Size(30, 125)
		RCD2_7.TabIndex = 1736
		RCD2_7.Visible = False
		TrainInf_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		TrainInf_7.Cursor = System.Windows.Forms.Cursors.Default
		TrainInf_7.Enabled = False
		TrainInf_7.ForeColor = System.Drawing.SystemColors.ControlText
		TrainInf_7.Location = New System.Drawing.Point(8, 34)
		TrainInf_7.Name = "TrainInf_7"
		TrainInf_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		TrainInf_7.Size = New System.Drawing.Size(17, 17)
		TrainInf_7.TabIndex = 1741
		TrainInf_7.UseVisualStyleBackColor = False
		DIR_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		DIR_7.Cursor = System.Windows.Forms.Cursors.Default
		DIR_7.Enabled = False
		DIR_7.ForeColor = System.Drawing.SystemColors.ControlText
		DIR_7.Location = New System.Drawing.Point(8, 57)
		DIR_7.Name = "DIR_7"
		DIR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		DIR_7.Size = New System.Drawing.Size(17, 17)
		DIR_7.TabIndex = 1740
		DIR_7.Text = "Check1"
		DIR_7.UseVisualStyleBackColor = False
		RCDbox_10.AcceptsReturn = True
		RCDbox_10.BackColor = System.Drawing.SystemColors.Window
		RCDbox_10.Cursor = System.Windows.Forms.Cursors.IBeam
		RCDbox_10.ForeColor = System.Drawing.SystemColors.WindowText
		RCDbox_10.Location = New System.Drawing.Point(3, 14)
		RCDbox_10.MaxLength = 0
		RCDbox_10.Name = "RCDbox_10"
		RCDbox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCDbox_10.Size = New System.Drawing.Size(25, 20)
		RCDbox_10.TabIndex = 1739
		RCDbox_10.Text = "0"
		RCDbox_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		RCDbox_10.Visible = False
		RCDbox_11.AcceptsReturn = True
		RCDbox_11.BackColor = System.Drawing.SystemColors.Window
		RCDbox_11.Cursor = System.Windows.Forms.Cursors.IBeam
		RCDbox_11.Enabled = False
		RCDbox_11.ForeColor = System.Drawing.SystemColors.WindowText
		RCDbox_11.Location = New System.Drawing.Point(3, 78)
		RCDbox_11.MaxLength = 0
		RCDbox_11.Name = "RCDbox_11"
		RCDbox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCDbox_11.Size = New System.Drawing.Size(25, 20)
		RCDbox_11.TabIndex = 1738
		RCDbox_11.Text = "0"
		RCDbox_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		RCDbox_12.AcceptsReturn = True
		RCDbox_12.BackColor = System.Drawing.SystemColors.Window
		RCDbox_12.Cursor = System.Windows.Forms.Cursors.IBeam
		RCDbox_12.Enabled = False
		RCDbox_12.ForeColor = System.Drawing.SystemColors.WindowText
		RCDbox_12.Location = New System.Drawing.Point(3, 105)
		RCDbox_12.MaxLength = 0
		RCDbox_12.Name = "RCDbox_12"
		RCDbox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCDbox_12.Size = New System.Drawing.Size(25, 20)
		RCDbox_12.TabIndex = 1737
		RCDbox_12.Text = "0"
		RCDbox_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		TrainAdres_7.AcceptsReturn = True
		TrainAdres_7.BackColor = System.Drawing.Color.Yellow
		TrainAdres_7.Cursor = System.Windows.Forms.Cursors.IBeam
		TrainAdres_7.ForeColor = System.Drawing.SystemColors.Desktop
		TrainAdres_7.Location = New System.Drawing.Point(2, 28)
		TrainAdres_7.MaxLength = 0
		TrainAdres_7.Name = "TrainAdres_7"
		TrainAdres_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		TrainAdres_7.Size = New System.Drawing.Size(30, 20)
		TrainAdres_7.TabIndex = 1101
		TrainAdres_7.Text = "0"
		TrainAdres_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		TrainAdres_7.Visible = False
		Extra2A_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Extra2A_7.Controls.Add(Option20_20)
		Extra2A_7.Controls.Add(Frame5_22)
		Extra2A_7.Controls.Add(Option20_19)
		Extra2A_7.Controls.Add(Option20_18)
		Extra2A_7.Controls.Add(Addres3_7)
		Extra2A_7.Controls.Add(txtSV_146)
		Extra2A_7.Controls.Add(txtSV_147)
		Extra2A_7.Controls.Add(txtSV_148)
		Extra2A_7.Controls.Add(LabelSimple3_7)
		Extra2A_7.Cursor = System.Windows.Forms.Cursors.Default
		Extra2A_7.ForeColor = System.Drawing.SystemColors.ControlText
		Extra2A_7.Location = New System.Drawing.Point(0, 16)
		Extra2A_7.Name = "Extra2A_7"
		Extra2A_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra2A_7.Size = New System.Drawing.Size(32, 198)
		Extra2A_7.TabIndex = 903
		Extra2A_7.Visible = False
		Option20_20.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option20_20.Cursor = System.Windows.Forms.Cursors.Default
		Option20_20.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_20.Location = New System.Drawing.Point(0, 0)
		Option20_20.Name = "Option20_20"
		Option20_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_20.Size = New System.Drawing.Size(17, 13)
		Option20_20.TabIndex = 914
		Option20_20.Text = "Option18"
		Option20_20.UseVisualStyleBackColor = False
		Option20_20.Visible = False
		Frame5_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Frame5_22.Controls.Add(Option19_20)
		Frame5_22.Controls.Add(Option19_19)
		Frame5_22.Controls.Add(Option19_18)
		Frame5_22.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_22.Location = New System.Drawing.Point(5, 2)
		Frame5_22.Name = "Frame5_22"
		Frame5_22.Padding = New System.Windows.Forms.Padding(0)
		Frame5_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_22.Size = New System.Drawing.Size(23, 57)
		Frame5_22.TabIndex = 910
		Frame5_22.TabStop = False
		Option19_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option19_20.Cursor = System.Windows.Forms.Cursors.Default
		Option19_20.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_20.Location = New System.Drawing.Point(4, 40)
		Option19_20.Name = "Option19_20"
		Option19_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_20.Size = New System.Drawing.Size(12, 13)
		Option19_20.TabIndex = 913
		Option19_20.UseVisualStyleBackColor = False
		Option19_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option19_19.Cursor = System.Windows.Forms.Cursors.Default
		Option19_19.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_19.Location = New System.Drawing.Point(4, 27)
		Option19_19.Name = "Option19_19"
		Option19_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_19.Size = New System.Drawing.Size(12, 13)
		Option19_19.TabIndex = 912
		Option19_19.UseVisualStyleBackColor = False
		Option19_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option19_18.Checked = True
		Option19_18.Cursor = System.Windows.Forms.Cursors.Default
		Option19_18.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_18.Location = New System.Drawing.Point(4, 8)
		Option19_18.Name = "Option19_18"
		Option19_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_18.Size = New System.Drawing.Size(12, 17)
		Option19_18.TabIndex = 911
		Option19_18.TabStop = True
		Option19_18.UseVisualStyleBackColor = False
		Option20_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option20_19.Cursor = System.Windows.Forms.Cursors.Default
		Option20_19.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_19.Location = New System.Drawing.Point(8, 76)
		Option20_19.Name = "Option20_19"
		Option20_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_19.Size = New System.Drawing.Size(17, 13)
		Option20_19.TabIndex = 909
		Option20_19.Text = "Option18"
		Option20_19.UseVisualStyleBackColor = False
		Option20_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Option20_18.Cursor = System.Windows.Forms.Cursors.Default
		Option20_18.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_18.Location = New System.Drawing.Point(8, 63)
		Option20_18.Name = "Option20_18"
		Option20_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_18.Size = New System.Drawing.Size(17, 13)
		Option20_18.TabIndex = 908
		Option20_18.Text = "Option18"
		Option20_18.UseVisualStyleBackColor = False
		Addres3_7.AcceptsReturn = True
		Addres3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(240, System.Byte), Integer), CType(CType(240, System.Byte), Integer))
		Addres3_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres3_7.Enabled = False
		Addres3_7.ForeColor = System.Drawing.SystemColors.WindowText
		Addres3_7.Location = New System.Drawing.Point(1, 93)
		Addres3_7.MaxLength = 4
		Addres3_7.Name = "Addres3_7"
		Addres3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres3_7.Size = New System.Drawing.Size(30, 20)
		Addres3_7.TabIndex = 907
		Addres3_7.Text = "1"
		Addres3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		LabelSimple3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(239, System.Byte), Integer))
		LabelSimple3_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple3_7.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple3_7.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple3_7.Location = New System.Drawing.Point(7, 133)
		LabelSimple3_7.Name = "LabelSimple3_7"
		LabelSimple3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple3_7.Size = New System.Drawing.Size(19, 19)
		LabelSimple3_7.TabIndex = 1076
		BlockDelay_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer), CType(CType(224, System.Byte), Integer))
		BlockDelay_7.Cursor = System.Windows.Forms.Cursors.Default
		BlockDelay_7.Enabled = False
		BlockDelay_7.ForeColor = System.Drawing.SystemColors.ControlText
		BlockDelay_7.Location = New System.Drawing.Point(8, 74)
		BlockDelay_7.Name = "BlockDelay_7"
		BlockDelay_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		BlockDelay_7.Size = New System.Drawing.Size(17, 17)
		BlockDelay_7.TabIndex = 812
		BlockDelay_7.Text = "Check1"
		BlockDelay_7.UseVisualStyleBackColor = False
		Feedback_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, System.Byte), Integer), CType(CType(192, System.Byte), Integer), CType(CType(192, System.Byte), Integer))
		Feedback_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Feedback_7.Cursor = System.Windows.Forms.Cursors.Default
		Feedback_7.ForeColor = System.Drawing.SystemColors.ControlText
		Feedback_7.Location = New System.Drawing.Point(9, 33)
		Feedback_7.Name = "Feedback_7"
		Feedback_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Feedback_7.Size = New System.Drawing.Size(13, 13)
		Feedback_7.TabIndex = 795
		Feedback_7.TabStop = False
		Feedback_7.Visible = False
		Extra1A_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, System.Byte), Integer), CType(CType(255, System.Byte), Integer), CType(CType(255, System.Byte), Integer))
		Extra1A_7.Controls.Add(Option18_20)
		Extra1A_7.Controls.Add(txtSV_71)
		Extra1A_7.Controls.Add(txtSV_70)
		Extra1A_7.Controls.Add(txtSV_69)
		Extra1A_7.Controls.Add(Addres2_7)
		Extra1A_7.Controls.Add(Option18_18)
		Extra1A_7.Controls.Add(Option18_19)
		Extra1A_7.Controls.Add(Frame5_6)
		Extra1A_7.Controls.Add(LabelSimple2_7)
		Extra1A_7.Cursor = System.Windows.Forms.Cursors.Default
		Extra1A_7.ForeColor = System.Drawing.SystemColors.ControlText
		Extra1A_7.Location = New System.Drawing.Point(1, 179)
		Extra1A_7.Name = "Extra1A_7"
		Extra1A_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra1A_7.Size = New System.Drawing.Size(32, 198)
		Extra1A_7.TabIndex = 532
		Extra1A_7.Visible = False
		Option18_20.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option18_20.Cursor = System.Windows.Forms.Cursors.Default
		Option18_20.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_20.Location = New System.Drawing.Point(0, 0)
		Option18_20.Name = "Option18_20"
		Option18_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_20.Size = New System.Drawing.Size(17, 13)
		Option18_20.TabIndex = 672
		Option18_20.UseVisualStyleBackColor = False
		Option18_20.Visible = False
		Addres2_7.AcceptsReturn = True
		Addres2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, System.Byte), Integer), CType(CType(240, System.Byte), Integer), CType(CType(240, System.Byte), Integer))
		Addres2_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres2_7.Enabled = False
		Addres2_7.ForeColor = System.Drawing.SystemColors.WindowText
		Addres2_7.Location = New System.Drawing.Point(1, 93)
		Addres2_7.MaxLength = 4
		Addres2_7.Name = "Addres2_7"
		Addres2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres2_7.Size = New System.Drawing.Size(30, 20)
		Addres2_7.TabIndex = 539
		Addres2_7.Text = "1"
		Addres2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
	End Sub
#End Region
End Class
