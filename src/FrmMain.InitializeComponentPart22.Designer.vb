Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'Option16_8
        '
        Me.Option16_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_8.Location = New System.Drawing.Point(8, 312)
        Me.Option16_8.Name = "Option16_8"
        Me.Option16_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_8.Size = New System.Drawing.Size(17, 13)
        Me.Option16_8.TabIndex = 292
        Me.Option16_8.Text = "Option16"
        Me.Option16_8.UseVisualStyleBackColor = False
        '
        'Option16_11
        '
        Me.Option16_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_11.Location = New System.Drawing.Point(8, 385)
        Me.Option16_11.Name = "Option16_11"
        Me.Option16_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_11.Size = New System.Drawing.Size(17, 13)
        Me.Option16_11.TabIndex = 291
        Me.Option16_11.Text = "Option16"
        Me.Option16_11.UseVisualStyleBackColor = False
        '
        'Option16_10
        '
        Me.Option16_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_10.Location = New System.Drawing.Point(8, 359)
        Me.Option16_10.Name = "Option16_10"
        Me.Option16_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_10.Size = New System.Drawing.Size(17, 13)
        Me.Option16_10.TabIndex = 290
        Me.Option16_10.Text = "Option16"
        Me.Option16_10.UseVisualStyleBackColor = False
        '
        'Option16_7
        '
        Me.Option16_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_7.Location = New System.Drawing.Point(8, 299)
        Me.Option16_7.Name = "Option16_7"
        Me.Option16_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_7.Size = New System.Drawing.Size(17, 13)
        Me.Option16_7.TabIndex = 241
        Me.Option16_7.Text = "Option16"
        Me.Option16_7.UseVisualStyleBackColor = False
        '
        'Option16_17
        '
        Me.Option16_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_17.Checked = True
        Me.Option16_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_17.Location = New System.Drawing.Point(8, 16)
        Me.Option16_17.Name = "Option16_17"
        Me.Option16_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_17.Size = New System.Drawing.Size(17, 13)
        Me.Option16_17.TabIndex = 227
        Me.Option16_17.TabStop = True
        Me.Option16_17.Text = "Option16"
        Me.Option16_17.UseVisualStyleBackColor = False
        '
        'SingleWrite_16
        '
        Me.SingleWrite_16.BackColor = System.Drawing.SystemColors.Control
        Me.SingleWrite_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.SingleWrite_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SingleWrite_16.Location = New System.Drawing.Point(7, 515)
        Me.SingleWrite_16.Name = "SingleWrite_16"
        Me.SingleWrite_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SingleWrite_16.Size = New System.Drawing.Size(21, 20)
        Me.SingleWrite_16.TabIndex = 203
        Me.SingleWrite_16.Text = "W"
        Me.SingleWrite_16.UseVisualStyleBackColor = False
        '
        'SingleRead_16
        '
        Me.SingleRead_16.BackColor = System.Drawing.SystemColors.Control
        Me.SingleRead_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.SingleRead_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SingleRead_16.Location = New System.Drawing.Point(7, 494)
        Me.SingleRead_16.Name = "SingleRead_16"
        Me.SingleRead_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SingleRead_16.Size = New System.Drawing.Size(21, 20)
        Me.SingleRead_16.TabIndex = 202
        Me.SingleRead_16.Text = "R"
        Me.SingleRead_16.UseVisualStyleBackColor = False
        '
        'Addres1_16
        '
        Me.Addres1_16.AcceptsReturn = True
        Me.Addres1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Addres1_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Addres1_16.Enabled = False
        Me.Addres1_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Addres1_16.Location = New System.Drawing.Point(2, 414)
        Me.Addres1_16.MaxLength = 4
        Me.Addres1_16.Name = "Addres1_16"
        Me.Addres1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Addres1_16.Size = New System.Drawing.Size(30, 20)
        Me.Addres1_16.TabIndex = 123
        Me.Addres1_16.Text = "1"
        Me.Addres1_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Option16_6
        '
        Me.Option16_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_6.Location = New System.Drawing.Point(8, 286)
        Me.Option16_6.Name = "Option16_6"
        Me.Option16_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_6.Size = New System.Drawing.Size(17, 13)
        Me.Option16_6.TabIndex = 99
        Me.Option16_6.Text = "Option16"
        Me.Option16_6.UseVisualStyleBackColor = False
        '
        'Option16_5
        '
        Me.Option16_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_5.Location = New System.Drawing.Point(8, 235)
        Me.Option16_5.Name = "Option16_5"
        Me.Option16_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_5.Size = New System.Drawing.Size(17, 13)
        Me.Option16_5.TabIndex = 98
        Me.Option16_5.Text = "Option16"
        Me.Option16_5.UseVisualStyleBackColor = False
        '
        'Option16_4
        '
        Me.Option16_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_4.Location = New System.Drawing.Point(8, 119)
        Me.Option16_4.Name = "Option16_4"
        Me.Option16_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_4.Size = New System.Drawing.Size(17, 13)
        Me.Option16_4.TabIndex = 97
        Me.Option16_4.Text = "Option16"
        Me.Option16_4.UseVisualStyleBackColor = False
        '
        'Option16_3
        '
        Me.Option16_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_3.Location = New System.Drawing.Point(8, 106)
        Me.Option16_3.Name = "Option16_3"
        Me.Option16_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_3.Size = New System.Drawing.Size(17, 13)
        Me.Option16_3.TabIndex = 96
        Me.Option16_3.Text = "Option16"
        Me.Option16_3.UseVisualStyleBackColor = False
        '
        'Option16_2
        '
        Me.Option16_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_2.Location = New System.Drawing.Point(8, 93)
        Me.Option16_2.Name = "Option16_2"
        Me.Option16_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_2.Size = New System.Drawing.Size(17, 13)
        Me.Option16_2.TabIndex = 95
        Me.Option16_2.Text = "Option16"
        Me.Option16_2.UseVisualStyleBackColor = False
        '
        'Option16_0
        '
        Me.Option16_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option16_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16_0.Location = New System.Drawing.Point(8, 47)
        Me.Option16_0.Name = "Option16_0"
        Me.Option16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16_0.Size = New System.Drawing.Size(17, 13)
        Me.Option16_0.TabIndex = 94
        Me.Option16_0.Text = "Option16"
        Me.Option16_0.UseVisualStyleBackColor = False
        '
        'LabelSimple1_16
        '
        Me.LabelSimple1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabelSimple1_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSimple1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSimple1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSimple1_16.Location = New System.Drawing.Point(7, 454)
        Me.LabelSimple1_16.Name = "LabelSimple1_16"
        Me.LabelSimple1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSimple1_16.Size = New System.Drawing.Size(19, 19)
        Me.LabelSimple1_16.TabIndex = 1055
        '
        'frmLED
        '
        Me.frmLED.BackColor = System.Drawing.SystemColors.Control
        Me.frmLED.Controls.Add(Me.txtSV_176)
        Me.frmLED.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLED.Location = New System.Drawing.Point(147, 304)
        Me.frmLED.Name = "frmLED"
        Me.frmLED.Padding = New System.Windows.Forms.Padding(0)
        Me.frmLED.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLED.Size = New System.Drawing.Size(280, 57)
        Me.frmLED.TabIndex = 764
        Me.frmLED.TabStop = False
        Me.frmLED.Text = "LED generator"
        Me.frmLED.Visible = False
        '
        'LBversion_1
        '
        Me.LBversion_1.AutoSize = True
        Me.LBversion_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBversion_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBversion_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBversion_1.Location = New System.Drawing.Point(626, 681)
        Me.LBversion_1.Name = "LBversion_1"
        Me.LBversion_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBversion_1.Size = New System.Drawing.Size(37, 13)
        Me.LBversion_1.TabIndex = 1420
        Me.LBversion_1.Text = "Offline"
        Me.LBversion_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LBversion_0
        '
        Me.LBversion_0.AutoSize = True
        Me.LBversion_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LBversion_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBversion_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBversion_0.Location = New System.Drawing.Point(570, 681)
        Me.LBversion_0.Name = "LBversion_0"
        Me.LBversion_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBversion_0.Size = New System.Drawing.Size(60, 13)
        Me.LBversion_0.TabIndex = 1419
        Me.LBversion_0.Text = "LB version:"
        Me.LBversion_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LBversion_0.Visible = False
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 19200
        Me.SerialPort1.DtrEnable = True
        ' ParityReplace is left at its default: Mono does not implement its setter, and Parity None never uses it.
        Me.SerialPort1.RtsEnable = True
        '
        'Timer9
        '
        Me.Timer9.Interval = 5000
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1924, 1061)
        Me.Controls.Add(Me.frmLocoCentral)
        Me.Controls.Add(Me.frmBooster)
        Me.Controls.Add(Me.frmLocoServo2)
        Me.Controls.Add(Me.frmMultiport)
        Me.Controls.Add(Me.TextSP_1)
        Me.Controls.Add(Me.TextSP_5)
        Me.Controls.Add(Me.frmPort_1)
        Me.Controls.Add(Me.frmStatus4)
        Me.Controls.Add(Me.frmStatus3)
        Me.Controls.Add(Me.frmStatus2)
        Me.Controls.Add(Me.frmStatus1)
        Me.Controls.Add(Me.TextSP_8)
        Me.Controls.Add(Me.TextSP_7)
        Me.Controls.Add(Me.TextSP_6)
        Me.Controls.Add(Me.TextSP_4)
        Me.Controls.Add(Me.TextSP_3)
        Me.Controls.Add(Me.TextSP_2)
        Me.Controls.Add(Me.frmLocoServo)
        Me.Controls.Add(Me.frmServo)
        Me.Controls.Add(Me.frmModule)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.frmPort_15)
        Me.Controls.Add(Me.frmPort_14)
        Me.Controls.Add(Me.frmPort_13)
        Me.Controls.Add(Me.frmPort_12)
        Me.Controls.Add(Me.frmPort_11)
        Me.Controls.Add(Me.frmPort_10)
        Me.Controls.Add(Me.frmPort_9)
        Me.Controls.Add(Me.frmPort_8)
        Me.Controls.Add(Me.frmPort_7)
        Me.Controls.Add(Me.frmPort_6)
        Me.Controls.Add(Me.frmPort_5)
        Me.Controls.Add(Me.frmPort_4)
        Me.Controls.Add(Me.frmPort_3)
        Me.Controls.Add(Me.frmPort_2)
        Me.Controls.Add(Me.frmPort_16)
        Me.Controls.Add(Me.frmLED)
        Me.Controls.Add(Me.LBversion_1)
        Me.Controls.Add(Me.LBversion_0)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 49)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "BriraTra SV Settings"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.frmLocoCentral.ResumeLayout(False)
        Me.frmLocoCentral.PerformLayout()
        Me.SlotFrame.ResumeLayout(False)
        Me.SlotFrame.PerformLayout()
        Me.DirectionFrame.ResumeLayout(False)
        CType(Me.SlotActivity_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotActivity_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrainFrame_0.ResumeLayout(False)
        Me.TrainFrame_0.PerformLayout()
        Me.frmMultiport.ResumeLayout(False)
        Me.frmMultiport.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame4_16.ResumeLayout(False)
        Me.Frame4_15.ResumeLayout(False)
        Me.Frame4_14.ResumeLayout(False)
        Me.Frame4_13.ResumeLayout(False)
        Me.Frame4_12.ResumeLayout(False)
        Me.Frame4_11.ResumeLayout(False)
        Me.Frame4_10.ResumeLayout(False)
        Me.Frame4_9.ResumeLayout(False)
        Me.Frame4_8.ResumeLayout(False)
        Me.Frame4_7.ResumeLayout(False)
        Me.Frame4_6.ResumeLayout(False)
        Me.Frame4_5.ResumeLayout(False)
        Me.Frame4_4.ResumeLayout(False)
        Me.Frame4_3.ResumeLayout(False)
        Me.Frame4_2.ResumeLayout(False)
        Me.Frame4_1.ResumeLayout(False)
        Me.frmPort_1.ResumeLayout(False)
        Me.frmPort_1.PerformLayout()
        Me.Extra2A_1.ResumeLayout(False)
        Me.Extra2A_1.PerformLayout()
        Me.Frame5_16.ResumeLayout(False)
        Me.RCD2_1.ResumeLayout(False)
        Me.RCD2_1.PerformLayout()
        CType(Me.Feedback_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_1.ResumeLayout(False)
        Me.Extra1A_1.PerformLayout()
        Me.Frame5_1.ResumeLayout(False)
        Me.Extra1B_1.ResumeLayout(False)
        Me.frmStatus4.ResumeLayout(False)
        Me.frmStatus3.ResumeLayout(False)
        Me.frmStatus2.ResumeLayout(False)
        Me.frmStatus1.ResumeLayout(False)
        Me.frmServo.ResumeLayout(False)
        Me.frmServo.PerformLayout()
        Me.frmBooster.ResumeLayout(False)
        Me.frmBooster.PerformLayout()
        Me.frmModule.ResumeLayout(False)
        Me.frmModule.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.RCD2_0.ResumeLayout(False)
        Me.Extra2A_17.ResumeLayout(False)
        Me.Extra2A_17.PerformLayout()
        Me.Extra1A_17.ResumeLayout(False)
        Me.Extra1A_17.PerformLayout()
        Me.frmPort_15.ResumeLayout(False)
        Me.frmPort_15.PerformLayout()
        Me.RCD2_15.ResumeLayout(False)
        Me.RCD2_15.PerformLayout()
        Me.Extra2A_15.ResumeLayout(False)
        Me.Extra2A_15.PerformLayout()
        Me.Frame5_30.ResumeLayout(False)
        CType(Me.Feedback_15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_15.ResumeLayout(False)
        Me.Extra1A_15.PerformLayout()
        Me.Frame5_14.ResumeLayout(False)
        Me.Extra1B_15.ResumeLayout(False)
        Me.frmPort_14.ResumeLayout(False)
        Me.frmPort_14.PerformLayout()
        Me.Extra2A_14.ResumeLayout(False)
        Me.Extra2A_14.PerformLayout()
        Me.Frame5_29.ResumeLayout(False)
        CType(Me.Feedback_14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_14.ResumeLayout(False)
        Me.Extra1A_14.PerformLayout()
        Me.Frame5_13.ResumeLayout(False)
        Me.Extra1B_14.ResumeLayout(False)
        Me.frmPort_13.ResumeLayout(False)
        Me.frmPort_13.PerformLayout()
        Me.RCD2_13.ResumeLayout(False)
        Me.RCD2_13.PerformLayout()
        Me.Extra2A_13.ResumeLayout(False)
        Me.Extra2A_13.PerformLayout()
        Me.Frame5_28.ResumeLayout(False)
        CType(Me.Feedback_13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_13.ResumeLayout(False)
        Me.Extra1A_13.PerformLayout()
        Me.Frame5_12.ResumeLayout(False)
        Me.Extra1B_13.ResumeLayout(False)
        Me.frmPort_12.ResumeLayout(False)
        Me.frmPort_12.PerformLayout()
        Me.Extra2A_12.ResumeLayout(False)
        Me.Extra2A_12.PerformLayout()
        Me.Frame5_27.ResumeLayout(False)
        CType(Me.Feedback_12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_12.ResumeLayout(False)
        Me.Extra1A_12.PerformLayout()
        Me.Frame5_11.ResumeLayout(False)
        Me.Extra1B_12.ResumeLayout(False)
        Me.frmPort_11.ResumeLayout(False)
        Me.frmPort_11.PerformLayout()
        Me.RCD2_11.ResumeLayout(False)
        Me.RCD2_11.PerformLayout()
        Me.Extra2A_11.ResumeLayout(False)
        Me.Extra2A_11.PerformLayout()
        Me.Frame5_26.ResumeLayout(False)
        CType(Me.Feedback_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_11.ResumeLayout(False)
        Me.Extra1A_11.PerformLayout()
        Me.Frame5_10.ResumeLayout(False)
        Me.Extra1B_11.ResumeLayout(False)
        Me.frmPort_10.ResumeLayout(False)
        Me.frmPort_10.PerformLayout()
        Me.Extra2A_10.ResumeLayout(False)
        Me.Extra2A_10.PerformLayout()
        Me.Frame5_25.ResumeLayout(False)
        CType(Me.Feedback_10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_10.ResumeLayout(False)
        Me.Extra1A_10.PerformLayout()
        Me.Frame5_9.ResumeLayout(False)
        Me.Extra1B_10.ResumeLayout(False)
        Me.frmPort_9.ResumeLayout(False)
        Me.frmPort_9.PerformLayout()
        Me.RCD2_9.ResumeLayout(False)
        Me.RCD2_9.PerformLayout()
        Me.Extra2A_9.ResumeLayout(False)
        Me.Extra2A_9.PerformLayout()
        Me.Frame5_24.ResumeLayout(False)
        CType(Me.Feedback_9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_9.ResumeLayout(False)
        Me.Extra1A_9.PerformLayout()
        Me.Frame5_8.ResumeLayout(False)
        Me.Extra1B_9.ResumeLayout(False)
        Me.frmPort_8.ResumeLayout(False)
        Me.frmPort_8.PerformLayout()
        Me.Extra2A_8.ResumeLayout(False)
        Me.Extra2A_8.PerformLayout()
        Me.Frame5_23.ResumeLayout(False)
        CType(Me.Feedback_8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_8.ResumeLayout(False)
        Me.Extra1A_8.PerformLayout()
        Me.Frame5_7.ResumeLayout(False)
        Me.Extra1B_8.ResumeLayout(False)
        Me.frmPort_7.ResumeLayout(False)
        Me.frmPort_7.PerformLayout()
        Me.RCD2_7.ResumeLayout(False)
        Me.RCD2_7.PerformLayout()
        Me.Extra2A_7.ResumeLayout(False)
        Me.Extra2A_7.PerformLayout()
        Me.Frame5_22.ResumeLayout(False)
        CType(Me.Feedback_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_7.ResumeLayout(False)
        Me.Extra1A_7.PerformLayout()
        Me.Frame5_6.ResumeLayout(False)
        Me.Extra1B_7.ResumeLayout(False)
        Me.frmPort_6.ResumeLayout(False)
        Me.frmPort_6.PerformLayout()
        Me.Extra2A_6.ResumeLayout(False)
        Me.Extra2A_6.PerformLayout()
        Me.Frame5_21.ResumeLayout(False)
        CType(Me.Feedback_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_6.ResumeLayout(False)
        Me.Extra1A_6.PerformLayout()
        Me.Frame5_5.ResumeLayout(False)
        Me.Extra1B_6.ResumeLayout(False)
        Me.frmPort_5.ResumeLayout(False)
        Me.frmPort_5.PerformLayout()
        Me.RCD2_5.ResumeLayout(False)
        Me.RCD2_5.PerformLayout()
        Me.Extra2A_5.ResumeLayout(False)
        Me.Extra2A_5.PerformLayout()
        Me.Frame5_20.ResumeLayout(False)
        CType(Me.Feedback_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_5.ResumeLayout(False)
        Me.Extra1A_5.PerformLayout()
        Me.Frame5_4.ResumeLayout(False)
        Me.Extra1B_5.ResumeLayout(False)
        Me.frmPort_4.ResumeLayout(False)
        Me.frmPort_4.PerformLayout()
        Me.Extra2A_4.ResumeLayout(False)
        Me.Extra2A_4.PerformLayout()
        Me.Frame5_19.ResumeLayout(False)
        CType(Me.Feedback_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_4.ResumeLayout(False)
        Me.Extra1A_4.PerformLayout()
        Me.Frame5_3.ResumeLayout(False)
        Me.Extra1B_4.ResumeLayout(False)
        Me.frmPort_3.ResumeLayout(False)
        Me.frmPort_3.PerformLayout()
        Me.RCD2_3.ResumeLayout(False)
        Me.RCD2_3.PerformLayout()
        Me.Extra2A_3.ResumeLayout(False)
        Me.Extra2A_3.PerformLayout()
        Me.Frame5_18.ResumeLayout(False)
        CType(Me.Feedback_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_3.ResumeLayout(False)
        Me.Extra1A_3.PerformLayout()
        Me.Frame5_0.ResumeLayout(False)
        Me.Extra1B_3.ResumeLayout(False)
        Me.frmPort_2.ResumeLayout(False)
        Me.frmPort_2.PerformLayout()
        Me.Extra2A_2.ResumeLayout(False)
        Me.Extra2A_2.PerformLayout()
        Me.Frame5_17.ResumeLayout(False)
        CType(Me.Feedback_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_2.ResumeLayout(False)
        Me.Extra1A_2.PerformLayout()
        Me.Frame5_2.ResumeLayout(False)
        Me.Extra1B_2.ResumeLayout(False)
        Me.frmPort_16.ResumeLayout(False)
        Me.frmPort_16.PerformLayout()
        Me.Extra2A_16.ResumeLayout(False)
        Me.Extra2A_16.PerformLayout()
        Me.Frame5_31.ResumeLayout(False)
        CType(Me.Feedback_16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Extra1A_16.ResumeLayout(False)
        Me.Extra1A_16.PerformLayout()
        Me.Frame5_15.ResumeLayout(False)
        Me.Extra1B_16.ResumeLayout(False)
        Me.frmLED.ResumeLayout(False)
        Me.frmLED.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
