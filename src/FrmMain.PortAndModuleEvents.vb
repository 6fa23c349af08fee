Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The function buttons of port 1 to 16: Option1 to Option16.
	''' </summary>
	Private Function PortOptions(ByVal Port As Short) As System.Windows.Forms.RadioButton()
		Return VB.Choose(Port, Option1, Option2, Option3, Option4, Option5, Option6, Option7, Option8, Option9, Option10, Option11, Option12, Option13, Option14, Option15, Option16)
	End Function

	''' <summary>
	''' The function a port has: the number of its checked function button, -1 when none is checked.
	''' </summary>
	Private Function PortFunction(ByVal Port As Short) As Short
		Dim Index As Short
		For Index = 0 To UBound(PortOptions(Port))
			If PortOptions(Port)(Index).Checked Then Return Index
		Next Index
		Return -1
	End Function

	' OptionVisibleTrue, OptionVisibleFalse and OptionEnabledTrue act on function button Index of
	' every port that has one (only the even ports have button 18).
	Sub OptionVisibleTrue(ByRef Index As Short)
		Dim Port As Short
		For Port = 1 To 16
			If Index <= UBound(PortOptions(Port)) Then PortOptions(Port)(Index).Visible = True
		Next Port
	End Sub

	Sub OptionVisibleFalse(ByRef Index As Short)
		Dim Port As Short
		For Port = 1 To 16
			If Index <= UBound(PortOptions(Port)) Then PortOptions(Port)(Index).Visible = False
		Next Port
	End Sub

	Sub OptionEnabledTrue(ByRef Index As Short)
		Dim Port As Short
		For Port = 1 To 16
			If Index <= UBound(PortOptions(Port)) Then PortOptions(Port)(Index).Enabled = True
		Next Port
	End Sub

	''' <summary>
	''' Shows (True) or hides the LocoRCD panels: the legend in the port definition and, on every
	''' port, the panel over its middle rows that holds an odd port's Train Influenced, Direction
	''' Change and delay boxes (an even port's panel is empty).
	''' </summary>
	Sub LocoRCD(ByRef State As Boolean)
		Dim a As Byte
		For a = 0 To 16
			RCD2(a).Visible = State
		Next a
	End Sub

	''' <summary>
	''' Gives a port function Index: its SVs (CalculateSVs, which also codes the address), its
	''' tooltip and its test buttons.
	''' </summary>
	Private Sub PortCalculate(ByVal Index As Short, ByVal Port As Short)
		CalculateSVs(Index, Port)
		ToolTipText(Port)
		Output_Testbutton2(Port)
		' Only the servo ports 5 to 12 have a Testbutton.
		If Port > 4 And Port < 13 Then TestButtonCheck(Port)
	End Sub

	Private Sub Option_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1_0.CheckedChanged, Option1_1.CheckedChanged, Option1_2.CheckedChanged, Option1_3.CheckedChanged, Option1_4.CheckedChanged, Option1_5.CheckedChanged, Option1_6.CheckedChanged, Option1_7.CheckedChanged, Option1_8.CheckedChanged, Option1_9.CheckedChanged, Option1_10.CheckedChanged, Option1_11.CheckedChanged, Option1_12.CheckedChanged, Option1_13.CheckedChanged, Option1_14.CheckedChanged, Option1_15.CheckedChanged, Option1_16.CheckedChanged, Option1_17.CheckedChanged, Option2_0.CheckedChanged, Option2_1.CheckedChanged, Option2_2.CheckedChanged, Option2_3.CheckedChanged, Option2_4.CheckedChanged, Option2_5.CheckedChanged, Option2_6.CheckedChanged, Option2_7.CheckedChanged, Option2_8.CheckedChanged, Option2_9.CheckedChanged, Option2_10.CheckedChanged, Option2_11.CheckedChanged, Option2_12.CheckedChanged, Option2_13.CheckedChanged, Option2_14.CheckedChanged, Option2_15.CheckedChanged, Option2_16.CheckedChanged, Option2_17.CheckedChanged, Option2_18.CheckedChanged, Option3_0.CheckedChanged, Option3_1.CheckedChanged, Option3_2.CheckedChanged, Option3_3.CheckedChanged, Option3_4.CheckedChanged, Option3_5.CheckedChanged, Option3_6.CheckedChanged, Option3_7.CheckedChanged, Option3_8.CheckedChanged, Option3_9.CheckedChanged, Option3_10.CheckedChanged, Option3_11.CheckedChanged, Option3_12.CheckedChanged, Option3_13.CheckedChanged, Option3_14.CheckedChanged, Option3_15.CheckedChanged, Option3_16.CheckedChanged, Option3_17.CheckedChanged, Option4_0.CheckedChanged, Option4_1.CheckedChanged, Option4_2.CheckedChanged, Option4_3.CheckedChanged, Option4_4.CheckedChanged, Option4_5.CheckedChanged, Option4_6.CheckedChanged, Option4_7.CheckedChanged, Option4_8.CheckedChanged, Option4_9.CheckedChanged, Option4_10.CheckedChanged, Option4_11.CheckedChanged, Option4_12.CheckedChanged, Option4_13.CheckedChanged, Option4_14.CheckedChanged, Option4_15.CheckedChanged, Option4_16.CheckedChanged, Option4_17.CheckedChanged, Option4_18.CheckedChanged, Option5_0.CheckedChanged, Option5_1.CheckedChanged, Option5_2.CheckedChanged, Option5_3.CheckedChanged, Option5_4.CheckedChanged, Option5_5.CheckedChanged, Option5_6.CheckedChanged, Option5_7.CheckedChanged, Option5_8.CheckedChanged, Option5_9.CheckedChanged, Option5_10.CheckedChanged, Option5_11.CheckedChanged, Option5_12.CheckedChanged, Option5_13.CheckedChanged, Option5_14.CheckedChanged, Option5_15.CheckedChanged, Option5_16.CheckedChanged, Option5_17.CheckedChanged, Option6_0.CheckedChanged, Option6_1.CheckedChanged, Option6_2.CheckedChanged, Option6_3.CheckedChanged, Option6_4.CheckedChanged, Option6_5.CheckedChanged, Option6_6.CheckedChanged, Option6_7.CheckedChanged, Option6_8.CheckedChanged, Option6_9.CheckedChanged, Option6_10.CheckedChanged, Option6_11.CheckedChanged, Option6_12.CheckedChanged, Option6_13.CheckedChanged, Option6_14.CheckedChanged, Option6_15.CheckedChanged, Option6_16.CheckedChanged, Option6_17.CheckedChanged, Option6_18.CheckedChanged, Option7_0.CheckedChanged, Option7_1.CheckedChanged, Option7_2.CheckedChanged, Option7_3.CheckedChanged, Option7_4.CheckedChanged, Option7_5.CheckedChanged, Option7_6.CheckedChanged, Option7_7.CheckedChanged, Option7_8.CheckedChanged, Option7_9.CheckedChanged, Option7_10.CheckedChanged, Option7_11.CheckedChanged, Option7_12.CheckedChanged, Option7_13.CheckedChanged, Option7_14.CheckedChanged, Option7_15.CheckedChanged, Option7_16.CheckedChanged, Option7_17.CheckedChanged, Option8_0.CheckedChanged, Option8_1.CheckedChanged, Option8_2.CheckedChanged, Option8_3.CheckedChanged, Option8_4.CheckedChanged, Option8_5.CheckedChanged, Option8_6.CheckedChanged, Option8_7.CheckedChanged, Option8_8.CheckedChanged, Option8_9.CheckedChanged, Option8_10.CheckedChanged, Option8_11.CheckedChanged, Option8_12.CheckedChanged, Option8_13.CheckedChanged, Option8_14.CheckedChanged, Option8_15.CheckedChanged, Option8_16.CheckedChanged, Option8_17.CheckedChanged, Option8_18.CheckedChanged, Option9_0.CheckedChanged, Option9_1.CheckedChanged, Option9_2.CheckedChanged, Option9_3.CheckedChanged, Option9_4.CheckedChanged, Option9_5.CheckedChanged, Option9_6.CheckedChanged, Option9_7.CheckedChanged, Option9_8.CheckedChanged, Option9_9.CheckedChanged, Option9_10.CheckedChanged, Option9_11.CheckedChanged, Option9_12.CheckedChanged, Option9_13.CheckedChanged, Option9_14.CheckedChanged, Option9_15.CheckedChanged, Option9_16.CheckedChanged, Option9_17.CheckedChanged, Option10_0.CheckedChanged, Option10_1.CheckedChanged, Option10_2.CheckedChanged, Option10_3.CheckedChanged, Option10_4.CheckedChanged, Option10_5.CheckedChanged, Option10_6.CheckedChanged, Option10_7.CheckedChanged, Option10_8.CheckedChanged, Option10_9.CheckedChanged, Option10_10.CheckedChanged, Option10_11.CheckedChanged, Option10_12.CheckedChanged, Option10_13.CheckedChanged, Option10_14.CheckedChanged, Option10_15.CheckedChanged, Option10_16.CheckedChanged, Option10_17.CheckedChanged, Option10_18.CheckedChanged, Option11_0.CheckedChanged, Option11_1.CheckedChanged, Option11_2.CheckedChanged, Option11_3.CheckedChanged, Option11_4.CheckedChanged, Option11_5.CheckedChanged, Option11_6.CheckedChanged, Option11_7.CheckedChanged, Option11_8.CheckedChanged, Option11_9.CheckedChanged, Option11_10.CheckedChanged, Option11_11.CheckedChanged, Option11_12.CheckedChanged, Option11_13.CheckedChanged, Option11_14.CheckedChanged, Option11_15.CheckedChanged, Option11_16.CheckedChanged, Option11_17.CheckedChanged, Option12_0.CheckedChanged, Option12_1.CheckedChanged, Option12_2.CheckedChanged, Option12_3.CheckedChanged, Option12_4.CheckedChanged, Option12_5.CheckedChanged, Option12_6.CheckedChanged, Option12_7.CheckedChanged, Option12_8.CheckedChanged, Option12_9.CheckedChanged, Option12_10.CheckedChanged, Option12_11.CheckedChanged, Option12_12.CheckedChanged, Option12_13.CheckedChanged, Option12_14.CheckedChanged, Option12_15.CheckedChanged, Option12_16.CheckedChanged, Option12_17.CheckedChanged, Option12_18.CheckedChanged, Option13_0.CheckedChanged, Option13_1.CheckedChanged, Option13_2.CheckedChanged, Option13_3.CheckedChanged, Option13_4.CheckedChanged, Option13_5.CheckedChanged, Option13_6.CheckedChanged, Option13_7.CheckedChanged, Option13_8.CheckedChanged, Option13_9.CheckedChanged, Option13_10.CheckedChanged, Option13_11.CheckedChanged, Option13_12.CheckedChanged, Option13_13.CheckedChanged, Option13_14.CheckedChanged, Option13_15.CheckedChanged, Option13_16.CheckedChanged, Option13_17.CheckedChanged, Option14_0.CheckedChanged, Option14_1.CheckedChanged, Option14_2.CheckedChanged, Option14_3.CheckedChanged, Option14_4.CheckedChanged, Option14_5.CheckedChanged, Option14_6.CheckedChanged, Option14_7.CheckedChanged, Option14_8.CheckedChanged, Option14_9.CheckedChanged, Option14_10.CheckedChanged, Option14_11.CheckedChanged, Option14_12.CheckedChanged, Option14_13.CheckedChanged, Option14_14.CheckedChanged, Option14_15.CheckedChanged, Option14_16.CheckedChanged, Option14_17.CheckedChanged, Option14_18.CheckedChanged, Option15_0.CheckedChanged, Option15_1.CheckedChanged, Option15_2.CheckedChanged, Option15_3.CheckedChanged, Option15_4.CheckedChanged, Option15_5.CheckedChanged, Option15_6.CheckedChanged, Option15_7.CheckedChanged, Option15_8.CheckedChanged, Option15_9.CheckedChanged, Option15_10.CheckedChanged, Option15_11.CheckedChanged, Option15_12.CheckedChanged, Option15_13.CheckedChanged, Option15_14.CheckedChanged, Option15_15.CheckedChanged, Option15_16.CheckedChanged, Option15_17.CheckedChanged, Option16_0.CheckedChanged, Option16_1.CheckedChanged, Option16_2.CheckedChanged, Option16_3.CheckedChanged, Option16_4.CheckedChanged, Option16_5.CheckedChanged, Option16_6.CheckedChanged, Option16_7.CheckedChanged, Option16_8.CheckedChanged, Option16_9.CheckedChanged, Option16_10.CheckedChanged, Option16_11.CheckedChanged, Option16_12.CheckedChanged, Option16_13.CheckedChanged, Option16_14.CheckedChanged, Option16_15.CheckedChanged, Option16_16.CheckedChanged, Option16_17.CheckedChanged, Option16_18.CheckedChanged
		Dim Name As String = CType(eventSender, System.Windows.Forms.Control).Name
		If Not Calculation Or Not CType(eventSender, System.Windows.Forms.RadioButton).Checked Then Exit Sub
		' "Option12_5" is function 5 of port 12.
		PortCalculate(ControlIndex(eventSender), VB.Mid(Name, 7, VB.InStr(Name, "_") - 7))
	End Sub

	''' <summary>
	''' Codes the port's address into SV+1 and the low nibble of SV+2, keeping the other bits of SV+2
	''' that CalculateSVs set for the function. Inputs, block displays and push buttons with the
	''' fixed code count addresses in halves, 1 to 4096: (address - 1) \ 2 goes into the SVs and bit
	''' 5 of SV+2 tells the half (CalculateSVs' odd/even cases, ToolTipText's A/I and Red/Green). The
	''' other functions take the switch address itself, 1 to 2048. An address outside its range, or
	''' no number, is put back to 1. The functions without an address (not used, IDLE/GO/STOP, double
	''' input) keep their SVs.
	''' </summary>
	Friend Sub Addres1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Addres1_1.KeyUp, Addres1_2.KeyUp, Addres1_3.KeyUp, Addres1_4.KeyUp, Addres1_5.KeyUp, Addres1_6.KeyUp, Addres1_7.KeyUp, Addres1_8.KeyUp, Addres1_9.KeyUp, Addres1_10.KeyUp, Addres1_11.KeyUp, Addres1_12.KeyUp, Addres1_13.KeyUp, Addres1_14.KeyUp, Addres1_15.KeyUp, Addres1_16.KeyUp
		Dim Port As Short = ControlIndex(eventSender)
		Dim SV As Short = Port * 3
		Dim Coded As Boolean = True
		Dim Halves As Boolean
		Dim Highest As Short
		Dim Raw As Long
		If Not Calculation Then Exit Sub
		Select Case CLng(txtSV(SV).Text)
			Case 0, 44, 45, 46, 63, 194
				Coded = False
			Case 27, 31, 91, 95, 192, 208, 224
				Halves = True
			Case 39, 47, 103, 111
				Halves = PushButtonCode_0.Checked
		End Select
		If Halves Then Highest = 4096 Else Highest = 2048
		If Coded Then
			If Not IsNumeric(Addres1(Port).Text) OrElse CDbl(Addres1(Port).Text) < 1 OrElse CDbl(Addres1(Port).Text) > Highest Then Addres1(Port).Text = "1"
			Raw = CLng(Addres1(Port).Text) - 1
			If Halves Then
				txtSV(SV + 1).Text = CStr((Raw \ 2) And 127)
				txtSV(SV + 2).Text = CStr((CLng(txtSV(SV + 2).Text) And &HD0) Or ((Raw \ 256) And 15) Or ((Raw And 1) * 32))
			Else
				txtSV(SV + 1).Text = CStr(Raw And 127)
				txtSV(SV + 2).Text = CStr((CLng(txtSV(SV + 2).Text) And &HF0) Or ((Raw \ 128) And 15))
			End If
		End If
		ToolTipText(Port)
		If Testbutton2(Port).Visible Then Testbutton2_Test(Port)
		If Servo.Checked And Port > 4 And Port < 13 Then ServoCheck(Port) : TestButtonCheck(Port)
	End Sub

	''' <summary>
	''' Writes a port's extra-opcode SVs from its buttons and address box, the inverse of
	''' Calculate_Addres2 (opcode 1, SVs 48 + 3 * Port) and Calculate_Addres3 (opcode 2, SVs 125 + 3 *
	''' Port), which then check and colour them: the first SV is 0 (off, all three 0), 176 (OPC_SW_REQ)
	''' or 177 (OPC_SW_REP); the others hold address - 1 (1 to 2048) like an output's, with bit 4 for
	''' contact 1 or bits 4 and 5 for contact 2. An address outside 1 to 2048 is put back to 1.
	''' </summary>
	Private Sub ExtraCalculate(ByVal Port As Short, ByVal Second As Boolean)
		Dim SV As Byte = 48 + Port * 3
		Dim Mode() As System.Windows.Forms.RadioButton = Option17
		Dim Contact() As System.Windows.Forms.RadioButton = Option18
		Dim Box As System.Windows.Forms.TextBox = Addres2(Port)
		Dim i As Short = (Port - 1) * 3
		Dim Raw As Long
		If Second Then SV = 125 + Port * 3 : Mode = Option19 : Contact = Option20 : Box = Addres3(Port)
		If Not IsNumeric(Box.Text) OrElse CDbl(Box.Text) < 1 OrElse CDbl(Box.Text) > 2048 Then Box.Text = "1"
		Raw = CLng(Box.Text) - 1
		If Mode(i).Checked Then
			txtSV(SV).Text = "0"
			txtSV(SV + 1).Text = "0"
			txtSV(SV + 2).Text = "0"
		Else
			If Mode(i + 2).Checked Then txtSV(SV).Text = "177" Else txtSV(SV).Text = "176"
			txtSV(SV + 1).Text = CStr(Raw And 127)
			If Contact(i + 1).Checked Then txtSV(SV + 2).Text = CStr((Raw \ 128) Or &H30) Else txtSV(SV + 2).Text = CStr((Raw \ 128) Or &H10)
		End If
		If Second Then Calculate_Addres3(SV) Else Calculate_Addres2(SV)
	End Sub

	' Option17 (mode) and Option18 (contact) are opcode 1's, Option19 and Option20 opcode 2's;
	' button N belongs to port N \ 3 + 1.
	Private Sub OptionExtra_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option17_0.CheckedChanged, Option17_1.CheckedChanged, Option17_2.CheckedChanged, Option17_3.CheckedChanged, Option17_4.CheckedChanged, Option17_5.CheckedChanged, Option17_6.CheckedChanged, Option17_7.CheckedChanged, Option17_8.CheckedChanged, Option17_9.CheckedChanged, Option17_10.CheckedChanged, Option17_11.CheckedChanged, Option17_12.CheckedChanged, Option17_13.CheckedChanged, Option17_14.CheckedChanged, Option17_15.CheckedChanged, Option17_16.CheckedChanged, Option17_17.CheckedChanged, Option17_18.CheckedChanged, Option17_19.CheckedChanged, Option17_20.CheckedChanged, Option17_21.CheckedChanged, Option17_22.CheckedChanged, Option17_23.CheckedChanged, Option17_24.CheckedChanged, Option17_25.CheckedChanged, Option17_26.CheckedChanged, Option17_27.CheckedChanged, Option17_28.CheckedChanged, Option17_29.CheckedChanged, Option17_30.CheckedChanged, Option17_31.CheckedChanged, Option17_32.CheckedChanged, Option17_33.CheckedChanged, Option17_34.CheckedChanged, Option17_35.CheckedChanged, Option17_36.CheckedChanged, Option17_37.CheckedChanged, Option17_38.CheckedChanged, Option17_39.CheckedChanged, Option17_40.CheckedChanged, Option17_41.CheckedChanged, Option17_42.CheckedChanged, Option17_43.CheckedChanged, Option17_44.CheckedChanged, Option17_45.CheckedChanged, Option17_46.CheckedChanged, Option17_47.CheckedChanged, Option18_0.CheckedChanged, Option18_1.CheckedChanged, Option18_2.CheckedChanged, Option18_3.CheckedChanged, Option18_4.CheckedChanged, Option18_5.CheckedChanged, Option18_6.CheckedChanged, Option18_7.CheckedChanged, Option18_8.CheckedChanged, Option18_9.CheckedChanged, Option18_10.CheckedChanged, Option18_11.CheckedChanged, Option18_12.CheckedChanged, Option18_13.CheckedChanged, Option18_14.CheckedChanged, Option18_15.CheckedChanged, Option18_16.CheckedChanged, Option18_17.CheckedChanged, Option18_18.CheckedChanged, Option18_19.CheckedChanged, Option18_20.CheckedChanged, Option18_21.CheckedChanged, Option18_22.CheckedChanged, Option18_23.CheckedChanged, Option18_24.CheckedChanged, Option18_25.CheckedChanged, Option18_26.CheckedChanged, Option18_27.CheckedChanged, Option18_28.CheckedChanged, Option18_29.CheckedChanged, Option18_30.CheckedChanged, Option18_31.CheckedChanged, Option18_32.CheckedChanged, Option18_33.CheckedChanged, Option18_34.CheckedChanged, Option18_35.CheckedChanged, Option18_36.CheckedChanged, Option18_37.CheckedChanged, Option18_38.CheckedChanged, Option18_39.CheckedChanged, Option18_40.CheckedChanged, Option18_41.CheckedChanged, Option18_42.CheckedChanged, Option18_43.CheckedChanged, Option18_44.CheckedChanged, Option18_45.CheckedChanged, Option18_46.CheckedChanged, Option18_47.CheckedChanged, Option19_0.CheckedChanged, Option19_1.CheckedChanged, Option19_2.CheckedChanged, Option19_3.CheckedChanged, Option19_4.CheckedChanged, Option19_5.CheckedChanged, Option19_6.CheckedChanged, Option19_7.CheckedChanged, Option19_8.CheckedChanged, Option19_9.CheckedChanged, Option19_10.CheckedChanged, Option19_11.CheckedChanged, Option19_12.CheckedChanged, Option19_13.CheckedChanged, Option19_14.CheckedChanged, Option19_15.CheckedChanged, Option19_16.CheckedChanged, Option19_17.CheckedChanged, Option19_18.CheckedChanged, Option19_19.CheckedChanged, Option19_20.CheckedChanged, Option19_21.CheckedChanged, Option19_22.CheckedChanged, Option19_23.CheckedChanged, Option19_24.CheckedChanged, Option19_25.CheckedChanged, Option19_26.CheckedChanged, Option19_27.CheckedChanged, Option19_28.CheckedChanged, Option19_29.CheckedChanged, Option19_30.CheckedChanged, Option19_31.CheckedChanged, Option19_32.CheckedChanged, Option19_33.CheckedChanged, Option19_34.CheckedChanged, Option19_35.CheckedChanged, Option19_36.CheckedChanged, Option19_37.CheckedChanged, Option19_38.CheckedChanged, Option19_39.CheckedChanged, Option19_40.CheckedChanged, Option19_41.CheckedChanged, Option19_42.CheckedChanged, Option19_43.CheckedChanged, Option19_44.CheckedChanged, Option19_45.CheckedChanged, Option19_46.CheckedChanged, Option19_47.CheckedChanged, Option20_0.CheckedChanged, Option20_1.CheckedChanged, Option20_2.CheckedChanged, Option20_3.CheckedChanged, Option20_4.CheckedChanged, Option20_5.CheckedChanged, Option20_6.CheckedChanged, Option20_7.CheckedChanged, Option20_8.CheckedChanged, Option20_9.CheckedChanged, Option20_10.CheckedChanged, Option20_11.CheckedChanged, Option20_12.CheckedChanged, Option20_13.CheckedChanged, Option20_14.CheckedChanged, Option20_15.CheckedChanged, Option20_16.CheckedChanged, Option20_17.CheckedChanged, Option20_18.CheckedChanged, Option20_19.CheckedChanged, Option20_20.CheckedChanged, Option20_21.CheckedChanged, Option20_22.CheckedChanged, Option20_23.CheckedChanged, Option20_24.CheckedChanged, Option20_25.CheckedChanged, Option20_26.CheckedChanged, Option20_27.CheckedChanged, Option20_28.CheckedChanged, Option20_29.CheckedChanged, Option20_30.CheckedChanged, Option20_31.CheckedChanged, Option20_32.CheckedChanged, Option20_33.CheckedChanged, Option20_34.CheckedChanged, Option20_35.CheckedChanged, Option20_36.CheckedChanged, Option20_37.CheckedChanged, Option20_38.CheckedChanged, Option20_39.CheckedChanged, Option20_40.CheckedChanged, Option20_41.CheckedChanged, Option20_42.CheckedChanged, Option20_43.CheckedChanged, Option20_44.CheckedChanged, Option20_45.CheckedChanged, Option20_46.CheckedChanged, Option20_47.CheckedChanged
		If Not Calculation Or Not CType(eventSender, System.Windows.Forms.RadioButton).Checked Then Exit Sub
		ExtraCalculate(ControlIndex(eventSender) \ 3 + 1, VB.Mid(CType(eventSender, System.Windows.Forms.Control).Name, 7, 2) >= 19)
	End Sub

	Private Sub Addres2_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Addres2_1.KeyUp, Addres2_2.KeyUp, Addres2_3.KeyUp, Addres2_4.KeyUp, Addres2_5.KeyUp, Addres2_6.KeyUp, Addres2_7.KeyUp, Addres2_8.KeyUp, Addres2_9.KeyUp, Addres2_10.KeyUp, Addres2_11.KeyUp, Addres2_12.KeyUp, Addres2_13.KeyUp, Addres2_14.KeyUp, Addres2_15.KeyUp, Addres2_16.KeyUp, Addres3_1.KeyUp, Addres3_2.KeyUp, Addres3_3.KeyUp, Addres3_4.KeyUp, Addres3_5.KeyUp, Addres3_6.KeyUp, Addres3_7.KeyUp, Addres3_8.KeyUp, Addres3_9.KeyUp, Addres3_10.KeyUp, Addres3_11.KeyUp, Addres3_12.KeyUp, Addres3_13.KeyUp, Addres3_14.KeyUp, Addres3_15.KeyUp, Addres3_16.KeyUp
		If Not Calculation Then Exit Sub
		ExtraCalculate(ControlIndex(eventSender), VB.Left(CType(eventSender, System.Windows.Forms.Control).Name, 7) = "Addres3")
	End Sub

	Private Sub ExtraOpcode1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExtraOpcode1.CheckStateChanged
		If Not Calculation Then Exit Sub
		If ExtraOpcode1.Checked Then ExtraOpcode2.CheckState = System.Windows.Forms.CheckState.Unchecked
		ExtraShow(ExtraOpcode1.Checked, Extra1A)
	End Sub

	Private Sub ExtraOpcode2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExtraOpcode2.CheckStateChanged
		If Not Calculation Then Exit Sub
		If ExtraOpcode2.Checked Then ExtraOpcode1.CheckState = System.Windows.Forms.CheckState.Unchecked
		ExtraShow(ExtraOpcode2.Checked, Extra2A)
	End Sub

	''' <summary>
	''' Shows an extra opcode's legend and, on every port, its panel where the port's function is an
	''' input (one with a Feedback picture) or the "X" panel (Extra1B) where it is not, as ExtraSet
	''' does; hides them all when Shown is False. The panels go over the output rows.
	''' </summary>
	Private Sub ExtraShow(ByVal Shown As Boolean, ByVal Panel() As System.Windows.Forms.Panel)
		Dim Port As Short
		Panel(17).Location = New System.Drawing.Point(3, 179)
		Panel(17).Visible = Shown
		For Port = 1 To 16
			Panel(Port).Location = New System.Drawing.Point(1, 179)
			Extra1B(Port).Location = Panel(Port).Location
			Panel(Port).Visible = False
			Extra1B(Port).Visible = False
			Panel(Port).BringToFront()
			Extra1B(Port).BringToFront()
			If Shown Then ExtraSet(Port, Feedback(Port).Visible)
		Next Port
	End Sub

	''' <summary>
	''' Each of these boxes stands for one bit of the port's first SV, as CalculateSVs' and FrmPrint's
	''' values show: PulsCode clears bit 3 (15 to 7, 47 to 39, 111 to 103), Blink sets bit 4 (192 to
	''' 208, 129 to 145), Multi sets bit 5 (129 to 161), BlockDelay clears bit 2 (31 to 27, 95 to 91:
	''' with Block Off Delay) and BlockDisplay sets bit 5 (192 to 224: LocoView). A box that
	''' CalculateSVs disables before clearing it changes nothing.
	''' </summary>
	Private Sub PortBox_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PulsCode_1.CheckStateChanged, PulsCode_2.CheckStateChanged, PulsCode_3.CheckStateChanged, PulsCode_4.CheckStateChanged, PulsCode_5.CheckStateChanged, PulsCode_6.CheckStateChanged, PulsCode_7.CheckStateChanged, PulsCode_8.CheckStateChanged, PulsCode_9.CheckStateChanged, PulsCode_10.CheckStateChanged, PulsCode_11.CheckStateChanged, PulsCode_12.CheckStateChanged, PulsCode_13.CheckStateChanged, PulsCode_14.CheckStateChanged, PulsCode_15.CheckStateChanged, PulsCode_16.CheckStateChanged, Blink_1.CheckStateChanged, Blink_2.CheckStateChanged, Blink_3.CheckStateChanged, Blink_4.CheckStateChanged, Blink_5.CheckStateChanged, Blink_6.CheckStateChanged, Blink_7.CheckStateChanged, Blink_8.CheckStateChanged, Blink_9.CheckStateChanged, Blink_10.CheckStateChanged, Blink_11.CheckStateChanged, Blink_12.CheckStateChanged, Blink_13.CheckStateChanged, Blink_14.CheckStateChanged, Blink_15.CheckStateChanged, Blink_16.CheckStateChanged, Multi_1.CheckStateChanged, Multi_2.CheckStateChanged, Multi_3.CheckStateChanged, Multi_4.CheckStateChanged, Multi_5.CheckStateChanged, Multi_6.CheckStateChanged, Multi_7.CheckStateChanged, Multi_8.CheckStateChanged, Multi_9.CheckStateChanged, Multi_10.CheckStateChanged, Multi_11.CheckStateChanged, Multi_12.CheckStateChanged, Multi_13.CheckStateChanged, Multi_14.CheckStateChanged, Multi_15.CheckStateChanged, Multi_16.CheckStateChanged, BlockDelay_1.CheckStateChanged, BlockDelay_2.CheckStateChanged, BlockDelay_3.CheckStateChanged, BlockDelay_4.CheckStateChanged, BlockDelay_5.CheckStateChanged, BlockDelay_6.CheckStateChanged, BlockDelay_7.CheckStateChanged, BlockDelay_8.CheckStateChanged, BlockDelay_9.CheckStateChanged, BlockDelay_10.CheckStateChanged, BlockDelay_11.CheckStateChanged, BlockDelay_12.CheckStateChanged, BlockDelay_13.CheckStateChanged, BlockDelay_14.CheckStateChanged, BlockDelay_15.CheckStateChanged, BlockDelay_16.CheckStateChanged, BlockDisplay_1.CheckStateChanged, BlockDisplay_5.CheckStateChanged, BlockDisplay_9.CheckStateChanged, BlockDisplay_13.CheckStateChanged
		Dim Box As System.Windows.Forms.CheckBox = CType(eventSender, System.Windows.Forms.CheckBox)
		Dim Port As Short = ControlIndex(eventSender)
		Dim SetBit As Boolean = Box.Checked
		Dim Bit As Long
		If Not Calculation Or Not Box.Enabled Then Exit Sub
		Select Case VB.Left(Box.Name, VB.InStr(Box.Name, "_") - 1)
			Case "PulsCode"
				Bit = 8 : SetBit = Not Box.Checked
			Case "Blink"
				Bit = 16
			Case "Multi", "BlockDisplay"
				Bit = 32
			Case "BlockDelay"
				Bit = 4 : SetBit = Not Box.Checked
		End Select
		If SetBit Then
			txtSV(Port * 3).Text = CStr(CLng(txtSV(Port * 3).Text) Or Bit)
		Else
			txtSV(Port * 3).Text = CStr(CLng(txtSV(Port * 3).Text) And Not Bit)
		End If
		' Testbutton2_Test reads Multi.
		If Testbutton2(Port).Visible Then Testbutton2_Test(Port)
	End Sub

	''' <summary>
	''' An odd LocoRCD2 port keeps Train Influenced (bit 0) and Train Direction Change (bit 1) in its
	''' first RCDbox, the hidden one above them; Train Influenced enables the direction box and the
	''' two delay boxes below it.
	''' </summary>
	Private Sub RCD_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TrainInf_1.CheckStateChanged, TrainInf_3.CheckStateChanged, TrainInf_5.CheckStateChanged, TrainInf_7.CheckStateChanged, TrainInf_9.CheckStateChanged, TrainInf_11.CheckStateChanged, TrainInf_13.CheckStateChanged, TrainInf_15.CheckStateChanged, DIR_1.CheckStateChanged, DIR_3.CheckStateChanged, DIR_5.CheckStateChanged, DIR_7.CheckStateChanged, DIR_9.CheckStateChanged, DIR_11.CheckStateChanged, DIR_13.CheckStateChanged, DIR_15.CheckStateChanged
		Dim Port As Short = ControlIndex(eventSender)
		Dim First As Short = (Port + 1) / 2 + Port - 1
		If Not Calculation Then Exit Sub
		DIR(Port).Enabled = TrainInf(Port).Checked
		If Not TrainInf(Port).Checked Then DIR(Port).CheckState = System.Windows.Forms.CheckState.Unchecked
		RCDbox(First + 1).Enabled = TrainInf(Port).Checked
		RCDbox(First + 2).Enabled = TrainInf(Port).Checked
		RCDbox(First).Text = CStr(IIf(TrainInf(Port).Checked, 1, 0) + IIf(DIR(Port).Checked, 2, 0))
	End Sub

	' A changed RCD value gets the colour CalculateSVs gives changed SVs.
	Private Sub RCDbox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RCDbox_1.TextChanged, RCDbox_2.TextChanged, RCDbox_3.TextChanged, RCDbox_4.TextChanged, RCDbox_5.TextChanged, RCDbox_6.TextChanged, RCDbox_7.TextChanged, RCDbox_8.TextChanged, RCDbox_9.TextChanged, RCDbox_10.TextChanged, RCDbox_11.TextChanged, RCDbox_12.TextChanged, RCDbox_13.TextChanged, RCDbox_14.TextChanged, RCDbox_15.TextChanged, RCDbox_16.TextChanged, RCDbox_17.TextChanged, RCDbox_18.TextChanged, RCDbox_19.TextChanged, RCDbox_20.TextChanged, RCDbox_21.TextChanged, RCDbox_22.TextChanged, RCDbox_23.TextChanged, RCDbox_24.TextChanged
		If Calculation Then RCDbox(ControlIndex(eventSender)).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
	End Sub

	''' <summary>
	''' Special Ports changes what CalculateSVs gives ports 1 to 4 with function 3 (the IDLE, GO and
	''' STOP inputs) or 7 (the GO/STOP output), so those ports are calculated again.
	''' </summary>
	Private Sub SpecialPorts_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SpecialPorts.CheckStateChanged
		Dim Port As Short
		If Not Calculation Then Exit Sub
		For Port = 1 To 4
			If PortFunction(Port) = 3 Or PortFunction(Port) = 7 Then PortCalculate(PortFunction(Port), Port)
		Next Port
	End Sub

	''' <summary>
	''' The fixed or alternating push-button code is coded in SV+2 of the push-button ports
	''' (CalculateSVs' functions 3 and 4), so those ports are calculated again.
	''' </summary>
	Private Sub PushButtonCode_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PushButtonCode_1.CheckedChanged
		Dim Port As Short
		If Not Calculation Then Exit Sub
		For Port = 1 To 16
			If PortFunction(Port) = 3 Or PortFunction(Port) = 4 Then PortCalculate(PortFunction(Port), Port)
		Next Port
	End Sub

	''' <summary>
	''' Booster and Servo switch the ports to their layout, and back to the normal one when neither is
	''' ticked. The layout routines tick and untick these boxes themselves, so a box unticked while
	''' the other one is ticked changes nothing.
	''' </summary>
	Private Sub ModuleType_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Booster.CheckStateChanged, Servo.CheckStateChanged
		If Not Calculation Then Exit Sub
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			If eventSender Is Booster Then LocoIO_Booster() Else LocoIO_Servo()
		ElseIf Not Booster.Checked And Not Servo.Checked Then
			LocoIO_Normal()
		End If
	End Sub

	''' <summary>
	''' Servo4way5 to Servo4way11 make their servo port and the even one after it a 4-position servo:
	''' CalculateSVs gives the even port (function 7) 130, so that port is calculated again. The plain
	''' Servo4way box lies at Servo4way7's place and stands for the same pair.
	''' </summary>
	Private Sub Servo4way_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Servo4way.CheckStateChanged, Servo4way5.CheckedChanged, Servo4way7.CheckedChanged, Servo4way9.CheckedChanged, Servo4way11.CheckedChanged
		Dim Port As Short = VB.Val(VB.Mid(CType(eventSender, System.Windows.Forms.Control).Name, 10)) + 1
		If Not Calculation Then Exit Sub
		If eventSender Is Servo4way Then Servo4way7.Checked = Servo4way.Checked : Exit Sub
		If PortFunction(Port) = 7 Then PortCalculate(7, Port)
	End Sub

	''' <summary>
	''' The servo bars set servo port N's position 1 (VScroll2), position 2 (VScroll3) and speed
	''' (VScroll4): SV N * 3 + 86, + 87 and + 88. Like FrmCentralSetup's bar they run from their
	''' highest value at the top.
	''' </summary>
	Private Sub ServoScroll_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll2_5.Scroll, VScroll2_6.Scroll, VScroll2_7.Scroll, VScroll2_8.Scroll, VScroll2_9.Scroll, VScroll2_10.Scroll, VScroll2_11.Scroll, VScroll2_12.Scroll, VScroll3_5.Scroll, VScroll3_6.Scroll, VScroll3_7.Scroll, VScroll3_8.Scroll, VScroll3_9.Scroll, VScroll3_10.Scroll, VScroll3_11.Scroll, VScroll3_12.Scroll, VScroll4_5.Scroll, VScroll4_6.Scroll, VScroll4_7.Scroll, VScroll4_8.Scroll, VScroll4_9.Scroll, VScroll4_10.Scroll, VScroll4_11.Scroll, VScroll4_12.Scroll
		Dim Bar As System.Windows.Forms.VScrollBar = CType(eventSender, System.Windows.Forms.VScrollBar)
		Dim Port As Short = ControlIndex(eventSender)
		If Not Calculation Then Exit Sub
		' "VScroll3_5" is bar 3 of port 5.
		txtSV(Port * 3 + 84 + CShort(VB.Mid(Bar.Name, 8, 1))).Text = CStr(Bar.Maximum - eventArgs.NewValue)
		TestButtonCheck(Port)
	End Sub

	''' <summary>
	''' Moves servo port N for a test: each press sends the switch request for its address in the
	''' other direction, so the servo goes to its other position.
	''' </summary>
	Private Sub Testbutton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Testbutton_5.Click, Testbutton_6.Click, Testbutton_7.Click, Testbutton_8.Click, Testbutton_9.Click, Testbutton_10.Click, Testbutton_11.Click, Testbutton_12.Click
		SendSwitch(ControlIndex(eventSender))
	End Sub

	''' <summary>
	''' Switches output port N on or off; the caption then shows the other action, and ports on the
	''' same address the opposite one (Testbutton2_Test).
	''' </summary>
	Private Sub Testbutton2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Testbutton2_1.Click, Testbutton2_2.Click, Testbutton2_3.Click, Testbutton2_4.Click, Testbutton2_5.Click, Testbutton2_6.Click, Testbutton2_7.Click, Testbutton2_8.Click, Testbutton2_9.Click, Testbutton2_10.Click, Testbutton2_11.Click, Testbutton2_12.Click, Testbutton2_13.Click, Testbutton2_14.Click, Testbutton2_15.Click, Testbutton2_16.Click
		Dim Port As Short = ControlIndex(eventSender)
		SendSwitch(Port)
		If Testbutton2Modus(Port) Then Testbutton2(Port).Text = TL(Taal, 13) Else Testbutton2(Port).Text = TL(Taal, 53)
		Testbutton2_Test(Port)
	End Sub

	''' <summary>
	''' Sends OPC_SW_REQ (B0, SW1, SW2, check byte) for the port's address (Addres1 - 1, as the output
	''' SVs code it) with the output bit on, then flips Testbutton2Modus(Port). The direction is the one
	''' the port answers to (ToolTipText: push button 2a, closed, when bits 4 and 5 of SV+2 differ, 2a -
	''' 1 when they agree) while Testbutton2Modus is what Output_Testbutton2 gives the function (On for
	''' an odd first SV), and the other direction after each flip.
	''' </summary>
	Private Sub SendSwitch(ByVal Port As Short)
		Dim Raw As Long = CLng(Addres1(Port).Text) - 1
		Dim Third As Long = CLng(txtSV(Port * 3 + 2).Text)
		Dim Closed As Long = ((Third \ 16) Xor (Third \ 32) Xor CLng(txtSV(Port * 3).Text) Xor CLng(Testbutton2Modus(Port))) And 1
		Send_Loconet(&HB0, Raw And 127, ((Raw \ 128) And 15) Or &H10 Or (Closed * 32))
		Testbutton2Modus(Port) = Not Testbutton2Modus(Port)
	End Sub

	''' <summary>
	''' An input report (B2) or switch report (B1) carries the address bits the way a port's SV+1 and
	''' SV+2 hold them (the second byte's bits 0 to 3 and 5); every port showing a Feedback picture
	''' whose SVs match shows the reported level (bit 4): red for on, grey for off.
	''' </summary>
	Sub Answer_Feedback(ByRef Message() As Byte)
		Dim Port As Short
		For Port = 1 To 16
			If Feedback(Port).Visible And Message(1) = CLng(txtSV(Port * 3 + 1).Text) And (Message(2) And &H2F) = (CLng(txtSV(Port * 3 + 2).Text) And &H2F) Then
				If Message(2) And &H10 Then
					Feedback(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
				Else
					Feedback(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
				End If
			End If
		Next Port
	End Sub

	''' <summary>
	''' With Special Ports, port 4 becomes the GO/STOP output (SV 194, CalculateSVs' function 7); its
	''' Feedback picture then shows the track power the bus last reported (GPStatus): green for on,
	''' grey otherwise.
	''' </summary>
	Sub Answer_GP()
		If txtSV(12).Text <> "194" Then Exit Sub
		Feedback(4).Visible = True
		If GPStatus = &H83 Then
			Feedback(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
		Else
			Feedback(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
		End If
	End Sub

	''' <summary>
	''' The blink rate, 0 to 15, is the high nibble of SV0, the module's configuration SV (the layout
	''' routines keep the servo bit 3 of it). VScroll1 runs from its highest value at the top, like
	''' FrmCentralSetup's bar; a click on the rate's label (Label4) lets the rate be typed as well. A
	''' typed rate outside 0 to 15, or no number, is put back to 0.
	''' </summary>
	Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
		If Calculation Then BlinkRate.Text = CStr(VScroll1.Maximum - eventArgs.NewValue)
	End Sub

	Private Sub Label4_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown
		If Calculation Then BlinkRate.Enabled = True
	End Sub

	Private Sub BlinkRate_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BlinkRate.TextChanged
		If Not Calculation Then Exit Sub
		If Not IsNumeric(BlinkRate.Text) OrElse CDbl(BlinkRate.Text) < 0 OrElse CDbl(BlinkRate.Text) > 15 Then BlinkRate.Text = "0" : Exit Sub
		txtSV(0).Text = CStr((CLng(txtSV(0).Text) And 15) Or (CLng(BlinkRate.Text) * 16))
		ShowBar(VScroll1, CLng(BlinkRate.Text))
	End Sub

	''' <summary>
	''' Puts a bar that runs from its highest value at the top on Value, where its range holds it
	''' (a loaded file's bad value may be negative).
	''' </summary>
	Private Sub ShowBar(ByVal Bar As System.Windows.Forms.ScrollBar, ByVal Value As Long)
		If Value >= 0 And Bar.Maximum - Value >= Bar.Minimum Then Bar.Value = Bar.Maximum - Value
	End Sub

	''' <summary>
	''' The block-off delay is SV126 (FrmPrint prints it as Block Off Delay); VScroll5 runs from its
	''' highest value at the top.
	''' </summary>
	Private Sub VScroll5_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll5.Scroll
		If Calculation Then txtSV(126).Text = CStr(VScroll5.Maximum - eventArgs.NewValue)
	End Sub

	''' <summary>
	''' The input status check at power-on is kept in SV127: 0 off, 1 to 3 for Option21_0 to _2
	''' (all inputs, block and point feedbacks, block feedbacks), which can be chosen only while
	''' CheckFeedback is ticked.
	''' </summary>
	Private Sub CheckFeedback_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckFeedback.CheckStateChanged, Option21_0.CheckedChanged, Option21_1.CheckedChanged, Option21_2.CheckedChanged
		Dim Check As Short
		If Not Calculation Then Exit Sub
		Option21_0.Enabled = CheckFeedback.Checked
		Option21_1.Enabled = CheckFeedback.Checked
		Option21_2.Enabled = CheckFeedback.Checked
		If CheckFeedback.Checked Then
			Check = 1
			If Option21_1.Checked Then Check = 2
			If Option21_2.Checked Then Check = 3
			If Check = 1 Then Option21_0.Checked = True
		End If
		txtSV(127).Text = CStr(Check)
	End Sub

	' The I/O choice, LocoView (0) or Signals (1), is kept in SV125.
	Private Sub Option22_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option22.CheckedChanged, Option23.CheckedChanged
		If Calculation Then txtSV(125).Text = IIf(Option23.Checked, "1", "0")
	End Sub
End Class
