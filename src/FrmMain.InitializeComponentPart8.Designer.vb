Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        SlotOnDisplay_5.Location = New System.Drawing.Point(35, 400)
        SlotOnDisplay_5.Name = "SlotOnDisplay_5"
        SlotOnDisplay_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        SlotOnDisplay_5.Size = New System.Drawing.Size(14, 13)
        SlotOnDisplay_5.TabIndex = 1405
        SlotOnDisplay_5.UseVisualStyleBackColor = False
        SlotOnDisplay_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        SlotOnDisplay_4.Cursor = System.Windows.Forms.Cursors.Default
        SlotOnDisplay_4.Enabled = False
        SlotOnDisplay_4.ForeColor = System.Drawing.SystemColors.ControlText
        SlotOnDisplay_4.Location = New System.Drawing.Point(35, 335)
        SlotOnDisplay_4.Name = "SlotOnDisplay_4"
        SlotOnDisplay_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        SlotOnDisplay_4.Size = New System.Drawing.Size(14, 13)
        SlotOnDisplay_4.TabIndex = 1404
        SlotOnDisplay_4.UseVisualStyleBackColor = False
        SlotOnDisplay_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        SlotOnDisplay_3.Cursor = System.Windows.Forms.Cursors.Default
        SlotOnDisplay_3.Enabled = False
        SlotOnDisplay_3.ForeColor = System.Drawing.SystemColors.ControlText
        SlotOnDisplay_3.Location = New System.Drawing.Point(35, 270)
        SlotOnDisplay_3.Name = "SlotOnDisplay_3"
        SlotOnDisplay_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        SlotOnDisplay_3.Size = New System.Drawing.Size(14, 13)
        SlotOnDisplay_3.TabIndex = 1403
        SlotOnDisplay_3.UseVisualStyleBackColor = False
        SlotOnDisplay_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        SlotOnDisplay_2.Cursor = System.Windows.Forms.Cursors.Default
        SlotOnDisplay_2.Enabled = False
        SlotOnDisplay_2.ForeColor = System.Drawing.SystemColors.ControlText
        SlotOnDisplay_2.Location = New System.Drawing.Point(35, 205)
        SlotOnDisplay_2.Name = "SlotOnDisplay_2"
        SlotOnDisplay_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        SlotOnDisplay_2.Size = New System.Drawing.Size(14, 13)
        SlotOnDisplay_2.TabIndex = 1402
        SlotOnDisplay_2.UseVisualStyleBackColor = False
        SlotStatusButton.BackColor = System.Drawing.SystemColors.Control
        SlotStatusButton.Cursor = System.Windows.Forms.Cursors.Default
        SlotStatusButton.ForeColor = System.Drawing.SystemColors.ControlText
        SlotStatusButton.Location = New System.Drawing.Point(4, 15)
        SlotStatusButton.Name = "SlotStatusButton"
        SlotStatusButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        SlotStatusButton.Size = New System.Drawing.Size(85, 34)
        SlotStatusButton.TabIndex = 1400
        SlotStatusButton.Text = "Refresh Slot Status"
        SlotStatusButton.UseVisualStyleBackColor = False
        TrainFrame_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TrainFrame_0.Controls.Add(TrainNummer_0)
        TrainFrame_0.Controls.Add(WriteTrainNr)
        TrainFrame_0.ForeColor = System.Drawing.SystemColors.ControlText
        TrainFrame_0.Location = New System.Drawing.Point(95, 16)
        TrainFrame_0.Name = "TrainFrame_0"
        TrainFrame_0.Padding = New System.Windows.Forms.Padding(0)
        TrainFrame_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        TrainFrame_0.Size = New System.Drawing.Size(155, 61)
        TrainFrame_0.TabIndex = 1397
        TrainFrame_0.TabStop = False
        TrainFrame_0.Text = "New/Select Train"
        TrainNummer_0.AcceptsReturn = True
        TrainNummer_0.BackColor = System.Drawing.SystemColors.Window
        TrainNummer_0.Cursor = System.Windows.Forms.Cursors.IBeam
        TrainNummer_0.ForeColor = System.Drawing.SystemColors.WindowText
        TrainNummer_0.Location = New System.Drawing.Point(24, 30)
        TrainNummer_0.MaxLength = 0
        TrainNummer_0.Name = "TrainNummer_0"
        TrainNummer_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        TrainNummer_0.Size = New System.Drawing.Size(46, 20)
        TrainNummer_0.TabIndex = 1399
        TrainNummer_0.Text = "3"
        TrainNummer_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        WriteTrainNr.BackColor = System.Drawing.SystemColors.Control
        WriteTrainNr.Cursor = System.Windows.Forms.Cursors.Default
        WriteTrainNr.ForeColor = System.Drawing.SystemColors.ControlText
        WriteTrainNr.Location = New System.Drawing.Point(88, 27)
        WriteTrainNr.Name = "WriteTrainNr"
        WriteTrainNr.RightToLeft = System.Windows.Forms.RightToLeft.No
        WriteTrainNr.Size = New System.Drawing.Size(25, 25)
        WriteTrainNr.TabIndex = 1398
        WriteTrainNr.Text = "W"
        WriteTrainNr.UseVisualStyleBackColor = False
        CLose_Renamed.BackColor = System.Drawing.SystemColors.Control
        CLose_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        CLose_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        CLose_Renamed.Location = New System.Drawing.Point(720, 16)
        CLose_Renamed.Name = "CLose_Renamed"
        CLose_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        CLose_Renamed.Size = New System.Drawing.Size(81, 25)
        CLose_Renamed.TabIndex = 1327
        CLose_Renamed.Text = "Exit"
        CLose_Renamed.UseVisualStyleBackColor = False
        GPcmd_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        GPcmd_1.Cursor = System.Windows.Forms.Cursors.Default
        GPcmd_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GPcmd_1.ForeColor = System.Drawing.SystemColors.ControlText
        GPcmd_1.Location = New System.Drawing.Point(620, 16)
        GPcmd_1.Name = "GPcmd_1"
        GPcmd_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        GPcmd_1.Size = New System.Drawing.Size(81, 25)
        GPcmd_1.TabIndex = 1326
        GPcmd_1.Text = "GO"
        GPcmd_1.UseVisualStyleBackColor = False
        GPcmd_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        GPcmd_0.Cursor = System.Windows.Forms.Cursors.Default
        GPcmd_0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GPcmd_0.ForeColor = System.Drawing.SystemColors.ControlText
        GPcmd_0.Location = New System.Drawing.Point(620, 48)
        GPcmd_0.Name = "GPcmd_0"
        GPcmd_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        GPcmd_0.Size = New System.Drawing.Size(81, 25)
        GPcmd_0.TabIndex = 1325
        GPcmd_0.Text = "STOP"
        GPcmd_0.UseVisualStyleBackColor = False
        TakeTrainNr_9.BackColor = System.Drawing.SystemColors.Control
        TakeTrainNr_9.Cursor = System.Windows.Forms.Cursors.Default
        TakeTrainNr_9.Enabled = False
        TakeTrainNr_9.ForeColor = System.Drawing.SystemColors.ControlText
        TakeTrainNr_9.Location = New System.Drawing.Point(214, 136)
        TakeTrainNr_9.Name = "TakeTrainNr_9"
        TakeTrainNr_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        TakeTrainNr_9.Size = New System.Drawing.Size(22, 22)
        TakeTrainNr_9.TabIndex = 1690
        TakeTrainNr_9.Text = "T"
        TakeTrainNr_9.UseVisualStyleBackColor = False
        TakeTrainNr_10.BackColor = System.Drawing.SystemColors.Control
        TakeTrainNr_10.Cursor = System.Windows.Forms.Cursors.Default
        TakeTrainNr_10.Enabled = False
        TakeTrainNr_10.ForeColor = System.Drawing.SystemColors.ControlText
        TakeTrainNr_10.Location = New System.Drawing.Point(214, 201)
        TakeTrainNr_10.Name = "TakeTrainNr_10"
        TakeTrainNr_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        TakeTrainNr_10.Size = New System.Drawing.Size(22, 22)
        TakeTrainNr_10.TabIndex = 1692
        TakeTrainNr_10.Text = "T"
        TakeTrainNr_10.UseVisualStyleBackColor = False
        TakeTrainNr_11.BackColor = System.Drawing.SystemColors.Control
        TakeTrainNr_11.Cursor = System.Windows.Forms.Cursors.Default
        TakeTrainNr_11.Enabled = False
        TakeTrainNr_11.ForeColor = System.Drawing.SystemColors.ControlText
        TakeTrainNr_11.Location = New System.Drawing.Point(214, 266)
        TakeTrainNr_11.Name = "TakeTrainNr_11"
        TakeTrainNr_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        TakeTrainNr_11.Size = New System.Drawing.Size(22, 22)
        TakeTrainNr_11.TabIndex = 1693
        TakeTrainNr_11.Text = "T"
        TakeTrainNr_11.UseVisualStyleBackColor = False
        TakeTrainNr_12.BackColor = System.Drawing.SystemColors.Control
        TakeTrainNr_12.Cursor = System.Windows.Forms.Cursors.Default
        TakeTrainNr_12.Enabled = False
        TakeTrainNr_12.ForeColor = System.Drawing.SystemColors.ControlText
        TakeTrainNr_12.Location = New System.Drawing.Point(214, 331)
        TakeTrainNr_12.Name = "TakeTrainNr_12"
        TakeTrainNr_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        TakeTrainNr_12.Size = New System.Drawing.Size(22, 22)
        TakeTrainNr_12.TabIndex = 1695
        TakeTrainNr_12.Text = "T"
        TakeTrainNr_12.UseVisualStyleBackColor = False
        TakeTrainNr_13.BackColor = System.Drawing.SystemColors.Control
        TakeTrainNr_13.Cursor = System.Windows.Forms.Cursors.Default
        TakeTrainNr_13.Enabled = False
        TakeTrainNr_13.ForeColor = System.Drawing.SystemColors.ControlText
        TakeTrainNr_13.Location = New System.Drawing.Point(214, 396)
        TakeTrainNr_13.Name = "TakeTrainNr_13"
        TakeTrainNr_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        TakeTrainNr_13.Size = New System.Drawing.Size(22, 22)
        TakeTrainNr_13.TabIndex = 1697
        TakeTrainNr_13.Text = "T"
        TakeTrainNr_13.UseVisualStyleBackColor = False
        TakeTrainNr_14.BackColor = System.Drawing.SystemColors.Control
        TakeTrainNr_14.Cursor = System.Windows.Forms.Cursors.Default
        TakeTrainNr_14.Enabled = False
        TakeTrainNr_14.ForeColor = System.Drawing.SystemColors.ControlText
        TakeTrainNr_14.Location = New System.Drawing.Point(214, 461)
        TakeTrainNr_14.Name = "TakeTrainNr_14"
        TakeTrainNr_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        TakeTrainNr_14.Size = New System.Drawing.Size(22, 22)
        TakeTrainNr_14.TabIndex = 1699
        TakeTrainNr_14.Text = "T"
        TakeTrainNr_14.UseVisualStyleBackColor = False
        TakeTrainNr_15.BackColor = System.Drawing.SystemColors.Control
        TakeTrainNr_15.Cursor = System.Windows.Forms.Cursors.Default
        TakeTrainNr_15.Enabled = False
        TakeTrainNr_15.ForeColor = System.Drawing.SystemColors.ControlText
        TakeTrainNr_15.Location = New System.Drawing.Point(214, 526)
        TakeTrainNr_15.Name = "TakeTrainNr_15"
        TakeTrainNr_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        TakeTrainNr_15.Size = New System.Drawing.Size(22, 22)
        TakeTrainNr_15.TabIndex = 1701
        TakeTrainNr_15.Text = "T"
        TakeTrainNr_15.UseVisualStyleBackColor = False
        TakeTrainNr_16.BackColor = System.Drawing.SystemColors.Control
        TakeTrainNr_16.Cursor = System.Windows.Forms.Cursors.Default
        TakeTrainNr_16.Enabled = False
        TakeTrainNr_16.ForeColor = System.Drawing.SystemColors.ControlText
        TakeTrainNr_16.Location = New System.Drawing.Point(214, 591)
        TakeTrainNr_16.Name = "TakeTrainNr_16"
        TakeTrainNr_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        TakeTrainNr_16.Size = New System.Drawing.Size(22, 22)
        TakeTrainNr_16.TabIndex = 1703
        TakeTrainNr_16.Text = "T"
        TakeTrainNr_16.UseVisualStyleBackColor = False
        CentralLabel_1.AutoSize = True
        CentralLabel_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CentralLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        CentralLabel_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CentralLabel_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CentralLabel_1.Location = New System.Drawing.Point(450, 24)
        CentralLabel_1.Name = "CentralLabel_1"
        CentralLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        CentralLabel_1.Size = New System.Drawing.Size(0, 16)
        CentralLabel_1.TabIndex = 1429
        CentralLabel_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        CentralLabel_0.AutoSize = True
        CentralLabel_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CentralLabel_0.Cursor = System.Windows.Forms.Cursors.Default
        CentralLabel_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CentralLabel_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CentralLabel_0.Location = New System.Drawing.Point(248, 16)
        CentralLabel_0.Name = "CentralLabel_0"
        CentralLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        CentralLabel_0.Size = New System.Drawing.Size(255, 25)
        CentralLabel_0.TabIndex = 1336
        CentralLabel_0.Text = "No Central or Unknown"
        frmMultiport.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        frmMultiport.Controls.Add(Frame8)
        frmMultiport.Controls.Add(Frame7)
        frmMultiport.Controls.Add(Frame6)
        frmMultiport.Controls.Add(MPckData_0)
        frmMultiport.Controls.Add(MPckMask_0)
        frmMultiport.Controls.Add(Frame4_16)
        frmMultiport.Controls.Add(Frame4_15)
        frmMultiport.Controls.Add(Frame4_14)
        frmMultiport.Controls.Add(Frame4_13)
        frmMultiport.Controls.Add(Frame4_12)
        frmMultiport.Controls.Add(Frame4_11)
        frmMultiport.Controls.Add(Frame4_10)
        frmMultiport.Controls.Add(Frame4_9)
        frmMultiport.Controls.Add(Frame4_8)
        frmMultiport.Controls.Add(Frame4_7)
        frmMultiport.Controls.Add(Frame4_6)
        frmMultiport.Controls.Add(Frame4_5)
        frmMultiport.Controls.Add(Frame4_4)
        frmMultiport.Controls.Add(Frame4_3)
        frmMultiport.Controls.Add(Frame4_2)
        frmMultiport.Controls.Add(Frame4_1)
        frmMultiport.Controls.Add(MPckData_16)
        frmMultiport.Controls.Add(MPckData_15)
        frmMultiport.Controls.Add(MPckData_14)
        frmMultiport.Controls.Add(MPckData_13)
        frmMultiport.Controls.Add(MPckData_12)
        frmMultiport.Controls.Add(MPckData_11)
        frmMultiport.Controls.Add(MPckData_10)
        frmMultiport.Controls.Add(MPckData_9)
        frmMultiport.Controls.Add(MPckData_8)
        frmMultiport.Controls.Add(MPckData_7)
        frmMultiport.Controls.Add(MPckData_6)
        frmMultiport.Controls.Add(MPckData_5)
        frmMultiport.Controls.Add(MPckData_4)
        frmMultiport.Controls.Add(MPckData_3)
        frmMultiport.Controls.Add(MPckData_2)
        frmMultiport.Controls.Add(MPckData_1)
        frmMultiport.Controls.Add(MPckMask_16)
        frmMultiport.Controls.Add(MPckMask_15)
        frmMultiport.Controls.Add(MPckMask_14)
        frmMultiport.Controls.Add(MPckMask_13)
        frmMultiport.Controls.Add(MPckMask_12)
        frmMultiport.Controls.Add(MPckMask_11)
        frmMultiport.Controls.Add(MPckMask_10)
        frmMultiport.Controls.Add(MPckMask_9)
        frmMultiport.Controls.Add(MPckMask_8)
        frmMultiport.Controls.Add(MPckMask_7)
        frmMultiport.Controls.Add(MPckMask_6)
        frmMultiport.Controls.Add(MPckMask_5)
        frmMultiport.Controls.Add(MPckMask_4)
        frmMultiport.Controls.Add(MPckMask_3)
        frmMultiport.Controls.Add(MPckMask_2)
        frmMultiport.Controls.Add(MPckMask_1)
        frmMultiport.Controls.Add(MPwrite)
        frmMultiport.Controls.Add(MPread)
        frmMultiport.Controls.Add(MPcb1)
        frmMultiport.Controls.Add(Label15)
        frmMultiport.Controls.Add(Label13)
        frmMultiport.Controls.Add(Label8_31)
        frmMultiport.Controls.Add(Label8_30)
        frmMultiport.Controls.Add(Label8_29)
        frmMultiport.Controls.Add(Label8_28)
        frmMultiport.Controls.Add(Label8_27)
        frmMultiport.Controls.Add(Label8_26)
        frmMultiport.Controls.Add(Label8_25)
        frmMultiport.Controls.Add(Label8_24)
        frmMultiport.Controls.Add(Label8_23)
        frmMultiport.Controls.Add(Label8_22)
        frmMultiport.Controls.Add(Label8_21)
        frmMultiport.Controls.Add(Label8_20)
        frmMultiport.Controls.Add(Label8_19)
        frmMultiport.Controls.Add(Label8_18)
        frmMultiport.Controls.Add(Label8_17)
        frmMultiport.Controls.Add(Label8_0)
        frmMultiport.Controls.Add(Label12)
        frmMultiport.Controls.Add(Label11)
        frmMultiport.Controls.Add(Label10)
        frmMultiport.Controls.Add(Label9)
        frmMultiport.Controls.Add(Label8_16)
        frmMultiport.Controls.Add(Label8_15)
        frmMultiport.Controls.Add(Label8_14)
        frmMultiport.Controls.Add(Label8_13)
        frmMultiport.Controls.Add(Label8_12)
        frmMultiport.Controls.Add(Label8_11)
        frmMultiport.Controls.Add(Label8_10)
        frmMultiport.Controls.Add(Label8_9)
        frmMultiport.Controls.Add(Label8_8)
        frmMultiport.Controls.Add(Label8_7)
        frmMultiport.Controls.Add(Label8_6)
        frmMultiport.Controls.Add(Label8_5)
        frmMultiport.Controls.Add(Label8_4)
        frmMultiport.Controls.Add(Label8_3)
        frmMultiport.Controls.Add(Label8_2)
        frmMultiport.Controls.Add(Label8_1)
        frmMultiport.ForeColor = System.Drawing.SystemColors.ControlText
        frmMultiport.Location = New System.Drawing.Point(888, 32)
        frmMultiport.Name = "frmMultiport"
        frmMultiport.Padding = New System.Windows.Forms.Padding(0)
        frmMultiport.RightToLeft = System.Windows.Forms.RightToLeft.No
        frmMultiport.Size = New System.Drawing.Size(812, 539)
        frmMultiport.TabIndex = 1173
        frmMultiport.TabStop = False
        frmMultiport.Text = "MultiPort"
        frmMultiport.Visible = False
        Frame8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame8.Controls.Add(MPdata_1)
        Frame8.Controls.Add(MPdata_2)
        Frame8.Controls.Add(MPdata_3)
        Frame8.Controls.Add(MPdata_4)
        Frame8.Controls.Add(MPdata_5)
        Frame8.Controls.Add(MPdata_6)
        Frame8.Controls.Add(MPdata_7)
        Frame8.Controls.Add(MPdata_8)
        Frame8.Controls.Add(MPdata_9)
        Frame8.Controls.Add(MPdata_10)
        Frame8.Controls.Add(MPdata_11)
        Frame8.Controls.Add(MPdata_12)
        Frame8.Controls.Add(MPdata_13)
        Frame8.Controls.Add(MPdata_14)
        Frame8.Controls.Add(MPdata_15)
        Frame8.Controls.Add(MPdata_16)
        Frame8.Cursor = System.Windows.Forms.Cursors.Default
        Frame8.Enabled = False
        Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Frame8.Location = New System.Drawing.Point(27, 128)
        Frame8.Name = "Frame8"
        Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame8.Size = New System.Drawing.Size(417, 33)
        Frame8.TabIndex = 1269
        MPdata_1.AcceptsReturn = True
        MPdata_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_1.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_1.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_1.Location = New System.Drawing.Point(0, 0)
        MPdata_1.MaxLength = 0
        MPdata_1.Name = "MPdata_1"
        MPdata_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_1.Size = New System.Drawing.Size(13, 20)
        MPdata_1.TabIndex = 1285
        MPdata_2.AcceptsReturn = True
        MPdata_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_2.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_2.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_2.Location = New System.Drawing.Point(27, 0)
        MPdata_2.MaxLength = 0
        MPdata_2.Name = "MPdata_2"
        MPdata_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_2.Size = New System.Drawing.Size(13, 20)
        MPdata_2.TabIndex = 1284
        MPdata_3.AcceptsReturn = True
        MPdata_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_3.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_3.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_3.Location = New System.Drawing.Point(53, 0)
        MPdata_3.MaxLength = 0
        MPdata_3.Name = "MPdata_3"
        MPdata_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_3.Size = New System.Drawing.Size(13, 20)
        MPdata_3.TabIndex = 1283
        MPdata_4.AcceptsReturn = True
        MPdata_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_4.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_4.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_4.Location = New System.Drawing.Point(80, 0)
        MPdata_4.MaxLength = 0
        MPdata_4.Name = "MPdata_4"
        MPdata_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_4.Size = New System.Drawing.Size(13, 20)
        MPdata_4.TabIndex = 1282
        MPdata_5.AcceptsReturn = True
        MPdata_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_5.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_5.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_5.Location = New System.Drawing.Point(107, 0)
        MPdata_5.MaxLength = 0
        MPdata_5.Name = "MPdata_5"
        MPdata_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_5.Size = New System.Drawing.Size(13, 20)
        MPdata_5.TabIndex = 1281
        MPdata_6.AcceptsReturn = True
        MPdata_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_6.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_6.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_6.Location = New System.Drawing.Point(133, 0)
        MPdata_6.MaxLength = 0
        MPdata_6.Name = "MPdata_6"
        MPdata_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_6.Size = New System.Drawing.Size(13, 20)
        MPdata_6.TabIndex = 1280
        MPdata_7.AcceptsReturn = True
        MPdata_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_7.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_7.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_7.Location = New System.Drawing.Point(160, 0)
        MPdata_7.MaxLength = 0
        MPdata_7.Name = "MPdata_7"
        MPdata_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_7.Size = New System.Drawing.Size(13, 20)
        MPdata_7.TabIndex = 1279
        MPdata_8.AcceptsReturn = True
        MPdata_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_8.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_8.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_8.Location = New System.Drawing.Point(187, 0)
        MPdata_8.MaxLength = 0
        MPdata_8.Name = "MPdata_8"
        MPdata_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_8.Size = New System.Drawing.Size(13, 20)
        MPdata_8.TabIndex = 1278
        MPdata_9.AcceptsReturn = True
        MPdata_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_9.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_9.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_9.Location = New System.Drawing.Point(213, 0)
        MPdata_9.MaxLength = 0
        MPdata_9.Name = "MPdata_9"
        MPdata_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_9.Size = New System.Drawing.Size(13, 20)
        MPdata_9.TabIndex = 1277
        MPdata_10.AcceptsReturn = True
        MPdata_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_10.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_10.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_10.Location = New System.Drawing.Point(240, 0)
        MPdata_10.MaxLength = 0
        MPdata_10.Name = "MPdata_10"
        MPdata_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_10.Size = New System.Drawing.Size(14, 20)
        MPdata_10.TabIndex = 1276
        MPdata_11.AcceptsReturn = True
        MPdata_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_11.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_11.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_11.Location = New System.Drawing.Point(267, 0)
        MPdata_11.MaxLength = 0
        MPdata_11.Name = "MPdata_11"
        MPdata_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_11.Size = New System.Drawing.Size(13, 20)
        MPdata_11.TabIndex = 1275
        MPdata_12.AcceptsReturn = True
        MPdata_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_12.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_12.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_12.Location = New System.Drawing.Point(294, 0)
        MPdata_12.MaxLength = 0
        MPdata_12.Name = "MPdata_12"
        MPdata_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_12.Size = New System.Drawing.Size(13, 20)
        MPdata_12.TabIndex = 1274
        MPdata_13.AcceptsReturn = True
        MPdata_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_13.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_13.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_13.Location = New System.Drawing.Point(320, 0)
        MPdata_13.MaxLength = 0
        MPdata_13.Name = "MPdata_13"
        MPdata_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_13.Size = New System.Drawing.Size(13, 20)
        MPdata_13.TabIndex = 1273
        MPdata_14.AcceptsReturn = True
        MPdata_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_14.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_14.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_14.Location = New System.Drawing.Point(347, 0)
        MPdata_14.MaxLength = 0
        MPdata_14.Name = "MPdata_14"
        MPdata_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_14.Size = New System.Drawing.Size(13, 20)
        MPdata_14.TabIndex = 1272
        MPdata_15.AcceptsReturn = True
        MPdata_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_15.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_15.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_15.Location = New System.Drawing.Point(373, 0)
        MPdata_15.MaxLength = 0
        MPdata_15.Name = "MPdata_15"
        MPdata_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_15.Size = New System.Drawing.Size(13, 20)
        MPdata_15.TabIndex = 1271
        MPdata_16.AcceptsReturn = True
        MPdata_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        MPdata_16.Cursor = System.Windows.Forms.Cursors.IBeam
        MPdata_16.ForeColor = System.Drawing.SystemColors.WindowText
        MPdata_16.Location = New System.Drawing.Point(400, 0)
        MPdata_16.MaxLength = 0
        MPdata_16.Name = "MPdata_16"
        MPdata_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPdata_16.Size = New System.Drawing.Size(13, 20)
        MPdata_16.TabIndex = 1270
        Frame7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame7.Controls.Add(Data_3)
        Frame7.Controls.Add(Data_2)
        Frame7.Controls.Add(Mask_3)
        Frame7.Controls.Add(Mask_2)
        Frame7.Enabled = False
        Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Frame7.Location = New System.Drawing.Point(528, 216)
        Frame7.Name = "Frame7"
        Frame7.Padding = New System.Windows.Forms.Padding(0)
        Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame7.Size = New System.Drawing.Size(73, 88)
        Frame7.TabIndex = 1264
        Frame7.TabStop = False
        Data_3.AcceptsReturn = True
        Data_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Data_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Data_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Data_3.Location = New System.Drawing.Point(40, 56)
        Data_3.MaxLength = 0
        Data_3.Name = "Data_3"
        Data_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Data_3.Size = New System.Drawing.Size(25, 20)
        Data_3.TabIndex = 1268
        Data_3.Text = "0"
        Data_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Data_2.AcceptsReturn = True
        Data_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Data_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Data_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Data_2.Location = New System.Drawing.Point(8, 56)
        Data_2.MaxLength = 0
        Data_2.Name = "Data_2"
        Data_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Data_2.Size = New System.Drawing.Size(25, 20)
        Data_2.TabIndex = 1267
        Data_2.Text = "0"
        Data_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Mask_3.AcceptsReturn = True
        Mask_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Mask_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Mask_3.Location = New System.Drawing.Point(40, 16)
        Mask_3.MaxLength = 0
        Mask_3.Name = "Mask_3"
        Mask_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Mask_3.Size = New System.Drawing.Size(25, 20)
        Mask_3.TabIndex = 1266
        Mask_3.Text = "0"
        Mask_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Mask_2.AcceptsReturn = True
        Mask_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Mask_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Mask_2.Location = New System.Drawing.Point(8, 16)
        Mask_2.MaxLength = 0
        Mask_2.Name = "Mask_2"
        Mask_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Mask_2.Size = New System.Drawing.Size(25, 20)
        Mask_2.TabIndex = 1265
        Mask_2.Text = "0"
        Mask_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame6.Controls.Add(Data_1)
        Frame6.Controls.Add(Data_0)
        Frame6.Controls.Add(Mask_1)
        Frame6.Controls.Add(Mask_0)
        Frame6.Enabled = False
        Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Frame6.Location = New System.Drawing.Point(528, 64)
        Frame6.Name = "Frame6"
        Frame6.Padding = New System.Windows.Forms.Padding(0)
        Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame6.Size = New System.Drawing.Size(73, 95)
        Frame6.TabIndex = 1259
        Frame6.TabStop = False
        Data_1.AcceptsReturn = True
        Data_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Data_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Data_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Data_1.Location = New System.Drawing.Point(40, 64)
        Data_1.MaxLength = 0
        Data_1.Name = "Data_1"
        Data_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Data_1.Size = New System.Drawing.Size(25, 20)
        Data_1.TabIndex = 1263
        Data_0.AcceptsReturn = True
        Data_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Data_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Data_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Data_0.Location = New System.Drawing.Point(8, 64)
        Data_0.MaxLength = 0
        Data_0.Name = "Data_0"
        Data_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Data_0.Size = New System.Drawing.Size(25, 20)
        Data_0.TabIndex = 1262
        Mask_1.AcceptsReturn = True
        Mask_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Mask_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Mask_1.Location = New System.Drawing.Point(40, 16)
        Mask_1.MaxLength = 0
        Mask_1.Name = "Mask_1"
        Mask_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Mask_1.Size = New System.Drawing.Size(25, 20)
        Mask_1.TabIndex = 1261
        Mask_0.AcceptsReturn = True
        Mask_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Mask_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Mask_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Mask_0.Location = New System.Drawing.Point(8, 16)
        Mask_0.MaxLength = 0
        Mask_0.Name = "Mask_0"
        Mask_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Mask_0.Size = New System.Drawing.Size(25, 20)
        Mask_0.TabIndex = 1260
        MPckData_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MPckData_0.Cursor = System.Windows.Forms.Cursors.Default
        MPckData_0.ForeColor = System.Drawing.SystemColors.ControlText
        MPckData_0.Location = New System.Drawing.Point(496, 272)
        MPckData_0.Name = "MPckData_0"
        MPckData_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPckData_0.Size = New System.Drawing.Size(17, 17)
        MPckData_0.TabIndex = 1258
        MPckData_0.Text = "Check1"
        MPckData_0.UseVisualStyleBackColor = False
        MPckMask_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MPckMask_0.Cursor = System.Windows.Forms.Cursors.Default
        MPckMask_0.ForeColor = System.Drawing.SystemColors.ControlText
        MPckMask_0.Location = New System.Drawing.Point(496, 232)
        MPckMask_0.Name = "MPckMask_0"
        MPckMask_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MPckMask_0.Size = New System.Drawing.Size(17, 17)
        MPckMask_0.TabIndex = 1257
        MPckMask_0.Text = "Check1"
        MPckMask_0.UseVisualStyleBackColor = False
        Frame4_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_16.Controls.Add(MP16_1)
        Frame4_16.Controls.Add(MP16_0)
        Frame4_16.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_16.Enabled = False
        Frame4_16.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_16.Location = New System.Drawing.Point(427, 72)
        Frame4_16.Name = "Frame4_16"
        Frame4_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_16.Size = New System.Drawing.Size(17, 40)
        Frame4_16.TabIndex = 1254
        Frame4_16.Text = "Frame4"
        MP16_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP16_1.Cursor = System.Windows.Forms.Cursors.Default
        MP16_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP16_1.Location = New System.Drawing.Point(0, 16)
        MP16_1.Name = "MP16_1"
        MP16_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP16_1.Size = New System.Drawing.Size(17, 17)
        MP16_1.TabIndex = 1256
        MP16_1.TabStop = True
        MP16_1.Text = "Option19"
        MP16_1.UseVisualStyleBackColor = False
        MP16_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP16_0.Cursor = System.Windows.Forms.Cursors.Default
        MP16_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP16_0.Location = New System.Drawing.Point(0, 0)
        MP16_0.Name = "MP16_0"
        MP16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP16_0.Size = New System.Drawing.Size(17, 17)
        MP16_0.TabIndex = 1255
        MP16_0.TabStop = True
        MP16_0.Text = "Option19"
        MP16_0.UseVisualStyleBackColor = False
        Frame4_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_15.Controls.Add(MP15_1)
        Frame4_15.Controls.Add(MP15_0)
        Frame4_15.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_15.Enabled = False
        Frame4_15.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_15.Location = New System.Drawing.Point(400, 72)
        Frame4_15.Name = "Frame4_15"
        Frame4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_15.Size = New System.Drawing.Size(17, 40)
        Frame4_15.TabIndex = 1251
        Frame4_15.Text = "Frame4"
        MP15_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP15_1.Cursor = System.Windows.Forms.Cursors.Default
        MP15_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP15_1.Location = New System.Drawing.Point(0, 16)
        MP15_1.Name = "MP15_1"
        MP15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP15_1.Size = New System.Drawing.Size(17, 17)
        MP15_1.TabIndex = 1253
        MP15_1.TabStop = True
        MP15_1.Text = "Option19"
        MP15_1.UseVisualStyleBackColor = False
        MP15_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP15_0.Cursor = System.Windows.Forms.Cursors.Default
        MP15_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP15_0.Location = New System.Drawing.Point(0, 0)
        MP15_0.Name = "MP15_0"
        MP15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP15_0.Size = New System.Drawing.Size(17, 17)
        MP15_0.TabIndex = 1252
        MP15_0.TabStop = True
        MP15_0.Text = "Option19"
        MP15_0.UseVisualStyleBackColor = False
        Frame4_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_14.Controls.Add(MP14_1)
        Frame4_14.Controls.Add(MP14_0)
        Frame4_14.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_14.Enabled = False
        Frame4_14.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_14.Location = New System.Drawing.Point(373, 72)
        Frame4_14.Name = "Frame4_14"
        Frame4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_14.Size = New System.Drawing.Size(17, 40)
        Frame4_14.TabIndex = 1248
        Frame4_14.Text = "Frame4"
        MP14_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP14_1.Cursor = System.Windows.Forms.Cursors.Default
        MP14_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP14_1.Location = New System.Drawing.Point(0, 16)
        MP14_1.Name = "MP14_1"
        MP14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP14_1.Size = New System.Drawing.Size(17, 17)
        MP14_1.TabIndex = 1250
        MP14_1.TabStop = True
        MP14_1.Text = "Option19"
        MP14_1.UseVisualStyleBackColor = False
        MP14_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP14_0.Cursor = System.Windows.Forms.Cursors.Default
        MP14_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP14_0.Location = New System.Drawing.Point(0, 0)
        MP14_0.Name = "MP14_0"
        MP14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP14_0.Size = New System.Drawing.Size(17, 17)
        MP14_0.TabIndex = 1249
        MP14_0.TabStop = True
        MP14_0.Text = "Option19"
        MP14_0.UseVisualStyleBackColor = False
        Frame4_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_13.Controls.Add(MP13_1)
        Frame4_13.Controls.Add(MP13_0)
        Frame4_13.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_13.Enabled = False
        Frame4_13.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_13.Location = New System.Drawing.Point(347, 72)
        Frame4_13.Name = "Frame4_13"
        Frame4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_13.Size = New System.Drawing.Size(17, 40)
        Frame4_13.TabIndex = 1245
        Frame4_13.Text = "Frame4"
        MP13_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP13_1.Cursor = System.Windows.Forms.Cursors.Default
        MP13_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP13_1.Location = New System.Drawing.Point(0, 16)
        MP13_1.Name = "MP13_1"
        MP13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP13_1.Size = New System.Drawing.Size(17, 17)
        MP13_1.TabIndex = 1247
        MP13_1.TabStop = True
        MP13_1.Text = "Option19"
        MP13_1.UseVisualStyleBackColor = False
        MP13_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP13_0.Cursor = System.Windows.Forms.Cursors.Default
        MP13_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP13_0.Location = New System.Drawing.Point(0, 0)
        MP13_0.Name = "MP13_0"
        MP13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP13_0.Size = New System.Drawing.Size(17, 17)
        MP13_0.TabIndex = 1246
        MP13_0.TabStop = True
        MP13_0.Text = "Option19"
        MP13_0.UseVisualStyleBackColor = False
        Frame4_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_12.Controls.Add(MP12_1)
        Frame4_12.Controls.Add(MP12_0)
        Frame4_12.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_12.Enabled = False
        Frame4_12.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_12.Location = New System.Drawing.Point(320, 72)
        Frame4_12.Name = "Frame4_12"
        Frame4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_12.Size = New System.Drawing.Size(17, 40)
        Frame4_12.TabIndex = 1242
        Frame4_12.Text = "Frame4"
        MP12_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP12_1.Cursor = System.Windows.Forms.Cursors.Default
        MP12_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP12_1.Location = New System.Drawing.Point(0, 16)
        MP12_1.Name = "MP12_1"
        MP12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP12_1.Size = New System.Drawing.Size(17, 17)
        MP12_1.TabIndex = 1244
        MP12_1.TabStop = True
        MP12_1.Text = "Option19"
        MP12_1.UseVisualStyleBackColor = False
        MP12_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP12_0.Cursor = System.Windows.Forms.Cursors.Default
        MP12_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP12_0.Location = New System.Drawing.Point(0, 0)
        MP12_0.Name = "MP12_0"
        MP12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP12_0.Size = New System.Drawing.Size(17, 17)
        MP12_0.TabIndex = 1243
        MP12_0.TabStop = True
        MP12_0.Text = "Option19"
        MP12_0.UseVisualStyleBackColor = False
        Frame4_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_11.Controls.Add(MP11_1)
        Frame4_11.Controls.Add(MP11_0)
        Frame4_11.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_11.Enabled = False
        Frame4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_11.Location = New System.Drawing.Point(293, 72)
        Frame4_11.Name = "Frame4_11"
        Frame4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_11.Size = New System.Drawing.Size(17, 40)
        Frame4_11.TabIndex = 1239
        Frame4_11.Text = "Frame4"
        MP11_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP11_1.Cursor = System.Windows.Forms.Cursors.Default
        MP11_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP11_1.Location = New System.Drawing.Point(0, 16)
        MP11_1.Name = "MP11_1"
        MP11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP11_1.Size = New System.Drawing.Size(17, 17)
        MP11_1.TabIndex = 1241
        MP11_1.TabStop = True
        MP11_1.Text = "Option19"
        MP11_1.UseVisualStyleBackColor = False
        MP11_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP11_0.Cursor = System.Windows.Forms.Cursors.Default
        MP11_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP11_0.Location = New System.Drawing.Point(0, 0)
        MP11_0.Name = "MP11_0"
        MP11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP11_0.Size = New System.Drawing.Size(17, 17)
        MP11_0.TabIndex = 1240
        MP11_0.TabStop = True
        MP11_0.Text = "Option19"
        MP11_0.UseVisualStyleBackColor = False
        Frame4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_10.Controls.Add(MP10_1)
        Frame4_10.Controls.Add(MP10_0)
        Frame4_10.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_10.Enabled = False
        Frame4_10.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_10.Location = New System.Drawing.Point(267, 72)
        Frame4_10.Name = "Frame4_10"
        Frame4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_10.Size = New System.Drawing.Size(17, 40)
        Frame4_10.TabIndex = 1236
        Frame4_10.Text = "Frame4"
        MP10_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP10_1.Cursor = System.Windows.Forms.Cursors.Default
        MP10_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP10_1.Location = New System.Drawing.Point(0, 16)
        MP10_1.Name = "MP10_1"
        MP10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP10_1.Size = New System.Drawing.Size(17, 17)
        MP10_1.TabIndex = 1238
        MP10_1.TabStop = True
        MP10_1.Text = "Option19"
        MP10_1.UseVisualStyleBackColor = False
        MP10_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP10_0.Cursor = System.Windows.Forms.Cursors.Default
        MP10_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP10_0.Location = New System.Drawing.Point(0, 0)
        MP10_0.Name = "MP10_0"
        MP10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP10_0.Size = New System.Drawing.Size(17, 17)
        MP10_0.TabIndex = 1237
        MP10_0.TabStop = True
        MP10_0.Text = "Option19"
        MP10_0.UseVisualStyleBackColor = False
        Frame4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_9.Controls.Add(MP9_1)
        Frame4_9.Controls.Add(MP9_0)
        Frame4_9.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_9.Enabled = False
        Frame4_9.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_9.Location = New System.Drawing.Point(240, 72)
        Frame4_9.Name = "Frame4_9"
        Frame4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_9.Size = New System.Drawing.Size(17, 40)
        Frame4_9.TabIndex = 1233
        Frame4_9.Text = "Frame4"
        MP9_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP9_1.Cursor = System.Windows.Forms.Cursors.Default
        MP9_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP9_1.Location = New System.Drawing.Point(0, 16)
        MP9_1.Name = "MP9_1"
        MP9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP9_1.Size = New System.Drawing.Size(17, 17)
        MP9_1.TabIndex = 1235
        MP9_1.TabStop = True
        MP9_1.Text = "Option19"
        MP9_1.UseVisualStyleBackColor = False
        MP9_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP9_0.Cursor = System.Windows.Forms.Cursors.Default
        MP9_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP9_0.Location = New System.Drawing.Point(0, 0)
        MP9_0.Name = "MP9_0"
        MP9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP9_0.Size = New System.Drawing.Size(17, 17)
        MP9_0.TabIndex = 1234
        MP9_0.TabStop = True
        MP9_0.Text = "Option19"
        MP9_0.UseVisualStyleBackColor = False
        Frame4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_8.Controls.Add(MP8_1)
        Frame4_8.Controls.Add(MP8_0)
        Frame4_8.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_8.Enabled = False
        Frame4_8.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_8.Location = New System.Drawing.Point(213, 72)
        Frame4_8.Name = "Frame4_8"
        Frame4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_8.Size = New System.Drawing.Size(17, 40)
        Frame4_8.TabIndex = 1230
        Frame4_8.Text = "Frame4"
        MP8_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP8_1.Cursor = System.Windows.Forms.Cursors.Default
        MP8_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP8_1.Location = New System.Drawing.Point(0, 16)
        MP8_1.Name = "MP8_1"
        MP8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP8_1.Size = New System.Drawing.Size(17, 17)
        MP8_1.TabIndex = 1232
        MP8_1.TabStop = True
        MP8_1.Text = "Option19"
        MP8_1.UseVisualStyleBackColor = False
        MP8_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP8_0.Cursor = System.Windows.Forms.Cursors.Default
        MP8_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP8_0.Location = New System.Drawing.Point(0, 0)
        MP8_0.Name = "MP8_0"
        MP8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP8_0.Size = New System.Drawing.Size(17, 17)
        MP8_0.TabIndex = 1231
        MP8_0.TabStop = True
        MP8_0.Text = "Option19"
        MP8_0.UseVisualStyleBackColor = False
        Frame4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_7.Controls.Add(MP7_1)
        Frame4_7.Controls.Add(MP7_0)
        Frame4_7.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_7.Enabled = False
        Frame4_7.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_7.Location = New System.Drawing.Point(187, 72)
        Frame4_7.Name = "Frame4_7"
        Frame4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_7.Size = New System.Drawing.Size(17, 40)
        Frame4_7.TabIndex = 1227
        Frame4_7.Text = "Frame4"
        MP7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP7_1.Cursor = System.Windows.Forms.Cursors.Default
        MP7_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP7_1.Location = New System.Drawing.Point(0, 16)
        MP7_1.Name = "MP7_1"
        MP7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP7_1.Size = New System.Drawing.Size(17, 17)
        MP7_1.TabIndex = 1229
        MP7_1.TabStop = True
        MP7_1.Text = "Option19"
        MP7_1.UseVisualStyleBackColor = False
        MP7_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP7_0.Cursor = System.Windows.Forms.Cursors.Default
        MP7_0.ForeColor = System.Drawing.SystemColors.ControlText
        MP7_0.Location = New System.Drawing.Point(0, 0)
        MP7_0.Name = "MP7_0"
        MP7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP7_0.Size = New System.Drawing.Size(17, 17)
        MP7_0.TabIndex = 1228
        MP7_0.TabStop = True
        MP7_0.Text = "Option19"
        MP7_0.UseVisualStyleBackColor = False
        Frame4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Frame4_6.Controls.Add(MP6_1)
        Frame4_6.Controls.Add(MP6_0)
        Frame4_6.Cursor = System.Windows.Forms.Cursors.Default
        Frame4_6.Enabled = False
        Frame4_6.ForeColor = System.Drawing.SystemColors.ControlText
        Frame4_6.Location = New System.Drawing.Point(160, 72)
        Frame4_6.Name = "Frame4_6"
        Frame4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame4_6.Size = New System.Drawing.Size(17, 40)
        Frame4_6.TabIndex = 1224
        Frame4_6.Text = "Frame4"
        MP6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP6_1.Cursor = System.Windows.Forms.Cursors.Default
        MP6_1.ForeColor = System.Drawing.SystemColors.ControlText
        MP6_1.Location = New System.Drawing.Point(0, 16)
        MP6_1.Name = "MP6_1"
        MP6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        MP6_1.Size = New System.Drawing.Size(17, 17)
        MP6_1.TabIndex = 1226
        MP6_1.TabStop = True
        MP6_1.Text = "Option19"
        MP6_1.UseVisualStyleBackColor = False
        MP6_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        MP6_0.Cursor = System.Windows.Forms.Cursors.Default
        MP6_0.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
#End Region
End Class
