Partial Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
		Me.Multi_15.Name = "Multi_15"
		Me.Multi_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Multi_15.Size = New System.Drawing.Size(17, 17)
		Me.Multi_15.TabIndex = 355
		Me.Multi_15.Text = "Multi"
		Me.Multi_15.UseVisualStyleBackColor = False
		Me.Blink_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Blink_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Blink_15.Enabled = False
		Me.Blink_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Blink_15.Location = New System.Drawing.Point(9, 267)
		Me.Blink_15.Name = "Blink_15"
		Me.Blink_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Blink_15.Size = New System.Drawing.Size(17, 17)
		Me.Blink_15.TabIndex = 337
		Me.Blink_15.Text = "Blink"
		Me.Blink_15.UseVisualStyleBackColor = False
		Me.Option15_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_9.Location = New System.Drawing.Point(8, 325)
		Me.Option15_9.Name = "Option15_9"
		Me.Option15_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_9.Size = New System.Drawing.Size(17, 13)
		Me.Option15_9.TabIndex = 297
		Me.Option15_9.Text = "Option15"
		Me.Option15_9.UseVisualStyleBackColor = False
		Me.Option15_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_8.Location = New System.Drawing.Point(8, 312)
		Me.Option15_8.Name = "Option15_8"
		Me.Option15_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_8.Size = New System.Drawing.Size(17, 13)
		Me.Option15_8.TabIndex = 296
		Me.Option15_8.Text = "Option15"
		Me.Option15_8.UseVisualStyleBackColor = False
		Me.Option15_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_11.Location = New System.Drawing.Point(8, 385)
		Me.Option15_11.Name = "Option15_11"
		Me.Option15_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_11.Size = New System.Drawing.Size(17, 13)
		Me.Option15_11.TabIndex = 289
		Me.Option15_11.Text = "Option15"
		Me.Option15_11.UseVisualStyleBackColor = False
		Me.Option15_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_10.Location = New System.Drawing.Point(8, 359)
		Me.Option15_10.Name = "Option15_10"
		Me.Option15_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_10.Size = New System.Drawing.Size(17, 13)
		Me.Option15_10.TabIndex = 288
		Me.Option15_10.Text = "Option15"
		Me.Option15_10.UseVisualStyleBackColor = False
		Me.Option15_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_7.Location = New System.Drawing.Point(8, 299)
		Me.Option15_7.Name = "Option15_7"
		Me.Option15_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_7.Size = New System.Drawing.Size(17, 13)
		Me.Option15_7.TabIndex = 242
		Me.Option15_7.Text = "Option15"
		Me.Option15_7.UseVisualStyleBackColor = False
		Me.Option15_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_17.Checked = True
		Me.Option15_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_17.Location = New System.Drawing.Point(8, 16)
		Me.Option15_17.Name = "Option15_17"
		Me.Option15_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_17.Size = New System.Drawing.Size(17, 13)
		Me.Option15_17.TabIndex = 226
		Me.Option15_17.TabStop = True
		Me.Option15_17.Text = "Option15"
		Me.Option15_17.UseVisualStyleBackColor = False
		Me.SingleWrite_15.BackColor = System.Drawing.SystemColors.Control
		Me.SingleWrite_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleWrite_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleWrite_15.Location = New System.Drawing.Point(7, 515)
		Me.SingleWrite_15.Name = "SingleWrite_15"
		Me.SingleWrite_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleWrite_15.Size = New System.Drawing.Size(21, 20)
		Me.SingleWrite_15.TabIndex = 198
		Me.SingleWrite_15.Text = "W"
		Me.SingleWrite_15.UseVisualStyleBackColor = False
		Me.SingleRead_15.BackColor = System.Drawing.SystemColors.Control
		Me.SingleRead_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleRead_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleRead_15.Location = New System.Drawing.Point(7, 494)
		Me.SingleRead_15.Name = "SingleRead_15"
		Me.SingleRead_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleRead_15.Size = New System.Drawing.Size(21, 20)
		Me.SingleRead_15.TabIndex = 182
		Me.SingleRead_15.Text = "R"
		Me.SingleRead_15.UseVisualStyleBackColor = False
		Me.Addres1_15.AcceptsReturn = True
		Me.Addres1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres1_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres1_15.Enabled = False
		Me.Addres1_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres1_15.Location = New System.Drawing.Point(2, 414)
		Me.Addres1_15.MaxLength = 4
		Me.Addres1_15.Name = "Addres1_15"
		Me.Addres1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres1_15.Size = New System.Drawing.Size(30, 20)
		Me.Addres1_15.TabIndex = 122
		Me.Addres1_15.Text = "1"
		Me.Addres1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Option15_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_6.Location = New System.Drawing.Point(8, 286)
		Me.Option15_6.Name = "Option15_6"
		Me.Option15_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_6.Size = New System.Drawing.Size(17, 13)
		Me.Option15_6.TabIndex = 93
		Me.Option15_6.Text = "Option15"
		Me.Option15_6.UseVisualStyleBackColor = False
		Me.Option15_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_5.Location = New System.Drawing.Point(8, 235)
		Me.Option15_5.Name = "Option15_5"
		Me.Option15_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_5.Size = New System.Drawing.Size(17, 13)
		Me.Option15_5.TabIndex = 92
		Me.Option15_5.Text = "Option15"
		Me.Option15_5.UseVisualStyleBackColor = False
		Me.Option15_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_4.Location = New System.Drawing.Point(8, 119)
		Me.Option15_4.Name = "Option15_4"
		Me.Option15_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_4.Size = New System.Drawing.Size(17, 13)
		Me.Option15_4.TabIndex = 91
		Me.Option15_4.Text = "Option15"
		Me.Option15_4.UseVisualStyleBackColor = False
		Me.Option15_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_3.Location = New System.Drawing.Point(8, 106)
		Me.Option15_3.Name = "Option15_3"
		Me.Option15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_3.Size = New System.Drawing.Size(17, 13)
		Me.Option15_3.TabIndex = 90
		Me.Option15_3.Text = "Option15"
		Me.Option15_3.UseVisualStyleBackColor = False
		Me.Option15_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_2.Location = New System.Drawing.Point(8, 93)
		Me.Option15_2.Name = "Option15_2"
		Me.Option15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_2.Size = New System.Drawing.Size(17, 13)
		Me.Option15_2.TabIndex = 89
		Me.Option15_2.Text = "Option15"
		Me.Option15_2.UseVisualStyleBackColor = False
		Me.Option15_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option15_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15_0.Location = New System.Drawing.Point(8, 47)
		Me.Option15_0.Name = "Option15_0"
		Me.Option15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15_0.Size = New System.Drawing.Size(17, 13)
		Me.Option15_0.TabIndex = 88
		Me.Option15_0.Text = "Option15"
		Me.Option15_0.UseVisualStyleBackColor = False
		Me.LabelSimple1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple1_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple1_15.Location = New System.Drawing.Point(7, 454)
		Me.LabelSimple1_15.Name = "LabelSimple1_15"
		Me.LabelSimple1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple1_15.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple1_15.TabIndex = 1054
		Me.frmPort_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frmPort_14.Controls.Add(Me.RCD2_14)
		Me.frmPort_14.Controls.Add(Me.TrainAdres_14)
		Me.frmPort_14.Controls.Add(Me.Option14_18)
		Me.frmPort_14.Controls.Add(Me.Extra2A_14)
		Me.frmPort_14.Controls.Add(Me.BlockDelay_14)
		Me.frmPort_14.Controls.Add(Me.Feedback_14)
		Me.frmPort_14.Controls.Add(Me.Extra1A_14)
		Me.frmPort_14.Controls.Add(Me.Extra1B_14)
		Me.frmPort_14.Controls.Add(Me.Testbutton2_14)
		Me.frmPort_14.Controls.Add(Me.Option14_16)
		Me.frmPort_14.Controls.Add(Me.Option14_15)
		Me.frmPort_14.Controls.Add(Me.Option14_14)
		Me.frmPort_14.Controls.Add(Me.PulsCode_14)
		Me.frmPort_14.Controls.Add(Me.Option14_13)
		Me.frmPort_14.Controls.Add(Me.Option14_12)
		Me.frmPort_14.Controls.Add(Me.Option14_1)
		Me.frmPort_14.Controls.Add(Me.Multi_14)
		Me.frmPort_14.Controls.Add(Me.Blink_14)
		Me.frmPort_14.Controls.Add(Me.Option14_9)
		Me.frmPort_14.Controls.Add(Me.Option14_8)
		Me.frmPort_14.Controls.Add(Me.Option14_11)
		Me.frmPort_14.Controls.Add(Me.Option14_10)
		Me.frmPort_14.Controls.Add(Me.Option14_7)
		Me.frmPort_14.Controls.Add(Me.Option14_17)
		Me.frmPort_14.Controls.Add(Me.SingleWrite_14)
		Me.frmPort_14.Controls.Add(Me.SingleRead_14)
		Me.frmPort_14.Controls.Add(Me.txtSV_44)
		Me.frmPort_14.Controls.Add(Me.txtSV_43)
		Me.frmPort_14.Controls.Add(Me.txtSV_42)
		Me.frmPort_14.Controls.Add(Me.Addres1_14)
		Me.frmPort_14.Controls.Add(Me.Option14_6)
		Me.frmPort_14.Controls.Add(Me.Option14_5)
		Me.frmPort_14.Controls.Add(Me.Option14_4)
		Me.frmPort_14.Controls.Add(Me.Option14_3)
		Me.frmPort_14.Controls.Add(Me.Option14_2)
		Me.frmPort_14.Controls.Add(Me.Option14_0)
		Me.frmPort_14.Controls.Add(Me.LabelSimple1_14)
		Me.frmPort_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmPort_14.Location = New System.Drawing.Point(462, 24)
		Me.frmPort_14.Name = "frmPort_14"
		Me.frmPort_14.Padding = New System.Windows.Forms.Padding(0)
		Me.frmPort_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPort_14.Size = New System.Drawing.Size(35, 539)
		Me.frmPort_14.TabIndex = 14
		Me.frmPort_14.TabStop = False
		Me.frmPort_14.Text = "14"
		Me.RCD2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RCD2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.RCD2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RCD2_14.Location = New System.Drawing.Point(2, 92)
		Me.RCD2_14.Name = "RCD2_14"
		Me.RCD2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCD2_14.Size = New System.Drawing.Size(30, 125)
		Me.RCD2_14.TabIndex = 1712
		Me.RCD2_14.Visible = False
		Me.TrainAdres_14.AcceptsReturn = True
		Me.TrainAdres_14.BackColor = System.Drawing.Color.Yellow
		Me.TrainAdres_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TrainAdres_14.ForeColor = System.Drawing.SystemColors.Desktop
		Me.TrainAdres_14.Location = New System.Drawing.Point(0, 28)
		Me.TrainAdres_14.MaxLength = 0
		Me.TrainAdres_14.Name = "TrainAdres_14"
		Me.TrainAdres_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TrainAdres_14.Size = New System.Drawing.Size(30, 20)
		Me.TrainAdres_14.TabIndex = 1108
		Me.TrainAdres_14.Text = "0"
		Me.TrainAdres_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.TrainAdres_14.Visible = False
		Me.Option14_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_18.Enabled = False
		Me.Option14_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_18.Location = New System.Drawing.Point(8, 196)
		Me.Option14_18.Name = "Option14_18"
		Me.Option14_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_18.Size = New System.Drawing.Size(17, 13)
		Me.Option14_18.TabIndex = 1030
		Me.Option14_18.Text = "Option14"
		Me.Option14_18.UseVisualStyleBackColor = False
		Me.Extra2A_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Extra2A_14.Controls.Add(Me.Option20_41)
		Me.Extra2A_14.Controls.Add(Me.Frame5_29)
		Me.Extra2A_14.Controls.Add(Me.Option20_40)
		Me.Extra2A_14.Controls.Add(Me.Option20_39)
		Me.Extra2A_14.Controls.Add(Me.Addres3_14)
		Me.Extra2A_14.Controls.Add(Me.txtSV_167)
		Me.Extra2A_14.Controls.Add(Me.txtSV_168)
		Me.Extra2A_14.Controls.Add(Me.txtSV_169)
		Me.Extra2A_14.Controls.Add(Me.LabelSimple3_14)
		Me.Extra2A_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra2A_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra2A_14.Location = New System.Drawing.Point(0, 56)
		Me.Extra2A_14.Name = "Extra2A_14"
		Me.Extra2A_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra2A_14.Size = New System.Drawing.Size(32, 198)
		Me.Extra2A_14.TabIndex = 987
		Me.Extra2A_14.Visible = False
		Me.Option20_41.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Option20_41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option20_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option20_41.Location = New System.Drawing.Point(0, 0)
		Me.Option20_41.Name = "Option20_41"
		Me.Option20_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option20_41.Size = New System.Drawing.Size(17, 13)
		Me.Option20_41.TabIndex = 998
		Me.Option20_41.Text = "Option18"
		Me.Option20_41.UseVisualStyleBackColor = False
		Me.Option20_41.Visible = False
		Me.Frame5_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame5_29.Controls.Add(Me.Option19_41)
		Me.Frame5_29.Controls.Add(Me.Option19_40)
		Me.Frame5_29.Controls.Add(Me.Option19_39)
		Me.Frame5_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5_29.Location = New System.Drawing.Point(5, 2)
		Me.Frame5_29.Name = "Frame5_29"
		Me.Frame5_29.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5_29.Size = New System.Drawing.Size(23, 57)
		Me.Frame5_29.TabIndex = 994
		Me.Frame5_29.TabStop = False
		Me.Option19_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19_41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19_41.Location = New System.Drawing.Point(4, 40)
		Me.Option19_41.Name = "Option19_41"
		Me.Option19_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19_41.Size = New System.Drawing.Size(12, 13)
		Me.Option19_41.TabIndex = 997
		Me.Option19_41.UseVisualStyleBackColor = False
		Me.Option19_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19_40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19_40.Location = New System.Drawing.Point(4, 27)
		Me.Option19_40.Name = "Option19_40"
		Me.Option19_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19_40.Size = New System.Drawing.Size(12, 13)
		Me.Option19_40.TabIndex = 996
		Me.Option19_40.UseVisualStyleBackColor = False
		Me.Option19_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19_39.Checked = True
		Me.Option19_39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19_39.Location = New System.Drawing.Point(4, 8)
		Me.Option19_39.Name = "Option19_39"
		Me.Option19_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19_39.Size = New System.Drawing.Size(12, 17)
		Me.Option19_39.TabIndex = 995
		Me.Option19_39.TabStop = True
		Me.Option19_39.UseVisualStyleBackColor = False
		Me.Option20_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option20_40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option20_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option20_40.Location = New System.Drawing.Point(8, 76)
		Me.Option20_40.Name = "Option20_40"
		Me.Option20_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option20_40.Size = New System.Drawing.Size(17, 13)
		Me.Option20_40.TabIndex = 993
		Me.Option20_40.Text = "Option18"
		Me.Option20_40.UseVisualStyleBackColor = False
		Me.Option20_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option20_39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option20_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option20_39.Location = New System.Drawing.Point(8, 63)
		Me.Option20_39.Name = "Option20_39"
		Me.Option20_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option20_39.Size = New System.Drawing.Size(17, 13)
		Me.Option20_39.TabIndex = 992
		Me.Option20_39.Text = "Option18"
		Me.Option20_39.UseVisualStyleBackColor = False
		Me.Addres3_14.AcceptsReturn = True
		Me.Addres3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres3_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres3_14.Enabled = False
		Me.Addres3_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres3_14.Location = New System.Drawing.Point(1, 93)
		Me.Addres3_14.MaxLength = 4
		Me.Addres3_14.Name = "Addres3_14"
		Me.Addres3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres3_14.Size = New System.Drawing.Size(30, 20)
		Me.Addres3_14.TabIndex = 991
		Me.Addres3_14.Text = "1"
		Me.Addres3_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.LabelSimple3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple3_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple3_14.Location = New System.Drawing.Point(7, 133)
		Me.LabelSimple3_14.Name = "LabelSimple3_14"
		Me.LabelSimple3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple3_14.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple3_14.TabIndex = 1083
		Me.BlockDelay_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.BlockDelay_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.BlockDelay_14.Enabled = False
		Me.BlockDelay_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BlockDelay_14.Location = New System.Drawing.Point(8, 74)
		Me.BlockDelay_14.Name = "BlockDelay_14"
		Me.BlockDelay_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BlockDelay_14.Size = New System.Drawing.Size(17, 17)
		Me.BlockDelay_14.TabIndex = 819
		Me.BlockDelay_14.Text = "Check1"
		Me.BlockDelay_14.UseVisualStyleBackColor = False
		Me.Feedback_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Feedback_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Feedback_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Feedback_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Feedback_14.Location = New System.Drawing.Point(9, 33)
		Me.Feedback_14.Name = "Feedback_14"
		Me.Feedback_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Feedback_14.Size = New System.Drawing.Size(13, 13)
		Me.Feedback_14.TabIndex = 802
		Me.Feedback_14.TabStop = False
		Me.Feedback_14.Visible = False
		Me.Extra1A_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Extra1A_14.Controls.Add(Me.Option18_41)
		Me.Extra1A_14.Controls.Add(Me.txtSV_92)
		Me.Extra1A_14.Controls.Add(Me.txtSV_91)
		Me.Extra1A_14.Controls.Add(Me.txtSV_90)
		Me.Extra1A_14.Controls.Add(Me.Addres2_14)
		Me.Extra1A_14.Controls.Add(Me.Option18_39)
		Me.Extra1A_14.Controls.Add(Me.Option18_40)
		Me.Extra1A_14.Controls.Add(Me.Frame5_13)
		Me.Extra1A_14.Controls.Add(Me.LabelSimple2_14)
		Me.Extra1A_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra1A_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra1A_14.Location = New System.Drawing.Point(1, 179)
		Me.Extra1A_14.Name = "Extra1A_14"
		Me.Extra1A_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra1A_14.Size = New System.Drawing.Size(33, 198)
		Me.Extra1A_14.TabIndex = 609
		Me.Extra1A_14.Visible = False
		Me.Option18_41.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Option18_41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option18_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option18_41.Location = New System.Drawing.Point(0, 0)
		Me.Option18_41.Name = "Option18_41"
		Me.Option18_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option18_41.Size = New System.Drawing.Size(17, 13)
		Me.Option18_41.TabIndex = 679
		Me.Option18_41.UseVisualStyleBackColor = False
		Me.Option18_41.Visible = False
		Me.Addres2_14.AcceptsReturn = True
		Me.Addres2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres2_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres2_14.Enabled = False
		Me.Addres2_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres2_14.Location = New System.Drawing.Point(1, 93)
		Me.Addres2_14.MaxLength = 4
		Me.Addres2_14.Name = "Addres2_14"
		Me.Addres2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres2_14.Size = New System.Drawing.Size(30, 20)
		Me.Addres2_14.TabIndex = 616
		Me.Addres2_14.Text = "1"
		Me.Addres2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Option18_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option18_39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option18_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option18_39.Location = New System.Drawing.Point(8, 63)
		Me.Option18_39.Name = "Option18_39"
		Me.Option18_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option18_39.Size = New System.Drawing.Size(17, 13)
		Me.Option18_39.TabIndex = 615
		Me.Option18_39.UseVisualStyleBackColor = False
		Me.Option18_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option18_40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option18_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option18_40.Location = New System.Drawing.Point(8, 76)
		Me.Option18_40.Name = "Option18_40"
		Me.Option18_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option18_40.Size = New System.Drawing.Size(17, 13)
		Me.Option18_40.TabIndex = 614
		Me.Option18_40.UseVisualStyleBackColor = False
		Me.Frame5_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame5_13.Controls.Add(Me.Option17_39)
		Me.Frame5_13.Controls.Add(Me.Option17_40)
		Me.Frame5_13.Controls.Add(Me.Option17_41)
		Me.Frame5_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5_13.Location = New System.Drawing.Point(5, 2)
		Me.Frame5_13.Name = "Frame5_13"
		Me.Frame5_13.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5_13.Size = New System.Drawing.Size(23, 57)
		Me.Frame5_13.TabIndex = 610
		Me.Frame5_13.TabStop = False
		Me.Option17_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option17_39.Checked = True
		Me.Option17_39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option17_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option17_39.Location = New System.Drawing.Point(4, 8)
		Me.Option17_39.Name = "Option17_39"
		Me.Option17_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option17_39.Size = New System.Drawing.Size(11, 17)
		Me.Option17_39.TabIndex = 613
		Me.Option17_39.TabStop = True
		Me.Option17_39.UseVisualStyleBackColor = False
		Me.Option17_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option17_40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option17_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option17_40.Location = New System.Drawing.Point(4, 27)
		Me.Option17_40.Name = "Option17_40"
		Me.Option17_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option17_40.Size = New System.Drawing.Size(11, 13)
		Me.Option17_40.TabIndex = 612
		Me.Option17_40.UseVisualStyleBackColor = False
		Me.Option17_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Option17_41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option17_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option17_41.Location = New System.Drawing.Point(4, 40)
		Me.Option17_41.Name = "Option17_41"
		Me.Option17_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option17_41.Size = New System.Drawing.Size(11, 13)
		Me.Option17_41.TabIndex = 611
		Me.Option17_41.UseVisualStyleBackColor = False
		Me.LabelSimple2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple2_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple2_14.Location = New System.Drawing.Point(7, 133)
		Me.LabelSimple2_14.Name = "LabelSimple2_14"
		Me.LabelSimple2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple2_14.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple2_14.TabIndex = 1068
		Me.Extra1B_14.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Extra1B_14.Controls.Add(Me.Label5_14)
		Me.Extra1B_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra1B_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra1B_14.Location = New System.Drawing.Point(1, 179)
		Me.Extra1B_14.Name = "Extra1B_14"
		Me.Extra1B_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra1B_14.Size = New System.Drawing.Size(32, 198)
		Me.Extra1B_14.TabIndex = 655
		Me.Extra1B_14.Visible = False
		Me.Label5_14.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Label5_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label5_14.Location = New System.Drawing.Point(8, 40)
		Me.Label5_14.Name = "Label5_14"
		Me.Label5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5_14.Size = New System.Drawing.Size(17, 25)
		Me.Label5_14.TabIndex = 684
		Me.Label5_14.Text = "X"
		Me.Testbutton2_14.BackColor = System.Drawing.SystemColors.Control
		Me.Testbutton2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Testbutton2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Testbutton2_14.Location = New System.Drawing.Point(1, 213)
		Me.Testbutton2_14.Name = "Testbutton2_14"
		Me.Testbutton2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Testbutton2_14.Size = New System.Drawing.Size(34, 20)
		Me.Testbutton2_14.TabIndex = 786
		Me.Testbutton2_14.Text = "P"
		Me.Testbutton2_14.UseVisualStyleBackColor = False
		Me.Testbutton2_14.Visible = False
		Me.Option14_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_16.Location = New System.Drawing.Point(8, 180)
		Me.Option14_16.Name = "Option14_16"
		Me.Option14_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_16.Size = New System.Drawing.Size(17, 13)
		Me.Option14_16.TabIndex = 471
		Me.Option14_16.Text = "Option14"
		Me.Option14_16.UseVisualStyleBackColor = False
		Me.Option14_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_15.Location = New System.Drawing.Point(8, 167)
		Me.Option14_15.Name = "Option14_15"
		Me.Option14_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_15.Size = New System.Drawing.Size(17, 13)
		Me.Option14_15.TabIndex = 456
		Me.Option14_15.Text = "Option14"
		Me.Option14_15.UseVisualStyleBackColor = False
		Me.Option14_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_14.Location = New System.Drawing.Point(8, 154)
		Me.Option14_14.Name = "Option14_14"
		Me.Option14_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_14.Size = New System.Drawing.Size(17, 13)
		Me.Option14_14.TabIndex = 442
		Me.Option14_14.Text = "Option14"
		Me.Option14_14.UseVisualStyleBackColor = False
		Me.PulsCode_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PulsCode_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.PulsCode_14.Enabled = False
		Me.PulsCode_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PulsCode_14.Location = New System.Drawing.Point(8, 134)
		Me.PulsCode_14.Name = "PulsCode_14"
		Me.PulsCode_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PulsCode_14.Size = New System.Drawing.Size(17, 17)
		Me.PulsCode_14.TabIndex = 415
		Me.PulsCode_14.Text = "Code"
		Me.PulsCode_14.UseVisualStyleBackColor = False
		Me.Option14_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_13.Location = New System.Drawing.Point(8, 398)
		Me.Option14_13.Name = "Option14_13"
		Me.Option14_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_13.Size = New System.Drawing.Size(17, 13)
		Me.Option14_13.TabIndex = 401
		Me.Option14_13.Text = "Option14"
		Me.Option14_13.UseVisualStyleBackColor = False
		Me.Option14_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_12.Location = New System.Drawing.Point(8, 372)
		Me.Option14_12.Name = "Option14_12"
		Me.Option14_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_12.Size = New System.Drawing.Size(17, 13)
		Me.Option14_12.TabIndex = 400
		Me.Option14_12.Text = "Option14"
		Me.Option14_12.UseVisualStyleBackColor = False
		Me.Option14_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_1.Location = New System.Drawing.Point(8, 60)
		Me.Option14_1.Name = "Option14_1"
		Me.Option14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_1.Size = New System.Drawing.Size(17, 13)
		Me.Option14_1.TabIndex = 372
		Me.Option14_1.Text = "Option14"
		Me.Option14_1.UseVisualStyleBackColor = False
		Me.Multi_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Multi_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Multi_14.Enabled = False
		Me.Multi_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Multi_14.Location = New System.Drawing.Point(8, 338)
		Me.Multi_14.Name = "Multi_14"
		Me.Multi_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Multi_14.Size = New System.Drawing.Size(17, 17)
		Me.Multi_14.TabIndex = 354
		Me.Multi_14.Text = "Multi"
		Me.Multi_14.UseVisualStyleBackColor = False
		Me.Blink_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Blink_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Blink_14.Enabled = False
		Me.Blink_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Blink_14.Location = New System.Drawing.Point(9, 267)
		Me.Blink_14.Name = "Blink_14"
		Me.Blink_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Blink_14.Size = New System.Drawing.Size(17, 17)
		Me.Blink_14.TabIndex = 336
		Me.Blink_14.Text = "Blink"
		Me.Blink_14.UseVisualStyleBackColor = False
		Me.Option14_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_9.Location = New System.Drawing.Point(8, 325)
		Me.Option14_9.Name = "Option14_9"
		Me.Option14_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_9.Size = New System.Drawing.Size(17, 13)
		Me.Option14_9.TabIndex = 299
		Me.Option14_9.Text = "Option14"
		Me.Option14_9.UseVisualStyleBackColor = False
		Me.Option14_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_8.Location = New System.Drawing.Point(8, 312)
		Me.Option14_8.Name = "Option14_8"
		Me.Option14_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_8.Size = New System.Drawing.Size(17, 13)
		Me.Option14_8.TabIndex = 298
		Me.Option14_8.Text = "Option14"
		Me.Option14_8.UseVisualStyleBackColor = False
		Me.Option14_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_11.Location = New System.Drawing.Point(8, 385)
		Me.Option14_11.Name = "Option14_11"
		Me.Option14_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_11.Size = New System.Drawing.Size(17, 13)
		Me.Option14_11.TabIndex = 287
		Me.Option14_11.Text = "Option14"
		Me.Option14_11.UseVisualStyleBackColor = False
		Me.Option14_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_10.Location = New System.Drawing.Point(8, 359)
		Me.Option14_10.Name = "Option14_10"
		Me.Option14_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_10.Size = New System.Drawing.Size(17, 13)
		Me.Option14_10.TabIndex = 286
		Me.Option14_10.Text = "Option14"
		Me.Option14_10.UseVisualStyleBackColor = False
		Me.Option14_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_7.Location = New System.Drawing.Point(8, 299)
		Me.Option14_7.Name = "Option14_7"
		Me.Option14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_7.Size = New System.Drawing.Size(17, 13)
		Me.Option14_7.TabIndex = 243
		Me.Option14_7.Text = "Option14"
		Me.Option14_7.UseVisualStyleBackColor = False
		Me.Option14_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_17.Checked = True
		Me.Option14_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_17.Location = New System.Drawing.Point(8, 16)
		Me.Option14_17.Name = "Option14_17"
		Me.Option14_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_17.Size = New System.Drawing.Size(17, 13)
		Me.Option14_17.TabIndex = 225
		Me.Option14_17.TabStop = True
		Me.Option14_17.Text = "Option14"
		Me.Option14_17.UseVisualStyleBackColor = False
		Me.SingleWrite_14.BackColor = System.Drawing.SystemColors.Control
		Me.SingleWrite_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleWrite_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleWrite_14.Location = New System.Drawing.Point(7, 515)
		Me.SingleWrite_14.Name = "SingleWrite_14"
		Me.SingleWrite_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleWrite_14.Size = New System.Drawing.Size(21, 20)
		Me.SingleWrite_14.TabIndex = 197
		Me.SingleWrite_14.Text = "W"
		Me.SingleWrite_14.UseVisualStyleBackColor = False
		Me.SingleRead_14.BackColor = System.Drawing.SystemColors.Control
		Me.SingleRead_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.SingleRead_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SingleRead_14.Location = New System.Drawing.Point(7, 494)
		Me.SingleRead_14.Name = "SingleRead_14"
		Me.SingleRead_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SingleRead_14.Size = New System.Drawing.Size(21, 20)
		Me.SingleRead_14.TabIndex = 181
		Me.SingleRead_14.Text = "R"
		Me.SingleRead_14.UseVisualStyleBackColor = False
		Me.Addres1_14.AcceptsReturn = True
		Me.Addres1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Addres1_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Addres1_14.Enabled = False
		Me.Addres1_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Addres1_14.Location = New System.Drawing.Point(2, 414)
		Me.Addres1_14.MaxLength = 4
		Me.Addres1_14.Name = "Addres1_14"
		Me.Addres1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Addres1_14.Size = New System.Drawing.Size(30, 20)
		Me.Addres1_14.TabIndex = 121
		Me.Addres1_14.Text = "1"
		Me.Addres1_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Option14_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_6.Location = New System.Drawing.Point(8, 286)
		Me.Option14_6.Name = "Option14_6"
		Me.Option14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_6.Size = New System.Drawing.Size(17, 13)
		Me.Option14_6.TabIndex = 87
		Me.Option14_6.Text = "Option14"
		Me.Option14_6.UseVisualStyleBackColor = False
		Me.Option14_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_5.Location = New System.Drawing.Point(8, 235)
		Me.Option14_5.Name = "Option14_5"
		Me.Option14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_5.Size = New System.Drawing.Size(17, 13)
		Me.Option14_5.TabIndex = 86
		Me.Option14_5.Text = "Option14"
		Me.Option14_5.UseVisualStyleBackColor = False
		Me.Option14_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_4.Location = New System.Drawing.Point(8, 119)
		Me.Option14_4.Name = "Option14_4"
		Me.Option14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_4.Size = New System.Drawing.Size(17, 13)
		Me.Option14_4.TabIndex = 85
		Me.Option14_4.Text = "Option14"
		Me.Option14_4.UseVisualStyleBackColor = False
		Me.Option14_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_3.Location = New System.Drawing.Point(8, 106)
		Me.Option14_3.Name = "Option14_3"
		Me.Option14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_3.Size = New System.Drawing.Size(17, 13)
		Me.Option14_3.TabIndex = 84
		Me.Option14_3.Text = "Option14"
		Me.Option14_3.UseVisualStyleBackColor = False
		Me.Option14_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_2.Location = New System.Drawing.Point(8, 93)
		Me.Option14_2.Name = "Option14_2"
		Me.Option14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_2.Size = New System.Drawing.Size(17, 13)
		Me.Option14_2.TabIndex = 83
		Me.Option14_2.Text = "Option14"
		Me.Option14_2.UseVisualStyleBackColor = False
		Me.Option14_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option14_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14_0.Location = New System.Drawing.Point(8, 47)
		Me.Option14_0.Name = "Option14_0"
		Me.Option14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14_0.Size = New System.Drawing.Size(17, 13)
		Me.Option14_0.TabIndex = 82
		Me.Option14_0.Text = "Option14"
		Me.Option14_0.UseVisualStyleBackColor = False
		Me.LabelSimple1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.LabelSimple1_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSimple1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelSimple1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelSimple1_14.Location = New System.Drawing.Point(7, 454)
		Me.LabelSimple1_14.Name = "LabelSimple1_14"
		Me.LabelSimple1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelSimple1_14.Size = New System.Drawing.Size(19, 19)
		Me.LabelSimple1_14.TabIndex = 1053
		Me.frmPort_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frmPort_13.Controls.Add(Me.RCD2_13)
		Me.frmPort_13.Controls.Add(Me.TrainAdres_13)
		Me.frmPort_13.Controls.Add(Me.Extra2A_13)
		Me.frmPort_13.Controls.Add(Me.BlockDelay_13)
		Me.frmPort_13.Controls.Add(Me.Feedback_13)
		Me.frmPort_13.Controls.Add(Me.Extra1A_13)
		Me.frmPort_13.Controls.Add(Me.Extra1B_13)
		Me.frmPort_13.Controls.Add(Me.Testbutton2_13)
		Me.frmPort_13.Controls.Add(Me.Option13_16)
		Me.frmPort_13.Controls.Add(Me.Option13_15)
		Me.frmPort_13.Controls.Add(Me.Option13_14)
		Me.frmPort_13.Controls.Add(Me.PulsCode_13)
		Me.frmPort_13.Controls.Add(Me.Option13_13)
		Me.frmPort_13.Controls.Add(Me.Option13_12)
		Me.frmPort_13.Controls.Add(Me.Option13_1)
		Me.frmPort_13.Controls.Add(Me.Multi_13)
		Me.frmPort_13.Controls.Add(Me.Blink_13)
		Me.frmPort_13.Controls.Add(Me.Option13_9)
		Me.frmPort_13.Controls.Add(Me.Option13_8)
		Me.frmPort_13.Controls.Add(Me.Option13_11)
		Me.frmPort_13.Controls.Add(Me.Option13_10)
		Me.frmPort_13.Controls.Add(Me.Option13_7)
		Me.frmPort_13.Controls.Add(Me.Option13_17)
		Me.frmPort_13.Controls.Add(Me.SingleWrite_13)
		Me.frmPort_13.Controls.Add(Me.SingleRead_13)
		Me.frmPort_13.Controls.Add(Me.txtSV_41)
		Me.frmPort_13.Controls.Add(Me.txtSV_40)
		Me.frmPort_13.Controls.Add(Me.txtSV_39)
		Me.frmPort_13.Controls.Add(Me.Addres1_13)
		Me.frmPort_13.Controls.Add(Me.Option13_6)
		Me.frmPort_13.Controls.Add(Me.Option13_5)
		Me.frmPort_13.Controls.Add(Me.Option13_4)
		Me.frmPort_13.Controls.Add(Me.Option13_3)
		Me.frmPort_13.Controls.Add(Me.Option13_2)
		Me.frmPort_13.Controls.Add(Me.Option13_0)
		Me.frmPort_13.Controls.Add(Me.BlockDisplay_13)
		Me.frmPort_13.Controls.Add(Me.LabelSimple1_13)
		Me.frmPort_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmPort_13.Location = New System.Drawing.Point(427, 24)
		Me.frmPort_13.Name = "frmPort_13"
		Me.frmPort_13.Padding = New System.Windows.Forms.Padding(0)
		Me.frmPort_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmPort_13.Size = New System.Drawing.Size(35, 539)
		Me.frmPort_13.TabIndex = 13
		Me.frmPort_13.TabStop = False
		Me.frmPort_13.Text = "13"
		Me.RCD2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RCD2_13.Controls.Add(Me.TrainInf_13)
		Me.RCD2_13.Controls.Add(Me.DIR_13)
		Me.RCD2_13.Controls.Add(Me.RCDbox_19)
		Me.RCD2_13.Controls.Add(Me.RCDbox_20)
		Me.RCD2_13.Controls.Add(Me.RCDbox_21)
		Me.RCD2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.RCD2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RCD2_13.Location = New System.Drawing.Point(2, 92)
		Me.RCD2_13.Name = "RCD2_13"
		Me.RCD2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCD2_13.Size = New System.Drawing.Size(30, 125)
		Me.RCD2_13.TabIndex = 1754
		Me.RCD2_13.Visible = False
		Me.TrainInf_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.TrainInf_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.TrainInf_13.Enabled = False
		Me.TrainInf_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TrainInf_13.Location = New System.Drawing.Point(8, 34)
		Me.TrainInf_13.Name = "TrainInf_13"
		Me.TrainInf_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TrainInf_13.Size = New System.Drawing.Size(17, 17)
		Me.TrainInf_13.TabIndex = 1759
		Me.TrainInf_13.UseVisualStyleBackColor = False
		Me.DIR_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.DIR_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.DIR_13.Enabled = False
		Me.DIR_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DIR_13.Location = New System.Drawing.Point(8, 57)
		Me.DIR_13.Name = "DIR_13"
		Me.DIR_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DIR_13.Size = New System.Drawing.Size(17, 17)
		Me.DIR_13.TabIndex = 1758
		Me.DIR_13.Text = "Check1"
		Me.DIR_13.UseVisualStyleBackColor = False
		Me.RCDbox_19.AcceptsReturn = True
		Me.RCDbox_19.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_19.Location = New System.Drawing.Point(3, 14)
		Me.RCDbox_19.MaxLength = 0
		Me.RCDbox_19.Name = "RCDbox_19"
		Me.RCDbox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_19.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_19.TabIndex = 1757
		Me.RCDbox_19.Text = "0"
		Me.RCDbox_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.RCDbox_19.Visible = False
		Me.RCDbox_20.AcceptsReturn = True
		Me.RCDbox_20.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_20.Enabled = False
		Me.RCDbox_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_20.Location = New System.Drawing.Point(3, 78)
		Me.RCDbox_20.MaxLength = 0
		Me.RCDbox_20.Name = "RCDbox_20"
		Me.RCDbox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_20.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_20.TabIndex = 1756
		Me.RCDbox_20.Text = "0"
		Me.RCDbox_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.RCDbox_21.AcceptsReturn = True
		Me.RCDbox_21.BackColor = System.Drawing.SystemColors.Window
		Me.RCDbox_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RCDbox_21.Enabled = False
		Me.RCDbox_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RCDbox_21.Location = New System.Drawing.Point(3, 105)
		Me.RCDbox_21.MaxLength = 0
		Me.RCDbox_21.Name = "RCDbox_21"
		Me.RCDbox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCDbox_21.Size = New System.Drawing.Size(25, 20)
		Me.RCDbox_21.TabIndex = 1755
		Me.RCDbox_21.Text = "0"
		Me.RCDbox_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TrainAdres_13.AcceptsReturn = True
		Me.TrainAdres_13.BackColor = System.Drawing.Color.Yellow
		Me.TrainAdres_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TrainAdres_13.ForeColor = System.Drawing.SystemColors.Desktop
		Me.TrainAdres_13.Location = New System.Drawing.Point(2, 28)
		Me.TrainAdres_13.MaxLength = 0
		Me.TrainAdres_13.Name = "TrainAdres_13"
		Me.TrainAdres_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TrainAdres_13.Size = New System.Drawing.Size(30, 20)
		Me.TrainAdres_13.TabIndex = 1107
		Me.TrainAdres_13.Text = "0"
		Me.TrainAdres_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.TrainAdres_13.Visible = False
		Me.Extra2A_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Extra2A_13.Controls.Add(Me.Option20_38)
		Me.Extra2A_13.Controls.Add(Me.Frame5_28)
		Me.Extra2A_13.Controls.Add(Me.Option20_37)
		Me.Extra2A_13.Controls.Add(Me.Option20_36)
		Me.Extra2A_13.Controls.Add(Me.Addres3_13)
		Me.Extra2A_13.Controls.Add(Me.txtSV_164)
		Me.Extra2A_13.Controls.Add(Me.txtSV_165)
		Me.Extra2A_13.Controls.Add(Me.txtSV_166)
		Me.Extra2A_13.Controls.Add(Me.LabelSimple3_13)
		Me.Extra2A_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra2A_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra2A_13.Location = New System.Drawing.Point(0, 16)
		Me.Extra2A_13.Name = "Extra2A_13"
		Me.Extra2A_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra2A_13.Size = New System.Drawing.Size(32, 198)
		Me.Extra2A_13.TabIndex = 975
		Me.Extra2A_13.Visible = False
		Me.Option20_38.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.Option20_38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option20_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option20_38.Location = New System.Drawing.Point(0, 0)
		Me.Option20_38.Name = "Option20_38"
		Me.Option20_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option20_38.Size = New System.Drawing.Size(17, 13)
		Me.Option20_38.TabIndex = 986
		Me.Option20_38.Text = "Option18"
		Me.Option20_38.UseVisualStyleBackColor = False
		Me.Option20_38.Visible = False
		Me.Frame5_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame5_28.Controls.Add(Me.Option19_38)
		Me.Frame5_28.Controls.Add(Me.Option19_37)
		Me.Frame5_28.Controls.Add(Me.Option19_36)
		Me.Frame5_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5_28.Location = New System.Drawing.Point(5, 2)
		Me.Frame5_28.Name = "Frame5_28"
		Me.Frame5_28.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5_28.Size = New System.Drawing.Size(23, 57)
		Me.Frame5_28.TabIndex = 982
		Me.Frame5_28.TabStop = False
		Me.Option19_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19_38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19_38.Location = New System.Drawing.Point(4, 40)
		Me.Option19_38.Name = "Option19_38"
		Me.Option19_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19_38.Size = New System.Drawing.Size(12, 13)
		Me.Option19_38.TabIndex = 985
		Me.Option19_38.UseVisualStyleBackColor = False
		Me.Option19_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19_37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19_37.Location = New System.Drawing.Point(4, 27)
		Me.Option19_37.Name = "Option19_37"
		Me.Option19_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19_37.Size = New System.Drawing.Size(12, 13)
		Me.Option19_37.TabIndex = 984
	End Sub
#End Region 
End Class
