Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	Private Sub MnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
		If openfileSave.ShowDialog() = System.Windows.Forms.DialogResult.OK Then SaveSVs(openfileSave.FileName)
	End Sub

	Private Sub MnuLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuLoad.Click
		If openfileOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then LoadSVs(openfileOpen.FileName)
	End Sub

	''' <summary>
	''' Writes a plain text file of 179 lines: the PIC version, then the values of SV 0 to 177.
	''' </summary>
	Sub SaveSVs(ByVal FileName As String)
		Dim Lines(178) As String
		Dim i As Short
		Lines(0) = PicVer.Text
		For i = 0 To 177
			Lines(i + 1) = txtSV(i).Text
		Next i
		System.IO.File.WriteAllLines(FileName, Lines)
	End Sub

	''' <summary>
	''' Fills PicVer and the SV boxes from a file SaveSVs wrote. Values 0 to 255 are painted with the
	''' "correct from file" colour (text 70, BackgroundColor 1), others with "wrong from file" (text
	''' 69, BackgroundColor 6), as FrmAbout's legend shows them; the ports then show them as after a
	''' read. A file that is not 179 whole numbers gives a message and changes nothing.
	''' </summary>
	Sub LoadSVs(ByVal FileName As String)
		Dim Values() As Integer = Nothing
		Dim i As Short
		If Not ReadSVFile(FileName, Values) Then
			MsgBox(TL(Taal, 1) & ": " & FileName & " ???", MsgBoxStyle.Critical)
			Exit Sub
		End If
		' The module type first: LocoIO_Normal clears SV 15-38 and bit 3 of SV 0.
		ModuleType(Values(0), Values(1) And 255)
		PicVer.Text = CStr(Values(0))
		For i = 0 To 177
			If Values(i + 1) >= 0 And Values(i + 1) <= 255 Then BackgroundColor = 1 Else BackgroundColor = 6
			' An unchanged text raises no TextChanged, so the handler is called to paint it.
			If txtSV(i).Text = CStr(Values(i + 1)) Then
				TxtSV_TextChanged(txtSV(i), New System.EventArgs())
			Else
				txtSV(i).Text = CStr(Values(i + 1))
			End If
		Next i
		BackgroundColor = 0
		ShowModule()
	End Sub

	''' <summary>
	''' Reads a file of SaveSVs' layout into Values (PIC version first, a byte); False when it is not one.
	''' </summary>
	Function ReadSVFile(ByVal FileName As String, ByRef Values() As Integer) As Boolean
		Dim Lines() As String = System.IO.File.ReadAllLines(FileName)
		Dim i As Short
		If Lines.Length <> 179 Then Return False
		ReDim Values(178)
		For i = 0 To 178
			If Not Integer.TryParse(Lines(i), Values(i)) Then Return False
		Next i
		Return Values(0) >= 0 And Values(0) <= 255
	End Function

	Private Sub PrintToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintToolStripMenuItem.Click
		FrmPrint.LocoModulePrint()
	End Sub

	Private Sub PrintPeviewToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintPeviewToolStripMenuItem.Click
		FrmPrint.PrintPreview()
	End Sub

	''' <summary>
	''' The language items stand in Taal's order: English 0, Nederlands 1, Deutsch 2, Français 3.
	''' </summary>
	Private Sub MnuLanguage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEN.Click, mnuNL.Click, mnuDE.Click, mnuFrans.Click
		Taal = mnuLanguage.DropDownItems.IndexOf(CType(eventSender, System.Windows.Forms.ToolStripItem))
		Language_Main()
	End Sub

	''' <summary>
	''' The mode items stand in Mode's order: Simple 0, Expert 1.
	''' </summary>
	Private Sub MnuMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSimple.Click, mnuExpert.Click
		Mode = mnuMode.DropDownItems.IndexOf(CType(eventSender, System.Windows.Forms.ToolStripItem))
		BriraTraconf()
	End Sub

	Private Sub MPcb1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MPcb1.Click
		frmMultiport.Visible = False
	End Sub

	''' <summary>
	''' Lays the window out for Mode and the interface. Simple (Mode 0) shows the three SVs of each
	''' port and extra opcode as one colour label (LabelSimple1-3); Expert (Mode 1) shows the SV
	''' boxes with their row labels, the module's SV 0, 125-127 and 177 and the module type boxes
	''' Servo and Booster. Debug, Central and Address List need an interface that answered
	''' (LBversion_0). The menus check the chosen language and mode.
	''' </summary>
	Public Sub BriraTraconf()
		Dim Expert As Boolean = (Mode = 1)
		Dim i As Short
		For i = 3 To 98
			txtSV(i).Visible = Expert
		Next i
		For i = 128 To 175
			txtSV(i).Visible = Expert
		Next i
		For i = 1 To 16
			LabelSimple1(i).Visible = Not Expert
			LabelSimple2(i).Visible = Not Expert
			LabelSimple3(i).Visible = Not Expert
		Next i
		For i = 0 To 8
			Label2(i).Visible = Expert
		Next i
		txtSV(0).Visible = Expert
		txtSV(125).Visible = Expert
		txtSV(126).Visible = Expert
		txtSV(127).Visible = Expert
		txtSV(177).Visible = Expert
		Label2(9).Visible = Expert
		Label2(22).Visible = Expert
		Label2(23).Visible = Expert
		Label2(24).Visible = Expert
		mnuDebug.Enabled = LBversion_0.Visible
		mnuCentral.Enabled = LBversion_0.Visible
		' The 19200 Intellibox (interface 3) gives no address list.
		mnuList.Enabled = LBversion_0.Visible And Com_Interface <> 3
		Servo.Visible = Expert
		Booster.Visible = Expert
		mnuEN.Checked = (Taal = 0)
		mnuNL.Checked = (Taal = 1)
		mnuDE.Checked = (Taal = 2)
		mnuFrans.Checked = (Taal = 3)
		mnuSimple.Checked = Not Expert
		mnuExpert.Checked = Expert
		FitWindow(Me, New System.EventArgs())
	End Sub

	''' <summary>
	''' Sizes the window to the ports, the module settings and the status line; the designer keeps
	''' the hidden panels beyond them. The servo and booster frames below the status line join it
	''' while the module type shows them, and the window is at least as wide as the menu bar's
	''' items in the chosen language.
	''' </summary>
	Private Sub FitWindow(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles frmServo.VisibleChanged, frmBooster.VisibleChanged, frmLocoServo.VisibleChanged
		Dim Bottom As Integer = frmStatus1.Bottom
		If frmServo.Visible Then Bottom = System.Math.Max(Bottom, frmServo.Bottom)
		If frmLocoServo.Visible Then Bottom = System.Math.Max(Bottom, frmLocoServo.Bottom)
		If frmBooster.Visible Then Bottom = System.Math.Max(Bottom, frmBooster.Bottom)
		ClientSize = New System.Drawing.Size(System.Math.Max(frmStatus1.Right + frmStatus2.Left, MainMenu1.GetPreferredSize(System.Drawing.Size.Empty).Width), Bottom + frmStatus2.Left)
	End Sub
End Class
