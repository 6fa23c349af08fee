Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
		Me.Testbutton_7.BackColor = System.Drawing.SystemColors.Control
		Me.Testbutton_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Testbutton_7.Enabled = False
		Me.Testbutton_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Testbutton_7.Location = New System.Drawing.Point(74, 21)
		Me.Testbutton_7.Name = "Testbutton_7"
		Me.Testbutton_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Testbutton_7.Size = New System.Drawing.Size(28, 20)
		Me.Testbutton_7.TabIndex = 769
		Me.Testbutton_7.Text = "P"
		Me.Testbutton_7.UseVisualStyleBackColor = False
		Me.Testbutton_6.BackColor = System.Drawing.SystemColors.Control
		Me.Testbutton_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Testbutton_6.Enabled = False
		Me.Testbutton_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Testbutton_6.Location = New System.Drawing.Point(38, 21)
		Me.Testbutton_6.Name = "Testbutton_6"
		Me.Testbutton_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Testbutton_6.Size = New System.Drawing.Size(28, 20)
		Me.Testbutton_6.TabIndex = 768
		Me.Testbutton_6.Text = "P"
		Me.Testbutton_6.UseVisualStyleBackColor = False
		Me.Testbutton_5.BackColor = System.Drawing.SystemColors.Control
		Me.Testbutton_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Testbutton_5.Enabled = False
		Me.Testbutton_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Testbutton_5.Location = New System.Drawing.Point(3, 21)
		Me.Testbutton_5.Name = "Testbutton_5"
		Me.Testbutton_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Testbutton_5.Size = New System.Drawing.Size(28, 20)
		Me.Testbutton_5.TabIndex = 767
		Me.Testbutton_5.Text = "P"
		Me.Testbutton_5.UseVisualStyleBackColor = False
		Me.VScroll4_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4_12.LargeChange = 1
		Me.VScroll4_12.Location = New System.Drawing.Point(253, 203)
		Me.VScroll4_12.Maximum = 7
		Me.VScroll4_12.Name = "VScroll4_12"
		Me.VScroll4_12.Size = New System.Drawing.Size(17, 29)
		Me.VScroll4_12.TabIndex = 763
		Me.VScroll4_12.TabStop = True
		Me.VScroll4_12.Tag = "127"
		Me.VScroll4_12.Value = 7
		Me.VScroll4_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4_11.LargeChange = 1
		Me.VScroll4_11.Location = New System.Drawing.Point(218, 203)
		Me.VScroll4_11.Maximum = 7
		Me.VScroll4_11.Name = "VScroll4_11"
		Me.VScroll4_11.Size = New System.Drawing.Size(17, 29)
		Me.VScroll4_11.TabIndex = 762
		Me.VScroll4_11.TabStop = True
		Me.VScroll4_11.Tag = "127"
		Me.VScroll4_11.Value = 7
		Me.VScroll4_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4_10.LargeChange = 1
		Me.VScroll4_10.Location = New System.Drawing.Point(183, 203)
		Me.VScroll4_10.Maximum = 7
		Me.VScroll4_10.Name = "VScroll4_10"
		Me.VScroll4_10.Size = New System.Drawing.Size(17, 29)
		Me.VScroll4_10.TabIndex = 761
		Me.VScroll4_10.TabStop = True
		Me.VScroll4_10.Tag = "127"
		Me.VScroll4_10.Value = 7
		Me.VScroll4_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4_9.LargeChange = 1
		Me.VScroll4_9.Location = New System.Drawing.Point(148, 203)
		Me.VScroll4_9.Maximum = 7
		Me.VScroll4_9.Name = "VScroll4_9"
		Me.VScroll4_9.Size = New System.Drawing.Size(17, 29)
		Me.VScroll4_9.TabIndex = 760
		Me.VScroll4_9.TabStop = True
		Me.VScroll4_9.Tag = "127"
		Me.VScroll4_9.Value = 7
		Me.VScroll4_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4_8.LargeChange = 1
		Me.VScroll4_8.Location = New System.Drawing.Point(113, 203)
		Me.VScroll4_8.Maximum = 7
		Me.VScroll4_8.Name = "VScroll4_8"
		Me.VScroll4_8.Size = New System.Drawing.Size(17, 29)
		Me.VScroll4_8.TabIndex = 759
		Me.VScroll4_8.TabStop = True
		Me.VScroll4_8.Tag = "127"
		Me.VScroll4_8.Value = 7
		Me.VScroll4_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4_7.LargeChange = 1
		Me.VScroll4_7.Location = New System.Drawing.Point(79, 203)
		Me.VScroll4_7.Maximum = 7
		Me.VScroll4_7.Name = "VScroll4_7"
		Me.VScroll4_7.Size = New System.Drawing.Size(17, 29)
		Me.VScroll4_7.TabIndex = 758
		Me.VScroll4_7.TabStop = True
		Me.VScroll4_7.Tag = "127"
		Me.VScroll4_7.Value = 7
		Me.VScroll4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4_6.LargeChange = 1
		Me.VScroll4_6.Location = New System.Drawing.Point(43, 203)
		Me.VScroll4_6.Maximum = 7
		Me.VScroll4_6.Name = "VScroll4_6"
		Me.VScroll4_6.Size = New System.Drawing.Size(17, 29)
		Me.VScroll4_6.TabIndex = 757
		Me.VScroll4_6.TabStop = True
		Me.VScroll4_6.Tag = "127"
		Me.VScroll4_6.Value = 7
		Me.VScroll4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4_5.LargeChange = 1
		Me.VScroll4_5.Location = New System.Drawing.Point(8, 203)
		Me.VScroll4_5.Maximum = 7
		Me.VScroll4_5.Name = "VScroll4_5"
		Me.VScroll4_5.Size = New System.Drawing.Size(17, 29)
		Me.VScroll4_5.TabIndex = 756
		Me.VScroll4_5.TabStop = True
		Me.VScroll4_5.Tag = "127"
		Me.VScroll4_5.Value = 7
		Me.VScroll3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll3_12.LargeChange = 1
		Me.VScroll3_12.Location = New System.Drawing.Point(253, 140)
		Me.VScroll3_12.Maximum = 127
		Me.VScroll3_12.Minimum = 1
		Me.VScroll3_12.Name = "VScroll3_12"
		Me.VScroll3_12.Size = New System.Drawing.Size(17, 29)
		Me.VScroll3_12.TabIndex = 745
		Me.VScroll3_12.TabStop = True
		Me.VScroll3_12.Value = 1
		Me.VScroll2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll2_12.LargeChange = 1
		Me.VScroll2_12.Location = New System.Drawing.Point(253, 76)
		Me.VScroll2_12.Maximum = 127
		Me.VScroll2_12.Minimum = 1
		Me.VScroll2_12.Name = "VScroll2_12"
		Me.VScroll2_12.Size = New System.Drawing.Size(17, 29)
		Me.VScroll2_12.TabIndex = 744
		Me.VScroll2_12.TabStop = True
		Me.VScroll2_12.Value = 127
		Me.VScroll3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll3_11.LargeChange = 1
		Me.VScroll3_11.Location = New System.Drawing.Point(218, 140)
		Me.VScroll3_11.Maximum = 127
		Me.VScroll3_11.Minimum = 1
		Me.VScroll3_11.Name = "VScroll3_11"
		Me.VScroll3_11.Size = New System.Drawing.Size(17, 29)
		Me.VScroll3_11.TabIndex = 743
		Me.VScroll3_11.TabStop = True
		Me.VScroll3_11.Value = 1
		Me.VScroll2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll2_11.LargeChange = 1
		Me.VScroll2_11.Location = New System.Drawing.Point(218, 76)
		Me.VScroll2_11.Maximum = 127
		Me.VScroll2_11.Minimum = 1
		Me.VScroll2_11.Name = "VScroll2_11"
		Me.VScroll2_11.Size = New System.Drawing.Size(17, 29)
		Me.VScroll2_11.TabIndex = 742
		Me.VScroll2_11.TabStop = True
		Me.VScroll2_11.Value = 127
		Me.VScroll3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll3_10.LargeChange = 1
		Me.VScroll3_10.Location = New System.Drawing.Point(184, 140)
		Me.VScroll3_10.Maximum = 127
		Me.VScroll3_10.Minimum = 1
		Me.VScroll3_10.Name = "VScroll3_10"
		Me.VScroll3_10.Size = New System.Drawing.Size(17, 29)
		Me.VScroll3_10.TabIndex = 741
		Me.VScroll3_10.TabStop = True
		Me.VScroll3_10.Value = 1
		Me.VScroll2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll2_10.LargeChange = 1
		Me.VScroll2_10.Location = New System.Drawing.Point(183, 76)
		Me.VScroll2_10.Maximum = 127
		Me.VScroll2_10.Minimum = 1
		Me.VScroll2_10.Name = "VScroll2_10"
		Me.VScroll2_10.Size = New System.Drawing.Size(17, 29)
		Me.VScroll2_10.TabIndex = 740
		Me.VScroll2_10.TabStop = True
		Me.VScroll2_10.Value = 127
		Me.VScroll3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll3_9.LargeChange = 1
		Me.VScroll3_9.Location = New System.Drawing.Point(148, 140)
		Me.VScroll3_9.Maximum = 127
		Me.VScroll3_9.Minimum = 1
		Me.VScroll3_9.Name = "VScroll3_9"
		Me.VScroll3_9.Size = New System.Drawing.Size(17, 29)
		Me.VScroll3_9.TabIndex = 739
		Me.VScroll3_9.TabStop = True
		Me.VScroll3_9.Value = 1
		Me.VScroll2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll2_9.LargeChange = 1
		Me.VScroll2_9.Location = New System.Drawing.Point(148, 76)
		Me.VScroll2_9.Maximum = 127
		Me.VScroll2_9.Minimum = 1
		Me.VScroll2_9.Name = "VScroll2_9"
		Me.VScroll2_9.Size = New System.Drawing.Size(17, 29)
		Me.VScroll2_9.TabIndex = 738
		Me.VScroll2_9.TabStop = True
		Me.VScroll2_9.Value = 127
		Me.VScroll3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll3_8.LargeChange = 1
		Me.VScroll3_8.Location = New System.Drawing.Point(113, 140)
		Me.VScroll3_8.Maximum = 127
		Me.VScroll3_8.Minimum = 1
		Me.VScroll3_8.Name = "VScroll3_8"
		Me.VScroll3_8.Size = New System.Drawing.Size(17, 29)
		Me.VScroll3_8.TabIndex = 737
		Me.VScroll3_8.TabStop = True
		Me.VScroll3_8.Value = 1
		Me.VScroll2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll2_8.LargeChange = 1
		Me.VScroll2_8.Location = New System.Drawing.Point(113, 76)
		Me.VScroll2_8.Maximum = 127
		Me.VScroll2_8.Minimum = 1
		Me.VScroll2_8.Name = "VScroll2_8"
		Me.VScroll2_8.Size = New System.Drawing.Size(17, 29)
		Me.VScroll2_8.TabIndex = 736
		Me.VScroll2_8.TabStop = True
		Me.VScroll2_8.Value = 127
		Me.VScroll3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll3_7.LargeChange = 1
		Me.VScroll3_7.Location = New System.Drawing.Point(79, 140)
		Me.VScroll3_7.Maximum = 127
		Me.VScroll3_7.Minimum = 1
		Me.VScroll3_7.Name = "VScroll3_7"
		Me.VScroll3_7.Size = New System.Drawing.Size(17, 29)
		Me.VScroll3_7.TabIndex = 735
		Me.VScroll3_7.TabStop = True
		Me.VScroll3_7.Value = 1
		Me.VScroll2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll2_7.LargeChange = 1
		Me.VScroll2_7.Location = New System.Drawing.Point(79, 76)
		Me.VScroll2_7.Maximum = 127
		Me.VScroll2_7.Minimum = 1
		Me.VScroll2_7.Name = "VScroll2_7"
		Me.VScroll2_7.Size = New System.Drawing.Size(17, 29)
		Me.VScroll2_7.TabIndex = 734
		Me.VScroll2_7.TabStop = True
		Me.VScroll2_7.Value = 127
		Me.VScroll3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll3_6.LargeChange = 1
		Me.VScroll3_6.Location = New System.Drawing.Point(43, 140)
		Me.VScroll3_6.Maximum = 127
		Me.VScroll3_6.Minimum = 1
		Me.VScroll3_6.Name = "VScroll3_6"
		Me.VScroll3_6.Size = New System.Drawing.Size(17, 29)
		Me.VScroll3_6.TabIndex = 733
		Me.VScroll3_6.TabStop = True
		Me.VScroll3_6.Value = 1
		Me.VScroll2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll2_6.LargeChange = 1
		Me.VScroll2_6.Location = New System.Drawing.Point(43, 76)
		Me.VScroll2_6.Maximum = 127
		Me.VScroll2_6.Minimum = 1
		Me.VScroll2_6.Name = "VScroll2_6"
		Me.VScroll2_6.Size = New System.Drawing.Size(17, 29)
		Me.VScroll2_6.TabIndex = 732
		Me.VScroll2_6.TabStop = True
		Me.VScroll2_6.Value = 127
		Me.VScroll2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll2_5.LargeChange = 1
		Me.VScroll2_5.Location = New System.Drawing.Point(8, 76)
		Me.VScroll2_5.Maximum = 127
		Me.VScroll2_5.Minimum = 1
		Me.VScroll2_5.Name = "VScroll2_5"
		Me.VScroll2_5.Size = New System.Drawing.Size(17, 29)
		Me.VScroll2_5.TabIndex = 731
		Me.VScroll2_5.TabStop = True
		Me.VScroll2_5.Value = 1
		Me.VScroll3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll3_5.LargeChange = 1
		Me.VScroll3_5.Location = New System.Drawing.Point(8, 140)
		Me.VScroll3_5.Maximum = 127
		Me.VScroll3_5.Minimum = 1
		Me.VScroll3_5.Name = "VScroll3_5"
		Me.VScroll3_5.Size = New System.Drawing.Size(17, 29)
		Me.VScroll3_5.TabIndex = 730
		Me.VScroll3_5.TabStop = True
		Me.VScroll3_5.Tag = "127"
		Me.VScroll3_5.Value = 1
		Me.Label7_3.AutoSize = True
		Me.Label7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7_3.Location = New System.Drawing.Point(98, 169)
		Me.Label7_3.Name = "Label7_3"
		Me.Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7_3.Size = New System.Drawing.Size(38, 13)
		Me.Label7_3.TabIndex = 755
		Me.Label7_3.Text = "Speed"
		Me.Label7_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label7_2.AutoSize = True
		Me.Label7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7_2.Location = New System.Drawing.Point(128, 8)
		Me.Label7_2.Name = "Label7_2"
		Me.Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7_2.Size = New System.Drawing.Size(28, 13)
		Me.Label7_2.TabIndex = 754
		Me.Label7_2.Text = "Test"
		Me.Label7_0.AutoSize = True
		Me.Label7_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7_0.Location = New System.Drawing.Point(1, 43)
		Me.Label7_0.Name = "Label7_0"
		Me.Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7_0.Size = New System.Drawing.Size(265, 13)
		Me.Label7_0.TabIndex = 714
		Me.Label7_0.Text = "Pos1   Pos1   Pos1   Pos1   Pos1   Pos1    Pos1   Pos1"
		Me.Label7_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label7_1.AutoSize = True
		Me.Label7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7_1.Location = New System.Drawing.Point(1, 107)
		Me.Label7_1.Name = "Label7_1"
		Me.Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7_1.Size = New System.Drawing.Size(265, 13)
		Me.Label7_1.TabIndex = 715
		Me.Label7_1.Text = "Pos2   Pos2   Pos2   Pos2   Pos2   Pos2    Pos2   Pos2"
		Me.Label7_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.frmBooster.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frmBooster.Controls.Add(Me.GPcmd_3)
		Me.frmBooster.Controls.Add(Me.GPcmd_2)
		Me.frmBooster.Controls.Add(Me.Label17)
		Me.frmBooster.Controls.Add(Me.Label6_5)
		Me.frmBooster.Controls.Add(Me.Label6_4)
		Me.frmBooster.Controls.Add(Me.Label6_3)
		Me.frmBooster.Controls.Add(Me.Label6_2)
		Me.frmBooster.Controls.Add(Me.Label6_1)
		Me.frmBooster.Controls.Add(Me.Label6_0)
		Me.frmBooster.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmBooster.Location = New System.Drawing.Point(0, 704)
		Me.frmBooster.Name = "frmBooster"
		Me.frmBooster.Padding = New System.Windows.Forms.Padding(0)
		Me.frmBooster.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmBooster.Size = New System.Drawing.Size(315, 539)
		Me.frmBooster.TabIndex = 700
		Me.frmBooster.TabStop = False
		Me.frmBooster.Text = "Booster"
		Me.frmBooster.Visible = False
		Me.GPcmd_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.GPcmd_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.GPcmd_3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GPcmd_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GPcmd_3.Location = New System.Drawing.Point(16, 448)
		Me.GPcmd_3.Name = "GPcmd_3"
		Me.GPcmd_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GPcmd_3.Size = New System.Drawing.Size(81, 25)
		Me.GPcmd_3.TabIndex = 1434
		Me.GPcmd_3.Text = "GO"
		Me.GPcmd_3.UseVisualStyleBackColor = False
		Me.GPcmd_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.GPcmd_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.GPcmd_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GPcmd_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GPcmd_2.Location = New System.Drawing.Point(16, 480)
		Me.GPcmd_2.Name = "GPcmd_2"
		Me.GPcmd_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GPcmd_2.Size = New System.Drawing.Size(81, 25)
		Me.GPcmd_2.TabIndex = 1433
		Me.GPcmd_2.Text = "STOP"
		Me.GPcmd_2.UseVisualStyleBackColor = False
		Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.Color.Red
		Me.Label17.Location = New System.Drawing.Point(16, 112)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(273, 137)
		Me.Label17.TabIndex = 1432
		Me.Label6_5.AutoSize = True
		Me.Label6_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label6_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6_5.Location = New System.Drawing.Point(16, 64)
		Me.Label6_5.Name = "Label6_5"
		Me.Label6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6_5.Size = New System.Drawing.Size(25, 13)
		Me.Label6_5.TabIndex = 708
		Me.Label6_5.Text = "7 = "
		Me.Label6_4.AutoSize = True
		Me.Label6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label6_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6_4.Location = New System.Drawing.Point(16, 48)
		Me.Label6_4.Name = "Label6_4"
		Me.Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6_4.Size = New System.Drawing.Size(25, 13)
		Me.Label6_4.TabIndex = 707
		Me.Label6_4.Text = "6 = "
		Me.Label6_3.AutoSize = True
		Me.Label6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label6_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6_3.Location = New System.Drawing.Point(16, 32)
		Me.Label6_3.Name = "Label6_3"
		Me.Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6_3.Size = New System.Drawing.Size(25, 13)
		Me.Label6_3.TabIndex = 706
		Me.Label6_3.Text = "5 = "
		Me.Label6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label6_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6_2.Location = New System.Drawing.Point(40, 64)
		Me.Label6_2.Name = "Label6_2"
		Me.Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6_2.Size = New System.Drawing.Size(265, 17)
		Me.Label6_2.TabIndex = 703
		Me.Label6_2.Text = "On-Off Booster output"
		Me.Label6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6_1.Location = New System.Drawing.Point(40, 48)
		Me.Label6_1.Name = "Label6_1"
		Me.Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6_1.Size = New System.Drawing.Size(265, 17)
		Me.Label6_1.TabIndex = 702
		Me.Label6_1.Text = "Feedback of Booster output"
		Me.Label6_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6_0.Location = New System.Drawing.Point(40, 32)
		Me.Label6_0.Name = "Label6_0"
		Me.Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6_0.Size = New System.Drawing.Size(257, 17)
		Me.Label6_0.TabIndex = 701
		Me.Label6_0.Text = "Feedback of Booster input"
		Me.Timer6.Interval = 150
		Me.Timer5.Interval = 150
		Me.Timer4.Interval = 150
		Me.Timer3.Interval = 20
		Me.Timer2.Interval = 2000
		Me.frmModule.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frmModule.Controls.Add(Me.GroupBox1)
		Me.frmModule.Controls.Add(Me.Label2_24)
		Me.frmModule.Controls.Add(Me.txtSV_177)
		Me.frmModule.Controls.Add(Me.txtSV_125)
		Me.frmModule.Controls.Add(Me.txtSV_127)
		Me.frmModule.Controls.Add(Me.Frame9)
		Me.frmModule.Controls.Add(Me.Label2_23)
		Me.frmModule.Controls.Add(Me.SpecialPorts)
		Me.frmModule.Controls.Add(Me.ExtraOpcode2)
		Me.frmModule.Controls.Add(Me.Servo)
		Me.frmModule.Controls.Add(Me.Booster)
		Me.frmModule.Controls.Add(Me.txtSV_100)
		Me.frmModule.Controls.Add(Me.ExtraOpcode1)
		Me.frmModule.Controls.Add(Me.PushButtonCode_1)
		Me.frmModule.Controls.Add(Me.PushButtonCode_0)
		Me.frmModule.Controls.Add(Me.Clear)
		Me.frmModule.Controls.Add(Me.txtSV_99)
		Me.frmModule.Controls.Add(Me.SingleWrite_0)
		Me.frmModule.Controls.Add(Me.SingleRead_0)
		Me.frmModule.Controls.Add(Me.PicVer)
		Me.frmModule.Controls.Add(Me.Init)
		Me.frmModule.Controls.Add(Me.WriteAll)
		Me.frmModule.Controls.Add(Me.ReadAll)
		Me.frmModule.Controls.Add(Me.txtSV_2)
		Me.frmModule.Controls.Add(Me.txtSV_1)
		Me.frmModule.Controls.Add(Me.txtSV_0)
		Me.frmModule.Controls.Add(Me.ModuleName)
		Me.frmModule.Controls.Add(Me.Label2_22)
		Me.frmModule.Controls.Add(Me.Label2_17)
		Me.frmModule.Controls.Add(Me.Label2_12)
		Me.frmModule.Controls.Add(Me.Label2_11)
		Me.frmModule.Controls.Add(Me.Label2_10)
		Me.frmModule.Controls.Add(Me.Label2_18)
		Me.frmModule.Controls.Add(Me.Label2_9)
		Me.frmModule.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmModule.Location = New System.Drawing.Point(6, 564)
		Me.frmModule.Name = "frmModule"
		Me.frmModule.Padding = New System.Windows.Forms.Padding(0)
		Me.frmModule.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmModule.Size = New System.Drawing.Size(812, 110)
		Me.frmModule.TabIndex = 199
		Me.frmModule.TabStop = False
		Me.frmModule.Text = "Module Settings"
		Me.GroupBox1.Controls.Add(Me.Option23)
		Me.GroupBox1.Controls.Add(Me.Option22)
		Me.GroupBox1.Location = New System.Drawing.Point(240, 35)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(102, 43)
		Me.GroupBox1.TabIndex = 1767
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "I/O"
		Me.GroupBox1.Visible = False
		Me.Option23.Location = New System.Drawing.Point(27, 24)
		Me.Option23.Name = "Option23"
		Me.Option23.Size = New System.Drawing.Size(73, 17)
		Me.Option23.TabIndex = 1
		Me.Option23.Text = "Signals"
		Me.Option23.UseVisualStyleBackColor = True
		Me.Option22.AutoSize = True
		Me.Option22.Checked = True
		Me.Option22.Location = New System.Drawing.Point(27, 7)
		Me.Option22.Name = "Option22"
		Me.Option22.Size = New System.Drawing.Size(72, 17)
		Me.Option22.TabIndex = 0
		Me.Option22.TabStop = True
		Me.Option22.Text = "LocoView"
		Me.Option22.UseVisualStyleBackColor = True
		Me.Label2_24.AutoSize = True
		Me.Label2_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2_24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_24.ForeColor = System.Drawing.Color.Red
		Me.Label2_24.Location = New System.Drawing.Point(465, 55)
		Me.Label2_24.Name = "Label2_24"
		Me.Label2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_24.Size = New System.Drawing.Size(39, 13)
		Me.Label2_24.TabIndex = 17
		Me.Label2_24.Text = "SV125"
		Me.Label2_24.Visible = False
		Me.txtSV_177.AcceptsReturn = True
		Me.txtSV_177.BackColor = System.Drawing.Color.White
		Me.txtSV_177.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSV_177.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSV_177.Location = New System.Drawing.Point(507, 12)
		Me.txtSV_177.MaxLength = 0
		Me.txtSV_177.Name = "txtSV_177"
		Me.txtSV_177.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSV_177.Size = New System.Drawing.Size(25, 20)
		Me.txtSV_177.TabIndex = 1431
		Me.txtSV_177.Text = "0"
		Me.txtSV_177.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSV_177.Visible = False
		Me.txtSV_127.AcceptsReturn = True
		Me.txtSV_127.BackColor = System.Drawing.Color.White
		Me.txtSV_127.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSV_127.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSV_127.Location = New System.Drawing.Point(507, 32)
		Me.txtSV_127.MaxLength = 0
		Me.txtSV_127.Name = "txtSV_127"
		Me.txtSV_127.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSV_127.Size = New System.Drawing.Size(25, 20)
		Me.txtSV_127.TabIndex = 1091
		Me.txtSV_127.Text = "0"
		Me.txtSV_127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSV_127.Visible = False
		Me.Frame9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame9.Controls.Add(Me.Option21_2)
		Me.Frame9.Controls.Add(Me.Option21_1)
		Me.Frame9.Controls.Add(Me.Option21_0)
		Me.Frame9.Controls.Add(Me.CheckFeedback)
		Me.Frame9.Controls.Add(Me.Label16)
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Location = New System.Drawing.Point(535, 7)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(264, 72)
		Me.Frame9.TabIndex = 1086
		Me.Frame9.TabStop = False
		Me.Option21_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option21_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option21_2.Enabled = False
		Me.Option21_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option21_2.Location = New System.Drawing.Point(12, 52)
		Me.Option21_2.Name = "Option21_2"
		Me.Option21_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option21_2.Size = New System.Drawing.Size(209, 17)
		Me.Option21_2.TabIndex = 1090
		Me.Option21_2.Text = "Check Block Feedbacks"
		Me.Option21_2.UseVisualStyleBackColor = False
		Me.Option21_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option21_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option21_1.Enabled = False
		Me.Option21_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option21_1.Location = New System.Drawing.Point(12, 38)
		Me.Option21_1.Name = "Option21_1"
		Me.Option21_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option21_1.Size = New System.Drawing.Size(249, 17)
		Me.Option21_1.TabIndex = 1089
		Me.Option21_1.Text = "Check Block and Point Feedbacks"
		Me.Option21_1.UseVisualStyleBackColor = False
		Me.Option21_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Option21_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option21_0.Enabled = False
		Me.Option21_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option21_0.Location = New System.Drawing.Point(12, 24)
		Me.Option21_0.Name = "Option21_0"
		Me.Option21_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option21_0.Size = New System.Drawing.Size(161, 17)
		Me.Option21_0.TabIndex = 1088
		Me.Option21_0.Text = "Check All Inputs"
		Me.Option21_0.UseVisualStyleBackColor = False
		Me.CheckFeedback.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.CheckFeedback.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckFeedback.Enabled = False
		Me.CheckFeedback.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckFeedback.Location = New System.Drawing.Point(8, 7)
		Me.CheckFeedback.Name = "CheckFeedback"
		Me.CheckFeedback.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckFeedback.Size = New System.Drawing.Size(249, 17)
		Me.CheckFeedback.TabIndex = 1087
		Me.CheckFeedback.Text = "Input Status on Power ON"
		Me.CheckFeedback.UseVisualStyleBackColor = False
		Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(8, 24)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(241, 30)
		Me.Label16.TabIndex = 1095
		Me.Label16.Text = "use JP1"
		Me.Label16.Visible = False
		Me.Label2_23.AutoSize = True
		Me.Label2_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2_23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_23.ForeColor = System.Drawing.Color.Red
		Me.Label2_23.Location = New System.Drawing.Point(465, 35)
		Me.Label2_23.Name = "Label2_23"
		Me.Label2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_23.Size = New System.Drawing.Size(39, 13)
		Me.Label2_23.TabIndex = 1092
		Me.Label2_23.Text = "SV127"
		Me.Label2_23.Visible = False
		Me.SpecialPorts.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SpecialPorts.Cursor = System.Windows.Forms.Cursors.Default
		Me.SpecialPorts.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SpecialPorts.Location = New System.Drawing.Point(8, 22)
		Me.SpecialPorts.Name = "SpecialPorts"
		Me.SpecialPorts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SpecialPorts.Size = New System.Drawing.Size(110, 18)
		Me.SpecialPorts.TabIndex = 824
		Me.SpecialPorts.Text = "Special Ports"
		Me.SpecialPorts.UseVisualStyleBackColor = False
		Me.ExtraOpcode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ExtraOpcode2.Cursor = System.Windows.Forms.Cursors.Default
		Me.ExtraOpcode2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ExtraOpcode2.Location = New System.Drawing.Point(133, 32)
		Me.ExtraOpcode2.Name = "ExtraOpcode2"
		Me.ExtraOpcode2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ExtraOpcode2.Size = New System.Drawing.Size(102, 17)
		Me.ExtraOpcode2.TabIndex = 823
		Me.ExtraOpcode2.Text = "Extra Opcode 2"
		Me.ExtraOpcode2.UseVisualStyleBackColor = False
		Me.Servo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Servo.Cursor = System.Windows.Forms.Cursors.Default
		Me.Servo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Servo.Location = New System.Drawing.Point(250, 32)
		Me.Servo.Name = "Servo"
		Me.Servo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Servo.Size = New System.Drawing.Size(70, 17)
		Me.Servo.TabIndex = 712
		Me.Servo.Text = "Servo"
		Me.Servo.UseVisualStyleBackColor = False
		Me.Servo.Visible = False
		Me.Booster.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Booster.Cursor = System.Windows.Forms.Cursors.Default
		Me.Booster.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Booster.Location = New System.Drawing.Point(250, 13)
		Me.Booster.Name = "Booster"
		Me.Booster.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Booster.Size = New System.Drawing.Size(70, 17)
		Me.Booster.TabIndex = 699
		Me.Booster.Text = "Booster"
		Me.Booster.UseVisualStyleBackColor = False
		Me.Booster.Visible = False
		Me.txtSV_100.AcceptsReturn = True
		Me.txtSV_100.BackColor = System.Drawing.Color.White
		Me.txtSV_100.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSV_100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSV_100.Location = New System.Drawing.Point(483, 83)
		Me.txtSV_100.MaxLength = 3
		Me.txtSV_100.Name = "txtSV_100"
		Me.txtSV_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSV_100.Size = New System.Drawing.Size(25, 20)
		Me.txtSV_100.TabIndex = 697
		Me.txtSV_100.Text = "1"
		Me.txtSV_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ExtraOpcode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ExtraOpcode1.Cursor = System.Windows.Forms.Cursors.Default
		Me.ExtraOpcode1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ExtraOpcode1.Location = New System.Drawing.Point(133, 13)
		Me.ExtraOpcode1.Name = "ExtraOpcode1"
		Me.ExtraOpcode1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ExtraOpcode1.Size = New System.Drawing.Size(102, 17)
		Me.ExtraOpcode1.TabIndex = 476
		Me.ExtraOpcode1.Text = "Extra Opcode 1"
		Me.ExtraOpcode1.UseVisualStyleBackColor = False
		Me.PushButtonCode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PushButtonCode_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.PushButtonCode_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PushButtonCode_1.Location = New System.Drawing.Point(6, 62)
		Me.PushButtonCode_1.Name = "PushButtonCode_1"
		Me.PushButtonCode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PushButtonCode_1.Size = New System.Drawing.Size(217, 17)
		Me.PushButtonCode_1.TabIndex = 409
		Me.PushButtonCode_1.TabStop = True
		Me.PushButtonCode_1.Text = "Alternated Code Push Buttons"
		Me.PushButtonCode_1.UseVisualStyleBackColor = False
		Me.PushButtonCode_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PushButtonCode_0.Checked = True
		Me.PushButtonCode_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.PushButtonCode_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PushButtonCode_0.Location = New System.Drawing.Point(6, 48)
		Me.PushButtonCode_0.Name = "PushButtonCode_0"
		Me.PushButtonCode_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PushButtonCode_0.Size = New System.Drawing.Size(193, 17)
		Me.PushButtonCode_0.TabIndex = 408
		Me.PushButtonCode_0.TabStop = True
		Me.PushButtonCode_0.Text = "Fix Code Push Buttons"
		Me.PushButtonCode_0.UseVisualStyleBackColor = False
		Me.txtSV_99.AcceptsReturn = True
		Me.txtSV_99.BackColor = System.Drawing.Color.White
		Me.txtSV_99.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSV_99.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSV_99.Location = New System.Drawing.Point(448, 83)
		Me.txtSV_99.MaxLength = 3
		Me.txtSV_99.Name = "txtSV_99"
		Me.txtSV_99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSV_99.Size = New System.Drawing.Size(25, 20)
		Me.txtSV_99.TabIndex = 238
		Me.txtSV_99.Text = "81"
		Me.txtSV_99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.PicVer.AcceptsReturn = True
		Me.PicVer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.PicVer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PicVer.Enabled = False
		Me.PicVer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PicVer.Location = New System.Drawing.Point(277, 83)
		Me.PicVer.MaxLength = 0
		Me.PicVer.Name = "PicVer"
		Me.PicVer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PicVer.Size = New System.Drawing.Size(33, 20)
		Me.PicVer.TabIndex = 228
		Me.txtSV_2.AcceptsReturn = True
		Me.txtSV_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.txtSV_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSV_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSV_2.Location = New System.Drawing.Point(81, 83)
		Me.txtSV_2.MaxLength = 0
		Me.txtSV_2.Name = "txtSV_2"
		Me.txtSV_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSV_2.Size = New System.Drawing.Size(25, 20)
		Me.txtSV_2.TabIndex = 206
		Me.txtSV_2.Text = "1"
		Me.txtSV_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSV_1.AcceptsReturn = True
		Me.txtSV_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.txtSV_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSV_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSV_1.Location = New System.Drawing.Point(51, 83)
		Me.txtSV_1.MaxLength = 3
		Me.txtSV_1.Name = "txtSV_1"
		Me.txtSV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSV_1.Size = New System.Drawing.Size(25, 20)
		Me.txtSV_1.TabIndex = 205
		Me.txtSV_1.Text = "81"
		Me.txtSV_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSV_0.AcceptsReturn = True
		Me.txtSV_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
		Me.txtSV_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSV_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSV_0.Location = New System.Drawing.Point(427, 52)
		Me.txtSV_0.MaxLength = 0
		Me.txtSV_0.Name = "txtSV_0"
		Me.txtSV_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSV_0.Size = New System.Drawing.Size(25, 20)
		Me.txtSV_0.TabIndex = 204
		Me.txtSV_0.Text = "0"
		Me.txtSV_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtSV_0.Visible = False
		Me.ModuleName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ModuleName.Cursor = System.Windows.Forms.Cursors.Default
		Me.ModuleName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ModuleName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.ModuleName.Location = New System.Drawing.Point(316, 85)
		Me.ModuleName.Name = "ModuleName"
		Me.ModuleName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ModuleName.Size = New System.Drawing.Size(81, 17)
		Me.ModuleName.TabIndex = 1766
		Me.Label2_22.AutoSize = True
		Me.Label2_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2_22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_22.ForeColor = System.Drawing.Color.Red
		Me.Label2_22.Location = New System.Drawing.Point(465, 16)
		Me.Label2_22.Name = "Label2_22"
		Me.Label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_22.Size = New System.Drawing.Size(39, 13)
		Me.Label2_22.TabIndex = 1688
		Me.Label2_22.Text = "SV177"
		Me.Label2_22.Visible = False
		Me.Label2_17.AutoSize = True
		Me.Label2_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_17.Location = New System.Drawing.Point(470, 85)
		Me.Label2_17.Name = "Label2_17"
		Me.Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_17.Size = New System.Drawing.Size(18, 13)
		Me.Label2_17.TabIndex = 698
		Me.Label2_17.Text = " / "
		Me.Label2_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_12.Location = New System.Drawing.Point(400, 85)
		Me.Label2_12.Name = "Label2_12"
		Me.Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_12.Size = New System.Drawing.Size(45, 13)
		Me.Label2_12.TabIndex = 239
		Me.Label2_12.Text = "Address"
		Me.Label2_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_11.ForeColor = System.Drawing.Color.Red
		Me.Label2_11.Location = New System.Drawing.Point(215, 85)
		Me.Label2_11.Name = "Label2_11"
		Me.Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_11.Size = New System.Drawing.Size(61, 13)
		Me.Label2_11.TabIndex = 213
		Me.Label2_11.Text = "PIC version"
		Me.Label2_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label2_10.AutoSize = True
		Me.Label2_10.BackColor = System.Drawing.SystemColors.Control
		Me.Label2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_10.Location = New System.Drawing.Point(74, 85)
		Me.Label2_10.Name = "Label2_10"
		Me.Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_10.Size = New System.Drawing.Size(12, 13)
		Me.Label2_10.TabIndex = 209
		Me.Label2_10.Text = "/"
		Me.Label2_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2_18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_18.Location = New System.Drawing.Point(4, 85)
		Me.Label2_18.Name = "Label2_18"
		Me.Label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_18.Size = New System.Drawing.Size(45, 13)
		Me.Label2_18.TabIndex = 208
		Me.Label2_18.Text = "Address"
		Me.Label2_9.AutoSize = True
		Me.Label2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_9.ForeColor = System.Drawing.Color.Red
		Me.Label2_9.Location = New System.Drawing.Point(400, 55)
		Me.Label2_9.Name = "Label2_9"
		Me.Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_9.Size = New System.Drawing.Size(27, 13)
		Me.Label2_9.TabIndex = 207
		Me.Label2_9.Text = "SV0"
		Me.Label2_9.Visible = False
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame2.Controls.Add(Me.VScroll5)
		Me.Frame2.Controls.Add(Me.txtSV_126)
		Me.Frame2.Controls.Add(Me.RCD2_0)
		Me.Frame2.Controls.Add(Me.Extra2A_17)
		Me.Frame2.Controls.Add(Me.Extra1A_17)
		Me.Frame2.Controls.Add(Me.Check2_1)
		Me.Frame2.Controls.Add(Me.Check2_0)
		Me.Frame2.Controls.Add(Me.VScroll1)
		Me.Frame2.Controls.Add(Me.BlinkRate)
		Me.Frame2.Controls.Add(Me.Label1_22)
		Me.Frame2.Controls.Add(Me.Label1_18)
		Me.Frame2.Controls.Add(Me.Label1_17)
		Me.Frame2.Controls.Add(Me.LabelBlockDelay)
		Me.Frame2.Controls.Add(Me.Label1_21)
		Me.Frame2.Controls.Add(Me.Label1_20)
		Me.Frame2.Controls.Add(Me.Label1_16)
		Me.Frame2.Controls.Add(Me.Label1_15)
		Me.Frame2.Controls.Add(Me.Label1_14)
		Me.Frame2.Controls.Add(Me.Label1_19)
		Me.Frame2.Controls.Add(Me.Label1_13)
		Me.Frame2.Controls.Add(Me.Label1_11)
		Me.Frame2.Controls.Add(Me.Label1_1)
		Me.Frame2.Controls.Add(Me.Label1_0)
		Me.Frame2.Controls.Add(Me.Label4wayPort)
		Me.Frame2.Controls.Add(Me.Label4)
		Me.Frame2.Controls.Add(Me.Label3_2)
		Me.Frame2.Controls.Add(Me.Label1_9)
		Me.Frame2.Controls.Add(Me.Label1_8)
		Me.Frame2.Controls.Add(Me.Label3_1)
		Me.Frame2.Controls.Add(Me.Label1_10)
		Me.Frame2.Controls.Add(Me.Label1_12)
		Me.Frame2.Controls.Add(Me.Label3_0)
		Me.Frame2.Controls.Add(Me.Label1_7)
		Me.Frame2.Controls.Add(Me.Label2_19)
		Me.Frame2.Controls.Add(Me.Label2_20)
		Me.Frame2.Controls.Add(Me.Label2_2)
		Me.Frame2.Controls.Add(Me.Label2_1)
		Me.Frame2.Controls.Add(Me.Label2_0)
		Me.Frame2.Controls.Add(Me.Label2_16)
		Me.Frame2.Controls.Add(Me.Label1_2)
		Me.Frame2.Controls.Add(Me.Label1_3)
		Me.Frame2.Controls.Add(Me.Label1_4)
		Me.Frame2.Controls.Add(Me.Label2_14)
		Me.Frame2.Controls.Add(Me.Label2_15)
		Me.Frame2.Controls.Add(Me.Label1_5)
		Me.Frame2.Controls.Add(Me.Label1_6)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(568, 24)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(250, 539)
		Me.Frame2.TabIndex = 100
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Port Definition"
		Me.VScroll5.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll5.LargeChange = 1
		Me.VScroll5.Location = New System.Drawing.Point(160, 74)
		Me.VScroll5.Maximum = 127
		Me.VScroll5.Minimum = 1
		Me.VScroll5.Name = "VScroll5"
		Me.VScroll5.Size = New System.Drawing.Size(17, 19)
		Me.VScroll5.TabIndex = 1708
		Me.VScroll5.TabStop = True
		Me.VScroll5.Value = 1
		Me.RCD2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.RCD2_0.Controls.Add(Me.Label18_3)
		Me.RCD2_0.Controls.Add(Me.Label18_2)
		Me.RCD2_0.Controls.Add(Me.Label18_1)
		Me.RCD2_0.Controls.Add(Me.Label18_0)
		Me.RCD2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.RCD2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RCD2_0.Location = New System.Drawing.Point(11, 93)
		Me.RCD2_0.Name = "RCD2_0"
		Me.RCD2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RCD2_0.Size = New System.Drawing.Size(190, 125)
		Me.RCD2_0.TabIndex = 1705
		Me.RCD2_0.Visible = False
		Me.Label18_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label18_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label18_3.Location = New System.Drawing.Point(3, 106)
		Me.Label18_3.Name = "Label18_3"
		Me.Label18_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18_3.Size = New System.Drawing.Size(177, 17)
		Me.Label18_3.TabIndex = 1709
		Me.Label18_3.Text = "Wait Time"
		Me.Label18_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label18_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label18_2.Location = New System.Drawing.Point(3, 78)
		Me.Label18_2.Name = "Label18_2"
		Me.Label18_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18_2.Size = New System.Drawing.Size(185, 25)
		Me.Label18_2.TabIndex = 1708
		Me.Label18_2.Text = "Slow down and Pull-up delay"
		Me.Label18_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label18_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label18_1.Location = New System.Drawing.Point(3, 57)
		Me.Label18_1.Name = "Label18_1"
		Me.Label18_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18_1.Size = New System.Drawing.Size(177, 17)
		Me.Label18_1.TabIndex = 1707
		Me.Label18_1.Text = "Train Direction Change"
		Me.Label18_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label18_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label18_0.Location = New System.Drawing.Point(3, 34)
		Me.Label18_0.Name = "Label18_0"
		Me.Label18_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18_0.Size = New System.Drawing.Size(177, 17)
		Me.Label18_0.TabIndex = 1706
		Me.Label18_0.Text = "Train Influenced"
		Me.Extra2A_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Extra2A_17.Controls.Add(Me.Label2_21)
		Me.Extra2A_17.Controls.Add(Me.Label2_6)
		Me.Extra2A_17.Controls.Add(Me.Label2_7)
		Me.Extra2A_17.Controls.Add(Me.Label2_8)
		Me.Extra2A_17.Controls.Add(Me.Label1_31)
		Me.Extra2A_17.Controls.Add(Me.Label1_30)
		Me.Extra2A_17.Controls.Add(Me.Label1_29)
		Me.Extra2A_17.Controls.Add(Me.Label1_28)
		Me.Extra2A_17.Controls.Add(Me.Label1_27)
		Me.Extra2A_17.Controls.Add(Me.Label14_1)
		Me.Extra2A_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Extra2A_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Extra2A_17.Location = New System.Drawing.Point(142, 60)
		Me.Extra2A_17.Name = "Extra2A_17"
		Me.Extra2A_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Extra2A_17.Size = New System.Drawing.Size(193, 198)
		Me.Extra2A_17.TabIndex = 832
		Me.Extra2A_17.Visible = False
		Me.Label2_21.AutoSize = True
		Me.Label2_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_21.Location = New System.Drawing.Point(7, 96)
		Me.Label2_21.Name = "Label2_21"
		Me.Label2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_21.Size = New System.Drawing.Size(45, 13)
		Me.Label2_21.TabIndex = 842
		Me.Label2_21.Text = "Address"
		Me.Label2_6.AutoSize = True
		Me.Label2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_6.ForeColor = System.Drawing.Color.Red
		Me.Label2_6.Location = New System.Drawing.Point(7, 117)
		Me.Label2_6.Name = "Label2_6"
		Me.Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_6.Size = New System.Drawing.Size(41, 13)
		Me.Label2_6.TabIndex = 841
		Me.Label2_6.Text = "<OPC>"
		Me.Label2_7.AutoSize = True
		Me.Label2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_7.ForeColor = System.Drawing.Color.Red
		Me.Label2_7.Location = New System.Drawing.Point(7, 135)
		Me.Label2_7.Name = "Label2_7"
		Me.Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_7.Size = New System.Drawing.Size(48, 13)
		Me.Label2_7.TabIndex = 840
		Me.Label2_7.Text = "<ARG1>"
		Me.Label2_8.AutoSize = True
		Me.Label2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2_8.ForeColor = System.Drawing.Color.Red
		Me.Label2_8.Location = New System.Drawing.Point(7, 155)
		Me.Label2_8.Name = "Label2_8"
		Me.Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2_8.Size = New System.Drawing.Size(48, 13)
		Me.Label2_8.TabIndex = 839
		Me.Label2_8.Text = "<ARG2>"
		Me.Label1_31.AutoSize = True
		Me.Label1_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1_31.Location = New System.Drawing.Point(5, 76)
		Me.Label1_31.Name = "Label1_31"
		Me.Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_31.Size = New System.Drawing.Size(53, 13)
		Me.Label1_31.TabIndex = 838
		Me.Label1_31.Text = "Contact 2"
		Me.Label1_30.AutoSize = True
		Me.Label1_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1_30.Location = New System.Drawing.Point(5, 64)
		Me.Label1_30.Name = "Label1_30"
		Me.Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_30.Size = New System.Drawing.Size(53, 13)
		Me.Label1_30.TabIndex = 837
		Me.Label1_30.Text = "Contact 1"
		Me.Label1_29.AutoSize = True
		Me.Label1_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1_29.Location = New System.Drawing.Point(5, 43)
		Me.Label1_29.Name = "Label1_29"
		Me.Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_29.Size = New System.Drawing.Size(81, 13)
		Me.Label1_29.TabIndex = 836
		Me.Label1_29.Text = "OPC_SW_REP"
		Me.Label1_28.AutoSize = True
		Me.Label1_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1_28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1_28.Location = New System.Drawing.Point(5, 30)
		Me.Label1_28.Name = "Label1_28"
		Me.Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_28.Size = New System.Drawing.Size(82, 13)
		Me.Label1_28.TabIndex = 835
		Me.Label1_28.Text = "OPC_SW_REQ"
		Me.Label1_27.AutoSize = True
		Me.Label1_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1_27.Location = New System.Drawing.Point(5, 12)
		Me.Label1_27.Name = "Label1_27"
		Me.Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_27.Size = New System.Drawing.Size(21, 13)
		Me.Label1_27.TabIndex = 834
		Me.Label1_27.Text = "Off"
		Me.Label14_1.AutoSize = True
		Me.Label14_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label14_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14_1.Location = New System.Drawing.Point(56, 8)
		Me.Label14_1.Name = "Label14_1"
		Me.Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14_1.Size = New System.Drawing.Size(81, 13)
		Me.Label14_1.TabIndex = 833
	End Sub
#End Region 
End Class
