Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()


        Me.Label14_1.Text = "Extra Opcode 2"
        Me.Label14_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Extra1A_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Extra1A_17.Controls.Add(Me.Label14_0)
        Me.Extra1A_17.Controls.Add(Me.Label1_24)
        Me.Extra1A_17.Controls.Add(Me.Label1_23)
        Me.Extra1A_17.Controls.Add(Me.Label1_26)
        Me.Extra1A_17.Controls.Add(Me.Label1_25)
        Me.Extra1A_17.Controls.Add(Me.Label1_32)
        Me.Extra1A_17.Controls.Add(Me.Label2_5)
        Me.Extra1A_17.Controls.Add(Me.Label2_4)
        Me.Extra1A_17.Controls.Add(Me.Label2_3)
        Me.Extra1A_17.Controls.Add(Me.Label2_13)
        Me.Extra1A_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Extra1A_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Extra1A_17.Location = New System.Drawing.Point(56, 328)
        Me.Extra1A_17.Name = "Extra1A_17"
        Me.Extra1A_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Extra1A_17.Size = New System.Drawing.Size(193, 198)
        Me.Extra1A_17.TabIndex = 657
        Me.Extra1A_17.Visible = False
        '
        'Label14_0
        '
        Me.Label14_0.AutoSize = True
        Me.Label14_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14_0.Location = New System.Drawing.Point(56, 8)
        Me.Label14_0.Name = "Label14_0"
        Me.Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14_0.Size = New System.Drawing.Size(81, 13)
        Me.Label14_0.TabIndex = 831
        Me.Label14_0.Text = "Extra Opcode 1"
        Me.Label14_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_24
        '
        Me.Label1_24.AutoSize = True
        Me.Label1_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_24.Location = New System.Drawing.Point(5, 12)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_24.Size = New System.Drawing.Size(21, 13)
        Me.Label1_24.TabIndex = 666
        Me.Label1_24.Text = "Off"
        '
        'Label1_23
        '
        Me.Label1_23.AutoSize = True
        Me.Label1_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_23.Location = New System.Drawing.Point(5, 30)
        Me.Label1_23.Name = "Label1_23"
        Me.Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_23.Size = New System.Drawing.Size(82, 13)
        Me.Label1_23.TabIndex = 665
        Me.Label1_23.Text = "OPC_SW_REQ"
        '
        'Label1_26
        '
        Me.Label1_26.AutoSize = True
        Me.Label1_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_26.Location = New System.Drawing.Point(5, 43)
        Me.Label1_26.Name = "Label1_26"
        Me.Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_26.Size = New System.Drawing.Size(81, 13)
        Me.Label1_26.TabIndex = 664
        Me.Label1_26.Text = "OPC_SW_REP"
        '
        'Label1_25
        '
        Me.Label1_25.AutoSize = True
        Me.Label1_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_25.Location = New System.Drawing.Point(5, 64)
        Me.Label1_25.Name = "Label1_25"
        Me.Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_25.Size = New System.Drawing.Size(53, 13)
        Me.Label1_25.TabIndex = 663
        Me.Label1_25.Text = "Contact 1"
        '
        'Label1_32
        '
        Me.Label1_32.AutoSize = True
        Me.Label1_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_32.Location = New System.Drawing.Point(5, 76)
        Me.Label1_32.Name = "Label1_32"
        Me.Label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_32.Size = New System.Drawing.Size(53, 13)
        Me.Label1_32.TabIndex = 662
        Me.Label1_32.Text = "Contact 2"
        '
        'Label2_5
        '
        Me.Label2_5.AutoSize = True
        Me.Label2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_5.ForeColor = System.Drawing.Color.Red
        Me.Label2_5.Location = New System.Drawing.Point(8, 155)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_5.Size = New System.Drawing.Size(48, 13)
        Me.Label2_5.TabIndex = 661
        Me.Label2_5.Text = "<ARG2>"
        '
        'Label2_4
        '
        Me.Label2_4.AutoSize = True
        Me.Label2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_4.ForeColor = System.Drawing.Color.Red
        Me.Label2_4.Location = New System.Drawing.Point(7, 135)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_4.Size = New System.Drawing.Size(48, 13)
        Me.Label2_4.TabIndex = 660
        Me.Label2_4.Text = "<ARG1>"
        '
        'Label2_3
        '
        Me.Label2_3.AutoSize = True
        Me.Label2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_3.ForeColor = System.Drawing.Color.Red
        Me.Label2_3.Location = New System.Drawing.Point(7, 117)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_3.Size = New System.Drawing.Size(41, 13)
        Me.Label2_3.TabIndex = 659
        Me.Label2_3.Text = "<OPC>"
        '
        'Label2_13
        '
        Me.Label2_13.AutoSize = True
        Me.Label2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2_13.Location = New System.Drawing.Point(7, 96)
        Me.Label2_13.Name = "Label2_13"
        Me.Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_13.Size = New System.Drawing.Size(45, 13)
        Me.Label2_13.TabIndex = 658
        Me.Label2_13.Text = "Address"
        '
        'Check2_1
        '
        Me.Check2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Check2_1.Checked = True
        Me.Check2_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_1.Enabled = False
        Me.Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_1.Location = New System.Drawing.Point(69, 134)
        Me.Check2_1.Name = "Check2_1"
        Me.Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_1.Size = New System.Drawing.Size(12, 17)
        Me.Check2_1.TabIndex = 413
        Me.Check2_1.UseVisualStyleBackColor = False
        '
        'Check2_0
        '
        Me.Check2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Check2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_0.Enabled = False
        Me.Check2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_0.Location = New System.Drawing.Point(11, 134)
        Me.Check2_0.Name = "Check2_0"
        Me.Check2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_0.Size = New System.Drawing.Size(12, 17)
        Me.Check2_0.TabIndex = 412
        Me.Check2_0.UseVisualStyleBackColor = False
        '
        'VScroll1
        '
        Me.VScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.LargeChange = 1
        Me.VScroll1.Location = New System.Drawing.Point(80, 264)
        Me.VScroll1.Maximum = 15
        Me.VScroll1.Minimum = 1
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(17, 19)
        Me.VScroll1.TabIndex = 375
        Me.VScroll1.TabStop = True
        Me.VScroll1.Value = 15
        '
        'BlinkRate
        '
        Me.BlinkRate.AcceptsReturn = True
        Me.BlinkRate.BackColor = System.Drawing.SystemColors.Window
        Me.BlinkRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BlinkRate.Enabled = False
        Me.BlinkRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BlinkRate.Location = New System.Drawing.Point(60, 264)
        Me.BlinkRate.MaxLength = 0
        Me.BlinkRate.Name = "BlinkRate"
        Me.BlinkRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BlinkRate.Size = New System.Drawing.Size(20, 20)
        Me.BlinkRate.TabIndex = 340
        Me.BlinkRate.Text = "0"
        Me.BlinkRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1_22
        '
        Me.Label1_22.AutoSize = True
        Me.Label1_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1_22.Location = New System.Drawing.Point(8, 248)
        Me.Label1_22.Name = "Label1_22"
        Me.Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_22.Size = New System.Drawing.Size(121, 13)
        Me.Label1_22.TabIndex = 1682
        Me.Label1_22.Text = "Block Display LocoView"
        '
        'Label1_18
        '
        Me.Label1_18.AutoSize = True
        Me.Label1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_18.Location = New System.Drawing.Point(8, 195)
        Me.Label1_18.Name = "Label1_18"
        Me.Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_18.Size = New System.Drawing.Size(68, 13)
        Me.Label1_18.TabIndex = 1032
        Me.Label1_18.Text = "Double Input"
        '
        'Label1_17
        '
        Me.Label1_17.AutoSize = True
        Me.Label1_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1_17.Location = New System.Drawing.Point(8, 16)
        Me.Label1_17.Name = "Label1_17"
        Me.Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_17.Size = New System.Drawing.Size(50, 13)
        Me.Label1_17.TabIndex = 1023
        Me.Label1_17.Text = "Not used"
        '
        'LabelBlockDelay
        '
        Me.LabelBlockDelay.AutoSize = True
        Me.LabelBlockDelay.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelBlockDelay.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBlockDelay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelBlockDelay.Location = New System.Drawing.Point(8, 76)
        Me.LabelBlockDelay.Name = "LabelBlockDelay"
        Me.LabelBlockDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBlockDelay.Size = New System.Drawing.Size(108, 13)
        Me.LabelBlockDelay.TabIndex = 822
        Me.LabelBlockDelay.Text = "Block Detector Delay"
        '
        'Label1_21
        '
        Me.Label1_21.AutoSize = True
        Me.Label1_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_21.Location = New System.Drawing.Point(120, 135)
        Me.Label1_21.Name = "Label1_21"
        Me.Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_21.Size = New System.Drawing.Size(32, 13)
        Me.Label1_21.TabIndex = 705
        Me.Label1_21.Text = "Code"
        '
        'Label1_20
        '
        Me.Label1_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_20.Location = New System.Drawing.Point(81, 135)
        Me.Label1_20.Name = "Label1_20"
        Me.Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_20.Size = New System.Drawing.Size(42, 13)
        Me.Label1_20.TabIndex = 704
        Me.Label1_20.Text = "Indirect"
        Me.Label1_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_16
        '
        Me.Label1_16.AutoSize = True
        Me.Label1_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_16.Location = New System.Drawing.Point(8, 180)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_16.Size = New System.Drawing.Size(131, 13)
        Me.Label1_16.TabIndex = 475
        Me.Label1_16.Text = "Contact 2 Point Feedback"
        '
        'Label1_15
        '
        Me.Label1_15.AutoSize = True
        Me.Label1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_15.Location = New System.Drawing.Point(8, 167)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_15.Size = New System.Drawing.Size(131, 13)
        Me.Label1_15.TabIndex = 474
        Me.Label1_15.Text = "Contact 1 Point Feedback"
        '
        'Label1_14
        '
        Me.Label1_14.AutoSize = True
        Me.Label1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_14.Location = New System.Drawing.Point(8, 154)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_14.Size = New System.Drawing.Size(114, 13)
        Me.Label1_14.TabIndex = 429
        Me.Label1_14.Text = "Switch Point feedback"
        '
        'Label1_19
        '
        Me.Label1_19.AutoSize = True
        Me.Label1_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_19.Location = New System.Drawing.Point(24, 136)
        Me.Label1_19.Name = "Label1_19"
        Me.Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_19.Size = New System.Drawing.Size(35, 13)
        Me.Label1_19.TabIndex = 411
        Me.Label1_19.Text = "Direct"
        '
        'Label1_13
        '
        Me.Label1_13.AutoSize = True
        Me.Label1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_13.Location = New System.Drawing.Point(8, 398)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_13.Size = New System.Drawing.Size(70, 13)
        Me.Label1_13.TabIndex = 407
        Me.Label1_13.Text = "2 Hard Reset"
        '
        'Label1_11
        '
        Me.Label1_11.AutoSize = True
        Me.Label1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_11.Location = New System.Drawing.Point(8, 385)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_11.Size = New System.Drawing.Size(66, 13)
        Me.Label1_11.TabIndex = 406
        Me.Label1_11.Text = "2 Soft Reset"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1_1.Location = New System.Drawing.Point(8, 60)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_1.Size = New System.Drawing.Size(136, 13)
        Me.Label1_1.TabIndex = 359
        Me.Label1_1.Text = "Block Detector Active High"
        '
        'Label1_0
        '
        Me.Label1_0.AutoSize = True
        Me.Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1_0.Location = New System.Drawing.Point(8, 47)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_0.Size = New System.Drawing.Size(134, 13)
        Me.Label1_0.TabIndex = 358
        Me.Label1_0.Text = "Block Detector Active Low"
        '
        'Label4wayPort
        '
        Me.Label4wayPort.AutoSize = True
        Me.Label4wayPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4wayPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4wayPort.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4wayPort.Location = New System.Drawing.Point(8, 340)
        Me.Label4wayPort.Name = "Label4wayPort"
        Me.Label4wayPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4wayPort.Size = New System.Drawing.Size(60, 13)
        Me.Label4wayPort.TabIndex = 357
        Me.Label4wayPort.Text = "4 Way Port"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(102, 267)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 341
        Me.Label4.Text = "Rate"
        '
        'Label3_2
        '
        Me.Label3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3_2.Location = New System.Drawing.Point(8, 267)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_2.Size = New System.Drawing.Size(73, 17)
        Me.Label3_2.TabIndex = 339
        Me.Label3_2.Text = "Blinking"
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = True
        Me.Label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_9.Location = New System.Drawing.Point(8, 325)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_9.Size = New System.Drawing.Size(36, 13)
        Me.Label1_9.TabIndex = 295
        Me.Label1_9.Text = "2 - Off"
        '
        'Label1_8
        '
        Me.Label1_8.AutoSize = True
        Me.Label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_8.Location = New System.Drawing.Point(8, 312)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_8.Size = New System.Drawing.Size(36, 13)
        Me.Label1_8.TabIndex = 294
        Me.Label1_8.Text = "2 - On"
        '
        'Label3_1
        '
        Me.Label3_1.AutoSize = True
        Me.Label3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3_1.Location = New System.Drawing.Point(80, 376)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_1.Size = New System.Drawing.Size(73, 13)
        Me.Label3_1.TabIndex = 261
        Me.Label3_1.Text = "Pulse Contact"
        '
        'Label1_10
        '
        Me.Label1_10.AutoSize = True
        Me.Label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_10.Location = New System.Drawing.Point(8, 357)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_10.Size = New System.Drawing.Size(66, 13)
        Me.Label1_10.TabIndex = 260
        Me.Label1_10.Text = "1 Soft Reset"
        '
        'Label1_12
        '
        Me.Label1_12.AutoSize = True
        Me.Label1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_12.Location = New System.Drawing.Point(8, 372)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_12.Size = New System.Drawing.Size(70, 13)
        Me.Label1_12.TabIndex = 259
        Me.Label1_12.Text = "1 Hard Reset"
        '
        'Label3_0
        '
        Me.Label3_0.AutoSize = True
        Me.Label3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3_0.Location = New System.Drawing.Point(80, 306)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_0.Size = New System.Drawing.Size(72, 13)
        Me.Label3_0.TabIndex = 258
        Me.Label3_0.Text = "Fixed Contact"
        '
        'Label1_7
        '
        Me.Label1_7.AutoSize = True
        Me.Label1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_7.Location = New System.Drawing.Point(8, 299)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_7.Size = New System.Drawing.Size(36, 13)
        Me.Label1_7.TabIndex = 256
        Me.Label1_7.Text = "1 - Off"
        '
        'Label2_19
        '
        Me.Label2_19.AutoSize = True
        Me.Label2_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2_19.Location = New System.Drawing.Point(8, 518)
        Me.Label2_19.Name = "Label2_19"
        Me.Label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_19.Size = New System.Drawing.Size(32, 13)
        Me.Label2_19.TabIndex = 184
        Me.Label2_19.Text = "Write"
        '
        'Label2_20
        '
        Me.Label2_20.AutoSize = True
        Me.Label2_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2_20.Location = New System.Drawing.Point(8, 498)
        Me.Label2_20.Name = "Label2_20"
        Me.Label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_20.Size = New System.Drawing.Size(33, 13)
        Me.Label2_20.TabIndex = 183
        Me.Label2_20.Text = "Read"
        '
        'Label2_2
        '
        Me.Label2_2.AutoSize = True
        Me.Label2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_2.ForeColor = System.Drawing.Color.Red
        Me.Label2_2.Location = New System.Drawing.Point(8, 477)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_2.Size = New System.Drawing.Size(43, 13)
        Me.Label2_2.TabIndex = 126
        Me.Label2_2.Text = "Value-2"
        '
        'Label2_1
        '
        Me.Label2_1.AutoSize = True
        Me.Label2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_1.ForeColor = System.Drawing.Color.Red
        Me.Label2_1.Location = New System.Drawing.Point(8, 458)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_1.Size = New System.Drawing.Size(43, 13)
        Me.Label2_1.TabIndex = 125
        Me.Label2_1.Text = "Value-1"
        '
        'Label2_0
        '
        Me.Label2_0.AutoSize = True
        Me.Label2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_0.ForeColor = System.Drawing.Color.Red
        Me.Label2_0.Location = New System.Drawing.Point(8, 438)
        Me.Label2_0.Name = "Label2_0"
        Me.Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_0.Size = New System.Drawing.Size(69, 13)
        Me.Label2_0.TabIndex = 124
        Me.Label2_0.Text = "Configuration"
        '
        'Label2_16
        '
        Me.Label2_16.AutoSize = True
        Me.Label2_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2_16.Location = New System.Drawing.Point(8, 418)
        Me.Label2_16.Name = "Label2_16"
        Me.Label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_16.Size = New System.Drawing.Size(45, 13)
        Me.Label2_16.TabIndex = 108
        Me.Label2_16.Text = "Address"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_2.Location = New System.Drawing.Point(8, 91)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_2.Size = New System.Drawing.Size(75, 13)
        Me.Label1_2.TabIndex = 107
        Me.Label1_2.Text = "Toggle Switch"
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_3.Location = New System.Drawing.Point(8, 106)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_3.Size = New System.Drawing.Size(121, 13)
        Me.Label1_3.TabIndex = 106
        Me.Label1_3.Text = "Push Button Active Low"
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = True
        Me.Label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_4.Location = New System.Drawing.Point(8, 121)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_4.Size = New System.Drawing.Size(123, 13)
        Me.Label1_4.TabIndex = 105
        Me.Label1_4.Text = "Push Button Active High"
        '
        'Label2_14
        '
        Me.Label2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2_14.Location = New System.Drawing.Point(8, 33)
        Me.Label2_14.Name = "Label2_14"
        Me.Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_14.Size = New System.Drawing.Size(65, 13)
        Me.Label2_14.TabIndex = 104
        Me.Label2_14.Text = "Input"
        '
        'Label2_15
        '
        Me.Label2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2_15.Location = New System.Drawing.Point(8, 219)
        Me.Label2_15.Name = "Label2_15"
        Me.Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_15.Size = New System.Drawing.Size(65, 13)
        Me.Label2_15.TabIndex = 103
        Me.Label2_15.Text = "Output"
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = True
        Me.Label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1_5.Location = New System.Drawing.Point(8, 235)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_5.Size = New System.Drawing.Size(92, 13)
        Me.Label1_5.TabIndex = 102
        Me.Label1_5.Text = "Block Occupancy"
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = True
        Me.Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1_6.Location = New System.Drawing.Point(8, 286)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_6.Size = New System.Drawing.Size(36, 13)
        Me.Label1_6.TabIndex = 101
        Me.Label1_6.Text = "1 - On"
        '
        'Timer7
        '
        Me.Timer7.Interval = 150
        '
        'Timer8
        '
        Me.Timer8.Interval = 5000
        '
        'frmPort_15
        '
        Me.frmPort_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmPort_15.Controls.Add(Me.RCD2_15)
        Me.frmPort_15.Controls.Add(Me.TrainAdres_15)
        Me.frmPort_15.Controls.Add(Me.Extra2A_15)
        Me.frmPort_15.Controls.Add(Me.BlockDelay_15)
        Me.frmPort_15.Controls.Add(Me.Feedback_15)
        Me.frmPort_15.Controls.Add(Me.Extra1A_15)
        Me.frmPort_15.Controls.Add(Me.Extra1B_15)
        Me.frmPort_15.Controls.Add(Me.Testbutton2_15)
        Me.frmPort_15.Controls.Add(Me.Option15_16)
        Me.frmPort_15.Controls.Add(Me.Option15_15)
        Me.frmPort_15.Controls.Add(Me.Option15_14)
        Me.frmPort_15.Controls.Add(Me.PulsCode_15)
        Me.frmPort_15.Controls.Add(Me.Option15_13)
        Me.frmPort_15.Controls.Add(Me.Option15_12)
        Me.frmPort_15.Controls.Add(Me.Option15_1)
        Me.frmPort_15.Controls.Add(Me.Multi_15)
        Me.frmPort_15.Controls.Add(Me.Blink_15)
        Me.frmPort_15.Controls.Add(Me.Option15_9)
        Me.frmPort_15.Controls.Add(Me.Option15_8)
        Me.frmPort_15.Controls.Add(Me.Option15_11)
        Me.frmPort_15.Controls.Add(Me.Option15_10)
        Me.frmPort_15.Controls.Add(Me.Option15_7)
        Me.frmPort_15.Controls.Add(Me.Option15_17)
        Me.frmPort_15.Controls.Add(Me.SingleWrite_15)
        Me.frmPort_15.Controls.Add(Me.SingleRead_15)
        Me.frmPort_15.Controls.Add(Me.txtSV_47)
        Me.frmPort_15.Controls.Add(Me.txtSV_46)
        Me.frmPort_15.Controls.Add(Me.txtSV_45)
        Me.frmPort_15.Controls.Add(Me.Addres1_15)
        Me.frmPort_15.Controls.Add(Me.Option15_6)
        Me.frmPort_15.Controls.Add(Me.Option15_5)
        Me.frmPort_15.Controls.Add(Me.Option15_4)
        Me.frmPort_15.Controls.Add(Me.Option15_3)
        Me.frmPort_15.Controls.Add(Me.Option15_2)
        Me.frmPort_15.Controls.Add(Me.Option15_0)
        Me.frmPort_15.Controls.Add(Me.LabelSimple1_15)
        Me.frmPort_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPort_15.Location = New System.Drawing.Point(497, 24)
        Me.frmPort_15.Name = "frmPort_15"
        Me.frmPort_15.Padding = New System.Windows.Forms.Padding(0)
        Me.frmPort_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPort_15.Size = New System.Drawing.Size(35, 539)
        Me.frmPort_15.TabIndex = 15
        Me.frmPort_15.TabStop = False
        Me.frmPort_15.Text = "15"
        '
        'RCD2_15
        '
        Me.RCD2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RCD2_15.Controls.Add(Me.TrainInf_15)
        Me.RCD2_15.Controls.Add(Me.DIR_15)
        Me.RCD2_15.Controls.Add(Me.RCDbox_22)
        Me.RCD2_15.Controls.Add(Me.RCDbox_23)
        Me.RCD2_15.Controls.Add(Me.RCDbox_24)
        Me.RCD2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RCD2_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RCD2_15.Location = New System.Drawing.Point(2, 92)
        Me.RCD2_15.Name = "RCD2_15"
        Me.RCD2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCD2_15.Size = New System.Drawing.Size(30, 125)
        Me.RCD2_15.TabIndex = 1760
        Me.RCD2_15.Visible = False
        '
        'TrainInf_15
        '
        Me.TrainInf_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TrainInf_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrainInf_15.Enabled = False
        Me.TrainInf_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TrainInf_15.Location = New System.Drawing.Point(8, 34)
        Me.TrainInf_15.Name = "TrainInf_15"
        Me.TrainInf_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrainInf_15.Size = New System.Drawing.Size(17, 17)
        Me.TrainInf_15.TabIndex = 1765
        Me.TrainInf_15.UseVisualStyleBackColor = False
        '
        'DIR_15
        '
        Me.DIR_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DIR_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.DIR_15.Enabled = False
        Me.DIR_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DIR_15.Location = New System.Drawing.Point(8, 57)
        Me.DIR_15.Name = "DIR_15"
        Me.DIR_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DIR_15.Size = New System.Drawing.Size(17, 17)
        Me.DIR_15.TabIndex = 1764
        Me.DIR_15.Text = "Check1"
        Me.DIR_15.UseVisualStyleBackColor = False
        '
        'RCDbox_22
        '
        Me.RCDbox_22.AcceptsReturn = True
        Me.RCDbox_22.BackColor = System.Drawing.SystemColors.Window
        Me.RCDbox_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RCDbox_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RCDbox_22.Location = New System.Drawing.Point(3, 14)
        Me.RCDbox_22.MaxLength = 0
        Me.RCDbox_22.Name = "RCDbox_22"
        Me.RCDbox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCDbox_22.Size = New System.Drawing.Size(25, 20)
        Me.RCDbox_22.TabIndex = 1763
        Me.RCDbox_22.Text = "0"
        Me.RCDbox_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RCDbox_22.Visible = False
        '
        'RCDbox_23
        '
        Me.RCDbox_23.AcceptsReturn = True
        Me.RCDbox_23.BackColor = System.Drawing.SystemColors.Window
        Me.RCDbox_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RCDbox_23.Enabled = False
        Me.RCDbox_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RCDbox_23.Location = New System.Drawing.Point(3, 78)
        Me.RCDbox_23.MaxLength = 0
        Me.RCDbox_23.Name = "RCDbox_23"
        Me.RCDbox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCDbox_23.Size = New System.Drawing.Size(25, 20)
        Me.RCDbox_23.TabIndex = 1762
        Me.RCDbox_23.Text = "0"
        Me.RCDbox_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RCDbox_24
        '
        Me.RCDbox_24.AcceptsReturn = True
        Me.RCDbox_24.BackColor = System.Drawing.SystemColors.Window
        Me.RCDbox_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RCDbox_24.Enabled = False
        Me.RCDbox_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RCDbox_24.Location = New System.Drawing.Point(3, 105)
        Me.RCDbox_24.MaxLength = 0
        Me.RCDbox_24.Name = "RCDbox_24"
        Me.RCDbox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCDbox_24.Size = New System.Drawing.Size(25, 20)
        Me.RCDbox_24.TabIndex = 1761
        Me.RCDbox_24.Text = "0"
        Me.RCDbox_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrainAdres_15
        '
        Me.TrainAdres_15.AcceptsReturn = True
        Me.TrainAdres_15.BackColor = System.Drawing.Color.Yellow
        Me.TrainAdres_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TrainAdres_15.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TrainAdres_15.Location = New System.Drawing.Point(2, 28)
        Me.TrainAdres_15.MaxLength = 0
        Me.TrainAdres_15.Name = "TrainAdres_15"
        Me.TrainAdres_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrainAdres_15.Size = New System.Drawing.Size(30, 20)
        Me.TrainAdres_15.TabIndex = 1109
        Me.TrainAdres_15.Text = "0"
        Me.TrainAdres_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TrainAdres_15.Visible = False
        '
        'Extra2A_15
        '
        Me.Extra2A_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Extra2A_15.Controls.Add(Me.Option20_44)
        Me.Extra2A_15.Controls.Add(Me.Frame5_30)
        Me.Extra2A_15.Controls.Add(Me.Option20_43)
        Me.Extra2A_15.Controls.Add(Me.Option20_42)
        Me.Extra2A_15.Controls.Add(Me.Addres3_15)
        Me.Extra2A_15.Controls.Add(Me.txtSV_170)
        Me.Extra2A_15.Controls.Add(Me.txtSV_171)
        Me.Extra2A_15.Controls.Add(Me.txtSV_172)
        Me.Extra2A_15.Controls.Add(Me.LabelSimple3_15)
        Me.Extra2A_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Extra2A_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Extra2A_15.Location = New System.Drawing.Point(0, 16)
        Me.Extra2A_15.Name = "Extra2A_15"
        Me.Extra2A_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Extra2A_15.Size = New System.Drawing.Size(32, 198)
        Me.Extra2A_15.TabIndex = 999
        Me.Extra2A_15.Visible = False
        '
        'Option20_44
        '
        Me.Option20_44.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Option20_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option20_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option20_44.Location = New System.Drawing.Point(0, 0)
        Me.Option20_44.Name = "Option20_44"
        Me.Option20_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option20_44.Size = New System.Drawing.Size(17, 13)
        Me.Option20_44.TabIndex = 1010
        Me.Option20_44.Text = "Option18"
        Me.Option20_44.UseVisualStyleBackColor = False
        Me.Option20_44.Visible = False
        '
        'Frame5_30
        '
        Me.Frame5_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame5_30.Controls.Add(Me.Option19_44)
        Me.Frame5_30.Controls.Add(Me.Option19_43)
        Me.Frame5_30.Controls.Add(Me.Option19_42)
        Me.Frame5_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5_30.Location = New System.Drawing.Point(5, 2)
        Me.Frame5_30.Name = "Frame5_30"
        Me.Frame5_30.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5_30.Size = New System.Drawing.Size(23, 57)
        Me.Frame5_30.TabIndex = 1006
        Me.Frame5_30.TabStop = False
        '
        'Option19_44
        '
        Me.Option19_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option19_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option19_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option19_44.Location = New System.Drawing.Point(4, 40)
        Me.Option19_44.Name = "Option19_44"
        Me.Option19_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option19_44.Size = New System.Drawing.Size(12, 13)
        Me.Option19_44.TabIndex = 1009
        Me.Option19_44.UseVisualStyleBackColor = False
        '
        'Option19_43
        '
        Me.Option19_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option19_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option19_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option19_43.Location = New System.Drawing.Point(4, 27)
        Me.Option19_43.Name = "Option19_43"
        Me.Option19_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option19_43.Size = New System.Drawing.Size(12, 13)
        Me.Option19_43.TabIndex = 1008
        Me.Option19_43.UseVisualStyleBackColor = False
        '
        'Option19_42
        '
        Me.Option19_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option19_42.Checked = True
        Me.Option19_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option19_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option19_42.Location = New System.Drawing.Point(4, 8)
        Me.Option19_42.Name = "Option19_42"
        Me.Option19_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option19_42.Size = New System.Drawing.Size(12, 17)
        Me.Option19_42.TabIndex = 1007
        Me.Option19_42.TabStop = True
        Me.Option19_42.UseVisualStyleBackColor = False
        '
        'Option20_43
        '
        Me.Option20_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option20_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option20_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option20_43.Location = New System.Drawing.Point(8, 76)
        Me.Option20_43.Name = "Option20_43"
        Me.Option20_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option20_43.Size = New System.Drawing.Size(17, 13)
        Me.Option20_43.TabIndex = 1005
        Me.Option20_43.Text = "Option18"
        Me.Option20_43.UseVisualStyleBackColor = False
        '
        'Option20_42
        '
        Me.Option20_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option20_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option20_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option20_42.Location = New System.Drawing.Point(8, 63)
        Me.Option20_42.Name = "Option20_42"
        Me.Option20_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option20_42.Size = New System.Drawing.Size(17, 13)
        Me.Option20_42.TabIndex = 1004
        Me.Option20_42.Text = "Option18"
        Me.Option20_42.UseVisualStyleBackColor = False
        '
        'Addres3_15
        '
        Me.Addres3_15.AcceptsReturn = True
        Me.Addres3_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Addres3_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Addres3_15.Enabled = False
        Me.Addres3_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Addres3_15.Location = New System.Drawing.Point(1, 93)
        Me.Addres3_15.MaxLength = 4
        Me.Addres3_15.Name = "Addres3_15"
        Me.Addres3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Addres3_15.Size = New System.Drawing.Size(30, 20)
        Me.Addres3_15.TabIndex = 1003
        Me.Addres3_15.Text = "1"
        Me.Addres3_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelSimple3_15
        '
        Me.LabelSimple3_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabelSimple3_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSimple3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSimple3_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSimple3_15.Location = New System.Drawing.Point(7, 133)
        Me.LabelSimple3_15.Name = "LabelSimple3_15"
        Me.LabelSimple3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSimple3_15.Size = New System.Drawing.Size(19, 19)
        Me.LabelSimple3_15.TabIndex = 1084
        '
        'BlockDelay_15
        '
        Me.BlockDelay_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BlockDelay_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.BlockDelay_15.Enabled = False
        Me.BlockDelay_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlockDelay_15.Location = New System.Drawing.Point(8, 74)
        Me.BlockDelay_15.Name = "BlockDelay_15"
        Me.BlockDelay_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BlockDelay_15.Size = New System.Drawing.Size(17, 17)
        Me.BlockDelay_15.TabIndex = 820
        Me.BlockDelay_15.Text = "Check1"
        Me.BlockDelay_15.UseVisualStyleBackColor = False
        '
        'Feedback_15
        '
        Me.Feedback_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Feedback_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Feedback_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Feedback_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Feedback_15.Location = New System.Drawing.Point(9, 33)
        Me.Feedback_15.Name = "Feedback_15"
        Me.Feedback_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Feedback_15.Size = New System.Drawing.Size(13, 13)
        Me.Feedback_15.TabIndex = 803
        Me.Feedback_15.TabStop = False
        Me.Feedback_15.Visible = False
        '
        'Extra1A_15
        '
        Me.Extra1A_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Extra1A_15.Controls.Add(Me.Option18_44)
        Me.Extra1A_15.Controls.Add(Me.txtSV_95)
        Me.Extra1A_15.Controls.Add(Me.txtSV_94)
        Me.Extra1A_15.Controls.Add(Me.txtSV_93)
        Me.Extra1A_15.Controls.Add(Me.Addres2_15)
        Me.Extra1A_15.Controls.Add(Me.Option18_42)
        Me.Extra1A_15.Controls.Add(Me.Option18_43)
        Me.Extra1A_15.Controls.Add(Me.Frame5_14)
        Me.Extra1A_15.Controls.Add(Me.LabelSimple2_15)
        Me.Extra1A_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Extra1A_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Extra1A_15.Location = New System.Drawing.Point(1, 179)
        Me.Extra1A_15.Name = "Extra1A_15"
        Me.Extra1A_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Extra1A_15.Size = New System.Drawing.Size(33, 198)
        Me.Extra1A_15.TabIndex = 620
        Me.Extra1A_15.Visible = False
        '
        'Option18_44
        '
        Me.Option18_44.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Option18_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option18_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18_44.Location = New System.Drawing.Point(0, 0)
        Me.Option18_44.Name = "Option18_44"
        Me.Option18_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18_44.Size = New System.Drawing.Size(17, 13)
        Me.Option18_44.TabIndex = 680
        Me.Option18_44.UseVisualStyleBackColor = False
        Me.Option18_44.Visible = False
        '
        'Addres2_15
        '
        Me.Addres2_15.AcceptsReturn = True
        Me.Addres2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Addres2_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Addres2_15.Enabled = False
        Me.Addres2_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Addres2_15.Location = New System.Drawing.Point(1, 93)
        Me.Addres2_15.MaxLength = 4
        Me.Addres2_15.Name = "Addres2_15"
        Me.Addres2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Addres2_15.Size = New System.Drawing.Size(30, 20)
        Me.Addres2_15.TabIndex = 627
        Me.Addres2_15.Text = "1"
        Me.Addres2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Option18_42
        '
        Me.Option18_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option18_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option18_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18_42.Location = New System.Drawing.Point(8, 63)
        Me.Option18_42.Name = "Option18_42"
        Me.Option18_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18_42.Size = New System.Drawing.Size(17, 13)
        Me.Option18_42.TabIndex = 626
        Me.Option18_42.UseVisualStyleBackColor = False
        '
        'Option18_43
        '
        Me.Option18_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option18_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option18_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18_43.Location = New System.Drawing.Point(8, 76)
        Me.Option18_43.Name = "Option18_43"
        Me.Option18_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18_43.Size = New System.Drawing.Size(17, 13)
        Me.Option18_43.TabIndex = 625
        Me.Option18_43.UseVisualStyleBackColor = False
        '
        'Frame5_14
        '
        Me.Frame5_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame5_14.Controls.Add(Me.Option17_42)
        Me.Frame5_14.Controls.Add(Me.Option17_43)
        Me.Frame5_14.Controls.Add(Me.Option17_44)
        Me.Frame5_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5_14.Location = New System.Drawing.Point(5, 2)
        Me.Frame5_14.Name = "Frame5_14"
        Me.Frame5_14.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5_14.Size = New System.Drawing.Size(23, 57)
        Me.Frame5_14.TabIndex = 621
        Me.Frame5_14.TabStop = False
        '
        'Option17_42
        '
        Me.Option17_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option17_42.Checked = True
        Me.Option17_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option17_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option17_42.Location = New System.Drawing.Point(4, 8)
        Me.Option17_42.Name = "Option17_42"
        Me.Option17_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option17_42.Size = New System.Drawing.Size(11, 17)
        Me.Option17_42.TabIndex = 624
        Me.Option17_42.TabStop = True
        Me.Option17_42.UseVisualStyleBackColor = False
        '
        'Option17_43
        '
        Me.Option17_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option17_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option17_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option17_43.Location = New System.Drawing.Point(4, 27)
        Me.Option17_43.Name = "Option17_43"
        Me.Option17_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option17_43.Size = New System.Drawing.Size(11, 13)
        Me.Option17_43.TabIndex = 623
        Me.Option17_43.UseVisualStyleBackColor = False
        '
        'Option17_44
        '
        Me.Option17_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option17_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option17_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option17_44.Location = New System.Drawing.Point(4, 40)
        Me.Option17_44.Name = "Option17_44"
        Me.Option17_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option17_44.Size = New System.Drawing.Size(11, 13)
        Me.Option17_44.TabIndex = 622
        Me.Option17_44.UseVisualStyleBackColor = False
        '
        'LabelSimple2_15
        '
        Me.LabelSimple2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabelSimple2_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSimple2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSimple2_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSimple2_15.Location = New System.Drawing.Point(7, 133)
        Me.LabelSimple2_15.Name = "LabelSimple2_15"
        Me.LabelSimple2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSimple2_15.Size = New System.Drawing.Size(19, 19)
        Me.LabelSimple2_15.TabIndex = 1069
        '
        'Extra1B_15
        '
        Me.Extra1B_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Extra1B_15.Controls.Add(Me.Label5_15)
        Me.Extra1B_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Extra1B_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Extra1B_15.Location = New System.Drawing.Point(1, 179)
        Me.Extra1B_15.Name = "Extra1B_15"
        Me.Extra1B_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Extra1B_15.Size = New System.Drawing.Size(32, 198)
        Me.Extra1B_15.TabIndex = 656
        Me.Extra1B_15.Visible = False
        '
        'Label5_15
        '
        Me.Label5_15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label5_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5_15.Location = New System.Drawing.Point(8, 40)
        Me.Label5_15.Name = "Label5_15"
        Me.Label5_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5_15.Size = New System.Drawing.Size(17, 25)
        Me.Label5_15.TabIndex = 683
        Me.Label5_15.Text = "X"
        '
        'Testbutton2_15
        '
        Me.Testbutton2_15.BackColor = System.Drawing.SystemColors.Control
        Me.Testbutton2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Testbutton2_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Testbutton2_15.Location = New System.Drawing.Point(1, 213)
        Me.Testbutton2_15.Name = "Testbutton2_15"
        Me.Testbutton2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testbutton2_15.Size = New System.Drawing.Size(34, 20)
        Me.Testbutton2_15.TabIndex = 787
        Me.Testbutton2_15.Text = "P"
        Me.Testbutton2_15.UseVisualStyleBackColor = False
        Me.Testbutton2_15.Visible = False
        '
        'Option15_16
        '
        Me.Option15_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option15_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15_16.Location = New System.Drawing.Point(8, 180)
        Me.Option15_16.Name = "Option15_16"
        Me.Option15_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15_16.Size = New System.Drawing.Size(17, 13)
        Me.Option15_16.TabIndex = 472
        Me.Option15_16.Text = "Option15"
        Me.Option15_16.UseVisualStyleBackColor = False
        '
        'Option15_15
        '
        Me.Option15_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option15_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15_15.Location = New System.Drawing.Point(8, 167)
        Me.Option15_15.Name = "Option15_15"
        Me.Option15_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15_15.Size = New System.Drawing.Size(17, 13)
        Me.Option15_15.TabIndex = 457
        Me.Option15_15.Text = "Option15"
        Me.Option15_15.UseVisualStyleBackColor = False
        '
        'Option15_14
        '
        Me.Option15_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option15_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15_14.Location = New System.Drawing.Point(8, 154)
        Me.Option15_14.Name = "Option15_14"
        Me.Option15_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15_14.Size = New System.Drawing.Size(17, 13)
        Me.Option15_14.TabIndex = 443
        Me.Option15_14.Text = "Option15"
        Me.Option15_14.UseVisualStyleBackColor = False
        '
        'PulsCode_15
        '
        Me.PulsCode_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PulsCode_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.PulsCode_15.Enabled = False
        Me.PulsCode_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PulsCode_15.Location = New System.Drawing.Point(8, 134)
        Me.PulsCode_15.Name = "PulsCode_15"
        Me.PulsCode_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulsCode_15.Size = New System.Drawing.Size(17, 17)
        Me.PulsCode_15.TabIndex = 414
        Me.PulsCode_15.Text = "Code"
        Me.PulsCode_15.UseVisualStyleBackColor = False
        '
        'Option15_13
        '
        Me.Option15_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option15_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15_13.Location = New System.Drawing.Point(8, 398)
        Me.Option15_13.Name = "Option15_13"
        Me.Option15_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15_13.Size = New System.Drawing.Size(17, 13)
        Me.Option15_13.TabIndex = 403
        Me.Option15_13.Text = "Option15"
        Me.Option15_13.UseVisualStyleBackColor = False
        '
        'Option15_12
        '
        Me.Option15_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option15_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15_12.Location = New System.Drawing.Point(8, 372)
        Me.Option15_12.Name = "Option15_12"
        Me.Option15_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15_12.Size = New System.Drawing.Size(17, 13)
        Me.Option15_12.TabIndex = 402
        Me.Option15_12.Text = "Option15"
        Me.Option15_12.UseVisualStyleBackColor = False
        '
        'Option15_1
        '
        Me.Option15_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Option15_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15_1.Location = New System.Drawing.Point(8, 60)
        Me.Option15_1.Name = "Option15_1"
        Me.Option15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15_1.Size = New System.Drawing.Size(17, 13)
        Me.Option15_1.TabIndex = 373
        Me.Option15_1.Text = "Option15"
        Me.Option15_1.UseVisualStyleBackColor = False
        '
        'Multi_15
        '
        Me.Multi_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Multi_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Multi_15.Enabled = False
        Me.Multi_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Multi_15.Location = New System.Drawing.Point(8, 338)
    End Sub
End Class
