Partial Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
		Me.Option12_6.TabIndex = 237
		Me.Option12_6.Text = "Option12"
		Me.Option12_6.UseVisualStyleBackColor = False
		Me.Option12_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option12_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option12_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option12_5.Location = New System.Drawing.Point(8, 235)
		Me.Option12_5.Name = "Option12_5"
		Me.Option12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option12_5.Size = New System.Drawing.Size(17, 13)
		Me.Option12_5.TabIndex = 236
		Me.Option12_5.Text = "Option12"
		Me.Option12_5.UseVisualStyleBackColor = False
		Me.Option12_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option12_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option12_4.Location = New System.Drawing.Point(8, 119)
		Me.Option12_4.Name = "Option12_4"
		Me.Option12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option12_4.Size = New System.Drawing.Size(17, 13)
		Me.Option12_4.TabIndex = 235
		Me.Option12_4.Text = "Option12"
		Me.Option12_4.UseVisualStyleBackColor = False
		Me.Option12_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option12_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option12_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option12_3.Location = New System.Drawing.Point(8, 106)
		Me.Option12_3.Name = "Option12_3"
		Me.Option12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option12_3.Size = New System.Drawing.Size(17, 13)
		Me.Option12_3.TabIndex = 234
		Me.Option12_3.Text = "Option12"
		Me.Option12_3.UseVisualStyleBackColor = False
		Me.Option12_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option12_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option12_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option12_2.Location = New System.Drawing.Point(8, 93)
		Me.Option12_2.Name = "Option12_2"
		Me.Option12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option12_2.Size = New System.Drawing.Size(17, 13)
		Me.Option12_2.TabIndex = 233
		Me.Option12_2.Text = "Option12"
		Me.Option12_2.UseVisualStyleBackColor = False
		Me.Option12_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option12_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option12_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option12_0.Location = New System.Drawing.Point(8, 47)
		Me.Option12_0.Name = "Option12_0"
		Me.Option12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option12_0.Size = New System.Drawing.Size(17, 13)
		Me.Option12_0.TabIndex = 232
		Me.Option12_0.Text = "Option12"
		Me.Option12_0.UseVisualStyleBackColor = False
		Me.Option12_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option12_17.Checked = True
		Me.Option12_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option12_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option12_17.Location = New System.Drawing.Point(8, 16)
		Me.Option12_17.Name = "Option12_17"
		Me.Option12_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option12_17.Size = New System.Drawing.Size(17, 13)
		Me.Option12_17.TabIndex = 231
		Me.Option12_17.TabStop = True
		Me.Option12_17.Text = "Option12"
		Me.Option12_17.UseVisualStyleBackColor = False
		Me.SingleWrite_12.BackColor = System.Drawing.SystemColors.Control
		Me.SingleWrite_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleWrite_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleWrite_12.Location = New System.Drawing.Point(7, 515)
		Me.SingleWrite_12.Name = "SingleWrite_12"
		Me.SingleWrite_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleWrite_12.Size = New System.Drawing.Size(21, 20)
		Me.SingleWrite_12.TabIndex = 195
		Me.SingleWrite_12.Text = "W"
		Me.SingleWrite_12.UseVisualStyleBackColor = False
		Me.SingleRead_12.BackColor = System.Drawing.SystemColors.Control
		Me.SingleRead_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleRead_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleRead_12.Location = New System.Drawing.Point(7, 494)
		Me.SingleRead_12.Name = "SingleRead_12"
		Me.SingleRead_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleRead_12.Size = New System.Drawing.Size(21, 20)
		Me.SingleRead_12.TabIndex = 179
		Me.SingleRead_12.Text = "R"
		Me.SingleRead_12.UseVisualStyleBackColor = False
		Me.Addres1_12.AcceptsReturn = True
		Me.Addres1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres1_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres1_12.Enabled = False
		Me.Addres1_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres1_12.Location = New System.Drawing.Point(2, 414)
		Me.Addres1_12.MaxLength = 4
		Me.Addres1_12.Name = "Addres1_12"
		Me.Addres1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres1_12.Size = New System.Drawing.Size(30, 20)
		Me.Addres1_12.TabIndex = 119
		Me.Addres1_12.Text = "1"
		Me.Addres1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.LabelSimple1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple1_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple1_12.Location = New System.Drawing.Point(7, 454)
		Me.LabelSimple1_12.Name = "LabelSimple1_12"
		Me.LabelSimple1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple1_12.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple1_12.TabIndex = 1051
		Me.frmPort_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frmPort_11.Controls.Add(Me.RCD2_11)
		Me.frmPort_11.Controls.Add(Me.TrainAdres_11)
		Me.frmPort_11.Controls.Add(Me.Extra2A_11)
		Me.frmPort_11.Controls.Add(Me.BlockDelay_11)
		Me.frmPort_11.Controls.Add(Me.Feedback_11)
		Me.frmPort_11.Controls.Add(Me.Extra1A_11)
		Me.frmPort_11.Controls.Add(Me.Extra1B_11)
		Me.frmPort_11.Controls.Add(Me.Testbutton2_11)
		Me.frmPort_11.Controls.Add(Option11_16)
		Me.frmPort_11.Controls.Add(Option11_15)
		Me.frmPort_11.Controls.Add(Option11_14)
		Me.frmPort_11.Controls.Add(PulsCode_11)
		Me.frmPort_11.Controls.Add(Option11_13)
		Me.frmPort_11.Controls.Add(Option11_12)
		Me.frmPort_11.Controls.Add(Option11_1)
		Me.frmPort_11.Controls.Add(Multi_11)
		Me.frmPort_11.Controls.Add(Blink_11)
		Me.frmPort_11.Controls.Add(Option11_9)
		Me.frmPort_11.Controls.Add(Option11_8)
		Me.frmPort_11.Controls.Add(Option11_11)
		Me.frmPort_11.Controls.Add(Option11_10)
		Me.frmPort_11.Controls.Add(Option11_7)
		Me.frmPort_11.Controls.Add(Option11_17)
		Me.frmPort_11.Controls.Add(SingleWrite_11)
		Me.frmPort_11.Controls.Add(SingleRead_11)
		Me.frmPort_11.Controls.Add(txtSV_35)
		Me.frmPort_11.Controls.Add(txtSV_34)
		Me.frmPort_11.Controls.Add(txtSV_33)
		Me.frmPort_11.Controls.Add(Addres1_11)
		Me.frmPort_11.Controls.Add(Option11_6)
		Me.frmPort_11.Controls.Add(Option11_5)
		Me.frmPort_11.Controls.Add(Option11_4)
		Me.frmPort_11.Controls.Add(Option11_3)
		Me.frmPort_11.Controls.Add(Option11_2)
		Me.frmPort_11.Controls.Add(Option11_0)
		Me.frmPort_11.Controls.Add(LabelSimple1_11)
		Me.frmPort_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmPort_11.Location = New System.Drawing.Point(357, 24)
		Me.frmPort_11.Name = "frmPort_11"
		Me.frmPort_11.Padding = New System.Windows.Forms.Padding(0)
		Me.frmPort_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPort_11.Size = New System.Drawing.Size(35, 539)
		Me.frmPort_11.TabIndex = 11
		Me.frmPort_11.TabStop = False
		Me.frmPort_11.Text = "11"
		Me.RCD2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RCD2_11.Controls.Add(Me.TrainInf_11)
		Me.RCD2_11.Controls.Add(Me.DIR_11)
		Me.RCD2_11.Controls.Add(Me.RCDbox_16)
		Me.RCD2_11.Controls.Add(Me.RCDbox_17)
		Me.RCD2_11.Controls.Add(Me.RCDbox_18)
		Me.RCD2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.RCD2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RCD2_11.Location = New System.Drawing.Point(2, 92)
		Me.RCD2_11.Name = "RCD2_11"
		Me.RCD2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCD2_11.Size = New System.Drawing.Size(30, 125)
		Me.RCD2_11.TabIndex = 1748
		Me.RCD2_11.Visible = False
		Me.TrainInf_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.TrainInf_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.TrainInf_11.Enabled = False
		Me.TrainInf_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TrainInf_11.Location = New System.Drawing.Point(8, 34)
		Me.TrainInf_11.Name = "TrainInf_11"
		Me.TrainInf_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TrainInf_11.Size = New System.Drawing.Size(17, 17)
		Me.TrainInf_11.TabIndex = 1753
		Me.TrainInf_11.UseVisualStyleBackColor = False
		Me.DIR_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.DIR_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.DIR_11.Enabled = False
		Me.DIR_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DIR_11.Location = New System.Drawing.Point(8, 57)
		Me.DIR_11.Name = "DIR_11"
		Me.DIR_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DIR_11.Size = New System.Drawing.Size(17, 17)
		Me.DIR_11.TabIndex = 1752
		Me.DIR_11.Text = "Check1"
		Me.DIR_11.UseVisualStyleBackColor = False
		Me.RCDbox_16.AcceptsReturn = True
		Me.RCDbox_16.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_16.Location = New System.Drawing.Point(3, 14)
		Me.RCDbox_16.MaxLength = 0
		Me.RCDbox_16.Name = "RCDbox_16"
		Me.RCDbox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_16.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_16.TabIndex = 1751
		Me.RCDbox_16.Text = "0"
		Me.RCDbox_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.RCDbox_16.Visible = False
		Me.RCDbox_17.AcceptsReturn = True
		Me.RCDbox_17.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_17.Enabled = False
		Me.RCDbox_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_17.Location = New System.Drawing.Point(3, 78)
		Me.RCDbox_17.MaxLength = 0
		Me.RCDbox_17.Name = "RCDbox_17"
		Me.RCDbox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_17.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_17.TabIndex = 1750
		Me.RCDbox_17.Text = "0"
		Me.RCDbox_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.RCDbox_18.AcceptsReturn = True
		Me.RCDbox_18.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_18.Enabled = False
		Me.RCDbox_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_18.Location = New System.Drawing.Point(3, 105)
		Me.RCDbox_18.MaxLength = 0
		Me.RCDbox_18.Name = "RCDbox_18"
		Me.RCDbox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_18.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_18.TabIndex = 1749
		Me.RCDbox_18.Text = "0"
		Me.RCDbox_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TrainAdres_11.AcceptsReturn = True
		Me.TrainAdres_11.BackColor = System.Drawing.Color.Yellow
		Me.TrainAdres_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TrainAdres_11.ForeColor = System.Drawing.SystemColors.Desktop
		Me.TrainAdres_11.Location = New System.Drawing.Point(2, 28)
		Me.TrainAdres_11.MaxLength = 0
		Me.TrainAdres_11.Name = "TrainAdres_11"
		Me.TrainAdres_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TrainAdres_11.Size = New System.Drawing.Size(30, 20)
		Me.TrainAdres_11.TabIndex = 1105
		Me.TrainAdres_11.Text = "0"
		Me.TrainAdres_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.TrainAdres_11.Visible = False
		Me.Extra2A_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Extra2A_11.Controls.Add(Option20_32)
		Me.Extra2A_11.Controls.Add(Frame5_26)
		Me.Extra2A_11.Controls.Add(Option20_31)
		Me.Extra2A_11.Controls.Add(Option20_30)
		Me.Extra2A_11.Controls.Add(Addres3_11)
		Me.Extra2A_11.Controls.Add(txtSV_158)
		Me.Extra2A_11.Controls.Add(txtSV_159)
		Me.Extra2A_11.Controls.Add(txtSV_160)
		Me.Extra2A_11.Controls.Add(LabelSimple3_11)
		Me.Extra2A_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra2A_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra2A_11.Location = New System.Drawing.Point(0, 16)
		Me.Extra2A_11.Name = "Extra2A_11"
		Me.Extra2A_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra2A_11.Size = New System.Drawing.Size(32, 198)
		Me.Extra2A_11.TabIndex = 951
		Me.Extra2A_11.Visible = False
		Option20_32.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option20_32.Cursor = System.Windows.Forms.Cursors.Default
		Option20_32.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_32.Location = New System.Drawing.Point(0, 0)
		Option20_32.Name = "Option20_32"
		Option20_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_32.Size = New System.Drawing.Size(17, 13)
		Option20_32.TabIndex = 962
		Option20_32.Text = "Option18"
		Option20_32.UseVisualStyleBackColor = False
		Option20_32.Visible = False
		Frame5_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame5_26.Controls.Add(Option19_32)
		Frame5_26.Controls.Add(Option19_31)
		Frame5_26.Controls.Add(Option19_30)
		Frame5_26.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_26.Location = New System.Drawing.Point(5, 2)
		Frame5_26.Name = "Frame5_26"
		Frame5_26.Padding = New System.Windows.Forms.Padding(0)
		Frame5_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_26.Size = New System.Drawing.Size(23, 57)
		Frame5_26.TabIndex = 958
		Frame5_26.TabStop = False
		Option19_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_32.Cursor = System.Windows.Forms.Cursors.Default
		Option19_32.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_32.Location = New System.Drawing.Point(4, 40)
		Option19_32.Name = "Option19_32"
		Option19_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_32.Size = New System.Drawing.Size(12, 13)
		Option19_32.TabIndex = 961
		Option19_32.UseVisualStyleBackColor = False
		Option19_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_31.Cursor = System.Windows.Forms.Cursors.Default
		Option19_31.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_31.Location = New System.Drawing.Point(4, 27)
		Option19_31.Name = "Option19_31"
		Option19_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_31.Size = New System.Drawing.Size(12, 13)
		Option19_31.TabIndex = 960
		Option19_31.UseVisualStyleBackColor = False
		Option19_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_30.Checked = True
		Option19_30.Cursor = System.Windows.Forms.Cursors.Default
		Option19_30.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_30.Location = New System.Drawing.Point(4, 8)
		Option19_30.Name = "Option19_30"
		Option19_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_30.Size = New System.Drawing.Size(12, 17)
		Option19_30.TabIndex = 959
		Option19_30.TabStop = True
		Option19_30.UseVisualStyleBackColor = False
		Option20_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option20_31.Cursor = System.Windows.Forms.Cursors.Default
		Option20_31.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_31.Location = New System.Drawing.Point(8, 76)
		Option20_31.Name = "Option20_31"
		Option20_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_31.Size = New System.Drawing.Size(17, 13)
		Option20_31.TabIndex = 957
		Option20_31.Text = "Option18"
		Option20_31.UseVisualStyleBackColor = False
		Option20_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option20_30.Cursor = System.Windows.Forms.Cursors.Default
		Option20_30.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_30.Location = New System.Drawing.Point(8, 63)
		Option20_30.Name = "Option20_30"
		Option20_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_30.Size = New System.Drawing.Size(17, 13)
		Option20_30.TabIndex = 956
		Option20_30.Text = "Option18"
		Option20_30.UseVisualStyleBackColor = False
		Me.Addres3_11.AcceptsReturn = True
		Me.Addres3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres3_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres3_11.Enabled = False
		Me.Addres3_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres3_11.Location = New System.Drawing.Point(1, 93)
		Me.Addres3_11.MaxLength = 4
		Me.Addres3_11.Name = "Addres3_11"
		Me.Addres3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres3_11.Size = New System.Drawing.Size(30, 20)
		Me.Addres3_11.TabIndex = 955
		Me.Addres3_11.Text = "1"
		Me.Addres3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.LabelSimple3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple3_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple3_11.Location = New System.Drawing.Point(7, 133)
		Me.LabelSimple3_11.Name = "LabelSimple3_11"
		Me.LabelSimple3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple3_11.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple3_11.TabIndex = 1080
		Me.BlockDelay_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.BlockDelay_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.BlockDelay_11.Enabled = False
		Me.BlockDelay_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BlockDelay_11.Location = New System.Drawing.Point(8, 74)
		Me.BlockDelay_11.Name = "BlockDelay_11"
		Me.BlockDelay_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BlockDelay_11.Size = New System.Drawing.Size(17, 17)
		Me.BlockDelay_11.TabIndex = 816
		Me.BlockDelay_11.Text = "Check1"
		Me.BlockDelay_11.UseVisualStyleBackColor = False
		Me.Feedback_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Feedback_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Feedback_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Feedback_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Feedback_11.Location = New System.Drawing.Point(9, 33)
		Me.Feedback_11.Name = "Feedback_11"
		Me.Feedback_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Feedback_11.Size = New System.Drawing.Size(13, 13)
		Me.Feedback_11.TabIndex = 799
		Me.Feedback_11.TabStop = False
		Me.Feedback_11.Visible = False
		Me.Extra1A_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Extra1A_11.Controls.Add(Option18_32)
		Me.Extra1A_11.Controls.Add(txtSV_83)
		Me.Extra1A_11.Controls.Add(txtSV_82)
		Me.Extra1A_11.Controls.Add(txtSV_81)
		Me.Extra1A_11.Controls.Add(Addres2_11)
		Me.Extra1A_11.Controls.Add(Option18_30)
		Me.Extra1A_11.Controls.Add(Option18_31)
		Me.Extra1A_11.Controls.Add(Frame5_10)
		Me.Extra1A_11.Controls.Add(LabelSimple2_11)
		Me.Extra1A_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra1A_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra1A_11.Location = New System.Drawing.Point(1, 179)
		Me.Extra1A_11.Name = "Extra1A_11"
		Me.Extra1A_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra1A_11.Size = New System.Drawing.Size(33, 198)
		Me.Extra1A_11.TabIndex = 576
		Me.Extra1A_11.Visible = False
		Option18_32.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option18_32.Cursor = System.Windows.Forms.Cursors.Default
		Option18_32.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_32.Location = New System.Drawing.Point(0, 0)
		Option18_32.Name = "Option18_32"
		Option18_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_32.Size = New System.Drawing.Size(17, 13)
		Option18_32.TabIndex = 676
		Option18_32.UseVisualStyleBackColor = False
		Option18_32.Visible = False
		Me.Addres2_11.AcceptsReturn = True
		Me.Addres2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres2_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres2_11.Enabled = False
		Me.Addres2_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres2_11.Location = New System.Drawing.Point(1, 93)
		Me.Addres2_11.MaxLength = 4
		Me.Addres2_11.Name = "Addres2_11"
		Me.Addres2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres2_11.Size = New System.Drawing.Size(30, 20)
		Me.Addres2_11.TabIndex = 583
		Me.Addres2_11.Text = "1"
		Me.Addres2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Option18_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option18_30.Cursor = System.Windows.Forms.Cursors.Default
		Option18_30.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_30.Location = New System.Drawing.Point(8, 63)
		Option18_30.Name = "Option18_30"
		Option18_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_30.Size = New System.Drawing.Size(17, 13)
		Option18_30.TabIndex = 582
		Option18_30.UseVisualStyleBackColor = False
		Option18_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option18_31.Cursor = System.Windows.Forms.Cursors.Default
		Option18_31.ForeColor = System.Drawing.SystemColors.ControlText
		Option18_31.Location = New System.Drawing.Point(8, 76)
		Option18_31.Name = "Option18_31"
		Option18_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option18_31.Size = New System.Drawing.Size(17, 13)
		Option18_31.TabIndex = 581
		Option18_31.UseVisualStyleBackColor = False
		Frame5_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Frame5_10.Controls.Add(Option17_30)
		Frame5_10.Controls.Add(Option17_31)
		Frame5_10.Controls.Add(Option17_32)
		Frame5_10.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_10.Location = New System.Drawing.Point(5, 2)
		Frame5_10.Name = "Frame5_10"
		Frame5_10.Padding = New System.Windows.Forms.Padding(0)
		Frame5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_10.Size = New System.Drawing.Size(23, 57)
		Frame5_10.TabIndex = 577
		Frame5_10.TabStop = False
		Option17_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_30.Checked = True
		Option17_30.Cursor = System.Windows.Forms.Cursors.Default
		Option17_30.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_30.Location = New System.Drawing.Point(4, 8)
		Option17_30.Name = "Option17_30"
		Option17_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_30.Size = New System.Drawing.Size(11, 17)
		Option17_30.TabIndex = 580
		Option17_30.TabStop = True
		Option17_30.UseVisualStyleBackColor = False
		Option17_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_31.Cursor = System.Windows.Forms.Cursors.Default
		Option17_31.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_31.Location = New System.Drawing.Point(4, 27)
		Option17_31.Name = "Option17_31"
		Option17_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_31.Size = New System.Drawing.Size(11, 13)
		Option17_31.TabIndex = 579
		Option17_31.UseVisualStyleBackColor = False
		Option17_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Option17_32.Cursor = System.Windows.Forms.Cursors.Default
		Option17_32.ForeColor = System.Drawing.SystemColors.ControlText
		Option17_32.Location = New System.Drawing.Point(4, 40)
		Option17_32.Name = "Option17_32"
		Option17_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option17_32.Size = New System.Drawing.Size(11, 13)
		Option17_32.TabIndex = 578
		Option17_32.UseVisualStyleBackColor = False
		Me.LabelSimple2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple2_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple2_11.Location = New System.Drawing.Point(7, 133)
		Me.LabelSimple2_11.Name = "LabelSimple2_11"
		Me.LabelSimple2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple2_11.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple2_11.TabIndex = 1065
		Me.Extra1B_11.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Extra1B_11.Controls.Add(Me.Label5_11)
		Me.Extra1B_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra1B_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra1B_11.Location = New System.Drawing.Point(1, 179)
		Me.Extra1B_11.Name = "Extra1B_11"
		Me.Extra1B_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra1B_11.Size = New System.Drawing.Size(32, 198)
		Me.Extra1B_11.TabIndex = 652
		Me.Extra1B_11.Visible = False
		Me.Label5_11.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Label5_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label5_11.Location = New System.Drawing.Point(8, 40)
		Me.Label5_11.Name = "Label5_11"
		Me.Label5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5_11.Size = New System.Drawing.Size(17, 25)
		Me.Label5_11.TabIndex = 687
		Me.Label5_11.Text = "X"
		Me.Testbutton2_11.BackColor = System.Drawing.SystemColors.Control
		Me.Testbutton2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Testbutton2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Testbutton2_11.Location = New System.Drawing.Point(1, 213)
		Me.Testbutton2_11.Name = "Testbutton2_11"
		Me.Testbutton2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Testbutton2_11.Size = New System.Drawing.Size(34, 20)
		Me.Testbutton2_11.TabIndex = 783
		Me.Testbutton2_11.Text = "P"
		Me.Testbutton2_11.UseVisualStyleBackColor = False
		Me.Testbutton2_11.Visible = False
		Option11_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_16.Cursor = System.Windows.Forms.Cursors.Default
		Option11_16.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_16.Location = New System.Drawing.Point(8, 180)
		Option11_16.Name = "Option11_16"
		Option11_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_16.Size = New System.Drawing.Size(17, 13)
		Option11_16.TabIndex = 468
		Option11_16.Text = "Option11"
		Option11_16.UseVisualStyleBackColor = False
		Option11_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_15.Cursor = System.Windows.Forms.Cursors.Default
		Option11_15.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_15.Location = New System.Drawing.Point(8, 167)
		Option11_15.Name = "Option11_15"
		Option11_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_15.Size = New System.Drawing.Size(17, 13)
		Option11_15.TabIndex = 453
		Option11_15.Text = "Option11"
		Option11_15.UseVisualStyleBackColor = False
		Option11_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_14.Cursor = System.Windows.Forms.Cursors.Default
		Option11_14.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_14.Location = New System.Drawing.Point(8, 154)
		Option11_14.Name = "Option11_14"
		Option11_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_14.Size = New System.Drawing.Size(17, 13)
		Option11_14.TabIndex = 439
		Option11_14.Text = "Option11"
		Option11_14.UseVisualStyleBackColor = False
		PulsCode_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		PulsCode_11.Cursor = System.Windows.Forms.Cursors.Default
		PulsCode_11.Enabled = False
		PulsCode_11.ForeColor = System.Drawing.SystemColors.ControlText
		PulsCode_11.Location = New System.Drawing.Point(8, 134)
		PulsCode_11.Name = "PulsCode_11"
		PulsCode_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		PulsCode_11.Size = New System.Drawing.Size(17, 17)
		PulsCode_11.TabIndex = 418
		PulsCode_11.Text = "Code"
		PulsCode_11.UseVisualStyleBackColor = False
		Option11_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_13.Cursor = System.Windows.Forms.Cursors.Default
		Option11_13.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_13.Location = New System.Drawing.Point(8, 398)
		Option11_13.Name = "Option11_13"
		Option11_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_13.Size = New System.Drawing.Size(17, 13)
		Option11_13.TabIndex = 395
		Option11_13.Text = "Option11"
		Option11_13.UseVisualStyleBackColor = False
		Option11_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_12.Cursor = System.Windows.Forms.Cursors.Default
		Option11_12.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_12.Location = New System.Drawing.Point(8, 372)
		Option11_12.Name = "Option11_12"
		Option11_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_12.Size = New System.Drawing.Size(17, 13)
		Option11_12.TabIndex = 394
		Option11_12.Text = "Option11"
		Option11_12.UseVisualStyleBackColor = False
		Option11_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_1.Cursor = System.Windows.Forms.Cursors.Default
		Option11_1.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_1.Location = New System.Drawing.Point(8, 60)
		Option11_1.Name = "Option11_1"
		Option11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_1.Size = New System.Drawing.Size(17, 13)
		Option11_1.TabIndex = 369
		Option11_1.Text = "Option11"
		Option11_1.UseVisualStyleBackColor = False
		Multi_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Multi_11.Cursor = System.Windows.Forms.Cursors.Default
		Multi_11.Enabled = False
		Multi_11.ForeColor = System.Drawing.SystemColors.ControlText
		Multi_11.Location = New System.Drawing.Point(8, 338)
		Multi_11.Name = "Multi_11"
		Multi_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Multi_11.Size = New System.Drawing.Size(17, 17)
		Multi_11.TabIndex = 351
		Multi_11.Text = "Multi"
		Multi_11.UseVisualStyleBackColor = False
		Blink_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Blink_11.Cursor = System.Windows.Forms.Cursors.Default
		Blink_11.Enabled = False
		Blink_11.ForeColor = System.Drawing.SystemColors.ControlText
		Blink_11.Location = New System.Drawing.Point(9, 267)
		Blink_11.Name = "Blink_11"
		Blink_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Blink_11.Size = New System.Drawing.Size(17, 17)
		Blink_11.TabIndex = 333
		Blink_11.Text = "Blink"
		Blink_11.UseVisualStyleBackColor = False
		Option11_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_9.Cursor = System.Windows.Forms.Cursors.Default
		Option11_9.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_9.Location = New System.Drawing.Point(8, 325)
		Option11_9.Name = "Option11_9"
		Option11_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_9.Size = New System.Drawing.Size(17, 13)
		Option11_9.TabIndex = 305
		Option11_9.Text = "Option11"
		Option11_9.UseVisualStyleBackColor = False
		Option11_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_8.Cursor = System.Windows.Forms.Cursors.Default
		Option11_8.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_8.Location = New System.Drawing.Point(8, 312)
		Option11_8.Name = "Option11_8"
		Option11_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_8.Size = New System.Drawing.Size(17, 13)
		Option11_8.TabIndex = 304
		Option11_8.Text = "Option11"
		Option11_8.UseVisualStyleBackColor = False
		Option11_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_11.Cursor = System.Windows.Forms.Cursors.Default
		Option11_11.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_11.Location = New System.Drawing.Point(8, 385)
		Option11_11.Name = "Option11_11"
		Option11_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_11.Size = New System.Drawing.Size(17, 13)
		Option11_11.TabIndex = 281
		Option11_11.Text = "Option11"
		Option11_11.UseVisualStyleBackColor = False
		Option11_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_10.Cursor = System.Windows.Forms.Cursors.Default
		Option11_10.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_10.Location = New System.Drawing.Point(8, 359)
		Option11_10.Name = "Option11_10"
		Option11_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_10.Size = New System.Drawing.Size(17, 13)
		Option11_10.TabIndex = 280
		Option11_10.Text = "Option11"
		Option11_10.UseVisualStyleBackColor = False
		Option11_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_7.Cursor = System.Windows.Forms.Cursors.Default
		Option11_7.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_7.Location = New System.Drawing.Point(8, 299)
		Option11_7.Name = "Option11_7"
		Option11_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_7.Size = New System.Drawing.Size(17, 13)
		Option11_7.TabIndex = 246
		Option11_7.Text = "Option11"
		Option11_7.UseVisualStyleBackColor = False
		Option11_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_17.Checked = True
		Option11_17.Cursor = System.Windows.Forms.Cursors.Default
		Option11_17.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_17.Location = New System.Drawing.Point(8, 16)
		Option11_17.Name = "Option11_17"
		Option11_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_17.Size = New System.Drawing.Size(17, 13)
		Option11_17.TabIndex = 223
		Option11_17.TabStop = True
		Option11_17.Text = "Option11"
		Option11_17.UseVisualStyleBackColor = False
		Me.SingleWrite_11.BackColor = System.Drawing.SystemColors.Control
		Me.SingleWrite_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleWrite_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleWrite_11.Location = New System.Drawing.Point(7, 515)
		Me.SingleWrite_11.Name = "SingleWrite_11"
		Me.SingleWrite_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleWrite_11.Size = New System.Drawing.Size(21, 20)
		Me.SingleWrite_11.TabIndex = 194
		Me.SingleWrite_11.Text = "W"
		Me.SingleWrite_11.UseVisualStyleBackColor = False
		Me.SingleRead_11.BackColor = System.Drawing.SystemColors.Control
		Me.SingleRead_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleRead_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleRead_11.Location = New System.Drawing.Point(7, 494)
		Me.SingleRead_11.Name = "SingleRead_11"
		Me.SingleRead_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleRead_11.Size = New System.Drawing.Size(21, 20)
		Me.SingleRead_11.TabIndex = 178
		Me.SingleRead_11.Text = "R"
		Me.SingleRead_11.UseVisualStyleBackColor = False
		Me.Addres1_11.AcceptsReturn = True
		Me.Addres1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres1_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres1_11.Enabled = False
		Me.Addres1_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres1_11.Location = New System.Drawing.Point(2, 414)
		Me.Addres1_11.MaxLength = 4
		Me.Addres1_11.Name = "Addres1_11"
		Me.Addres1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres1_11.Size = New System.Drawing.Size(30, 20)
		Me.Addres1_11.TabIndex = 118
		Me.Addres1_11.Text = "1"
		Me.Addres1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Option11_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_6.Cursor = System.Windows.Forms.Cursors.Default
		Option11_6.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_6.Location = New System.Drawing.Point(8, 286)
		Option11_6.Name = "Option11_6"
		Option11_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_6.Size = New System.Drawing.Size(17, 13)
		Option11_6.TabIndex = 75
		Option11_6.Text = "Option11"
		Option11_6.UseVisualStyleBackColor = False
		Option11_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_5.Cursor = System.Windows.Forms.Cursors.Default
		Option11_5.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_5.Location = New System.Drawing.Point(8, 235)
		Option11_5.Name = "Option11_5"
		Option11_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_5.Size = New System.Drawing.Size(17, 13)
		Option11_5.TabIndex = 74
		Option11_5.Text = "Option11"
		Option11_5.UseVisualStyleBackColor = False
		Option11_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_4.Cursor = System.Windows.Forms.Cursors.Default
		Option11_4.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_4.Location = New System.Drawing.Point(8, 119)
		Option11_4.Name = "Option11_4"
		Option11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_4.Size = New System.Drawing.Size(17, 13)
		Option11_4.TabIndex = 73
		Option11_4.Text = "Option11"
		Option11_4.UseVisualStyleBackColor = False
		Option11_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_3.Cursor = System.Windows.Forms.Cursors.Default
		Option11_3.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_3.Location = New System.Drawing.Point(8, 106)
		Option11_3.Name = "Option11_3"
		Option11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_3.Size = New System.Drawing.Size(17, 13)
		Option11_3.TabIndex = 72
		Option11_3.Text = "Option11"
		Option11_3.UseVisualStyleBackColor = False
		Option11_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_2.Cursor = System.Windows.Forms.Cursors.Default
		Option11_2.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_2.Location = New System.Drawing.Point(8, 93)
		Option11_2.Name = "Option11_2"
		Option11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_2.Size = New System.Drawing.Size(17, 13)
		Option11_2.TabIndex = 71
		Option11_2.Text = "Option11"
		Option11_2.UseVisualStyleBackColor = False
		Option11_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option11_0.Cursor = System.Windows.Forms.Cursors.Default
		Option11_0.ForeColor = System.Drawing.SystemColors.ControlText
		Option11_0.Location = New System.Drawing.Point(8, 47)
		Option11_0.Name = "Option11_0"
		Option11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option11_0.Size = New System.Drawing.Size(17, 13)
		Option11_0.TabIndex = 70
		Option11_0.Text = "Option11"
		Option11_0.UseVisualStyleBackColor = False
		Me.LabelSimple1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple1_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple1_11.Location = New System.Drawing.Point(7, 454)
		Me.LabelSimple1_11.Name = "LabelSimple1_11"
		Me.LabelSimple1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple1_11.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple1_11.TabIndex = 1050
		Me.frmPort_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frmPort_10.Controls.Add(Me.RCD2_10)
		Me.frmPort_10.Controls.Add(Me.TrainAdres_10)
		Me.frmPort_10.Controls.Add(Option10_18)
		Me.frmPort_10.Controls.Add(Me.Extra2A_10)
		Me.frmPort_10.Controls.Add(Me.BlockDelay_10)
		Me.frmPort_10.Controls.Add(Me.Feedback_10)
		Me.frmPort_10.Controls.Add(Me.Extra1A_10)
		Me.frmPort_10.Controls.Add(Me.Extra1B_10)
		Me.frmPort_10.Controls.Add(Me.Testbutton2_10)
		Me.frmPort_10.Controls.Add(Option10_16)
		Me.frmPort_10.Controls.Add(Option10_15)
		Me.frmPort_10.Controls.Add(Option10_14)
		Me.frmPort_10.Controls.Add(PulsCode_10)
		Me.frmPort_10.Controls.Add(Option10_13)
		Me.frmPort_10.Controls.Add(Option10_12)
		Me.frmPort_10.Controls.Add(Option10_1)
		Me.frmPort_10.Controls.Add(Multi_10)
		Me.frmPort_10.Controls.Add(Blink_10)
		Me.frmPort_10.Controls.Add(Option10_9)
		Me.frmPort_10.Controls.Add(Option10_8)
		Me.frmPort_10.Controls.Add(Option10_11)
		Me.frmPort_10.Controls.Add(Option10_10)
		Me.frmPort_10.Controls.Add(Option10_7)
		Me.frmPort_10.Controls.Add(Option10_17)
		Me.frmPort_10.Controls.Add(SingleWrite_10)
		Me.frmPort_10.Controls.Add(SingleRead_10)
		Me.frmPort_10.Controls.Add(txtSV_32)
		Me.frmPort_10.Controls.Add(txtSV_31)
		Me.frmPort_10.Controls.Add(txtSV_30)
		Me.frmPort_10.Controls.Add(Addres1_10)
		Me.frmPort_10.Controls.Add(Option10_6)
		Me.frmPort_10.Controls.Add(Option10_5)
		Me.frmPort_10.Controls.Add(Option10_4)
		Me.frmPort_10.Controls.Add(Option10_3)
		Me.frmPort_10.Controls.Add(Option10_2)
		Me.frmPort_10.Controls.Add(Option10_0)
		Me.frmPort_10.Controls.Add(LabelSimple1_10)
		Me.frmPort_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmPort_10.Location = New System.Drawing.Point(322, 24)
		Me.frmPort_10.Name = "frmPort_10"
		Me.frmPort_10.Padding = New System.Windows.Forms.Padding(0)
		Me.frmPort_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPort_10.Size = New System.Drawing.Size(35, 539)
		Me.frmPort_10.TabIndex = 10
		Me.frmPort_10.TabStop = False
		Me.frmPort_10.Text = "10"
		Me.RCD2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RCD2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.RCD2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RCD2_10.Location = New System.Drawing.Point(2, 92)
		Me.RCD2_10.Name = "RCD2_10"
		Me.RCD2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCD2_10.Size = New System.Drawing.Size(30, 125)
		Me.RCD2_10.TabIndex = 1714
		Me.RCD2_10.Visible = False
		Me.TrainAdres_10.AcceptsReturn = True
		Me.TrainAdres_10.BackColor = System.Drawing.Color.Yellow
		Me.TrainAdres_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TrainAdres_10.ForeColor = System.Drawing.SystemColors.Desktop
		Me.TrainAdres_10.Location = New System.Drawing.Point(2, 28)
		Me.TrainAdres_10.MaxLength = 0
		Me.TrainAdres_10.Name = "TrainAdres_10"
		Me.TrainAdres_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TrainAdres_10.Size = New System.Drawing.Size(30, 20)
		Me.TrainAdres_10.TabIndex = 1104
		Me.TrainAdres_10.Text = "0"
		Me.TrainAdres_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.TrainAdres_10.Visible = False
		Option10_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Option10_18.Cursor = System.Windows.Forms.Cursors.Default
		Option10_18.Enabled = False
		Option10_18.ForeColor = System.Drawing.SystemColors.ControlText
		Option10_18.Location = New System.Drawing.Point(8, 196)
		Option10_18.Name = "Option10_18"
		Option10_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option10_18.Size = New System.Drawing.Size(17, 13)
		Option10_18.TabIndex = 1028
		Option10_18.Text = "Option10"
		Option10_18.UseVisualStyleBackColor = False
		Me.Extra2A_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Extra2A_10.Controls.Add(Option20_29)
		Me.Extra2A_10.Controls.Add(Frame5_25)
		Me.Extra2A_10.Controls.Add(Option20_28)
		Me.Extra2A_10.Controls.Add(Option20_27)
		Me.Extra2A_10.Controls.Add(Addres3_10)
		Me.Extra2A_10.Controls.Add(txtSV_155)
		Me.Extra2A_10.Controls.Add(txtSV_156)
		Me.Extra2A_10.Controls.Add(txtSV_157)
		Me.Extra2A_10.Controls.Add(LabelSimple3_10)
		Me.Extra2A_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra2A_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra2A_10.Location = New System.Drawing.Point(0, 40)
		Me.Extra2A_10.Name = "Extra2A_10"
		Me.Extra2A_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra2A_10.Size = New System.Drawing.Size(32, 198)
		Me.Extra2A_10.TabIndex = 939
		Me.Extra2A_10.Visible = False
		Option20_29.BackColor = System.Drawing.SystemColors.InactiveBorder
		Option20_29.Cursor = System.Windows.Forms.Cursors.Default
		Option20_29.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_29.Location = New System.Drawing.Point(0, 0)
		Option20_29.Name = "Option20_29"
		Option20_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_29.Size = New System.Drawing.Size(17, 13)
		Option20_29.TabIndex = 950
		Option20_29.Text = "Option18"
		Option20_29.UseVisualStyleBackColor = False
		Option20_29.Visible = False
		Frame5_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame5_25.Controls.Add(Option19_29)
		Frame5_25.Controls.Add(Option19_28)
		Frame5_25.Controls.Add(Option19_27)
		Frame5_25.ForeColor = System.Drawing.SystemColors.ControlText
		Frame5_25.Location = New System.Drawing.Point(5, 2)
		Frame5_25.Name = "Frame5_25"
		Frame5_25.Padding = New System.Windows.Forms.Padding(0)
		Frame5_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame5_25.Size = New System.Drawing.Size(23, 57)
		Frame5_25.TabIndex = 946
		Frame5_25.TabStop = False
		Option19_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_29.Cursor = System.Windows.Forms.Cursors.Default
		Option19_29.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_29.Location = New System.Drawing.Point(4, 40)
		Option19_29.Name = "Option19_29"
		Option19_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_29.Size = New System.Drawing.Size(12, 13)
		Option19_29.TabIndex = 949
		Option19_29.UseVisualStyleBackColor = False
		Option19_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_28.Cursor = System.Windows.Forms.Cursors.Default
		Option19_28.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_28.Location = New System.Drawing.Point(4, 27)
		Option19_28.Name = "Option19_28"
		Option19_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_28.Size = New System.Drawing.Size(12, 13)
		Option19_28.TabIndex = 948
		Option19_28.UseVisualStyleBackColor = False
		Option19_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option19_27.Checked = True
		Option19_27.Cursor = System.Windows.Forms.Cursors.Default
		Option19_27.ForeColor = System.Drawing.SystemColors.ControlText
		Option19_27.Location = New System.Drawing.Point(4, 8)
		Option19_27.Name = "Option19_27"
		Option19_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option19_27.Size = New System.Drawing.Size(12, 17)
		Option19_27.TabIndex = 947
		Option19_27.TabStop = True
		Option19_27.UseVisualStyleBackColor = False
		Option20_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option20_28.Cursor = System.Windows.Forms.Cursors.Default
		Option20_28.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_28.Location = New System.Drawing.Point(8, 76)
		Option20_28.Name = "Option20_28"
		Option20_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_28.Size = New System.Drawing.Size(17, 13)
		Option20_28.TabIndex = 945
		Option20_28.Text = "Option18"
		Option20_28.UseVisualStyleBackColor = False
		Option20_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Option20_27.Cursor = System.Windows.Forms.Cursors.Default
		Option20_27.ForeColor = System.Drawing.SystemColors.ControlText
		Option20_27.Location = New System.Drawing.Point(8, 63)
		Option20_27.Name = "Option20_27"
		Option20_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Option20_27.Size = New System.Drawing.Size(17, 13)
		Option20_27.TabIndex = 944
		Option20_27.Text = "Option18"
		Option20_27.UseVisualStyleBackColor = False
		Me.Addres3_10.AcceptsReturn = True
		Me.Addres3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres3_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres3_10.Enabled = False
		Me.Addres3_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres3_10.Location = New System.Drawing.Point(1, 93)
		Me.Addres3_10.MaxLength = 4
		Me.Addres3_10.Name = "Addres3_10"
		Me.Addres3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres3_10.Size = New System.Drawing.Size(30, 20)
		Me.Addres3_10.TabIndex = 943
		Me.Addres3_10.Text = "1"
		Me.Addres3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.LabelSimple3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple3_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple3_10.Location = New System.Drawing.Point(7, 133)
		Me.LabelSimple3_10.Name = "LabelSimple3_10"
		Me.LabelSimple3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple3_10.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple3_10.TabIndex = 1079
		Me.BlockDelay_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.BlockDelay_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.BlockDelay_10.Enabled = False
		Me.BlockDelay_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BlockDelay_10.Location = New System.Drawing.Point(8, 74)
		Me.BlockDelay_10.Name = "BlockDelay_10"
		Me.BlockDelay_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BlockDelay_10.Size = New System.Drawing.Size(17, 17)
		Me.BlockDelay_10.TabIndex = 815
		Me.BlockDelay_10.Text = "Check1"
		Me.BlockDelay_10.UseVisualStyleBackColor = False
		Me.Feedback_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Feedback_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Feedback_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Feedback_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Feedback_10.Location = New System.Drawing.Point(9, 33)
		Me.Feedback_10.Name = "Feedback_10"
		Me.Feedback_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Feedback_10.Size = New System.Drawing.Size(13, 13)
	End Sub
#End Region 
End Class
