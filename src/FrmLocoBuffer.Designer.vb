<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLocoBuffer
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents lblOSVersion As System.Windows.Forms.Label
	Public WithEvents lblPlatform As System.Windows.Forms.Label
	Public WithEvents lblMajor As System.Windows.Forms.Label
	Public WithEvents lblMinor As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdOK = New System.Windows.Forms.Button()
		Me.lblOSVersion = New System.Windows.Forms.Label()
		Me.lblPlatform = New System.Windows.Forms.Label()
		Me.lblMajor = New System.Windows.Forms.Label()
		Me.lblMinor = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'cmdOK
		'
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Location = New System.Drawing.Point(224, 256)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(81, 25)
		Me.cmdOK.TabIndex = 0
		Me.cmdOK.Text = "OK"
		Me.cmdOK.UseVisualStyleBackColor = False
		'
		'lblOSVersion
		'
		Me.lblOSVersion.BackColor = System.Drawing.SystemColors.Control
		Me.lblOSVersion.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOSVersion.Font = New System.Drawing.Font("Arial", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOSVersion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOSVersion.Location = New System.Drawing.Point(8, 256)
		Me.lblOSVersion.Name = "lblOSVersion"
		Me.lblOSVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOSVersion.Size = New System.Drawing.Size(209, 25)
		Me.lblOSVersion.TabIndex = 11
		Me.lblOSVersion.Text = "lblOSVersion"
		'
		'lblPlatform
		'
		Me.lblPlatform.BackColor = System.Drawing.SystemColors.Control
		Me.lblPlatform.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPlatform.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPlatform.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPlatform.Location = New System.Drawing.Point(8, 128)
		Me.lblPlatform.Name = "lblPlatform"
		Me.lblPlatform.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPlatform.Size = New System.Drawing.Size(281, 17)
		Me.lblPlatform.TabIndex = 10
		Me.lblPlatform.Text = "lblPlatform"
		'
		'lblMajor
		'
		Me.lblMajor.BackColor = System.Drawing.SystemColors.Control
		Me.lblMajor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMajor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMajor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMajor.Location = New System.Drawing.Point(8, 152)
		Me.lblMajor.Name = "lblMajor"
		Me.lblMajor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMajor.Size = New System.Drawing.Size(289, 25)
		Me.lblMajor.TabIndex = 9
		Me.lblMajor.Text = "lblMajor"
		'
		'lblMinor
		'
		Me.lblMinor.BackColor = System.Drawing.SystemColors.Control
		Me.lblMinor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMinor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMinor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMinor.Location = New System.Drawing.Point(8, 176)
		Me.lblMinor.Name = "lblMinor"
		Me.lblMinor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMinor.Size = New System.Drawing.Size(289, 25)
		Me.lblMinor.TabIndex = 8
		Me.lblMinor.Text = "lblMinor"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(8, 216)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(289, 25)
		Me.Label9.TabIndex = 7
		Me.Label9.Text = "Label9"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label10.Location = New System.Drawing.Point(160, 8)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(137, 17)
		Me.Label10.TabIndex = 6
		Me.Label10.Text = "?"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(137, 17)
		Me.Label1.TabIndex = 5
		Me.Label1.Text = "LocoBuffer: "
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label12.Location = New System.Drawing.Point(160, 72)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(81, 17)
		Me.Label12.TabIndex = 4
		Me.Label12.Text = "?"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label11.Location = New System.Drawing.Point(160, 48)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(81, 17)
		Me.Label11.TabIndex = 3
		Me.Label11.Text = "?"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 72)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(137, 17)
		Me.Label3.TabIndex = 2
		Me.Label3.Text = "Break Counter: "
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(16, 48)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(137, 17)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Bad Frame Counter: "
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'FrmLocoBuffer
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(312, 292)
		Me.ControlBox = False
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.lblOSVersion)
		Me.Controls.Add(Me.lblPlatform)
		Me.Controls.Add(Me.lblMajor)
		Me.Controls.Add(Me.lblMinor)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "frmLocoBuffer"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "LocoBuffer Status"
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
