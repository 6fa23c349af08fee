<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCentralSetup
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Reg0x41 As System.Windows.Forms.TextBox
	Public WithEvents Reg0x40 As System.Windows.Forms.TextBox
	Public WithEvents BDanswer_1 As System.Windows.Forms.RadioButton
	Public WithEvents BDanswer_0 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_9 As System.Windows.Forms.GroupBox
	Public WithEvents SpeedStopIdle_1 As System.Windows.Forms.RadioButton
	Public WithEvents SpeedStopIdle_0 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_8 As System.Windows.Forms.GroupBox
	Public WithEvents AdrMoveButton_1 As System.Windows.Forms.RadioButton
	Public WithEvents AdrMoveButton_0 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_7 As System.Windows.Forms.GroupBox
	Public WithEvents StopSpeedButton_1 As System.Windows.Forms.RadioButton
	Public WithEvents StopSpeedButton_0 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_6 As System.Windows.Forms.GroupBox
	Public WithEvents HandheldIDbutton_1 As System.Windows.Forms.RadioButton
	Public WithEvents HandheldIDbutton_0 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_5 As System.Windows.Forms.GroupBox
	Public WithEvents Railcombutton_1 As System.Windows.Forms.RadioButton
	Public WithEvents Railcombutton_0 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_4 As System.Windows.Forms.GroupBox
	Public WithEvents RailsyncButton_1 As System.Windows.Forms.RadioButton
	Public WithEvents RailsyncButton_0 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_3 As System.Windows.Forms.GroupBox
	Public WithEvents Brightness As System.Windows.Forms.TextBox
	Public WithEvents VScroll5 As System.Windows.Forms.VScrollBar
	Public WithEvents CentralDefault_2 As System.Windows.Forms.GroupBox
	Public WithEvents StartDef_0 As System.Windows.Forms.RadioButton
	Public WithEvents StartDef_1 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_1 As System.Windows.Forms.GroupBox
	Public WithEvents SpeedDef_0 As System.Windows.Forms.RadioButton
	Public WithEvents SpeedDef_1 As System.Windows.Forms.RadioButton
	Public WithEvents CentralDefault_0 As System.Windows.Forms.GroupBox
	Public WithEvents WriteDefault As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Reg0x41 = New System.Windows.Forms.TextBox()
        Me.Reg0x40 = New System.Windows.Forms.TextBox()
        Me.CentralDefault_9 = New System.Windows.Forms.GroupBox()
        Me.BDadr = New System.Windows.Forms.TextBox()
        Me.BDanswer_1 = New System.Windows.Forms.RadioButton()
        Me.BDanswer_0 = New System.Windows.Forms.RadioButton()
        Me.CentralDefault_8 = New System.Windows.Forms.GroupBox()
        Me.SpeedStopIdle_1 = New System.Windows.Forms.RadioButton()
        Me.SpeedStopIdle_0 = New System.Windows.Forms.RadioButton()
        Me.CentralDefault_7 = New System.Windows.Forms.GroupBox()
        Me.AdrMoveButton_1 = New System.Windows.Forms.RadioButton()
        Me.AdrMoveButton_0 = New System.Windows.Forms.RadioButton()
        Me.CentralDefault_6 = New System.Windows.Forms.GroupBox()
        Me.StopSpeedButton_1 = New System.Windows.Forms.RadioButton()
        Me.StopSpeedButton_0 = New System.Windows.Forms.RadioButton()
        Me.CentralDefault_5 = New System.Windows.Forms.GroupBox()
        Me.HandheldIDbutton_1 = New System.Windows.Forms.RadioButton()
        Me.HandheldIDbutton_0 = New System.Windows.Forms.RadioButton()
        Me.CentralDefault_4 = New System.Windows.Forms.GroupBox()
        Me.Railcombutton_1 = New System.Windows.Forms.RadioButton()
        Me.Railcombutton_0 = New System.Windows.Forms.RadioButton()
        Me.CentralDefault_3 = New System.Windows.Forms.GroupBox()
        Me.RailsyncButton_1 = New System.Windows.Forms.RadioButton()
        Me.RailsyncButton_0 = New System.Windows.Forms.RadioButton()
        Me.CentralDefault_2 = New System.Windows.Forms.GroupBox()
        Me.Brightness = New System.Windows.Forms.TextBox()
        Me.VScroll5 = New System.Windows.Forms.VScrollBar()
        Me.CentralDefault_1 = New System.Windows.Forms.GroupBox()
        Me.StartDef_0 = New System.Windows.Forms.RadioButton()
        Me.StartDef_1 = New System.Windows.Forms.RadioButton()
        Me.CentralDefault_0 = New System.Windows.Forms.GroupBox()
        Me.SpeedDef_0 = New System.Windows.Forms.RadioButton()
        Me.SpeedDef_1 = New System.Windows.Forms.RadioButton()
        Me.WriteDefault = New System.Windows.Forms.Button()
        Me.CentralDefault_9.SuspendLayout()
        Me.CentralDefault_8.SuspendLayout()
        Me.CentralDefault_7.SuspendLayout()
        Me.CentralDefault_6.SuspendLayout()
        Me.CentralDefault_5.SuspendLayout()
        Me.CentralDefault_4.SuspendLayout()
        Me.CentralDefault_3.SuspendLayout()
        Me.CentralDefault_2.SuspendLayout()
        Me.CentralDefault_1.SuspendLayout()
        Me.CentralDefault_0.SuspendLayout()
        Me.SuspendLayout()
        '
        'Reg0x41
        '
        Me.Reg0x41.AcceptsReturn = True
        Me.Reg0x41.BackColor = System.Drawing.SystemColors.Window
        Me.Reg0x41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Reg0x41.Enabled = False
        Me.Reg0x41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Reg0x41.Location = New System.Drawing.Point(288, 168)
        Me.Reg0x41.MaxLength = 0
        Me.Reg0x41.Name = "Reg0x41"
        Me.Reg0x41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reg0x41.Size = New System.Drawing.Size(33, 20)
        Me.Reg0x41.TabIndex = 32
        Me.Reg0x41.Text = "0"
        Me.Reg0x41.Visible = False
        '
        'Reg0x40
        '
        Me.Reg0x40.AcceptsReturn = True
        Me.Reg0x40.BackColor = System.Drawing.SystemColors.Window
        Me.Reg0x40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Reg0x40.Enabled = False
        Me.Reg0x40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Reg0x40.Location = New System.Drawing.Point(248, 168)
        Me.Reg0x40.MaxLength = 0
        Me.Reg0x40.Name = "Reg0x40"
        Me.Reg0x40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reg0x40.Size = New System.Drawing.Size(33, 20)
        Me.Reg0x40.TabIndex = 31
        Me.Reg0x40.Text = "0"
        Me.Reg0x40.Visible = False
        '
        'CentralDefault_9
        '
        Me.CentralDefault_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_9.Controls.Add(Me.BDadr)
        Me.CentralDefault_9.Controls.Add(Me.BDanswer_1)
        Me.CentralDefault_9.Controls.Add(Me.BDanswer_0)
        Me.CentralDefault_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CentralDefault_9.Location = New System.Drawing.Point(128, 144)
        Me.CentralDefault_9.Name = "CentralDefault_9"
        Me.CentralDefault_9.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_9.Size = New System.Drawing.Size(105, 57)
        Me.CentralDefault_9.TabIndex = 26
        Me.CentralDefault_9.TabStop = False
        Me.CentralDefault_9.Text = "0xBD Answer"
        '
        'BDadr
        '
        Me.BDadr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BDadr.Location = New System.Drawing.Point(56, 24)
        Me.BDadr.Name = "BDadr"
        Me.BDadr.Size = New System.Drawing.Size(33, 20)
        Me.BDadr.TabIndex = 29
        Me.BDadr.Text = "256"
        Me.BDadr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BDanswer_1
        '
        Me.BDanswer_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BDanswer_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BDanswer_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BDanswer_1.Location = New System.Drawing.Point(16, 32)
        Me.BDanswer_1.Name = "BDanswer_1"
        Me.BDanswer_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BDanswer_1.Size = New System.Drawing.Size(49, 17)
        Me.BDanswer_1.TabIndex = 28
        Me.BDanswer_1.TabStop = True
        Me.BDanswer_1.Text = "OFF"
        Me.BDanswer_1.UseVisualStyleBackColor = False
        '
        'BDanswer_0
        '
        Me.BDanswer_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BDanswer_0.Checked = True
        Me.BDanswer_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BDanswer_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BDanswer_0.Location = New System.Drawing.Point(16, 16)
        Me.BDanswer_0.Name = "BDanswer_0"
        Me.BDanswer_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BDanswer_0.Size = New System.Drawing.Size(49, 17)
        Me.BDanswer_0.TabIndex = 27
        Me.BDanswer_0.TabStop = True
        Me.BDanswer_0.Text = "ON"
        Me.BDanswer_0.UseVisualStyleBackColor = False
        '
        'CentralDefault_8
        '
        Me.CentralDefault_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_8.Controls.Add(Me.SpeedStopIdle_1)
        Me.CentralDefault_8.Controls.Add(Me.SpeedStopIdle_0)
        Me.CentralDefault_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CentralDefault_8.Location = New System.Drawing.Point(128, 80)
        Me.CentralDefault_8.Name = "CentralDefault_8"
        Me.CentralDefault_8.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_8.Size = New System.Drawing.Size(145, 57)
        Me.CentralDefault_8.TabIndex = 25
        Me.CentralDefault_8.TabStop = False
        Me.CentralDefault_8.Text = "Speed Stop/Idle"
        '
        'SpeedStopIdle_1
        '
        Me.SpeedStopIdle_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpeedStopIdle_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedStopIdle_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SpeedStopIdle_1.Location = New System.Drawing.Point(16, 32)
        Me.SpeedStopIdle_1.Name = "SpeedStopIdle_1"
        Me.SpeedStopIdle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedStopIdle_1.Size = New System.Drawing.Size(65, 17)
        Me.SpeedStopIdle_1.TabIndex = 30
        Me.SpeedStopIdle_1.TabStop = True
        Me.SpeedStopIdle_1.Text = "OFF"
        Me.SpeedStopIdle_1.UseVisualStyleBackColor = False
        '
        'SpeedStopIdle_0
        '
        Me.SpeedStopIdle_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpeedStopIdle_0.Checked = True
        Me.SpeedStopIdle_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedStopIdle_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SpeedStopIdle_0.Location = New System.Drawing.Point(16, 16)
        Me.SpeedStopIdle_0.Name = "SpeedStopIdle_0"
        Me.SpeedStopIdle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedStopIdle_0.Size = New System.Drawing.Size(65, 17)
        Me.SpeedStopIdle_0.TabIndex = 29
        Me.SpeedStopIdle_0.TabStop = True
        Me.SpeedStopIdle_0.Text = "ON"
        Me.SpeedStopIdle_0.UseVisualStyleBackColor = False
        '
        'CentralDefault_7
        '
        Me.CentralDefault_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_7.Controls.Add(Me.AdrMoveButton_1)
        Me.CentralDefault_7.Controls.Add(Me.AdrMoveButton_0)
        Me.CentralDefault_7.ForeColor = System.Drawing.Color.Red
        Me.CentralDefault_7.Location = New System.Drawing.Point(336, 8)
        Me.CentralDefault_7.Name = "CentralDefault_7"
        Me.CentralDefault_7.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_7.Size = New System.Drawing.Size(105, 57)
        Me.CentralDefault_7.TabIndex = 22
        Me.CentralDefault_7.TabStop = False
        Me.CentralDefault_7.Text = "ADR ? Move"
        Me.CentralDefault_7.Visible = False
        '
        'AdrMoveButton_1
        '
        Me.AdrMoveButton_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AdrMoveButton_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdrMoveButton_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AdrMoveButton_1.Location = New System.Drawing.Point(8, 16)
        Me.AdrMoveButton_1.Name = "AdrMoveButton_1"
        Me.AdrMoveButton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdrMoveButton_1.Size = New System.Drawing.Size(81, 17)
        Me.AdrMoveButton_1.TabIndex = 24
        Me.AdrMoveButton_1.TabStop = True
        Me.AdrMoveButton_1.Text = "Adr-Move"
        Me.AdrMoveButton_1.UseVisualStyleBackColor = False
        '
        'AdrMoveButton_0
        '
        Me.AdrMoveButton_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AdrMoveButton_0.Checked = True
        Me.AdrMoveButton_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdrMoveButton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AdrMoveButton_0.Location = New System.Drawing.Point(8, 32)
        Me.AdrMoveButton_0.Name = "AdrMoveButton_0"
        Me.AdrMoveButton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdrMoveButton_0.Size = New System.Drawing.Size(81, 17)
        Me.AdrMoveButton_0.TabIndex = 23
        Me.AdrMoveButton_0.TabStop = True
        Me.AdrMoveButton_0.Text = "Adr+Move"
        Me.AdrMoveButton_0.UseVisualStyleBackColor = False
        '
        'CentralDefault_6
        '
        Me.CentralDefault_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_6.Controls.Add(Me.StopSpeedButton_1)
        Me.CentralDefault_6.Controls.Add(Me.StopSpeedButton_0)
        Me.CentralDefault_6.ForeColor = System.Drawing.Color.Red
        Me.CentralDefault_6.Location = New System.Drawing.Point(271, 80)
        Me.CentralDefault_6.Name = "CentralDefault_6"
        Me.CentralDefault_6.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_6.Size = New System.Drawing.Size(82, 57)
        Me.CentralDefault_6.TabIndex = 19
        Me.CentralDefault_6.TabStop = False
        Me.CentralDefault_6.Text = "StopSpeed"
        Me.CentralDefault_6.Visible = False
        '
        'StopSpeedButton_1
        '
        Me.StopSpeedButton_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StopSpeedButton_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.StopSpeedButton_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StopSpeedButton_1.Location = New System.Drawing.Point(8, 16)
        Me.StopSpeedButton_1.Name = "StopSpeedButton_1"
        Me.StopSpeedButton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StopSpeedButton_1.Size = New System.Drawing.Size(41, 17)
        Me.StopSpeedButton_1.TabIndex = 21
        Me.StopSpeedButton_1.TabStop = True
        Me.StopSpeedButton_1.Text = "1"
        Me.StopSpeedButton_1.UseVisualStyleBackColor = False
        '
        'StopSpeedButton_0
        '
        Me.StopSpeedButton_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StopSpeedButton_0.Checked = True
        Me.StopSpeedButton_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.StopSpeedButton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StopSpeedButton_0.Location = New System.Drawing.Point(8, 32)
        Me.StopSpeedButton_0.Name = "StopSpeedButton_0"
        Me.StopSpeedButton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StopSpeedButton_0.Size = New System.Drawing.Size(41, 17)
        Me.StopSpeedButton_0.TabIndex = 20
        Me.StopSpeedButton_0.TabStop = True
        Me.StopSpeedButton_0.Text = "0"
        Me.StopSpeedButton_0.UseVisualStyleBackColor = False
        '
        'CentralDefault_5
        '
        Me.CentralDefault_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_5.Controls.Add(Me.HandheldIDbutton_1)
        Me.CentralDefault_5.Controls.Add(Me.HandheldIDbutton_0)
        Me.CentralDefault_5.ForeColor = System.Drawing.Color.Red
        Me.CentralDefault_5.Location = New System.Drawing.Point(360, 80)
        Me.CentralDefault_5.Name = "CentralDefault_5"
        Me.CentralDefault_5.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_5.Size = New System.Drawing.Size(89, 57)
        Me.CentralDefault_5.TabIndex = 12
        Me.CentralDefault_5.TabStop = False
        Me.CentralDefault_5.Text = "Handheld ID"
        Me.CentralDefault_5.Visible = False
        '
        'HandheldIDbutton_1
        '
        Me.HandheldIDbutton_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HandheldIDbutton_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HandheldIDbutton_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HandheldIDbutton_1.Location = New System.Drawing.Point(16, 16)
        Me.HandheldIDbutton_1.Name = "HandheldIDbutton_1"
        Me.HandheldIDbutton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HandheldIDbutton_1.Size = New System.Drawing.Size(65, 17)
        Me.HandheldIDbutton_1.TabIndex = 18
        Me.HandheldIDbutton_1.TabStop = True
        Me.HandheldIDbutton_1.Text = "ON"
        Me.HandheldIDbutton_1.UseVisualStyleBackColor = False
        '
        'HandheldIDbutton_0
        '
        Me.HandheldIDbutton_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HandheldIDbutton_0.Checked = True
        Me.HandheldIDbutton_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.HandheldIDbutton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HandheldIDbutton_0.Location = New System.Drawing.Point(16, 32)
        Me.HandheldIDbutton_0.Name = "HandheldIDbutton_0"
        Me.HandheldIDbutton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HandheldIDbutton_0.Size = New System.Drawing.Size(65, 17)
        Me.HandheldIDbutton_0.TabIndex = 17
        Me.HandheldIDbutton_0.TabStop = True
        Me.HandheldIDbutton_0.Text = "OFF"
        Me.HandheldIDbutton_0.UseVisualStyleBackColor = False
        '
        'CentralDefault_4
        '
        Me.CentralDefault_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_4.Controls.Add(Me.Railcombutton_1)
        Me.CentralDefault_4.Controls.Add(Me.Railcombutton_0)
        Me.CentralDefault_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CentralDefault_4.Location = New System.Drawing.Point(16, 144)
        Me.CentralDefault_4.Name = "CentralDefault_4"
        Me.CentralDefault_4.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_4.Size = New System.Drawing.Size(106, 57)
        Me.CentralDefault_4.TabIndex = 11
        Me.CentralDefault_4.TabStop = False
        Me.CentralDefault_4.Text = "RailCom"
        Me.CentralDefault_4.Visible = False
        '
        'Railcombutton_1
        '
        Me.Railcombutton_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Railcombutton_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Railcombutton_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Railcombutton_1.Location = New System.Drawing.Point(16, 32)
        Me.Railcombutton_1.Name = "Railcombutton_1"
        Me.Railcombutton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Railcombutton_1.Size = New System.Drawing.Size(73, 17)
        Me.Railcombutton_1.TabIndex = 14
        Me.Railcombutton_1.TabStop = True
        Me.Railcombutton_1.Text = "OFF"
        Me.Railcombutton_1.UseVisualStyleBackColor = False
        '
        'Railcombutton_0
        '
        Me.Railcombutton_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Railcombutton_0.Checked = True
        Me.Railcombutton_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Railcombutton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Railcombutton_0.Location = New System.Drawing.Point(16, 16)
        Me.Railcombutton_0.Name = "Railcombutton_0"
        Me.Railcombutton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Railcombutton_0.Size = New System.Drawing.Size(73, 17)
        Me.Railcombutton_0.TabIndex = 13
        Me.Railcombutton_0.TabStop = True
        Me.Railcombutton_0.Text = "ON"
        Me.Railcombutton_0.UseVisualStyleBackColor = False
        '
        'CentralDefault_3
        '
        Me.CentralDefault_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_3.Controls.Add(Me.RailsyncButton_1)
        Me.CentralDefault_3.Controls.Add(Me.RailsyncButton_0)
        Me.CentralDefault_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CentralDefault_3.Location = New System.Drawing.Point(16, 80)
        Me.CentralDefault_3.Name = "CentralDefault_3"
        Me.CentralDefault_3.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_3.Size = New System.Drawing.Size(106, 57)
        Me.CentralDefault_3.TabIndex = 10
        Me.CentralDefault_3.TabStop = False
        Me.CentralDefault_3.Text = "GPOFF Railsync"
        '
        'RailsyncButton_1
        '
        Me.RailsyncButton_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RailsyncButton_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RailsyncButton_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RailsyncButton_1.Location = New System.Drawing.Point(16, 32)
        Me.RailsyncButton_1.Name = "RailsyncButton_1"
        Me.RailsyncButton_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RailsyncButton_1.Size = New System.Drawing.Size(73, 17)
        Me.RailsyncButton_1.TabIndex = 16
        Me.RailsyncButton_1.TabStop = True
        Me.RailsyncButton_1.Text = "OFF"
        Me.RailsyncButton_1.UseVisualStyleBackColor = False
        '
        'RailsyncButton_0
        '
        Me.RailsyncButton_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RailsyncButton_0.Checked = True
        Me.RailsyncButton_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.RailsyncButton_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RailsyncButton_0.Location = New System.Drawing.Point(16, 16)
        Me.RailsyncButton_0.Name = "RailsyncButton_0"
        Me.RailsyncButton_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RailsyncButton_0.Size = New System.Drawing.Size(73, 17)
        Me.RailsyncButton_0.TabIndex = 15
        Me.RailsyncButton_0.TabStop = True
        Me.RailsyncButton_0.Text = "ON"
        Me.RailsyncButton_0.UseVisualStyleBackColor = False
        '
        'CentralDefault_2
        '
        Me.CentralDefault_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_2.Controls.Add(Me.Brightness)
        Me.CentralDefault_2.Controls.Add(Me.VScroll5)
        Me.CentralDefault_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CentralDefault_2.Location = New System.Drawing.Point(216, 8)
        Me.CentralDefault_2.Name = "CentralDefault_2"
        Me.CentralDefault_2.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_2.Size = New System.Drawing.Size(105, 57)
        Me.CentralDefault_2.TabIndex = 7
        Me.CentralDefault_2.TabStop = False
        Me.CentralDefault_2.Text = "Light Intensity"
        '
        'Brightness
        '
        Me.Brightness.AcceptsReturn = True
        Me.Brightness.BackColor = System.Drawing.SystemColors.Window
        Me.Brightness.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Brightness.Enabled = False
        Me.Brightness.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Brightness.Location = New System.Drawing.Point(24, 24)
        Me.Brightness.MaxLength = 0
        Me.Brightness.Name = "Brightness"
        Me.Brightness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Brightness.Size = New System.Drawing.Size(24, 20)
        Me.Brightness.TabIndex = 9
        Me.Brightness.Text = "7"
        '
        'VScroll5
        '
        Me.VScroll5.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll5.LargeChange = 1
        Me.VScroll5.Location = New System.Drawing.Point(64, 16)
        Me.VScroll5.Maximum = 15
        Me.VScroll5.Name = "VScroll5"
        Me.VScroll5.Size = New System.Drawing.Size(17, 32)
        Me.VScroll5.TabIndex = 8
        Me.VScroll5.TabStop = True
        Me.VScroll5.Value = 7
        '
        'CentralDefault_1
        '
        Me.CentralDefault_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_1.Controls.Add(Me.StartDef_0)
        Me.CentralDefault_1.Controls.Add(Me.StartDef_1)
        Me.CentralDefault_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CentralDefault_1.Location = New System.Drawing.Point(128, 8)
        Me.CentralDefault_1.Name = "CentralDefault_1"
        Me.CentralDefault_1.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_1.Size = New System.Drawing.Size(73, 57)
        Me.CentralDefault_1.TabIndex = 4
        Me.CentralDefault_1.TabStop = False
        Me.CentralDefault_1.Text = "Startup"
        '
        'StartDef_0
        '
        Me.StartDef_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartDef_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.StartDef_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StartDef_0.Location = New System.Drawing.Point(8, 32)
        Me.StartDef_0.Name = "StartDef_0"
        Me.StartDef_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartDef_0.Size = New System.Drawing.Size(59, 17)
        Me.StartDef_0.TabIndex = 6
        Me.StartDef_0.TabStop = True
        Me.StartDef_0.Text = "STOP"
        Me.StartDef_0.UseVisualStyleBackColor = False
        '
        'StartDef_1
        '
        Me.StartDef_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartDef_1.Checked = True
        Me.StartDef_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.StartDef_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StartDef_1.Location = New System.Drawing.Point(8, 16)
        Me.StartDef_1.Name = "StartDef_1"
        Me.StartDef_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartDef_1.Size = New System.Drawing.Size(59, 17)
        Me.StartDef_1.TabIndex = 5
        Me.StartDef_1.TabStop = True
        Me.StartDef_1.Text = "GO"
        Me.StartDef_1.UseVisualStyleBackColor = False
        '
        'CentralDefault_0
        '
        Me.CentralDefault_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CentralDefault_0.Controls.Add(Me.SpeedDef_0)
        Me.CentralDefault_0.Controls.Add(Me.SpeedDef_1)
        Me.CentralDefault_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CentralDefault_0.Location = New System.Drawing.Point(16, 8)
        Me.CentralDefault_0.Name = "CentralDefault_0"
        Me.CentralDefault_0.Padding = New System.Windows.Forms.Padding(0)
        Me.CentralDefault_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CentralDefault_0.Size = New System.Drawing.Size(106, 57)
        Me.CentralDefault_0.TabIndex = 1
        Me.CentralDefault_0.TabStop = False
        Me.CentralDefault_0.Text = "Speed"
        '
        'SpeedDef_0
        '
        Me.SpeedDef_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpeedDef_0.Checked = True
        Me.SpeedDef_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedDef_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SpeedDef_0.Location = New System.Drawing.Point(8, 32)
        Me.SpeedDef_0.Name = "SpeedDef_0"
        Me.SpeedDef_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedDef_0.Size = New System.Drawing.Size(43, 17)
        Me.SpeedDef_0.TabIndex = 0
        Me.SpeedDef_0.TabStop = True
        Me.SpeedDef_0.Text = "28"
        Me.SpeedDef_0.UseVisualStyleBackColor = False
        '
        'SpeedDef_1
        '
        Me.SpeedDef_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpeedDef_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedDef_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SpeedDef_1.Location = New System.Drawing.Point(8, 16)
        Me.SpeedDef_1.Name = "SpeedDef_1"
        Me.SpeedDef_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedDef_1.Size = New System.Drawing.Size(43, 17)
        Me.SpeedDef_1.TabIndex = 1
        Me.SpeedDef_1.TabStop = True
        Me.SpeedDef_1.Text = "128"
        Me.SpeedDef_1.UseVisualStyleBackColor = False
        '
        'WriteDefault
        '
        Me.WriteDefault.BackColor = System.Drawing.SystemColors.Control
        Me.WriteDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.WriteDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WriteDefault.Location = New System.Drawing.Point(368, 176)
        Me.WriteDefault.Name = "WriteDefault"
        Me.WriteDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WriteDefault.Size = New System.Drawing.Size(73, 25)
        Me.WriteDefault.TabIndex = 0
        Me.WriteDefault.Text = "OK"
        Me.WriteDefault.UseVisualStyleBackColor = False
        '
        'FrmCentralSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(456, 216)
        Me.ControlBox = False
        Me.Controls.Add(Me.Reg0x41)
        Me.Controls.Add(Me.Reg0x40)
        Me.Controls.Add(Me.CentralDefault_9)
        Me.Controls.Add(Me.CentralDefault_8)
        Me.Controls.Add(Me.CentralDefault_7)
        Me.Controls.Add(Me.CentralDefault_6)
        Me.Controls.Add(Me.CentralDefault_5)
        Me.Controls.Add(Me.CentralDefault_4)
        Me.Controls.Add(Me.CentralDefault_3)
        Me.Controls.Add(Me.CentralDefault_2)
        Me.Controls.Add(Me.CentralDefault_1)
        Me.Controls.Add(Me.CentralDefault_0)
        Me.Controls.Add(Me.WriteDefault)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCentralSetup"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "LocoCentral Setup"
        Me.CentralDefault_9.ResumeLayout(False)
        Me.CentralDefault_9.PerformLayout()
        Me.CentralDefault_8.ResumeLayout(False)
        Me.CentralDefault_7.ResumeLayout(False)
        Me.CentralDefault_6.ResumeLayout(False)
        Me.CentralDefault_5.ResumeLayout(False)
        Me.CentralDefault_4.ResumeLayout(False)
        Me.CentralDefault_3.ResumeLayout(False)
        Me.CentralDefault_2.ResumeLayout(False)
        Me.CentralDefault_2.PerformLayout()
        Me.CentralDefault_1.ResumeLayout(False)
        Me.CentralDefault_0.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
	Friend WithEvents BDadr As TextBox
#End Region
End Class
