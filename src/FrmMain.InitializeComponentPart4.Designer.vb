Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.txtSV_76.Enabled = False
        Me.txtSV_76.ForeColor = System.Drawing.Color.Black
        Me.txtSV_76.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_76.MaxLength = 0
        Me.txtSV_76.Name = "txtSV_76"
        Me.txtSV_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_76.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_76.TabIndex = 563
        Me.txtSV_76.Text = "0"
        Me.txtSV_76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_75
        '
        Me.txtSV_75.AcceptsReturn = True
        Me.txtSV_75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_75.Enabled = False
        Me.txtSV_75.ForeColor = System.Drawing.Color.Black
        Me.txtSV_75.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_75.MaxLength = 0
        Me.txtSV_75.Name = "txtSV_75"
        Me.txtSV_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_75.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_75.TabIndex = 562
        Me.txtSV_75.Text = "0"
        Me.txtSV_75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_29
        '
        Me.txtSV_29.AcceptsReturn = True
        Me.txtSV_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_29.Enabled = False
        Me.txtSV_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_29.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_29.MaxLength = 0
        Me.txtSV_29.Name = "txtSV_29"
        Me.txtSV_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_29.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_29.TabIndex = 150
        Me.txtSV_29.Text = "0"
        Me.txtSV_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_28
        '
        Me.txtSV_28.AcceptsReturn = True
        Me.txtSV_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_28.Enabled = False
        Me.txtSV_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_28.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_28.MaxLength = 0
        Me.txtSV_28.Name = "txtSV_28"
        Me.txtSV_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_28.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_28.TabIndex = 149
        Me.txtSV_28.Text = "0"
        Me.txtSV_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_27
        '
        Me.txtSV_27.AcceptsReturn = True
        Me.txtSV_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_27.Enabled = False
        Me.txtSV_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_27.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_27.MaxLength = 0
        Me.txtSV_27.Name = "txtSV_27"
        Me.txtSV_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_27.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_27.TabIndex = 148
        Me.txtSV_27.Text = "0"
        Me.txtSV_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_149
        '
        Me.txtSV_149.AcceptsReturn = True
        Me.txtSV_149.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_149.Enabled = False
        Me.txtSV_149.ForeColor = System.Drawing.Color.Black
        Me.txtSV_149.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_149.MaxLength = 0
        Me.txtSV_149.Name = "txtSV_149"
        Me.txtSV_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_149.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_149.TabIndex = 918
        Me.txtSV_149.Text = "0"
        Me.txtSV_149.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_150
        '
        Me.txtSV_150.AcceptsReturn = True
        Me.txtSV_150.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_150.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_150.Enabled = False
        Me.txtSV_150.ForeColor = System.Drawing.Color.Black
        Me.txtSV_150.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_150.MaxLength = 0
        Me.txtSV_150.Name = "txtSV_150"
        Me.txtSV_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_150.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_150.TabIndex = 917
        Me.txtSV_150.Text = "0"
        Me.txtSV_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_151
        '
        Me.txtSV_151.AcceptsReturn = True
        Me.txtSV_151.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_151.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_151.Enabled = False
        Me.txtSV_151.ForeColor = System.Drawing.Color.Black
        Me.txtSV_151.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_151.MaxLength = 0
        Me.txtSV_151.Name = "txtSV_151"
        Me.txtSV_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_151.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_151.TabIndex = 916
        Me.txtSV_151.Text = "0"
        Me.txtSV_151.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_74
        '
        Me.txtSV_74.AcceptsReturn = True
        Me.txtSV_74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_74.Enabled = False
        Me.txtSV_74.ForeColor = System.Drawing.Color.Black
        Me.txtSV_74.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_74.MaxLength = 0
        Me.txtSV_74.Name = "txtSV_74"
        Me.txtSV_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_74.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_74.TabIndex = 553
        Me.txtSV_74.Text = "0"
        Me.txtSV_74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_73
        '
        Me.txtSV_73.AcceptsReturn = True
        Me.txtSV_73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_73.Enabled = False
        Me.txtSV_73.ForeColor = System.Drawing.Color.Black
        Me.txtSV_73.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_73.MaxLength = 0
        Me.txtSV_73.Name = "txtSV_73"
        Me.txtSV_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_73.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_73.TabIndex = 552
        Me.txtSV_73.Text = "0"
        Me.txtSV_73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_72
        '
        Me.txtSV_72.AcceptsReturn = True
        Me.txtSV_72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_72.Enabled = False
        Me.txtSV_72.ForeColor = System.Drawing.Color.Black
        Me.txtSV_72.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_72.MaxLength = 0
        Me.txtSV_72.Name = "txtSV_72"
        Me.txtSV_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_72.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_72.TabIndex = 551
        Me.txtSV_72.Text = "0"
        Me.txtSV_72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_26
        '
        Me.txtSV_26.AcceptsReturn = True
        Me.txtSV_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_26.Enabled = False
        Me.txtSV_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_26.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_26.MaxLength = 0
        Me.txtSV_26.Name = "txtSV_26"
        Me.txtSV_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_26.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_26.TabIndex = 147
        Me.txtSV_26.Text = "0"
        Me.txtSV_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_25
        '
        Me.txtSV_25.AcceptsReturn = True
        Me.txtSV_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_25.Enabled = False
        Me.txtSV_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_25.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_25.MaxLength = 0
        Me.txtSV_25.Name = "txtSV_25"
        Me.txtSV_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_25.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_25.TabIndex = 146
        Me.txtSV_25.Text = "0"
        Me.txtSV_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_24
        '
        Me.txtSV_24.AcceptsReturn = True
        Me.txtSV_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_24.Enabled = False
        Me.txtSV_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_24.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_24.MaxLength = 0
        Me.txtSV_24.Name = "txtSV_24"
        Me.txtSV_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_24.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_24.TabIndex = 145
        Me.txtSV_24.Text = "0"
        Me.txtSV_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_146
        '
        Me.txtSV_146.AcceptsReturn = True
        Me.txtSV_146.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_146.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_146.Enabled = False
        Me.txtSV_146.ForeColor = System.Drawing.Color.Black
        Me.txtSV_146.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_146.MaxLength = 0
        Me.txtSV_146.Name = "txtSV_146"
        Me.txtSV_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_146.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_146.TabIndex = 906
        Me.txtSV_146.Text = "0"
        Me.txtSV_146.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_147
        '
        Me.txtSV_147.AcceptsReturn = True
        Me.txtSV_147.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_147.Enabled = False
        Me.txtSV_147.ForeColor = System.Drawing.Color.Black
        Me.txtSV_147.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_147.MaxLength = 0
        Me.txtSV_147.Name = "txtSV_147"
        Me.txtSV_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_147.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_147.TabIndex = 905
        Me.txtSV_147.Text = "0"
        Me.txtSV_147.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_148
        '
        Me.txtSV_148.AcceptsReturn = True
        Me.txtSV_148.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_148.Enabled = False
        Me.txtSV_148.ForeColor = System.Drawing.Color.Black
        Me.txtSV_148.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_148.MaxLength = 0
        Me.txtSV_148.Name = "txtSV_148"
        Me.txtSV_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_148.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_148.TabIndex = 904
        Me.txtSV_148.Text = "0"
        Me.txtSV_148.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_71
        '
        Me.txtSV_71.AcceptsReturn = True
        Me.txtSV_71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_71.Enabled = False
        Me.txtSV_71.ForeColor = System.Drawing.Color.Black
        Me.txtSV_71.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_71.MaxLength = 0
        Me.txtSV_71.Name = "txtSV_71"
        Me.txtSV_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_71.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_71.TabIndex = 542
        Me.txtSV_71.Text = "0"
        Me.txtSV_71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_70
        '
        Me.txtSV_70.AcceptsReturn = True
        Me.txtSV_70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_70.Enabled = False
        Me.txtSV_70.ForeColor = System.Drawing.Color.Black
        Me.txtSV_70.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_70.MaxLength = 0
        Me.txtSV_70.Name = "txtSV_70"
        Me.txtSV_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_70.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_70.TabIndex = 541
        Me.txtSV_70.Text = "0"
        Me.txtSV_70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_69
        '
        Me.txtSV_69.AcceptsReturn = True
        Me.txtSV_69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_69.Enabled = False
        Me.txtSV_69.ForeColor = System.Drawing.Color.Black
        Me.txtSV_69.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_69.MaxLength = 0
        Me.txtSV_69.Name = "txtSV_69"
        Me.txtSV_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_69.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_69.TabIndex = 540
        Me.txtSV_69.Text = "0"
        Me.txtSV_69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_23
        '
        Me.txtSV_23.AcceptsReturn = True
        Me.txtSV_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_23.Enabled = False
        Me.txtSV_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_23.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_23.MaxLength = 0
        Me.txtSV_23.Name = "txtSV_23"
        Me.txtSV_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_23.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_23.TabIndex = 144
        Me.txtSV_23.Text = "0"
        Me.txtSV_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_22
        '
        Me.txtSV_22.AcceptsReturn = True
        Me.txtSV_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_22.Enabled = False
        Me.txtSV_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_22.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_22.MaxLength = 0
        Me.txtSV_22.Name = "txtSV_22"
        Me.txtSV_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_22.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_22.TabIndex = 143
        Me.txtSV_22.Text = "0"
        Me.txtSV_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_21
        '
        Me.txtSV_21.AcceptsReturn = True
        Me.txtSV_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_21.Enabled = False
        Me.txtSV_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_21.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_21.MaxLength = 0
        Me.txtSV_21.Name = "txtSV_21"
        Me.txtSV_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_21.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_21.TabIndex = 142
        Me.txtSV_21.Text = "0"
        Me.txtSV_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_143
        '
        Me.txtSV_143.AcceptsReturn = True
        Me.txtSV_143.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_143.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_143.Enabled = False
        Me.txtSV_143.ForeColor = System.Drawing.Color.Black
        Me.txtSV_143.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_143.MaxLength = 0
        Me.txtSV_143.Name = "txtSV_143"
        Me.txtSV_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_143.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_143.TabIndex = 894
        Me.txtSV_143.Text = "0"
        Me.txtSV_143.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_144
        '
        Me.txtSV_144.AcceptsReturn = True
        Me.txtSV_144.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_144.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_144.Enabled = False
        Me.txtSV_144.ForeColor = System.Drawing.Color.Black
        Me.txtSV_144.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_144.MaxLength = 0
        Me.txtSV_144.Name = "txtSV_144"
        Me.txtSV_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_144.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_144.TabIndex = 893
        Me.txtSV_144.Text = "0"
        Me.txtSV_144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_145
        '
        Me.txtSV_145.AcceptsReturn = True
        Me.txtSV_145.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_145.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_145.Enabled = False
        Me.txtSV_145.ForeColor = System.Drawing.Color.Black
        Me.txtSV_145.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_145.MaxLength = 0
        Me.txtSV_145.Name = "txtSV_145"
        Me.txtSV_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_145.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_145.TabIndex = 892
        Me.txtSV_145.Text = "0"
        Me.txtSV_145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_68
        '
        Me.txtSV_68.AcceptsReturn = True
        Me.txtSV_68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_68.Enabled = False
        Me.txtSV_68.ForeColor = System.Drawing.Color.Black
        Me.txtSV_68.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_68.MaxLength = 0
        Me.txtSV_68.Name = "txtSV_68"
        Me.txtSV_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_68.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_68.TabIndex = 531
        Me.txtSV_68.Text = "0"
        Me.txtSV_68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_67
        '
        Me.txtSV_67.AcceptsReturn = True
        Me.txtSV_67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_67.Enabled = False
        Me.txtSV_67.ForeColor = System.Drawing.Color.Black
        Me.txtSV_67.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_67.MaxLength = 0
        Me.txtSV_67.Name = "txtSV_67"
        Me.txtSV_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_67.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_67.TabIndex = 530
        Me.txtSV_67.Text = "0"
        Me.txtSV_67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_66
        '
        Me.txtSV_66.AcceptsReturn = True
        Me.txtSV_66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_66.Enabled = False
        Me.txtSV_66.ForeColor = System.Drawing.Color.Black
        Me.txtSV_66.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_66.MaxLength = 0
        Me.txtSV_66.Name = "txtSV_66"
        Me.txtSV_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_66.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_66.TabIndex = 529
        Me.txtSV_66.Text = "0"
        Me.txtSV_66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_20
        '
        Me.txtSV_20.AcceptsReturn = True
        Me.txtSV_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_20.Enabled = False
        Me.txtSV_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_20.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_20.MaxLength = 0
        Me.txtSV_20.Name = "txtSV_20"
        Me.txtSV_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_20.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_20.TabIndex = 141
        Me.txtSV_20.Text = "0"
        Me.txtSV_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_19
        '
        Me.txtSV_19.AcceptsReturn = True
        Me.txtSV_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_19.Enabled = False
        Me.txtSV_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_19.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_19.MaxLength = 0
        Me.txtSV_19.Name = "txtSV_19"
        Me.txtSV_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_19.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_19.TabIndex = 140
        Me.txtSV_19.Text = "0"
        Me.txtSV_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_18
        '
        Me.txtSV_18.AcceptsReturn = True
        Me.txtSV_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_18.Enabled = False
        Me.txtSV_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_18.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_18.MaxLength = 0
        Me.txtSV_18.Name = "txtSV_18"
        Me.txtSV_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_18.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_18.TabIndex = 139
        Me.txtSV_18.Text = "0"
        Me.txtSV_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_140
        '
        Me.txtSV_140.AcceptsReturn = True
        Me.txtSV_140.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_140.Enabled = False
        Me.txtSV_140.ForeColor = System.Drawing.Color.Black
        Me.txtSV_140.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_140.MaxLength = 0
        Me.txtSV_140.Name = "txtSV_140"
        Me.txtSV_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_140.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_140.TabIndex = 882
        Me.txtSV_140.Text = "0"
        Me.txtSV_140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_141
        '
        Me.txtSV_141.AcceptsReturn = True
        Me.txtSV_141.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_141.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_141.Enabled = False
        Me.txtSV_141.ForeColor = System.Drawing.Color.Black
        Me.txtSV_141.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_141.MaxLength = 0
        Me.txtSV_141.Name = "txtSV_141"
        Me.txtSV_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_141.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_141.TabIndex = 881
        Me.txtSV_141.Text = "0"
        Me.txtSV_141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_142
        '
        Me.txtSV_142.AcceptsReturn = True
        Me.txtSV_142.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_142.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_142.Enabled = False
        Me.txtSV_142.ForeColor = System.Drawing.Color.Black
        Me.txtSV_142.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_142.MaxLength = 0
        Me.txtSV_142.Name = "txtSV_142"
        Me.txtSV_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_142.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_142.TabIndex = 880
        Me.txtSV_142.Text = "0"
        Me.txtSV_142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_65
        '
        Me.txtSV_65.AcceptsReturn = True
        Me.txtSV_65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_65.Enabled = False
        Me.txtSV_65.ForeColor = System.Drawing.Color.Black
        Me.txtSV_65.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_65.MaxLength = 0
        Me.txtSV_65.Name = "txtSV_65"
        Me.txtSV_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_65.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_65.TabIndex = 520
        Me.txtSV_65.Text = "0"
        Me.txtSV_65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_64
        '
        Me.txtSV_64.AcceptsReturn = True
        Me.txtSV_64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_64.Enabled = False
        Me.txtSV_64.ForeColor = System.Drawing.Color.Black
        Me.txtSV_64.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_64.MaxLength = 0
        Me.txtSV_64.Name = "txtSV_64"
        Me.txtSV_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_64.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_64.TabIndex = 519
        Me.txtSV_64.Text = "0"
        Me.txtSV_64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_63
        '
        Me.txtSV_63.AcceptsReturn = True
        Me.txtSV_63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_63.Enabled = False
        Me.txtSV_63.ForeColor = System.Drawing.Color.Black
        Me.txtSV_63.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_63.MaxLength = 0
        Me.txtSV_63.Name = "txtSV_63"
        Me.txtSV_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_63.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_63.TabIndex = 518
        Me.txtSV_63.Text = "0"
        Me.txtSV_63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_17
        '
        Me.txtSV_17.AcceptsReturn = True
        Me.txtSV_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_17.Enabled = False
        Me.txtSV_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_17.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_17.MaxLength = 0
        Me.txtSV_17.Name = "txtSV_17"
        Me.txtSV_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_17.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_17.TabIndex = 138
        Me.txtSV_17.Text = "0"
        Me.txtSV_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_16
        '
        Me.txtSV_16.AcceptsReturn = True
        Me.txtSV_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_16.Enabled = False
        Me.txtSV_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_16.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_16.MaxLength = 0
        Me.txtSV_16.Name = "txtSV_16"
        Me.txtSV_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_16.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_16.TabIndex = 137
        Me.txtSV_16.Text = "0"
        Me.txtSV_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_15
        '
        Me.txtSV_15.AcceptsReturn = True
        Me.txtSV_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_15.Enabled = False
        Me.txtSV_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_15.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_15.MaxLength = 0
        Me.txtSV_15.Name = "txtSV_15"
        Me.txtSV_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_15.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_15.TabIndex = 136
        Me.txtSV_15.Text = "0"
        Me.txtSV_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_137
        '
        Me.txtSV_137.AcceptsReturn = True
        Me.txtSV_137.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_137.Enabled = False
        Me.txtSV_137.ForeColor = System.Drawing.Color.Black
        Me.txtSV_137.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_137.MaxLength = 0
        Me.txtSV_137.Name = "txtSV_137"
        Me.txtSV_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_137.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_137.TabIndex = 870
        Me.txtSV_137.Text = "0"
        Me.txtSV_137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_138
        '
        Me.txtSV_138.AcceptsReturn = True
        Me.txtSV_138.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_138.Enabled = False
        Me.txtSV_138.ForeColor = System.Drawing.Color.Black
        Me.txtSV_138.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_138.MaxLength = 0
        Me.txtSV_138.Name = "txtSV_138"
        Me.txtSV_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_138.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_138.TabIndex = 869
        Me.txtSV_138.Text = "0"
        Me.txtSV_138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_139
        '
        Me.txtSV_139.AcceptsReturn = True
        Me.txtSV_139.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_139.Enabled = False
        Me.txtSV_139.ForeColor = System.Drawing.Color.Black
        Me.txtSV_139.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_139.MaxLength = 0
        Me.txtSV_139.Name = "txtSV_139"
        Me.txtSV_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_139.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_139.TabIndex = 868
        Me.txtSV_139.Text = "0"
        Me.txtSV_139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_62
        '
        Me.txtSV_62.AcceptsReturn = True
        Me.txtSV_62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_62.Enabled = False
        Me.txtSV_62.ForeColor = System.Drawing.Color.Black
        Me.txtSV_62.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_62.MaxLength = 0
        Me.txtSV_62.Name = "txtSV_62"
        Me.txtSV_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_62.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_62.TabIndex = 509
        Me.txtSV_62.Text = "0"
        Me.txtSV_62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_61
        '
        Me.txtSV_61.AcceptsReturn = True
        Me.txtSV_61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_61.Enabled = False
        Me.txtSV_61.ForeColor = System.Drawing.Color.Black
        Me.txtSV_61.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_61.MaxLength = 0
        Me.txtSV_61.Name = "txtSV_61"
        Me.txtSV_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_61.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_61.TabIndex = 508
        Me.txtSV_61.Text = "0"
        Me.txtSV_61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_60
        '
        Me.txtSV_60.AcceptsReturn = True
        Me.txtSV_60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_60.Enabled = False
        Me.txtSV_60.ForeColor = System.Drawing.Color.Black
        Me.txtSV_60.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_60.MaxLength = 0
        Me.txtSV_60.Name = "txtSV_60"
        Me.txtSV_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_60.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_60.TabIndex = 507
        Me.txtSV_60.Text = "0"
        Me.txtSV_60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_14
        '
        Me.txtSV_14.AcceptsReturn = True
        Me.txtSV_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_14.Enabled = False
        Me.txtSV_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_14.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_14.MaxLength = 0
        Me.txtSV_14.Name = "txtSV_14"
        Me.txtSV_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_14.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_14.TabIndex = 135
        Me.txtSV_14.Text = "0"
        Me.txtSV_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_13
        '
        Me.txtSV_13.AcceptsReturn = True
        Me.txtSV_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_13.Enabled = False
        Me.txtSV_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_13.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_13.MaxLength = 0
        Me.txtSV_13.Name = "txtSV_13"
        Me.txtSV_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_13.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_13.TabIndex = 134
        Me.txtSV_13.Text = "0"
        Me.txtSV_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_12
        '
        Me.txtSV_12.AcceptsReturn = True
        Me.txtSV_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_12.Enabled = False
        Me.txtSV_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_12.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_12.MaxLength = 0
        Me.txtSV_12.Name = "txtSV_12"
        Me.txtSV_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_12.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_12.TabIndex = 133
        Me.txtSV_12.Text = "0"
        Me.txtSV_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_134
        '
        Me.txtSV_134.AcceptsReturn = True
        Me.txtSV_134.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_134.Enabled = False
        Me.txtSV_134.ForeColor = System.Drawing.Color.Black
        Me.txtSV_134.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_134.MaxLength = 0
        Me.txtSV_134.Name = "txtSV_134"
        Me.txtSV_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_134.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_134.TabIndex = 858
        Me.txtSV_134.Text = "0"
        Me.txtSV_134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_135
        '
        Me.txtSV_135.AcceptsReturn = True
        Me.txtSV_135.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_135.Enabled = False
        Me.txtSV_135.ForeColor = System.Drawing.Color.Black
        Me.txtSV_135.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_135.MaxLength = 0
        Me.txtSV_135.Name = "txtSV_135"
        Me.txtSV_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_135.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_135.TabIndex = 857
        Me.txtSV_135.Text = "0"
        Me.txtSV_135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_136
        '
        Me.txtSV_136.AcceptsReturn = True
        Me.txtSV_136.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_136.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_136.Enabled = False
        Me.txtSV_136.ForeColor = System.Drawing.Color.Black
        Me.txtSV_136.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_136.MaxLength = 0
        Me.txtSV_136.Name = "txtSV_136"
        Me.txtSV_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_136.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_136.TabIndex = 856
        Me.txtSV_136.Text = "0"
        Me.txtSV_136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_59
        '
        Me.txtSV_59.AcceptsReturn = True
        Me.txtSV_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_59.Enabled = False
        Me.txtSV_59.ForeColor = System.Drawing.Color.Black
        Me.txtSV_59.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_59.MaxLength = 0
        Me.txtSV_59.Name = "txtSV_59"
        Me.txtSV_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_59.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_59.TabIndex = 498
        Me.txtSV_59.Text = "0"
        Me.txtSV_59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_58
        '
        Me.txtSV_58.AcceptsReturn = True
        Me.txtSV_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_58.Enabled = False
        Me.txtSV_58.ForeColor = System.Drawing.Color.Black
        Me.txtSV_58.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_58.MaxLength = 0
        Me.txtSV_58.Name = "txtSV_58"
        Me.txtSV_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_58.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_58.TabIndex = 497
        Me.txtSV_58.Text = "0"
        Me.txtSV_58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_57
        '
        Me.txtSV_57.AcceptsReturn = True
        Me.txtSV_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_57.Enabled = False
        Me.txtSV_57.ForeColor = System.Drawing.Color.Black
        Me.txtSV_57.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_57.MaxLength = 0
        Me.txtSV_57.Name = "txtSV_57"
        Me.txtSV_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_57.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_57.TabIndex = 496
        Me.txtSV_57.Text = "0"
        Me.txtSV_57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_11
        '
        Me.txtSV_11.AcceptsReturn = True
        Me.txtSV_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_11.Enabled = False
        Me.txtSV_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_11.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_11.MaxLength = 0
        Me.txtSV_11.Name = "txtSV_11"
        Me.txtSV_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_11.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_11.TabIndex = 132
        Me.txtSV_11.Text = "0"
        Me.txtSV_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_10
        '
        Me.txtSV_10.AcceptsReturn = True
        Me.txtSV_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_10.Enabled = False
        Me.txtSV_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_10.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_10.MaxLength = 0
        Me.txtSV_10.Name = "txtSV_10"
        Me.txtSV_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_10.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_10.TabIndex = 131
        Me.txtSV_10.Text = "0"
        Me.txtSV_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_9
        '
        Me.txtSV_9.AcceptsReturn = True
        Me.txtSV_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_9.Enabled = False
        Me.txtSV_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_9.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_9.MaxLength = 0
        Me.txtSV_9.Name = "txtSV_9"
        Me.txtSV_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_9.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_9.TabIndex = 130
        Me.txtSV_9.Text = "0"
        Me.txtSV_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_56
        '
        Me.txtSV_56.AcceptsReturn = True
        Me.txtSV_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_56.Enabled = False
        Me.txtSV_56.ForeColor = System.Drawing.Color.Black
        Me.txtSV_56.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_56.MaxLength = 0
        Me.txtSV_56.Name = "txtSV_56"
        Me.txtSV_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_56.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_56.TabIndex = 487
        Me.txtSV_56.Text = "0"
        Me.txtSV_56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_55
        '
        Me.txtSV_55.AcceptsReturn = True
        Me.txtSV_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_55.Enabled = False
        Me.txtSV_55.ForeColor = System.Drawing.Color.Black
        Me.txtSV_55.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_55.MaxLength = 0
        Me.txtSV_55.Name = "txtSV_55"
        Me.txtSV_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_55.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_55.TabIndex = 486
        Me.txtSV_55.Text = "0"
        Me.txtSV_55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_54
        '
        Me.txtSV_54.AcceptsReturn = True
        Me.txtSV_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_54.Enabled = False
        Me.txtSV_54.ForeColor = System.Drawing.Color.Black
        Me.txtSV_54.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_54.MaxLength = 0
        Me.txtSV_54.Name = "txtSV_54"
        Me.txtSV_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_54.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_54.TabIndex = 485
        Me.txtSV_54.Text = "0"
        Me.txtSV_54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_8
        '
        Me.txtSV_8.AcceptsReturn = True
        Me.txtSV_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_8.Enabled = False
        Me.txtSV_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_8.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_8.MaxLength = 0
        Me.txtSV_8.Name = "txtSV_8"
        Me.txtSV_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_8.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_8.TabIndex = 129
        Me.txtSV_8.Text = "0"
        Me.txtSV_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_7
        '
        Me.txtSV_7.AcceptsReturn = True
        Me.txtSV_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_7.Enabled = False
        Me.txtSV_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_7.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_7.MaxLength = 0
        Me.txtSV_7.Name = "txtSV_7"
        Me.txtSV_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_7.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_7.TabIndex = 128
        Me.txtSV_7.Text = "0"
        Me.txtSV_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_6
        '
        Me.txtSV_6.AcceptsReturn = True
        Me.txtSV_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_6.Enabled = False
        Me.txtSV_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_6.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_6.MaxLength = 0
        Me.txtSV_6.Name = "txtSV_6"
        Me.txtSV_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_6.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_6.TabIndex = 127
        Me.txtSV_6.Text = "0"
        Me.txtSV_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_131
        '
        Me.txtSV_131.AcceptsReturn = True
        Me.txtSV_131.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_131.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_131.Enabled = False
        Me.txtSV_131.ForeColor = System.Drawing.Color.Black
        Me.txtSV_131.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_131.MaxLength = 0
        Me.txtSV_131.Name = "txtSV_131"
        Me.txtSV_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_131.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_131.TabIndex = 846
        Me.txtSV_131.Text = "0"
        Me.txtSV_131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_132
        '
        Me.txtSV_132.AcceptsReturn = True
        Me.txtSV_132.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_132.Enabled = False
        Me.txtSV_132.ForeColor = System.Drawing.Color.Black
        Me.txtSV_132.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_132.MaxLength = 0
        Me.txtSV_132.Name = "txtSV_132"
        Me.txtSV_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_132.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_132.TabIndex = 845
        Me.txtSV_132.Text = "0"
        Me.txtSV_132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_133
        '
        Me.txtSV_133.AcceptsReturn = True
        Me.txtSV_133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_133.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_133.Enabled = False
        Me.txtSV_133.ForeColor = System.Drawing.Color.Black
        Me.txtSV_133.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_133.MaxLength = 0
        Me.txtSV_133.Name = "txtSV_133"
        Me.txtSV_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_133.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_133.TabIndex = 844
        Me.txtSV_133.Text = "0"
        Me.txtSV_133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_173
        '
        Me.txtSV_173.AcceptsReturn = True
        Me.txtSV_173.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_173.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_173.Enabled = False
        Me.txtSV_173.ForeColor = System.Drawing.Color.Black
        Me.txtSV_173.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_173.MaxLength = 0
        Me.txtSV_173.Name = "txtSV_173"
        Me.txtSV_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_173.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_173.TabIndex = 1014
        Me.txtSV_173.Text = "0"
        Me.txtSV_173.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_174
        '
        Me.txtSV_174.AcceptsReturn = True
        Me.txtSV_174.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_174.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_174.Enabled = False
        Me.txtSV_174.ForeColor = System.Drawing.Color.Black
        Me.txtSV_174.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_174.MaxLength = 0
        Me.txtSV_174.Name = "txtSV_174"
        Me.txtSV_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_174.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_174.TabIndex = 1013
        Me.txtSV_174.Text = "0"
        Me.txtSV_174.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_175
        '
        Me.txtSV_175.AcceptsReturn = True
        Me.txtSV_175.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_175.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_175.Enabled = False
        Me.txtSV_175.ForeColor = System.Drawing.Color.Black
        Me.txtSV_175.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_175.MaxLength = 0
        Me.txtSV_175.Name = "txtSV_175"
        Me.txtSV_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_175.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_175.TabIndex = 1012
        Me.txtSV_175.Text = "0"
        Me.txtSV_175.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_98
        '
        Me.txtSV_98.AcceptsReturn = True
        Me.txtSV_98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_98.Enabled = False
        Me.txtSV_98.ForeColor = System.Drawing.Color.Black
        Me.txtSV_98.Location = New System.Drawing.Point(3, 152)
        Me.txtSV_98.MaxLength = 0
        Me.txtSV_98.Name = "txtSV_98"
        Me.txtSV_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_98.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_98.TabIndex = 641
        Me.txtSV_98.Text = "0"
        Me.txtSV_98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_97
        '
        Me.txtSV_97.AcceptsReturn = True
        Me.txtSV_97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_97.Enabled = False
        Me.txtSV_97.ForeColor = System.Drawing.Color.Black
        Me.txtSV_97.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_97.MaxLength = 0
        Me.txtSV_97.Name = "txtSV_97"
        Me.txtSV_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_97.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_97.TabIndex = 640
        Me.txtSV_97.Text = "0"
        Me.txtSV_97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_96
        '
        Me.txtSV_96.AcceptsReturn = True
        Me.txtSV_96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_96.Enabled = False
        Me.txtSV_96.ForeColor = System.Drawing.Color.Black
        Me.txtSV_96.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_96.MaxLength = 0
        Me.txtSV_96.Name = "txtSV_96"
        Me.txtSV_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_96.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_96.TabIndex = 639
        Me.txtSV_96.Text = "0"
        Me.txtSV_96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_50
        '
        Me.txtSV_50.AcceptsReturn = True
        Me.txtSV_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_50.Enabled = False
        Me.txtSV_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_50.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_50.MaxLength = 0
        Me.txtSV_50.Name = "txtSV_50"
        Me.txtSV_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_50.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_50.TabIndex = 257
        Me.txtSV_50.Text = "0"
        Me.txtSV_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_49
        '
        Me.txtSV_49.AcceptsReturn = True
        Me.txtSV_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_49.Enabled = False
        Me.txtSV_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_49.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_49.MaxLength = 0
        Me.txtSV_49.Name = "txtSV_49"
        Me.txtSV_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_49.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_49.TabIndex = 201
        Me.txtSV_49.Text = "0"
        Me.txtSV_49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_48
        '
        Me.txtSV_48.AcceptsReturn = True
        Me.txtSV_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_48.Enabled = False
        Me.txtSV_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_48.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_48.MaxLength = 0
        Me.txtSV_48.Name = "txtSV_48"
        Me.txtSV_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_48.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_48.TabIndex = 200
        Me.txtSV_48.Text = "0"
        Me.txtSV_48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_176
        '
        Me.txtSV_176.AcceptsReturn = True
        Me.txtSV_176.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtSV_176.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_176.Enabled = False
        Me.txtSV_176.ForeColor = System.Drawing.Color.Black
        Me.txtSV_176.Location = New System.Drawing.Point(0, 0)
        Me.txtSV_176.MaxLength = 127
        Me.txtSV_176.Name = "txtSV_176"
        Me.txtSV_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_176.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_176.TabIndex = 765
        Me.txtSV_176.Text = "1"
        Me.txtSV_176.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_126
        '
        Me.txtSV_126.AcceptsReturn = True
        Me.txtSV_126.BackColor = System.Drawing.Color.White
        Me.txtSV_126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_126.Enabled = False
        Me.txtSV_126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_126.Location = New System.Drawing.Point(136, 74)
        Me.txtSV_126.MaxLength = 0
        Me.txtSV_126.Name = "txtSV_126"
        Me.txtSV_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_126.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_126.TabIndex = 1706
        Me.txtSV_126.Text = "32"
        Me.txtSV_126.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSV_126.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLoad, Me.mnuSave, Me.mnuPrint, Me.mnuComm, Me.mnuDebug, Me.mnuList, Me.mnuAbout, Me.mnuLanguage, Me.mnuMode, Me.mnuMultiport, Me.mnuCentral, Me.mnuExit})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1907, 24)
        Me.MainMenu1.TabIndex = 1431
        '
        'mnuLoad
        '
        Me.mnuLoad.Name = "mnuLoad"
        Me.mnuLoad.Size = New System.Drawing.Size(75, 20)
        Me.mnuLoad.Text = "Load SV's  "
        '
        'mnuSave
        '
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.Size = New System.Drawing.Size(73, 20)
        Me.mnuSave.Text = "Save SV's  "
        '
        'mnuPrint
        '
        Me.mnuPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.PrintPeviewToolStripMenuItem})
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(44, 20)
        Me.mnuPrint.Text = "Print"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintPeviewToolStripMenuItem
        '
        Me.PrintPeviewToolStripMenuItem.Name = "PrintPeviewToolStripMenuItem"
        Me.PrintPeviewToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.PrintPeviewToolStripMenuItem.Text = "PrintPeview"
        '
        'mnuComm
        '
        Me.mnuComm.Name = "mnuComm"
        Me.mnuComm.Size = New System.Drawing.Size(87, 20)
        Me.mnuComm.Text = "Comm port  "
        '
        'mnuDebug
        '
        Me.mnuDebug.Enabled = False
        Me.mnuDebug.Name = "mnuDebug"
        Me.mnuDebug.Size = New System.Drawing.Size(60, 20)
        Me.mnuDebug.Text = "Debug  "
        '
        'mnuList
        '
        Me.mnuList.Enabled = False
        Me.mnuList.Name = "mnuList"
        Me.mnuList.Size = New System.Drawing.Size(88, 20)
        Me.mnuList.Text = "Address List  "
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(40, 20)
        Me.mnuAbout.Text = "Info"
        '
        'mnuLanguage
        '
        Me.mnuLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEN, Me.mnuNL, Me.mnuDE, Me.mnuFrans})
        Me.mnuLanguage.Name = "mnuLanguage"
        Me.mnuLanguage.Size = New System.Drawing.Size(71, 20)
        Me.mnuLanguage.Text = "Language"
        '
        'mnuEN
        '
        Me.mnuEN.Name = "mnuEN"
        Me.mnuEN.Size = New System.Drawing.Size(134, 22)
        Me.mnuEN.Text = "English"
        '
        'mnuNL
        '
        Me.mnuNL.Name = "mnuNL"
        Me.mnuNL.Size = New System.Drawing.Size(134, 22)
        Me.mnuNL.Text = "Nederlands"
        '
        'mnuDE
        '
        Me.mnuDE.Name = "mnuDE"
        Me.mnuDE.Size = New System.Drawing.Size(134, 22)
        Me.mnuDE.Text = "Deutsch"
        '
        'mnuFrans
        '
        Me.mnuFrans.Name = "mnuFrans"
        Me.mnuFrans.Size = New System.Drawing.Size(134, 22)
        Me.mnuFrans.Text = "Français"
        '
        'mnuMode
        '
        Me.mnuMode.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSimple, Me.mnuExpert})
        Me.mnuMode.Name = "mnuMode"
        Me.mnuMode.Size = New System.Drawing.Size(50, 20)
        Me.mnuMode.Text = "Mode"
        '
        'mnuSimple
        '
        Me.mnuSimple.Name = "mnuSimple"
        Me.mnuSimple.Size = New System.Drawing.Size(110, 22)
        Me.mnuSimple.Text = "Simple"
        '
        'mnuExpert
        '
        Me.mnuExpert.Name = "mnuExpert"
        Me.mnuExpert.Size = New System.Drawing.Size(110, 22)
        Me.mnuExpert.Text = "Expert"
        '
        'mnuMultiport
        '
        Me.mnuMultiport.Name = "mnuMultiport"
        Me.mnuMultiport.Size = New System.Drawing.Size(69, 20)
        Me.mnuMultiport.Text = "MultiPort"
        '
        'mnuCentral
        '
        Me.mnuCentral.Enabled = False
        Me.mnuCentral.Name = "mnuCentral"
        Me.mnuCentral.Size = New System.Drawing.Size(57, 20)
        Me.mnuCentral.Text = "Central"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(44, 20)
        Me.mnuExit.Text = "Exit  "
        '
        'frmLocoServo2
        '
        Me.frmLocoServo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmLocoServo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmLocoServo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLocoServo2.Location = New System.Drawing.Point(784, 88)
        Me.frmLocoServo2.Name = "frmLocoServo2"
        Me.frmLocoServo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLocoServo2.Size = New System.Drawing.Size(30, 178)
        Me.frmLocoServo2.TabIndex = 1430
        Me.frmLocoServo2.Visible = False
        '
        'frmLocoCentral
        '
        Me.frmLocoCentral.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.frmLocoCentral.Controls.Add(Me.SlotFrame)
        Me.frmLocoCentral.Controls.Add(Me.Slot9to16overlap)
        Me.frmLocoCentral.Controls.Add(Me.Slot17to32overlap)
        Me.frmLocoCentral.Controls.Add(Me.SlotOnDisplay_0)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_32)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_31)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_30)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_29)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_28)
        Me.frmLocoCentral.Controls.Add(Me.ClearTrainNr_27)
    End Sub

End Class
