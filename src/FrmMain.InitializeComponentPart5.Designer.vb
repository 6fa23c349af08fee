Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_26)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_25)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_24)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_23)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_22)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_21)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_20)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_19)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_18)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_17)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_28)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_29)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_30)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_31)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_32)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_24)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_23)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_22)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_21)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_20)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_27)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_19)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_26)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_18)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_25)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_17)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_32)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_24)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_31)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_23)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_30)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_22)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_29)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_21)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_28)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_20)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_27)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_19)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_26)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_18)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_25)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_17)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_32)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_31)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_30)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_29)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_28)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_27)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_26)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_25)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_24)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_23)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_22)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_21)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_20)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_19)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_18)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_17)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_32)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_31)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_30)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_29)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_28)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_27)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_26)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_25)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_24)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_23)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_22)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_21)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_20)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_19)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_18)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_17)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_32)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_31)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_30)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_29)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_28)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_27)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_26)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_24)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_23)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_22)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_21)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_20)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_19)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_18)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_25)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_17)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_16)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_15)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_14)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_13)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_12)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_11)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_10)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_9)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_16)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_15)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_14)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_13)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_12)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_11)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_10)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_9)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_8)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_8)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_7)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_7)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_6)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_6)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_5)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_5)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_4)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_4)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_3)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_3)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_2)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_2)
        Me.frmLocoCentral.Controls.Add(Me.SlotSelect_1)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_1)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_1)
        Me.frmLocoCentral.Controls.Add(Me.TrainNummer_1)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_1)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_1)
        Me.frmLocoCentral.Controls.Add(Me.CVtrain)
        Me.frmLocoCentral.Controls.Add(Me.LabelCVtrain)
        Me.frmLocoCentral.Controls.Add(Me.CVwrite)
        Me.frmLocoCentral.Controls.Add(Me.CVread)
        Me.frmLocoCentral.Controls.Add(Me.CVdata)
        Me.frmLocoCentral.Controls.Add(Me.CVnr)
        Me.frmLocoCentral.Controls.Add(Me.LabelCVdata)
        Me.frmLocoCentral.Controls.Add(Me.LabelCVnr)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_8)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_7)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_6)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_5)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_4)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_3)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_2)
        Me.frmLocoCentral.Controls.Add(Me.LCSetup)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_16)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_15)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_14)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_13)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_12)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_11)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_10)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_9)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_16)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_15)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_14)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_13)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_12)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_11)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_10)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_9)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_16)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_15)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_14)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_13)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_12)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_11)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_10)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_9)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_8)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_7)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_6)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_5)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_4)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_3)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_2)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_8)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_7)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_6)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_5)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_4)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_3)
        Me.frmLocoCentral.Controls.Add(Me.SlotActivity_2)
        Me.frmLocoCentral.Controls.Add(Me.ClearSlot)
        Me.frmLocoCentral.Controls.Add(Me.NextSlot)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_8)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_7)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_6)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_5)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_4)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_3)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_2)
        Me.frmLocoCentral.Controls.Add(Me.SlotStatusButton)
        Me.frmLocoCentral.Controls.Add(Me.TrainFrame_0)
        Me.frmLocoCentral.Controls.Add(Me.CLose_Renamed)
        Me.frmLocoCentral.Controls.Add(Me.GPcmd_1)
        Me.frmLocoCentral.Controls.Add(Me.GPcmd_0)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_9)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_10)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_11)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_12)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_13)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_14)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_15)
        Me.frmLocoCentral.Controls.Add(Me.TakeTrainNr_16)
        Me.frmLocoCentral.Controls.Add(Me.CentralLabel_1)
        Me.frmLocoCentral.Controls.Add(Me.CentralLabel_0)
        Me.frmLocoCentral.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmLocoCentral.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLocoCentral.Location = New System.Drawing.Point(6, 24)
        Me.frmLocoCentral.Name = "frmLocoCentral"
        Me.frmLocoCentral.Padding = New System.Windows.Forms.Padding(0)
        Me.frmLocoCentral.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLocoCentral.Size = New System.Drawing.Size(818, 649)
        Me.frmLocoCentral.TabIndex = 1324
        Me.frmLocoCentral.TabStop = False
        Me.frmLocoCentral.Text = "Central"
        Me.frmLocoCentral.Visible = False
        '
        'SlotFrame
        '
        Me.SlotFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SlotFrame.Controls.Add(Me.F9toF28overlap)
        Me.SlotFrame.Controls.Add(Me.F29to32767)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF)
        Me.SlotFrame.Controls.Add(Me.DirectionFrame)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF27)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF26)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF25)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF24)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF23)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF22)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF21)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF20)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF19)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF18)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF17)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF16)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF15)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF28)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF14)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF13)
        Me.SlotFrame.Controls.Add(Me.HSB_SpeedSlider)
        Me.SlotFrame.Controls.Add(Me.SlotNr)
        Me.SlotFrame.Controls.Add(Me.LblSlot)
        Me.SlotFrame.Controls.Add(Me.RB_SpeedStep_1)
        Me.SlotFrame.Controls.Add(Me.RB_SpeedStep_0)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF12)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF11)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF10)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF9)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF8)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF7)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF6)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF5)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF4)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF3)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF1)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF2)
        Me.SlotFrame.Controls.Add(Me.TB_SpeedActueel)
        Me.SlotFrame.Controls.Add(Me.CB_CheckF0)
        Me.SlotFrame.Controls.Add(Me.LabelF29)
        Me.SlotFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlotFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SlotFrame.Location = New System.Drawing.Point(536, 96)
        Me.SlotFrame.Name = "SlotFrame"
        Me.SlotFrame.Padding = New System.Windows.Forms.Padding(0)
        Me.SlotFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlotFrame.Size = New System.Drawing.Size(208, 524)
        Me.SlotFrame.TabIndex = 1337
        Me.SlotFrame.TabStop = False
        '
        'F9toF28overlap
        '
        Me.F9toF28overlap.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.F9toF28overlap.Cursor = System.Windows.Forms.Cursors.Default
        Me.F9toF28overlap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F9toF28overlap.Location = New System.Drawing.Point(52, 224)
        Me.F9toF28overlap.Name = "F9toF28overlap"
        Me.F9toF28overlap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F9toF28overlap.Size = New System.Drawing.Size(148, 208)
        Me.F9toF28overlap.TabIndex = 1376
        Me.F9toF28overlap.Visible = False
        '
        'F29to32767
        '
        Me.F29to32767.AcceptsReturn = True
        Me.F29to32767.BackColor = System.Drawing.SystemColors.Window
        Me.F29to32767.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.F29to32767.Enabled = False
        Me.F29to32767.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F29to32767.Location = New System.Drawing.Point(92, 462)
        Me.F29to32767.MaxLength = 5
        Me.F29to32767.Name = "F29to32767"
        Me.F29to32767.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F29to32767.Size = New System.Drawing.Size(52, 20)
        Me.F29to32767.TabIndex = 1379
        Me.F29to32767.Text = "29"
        Me.F29to32767.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CB_CheckF
        '
        Me.CB_CheckF.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF.Enabled = False
        Me.CB_CheckF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF.Location = New System.Drawing.Point(56, 464)
        Me.CB_CheckF.Name = "CB_CheckF"
        Me.CB_CheckF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF.Size = New System.Drawing.Size(32, 17)
        Me.CB_CheckF.TabIndex = 1378
        Me.CB_CheckF.Text = "F"
        Me.CB_CheckF.UseVisualStyleBackColor = False
        '
        'DirectionFrame
        '
        Me.DirectionFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DirectionFrame.Controls.Add(Me.RB_Direction_1)
        Me.DirectionFrame.Controls.Add(Me.RB_Direction_0)
        Me.DirectionFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.DirectionFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DirectionFrame.Location = New System.Drawing.Point(8, 46)
        Me.DirectionFrame.Name = "DirectionFrame"
        Me.DirectionFrame.Padding = New System.Windows.Forms.Padding(0)
        Me.DirectionFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DirectionFrame.Size = New System.Drawing.Size(192, 40)
        Me.DirectionFrame.TabIndex = 1340
        Me.DirectionFrame.TabStop = False
        Me.DirectionFrame.Text = "Direction"
        '
        'RB_Direction_1
        '
        Me.RB_Direction_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RB_Direction_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RB_Direction_1.Enabled = False
        Me.RB_Direction_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_Direction_1.Location = New System.Drawing.Point(100, 16)
        Me.RB_Direction_1.Name = "RB_Direction_1"
        Me.RB_Direction_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_Direction_1.Size = New System.Drawing.Size(84, 17)
        Me.RB_Direction_1.TabIndex = 1342
        Me.RB_Direction_1.Text = "Reverse"
        Me.RB_Direction_1.UseVisualStyleBackColor = False
        '
        'RB_Direction_0
        '
        Me.RB_Direction_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RB_Direction_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.RB_Direction_0.Enabled = False
        Me.RB_Direction_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_Direction_0.Location = New System.Drawing.Point(8, 16)
        Me.RB_Direction_0.Name = "RB_Direction_0"
        Me.RB_Direction_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_Direction_0.Size = New System.Drawing.Size(84, 17)
        Me.RB_Direction_0.TabIndex = 1341
        Me.RB_Direction_0.Text = "Forward"
        Me.RB_Direction_0.UseVisualStyleBackColor = False
        '
        'CB_CheckF27
        '
        Me.CB_CheckF27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF27.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF27.Enabled = False
        Me.CB_CheckF27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF27.Location = New System.Drawing.Point(56, 408)
        Me.CB_CheckF27.Name = "CB_CheckF27"
        Me.CB_CheckF27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF27.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF27.TabIndex = 1374
        Me.CB_CheckF27.Text = "F27"
        Me.CB_CheckF27.UseVisualStyleBackColor = False
        '
        'CB_CheckF26
        '
        Me.CB_CheckF26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF26.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF26.Enabled = False
        Me.CB_CheckF26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF26.Location = New System.Drawing.Point(128, 388)
        Me.CB_CheckF26.Name = "CB_CheckF26"
        Me.CB_CheckF26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF26.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF26.TabIndex = 1373
        Me.CB_CheckF26.Text = "F26"
        Me.CB_CheckF26.UseVisualStyleBackColor = False
        '
        'CB_CheckF25
        '
        Me.CB_CheckF25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF25.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF25.Enabled = False
        Me.CB_CheckF25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF25.Location = New System.Drawing.Point(56, 388)
        Me.CB_CheckF25.Name = "CB_CheckF25"
        Me.CB_CheckF25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF25.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF25.TabIndex = 1372
        Me.CB_CheckF25.Text = "F25"
        Me.CB_CheckF25.UseVisualStyleBackColor = False
        '
        'CB_CheckF24
        '
        Me.CB_CheckF24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF24.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF24.Enabled = False
        Me.CB_CheckF24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF24.Location = New System.Drawing.Point(128, 368)
        Me.CB_CheckF24.Name = "CB_CheckF24"
        Me.CB_CheckF24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF24.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF24.TabIndex = 1371
        Me.CB_CheckF24.Text = "F24"
        Me.CB_CheckF24.UseVisualStyleBackColor = False
        '
        'CB_CheckF23
        '
        Me.CB_CheckF23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF23.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF23.Enabled = False
        Me.CB_CheckF23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF23.Location = New System.Drawing.Point(56, 368)
        Me.CB_CheckF23.Name = "CB_CheckF23"
        Me.CB_CheckF23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF23.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF23.TabIndex = 1370
        Me.CB_CheckF23.Text = "F23"
        Me.CB_CheckF23.UseVisualStyleBackColor = False
        '
        'CB_CheckF22
        '
        Me.CB_CheckF22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF22.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF22.Enabled = False
        Me.CB_CheckF22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF22.Location = New System.Drawing.Point(128, 348)
        Me.CB_CheckF22.Name = "CB_CheckF22"
        Me.CB_CheckF22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF22.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF22.TabIndex = 1369
        Me.CB_CheckF22.Text = "F22"
        Me.CB_CheckF22.UseVisualStyleBackColor = False
        '
        'CB_CheckF21
        '
        Me.CB_CheckF21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF21.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF21.Enabled = False
        Me.CB_CheckF21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF21.Location = New System.Drawing.Point(56, 348)
        Me.CB_CheckF21.Name = "CB_CheckF21"
        Me.CB_CheckF21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF21.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF21.TabIndex = 1368
        Me.CB_CheckF21.Text = "F21"
        Me.CB_CheckF21.UseVisualStyleBackColor = False
        '
        'CB_CheckF20
        '
        Me.CB_CheckF20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF20.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF20.Enabled = False
        Me.CB_CheckF20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF20.Location = New System.Drawing.Point(128, 328)
        Me.CB_CheckF20.Name = "CB_CheckF20"
        Me.CB_CheckF20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF20.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF20.TabIndex = 1367
        Me.CB_CheckF20.Text = "F20"
        Me.CB_CheckF20.UseVisualStyleBackColor = False
        '
        'CB_CheckF19
        '
        Me.CB_CheckF19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF19.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF19.Enabled = False
        Me.CB_CheckF19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF19.Location = New System.Drawing.Point(56, 328)
        Me.CB_CheckF19.Name = "CB_CheckF19"
        Me.CB_CheckF19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF19.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF19.TabIndex = 1366
        Me.CB_CheckF19.Text = "F19"
        Me.CB_CheckF19.UseVisualStyleBackColor = False
        '
        'CB_CheckF18
        '
        Me.CB_CheckF18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF18.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF18.Enabled = False
        Me.CB_CheckF18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF18.Location = New System.Drawing.Point(128, 308)
        Me.CB_CheckF18.Name = "CB_CheckF18"
        Me.CB_CheckF18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF18.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF18.TabIndex = 1365
        Me.CB_CheckF18.Text = "F18"
        Me.CB_CheckF18.UseVisualStyleBackColor = False
        '
        'CB_CheckF17
        '
        Me.CB_CheckF17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF17.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF17.Enabled = False
        Me.CB_CheckF17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF17.Location = New System.Drawing.Point(56, 308)
        Me.CB_CheckF17.Name = "CB_CheckF17"
        Me.CB_CheckF17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF17.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF17.TabIndex = 1364
        Me.CB_CheckF17.Text = "F17"
        Me.CB_CheckF17.UseVisualStyleBackColor = False
        '
        'CB_CheckF16
        '
        Me.CB_CheckF16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF16.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF16.Enabled = False
        Me.CB_CheckF16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF16.Location = New System.Drawing.Point(128, 288)
        Me.CB_CheckF16.Name = "CB_CheckF16"
        Me.CB_CheckF16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF16.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF16.TabIndex = 1363
        Me.CB_CheckF16.Text = "F16"
        Me.CB_CheckF16.UseVisualStyleBackColor = False
        '
        'CB_CheckF15
        '
        Me.CB_CheckF15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF15.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF15.Enabled = False
        Me.CB_CheckF15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF15.Location = New System.Drawing.Point(56, 288)
        Me.CB_CheckF15.Name = "CB_CheckF15"
        Me.CB_CheckF15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF15.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF15.TabIndex = 1362
        Me.CB_CheckF15.Text = "F15"
        Me.CB_CheckF15.UseVisualStyleBackColor = False
        '
        'CB_CheckF28
        '
        Me.CB_CheckF28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF28.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF28.Enabled = False
        Me.CB_CheckF28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF28.Location = New System.Drawing.Point(128, 408)
        Me.CB_CheckF28.Name = "CB_CheckF28"
        Me.CB_CheckF28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF28.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF28.TabIndex = 1375
        Me.CB_CheckF28.Text = "F28"
        Me.CB_CheckF28.UseVisualStyleBackColor = False
        '
        'CB_CheckF14
        '
        Me.CB_CheckF14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF14.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF14.Enabled = False
        Me.CB_CheckF14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF14.Location = New System.Drawing.Point(128, 268)
        Me.CB_CheckF14.Name = "CB_CheckF14"
        Me.CB_CheckF14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF14.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF14.TabIndex = 1361
        Me.CB_CheckF14.Text = "F14"
        Me.CB_CheckF14.UseVisualStyleBackColor = False
        '
        'CB_CheckF13
        '
        Me.CB_CheckF13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF13.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF13.Enabled = False
        Me.CB_CheckF13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF13.Location = New System.Drawing.Point(56, 268)
        Me.CB_CheckF13.Name = "CB_CheckF13"
        Me.CB_CheckF13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF13.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF13.TabIndex = 1360
        Me.CB_CheckF13.Text = "F13"
        Me.CB_CheckF13.UseVisualStyleBackColor = False
        '
        'HSB_SpeedSlider
        '
        Me.HSB_SpeedSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.HSB_SpeedSlider.Enabled = False
        Me.HSB_SpeedSlider.LargeChange = 1
        Me.HSB_SpeedSlider.Location = New System.Drawing.Point(16, 144)
        Me.HSB_SpeedSlider.Maximum = 127
        Me.HSB_SpeedSlider.Name = "HSB_SpeedSlider"
        Me.HSB_SpeedSlider.Size = New System.Drawing.Size(24, 368)
        Me.HSB_SpeedSlider.TabIndex = 1346
        Me.HSB_SpeedSlider.TabStop = True
        Me.HSB_SpeedSlider.Value = 127
        '
        'SlotNr
        '
        Me.SlotNr.BackColor = System.Drawing.SystemColors.Window
        Me.SlotNr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SlotNr.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlotNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotNr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SlotNr.Location = New System.Drawing.Point(52, 16)
        Me.SlotNr.Name = "SlotNr"
        Me.SlotNr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlotNr.Size = New System.Drawing.Size(44, 26)
        Me.SlotNr.TabIndex = 1339
        Me.SlotNr.Text = "?"
        Me.SlotNr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSlot
        '
        Me.LblSlot.AutoSize = True
        Me.LblSlot.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LblSlot.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblSlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSlot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSlot.Location = New System.Drawing.Point(8, 22)
        Me.LblSlot.Name = "LblSlot"
        Me.LblSlot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblSlot.Size = New System.Drawing.Size(36, 16)
        Me.LblSlot.TabIndex = 1338
        Me.LblSlot.Text = "Slot"
        '
        'RB_SpeedStep_1
        '
        Me.RB_SpeedStep_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RB_SpeedStep_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RB_SpeedStep_1.Enabled = False
        Me.RB_SpeedStep_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_SpeedStep_1.Location = New System.Drawing.Point(104, 92)
        Me.RB_SpeedStep_1.Name = "RB_SpeedStep_1"
        Me.RB_SpeedStep_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_SpeedStep_1.Size = New System.Drawing.Size(92, 17)
        Me.RB_SpeedStep_1.TabIndex = 1344
        Me.RB_SpeedStep_1.Text = "128 steps"
        Me.RB_SpeedStep_1.UseVisualStyleBackColor = False
        '
        'RB_SpeedStep_0
        '
        Me.RB_SpeedStep_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RB_SpeedStep_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.RB_SpeedStep_0.Enabled = False
        Me.RB_SpeedStep_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_SpeedStep_0.Location = New System.Drawing.Point(12, 92)
        Me.RB_SpeedStep_0.Name = "RB_SpeedStep_0"
        Me.RB_SpeedStep_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_SpeedStep_0.Size = New System.Drawing.Size(84, 17)
        Me.RB_SpeedStep_0.TabIndex = 1343
        Me.RB_SpeedStep_0.Text = "28 steps"
        Me.RB_SpeedStep_0.UseVisualStyleBackColor = False
        '
        'CB_CheckF12
        '
        Me.CB_CheckF12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF12.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF12.Enabled = False
        Me.CB_CheckF12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF12.Location = New System.Drawing.Point(128, 248)
        Me.CB_CheckF12.Name = "CB_CheckF12"
        Me.CB_CheckF12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF12.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF12.TabIndex = 1359
        Me.CB_CheckF12.Text = "F12"
        Me.CB_CheckF12.UseVisualStyleBackColor = False
        '
        'CB_CheckF11
        '
        Me.CB_CheckF11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF11.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF11.Enabled = False
        Me.CB_CheckF11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF11.Location = New System.Drawing.Point(56, 248)
        Me.CB_CheckF11.Name = "CB_CheckF11"
        Me.CB_CheckF11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF11.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF11.TabIndex = 1358
        Me.CB_CheckF11.Text = "F11"
        Me.CB_CheckF11.UseVisualStyleBackColor = False
        '
        'CB_CheckF10
        '
        Me.CB_CheckF10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF10.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF10.Enabled = False
        Me.CB_CheckF10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF10.Location = New System.Drawing.Point(128, 228)
        Me.CB_CheckF10.Name = "CB_CheckF10"
        Me.CB_CheckF10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF10.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF10.TabIndex = 1357
        Me.CB_CheckF10.Text = "F10"
        Me.CB_CheckF10.UseVisualStyleBackColor = False
        '
        'CB_CheckF9
        '
        Me.CB_CheckF9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF9.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF9.Enabled = False
        Me.CB_CheckF9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF9.Location = New System.Drawing.Point(56, 228)
        Me.CB_CheckF9.Name = "CB_CheckF9"
        Me.CB_CheckF9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF9.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF9.TabIndex = 1356
        Me.CB_CheckF9.Text = "F9"
        Me.CB_CheckF9.UseVisualStyleBackColor = False
        '
        'CB_CheckF8
        '
        Me.CB_CheckF8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF8.Enabled = False
        Me.CB_CheckF8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF8.Location = New System.Drawing.Point(128, 200)
        Me.CB_CheckF8.Name = "CB_CheckF8"
        Me.CB_CheckF8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF8.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF8.TabIndex = 1355
        Me.CB_CheckF8.Text = "F8"
        Me.CB_CheckF8.UseVisualStyleBackColor = False
        '
        'CB_CheckF7
        '
        Me.CB_CheckF7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF7.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF7.Enabled = False
        Me.CB_CheckF7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF7.Location = New System.Drawing.Point(56, 200)
        Me.CB_CheckF7.Name = "CB_CheckF7"
        Me.CB_CheckF7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF7.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF7.TabIndex = 1354
        Me.CB_CheckF7.Text = "F7"
        Me.CB_CheckF7.UseVisualStyleBackColor = False
        '
        'CB_CheckF6
        '
        Me.CB_CheckF6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF6.Enabled = False
        Me.CB_CheckF6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF6.Location = New System.Drawing.Point(128, 180)
        Me.CB_CheckF6.Name = "CB_CheckF6"
        Me.CB_CheckF6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF6.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF6.TabIndex = 1353
        Me.CB_CheckF6.Text = "F6"
        Me.CB_CheckF6.UseVisualStyleBackColor = False
        '
        'CB_CheckF5
        '
        Me.CB_CheckF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF5.Enabled = False
        Me.CB_CheckF5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF5.Location = New System.Drawing.Point(56, 180)
        Me.CB_CheckF5.Name = "CB_CheckF5"
        Me.CB_CheckF5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF5.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF5.TabIndex = 1352
        Me.CB_CheckF5.Text = "F5"
        Me.CB_CheckF5.UseVisualStyleBackColor = False
        '
        'CB_CheckF4
        '
        Me.CB_CheckF4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF4.Enabled = False
        Me.CB_CheckF4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF4.Location = New System.Drawing.Point(128, 160)
        Me.CB_CheckF4.Name = "CB_CheckF4"
        Me.CB_CheckF4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF4.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF4.TabIndex = 1351
        Me.CB_CheckF4.Text = "F4"
        Me.CB_CheckF4.UseVisualStyleBackColor = False
        '
        'CB_CheckF3
        '
        Me.CB_CheckF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF3.Enabled = False
        Me.CB_CheckF3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF3.Location = New System.Drawing.Point(56, 160)
        Me.CB_CheckF3.Name = "CB_CheckF3"
        Me.CB_CheckF3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF3.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF3.TabIndex = 1350
        Me.CB_CheckF3.Text = "F3"
        Me.CB_CheckF3.UseVisualStyleBackColor = False
        '
        'CB_CheckF1
        '
        Me.CB_CheckF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF1.Enabled = False
        Me.CB_CheckF1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF1.Location = New System.Drawing.Point(56, 140)
        Me.CB_CheckF1.Name = "CB_CheckF1"
        Me.CB_CheckF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF1.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF1.TabIndex = 1348
        Me.CB_CheckF1.Text = "F1"
        Me.CB_CheckF1.UseVisualStyleBackColor = False
        '
        'CB_CheckF2
        '
        Me.CB_CheckF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF2.Enabled = False
        Me.CB_CheckF2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF2.Location = New System.Drawing.Point(128, 140)
        Me.CB_CheckF2.Name = "CB_CheckF2"
        Me.CB_CheckF2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF2.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF2.TabIndex = 1349
        Me.CB_CheckF2.Text = "F2"
        Me.CB_CheckF2.UseVisualStyleBackColor = False
        '
        'TB_SpeedActueel
        '
        Me.TB_SpeedActueel.AcceptsReturn = True
        Me.TB_SpeedActueel.BackColor = System.Drawing.SystemColors.Window
        Me.TB_SpeedActueel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SpeedActueel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SpeedActueel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB_SpeedActueel.Location = New System.Drawing.Point(8, 118)
        Me.TB_SpeedActueel.MaxLength = 0
        Me.TB_SpeedActueel.Name = "TB_SpeedActueel"
        Me.TB_SpeedActueel.ReadOnly = True
        Me.TB_SpeedActueel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_SpeedActueel.Size = New System.Drawing.Size(40, 20)
        Me.TB_SpeedActueel.TabIndex = 1345
        Me.TB_SpeedActueel.Text = "0"
        Me.TB_SpeedActueel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_CheckF0
        '
        Me.CB_CheckF0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CB_CheckF0.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_CheckF0.Enabled = False
        Me.CB_CheckF0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_CheckF0.Location = New System.Drawing.Point(56, 118)
        Me.CB_CheckF0.Name = "CB_CheckF0"
        Me.CB_CheckF0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_CheckF0.Size = New System.Drawing.Size(68, 17)
        Me.CB_CheckF0.TabIndex = 1347
        Me.CB_CheckF0.Text = "F0"
        Me.CB_CheckF0.UseVisualStyleBackColor = False
        '
        'LabelF29
        '
        Me.LabelF29.AutoSize = True
        Me.LabelF29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelF29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelF29.Location = New System.Drawing.Point(56, 444)
        Me.LabelF29.Name = "LabelF29"
        Me.LabelF29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF29.Size = New System.Drawing.Size(73, 13)
        Me.LabelF29.TabIndex = 1377
        Me.LabelF29.Text = "F29 - F32767"
        '
        'Slot9to16overlap
        '
        Me.Slot9to16overlap.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Slot9to16overlap.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot9to16overlap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Slot9to16overlap.Location = New System.Drawing.Point(136, 104)
        Me.Slot9to16overlap.Name = "Slot9to16overlap"
        Me.Slot9to16overlap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot9to16overlap.Size = New System.Drawing.Size(130, 514)
        Me.Slot9to16overlap.TabIndex = 1411
        Me.Slot9to16overlap.Visible = False
        '
        'Slot17to32overlap
        '
        Me.Slot17to32overlap.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Slot17to32overlap.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot17to32overlap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Slot17to32overlap.Location = New System.Drawing.Point(272, 104)
        Me.Slot17to32overlap.Name = "Slot17to32overlap"
        Me.Slot17to32overlap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot17to32overlap.Size = New System.Drawing.Size(262, 514)
        Me.Slot17to32overlap.TabIndex = 1421
        Me.Slot17to32overlap.Visible = False
        '
        'SlotOnDisplay_0
        '
        Me.SlotOnDisplay_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SlotOnDisplay_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlotOnDisplay_0.Enabled = False
        Me.SlotOnDisplay_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SlotOnDisplay_0.Location = New System.Drawing.Point(35, 92)
        Me.SlotOnDisplay_0.Name = "SlotOnDisplay_0"
        Me.SlotOnDisplay_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlotOnDisplay_0.Size = New System.Drawing.Size(14, 13)
        Me.SlotOnDisplay_0.TabIndex = 1401
        Me.SlotOnDisplay_0.UseVisualStyleBackColor = False
        Me.SlotOnDisplay_0.Visible = False
        '
        'ClearTrainNr_32
        '
        Me.ClearTrainNr_32.BackColor = System.Drawing.SystemColors.Control
        Me.ClearTrainNr_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearTrainNr_32.Enabled = False
        Me.ClearTrainNr_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearTrainNr_32.Location = New System.Drawing.Point(508, 591)
        Me.ClearTrainNr_32.Name = "ClearTrainNr_32"
        Me.ClearTrainNr_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearTrainNr_32.Size = New System.Drawing.Size(22, 22)
        Me.ClearTrainNr_32.TabIndex = 1845
        Me.ClearTrainNr_32.Text = "D"
        Me.ClearTrainNr_32.UseVisualStyleBackColor = False
        '
        'ClearTrainNr_31
        '
        Me.ClearTrainNr_31.BackColor = System.Drawing.SystemColors.Control
        Me.ClearTrainNr_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearTrainNr_31.Enabled = False
        Me.ClearTrainNr_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearTrainNr_31.Location = New System.Drawing.Point(508, 526)
        Me.ClearTrainNr_31.Name = "ClearTrainNr_31"
        Me.ClearTrainNr_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearTrainNr_31.Size = New System.Drawing.Size(22, 22)
        Me.ClearTrainNr_31.TabIndex = 1844
        Me.ClearTrainNr_31.Text = "D"
        Me.ClearTrainNr_31.UseVisualStyleBackColor = False
        '
        'ClearTrainNr_30
        '
        Me.ClearTrainNr_30.BackColor = System.Drawing.SystemColors.Control
        Me.ClearTrainNr_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearTrainNr_30.Enabled = False
        Me.ClearTrainNr_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearTrainNr_30.Location = New System.Drawing.Point(508, 461)
        Me.ClearTrainNr_30.Name = "ClearTrainNr_30"
        Me.ClearTrainNr_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearTrainNr_30.Size = New System.Drawing.Size(22, 22)
        Me.ClearTrainNr_30.TabIndex = 1843
        Me.ClearTrainNr_30.Text = "D"
        Me.ClearTrainNr_30.UseVisualStyleBackColor = False
        '
        'ClearTrainNr_29
        '
        Me.ClearTrainNr_29.BackColor = System.Drawing.SystemColors.Control
        Me.ClearTrainNr_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearTrainNr_29.Enabled = False
        Me.ClearTrainNr_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearTrainNr_29.Location = New System.Drawing.Point(508, 396)
        Me.ClearTrainNr_29.Name = "ClearTrainNr_29"
        Me.ClearTrainNr_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearTrainNr_29.Size = New System.Drawing.Size(22, 22)
        Me.ClearTrainNr_29.TabIndex = 1842
        Me.ClearTrainNr_29.Text = "D"
        Me.ClearTrainNr_29.UseVisualStyleBackColor = False
        '
        'ClearTrainNr_28
        '
        Me.ClearTrainNr_28.BackColor = System.Drawing.SystemColors.Control
        Me.ClearTrainNr_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearTrainNr_28.Enabled = False
        Me.ClearTrainNr_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearTrainNr_28.Location = New System.Drawing.Point(508, 331)
        Me.ClearTrainNr_28.Name = "ClearTrainNr_28"
        Me.ClearTrainNr_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearTrainNr_28.Size = New System.Drawing.Size(22, 22)
        Me.ClearTrainNr_28.TabIndex = 1841
        Me.ClearTrainNr_28.Text = "D"
        Me.ClearTrainNr_28.UseVisualStyleBackColor = False
        '
        'ClearTrainNr_27
        '
        Me.ClearTrainNr_27.BackColor = System.Drawing.SystemColors.Control
        Me.ClearTrainNr_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearTrainNr_27.Enabled = False
        Me.ClearTrainNr_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearTrainNr_27.Location = New System.Drawing.Point(508, 266)
        Me.ClearTrainNr_27.Name = "ClearTrainNr_27"
        Me.ClearTrainNr_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearTrainNr_27.Size = New System.Drawing.Size(22, 22)
        Me.ClearTrainNr_27.TabIndex = 1840
        Me.ClearTrainNr_27.Text = "D"
        Me.ClearTrainNr_27.UseVisualStyleBackColor = False
        '
        'ClearTrainNr_26
        '
        Me.ClearTrainNr_26.BackColor = System.Drawing.SystemColors.Control
        Me.ClearTrainNr_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearTrainNr_26.Enabled = False
        Me.ClearTrainNr_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearTrainNr_26.Location = New System.Drawing.Point(508, 201)
        Me.ClearTrainNr_26.Name = "ClearTrainNr_26"
        Me.ClearTrainNr_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearTrainNr_26.Size = New System.Drawing.Size(22, 22)
        Me.ClearTrainNr_26.TabIndex = 1839
        Me.ClearTrainNr_26.Text = "D"
        Me.ClearTrainNr_26.UseVisualStyleBackColor = False
        '
        'ClearTrainNr_25
        '
        Me.ClearTrainNr_25.BackColor = System.Drawing.SystemColors.Control
        Me.ClearTrainNr_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearTrainNr_25.Enabled = False
        Me.ClearTrainNr_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearTrainNr_25.Location = New System.Drawing.Point(508, 136)
    End Sub

End Class
