<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProperties
#Region "Windows Form Designer generated code "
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
	Public WithEvents Label22_11 As System.Windows.Forms.Label
	Public WithEvents Label22_9 As System.Windows.Forms.Label
	Public WithEvents Label22_4 As System.Windows.Forms.Label
	Public WithEvents Label22_3 As System.Windows.Forms.Label
	Public WithEvents Label22_2 As System.Windows.Forms.Label
	Public WithEvents Label22_1 As System.Windows.Forms.Label
	Public WithEvents Label22_0 As System.Windows.Forms.Label
	Public WithEvents Info_2 As System.Windows.Forms.GroupBox
	Public WithEvents Label21_11 As System.Windows.Forms.Label
	Public WithEvents Label21_9 As System.Windows.Forms.Label
	Public WithEvents Label21_4 As System.Windows.Forms.Label
	Public WithEvents Label21_3 As System.Windows.Forms.Label
	Public WithEvents Label21_2 As System.Windows.Forms.Label
	Public WithEvents Label21_1 As System.Windows.Forms.Label
	Public WithEvents Label21_0 As System.Windows.Forms.Label
	Public WithEvents Info_1 As System.Windows.Forms.GroupBox
	Public WithEvents Label23_0 As System.Windows.Forms.Label
	Public WithEvents Label23_1 As System.Windows.Forms.Label
	Public WithEvents Label23_2 As System.Windows.Forms.Label
	Public WithEvents Label23_3 As System.Windows.Forms.Label
	Public WithEvents Label23_4 As System.Windows.Forms.Label
	Public WithEvents Label23_9 As System.Windows.Forms.Label
	Public WithEvents Label23_11 As System.Windows.Forms.Label
	Public WithEvents Info_3 As System.Windows.Forms.GroupBox
	Public WithEvents Label20_11 As System.Windows.Forms.Label
	Public WithEvents Label20_9 As System.Windows.Forms.Label
	Public WithEvents Label20_4 As System.Windows.Forms.Label
	Public WithEvents Label20_3 As System.Windows.Forms.Label
	Public WithEvents Label20_2 As System.Windows.Forms.Label
	Public WithEvents Label20_1 As System.Windows.Forms.Label
	Public WithEvents Label20_0 As System.Windows.Forms.Label
	Public WithEvents Info_0 As System.Windows.Forms.GroupBox
	Public WithEvents Baudrate_4 As System.Windows.Forms.RadioButton
	Public WithEvents Baudrate_3 As System.Windows.Forms.RadioButton
	Public WithEvents Baudrate_2 As System.Windows.Forms.RadioButton
	Public WithEvents Baudrate_1 As System.Windows.Forms.RadioButton
	Public WithEvents Baudrate_0 As System.Windows.Forms.RadioButton
	Public WithEvents Label2_0 As System.Windows.Forms.Label
	Public WithEvents Label1_0 As System.Windows.Forms.Label
	Public WithEvents Frame2_0 As System.Windows.Forms.GroupBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOK As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Info_2 = New System.Windows.Forms.GroupBox()
        Me.Label22_10 = New System.Windows.Forms.Label()
        Me.Label22_11 = New System.Windows.Forms.Label()
        Me.Label22_9 = New System.Windows.Forms.Label()
        Me.Label22_4 = New System.Windows.Forms.Label()
        Me.Label22_3 = New System.Windows.Forms.Label()
        Me.Label22_2 = New System.Windows.Forms.Label()
        Me.Label22_1 = New System.Windows.Forms.Label()
        Me.Label22_0 = New System.Windows.Forms.Label()
        Me.Info_1 = New System.Windows.Forms.GroupBox()
        Me.Label21_10 = New System.Windows.Forms.Label()
        Me.Label21_11 = New System.Windows.Forms.Label()
        Me.Label21_9 = New System.Windows.Forms.Label()
        Me.Label21_4 = New System.Windows.Forms.Label()
        Me.Label21_3 = New System.Windows.Forms.Label()
        Me.Label21_2 = New System.Windows.Forms.Label()
        Me.Label21_1 = New System.Windows.Forms.Label()
        Me.Label21_0 = New System.Windows.Forms.Label()
        Me.Info_3 = New System.Windows.Forms.GroupBox()
        Me.Label23_10 = New System.Windows.Forms.Label()
        Me.Label23_0 = New System.Windows.Forms.Label()
        Me.Label23_1 = New System.Windows.Forms.Label()
        Me.Label23_2 = New System.Windows.Forms.Label()
        Me.Label23_3 = New System.Windows.Forms.Label()
        Me.Label23_4 = New System.Windows.Forms.Label()
        Me.Label23_9 = New System.Windows.Forms.Label()
        Me.Label23_11 = New System.Windows.Forms.Label()
        Me.Info_0 = New System.Windows.Forms.GroupBox()
        Me.Label20_10 = New System.Windows.Forms.Label()
        Me.Label20_11 = New System.Windows.Forms.Label()
        Me.Label20_9 = New System.Windows.Forms.Label()
        Me.Label20_4 = New System.Windows.Forms.Label()
        Me.Label20_3 = New System.Windows.Forms.Label()
        Me.Label20_2 = New System.Windows.Forms.Label()
        Me.Label20_1 = New System.Windows.Forms.Label()
        Me.Label20_0 = New System.Windows.Forms.Label()
        Me.Frame2_0 = New System.Windows.Forms.GroupBox()
        Me.Baudrate_4 = New System.Windows.Forms.RadioButton()
        Me.Baudrate_3 = New System.Windows.Forms.RadioButton()
        Me.Baudrate_2 = New System.Windows.Forms.RadioButton()
        Me.Baudrate_1 = New System.Windows.Forms.RadioButton()
        Me.Baudrate_0 = New System.Windows.Forms.RadioButton()
        Me.Label2_0 = New System.Windows.Forms.Label()
        Me.Label1_0 = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cboComPort = New System.Windows.Forms.ComboBox()
        Me.CboBaud = New System.Windows.Forms.ComboBox()
        Me.Info_2.SuspendLayout()
        Me.Info_1.SuspendLayout()
        Me.Info_3.SuspendLayout()
        Me.Info_0.SuspendLayout()
        Me.Frame2_0.SuspendLayout()
        Me.SuspendLayout()
        '
        'Info_2
        '
        Me.Info_2.BackColor = System.Drawing.SystemColors.Control
        Me.Info_2.Controls.Add(Me.Label22_10)
        Me.Info_2.Controls.Add(Me.Label22_11)
        Me.Info_2.Controls.Add(Me.Label22_9)
        Me.Info_2.Controls.Add(Me.Label22_4)
        Me.Info_2.Controls.Add(Me.Label22_3)
        Me.Info_2.Controls.Add(Me.Label22_2)
        Me.Info_2.Controls.Add(Me.Label22_1)
        Me.Info_2.Controls.Add(Me.Label22_0)
        Me.Info_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Info_2.Location = New System.Drawing.Point(240, 8)
        Me.Info_2.Name = "Info_2"
        Me.Info_2.Padding = New System.Windows.Forms.Padding(0)
        Me.Info_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Info_2.Size = New System.Drawing.Size(340, 281)
        Me.Info_2.TabIndex = 65
        Me.Info_2.TabStop = False
        Me.Info_2.Text = "Info"
        Me.Info_2.Visible = False
        '
        'Label22_10
        '
        Me.Label22_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label22_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22_10.ForeColor = System.Drawing.Color.Black
        Me.Label22_10.Location = New System.Drawing.Point(8, 214)
        Me.Label22_10.Name = "Label22_10"
        Me.Label22_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22_10.Size = New System.Drawing.Size(249, 17)
        Me.Label22_10.TabIndex = 78
        Me.Label22_10.Text = "Intellibox II : 57600 Baud"
        '
        'Label22_11
        '
        Me.Label22_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label22_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22_11.ForeColor = System.Drawing.Color.Black
        Me.Label22_11.Location = New System.Drawing.Point(8, 248)
        Me.Label22_11.Name = "Label22_11"
        Me.Label22_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22_11.Size = New System.Drawing.Size(249, 17)
        Me.Label22_11.TabIndex = 77
        Me.Label22_11.Text = "LocoBuffer V3.0 USB oder V4.0 - automatisch"
        '
        'Label22_9
        '
        Me.Label22_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label22_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22_9.Location = New System.Drawing.Point(8, 170)
        Me.Label22_9.Name = "Label22_9"
        Me.Label22_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22_9.Size = New System.Drawing.Size(325, 30)
        Me.Label22_9.TabIndex = 75
        Me.Label22_9.Text = "Intellibox Basic:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Loconet interface 63120 und Module Adresse 1 - LNCV 2 = 3"
        '
        'Label22_4
        '
        Me.Label22_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label22_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22_4.Location = New System.Drawing.Point(8, 96)
        Me.Label22_4.Name = "Label22_4"
        Me.Label22_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22_4.Size = New System.Drawing.Size(249, 70)
        Me.Label22_4.TabIndex = 70
        Me.Label22_4.Text = "Intellibox Software Verson 1.5 oder hoher:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB Option: 1   Werte: 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB" & _
    " Option: 2   Werte: 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB Option: 5   Werte: 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB Option: 6   " & _
    "Werte: 255"
        '
        'Label22_3
        '
        Me.Label22_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label22_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22_3.Location = New System.Drawing.Point(8, 72)
        Me.Label22_3.Name = "Label22_3"
        Me.Label22_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22_3.Size = New System.Drawing.Size(313, 17)
        Me.Label22_3.TabIndex = 69
        Me.Label22_3.Text = "LocoBuffer V3.0 - 19200   JP3=Offen   JP1=Offen"
        '
        'Label22_2
        '
        Me.Label22_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label22_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22_2.Location = New System.Drawing.Point(8, 56)
        Me.Label22_2.Name = "Label22_2"
        Me.Label22_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22_2.Size = New System.Drawing.Size(297, 17)
        Me.Label22_2.TabIndex = 68
        Me.Label22_2.Text = "LocoBuffer V3.0 - 57600   JP3=Offen   JP1=Geschlossen"
        '
        'Label22_1
        '
        Me.Label22_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label22_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22_1.Location = New System.Drawing.Point(8, 32)
        Me.Label22_1.Name = "Label22_1"
        Me.Label22_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22_1.Size = New System.Drawing.Size(249, 17)
        Me.Label22_1.TabIndex = 67
        Me.Label22_1.Text = "LocoBuffer V2.0 - 19200   JP3=2-3   JP1=1-2"
        '
        'Label22_0
        '
        Me.Label22_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label22_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22_0.Location = New System.Drawing.Point(8, 16)
        Me.Label22_0.Name = "Label22_0"
        Me.Label22_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22_0.Size = New System.Drawing.Size(249, 17)
        Me.Label22_0.TabIndex = 66
        Me.Label22_0.Text = "LocoBuffer V2.0 - 57600   JP3=2-3   JP1=2-3"
        '
        'Info_1
        '
        Me.Info_1.BackColor = System.Drawing.SystemColors.Control
        Me.Info_1.Controls.Add(Me.Label21_10)
        Me.Info_1.Controls.Add(Me.Label21_11)
        Me.Info_1.Controls.Add(Me.Label21_9)
        Me.Info_1.Controls.Add(Me.Label21_4)
        Me.Info_1.Controls.Add(Me.Label21_3)
        Me.Info_1.Controls.Add(Me.Label21_2)
        Me.Info_1.Controls.Add(Me.Label21_1)
        Me.Info_1.Controls.Add(Me.Label21_0)
        Me.Info_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Info_1.Location = New System.Drawing.Point(240, 296)
        Me.Info_1.Name = "Info_1"
        Me.Info_1.Padding = New System.Windows.Forms.Padding(0)
        Me.Info_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Info_1.Size = New System.Drawing.Size(340, 281)
        Me.Info_1.TabIndex = 52
        Me.Info_1.TabStop = False
        Me.Info_1.Text = "Info"
        Me.Info_1.Visible = False
        '
        'Label21_10
        '
        Me.Label21_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label21_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21_10.ForeColor = System.Drawing.Color.Black
        Me.Label21_10.Location = New System.Drawing.Point(8, 214)
        Me.Label21_10.Name = "Label21_10"
        Me.Label21_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21_10.Size = New System.Drawing.Size(249, 17)
        Me.Label21_10.TabIndex = 79
        Me.Label21_10.Text = "Intellibox II : 57600 Baud"
        '
        'Label21_11
        '
        Me.Label21_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label21_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21_11.Location = New System.Drawing.Point(8, 248)
        Me.Label21_11.Name = "Label21_11"
        Me.Label21_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21_11.Size = New System.Drawing.Size(249, 17)
        Me.Label21_11.TabIndex = 64
        Me.Label21_11.Text = "LocoBuffer V3.0 USB of V4.0 - automatisch"
        '
        'Label21_9
        '
        Me.Label21_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label21_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21_9.Location = New System.Drawing.Point(8, 170)
        Me.Label21_9.Name = "Label21_9"
        Me.Label21_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21_9.Size = New System.Drawing.Size(325, 30)
        Me.Label21_9.TabIndex = 62
        Me.Label21_9.Text = "Intellibox Basic: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Loconet interface 63120 en Module adres 1 - LNCV 2 = 3"
        '
        'Label21_4
        '
        Me.Label21_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label21_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21_4.Location = New System.Drawing.Point(8, 96)
        Me.Label21_4.Name = "Label21_4"
        Me.Label21_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21_4.Size = New System.Drawing.Size(249, 70)
        Me.Label21_4.TabIndex = 57
        Me.Label21_4.Text = "Intellibox software versie 1.5 of hoger:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB optie: 1   Waarde: 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _
    "  IB optie: 2   Waarde: 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB optie: 5   Waarde: 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB optie: " & _
    "6   Waarde: 255"
        '
        'Label21_3
        '
        Me.Label21_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label21_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21_3.Location = New System.Drawing.Point(8, 72)
        Me.Label21_3.Name = "Label21_3"
        Me.Label21_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21_3.Size = New System.Drawing.Size(313, 17)
        Me.Label21_3.TabIndex = 56
        Me.Label21_3.Text = "LocoBuffer V3.0 - 19200   JP3=Open   JP1=Open"
        '
        'Label21_2
        '
        Me.Label21_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label21_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21_2.Location = New System.Drawing.Point(8, 56)
        Me.Label21_2.Name = "Label21_2"
        Me.Label21_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21_2.Size = New System.Drawing.Size(297, 17)
        Me.Label21_2.TabIndex = 55
        Me.Label21_2.Text = "LocoBuffer V3.0 - 57600   JP3=Open   JP1=Gesloten"
        '
        'Label21_1
        '
        Me.Label21_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label21_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21_1.Location = New System.Drawing.Point(8, 32)
        Me.Label21_1.Name = "Label21_1"
        Me.Label21_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21_1.Size = New System.Drawing.Size(249, 17)
        Me.Label21_1.TabIndex = 54
        Me.Label21_1.Text = "LocoBuffer V2.0 - 19200   JP3=2-3   JP1=1-2"
        '
        'Label21_0
        '
        Me.Label21_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label21_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21_0.Location = New System.Drawing.Point(8, 16)
        Me.Label21_0.Name = "Label21_0"
        Me.Label21_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21_0.Size = New System.Drawing.Size(249, 17)
        Me.Label21_0.TabIndex = 53
        Me.Label21_0.Text = "LocoBuffer V2.0 - 57600   JP3=2-3   JP1=2-3"
        '
        'Info_3
        '
        Me.Info_3.BackColor = System.Drawing.SystemColors.Control
        Me.Info_3.Controls.Add(Me.Label23_10)
        Me.Info_3.Controls.Add(Me.Label23_0)
        Me.Info_3.Controls.Add(Me.Label23_1)
        Me.Info_3.Controls.Add(Me.Label23_2)
        Me.Info_3.Controls.Add(Me.Label23_3)
        Me.Info_3.Controls.Add(Me.Label23_4)
        Me.Info_3.Controls.Add(Me.Label23_9)
        Me.Info_3.Controls.Add(Me.Label23_11)
        Me.Info_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Info_3.Location = New System.Drawing.Point(580, 8)
        Me.Info_3.Name = "Info_3"
        Me.Info_3.Padding = New System.Windows.Forms.Padding(0)
        Me.Info_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Info_3.Size = New System.Drawing.Size(340, 281)
        Me.Info_3.TabIndex = 39
        Me.Info_3.TabStop = False
        Me.Info_3.Text = "Info"
        Me.Info_3.Visible = False
        '
        'Label23_10
        '
        Me.Label23_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label23_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23_10.ForeColor = System.Drawing.Color.Black
        Me.Label23_10.Location = New System.Drawing.Point(8, 214)
        Me.Label23_10.Name = "Label23_10"
        Me.Label23_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23_10.Size = New System.Drawing.Size(249, 17)
        Me.Label23_10.TabIndex = 79
        Me.Label23_10.Text = "Intellibox II : 57600 Baud"
        '
        'Label23_0
        '
        Me.Label23_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label23_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23_0.Location = New System.Drawing.Point(8, 16)
        Me.Label23_0.Name = "Label23_0"
        Me.Label23_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23_0.Size = New System.Drawing.Size(249, 17)
        Me.Label23_0.TabIndex = 51
        Me.Label23_0.Text = "LocoBuffer V2.0 - 57600   JP3=2-3   JP1=2-3"
        '
        'Label23_1
        '
        Me.Label23_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label23_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23_1.Location = New System.Drawing.Point(8, 32)
        Me.Label23_1.Name = "Label23_1"
        Me.Label23_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23_1.Size = New System.Drawing.Size(249, 17)
        Me.Label23_1.TabIndex = 50
        Me.Label23_1.Text = "LocoBuffer V2.0 - 19200   JP3=2-3   JP1=1-2"
        '
        'Label23_2
        '
        Me.Label23_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label23_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23_2.Location = New System.Drawing.Point(8, 56)
        Me.Label23_2.Name = "Label23_2"
        Me.Label23_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23_2.Size = New System.Drawing.Size(297, 17)
        Me.Label23_2.TabIndex = 49
        Me.Label23_2.Text = "LocoBuffer V3.0 - 57600   JP3=Ouvert   JP1=Fermé"
        '
        'Label23_3
        '
        Me.Label23_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label23_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23_3.Location = New System.Drawing.Point(8, 72)
        Me.Label23_3.Name = "Label23_3"
        Me.Label23_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23_3.Size = New System.Drawing.Size(313, 17)
        Me.Label23_3.TabIndex = 48
        Me.Label23_3.Text = "LocoBuffer V3.0 - 19200   JP3=Ouvert   JP1=Ouvert"
        '
        'Label23_4
        '
        Me.Label23_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label23_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23_4.Location = New System.Drawing.Point(8, 96)
        Me.Label23_4.Name = "Label23_4"
        Me.Label23_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23_4.Size = New System.Drawing.Size(249, 70)
        Me.Label23_4.TabIndex = 47
        Me.Label23_4.Text = "Intellibox Software Verson 1.5 ou plus haut:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB Option: 1   Valeur: 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _
    "  IB Option: 2   Valeur: 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB Option: 5   Valeur: 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB Option: " & _
    "6   Valeur: 255"
        '
        'Label23_9
        '
        Me.Label23_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label23_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23_9.Location = New System.Drawing.Point(8, 170)
        Me.Label23_9.Name = "Label23_9"
        Me.Label23_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23_9.Size = New System.Drawing.Size(325, 30)
        Me.Label23_9.TabIndex = 42
        Me.Label23_9.Text = "Intellibox Basic:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Loconet interface 63120 et Module Adresse 1 - LNCV 2 = 3"
        '
        'Label23_11
        '
        Me.Label23_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label23_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23_11.Location = New System.Drawing.Point(8, 248)
        Me.Label23_11.Name = "Label23_11"
        Me.Label23_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23_11.Size = New System.Drawing.Size(249, 17)
        Me.Label23_11.TabIndex = 40
        Me.Label23_11.Text = "LocoBuffer V3.0 USB ou V4.0- automatique"
        '
        'Info_0
        '
        Me.Info_0.BackColor = System.Drawing.SystemColors.Control
        Me.Info_0.Controls.Add(Me.Label20_10)
        Me.Info_0.Controls.Add(Me.Label20_11)
        Me.Info_0.Controls.Add(Me.Label20_9)
        Me.Info_0.Controls.Add(Me.Label20_4)
        Me.Info_0.Controls.Add(Me.Label20_3)
        Me.Info_0.Controls.Add(Me.Label20_2)
        Me.Info_0.Controls.Add(Me.Label20_1)
        Me.Info_0.Controls.Add(Me.Label20_0)
        Me.Info_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Info_0.Location = New System.Drawing.Point(580, 296)
        Me.Info_0.Name = "Info_0"
        Me.Info_0.Padding = New System.Windows.Forms.Padding(0)
        Me.Info_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Info_0.Size = New System.Drawing.Size(340, 281)
        Me.Info_0.TabIndex = 26
        Me.Info_0.TabStop = False
        Me.Info_0.Text = "Info"
        Me.Info_0.Visible = False
        '
        'Label20_10
        '
        Me.Label20_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_10.ForeColor = System.Drawing.Color.Black
        Me.Label20_10.Location = New System.Drawing.Point(8, 214)
        Me.Label20_10.Name = "Label20_10"
        Me.Label20_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_10.Size = New System.Drawing.Size(249, 17)
        Me.Label20_10.TabIndex = 79
        Me.Label20_10.Text = "Intellibox II : 57600 Baud"
        '
        'Label20_11
        '
        Me.Label20_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20_11.Location = New System.Drawing.Point(8, 248)
        Me.Label20_11.Name = "Label20_11"
        Me.Label20_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_11.Size = New System.Drawing.Size(249, 17)
        Me.Label20_11.TabIndex = 38
        Me.Label20_11.Text = "LocoBuffer V3.0 USB or V4.0 - automatic"
        '
        'Label20_9
        '
        Me.Label20_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20_9.Location = New System.Drawing.Point(8, 170)
        Me.Label20_9.Name = "Label20_9"
        Me.Label20_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_9.Size = New System.Drawing.Size(325, 30)
        Me.Label20_9.TabIndex = 36
        Me.Label20_9.Text = "Intellibox Basic:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Loconet interface 63120 and Module address 1 - LNCV 2 = 3"
        '
        'Label20_4
        '
        Me.Label20_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20_4.Location = New System.Drawing.Point(8, 96)
        Me.Label20_4.Name = "Label20_4"
        Me.Label20_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_4.Size = New System.Drawing.Size(249, 70)
        Me.Label20_4.TabIndex = 31
        Me.Label20_4.Text = "Intellibox software version 1.5 and higher:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB option: 1   Value: 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB " & _
    "option: 2   Value: 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB option: 5   Value: 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     IB opti" & _
    "on: 6   Value: 255"
        '
        'Label20_3
        '
        Me.Label20_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20_3.Location = New System.Drawing.Point(8, 72)
        Me.Label20_3.Name = "Label20_3"
        Me.Label20_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_3.Size = New System.Drawing.Size(249, 17)
        Me.Label20_3.TabIndex = 30
        Me.Label20_3.Text = "LocoBuffer V3.0 - 19200   JP3=OFF   JP1=OFF"
        '
        'Label20_2
        '
        Me.Label20_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20_2.Location = New System.Drawing.Point(8, 56)
        Me.Label20_2.Name = "Label20_2"
        Me.Label20_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_2.Size = New System.Drawing.Size(249, 17)
        Me.Label20_2.TabIndex = 29
        Me.Label20_2.Text = "LocoBuffer V3.0 - 57600   JP3=OFF   JP1=ON"
        '
        'Label20_1
        '
        Me.Label20_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20_1.Location = New System.Drawing.Point(8, 32)
        Me.Label20_1.Name = "Label20_1"
        Me.Label20_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_1.Size = New System.Drawing.Size(249, 17)
        Me.Label20_1.TabIndex = 28
        Me.Label20_1.Text = "LocoBuffer V2.0 - 19200   JP3=2-3   JP1=1-2"
        '
        'Label20_0
        '
        Me.Label20_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_0.ForeColor = System.Drawing.Color.Black
        Me.Label20_0.Location = New System.Drawing.Point(8, 16)
        Me.Label20_0.Name = "Label20_0"
        Me.Label20_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_0.Size = New System.Drawing.Size(249, 17)
        Me.Label20_0.TabIndex = 27
        Me.Label20_0.Text = "LocoBuffer V2.0 - 57600   JP3=2-3   JP1=2-3"
        '
        'Frame2_0
        '
        Me.Frame2_0.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2_0.Controls.Add(Me.Baudrate_4)
        Me.Frame2_0.Controls.Add(Me.Baudrate_3)
        Me.Frame2_0.Controls.Add(Me.Baudrate_2)
        Me.Frame2_0.Controls.Add(Me.Baudrate_1)
        Me.Frame2_0.Controls.Add(Me.Baudrate_0)
        Me.Frame2_0.Controls.Add(Me.Label2_0)
        Me.Frame2_0.Controls.Add(Me.Label1_0)
        Me.Frame2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2_0.Location = New System.Drawing.Point(100, 8)
        Me.Frame2_0.Name = "Frame2_0"
        Me.Frame2_0.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_0.Size = New System.Drawing.Size(135, 180)
        Me.Frame2_0.TabIndex = 7
        Me.Frame2_0.TabStop = False
        Me.Frame2_0.Text = "Interface"
        '
        'Baudrate_4
        '
        Me.Baudrate_4.BackColor = System.Drawing.SystemColors.Control
        Me.Baudrate_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Baudrate_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Baudrate_4.Location = New System.Drawing.Point(8, 80)
        Me.Baudrate_4.Name = "Baudrate_4"
        Me.Baudrate_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Baudrate_4.Size = New System.Drawing.Size(125, 17)
        Me.Baudrate_4.TabIndex = 25
        Me.Baudrate_4.TabStop = True
        Me.Baudrate_4.Text = "Intellibox Basic"
        Me.Baudrate_4.UseVisualStyleBackColor = False
        '
        'Baudrate_3
        '
        Me.Baudrate_3.BackColor = System.Drawing.SystemColors.Control
        Me.Baudrate_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Baudrate_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Baudrate_3.Location = New System.Drawing.Point(8, 120)
        Me.Baudrate_3.Name = "Baudrate_3"
        Me.Baudrate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Baudrate_3.Size = New System.Drawing.Size(125, 38)
        Me.Baudrate_3.TabIndex = 23
        Me.Baudrate_3.TabStop = True
        Me.Baudrate_3.Text = "USB/Bluetooth Locobuffer"
        Me.Baudrate_3.UseVisualStyleBackColor = False
        '
        'Baudrate_2
        '
        Me.Baudrate_2.BackColor = System.Drawing.SystemColors.Control
        Me.Baudrate_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Baudrate_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Baudrate_2.Location = New System.Drawing.Point(8, 64)
        Me.Baudrate_2.Name = "Baudrate_2"
        Me.Baudrate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Baudrate_2.Size = New System.Drawing.Size(125, 17)
        Me.Baudrate_2.TabIndex = 10
        Me.Baudrate_2.TabStop = True
        Me.Baudrate_2.Text = "19200 Intellibox"
        Me.Baudrate_2.UseVisualStyleBackColor = False
        '
        'Baudrate_1
        '
        Me.Baudrate_1.BackColor = System.Drawing.SystemColors.Control
        Me.Baudrate_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Baudrate_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Baudrate_1.Location = New System.Drawing.Point(8, 32)
        Me.Baudrate_1.Name = "Baudrate_1"
        Me.Baudrate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Baudrate_1.Size = New System.Drawing.Size(125, 17)
        Me.Baudrate_1.TabIndex = 9
        Me.Baudrate_1.TabStop = True
        Me.Baudrate_1.Text = "19200 Locobuffer"
        Me.Baudrate_1.UseVisualStyleBackColor = False
        '
        'Baudrate_0
        '
        Me.Baudrate_0.BackColor = System.Drawing.SystemColors.Control
        Me.Baudrate_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Baudrate_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Baudrate_0.Location = New System.Drawing.Point(8, 16)
        Me.Baudrate_0.Name = "Baudrate_0"
        Me.Baudrate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Baudrate_0.Size = New System.Drawing.Size(125, 17)
        Me.Baudrate_0.TabIndex = 8
        Me.Baudrate_0.TabStop = True
        Me.Baudrate_0.Text = "57600 Locobuffer"
        Me.Baudrate_0.UseVisualStyleBackColor = False
        '
        'Label2_0
        '
        Me.Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_0.Location = New System.Drawing.Point(32, 96)
        Me.Label2_0.Name = "Label2_0"
        Me.Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_0.Size = New System.Drawing.Size(100, 17)
        Me.Label2_0.TabIndex = 78
        Me.Label2_0.Text = "Intellibox II"
        '
        'Label1_0
        '
        Me.Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_0.Location = New System.Drawing.Point(25, 161)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_0.Size = New System.Drawing.Size(98, 17)
        Me.Label1_0.TabIndex = 24
        Me.Label1_0.Text = "Digitrax PR3"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(88, 250)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(65, 40)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(8, 250)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(65, 40)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cboComPort
        '
        Me.cboComPort.FormattingEnabled = True
        Me.cboComPort.Location = New System.Drawing.Point(5, 12)
        Me.cboComPort.Name = "cboComPort"
        Me.cboComPort.Size = New System.Drawing.Size(91, 21)
        Me.cboComPort.TabIndex = 66
        '
        'CboBaud
        '
        Me.CboBaud.FormattingEnabled = True
        Me.CboBaud.Items.AddRange(New Object() {"57600", "115200"})
        Me.CboBaud.Location = New System.Drawing.Point(100, 195)
        Me.CboBaud.Name = "CboBaud"
        Me.CboBaud.Size = New System.Drawing.Size(83, 21)
        Me.CboBaud.TabIndex = 67
        '
        'FrmProperties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(924, 584)
        Me.ControlBox = False
        Me.Controls.Add(Me.CboBaud)
        Me.Controls.Add(Me.cboComPort)
        Me.Controls.Add(Me.Info_2)
        Me.Controls.Add(Me.Info_1)
        Me.Controls.Add(Me.Info_3)
        Me.Controls.Add(Me.Info_0)
        Me.Controls.Add(Me.Frame2_0)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(10, 37)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmProperties"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "BriraTra Comm Properties"
        Me.Info_2.ResumeLayout(False)
        Me.Info_1.ResumeLayout(False)
        Me.Info_3.ResumeLayout(False)
        Me.Info_0.ResumeLayout(False)
        Me.Frame2_0.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub
    Friend WithEvents cboComPort As System.Windows.Forms.ComboBox
    Friend WithEvents CboBaud As System.Windows.Forms.ComboBox
    Public WithEvents Label22_10 As System.Windows.Forms.Label
    Public WithEvents Label21_10 As System.Windows.Forms.Label
    Public WithEvents Label23_10 As System.Windows.Forms.Label
    Public WithEvents Label20_10 As System.Windows.Forms.Label
#End Region 
End Class
