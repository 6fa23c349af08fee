<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDebug
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents mnuexit As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuclear As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents space_Renamed As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuGPON As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuGPOFF As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuGPIDLE As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents txtDebug As System.Windows.Forms.TextBox
	Public WithEvents cmdDebug As System.Windows.Forms.Button
	Public WithEvents txtPacket As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuexit = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuclear = New System.Windows.Forms.ToolStripMenuItem
		Me.space_Renamed = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuGPON = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuGPOFF = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuGPIDLE = New System.Windows.Forms.ToolStripMenuItem
		Me.txtDebug = New System.Windows.Forms.TextBox
		Me.cmdDebug = New System.Windows.Forms.Button
		Me.txtPacket = New System.Windows.Forms.TextBox
		Me.MainMenu1.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuexit, Me.mnuclear, Me.space_Renamed, Me.mnuGPON, Me.mnuGPOFF, Me.mnuGPIDLE})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(296, 24)
		Me.MainMenu1.TabIndex = 3
		'
		'mnuexit
		'
		Me.mnuexit.Name = "mnuexit"
		Me.mnuexit.Size = New System.Drawing.Size(38, 20)
		Me.mnuexit.Text = "Exit"
		'
		'mnuclear
		'
		Me.mnuclear.Name = "mnuclear"
		Me.mnuclear.Size = New System.Drawing.Size(46, 20)
		Me.mnuclear.Text = "Clear"
		'
		'space_Renamed
		'
		Me.space_Renamed.Enabled = False
		Me.space_Renamed.Name = "space_Renamed"
		Me.space_Renamed.Size = New System.Drawing.Size(12, 20)
		'
		'mnuGPON
		'
		Me.mnuGPON.Name = "mnuGPON"
		Me.mnuGPON.Size = New System.Drawing.Size(52, 20)
		Me.mnuGPON.Text = "GPON"
		'
		'mnuGPOFF
		'
		Me.mnuGPOFF.Name = "mnuGPOFF"
		Me.mnuGPOFF.Size = New System.Drawing.Size(55, 20)
		Me.mnuGPOFF.Text = "GPOFF"
		'
		'mnuGPIDLE
		'
		Me.mnuGPIDLE.Name = "mnuGPIDLE"
		Me.mnuGPIDLE.Size = New System.Drawing.Size(57, 20)
		Me.mnuGPIDLE.Text = "GPIDLE"
		'
		'txtDebug
		'
		Me.txtDebug.AcceptsReturn = True
		Me.txtDebug.BackColor = System.Drawing.SystemColors.Window
		Me.txtDebug.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDebug.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDebug.Location = New System.Drawing.Point(72, 280)
		Me.txtDebug.MaxLength = 0
		Me.txtDebug.Name = "txtDebug"
		Me.txtDebug.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDebug.Size = New System.Drawing.Size(217, 20)
		Me.txtDebug.TabIndex = 2
		'
		'cmdDebug
		'
		Me.cmdDebug.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDebug.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDebug.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDebug.Location = New System.Drawing.Point(8, 280)
		Me.cmdDebug.Name = "cmdDebug"
		Me.cmdDebug.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDebug.Size = New System.Drawing.Size(57, 21)
		Me.cmdDebug.TabIndex = 1
		Me.cmdDebug.Text = "Send"
		Me.cmdDebug.UseVisualStyleBackColor = False
		'
		'txtPacket
		'
		Me.txtPacket.AcceptsReturn = True
		Me.txtPacket.BackColor = System.Drawing.SystemColors.Window
		Me.txtPacket.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPacket.ForeColor = System.Drawing.Color.Black
		Me.txtPacket.Location = New System.Drawing.Point(8, 33)
		Me.txtPacket.MaxLength = 0
		Me.txtPacket.Multiline = True
		Me.txtPacket.Name = "txtPacket"
		Me.txtPacket.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPacket.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtPacket.Size = New System.Drawing.Size(281, 241)
		Me.txtPacket.TabIndex = 0
		'
		'FrmDebug
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(296, 308)
		Me.Controls.Add(Me.txtDebug)
		Me.Controls.Add(Me.cmdDebug)
		Me.Controls.Add(Me.txtPacket)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(755, 50)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "FrmDebug"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "LocoNet Monitor"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
