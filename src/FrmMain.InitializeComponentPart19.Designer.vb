Partial Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()
		frmPort_5.Controls.Add(Option5_10)
		frmPort_5.Controls.Add(Option5_7)
		frmPort_5.Controls.Add(Option5_17)
		frmPort_5.Controls.Add(SingleWrite_5)
		frmPort_5.Controls.Add(SingleRead_5)
		frmPort_5.Controls.Add(txtSV_17)
		frmPort_5.Controls.Add(txtSV_16)
		frmPort_5.Controls.Add(txtSV_15)
		frmPort_5.Controls.Add(Addres1_5)
		frmPort_5.Controls.Add(Option5_6)
		frmPort_5.Controls.Add(Option5_5)
		frmPort_5.Controls.Add(Option5_4)
		frmPort_5.Controls.Add(Option5_3)
		frmPort_5.Controls.Add(Option5_2)
		frmPort_5.Controls.Add(Option5_0)
		frmPort_5.Controls.Add(BlockDisplay_5)
		frmPort_5.Controls.Add(LabelSimple1_5)
		frmPort_5.ForeColor = System.Drawing.SystemColors.ControlText
		frmPort_5.Location = New System.Drawing.Point(147, 24)
		frmPort_5.Name = "frmPort_5"
		frmPort_5.Padding = New System.Windows.Forms.Padding(0)
		frmPort_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		frmPort_5.Size = New System.Drawing.Size(35, 539)
		frmPort_5.TabIndex = 5
		frmPort_5.TabStop = False
		frmPort_5.Text = "5"
		RCD2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		RCD2_5.Controls.Add(TrainInf_5)
		RCD2_5.Controls.Add(DIR_5)
		RCD2_5.Controls.Add(RCDbox_7)
		RCD2_5.Controls.Add(RCDbox_8)
		RCD2_5.Controls.Add(RCDbox_9)
		RCD2_5.Cursor = System.Windows.Forms.Cursors.Default
		RCD2_5.ForeColor = System.Drawing.SystemColors.ControlText
		RCD2_5.Location = New System.Drawing.Point(2, 92)
		RCD2_5.Name = "RCD2_5"
		RCD2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCD2_5.Size = New System.Drawing.Size(30, 125)
		RCD2_5.TabIndex = 1730
		RCD2_5.Visible = False
		TrainInf_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		TrainInf_5.Cursor = System.Windows.Forms.Cursors.Default
		TrainInf_5.Enabled = False
		TrainInf_5.ForeColor = System.Drawing.SystemColors.ControlText
		TrainInf_5.Location = New System.Drawing.Point(8, 34)
		TrainInf_5.Name = "TrainInf_5"
		TrainInf_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		TrainInf_5.Size = New System.Drawing.Size(17, 17)
		TrainInf_5.TabIndex = 1735
		TrainInf_5.UseVisualStyleBackColor = False
		DIR_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		DIR_5.Cursor = System.Windows.Forms.Cursors.Default
		DIR_5.Enabled = False
		DIR_5.ForeColor = System.Drawing.SystemColors.ControlText
		DIR_5.Location = New System.Drawing.Point(8, 57)
		DIR_5.Name = "DIR_5"
		DIR_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		DIR_5.Size = New System.Drawing.Size(17, 17)
		DIR_5.TabIndex = 1734
		DIR_5.Text = "Check1"
		DIR_5.UseVisualStyleBackColor = False
		RCDbox_7.AcceptsReturn = True
		RCDbox_7.BackColor = System.Drawing.SystemColors.Window
		RCDbox_7.Cursor = System.Windows.Forms.Cursors.IBeam
		RCDbox_7.ForeColor = System.Drawing.SystemColors.WindowText
		RCDbox_7.Location = New System.Drawing.Point(3, 14)
		RCDbox_7.MaxLength = 0
		RCDbox_7.Name = "RCDbox_7"
		RCDbox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCDbox_7.Size = New System.Drawing.Size(25, 20)
		RCDbox_7.TabIndex = 1733
		RCDbox_7.Text = "0"
		RCDbox_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		RCDbox_7.Visible = False
		RCDbox_8.AcceptsReturn = True
		RCDbox_8.BackColor = System.Drawing.SystemColors.Window
		RCDbox_8.Cursor = System.Windows.Forms.Cursors.IBeam
		RCDbox_8.Enabled = False
		RCDbox_8.ForeColor = System.Drawing.SystemColors.WindowText
		RCDbox_8.Location = New System.Drawing.Point(3, 78)
		RCDbox_8.MaxLength = 0
		RCDbox_8.Name = "RCDbox_8"
		RCDbox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCDbox_8.Size = New System.Drawing.Size(25, 20)
		RCDbox_8.TabIndex = 1732
		RCDbox_8.Text = "0"
		RCDbox_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		RCDbox_9.AcceptsReturn = True
		RCDbox_9.BackColor = System.Drawing.SystemColors.Window
		RCDbox_9.Cursor = System.Windows.Forms.Cursors.IBeam
		RCDbox_9.Enabled = False
		RCDbox_9.ForeColor = System.Drawing.SystemColors.WindowText
		RCDbox_9.Location = New System.Drawing.Point(3, 105)
		RCDbox_9.MaxLength = 0
		RCDbox_9.Name = "RCDbox_9"
		RCDbox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCDbox_9.Size = New System.Drawing.Size(25, 20)
		RCDbox_9.TabIndex = 1731
		RCDbox_9.Text = "0"
		RCDbox_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		TrainAdres_5.AcceptsReturn = True
		TrainAdres_5.BackColor = System.Drawing.Color.Yellow
		TrainAdres_5.Cursor = System.Windows.Forms.Cursors.IBeam
		TrainAdres_5.ForeColor = System.Drawing.SystemColors.Desktop
		TrainAdres_5.Location = New System.Drawing.Point(2, 28)
		TrainAdres_5.MaxLength = 0
		TrainAdres_5.Name = "TrainAdres_5"
		TrainAdres_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		TrainAdres_5.Size = New System.Drawing.Size(30, 20)
		TrainAdres_5.TabIndex = 1099
		TrainAdres_5.Text = "0"
		TrainAdres_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		TrainAdres_5.Visible = False
		Extra2A_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Extra2A_5.Controls.Add(Option20_14)
		Extra2A_5.Controls.Add(Frame5_20)
		Extra2A_5.Controls.Add(Option20_13)
		Extra2A_5.Controls.Add(Option20_12)
		Extra2A_5.Controls.Add(Addres3_5)
		Extra2A_5.Controls.Add(txtSV_140)
		Extra2A_5.Controls.Add(txtSV_141)
		Extra2A_5.Controls.Add(txtSV_142)
		Extra2A_5.Controls.Add(LabelSimple3_5)
		Extra2A_5.Cursor = System.Windows.Forms.Cursors.Default
		Extra2A_5.ForeColor = System.Drawing.SystemColors.ControlText
		Extra2A_5.Location = New System.Drawing.Point(0, 24)
		Extra2A_5.Name = "Extra2A_5"
		Extra2A_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra2A_5.Size = New System.Drawing.Size(32, 198)
		Extra2A_5.TabIndex = 879
		Extra2A_5.Visible = False
		Option20_14.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option20_14.Cursor = System.Windows.Forms.Cursors.Default
		Option20_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_14.Location = New System.Drawing.Point(0, 0)
		Option20_14.Name = "Option20_14"
		Option20_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_14.Size = New System.Drawing.Size(17, 13)
		Option20_14.TabIndex = 890
		Option20_14.Text = "Option18"
		Option20_14.UseVisualStyleBackColor = False
		Option20_14.Visible = False
		Frame5_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame5_20.Controls.Add(Option19_14)
		Frame5_20.Controls.Add(Option19_13)
		Frame5_20.Controls.Add(Option19_12)
		Frame5_20.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_20.Location = New System.Drawing.Point(5, 2)
		Frame5_20.Name = "Frame5_20"
		Frame5_20.Padding = New System.Windows.Forms.Padding(0)
		Frame5_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_20.Size = New System.Drawing.Size(23, 57)
		Frame5_20.TabIndex = 886
		Frame5_20.TabStop = False
		Option19_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_14.Cursor = System.Windows.Forms.Cursors.Default
		Option19_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_14.Location = New System.Drawing.Point(4, 40)
		Option19_14.Name = "Option19_14"
		Option19_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_14.Size = New System.Drawing.Size(12, 13)
		Option19_14.TabIndex = 889
		Option19_14.UseVisualStyleBackColor = False
		Option19_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_13.Cursor = System.Windows.Forms.Cursors.Default
		Option19_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_13.Location = New System.Drawing.Point(4, 27)
		Option19_13.Name = "Option19_13"
		Option19_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_13.Size = New System.Drawing.Size(12, 13)
		Option19_13.TabIndex = 888
		Option19_13.UseVisualStyleBackColor = False
		Option19_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_12.Checked = True
		Option19_12.Cursor = System.Windows.Forms.Cursors.Default
		Option19_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_12.Location = New System.Drawing.Point(4, 8)
		Option19_12.Name = "Option19_12"
		Option19_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_12.Size = New System.Drawing.Size(12, 17)
		Option19_12.TabIndex = 887
		Option19_12.TabStop = True
		Option19_12.UseVisualStyleBackColor = False
		Option20_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option20_13.Cursor = System.Windows.Forms.Cursors.Default
		Option20_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_13.Location = New System.Drawing.Point(8, 76)
		Option20_13.Name = "Option20_13"
		Option20_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_13.Size = New System.Drawing.Size(17, 13)
		Option20_13.TabIndex = 885
		Option20_13.Text = "Option18"
		Option20_13.UseVisualStyleBackColor = False
		Option20_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option20_12.Cursor = System.Windows.Forms.Cursors.Default
		Option20_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_12.Location = New System.Drawing.Point(8, 63)
		Option20_12.Name = "Option20_12"
		Option20_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_12.Size = New System.Drawing.Size(17, 13)
		Option20_12.TabIndex = 884
		Option20_12.Text = "Option18"
		Option20_12.UseVisualStyleBackColor = False
		Addres3_5.AcceptsReturn = True
		Addres3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Addres3_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres3_5.Enabled = False
		Addres3_5.ForeColor = System.Drawing.SystemColors.WindowText
		Addres3_5.Location = New System.Drawing.Point(1, 93)
		Addres3_5.MaxLength = 4
		Addres3_5.Name = "Addres3_5"
		Addres3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres3_5.Size = New System.Drawing.Size(30, 20)
		Addres3_5.TabIndex = 883
		Addres3_5.Text = "1"
		Addres3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		LabelSimple3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		LabelSimple3_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple3_5.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple3_5.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple3_5.Location = New System.Drawing.Point(7, 133)
		LabelSimple3_5.Name = "LabelSimple3_5"
		LabelSimple3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple3_5.Size = New System.Drawing.Size(19, 19)
		LabelSimple3_5.TabIndex = 1074
		BlockDelay_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		BlockDelay_5.Cursor = System.Windows.Forms.Cursors.Default
		BlockDelay_5.Enabled = False
		BlockDelay_5.ForeColor = System.Drawing.SystemColors.ControlText
		BlockDelay_5.Location = New System.Drawing.Point(8, 74)
		BlockDelay_5.Name = "BlockDelay_5"
		BlockDelay_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		BlockDelay_5.Size = New System.Drawing.Size(17, 17)
		BlockDelay_5.TabIndex = 810
		BlockDelay_5.Text = "Check1"
		BlockDelay_5.UseVisualStyleBackColor = False
		Feedback_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Feedback_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Feedback_5.Cursor = System.Windows.Forms.Cursors.Default
		Feedback_5.ForeColor = System.Drawing.SystemColors.ControlText
		Feedback_5.Location = New System.Drawing.Point(9, 33)
		Feedback_5.Name = "Feedback_5"
		Feedback_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Feedback_5.Size = New System.Drawing.Size(13, 13)
		Feedback_5.TabIndex = 793
		Feedback_5.TabStop = False
		Feedback_5.Visible = False
		Extra1A_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Extra1A_5.Controls.Add(Option18_14)
		Extra1A_5.Controls.Add(txtSV_65)
		Extra1A_5.Controls.Add(txtSV_64)
		Extra1A_5.Controls.Add(txtSV_63)
		Extra1A_5.Controls.Add(Addres2_5)
		Extra1A_5.Controls.Add(Option18_12)
		Extra1A_5.Controls.Add(Option18_13)
		Extra1A_5.Controls.Add(Frame5_4)
		Extra1A_5.Controls.Add(LabelSimple2_5)
		Extra1A_5.Cursor = System.Windows.Forms.Cursors.Default
		Extra1A_5.ForeColor = System.Drawing.SystemColors.ControlText
		Extra1A_5.Location = New System.Drawing.Point(1, 179)
		Extra1A_5.Name = "Extra1A_5"
		Extra1A_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra1A_5.Size = New System.Drawing.Size(32, 198)
		Extra1A_5.TabIndex = 510
		Extra1A_5.Visible = False
		Option18_14.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option18_14.Cursor = System.Windows.Forms.Cursors.Default
		Option18_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_14.Location = New System.Drawing.Point(0, 0)
		Option18_14.Name = "Option18_14"
		Option18_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_14.Size = New System.Drawing.Size(17, 13)
		Option18_14.TabIndex = 670
		Option18_14.UseVisualStyleBackColor = False
		Option18_14.Visible = False
		Addres2_5.AcceptsReturn = True
		Addres2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Addres2_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres2_5.Enabled = False
		Addres2_5.ForeColor = System.Drawing.SystemColors.WindowText
		Addres2_5.Location = New System.Drawing.Point(1, 93)
		Addres2_5.MaxLength = 4
		Addres2_5.Name = "Addres2_5"
		Addres2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres2_5.Size = New System.Drawing.Size(30, 20)
		Addres2_5.TabIndex = 517
		Addres2_5.Text = "1"
		Addres2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Option18_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option18_12.Cursor = System.Windows.Forms.Cursors.Default
		Option18_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_12.Location = New System.Drawing.Point(8, 63)
		Option18_12.Name = "Option18_12"
		Option18_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_12.Size = New System.Drawing.Size(17, 13)
		Option18_12.TabIndex = 516
		Option18_12.UseVisualStyleBackColor = False
		Option18_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option18_13.Cursor = System.Windows.Forms.Cursors.Default
		Option18_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_13.Location = New System.Drawing.Point(8, 76)
		Option18_13.Name = "Option18_13"
		Option18_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_13.Size = New System.Drawing.Size(17, 13)
		Option18_13.TabIndex = 515
		Option18_13.UseVisualStyleBackColor = False
		Frame5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Frame5_4.Controls.Add(Option17_12)
		Frame5_4.Controls.Add(Option17_13)
		Frame5_4.Controls.Add(Option17_14)
		Frame5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_4.Location = New System.Drawing.Point(5, 2)
		Frame5_4.Name = "Frame5_4"
		Frame5_4.Padding = New System.Windows.Forms.Padding(0)
		Frame5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_4.Size = New System.Drawing.Size(23, 57)
		Frame5_4.TabIndex = 511
		Frame5_4.TabStop = False
		Option17_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_12.Checked = True
		Option17_12.Cursor = System.Windows.Forms.Cursors.Default
		Option17_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_12.Location = New System.Drawing.Point(4, 8)
		Option17_12.Name = "Option17_12"
		Option17_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_12.Size = New System.Drawing.Size(11, 17)
		Option17_12.TabIndex = 514
		Option17_12.TabStop = True
		Option17_12.UseVisualStyleBackColor = False
		Option17_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_13.Cursor = System.Windows.Forms.Cursors.Default
		Option17_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_13.Location = New System.Drawing.Point(4, 27)
		Option17_13.Name = "Option17_13"
		Option17_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_13.Size = New System.Drawing.Size(11, 13)
		Option17_13.TabIndex = 513
		Option17_13.UseVisualStyleBackColor = False
		Option17_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_14.Cursor = System.Windows.Forms.Cursors.Default
		Option17_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_14.Location = New System.Drawing.Point(4, 40)
		Option17_14.Name = "Option17_14"
		Option17_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_14.Size = New System.Drawing.Size(11, 13)
		Option17_14.TabIndex = 512
		Option17_14.UseVisualStyleBackColor = False
		LabelSimple2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		LabelSimple2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple2_5.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple2_5.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple2_5.Location = New System.Drawing.Point(7, 133)
		LabelSimple2_5.Name = "LabelSimple2_5"
		LabelSimple2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple2_5.Size = New System.Drawing.Size(19, 19)
		LabelSimple2_5.TabIndex = 1059
		Extra1B_5.BackColor = System.Drawing.SystemColors.InactiveBorder
		Extra1B_5.Controls.Add(Label5_5)
		Extra1B_5.Cursor = System.Windows.Forms.Cursors.Default
		Extra1B_5.ForeColor = System.Drawing.SystemColors.ControlText
		Extra1B_5.Location = New System.Drawing.Point(1, 179)
		Extra1B_5.Name = "Extra1B_5"
		Extra1B_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra1B_5.Size = New System.Drawing.Size(32, 198)
		Extra1B_5.TabIndex = 646
		Extra1B_5.Visible = False
		Label5_5.BackColor = System.Drawing.SystemColors.InactiveBorder
		Label5_5.Cursor = System.Windows.Forms.Cursors.Default
		Label5_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Label5_5.Location = New System.Drawing.Point(8, 40)
		Label5_5.Name = "Label5_5"
		Label5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label5_5.Size = New System.Drawing.Size(17, 25)
		Label5_5.TabIndex = 692
		Label5_5.Text = "X"
		Testbutton2_5.BackColor = System.Drawing.SystemColors.Control
		Testbutton2_5.Cursor = System.Windows.Forms.Cursors.Default
		Testbutton2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Testbutton2_5.Location = New System.Drawing.Point(1, 213)
		Testbutton2_5.Name = "Testbutton2_5"
		Testbutton2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Testbutton2_5.Size = New System.Drawing.Size(34, 20)
		Testbutton2_5.TabIndex = 778
		Testbutton2_5.Text = "P"
		Testbutton2_5.UseVisualStyleBackColor = False
		Testbutton2_5.Visible = False
		Option5_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_16.Cursor = System.Windows.Forms.Cursors.Default
		Option5_16.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_16.Location = New System.Drawing.Point(8, 180)
		Option5_16.Name = "Option5_16"
		Option5_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_16.Size = New System.Drawing.Size(17, 13)
		Option5_16.TabIndex = 462
		Option5_16.Text = "Option5"
		Option5_16.UseVisualStyleBackColor = False
		Option5_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_15.Cursor = System.Windows.Forms.Cursors.Default
		Option5_15.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_15.Location = New System.Drawing.Point(8, 167)
		Option5_15.Name = "Option5_15"
		Option5_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_15.Size = New System.Drawing.Size(17, 13)
		Option5_15.TabIndex = 447
		Option5_15.Text = "Option5"
		Option5_15.UseVisualStyleBackColor = False
		Option5_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_14.Cursor = System.Windows.Forms.Cursors.Default
		Option5_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_14.Location = New System.Drawing.Point(8, 154)
		Option5_14.Name = "Option5_14"
		Option5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_14.Size = New System.Drawing.Size(17, 13)
		Option5_14.TabIndex = 433
		Option5_14.Text = "Option5"
		Option5_14.UseVisualStyleBackColor = False
		PulsCode_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		PulsCode_5.Cursor = System.Windows.Forms.Cursors.Default
		PulsCode_5.Enabled = False
		PulsCode_5.ForeColor = System.Drawing.SystemColors.ControlText
		PulsCode_5.Location = New System.Drawing.Point(8, 134)
		PulsCode_5.Name = "PulsCode_5"
		PulsCode_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		PulsCode_5.Size = New System.Drawing.Size(17, 17)
		PulsCode_5.TabIndex = 424
		PulsCode_5.Text = "Code"
		PulsCode_5.UseVisualStyleBackColor = False
		Option5_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_13.Cursor = System.Windows.Forms.Cursors.Default
		Option5_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_13.Location = New System.Drawing.Point(8, 398)
		Option5_13.Name = "Option5_13"
		Option5_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_13.Size = New System.Drawing.Size(17, 13)
		Option5_13.TabIndex = 383
		Option5_13.Text = "Option5"
		Option5_13.UseVisualStyleBackColor = False
		Option5_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_12.Cursor = System.Windows.Forms.Cursors.Default
		Option5_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_12.Location = New System.Drawing.Point(8, 372)
		Option5_12.Name = "Option5_12"
		Option5_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_12.Size = New System.Drawing.Size(17, 13)
		Option5_12.TabIndex = 382
		Option5_12.Text = "Option5"
		Option5_12.UseVisualStyleBackColor = False
		Option5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_1.Cursor = System.Windows.Forms.Cursors.Default
		Option5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_1.Location = New System.Drawing.Point(8, 60)
		Option5_1.Name = "Option5_1"
		Option5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_1.Size = New System.Drawing.Size(17, 13)
		Option5_1.TabIndex = 363
		Option5_1.Text = "Option5"
		Option5_1.UseVisualStyleBackColor = False
		Multi_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Multi_5.Cursor = System.Windows.Forms.Cursors.Default
		Multi_5.Enabled = False
		Multi_5.ForeColor = System.Drawing.SystemColors.ControlText
		Multi_5.Location = New System.Drawing.Point(8, 338)
		Multi_5.Name = "Multi_5"
		Multi_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Multi_5.Size = New System.Drawing.Size(17, 17)
		Multi_5.TabIndex = 345
		Multi_5.Text = "Multi"
		Multi_5.UseVisualStyleBackColor = False
		Blink_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Blink_5.Cursor = System.Windows.Forms.Cursors.Default
		Blink_5.Enabled = False
		Blink_5.ForeColor = System.Drawing.SystemColors.ControlText
		Blink_5.Location = New System.Drawing.Point(9, 267)
		Blink_5.Name = "Blink_5"
		Blink_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Blink_5.Size = New System.Drawing.Size(17, 17)
		Blink_5.TabIndex = 327
		Blink_5.Text = "Blink"
		Blink_5.UseVisualStyleBackColor = False
		Option5_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_9.Cursor = System.Windows.Forms.Cursors.Default
		Option5_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_9.Location = New System.Drawing.Point(8, 325)
		Option5_9.Name = "Option5_9"
		Option5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_9.Size = New System.Drawing.Size(17, 13)
		Option5_9.TabIndex = 317
		Option5_9.Text = "Option5"
		Option5_9.UseVisualStyleBackColor = False
		Option5_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_8.Cursor = System.Windows.Forms.Cursors.Default
		Option5_8.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_8.Location = New System.Drawing.Point(8, 312)
		Option5_8.Name = "Option5_8"
		Option5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_8.Size = New System.Drawing.Size(17, 13)
		Option5_8.TabIndex = 316
		Option5_8.Text = "Option5"
		Option5_8.UseVisualStyleBackColor = False
		Option5_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_11.Cursor = System.Windows.Forms.Cursors.Default
		Option5_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_11.Location = New System.Drawing.Point(8, 385)
		Option5_11.Name = "Option5_11"
		Option5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_11.Size = New System.Drawing.Size(17, 13)
		Option5_11.TabIndex = 269
		Option5_11.Text = "Option5"
		Option5_11.UseVisualStyleBackColor = False
		Option5_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_10.Cursor = System.Windows.Forms.Cursors.Default
		Option5_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_10.Location = New System.Drawing.Point(8, 359)
		Option5_10.Name = "Option5_10"
		Option5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_10.Size = New System.Drawing.Size(17, 13)
		Option5_10.TabIndex = 268
		Option5_10.Text = "Option5"
		Option5_10.UseVisualStyleBackColor = False
		Option5_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_7.Cursor = System.Windows.Forms.Cursors.Default
		Option5_7.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_7.Location = New System.Drawing.Point(8, 299)
		Option5_7.Name = "Option5_7"
		Option5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_7.Size = New System.Drawing.Size(17, 13)
		Option5_7.TabIndex = 252
		Option5_7.Text = "Option5"
		Option5_7.UseVisualStyleBackColor = False
		Option5_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_17.Checked = True
		Option5_17.Cursor = System.Windows.Forms.Cursors.Default
		Option5_17.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_17.Location = New System.Drawing.Point(8, 16)
		Option5_17.Name = "Option5_17"
		Option5_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_17.Size = New System.Drawing.Size(17, 13)
		Option5_17.TabIndex = 217
		Option5_17.TabStop = True
		Option5_17.Text = "Option5"
		Option5_17.UseVisualStyleBackColor = False
		SingleWrite_5.BackColor = System.Drawing.SystemColors.Control
		SingleWrite_5.Cursor = System.Windows.Forms.Cursors.Default
		SingleWrite_5.ForeColor = System.Drawing.SystemColors.ControlText
		SingleWrite_5.Location = New System.Drawing.Point(7, 515)
		SingleWrite_5.Name = "SingleWrite_5"
		SingleWrite_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		SingleWrite_5.Size = New System.Drawing.Size(21, 20)
		SingleWrite_5.TabIndex = 188
		SingleWrite_5.Text = "W"
		SingleWrite_5.UseVisualStyleBackColor = False
		SingleRead_5.BackColor = System.Drawing.SystemColors.Control
		SingleRead_5.Cursor = System.Windows.Forms.Cursors.Default
		SingleRead_5.ForeColor = System.Drawing.SystemColors.ControlText
		SingleRead_5.Location = New System.Drawing.Point(7, 494)
		SingleRead_5.Name = "SingleRead_5"
		SingleRead_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		SingleRead_5.Size = New System.Drawing.Size(21, 20)
		SingleRead_5.TabIndex = 172
		SingleRead_5.Text = "R"
		SingleRead_5.UseVisualStyleBackColor = False
		Addres1_5.AcceptsReturn = True
		Addres1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Addres1_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres1_5.Enabled = False
		Addres1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Addres1_5.Location = New System.Drawing.Point(2, 414)
		Addres1_5.MaxLength = 4
		Addres1_5.Name = "Addres1_5"
		Addres1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres1_5.Size = New System.Drawing.Size(30, 20)
		Addres1_5.TabIndex = 112
		Addres1_5.Text = "1"
		Addres1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Option5_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_6.Cursor = System.Windows.Forms.Cursors.Default
		Option5_6.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_6.Location = New System.Drawing.Point(8, 286)
		Option5_6.Name = "Option5_6"
		Option5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_6.Size = New System.Drawing.Size(17, 13)
		Option5_6.TabIndex = 39
		Option5_6.Text = "Option5"
		Option5_6.UseVisualStyleBackColor = False
		Option5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_5.Cursor = System.Windows.Forms.Cursors.Default
		Option5_5.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_5.Location = New System.Drawing.Point(8, 235)
		Option5_5.Name = "Option5_5"
		Option5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_5.Size = New System.Drawing.Size(17, 13)
		Option5_5.TabIndex = 38
		Option5_5.Text = "Option5"
		Option5_5.UseVisualStyleBackColor = False
		Option5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_4.Cursor = System.Windows.Forms.Cursors.Default
		Option5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_4.Location = New System.Drawing.Point(8, 119)
		Option5_4.Name = "Option5_4"
		Option5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_4.Size = New System.Drawing.Size(17, 13)
		Option5_4.TabIndex = 37
		Option5_4.Text = "Option5"
		Option5_4.UseVisualStyleBackColor = False
		Option5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_3.Cursor = System.Windows.Forms.Cursors.Default
		Option5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_3.Location = New System.Drawing.Point(8, 106)
		Option5_3.Name = "Option5_3"
		Option5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_3.Size = New System.Drawing.Size(17, 13)
		Option5_3.TabIndex = 36
		Option5_3.Text = "Option5"
		Option5_3.UseVisualStyleBackColor = False
		Option5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_2.Cursor = System.Windows.Forms.Cursors.Default
		Option5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_2.Location = New System.Drawing.Point(8, 93)
		Option5_2.Name = "Option5_2"
		Option5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_2.Size = New System.Drawing.Size(17, 13)
		Option5_2.TabIndex = 35
		Option5_2.Text = "Option5"
		Option5_2.UseVisualStyleBackColor = False
		Option5_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option5_0.Cursor = System.Windows.Forms.Cursors.Default
		Option5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Option5_0.Location = New System.Drawing.Point(8, 47)
		Option5_0.Name = "Option5_0"
		Option5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option5_0.Size = New System.Drawing.Size(17, 13)
		Option5_0.TabIndex = 34
		Option5_0.Text = "Option5"
		Option5_0.UseVisualStyleBackColor = False
		BlockDisplay_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		BlockDisplay_5.Cursor = System.Windows.Forms.Cursors.Default
		BlockDisplay_5.Enabled = False
		BlockDisplay_5.ForeColor = System.Drawing.SystemColors.ControlText
		BlockDisplay_5.Location = New System.Drawing.Point(9, 248)
		BlockDisplay_5.Name = "BlockDisplay_5"
		BlockDisplay_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		BlockDisplay_5.Size = New System.Drawing.Size(17, 17)
		BlockDisplay_5.TabIndex = 1684
		BlockDisplay_5.Text = "Blink"
		BlockDisplay_5.UseVisualStyleBackColor = False
		LabelSimple1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		LabelSimple1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple1_5.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple1_5.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple1_5.Location = New System.Drawing.Point(7, 454)
		LabelSimple1_5.Name = "LabelSimple1_5"
		LabelSimple1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple1_5.Size = New System.Drawing.Size(19, 19)
		LabelSimple1_5.TabIndex = 1044
		frmPort_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		frmPort_4.Controls.Add(RCD2_4)
		frmPort_4.Controls.Add(TrainAdres_4)
		frmPort_4.Controls.Add(Option4_18)
		frmPort_4.Controls.Add(Extra2A_4)
		frmPort_4.Controls.Add(BlockDelay_4)
		frmPort_4.Controls.Add(Feedback_4)
		frmPort_4.Controls.Add(Extra1A_4)
		frmPort_4.Controls.Add(Extra1B_4)
		frmPort_4.Controls.Add(Testbutton2_4)
		frmPort_4.Controls.Add(Option4_16)
		frmPort_4.Controls.Add(Option4_15)
		frmPort_4.Controls.Add(Option4_14)
		frmPort_4.Controls.Add(PulsCode_4)
		frmPort_4.Controls.Add(Option4_13)
		frmPort_4.Controls.Add(Option4_12)
		frmPort_4.Controls.Add(Option4_1)
		frmPort_4.Controls.Add(Multi_4)
		frmPort_4.Controls.Add(Blink_4)
		frmPort_4.Controls.Add(Option4_9)
		frmPort_4.Controls.Add(Option4_8)
		frmPort_4.Controls.Add(Option4_11)
		frmPort_4.Controls.Add(Option4_10)
		frmPort_4.Controls.Add(Option4_7)
		frmPort_4.Controls.Add(Option4_17)
		frmPort_4.Controls.Add(SingleWrite_4)
		frmPort_4.Controls.Add(SingleRead_4)
		frmPort_4.Controls.Add(txtSV_14)
		frmPort_4.Controls.Add(txtSV_13)
		frmPort_4.Controls.Add(txtSV_12)
		frmPort_4.Controls.Add(Addres1_4)
		frmPort_4.Controls.Add(Option4_6)
		frmPort_4.Controls.Add(Option4_5)
		frmPort_4.Controls.Add(Option4_4)
		frmPort_4.Controls.Add(Option4_3)
		frmPort_4.Controls.Add(Option4_2)
		frmPort_4.Controls.Add(Option4_0)
		frmPort_4.Controls.Add(LabelSimple1_4)
		frmPort_4.ForeColor = System.Drawing.SystemColors.ControlText
		frmPort_4.Location = New System.Drawing.Point(112, 24)
		frmPort_4.Name = "frmPort_4"
		frmPort_4.Padding = New System.Windows.Forms.Padding(0)
		frmPort_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		frmPort_4.Size = New System.Drawing.Size(35, 539)
		frmPort_4.TabIndex = 4
		frmPort_4.TabStop = False
		frmPort_4.Text = "4"
		RCD2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		RCD2_4.Cursor = System.Windows.Forms.Cursors.Default
		RCD2_4.ForeColor = System.Drawing.SystemColors.ControlText
		RCD2_4.Location = New System.Drawing.Point(2, 92)
		RCD2_4.Name = "RCD2_4"
		RCD2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		RCD2_4.Size = New System.Drawing.Size(30, 125)
		RCD2_4.TabIndex = 1717
		RCD2_4.Visible = False
		TrainAdres_4.AcceptsReturn = True
		TrainAdres_4.BackColor = System.Drawing.Color.Yellow
		TrainAdres_4.Cursor = System.Windows.Forms.Cursors.IBeam
		TrainAdres_4.ForeColor = System.Drawing.SystemColors.Desktop
		TrainAdres_4.Location = New System.Drawing.Point(2, 28)
		TrainAdres_4.MaxLength = 0
		TrainAdres_4.Name = "TrainAdres_4"
		TrainAdres_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		TrainAdres_4.Size = New System.Drawing.Size(30, 20)
		TrainAdres_4.TabIndex = 1098
		TrainAdres_4.Text = "0"
		TrainAdres_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		TrainAdres_4.Visible = False
		Option4_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option4_18.Cursor = System.Windows.Forms.Cursors.Default
		Option4_18.Enabled = False
		Option4_18.ForeColor = System.Drawing.SystemColors.ControlText
		Option4_18.Location = New System.Drawing.Point(8, 196)
		Option4_18.Name = "Option4_18"
		Option4_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option4_18.Size = New System.Drawing.Size(17, 13)
		Option4_18.TabIndex = 1025
		Option4_18.Text = "Option4"
		Option4_18.UseVisualStyleBackColor = False
		Extra2A_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Extra2A_4.Controls.Add(Option20_11)
		Extra2A_4.Controls.Add(Frame5_19)
		Extra2A_4.Controls.Add(Option20_10)
		Extra2A_4.Controls.Add(Option20_9)
		Extra2A_4.Controls.Add(Addres3_4)
		Extra2A_4.Controls.Add(txtSV_137)
		Extra2A_4.Controls.Add(txtSV_138)
		Extra2A_4.Controls.Add(txtSV_139)
		Extra2A_4.Controls.Add(LabelSimple3_4)
		Extra2A_4.Cursor = System.Windows.Forms.Cursors.Default
		Extra2A_4.ForeColor = System.Drawing.SystemColors.ControlText
		Extra2A_4.Location = New System.Drawing.Point(0, 40)
		Extra2A_4.Name = "Extra2A_4"
		Extra2A_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra2A_4.Size = New System.Drawing.Size(32, 198)
		Extra2A_4.TabIndex = 867
		Extra2A_4.Visible = False
		Option20_11.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option20_11.Cursor = System.Windows.Forms.Cursors.Default
		Option20_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_11.Location = New System.Drawing.Point(0, 0)
		Option20_11.Name = "Option20_11"
		Option20_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_11.Size = New System.Drawing.Size(17, 13)
		Option20_11.TabIndex = 878
		Option20_11.Text = "Option18"
		Option20_11.UseVisualStyleBackColor = False
		Option20_11.Visible = False
		Frame5_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame5_19.Controls.Add(Option19_11)
		Frame5_19.Controls.Add(Option19_10)
		Frame5_19.Controls.Add(Option19_9)
		Frame5_19.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_19.Location = New System.Drawing.Point(5, 2)
		Frame5_19.Name = "Frame5_19"
		Frame5_19.Padding = New System.Windows.Forms.Padding(0)
		Frame5_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_19.Size = New System.Drawing.Size(23, 57)
		Frame5_19.TabIndex = 874
		Frame5_19.TabStop = False
		Option19_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_11.Cursor = System.Windows.Forms.Cursors.Default
		Option19_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_11.Location = New System.Drawing.Point(4, 40)
		Option19_11.Name = "Option19_11"
		Option19_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_11.Size = New System.Drawing.Size(12, 13)
		Option19_11.TabIndex = 877
		Option19_11.UseVisualStyleBackColor = False
		Option19_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_10.Cursor = System.Windows.Forms.Cursors.Default
		Option19_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_10.Location = New System.Drawing.Point(4, 27)
		Option19_10.Name = "Option19_10"
		Option19_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_10.Size = New System.Drawing.Size(12, 13)
		Option19_10.TabIndex = 876
		Option19_10.UseVisualStyleBackColor = False
		Option19_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_9.Checked = True
		Option19_9.Cursor = System.Windows.Forms.Cursors.Default
		Option19_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_9.Location = New System.Drawing.Point(4, 8)
		Option19_9.Name = "Option19_9"
		Option19_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_9.Size = New System.Drawing.Size(12, 17)
		Option19_9.TabIndex = 875
		Option19_9.TabStop = True
		Option19_9.UseVisualStyleBackColor = False
		Option20_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option20_10.Cursor = System.Windows.Forms.Cursors.Default
		Option20_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_10.Location = New System.Drawing.Point(8, 76)
		Option20_10.Name = "Option20_10"
		Option20_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_10.Size = New System.Drawing.Size(17, 13)
		Option20_10.TabIndex = 873
		Option20_10.Text = "Option18"
		Option20_10.UseVisualStyleBackColor = False
		Option20_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option20_9.Cursor = System.Windows.Forms.Cursors.Default
		Option20_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_9.Location = New System.Drawing.Point(8, 63)
		Option20_9.Name = "Option20_9"
		Option20_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_9.Size = New System.Drawing.Size(17, 13)
		Option20_9.TabIndex = 872
		Option20_9.Text = "Option18"
		Option20_9.UseVisualStyleBackColor = False
		Addres3_4.AcceptsReturn = True
		Addres3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Addres3_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres3_4.Enabled = False
		Addres3_4.ForeColor = System.Drawing.SystemColors.WindowText
		Addres3_4.Location = New System.Drawing.Point(1, 93)
		Addres3_4.MaxLength = 4
		Addres3_4.Name = "Addres3_4"
		Addres3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres3_4.Size = New System.Drawing.Size(30, 20)
		Addres3_4.TabIndex = 871
		Addres3_4.Text = "1"
		Addres3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		LabelSimple3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		LabelSimple3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple3_4.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple3_4.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple3_4.Location = New System.Drawing.Point(7, 133)
		LabelSimple3_4.Name = "LabelSimple3_4"
		LabelSimple3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple3_4.Size = New System.Drawing.Size(19, 19)
		LabelSimple3_4.TabIndex = 1073
		BlockDelay_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		BlockDelay_4.Cursor = System.Windows.Forms.Cursors.Default
		BlockDelay_4.Enabled = False
		BlockDelay_4.ForeColor = System.Drawing.SystemColors.ControlText
		BlockDelay_4.Location = New System.Drawing.Point(8, 74)
		BlockDelay_4.Name = "BlockDelay_4"
		BlockDelay_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		BlockDelay_4.Size = New System.Drawing.Size(17, 17)
		BlockDelay_4.TabIndex = 809
		BlockDelay_4.Text = "Check1"
		BlockDelay_4.UseVisualStyleBackColor = False
		Feedback_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Feedback_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Feedback_4.Cursor = System.Windows.Forms.Cursors.Default
		Feedback_4.ForeColor = System.Drawing.SystemColors.ControlText
		Feedback_4.Location = New System.Drawing.Point(9, 33)
		Feedback_4.Name = "Feedback_4"
		Feedback_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Feedback_4.Size = New System.Drawing.Size(13, 13)
		Feedback_4.TabIndex = 792
		Feedback_4.TabStop = False
		Feedback_4.Visible = False
		Extra1A_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Extra1A_4.Controls.Add(Option18_11)
		Extra1A_4.Controls.Add(txtSV_62)
		Extra1A_4.Controls.Add(txtSV_61)
		Extra1A_4.Controls.Add(txtSV_60)
		Extra1A_4.Controls.Add(Addres2_4)
		Extra1A_4.Controls.Add(Option18_9)
		Extra1A_4.Controls.Add(Option18_10)
		Extra1A_4.Controls.Add(Frame5_3)
		Extra1A_4.Controls.Add(LabelSimple2_4)
		Extra1A_4.Cursor = System.Windows.Forms.Cursors.Default
		Extra1A_4.ForeColor = System.Drawing.SystemColors.ControlText
		Extra1A_4.Location = New System.Drawing.Point(1, 179)
		Extra1A_4.Name = "Extra1A_4"
		Extra1A_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra1A_4.Size = New System.Drawing.Size(32, 198)
		Extra1A_4.TabIndex = 499
		Extra1A_4.Visible = False
		Option18_11.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option18_11.Cursor = System.Windows.Forms.Cursors.Default
		Option18_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_11.Location = New System.Drawing.Point(0, 0)
		Option18_11.Name = "Option18_11"
		Option18_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_11.Size = New System.Drawing.Size(17, 13)
		Option18_11.TabIndex = 669
		Option18_11.UseVisualStyleBackColor = False
		Option18_11.Visible = False
		Addres2_4.AcceptsReturn = True
		Addres2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Addres2_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Addres2_4.Enabled = False
		Addres2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Addres2_4.Location = New System.Drawing.Point(1, 93)
		Addres2_4.MaxLength = 4
		Addres2_4.Name = "Addres2_4"
		Addres2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Addres2_4.Size = New System.Drawing.Size(30, 20)
		Addres2_4.TabIndex = 506
		Addres2_4.Text = "1"
		Addres2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Option18_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option18_9.Cursor = System.Windows.Forms.Cursors.Default
		Option18_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_9.Location = New System.Drawing.Point(8, 63)
		Option18_9.Name = "Option18_9"
		Option18_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_9.Size = New System.Drawing.Size(17, 13)
		Option18_9.TabIndex = 505
		Option18_9.UseVisualStyleBackColor = False
		Option18_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option18_10.Cursor = System.Windows.Forms.Cursors.Default
		Option18_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_10.Location = New System.Drawing.Point(8, 76)
		Option18_10.Name = "Option18_10"
		Option18_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_10.Size = New System.Drawing.Size(11, 13)
		Option18_10.TabIndex = 504
		Option18_10.UseVisualStyleBackColor = False
		Frame5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Frame5_3.Controls.Add(Option17_9)
		Frame5_3.Controls.Add(Option17_10)
		Frame5_3.Controls.Add(Option17_11)
		Frame5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_3.Location = New System.Drawing.Point(5, 2)
		Frame5_3.Name = "Frame5_3"
		Frame5_3.Padding = New System.Windows.Forms.Padding(0)
		Frame5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_3.Size = New System.Drawing.Size(23, 57)
		Frame5_3.TabIndex = 500
		Frame5_3.TabStop = False
		Option17_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_9.Checked = True
		Option17_9.Cursor = System.Windows.Forms.Cursors.Default
		Option17_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_9.Location = New System.Drawing.Point(4, 8)
		Option17_9.Name = "Option17_9"
		Option17_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_9.Size = New System.Drawing.Size(11, 17)
		Option17_9.TabIndex = 503
		Option17_9.TabStop = True
		Option17_9.UseVisualStyleBackColor = False
		Option17_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_10.Cursor = System.Windows.Forms.Cursors.Default
		Option17_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_10.Location = New System.Drawing.Point(4, 27)
		Option17_10.Name = "Option17_10"
		Option17_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_10.Size = New System.Drawing.Size(11, 13)
		Option17_10.TabIndex = 502
		Option17_10.UseVisualStyleBackColor = False
		Option17_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_11.Cursor = System.Windows.Forms.Cursors.Default
		Option17_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_11.Location = New System.Drawing.Point(4, 40)
		Option17_11.Name = "Option17_11"
		Option17_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_11.Size = New System.Drawing.Size(11, 13)
		Option17_11.TabIndex = 501
		Option17_11.UseVisualStyleBackColor = False
		LabelSimple2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		LabelSimple2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LabelSimple2_4.Cursor = System.Windows.Forms.Cursors.Default
		LabelSimple2_4.ForeColor = System.Drawing.SystemColors.ControlText
		LabelSimple2_4.Location = New System.Drawing.Point(7, 133)
		LabelSimple2_4.Name = "LabelSimple2_4"
		LabelSimple2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelSimple2_4.Size = New System.Drawing.Size(19, 19)
		LabelSimple2_4.TabIndex = 1058
		Extra1B_4.BackColor = System.Drawing.SystemColors.InactiveBorder
		Extra1B_4.Controls.Add(Label5_4)
		Extra1B_4.Cursor = System.Windows.Forms.Cursors.Default
		Extra1B_4.ForeColor = System.Drawing.SystemColors.ControlText
		Extra1B_4.Location = New System.Drawing.Point(1, 179)
		Extra1B_4.Name = "Extra1B_4"
		Extra1B_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Extra1B_4.Size = New System.Drawing.Size(32, 198)
		Extra1B_4.TabIndex = 645
		Extra1B_4.Visible = False
		Label5_4.BackColor = System.Drawing.SystemColors.InactiveBorder
		Label5_4.Cursor = System.Windows.Forms.Cursors.Default
		Label5_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Label5_4.Location = New System.Drawing.Point(8, 40)
		Label5_4.Name = "Label5_4"
		Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label5_4.Size = New System.Drawing.Size(17, 25)
		Label5_4.TabIndex = 691
		Label5_4.Text = "X"
	End Sub
#End Region 
End Class
