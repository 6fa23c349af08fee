Partial Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Me.Option19_1.Location = New System.Drawing.Point(4, 27)
        Me.Option19_1.Name = "Option19_1"
        Me.Option19_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option19_1.Size = New System.Drawing.Size(12, 13)
        Me.Option19_1.TabIndex = 1160
        Me.Option19_1.UseVisualStyleBackColor = False
        Me.Option19_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option19_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option19_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option19_2.Location = New System.Drawing.Point(4, 40)
        Me.Option19_2.Name = "Option19_2"
        Me.Option19_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option19_2.Size = New System.Drawing.Size(12, 13)
        Me.Option19_2.TabIndex = 1159
        Me.Option19_2.UseVisualStyleBackColor = False
        Me.Option20_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Option20_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option20_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option20_2.Location = New System.Drawing.Point(0, 0)
        Me.Option20_2.Name = "Option20_2"
        Me.Option20_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option20_2.Size = New System.Drawing.Size(17, 13)
        Me.Option20_2.TabIndex = 1157
        Me.Option20_2.Text = "Option18"
        Me.Option20_2.UseVisualStyleBackColor = False
        Me.Option20_2.Visible = False
        Me.LabelSimple3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabelSimple3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSimple3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSimple3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSimple3_1.Location = New System.Drawing.Point(7, 133)
        Me.LabelSimple3_1.Name = "LabelSimple3_1"
        Me.LabelSimple3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSimple3_1.Size = New System.Drawing.Size(19, 19)
        Me.LabelSimple3_1.TabIndex = 1168
        Me.RCD2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RCD2_1.Controls.Add(RCDbox_3)
        Me.RCD2_1.Controls.Add(RCDbox_2)
        Me.RCD2_1.Controls.Add(RCDbox_1)
        Me.RCD2_1.Controls.Add(DIR_1)
        Me.RCD2_1.Controls.Add(TrainInf_1)
        Me.RCD2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RCD2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RCD2_1.Location = New System.Drawing.Point(2, 92)
        Me.RCD2_1.Name = "RCD2_1"
        Me.RCD2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCD2_1.Size = New System.Drawing.Size(30, 125)
        Me.RCD2_1.TabIndex = 1710
        Me.RCD2_1.Visible = False
        Me.RCDbox_3.AcceptsReturn = True
        Me.RCDbox_3.BackColor = System.Drawing.SystemColors.Window
        Me.RCDbox_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RCDbox_3.Enabled = False
        Me.RCDbox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RCDbox_3.Location = New System.Drawing.Point(3, 105)
        Me.RCDbox_3.MaxLength = 0
        Me.RCDbox_3.Name = "RCDbox_3"
        Me.RCDbox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCDbox_3.Size = New System.Drawing.Size(25, 20)
        Me.RCDbox_3.TabIndex = 1723
        Me.RCDbox_3.Text = "0"
        Me.RCDbox_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RCDbox_2.AcceptsReturn = True
        Me.RCDbox_2.BackColor = System.Drawing.SystemColors.Window
        Me.RCDbox_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RCDbox_2.Enabled = False
        Me.RCDbox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RCDbox_2.Location = New System.Drawing.Point(3, 78)
        Me.RCDbox_2.MaxLength = 0
        Me.RCDbox_2.Name = "RCDbox_2"
        Me.RCDbox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCDbox_2.Size = New System.Drawing.Size(25, 20)
        Me.RCDbox_2.TabIndex = 1722
        Me.RCDbox_2.Text = "0"
        Me.RCDbox_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RCDbox_1.AcceptsReturn = True
        Me.RCDbox_1.BackColor = System.Drawing.SystemColors.Window
        Me.RCDbox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RCDbox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RCDbox_1.Location = New System.Drawing.Point(3, 14)
        Me.RCDbox_1.MaxLength = 0
        Me.RCDbox_1.Name = "RCDbox_1"
        Me.RCDbox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCDbox_1.Size = New System.Drawing.Size(25, 20)
        Me.RCDbox_1.TabIndex = 1721
        Me.RCDbox_1.Text = "0"
        Me.RCDbox_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RCDbox_1.Visible = False
        Me.DIR_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DIR_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DIR_1.Enabled = False
        Me.DIR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DIR_1.Location = New System.Drawing.Point(8, 57)
        Me.DIR_1.Name = "DIR_1"
        Me.DIR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DIR_1.Size = New System.Drawing.Size(17, 17)
        Me.DIR_1.TabIndex = 1720
        Me.DIR_1.Text = "Check1"
        Me.DIR_1.UseVisualStyleBackColor = False
        Me.TrainInf_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TrainInf_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrainInf_1.Enabled = False
        Me.TrainInf_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TrainInf_1.Location = New System.Drawing.Point(8, 34)
        Me.TrainInf_1.Name = "TrainInf_1"
        Me.TrainInf_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrainInf_1.Size = New System.Drawing.Size(17, 17)
        Me.TrainInf_1.TabIndex = 1719
        Me.TrainInf_1.UseVisualStyleBackColor = False
        Me.TrainAdres_1.AcceptsReturn = True
        Me.TrainAdres_1.BackColor = System.Drawing.Color.Yellow
        Me.TrainAdres_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TrainAdres_1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TrainAdres_1.Location = New System.Drawing.Point(2, 28)
        Me.TrainAdres_1.MaxLength = 0
        Me.TrainAdres_1.Name = "TrainAdres_1"
        Me.TrainAdres_1.ReadOnly = True
        Me.TrainAdres_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrainAdres_1.Size = New System.Drawing.Size(30, 20)
        Me.TrainAdres_1.TabIndex = 1169
        Me.TrainAdres_1.Text = "0"
        Me.TrainAdres_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TrainAdres_1.Visible = False
        Me.BlockDelay_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BlockDelay_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BlockDelay_1.Enabled = False
        Me.BlockDelay_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlockDelay_1.Location = New System.Drawing.Point(8, 74)
        Me.BlockDelay_1.Name = "BlockDelay_1"
        Me.BlockDelay_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BlockDelay_1.Size = New System.Drawing.Size(17, 17)
        Me.BlockDelay_1.TabIndex = 1155
        Me.BlockDelay_1.Text = "Check1"
        Me.BlockDelay_1.UseVisualStyleBackColor = False
        Me.Feedback_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Feedback_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Feedback_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Feedback_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Feedback_1.Location = New System.Drawing.Point(9, 33)
        Me.Feedback_1.Name = "Feedback_1"
        Me.Feedback_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Feedback_1.Size = New System.Drawing.Size(13, 13)
        Me.Feedback_1.TabIndex = 1154
        Me.Feedback_1.TabStop = False
        Me.Feedback_1.Visible = False
        Me.Extra1A_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Extra1A_1.Controls.Add(Option18_2)
        Me.Extra1A_1.Controls.Add(Frame5_1)
        Me.Extra1A_1.Controls.Add(Option18_1)
        Me.Extra1A_1.Controls.Add(Option18_0)
        Me.Extra1A_1.Controls.Add(Addres2_1)
        Me.Extra1A_1.Controls.Add(txtSV_51)
        Me.Extra1A_1.Controls.Add(txtSV_52)
        Me.Extra1A_1.Controls.Add(txtSV_53)
        Me.Extra1A_1.Controls.Add(LabelSimple2_1)
        Me.Extra1A_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Extra1A_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Extra1A_1.Location = New System.Drawing.Point(16, 200)
        Me.Extra1A_1.Name = "Extra1A_1"
        Me.Extra1A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Extra1A_1.Size = New System.Drawing.Size(32, 198)
        Me.Extra1A_1.TabIndex = 1141
        Me.Extra1A_1.Visible = False
        Me.Option18_2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Option18_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option18_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18_2.Location = New System.Drawing.Point(0, 0)
        Me.Option18_2.Name = "Option18_2"
        Me.Option18_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18_2.Size = New System.Drawing.Size(17, 13)
        Me.Option18_2.TabIndex = 1152
        Me.Option18_2.UseVisualStyleBackColor = False
        Me.Option18_2.Visible = False
        Me.Frame5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame5_1.Controls.Add(Option17_2)
        Me.Frame5_1.Controls.Add(Option17_1)
        Me.Frame5_1.Controls.Add(Option17_0)
        Me.Frame5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5_1.Location = New System.Drawing.Point(5, 2)
        Me.Frame5_1.Name = "Frame5_1"
        Me.Frame5_1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5_1.Size = New System.Drawing.Size(23, 57)
        Me.Frame5_1.TabIndex = 1148
        Me.Frame5_1.TabStop = False
        Me.Option17_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option17_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option17_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option17_2.Location = New System.Drawing.Point(4, 40)
        Me.Option17_2.Name = "Option17_2"
        Me.Option17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option17_2.Size = New System.Drawing.Size(11, 13)
        Me.Option17_2.TabIndex = 1151
        Me.Option17_2.UseVisualStyleBackColor = False
        Me.Option17_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option17_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option17_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option17_1.Location = New System.Drawing.Point(4, 27)
        Me.Option17_1.Name = "Option17_1"
        Me.Option17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option17_1.Size = New System.Drawing.Size(11, 13)
        Me.Option17_1.TabIndex = 1150
        Me.Option17_1.UseVisualStyleBackColor = False
        Me.Option17_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option17_0.Checked = True
        Me.Option17_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option17_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option17_0.Location = New System.Drawing.Point(4, 8)
        Me.Option17_0.Name = "Option17_0"
        Me.Option17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option17_0.Size = New System.Drawing.Size(11, 17)
        Me.Option17_0.TabIndex = 1149
        Me.Option17_0.TabStop = True
        Me.Option17_0.UseVisualStyleBackColor = False
        Me.Option18_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option18_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option18_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18_1.Location = New System.Drawing.Point(8, 76)
        Me.Option18_1.Name = "Option18_1"
        Me.Option18_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18_1.Size = New System.Drawing.Size(11, 13)
        Me.Option18_1.TabIndex = 1147
        Me.Option18_1.UseVisualStyleBackColor = False
        Me.Option18_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option18_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option18_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18_0.Location = New System.Drawing.Point(8, 64)
        Me.Option18_0.Name = "Option18_0"
        Me.Option18_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18_0.Size = New System.Drawing.Size(11, 13)
        Me.Option18_0.TabIndex = 1146
        Me.Option18_0.UseVisualStyleBackColor = False
        Me.Addres2_1.AcceptsReturn = True
        Me.Addres2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Addres2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Addres2_1.Enabled = False
        Me.Addres2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Addres2_1.Location = New System.Drawing.Point(1, 93)
        Me.Addres2_1.MaxLength = 4
        Me.Addres2_1.Name = "Addres2_1"
        Me.Addres2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Addres2_1.Size = New System.Drawing.Size(30, 20)
        Me.Addres2_1.TabIndex = 1145
        Me.Addres2_1.Text = "1"
        Me.Addres2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelSimple2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabelSimple2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSimple2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSimple2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSimple2_1.Location = New System.Drawing.Point(7, 133)
        Me.LabelSimple2_1.Name = "LabelSimple2_1"
        Me.LabelSimple2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSimple2_1.Size = New System.Drawing.Size(19, 19)
        Me.LabelSimple2_1.TabIndex = 1153
        Me.Extra1B_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Extra1B_1.Controls.Add(Label5_1)
        Me.Extra1B_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Extra1B_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Extra1B_1.Location = New System.Drawing.Point(24, 240)
        Me.Extra1B_1.Name = "Extra1B_1"
        Me.Extra1B_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Extra1B_1.Size = New System.Drawing.Size(32, 198)
        Me.Extra1B_1.TabIndex = 1139
        Me.Extra1B_1.Visible = False
        Me.Label5_1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5_1.Location = New System.Drawing.Point(8, 40)
        Me.Label5_1.Name = "Label5_1"
        Me.Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5_1.Size = New System.Drawing.Size(17, 25)
        Me.Label5_1.TabIndex = 1140
        Me.Label5_1.Text = "X"
        Me.Option1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_16.Location = New System.Drawing.Point(8, 180)
        Me.Option1_16.Name = "Option1_16"
        Me.Option1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_16.Size = New System.Drawing.Size(17, 13)
        Me.Option1_16.TabIndex = 1137
        Me.Option1_16.Text = "C2PF"
        Me.Option1_16.UseVisualStyleBackColor = False
        Me.Option1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_15.Location = New System.Drawing.Point(8, 168)
        Me.Option1_15.Name = "Option1_15"
        Me.Option1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_15.Size = New System.Drawing.Size(17, 13)
        Me.Option1_15.TabIndex = 1136
        Me.Option1_15.Text = "C1PF"
        Me.Option1_15.UseVisualStyleBackColor = False
        Me.Option1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_14.Location = New System.Drawing.Point(8, 154)
        Me.Option1_14.Name = "Option1_14"
        Me.Option1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_14.Size = New System.Drawing.Size(17, 13)
        Me.Option1_14.TabIndex = 1135
        Me.Option1_14.Text = "SPF"
        Me.Option1_14.UseVisualStyleBackColor = False
        Me.PulsCode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PulsCode_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PulsCode_1.Enabled = False
        Me.PulsCode_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PulsCode_1.Location = New System.Drawing.Point(8, 134)
        Me.PulsCode_1.Name = "PulsCode_1"
        Me.PulsCode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulsCode_1.Size = New System.Drawing.Size(17, 17)
        Me.PulsCode_1.TabIndex = 1134
        Me.PulsCode_1.Text = "Code"
        Me.PulsCode_1.UseVisualStyleBackColor = False
        Me.Option1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_13.Location = New System.Drawing.Point(8, 398)
        Me.Option1_13.Name = "Option1_13"
        Me.Option1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_13.Size = New System.Drawing.Size(17, 13)
        Me.Option1_13.TabIndex = 1133
        Me.Option1_13.Text = "2HRPC"
        Me.Option1_13.UseVisualStyleBackColor = False
        Me.Option1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_12.Location = New System.Drawing.Point(8, 372)
        Me.Option1_12.Name = "Option1_12"
        Me.Option1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_12.Size = New System.Drawing.Size(17, 13)
        Me.Option1_12.TabIndex = 1132
        Me.Option1_12.Text = "1HRPC"
        Me.Option1_12.UseVisualStyleBackColor = False
        Me.SingleWrite_1.BackColor = System.Drawing.SystemColors.Control
        Me.SingleWrite_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SingleWrite_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SingleWrite_1.Location = New System.Drawing.Point(7, 515)
        Me.SingleWrite_1.Name = "SingleWrite_1"
        Me.SingleWrite_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SingleWrite_1.Size = New System.Drawing.Size(21, 20)
        Me.SingleWrite_1.TabIndex = 1131
        Me.SingleWrite_1.Text = "W"
        Me.SingleWrite_1.UseVisualStyleBackColor = False
        Me.Option1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_1.Location = New System.Drawing.Point(8, 60)
        Me.Option1_1.Name = "Option1_1"
        Me.Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_1.Size = New System.Drawing.Size(17, 13)
        Me.Option1_1.TabIndex = 1130
        Me.Option1_1.Text = "BDAH"
        Me.Option1_1.UseVisualStyleBackColor = False
        Me.Multi_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Multi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Multi_1.Enabled = False
        Me.Multi_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Multi_1.Location = New System.Drawing.Point(9, 338)
        Me.Multi_1.Name = "Multi_1"
        Me.Multi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Multi_1.Size = New System.Drawing.Size(17, 17)
        Me.Multi_1.TabIndex = 1129
        Me.Multi_1.Text = "Multi"
        Me.Multi_1.UseVisualStyleBackColor = False
        Me.Blink_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Blink_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Blink_1.Enabled = False
        Me.Blink_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Blink_1.Location = New System.Drawing.Point(9, 267)
        Me.Blink_1.Name = "Blink_1"
        Me.Blink_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Blink_1.Size = New System.Drawing.Size(17, 17)
        Me.Blink_1.TabIndex = 1128
        Me.Blink_1.Text = "Blink"
        Me.Blink_1.UseVisualStyleBackColor = False
        Me.Option1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_9.Location = New System.Drawing.Point(8, 325)
        Me.Option1_9.Name = "Option1_9"
        Me.Option1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_9.Size = New System.Drawing.Size(17, 13)
        Me.Option1_9.TabIndex = 1127
        Me.Option1_9.UseVisualStyleBackColor = False
        Me.Option1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_8.Location = New System.Drawing.Point(8, 312)
        Me.Option1_8.Name = "Option1_8"
        Me.Option1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_8.Size = New System.Drawing.Size(17, 13)
        Me.Option1_8.TabIndex = 1126
        Me.Option1_8.UseVisualStyleBackColor = False
        Me.Option1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_11.Location = New System.Drawing.Point(8, 385)
        Me.Option1_11.Name = "Option1_11"
        Me.Option1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_11.Size = New System.Drawing.Size(17, 13)
        Me.Option1_11.TabIndex = 1125
        Me.Option1_11.Text = "2SRPC"
        Me.Option1_11.UseVisualStyleBackColor = False
        Me.Option1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_10.Location = New System.Drawing.Point(8, 359)
        Me.Option1_10.Name = "Option1_10"
        Me.Option1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_10.Size = New System.Drawing.Size(17, 13)
        Me.Option1_10.TabIndex = 1124
        Me.Option1_10.Text = "1SRPC"
        Me.Option1_10.UseVisualStyleBackColor = False
        Me.Option1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_7.Location = New System.Drawing.Point(8, 299)
        Me.Option1_7.Name = "Option1_7"
        Me.Option1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_7.Size = New System.Drawing.Size(17, 13)
        Me.Option1_7.TabIndex = 1123
        Me.Option1_7.Text = "1OffFC"
        Me.Option1_7.UseVisualStyleBackColor = False
        Me.Option1_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_17.Checked = True
        Me.Option1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_17.Location = New System.Drawing.Point(8, 16)
        Me.Option1_17.Name = "Option1_17"
        Me.Option1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_17.Size = New System.Drawing.Size(17, 13)
        Me.Option1_17.TabIndex = 1122
        Me.Option1_17.TabStop = True
        Me.Option1_17.Text = "NOP"
        Me.Option1_17.UseVisualStyleBackColor = False
        Me.SingleRead_1.BackColor = System.Drawing.SystemColors.Control
        Me.SingleRead_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SingleRead_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SingleRead_1.Location = New System.Drawing.Point(7, 494)
        Me.SingleRead_1.Name = "SingleRead_1"
        Me.SingleRead_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SingleRead_1.Size = New System.Drawing.Size(21, 20)
        Me.SingleRead_1.TabIndex = 1120
        Me.SingleRead_1.Text = "R"
        Me.SingleRead_1.UseVisualStyleBackColor = False
        Me.Addres1_1.AcceptsReturn = True
        Me.Addres1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Addres1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Addres1_1.Enabled = False
        Me.Addres1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Addres1_1.Location = New System.Drawing.Point(2, 414)
        Me.Addres1_1.MaxLength = 4
        Me.Addres1_1.Name = "Addres1_1"
        Me.Addres1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Addres1_1.Size = New System.Drawing.Size(30, 20)
        Me.Addres1_1.TabIndex = 1117
        Me.Addres1_1.Text = "1"
        Me.Addres1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Option1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_6.Location = New System.Drawing.Point(8, 286)
        Me.Option1_6.Name = "Option1_6"
        Me.Option1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_6.Size = New System.Drawing.Size(17, 13)
        Me.Option1_6.TabIndex = 1116
        Me.Option1_6.Text = "1OnFC"
        Me.Option1_6.UseVisualStyleBackColor = False
        Me.Option1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_5.Location = New System.Drawing.Point(8, 235)
        Me.Option1_5.Name = "Option1_5"
        Me.Option1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_5.Size = New System.Drawing.Size(17, 13)
        Me.Option1_5.TabIndex = 1115
        Me.Option1_5.Text = "BO"
        Me.Option1_5.UseVisualStyleBackColor = False
        Me.Option1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_4.Location = New System.Drawing.Point(8, 119)
        Me.Option1_4.Name = "Option1_4"
        Me.Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_4.Size = New System.Drawing.Size(17, 13)
        Me.Option1_4.TabIndex = 1114
        Me.Option1_4.Text = "PBAH"
        Me.Option1_4.UseVisualStyleBackColor = False
        Me.Option1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_3.Location = New System.Drawing.Point(8, 106)
        Me.Option1_3.Name = "Option1_3"
        Me.Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_3.Size = New System.Drawing.Size(17, 13)
        Me.Option1_3.TabIndex = 1113
        Me.Option1_3.Text = "PBAL"
        Me.Option1_3.UseVisualStyleBackColor = False
        Me.Option1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_2.Location = New System.Drawing.Point(8, 93)
        Me.Option1_2.Name = "Option1_2"
        Me.Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_2.Size = New System.Drawing.Size(17, 13)
        Me.Option1_2.TabIndex = 1112
        Me.Option1_2.Text = "TS"
        Me.Option1_2.UseVisualStyleBackColor = False
        Me.Option1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1_0.Location = New System.Drawing.Point(8, 47)
        Me.Option1_0.Name = "Option1_0"
        Me.Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1_0.Size = New System.Drawing.Size(17, 13)
        Me.Option1_0.TabIndex = 1111
        Me.Option1_0.Text = "BDAL"
        Me.Option1_0.UseVisualStyleBackColor = False
        Me.BlockDisplay_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BlockDisplay_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BlockDisplay_1.Enabled = False
        Me.BlockDisplay_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlockDisplay_1.Location = New System.Drawing.Point(9, 248)
        Me.BlockDisplay_1.Name = "BlockDisplay_1"
        Me.BlockDisplay_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BlockDisplay_1.Size = New System.Drawing.Size(17, 17)
        Me.BlockDisplay_1.TabIndex = 1683
        Me.BlockDisplay_1.Text = "Blink"
        Me.BlockDisplay_1.UseVisualStyleBackColor = False
        Me.LabelSimple1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabelSimple1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSimple1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSimple1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSimple1_1.Location = New System.Drawing.Point(7, 454)
        Me.LabelSimple1_1.Name = "LabelSimple1_1"
        Me.LabelSimple1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSimple1_1.Size = New System.Drawing.Size(19, 19)
        Me.LabelSimple1_1.TabIndex = 1170
        Me.Testbutton2_1.BackColor = System.Drawing.SystemColors.Control
        Me.Testbutton2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Testbutton2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.Testbutton2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Testbutton2_1.Location = New System.Drawing.Point(1, 213)
        Me.Testbutton2_1.Name = "Testbutton2_1"
        Me.Testbutton2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testbutton2_1.Size = New System.Drawing.Size(34, 20)
        Me.Testbutton2_1.TabIndex = 1138
        Me.Testbutton2_1.Text = "Aan"
        Me.Testbutton2_1.UseVisualStyleBackColor = False
        Me.Testbutton2_1.Visible = False
        Me.frmStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmStatus4.Controls.Add(Mededeling)
        Me.frmStatus4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmStatus4.Location = New System.Drawing.Point(310, 673)
        Me.frmStatus4.Name = "frmStatus4"
        Me.frmStatus4.Padding = New System.Windows.Forms.Padding(0)
        Me.frmStatus4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStatus4.Size = New System.Drawing.Size(256, 25)
        Me.frmStatus4.TabIndex = 1039
        Me.frmStatus4.TabStop = False
        Me.Mededeling.BackColor = System.Drawing.SystemColors.Control
        Me.Mededeling.Cursor = System.Windows.Forms.Cursors.Default
        Me.Mededeling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Mededeling.Location = New System.Drawing.Point(8, 8)
        Me.Mededeling.Name = "Mededeling"
        Me.Mededeling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mededeling.Size = New System.Drawing.Size(240, 15)
        Me.Mededeling.TabIndex = 1040
        Me.frmStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmStatus3.Controls.Add(InterfaceStatus)
        Me.frmStatus3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmStatus3.Location = New System.Drawing.Point(152, 673)
        Me.frmStatus3.Name = "frmStatus3"
        Me.frmStatus3.Padding = New System.Windows.Forms.Padding(0)
        Me.frmStatus3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStatus3.Size = New System.Drawing.Size(152, 25)
        Me.frmStatus3.TabIndex = 1037
        Me.frmStatus3.TabStop = False
        Me.InterfaceStatus.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.InterfaceStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InterfaceStatus.Location = New System.Drawing.Point(8, 8)
        Me.InterfaceStatus.Name = "InterfaceStatus"
        Me.InterfaceStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InterfaceStatus.Size = New System.Drawing.Size(137, 15)
        Me.InterfaceStatus.TabIndex = 1038
        Me.InterfaceStatus.Text = "Status:"
        Me.frmStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmStatus2.Controls.Add(InterfaceComm)
        Me.frmStatus2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmStatus2.Location = New System.Drawing.Point(6, 673)
        Me.frmStatus2.Name = "frmStatus2"
        Me.frmStatus2.Padding = New System.Windows.Forms.Padding(0)
        Me.frmStatus2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStatus2.Size = New System.Drawing.Size(140, 25)
        Me.frmStatus2.TabIndex = 1035
        Me.frmStatus2.TabStop = False
        Me.InterfaceComm.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceComm.Cursor = System.Windows.Forms.Cursors.Default
        Me.InterfaceComm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InterfaceComm.Location = New System.Drawing.Point(8, 8)
        Me.InterfaceComm.Name = "InterfaceComm"
        Me.InterfaceComm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InterfaceComm.Size = New System.Drawing.Size(126, 15)
        Me.InterfaceComm.TabIndex = 1036
        Me.InterfaceComm.Text = "InterfaceComm"
        Me.frmStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmStatus1.Controls.Add(HDLversie)
        Me.frmStatus1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmStatus1.Location = New System.Drawing.Point(760, 673)
        Me.frmStatus1.Name = "frmStatus1"
        Me.frmStatus1.Padding = New System.Windows.Forms.Padding(0)
        Me.frmStatus1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStatus1.Size = New System.Drawing.Size(58, 25)
        Me.frmStatus1.TabIndex = 1033
        Me.frmStatus1.TabStop = False
        Me.HDLversie.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.HDLversie.Cursor = System.Windows.Forms.Cursors.Default
        Me.HDLversie.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDLversie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HDLversie.Location = New System.Drawing.Point(6, 8)
        Me.HDLversie.Name = "HDLversie"
        Me.HDLversie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HDLversie.Size = New System.Drawing.Size(46, 15)
        Me.HDLversie.TabIndex = 1034
        Me.HDLversie.Text = "X.X.X"
        Me.HDLversie.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TextSP_8.AcceptsReturn = True
        Me.TextSP_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextSP_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextSP_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSP_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextSP_8.Location = New System.Drawing.Point(880, 616)
        Me.TextSP_8.MaxLength = 0
        Me.TextSP_8.Multiline = True
        Me.TextSP_8.Name = "TextSP_8"
        Me.TextSP_8.ReadOnly = True
        Me.TextSP_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextSP_8.Size = New System.Drawing.Size(30, 145)
        Me.TextSP_8.TabIndex = 830
        Me.TextSP_8.Text = "S T A T U S " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextSP_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextSP_8.Visible = False
        Me.TextSP_7.AcceptsReturn = True
        Me.TextSP_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextSP_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextSP_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextSP_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSP_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextSP_7.Location = New System.Drawing.Point(816, 720)
        Me.TextSP_7.MaxLength = 0
        Me.TextSP_7.Multiline = True
        Me.TextSP_7.Name = "TextSP_7"
        Me.TextSP_7.ReadOnly = True
        Me.TextSP_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextSP_7.Size = New System.Drawing.Size(30, 314)
        Me.TextSP_7.TabIndex = 829
        Me.TextSP_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextSP_7.Visible = False
        Me.TextSP_6.AcceptsReturn = True
        Me.TextSP_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextSP_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextSP_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextSP_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSP_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextSP_6.Location = New System.Drawing.Point(784, 720)
        Me.TextSP_6.MaxLength = 0
        Me.TextSP_6.Multiline = True
        Me.TextSP_6.Name = "TextSP_6"
        Me.TextSP_6.ReadOnly = True
        Me.TextSP_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextSP_6.Size = New System.Drawing.Size(30, 314)
        Me.TextSP_6.TabIndex = 828
        Me.TextSP_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextSP_6.Visible = False
        Me.TextSP_4.AcceptsReturn = True
        Me.TextSP_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextSP_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextSP_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextSP_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSP_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextSP_4.Location = New System.Drawing.Point(848, 616)
        Me.TextSP_4.MaxLength = 0
        Me.TextSP_4.Multiline = True
        Me.TextSP_4.Name = "TextSP_4"
        Me.TextSP_4.ReadOnly = True
        Me.TextSP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextSP_4.Size = New System.Drawing.Size(30, 239)
        Me.TextSP_4.TabIndex = 827
        Me.TextSP_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextSP_4.Visible = False
        Me.TextSP_3.AcceptsReturn = True
        Me.TextSP_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextSP_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextSP_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSP_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextSP_3.Location = New System.Drawing.Point(816, 616)
        Me.TextSP_3.MaxLength = 0
        Me.TextSP_3.Multiline = True
        Me.TextSP_3.Name = "TextSP_3"
        Me.TextSP_3.ReadOnly = True
        Me.TextSP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextSP_3.Size = New System.Drawing.Size(30, 92)
        Me.TextSP_3.TabIndex = 826
        Me.TextSP_3.Text = "S T O P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextSP_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextSP_3.Visible = False
        Me.TextSP_2.AcceptsReturn = True
        Me.TextSP_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextSP_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextSP_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSP_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextSP_2.Location = New System.Drawing.Point(784, 616)
        Me.TextSP_2.MaxLength = 0
        Me.TextSP_2.Multiline = True
        Me.TextSP_2.Name = "TextSP_2"
        Me.TextSP_2.ReadOnly = True
        Me.TextSP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextSP_2.Size = New System.Drawing.Size(30, 92)
        Me.TextSP_2.TabIndex = 825
        Me.TextSP_2.Text = "GO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextSP_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextSP_2.Visible = False
        Me.frmLocoServo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmLocoServo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLocoServo.Location = New System.Drawing.Point(608, 720)
        Me.frmLocoServo.Name = "frmLocoServo"
        Me.frmLocoServo.Padding = New System.Windows.Forms.Padding(0)
        Me.frmLocoServo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLocoServo.Size = New System.Drawing.Size(139, 508)
        Me.frmLocoServo.TabIndex = 766
        Me.frmLocoServo.TabStop = False
        Me.frmLocoServo.Text = "LocoServo"
        Me.frmLocoServo.Visible = False
        Me.frmServo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmServo.Controls.Add(txtSV_123)
        Me.frmServo.Controls.Add(txtSV_122)
        Me.frmServo.Controls.Add(txtSV_117)
        Me.frmServo.Controls.Add(txtSV_116)
        Me.frmServo.Controls.Add(txtSV_110)
        Me.frmServo.Controls.Add(txtSV_111)
        Me.frmServo.Controls.Add(txtSV_105)
        Me.frmServo.Controls.Add(txtSV_104)
        Me.frmServo.Controls.Add(Label7_11)
        Me.frmServo.Controls.Add(Label7_10)
        Me.frmServo.Controls.Add(Label7_9)
        Me.frmServo.Controls.Add(Label7_8)
        Me.frmServo.Controls.Add(Label7_7)
        Me.frmServo.Controls.Add(Label7_6)
        Me.frmServo.Controls.Add(Label7_5)
        Me.frmServo.Controls.Add(Label7_4)
        Me.frmServo.Controls.Add(Servo4way7)
        Me.frmServo.Controls.Add(Servo4way11)
        Me.frmServo.Controls.Add(Servo4way9)
        Me.frmServo.Controls.Add(Servo4way5)
        Me.frmServo.Controls.Add(ForWayServo)
        Me.frmServo.Controls.Add(Servo4way)
        Me.frmServo.Controls.Add(Testbutton_12)
        Me.frmServo.Controls.Add(Testbutton_11)
        Me.frmServo.Controls.Add(Testbutton_10)
        Me.frmServo.Controls.Add(Testbutton_9)
        Me.frmServo.Controls.Add(Testbutton_8)
        Me.frmServo.Controls.Add(Testbutton_7)
        Me.frmServo.Controls.Add(Testbutton_6)
        Me.frmServo.Controls.Add(Testbutton_5)
        Me.frmServo.Controls.Add(VScroll4_12)
        Me.frmServo.Controls.Add(VScroll4_11)
        Me.frmServo.Controls.Add(VScroll4_10)
        Me.frmServo.Controls.Add(VScroll4_9)
        Me.frmServo.Controls.Add(VScroll4_8)
        Me.frmServo.Controls.Add(VScroll4_7)
        Me.frmServo.Controls.Add(VScroll4_6)
        Me.frmServo.Controls.Add(VScroll4_5)
        Me.frmServo.Controls.Add(txtSV_124)
        Me.frmServo.Controls.Add(txtSV_121)
        Me.frmServo.Controls.Add(txtSV_118)
        Me.frmServo.Controls.Add(txtSV_115)
        Me.frmServo.Controls.Add(txtSV_112)
        Me.frmServo.Controls.Add(txtSV_109)
        Me.frmServo.Controls.Add(txtSV_106)
        Me.frmServo.Controls.Add(txtSV_103)
        Me.frmServo.Controls.Add(VScroll3_12)
        Me.frmServo.Controls.Add(VScroll2_12)
        Me.frmServo.Controls.Add(VScroll3_11)
        Me.frmServo.Controls.Add(VScroll2_11)
        Me.frmServo.Controls.Add(VScroll3_10)
        Me.frmServo.Controls.Add(VScroll2_10)
        Me.frmServo.Controls.Add(VScroll3_9)
        Me.frmServo.Controls.Add(VScroll2_9)
        Me.frmServo.Controls.Add(VScroll3_8)
        Me.frmServo.Controls.Add(VScroll2_8)
        Me.frmServo.Controls.Add(VScroll3_7)
        Me.frmServo.Controls.Add(VScroll2_7)
        Me.frmServo.Controls.Add(VScroll3_6)
        Me.frmServo.Controls.Add(VScroll2_6)
        Me.frmServo.Controls.Add(VScroll2_5)
        Me.frmServo.Controls.Add(VScroll3_5)
        Me.frmServo.Controls.Add(txtSV_120)
        Me.frmServo.Controls.Add(txtSV_119)
        Me.frmServo.Controls.Add(txtSV_114)
        Me.frmServo.Controls.Add(txtSV_113)
        Me.frmServo.Controls.Add(txtSV_108)
        Me.frmServo.Controls.Add(txtSV_107)
        Me.frmServo.Controls.Add(txtSV_102)
        Me.frmServo.Controls.Add(txtSV_101)
        Me.frmServo.Controls.Add(Label7_3)
        Me.frmServo.Controls.Add(Label7_2)
        Me.frmServo.Controls.Add(Label7_0)
        Me.frmServo.Controls.Add(Label7_1)
        Me.frmServo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmServo.Location = New System.Drawing.Point(320, 704)
        Me.frmServo.Name = "frmServo"
        Me.frmServo.Padding = New System.Windows.Forms.Padding(0)
        Me.frmServo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmServo.Size = New System.Drawing.Size(280, 259)
        Me.frmServo.TabIndex = 710
        Me.frmServo.TabStop = False
        Me.frmServo.Text = "Servo"
        Me.frmServo.Visible = False
        Me.Label7_11.AutoSize = True
        Me.Label7_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7_11.Location = New System.Drawing.Point(246, 107)
        Me.Label7_11.Name = "Label7_11"
        Me.Label7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7_11.Size = New System.Drawing.Size(31, 13)
        Me.Label7_11.TabIndex = 1698
        Me.Label7_11.Text = "Pos4"
        Me.Label7_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7_11.Visible = False
        Me.Label7_10.AutoSize = True
        Me.Label7_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7_10.Location = New System.Drawing.Point(246, 43)
        Me.Label7_10.Name = "Label7_10"
        Me.Label7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7_10.Size = New System.Drawing.Size(31, 13)
        Me.Label7_10.TabIndex = 1697
        Me.Label7_10.Text = "Pos3"
        Me.Label7_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7_10.Visible = False
        Me.Label7_9.AutoSize = True
        Me.Label7_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7_9.Location = New System.Drawing.Point(178, 107)
        Me.Label7_9.Name = "Label7_9"
        Me.Label7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7_9.Size = New System.Drawing.Size(31, 13)
        Me.Label7_9.TabIndex = 1696
        Me.Label7_9.Text = "Pos4"
        Me.Label7_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7_9.Visible = False
        Me.Label7_8.AutoSize = True
        Me.Label7_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7_8.Location = New System.Drawing.Point(178, 43)
        Me.Label7_8.Name = "Label7_8"
        Me.Label7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7_8.Size = New System.Drawing.Size(31, 13)
        Me.Label7_8.TabIndex = 1695
        Me.Label7_8.Text = "Pos3"
        Me.Label7_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7_8.Visible = False
        Me.Label7_7.AutoSize = True
        Me.Label7_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7_7.Location = New System.Drawing.Point(107, 107)
        Me.Label7_7.Name = "Label7_7"
        Me.Label7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7_7.Size = New System.Drawing.Size(31, 13)
        Me.Label7_7.TabIndex = 1694
        Me.Label7_7.Text = "Pos4"
        Me.Label7_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7_7.Visible = False
        Me.Label7_6.AutoSize = True
        Me.Label7_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7_6.Location = New System.Drawing.Point(107, 43)
        Me.Label7_6.Name = "Label7_6"
        Me.Label7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7_6.Size = New System.Drawing.Size(31, 13)
        Me.Label7_6.TabIndex = 1693
        Me.Label7_6.Text = "Pos3"
        Me.Label7_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7_6.Visible = False
        Me.Label7_5.AutoSize = True
        Me.Label7_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7_5.Location = New System.Drawing.Point(36, 107)
        Me.Label7_5.Name = "Label7_5"
        Me.Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7_5.Size = New System.Drawing.Size(31, 13)
        Me.Label7_5.TabIndex = 806
        Me.Label7_5.Text = "Pos4"
        Me.Label7_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7_5.Visible = False
        Me.Label7_4.AutoSize = True
        Me.Label7_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7_4.Location = New System.Drawing.Point(36, 43)
        Me.Label7_4.Name = "Label7_4"
        Me.Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7_4.Size = New System.Drawing.Size(31, 13)
        Me.Label7_4.TabIndex = 805
        Me.Label7_4.Text = "Pos3"
        Me.Label7_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7_4.Visible = False
        Me.Servo4way7.Location = New System.Drawing.Point(80, 236)
        Me.Servo4way7.Name = "Servo4way7"
        Me.Servo4way7.Size = New System.Drawing.Size(15, 15)
        Me.Servo4way7.TabIndex = 1692
        Me.Servo4way7.UseVisualStyleBackColor = True
        Me.Servo4way11.Location = New System.Drawing.Point(255, 236)
        Me.Servo4way11.Name = "Servo4way11"
        Me.Servo4way11.Size = New System.Drawing.Size(15, 15)
        Me.Servo4way11.TabIndex = 1691
        Me.Servo4way11.UseVisualStyleBackColor = True
        Me.Servo4way9.Location = New System.Drawing.Point(186, 237)
        Me.Servo4way9.Name = "Servo4way9"
        Me.Servo4way9.Size = New System.Drawing.Size(15, 15)
        Me.Servo4way9.TabIndex = 1690
        Me.Servo4way9.UseVisualStyleBackColor = True
        Me.Servo4way5.Location = New System.Drawing.Point(7, 237)
        Me.Servo4way5.Name = "Servo4way5"
        Me.Servo4way5.Size = New System.Drawing.Size(15, 15)
        Me.Servo4way5.TabIndex = 1689
        Me.Servo4way5.UseVisualStyleBackColor = True
        Me.ForWayServo.AutoSize = True
        Me.ForWayServo.Location = New System.Drawing.Point(99, 236)
        Me.ForWayServo.Name = "ForWayServo"
        Me.ForWayServo.Size = New System.Drawing.Size(84, 13)
        Me.ForWayServo.TabIndex = 1688
        Me.ForWayServo.Text = "4-Position Servo"
        Me.Servo4way.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Servo4way.Cursor = System.Windows.Forms.Cursors.Default
        Me.Servo4way.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Servo4way.Location = New System.Drawing.Point(80, 236)
        Me.Servo4way.Name = "Servo4way"
        Me.Servo4way.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Servo4way.Size = New System.Drawing.Size(15, 15)
        Me.Servo4way.TabIndex = 1687
        Me.Servo4way.UseVisualStyleBackColor = False
        Me.Testbutton_12.BackColor = System.Drawing.SystemColors.Control
        Me.Testbutton_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Testbutton_12.Enabled = False
        Me.Testbutton_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Testbutton_12.Location = New System.Drawing.Point(250, 21)
        Me.Testbutton_12.Name = "Testbutton_12"
        Me.Testbutton_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testbutton_12.Size = New System.Drawing.Size(28, 20)
        Me.Testbutton_12.TabIndex = 774
        Me.Testbutton_12.Text = "P"
        Me.Testbutton_12.UseVisualStyleBackColor = False
        Me.Testbutton_11.BackColor = System.Drawing.SystemColors.Control
        Me.Testbutton_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Testbutton_11.Enabled = False
        Me.Testbutton_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Testbutton_11.Location = New System.Drawing.Point(215, 21)
        Me.Testbutton_11.Name = "Testbutton_11"
        Me.Testbutton_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testbutton_11.Size = New System.Drawing.Size(28, 20)
        Me.Testbutton_11.TabIndex = 773
        Me.Testbutton_11.Text = "P"
        Me.Testbutton_11.UseVisualStyleBackColor = False
        Me.Testbutton_10.BackColor = System.Drawing.SystemColors.Control
        Me.Testbutton_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Testbutton_10.Enabled = False
        Me.Testbutton_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Testbutton_10.Location = New System.Drawing.Point(180, 21)
        Me.Testbutton_10.Name = "Testbutton_10"
        Me.Testbutton_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testbutton_10.Size = New System.Drawing.Size(28, 20)
        Me.Testbutton_10.TabIndex = 772
        Me.Testbutton_10.Text = "P"
        Me.Testbutton_10.UseVisualStyleBackColor = False
        Me.Testbutton_9.BackColor = System.Drawing.SystemColors.Control
        Me.Testbutton_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Testbutton_9.Enabled = False
        Me.Testbutton_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Testbutton_9.Location = New System.Drawing.Point(144, 21)
        Me.Testbutton_9.Name = "Testbutton_9"
        Me.Testbutton_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testbutton_9.Size = New System.Drawing.Size(28, 20)
        Me.Testbutton_9.TabIndex = 771
        Me.Testbutton_9.Text = "P"
        Me.Testbutton_9.UseVisualStyleBackColor = False
        Me.Testbutton_8.BackColor = System.Drawing.SystemColors.Control
        Me.Testbutton_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Testbutton_8.Enabled = False
        Me.Testbutton_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Testbutton_8.Location = New System.Drawing.Point(109, 21)
        Me.Testbutton_8.Name = "Testbutton_8"
        Me.Testbutton_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testbutton_8.Size = New System.Drawing.Size(28, 20)
        Me.Testbutton_8.TabIndex = 770
        Me.Testbutton_8.Text = "P"
        Me.Testbutton_8.UseVisualStyleBackColor = False
    End Sub

#End Region
End Class
