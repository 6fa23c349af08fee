' Rebuilds one port's settings on the main form after a mode is chosen for it. It first returns
' that port's controls to a default state. Then, based on the selected mode index, it fills the
' port's three txtSV boxes and re-enables only the options that mode allows. Several branches also
' depend on the number in PicVer.Text and on form-wide check boxes such as Servo, SpecialPorts and
' PushButtonCode_0. The boxes hold decimal text that is read back with CLng, masked and rewritten,
' so the bits each And mask keeps carry over from the earlier value; the address key-up handler
' runs last so it sees the new values.
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

#Region "CalculateSVs()"
	''' <summary>
	''' Index picks the mode branch (0 to 18 are handled; any other value leaves only the reset
	''' below) and Port picks the 1-based row of controls. Neither parameter is assigned here, so
	''' ByRef changes nothing for the caller.
	''' </summary>
	Private Sub CalculateSVs(ByRef Index As Short, ByRef Port As Short)
		Dim a As Byte

		' When Calculation is off, the method returns before touching any control, so the port
		' keeps whatever it showed before.
		If Not Calculation Then Exit Sub
		' Each port owns three consecutive txtSV boxes starting at Port * 3, so Port 1 uses 3, 4
		' and 5 and Port 16 uses 48, 49 and 50.
		txtSV(Port * 3).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
		txtSV((Port * 3) + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
		txtSV((Port * 3) + 2).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
		LabelSimple1(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
		Feedback(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
		Feedback(Port).Visible = False
		TrainAdres(Port).Visible = False
		' Every mode-dependent option is first disabled and unchecked, so the Select below only
		' has to enable what its mode needs; reordering these steps would leave options from the
		' previous mode active.
		BlockDelay(Port).Enabled = False
		BlockDelay(Port).CheckState = System.Windows.Forms.CheckState.Unchecked
		Blink(Port).Enabled = False
		Blink(Port).CheckState = System.Windows.Forms.CheckState.Unchecked
		Multi(Port).Enabled = False
		Multi(Port).CheckState = System.Windows.Forms.CheckState.Unchecked
		PulsCode(Port).Enabled = False
		PulsCode(Port).CheckState = System.Windows.Forms.CheckState.Unchecked
		Addres1(Port).Enabled = True
		Addres1(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		ExtraOpcode1.CheckState = System.Windows.Forms.CheckState.Unchecked
		' Setting CheckState raises CheckStateChanged only when the state actually changes, so the
		' handler is called directly to make it run even if the box was already unchecked.
		ExtraOpcode1_CheckStateChanged(ExtraOpcode1, New System.EventArgs())
		ExtraOpcode2.CheckState = System.Windows.Forms.CheckState.Unchecked
		ExtraOpcode2_CheckStateChanged(ExtraOpcode2, New System.EventArgs())

		' Port * 3 - 3 equals (Port - 1) * 3, the first entry of this port's group, so Port 1
		' selects index 0 and Port 2 selects index 3.
		Option17(Port * 3 - 3).Checked = True
		Addres2(Port).Text = "1"

		Option19(Port * 3 - 3).Checked = True
		Addres3(Port).Text = "1"

		' Only ports 1, 5, 9 and 13 have a BlockDisplay control in use here; it is turned back on
		' only in mode 5.
		If Port = 1 Or Port = 5 Or Port = 9 Or Port = 13 Then
			BlockDisplay(Port).Enabled = False
			BlockDisplay(Port).CheckState = System.Windows.Forms.CheckState.Unchecked
		End If

		' And binds tighter than Or, so the test reads as PicVer.Text = 0 Or (150 to 154). The
		' text is converted to a number for each comparison, so non-numeric text raises a
		' conversion error.
		If PicVer.Text = 0 Or PicVer.Text >= 150 And PicVer.Text <= 154 Then
			Select Case Index
				Case 0, 1, 2, 3, 4, 14, 15, 16
					' Only odd ports have this option, found on the next-numbered array (Port 1
					' uses Option2, Port 15 uses Option16). Entry 18 is enabled for modes 0 to 4
					' and 14 to 16 and disabled for every other mode.
					If Port = 1 Then Option2(18).Enabled = True
					If Port = 3 Then Option4(18).Enabled = True
					If Port = 5 Then Option6(18).Enabled = True
					If Port = 7 Then Option8(18).Enabled = True
					If Port = 9 Then Option10(18).Enabled = True
					If Port = 11 Then Option12(18).Enabled = True
					If Port = 13 Then Option14(18).Enabled = True
					If Port = 15 Then Option16(18).Enabled = True
				Case Else
					If Port = 1 Then Option2(18).Enabled = False
					If Port = 3 Then Option4(18).Enabled = False
					If Port = 5 Then Option6(18).Enabled = False
					If Port = 7 Then Option8(18).Enabled = False
					If Port = 9 Then Option10(18).Enabled = False
					If Port = 11 Then Option12(18).Enabled = False
					If Port = 13 Then Option14(18).Enabled = False
					If Port = 15 Then Option16(18).Enabled = False
			End Select
		End If

		Select Case Index
			Case 0 'Bezet
				' When PicVer.Text is 200, entry 17 is checked on every port's option array except
				' the one being configured.
				If PicVer.Text = 200 Then
					If Port <> 1 Then Option1(17).Checked = True
					If Port <> 2 Then Option2(17).Checked = True
					If Port <> 3 Then Option3(17).Checked = True
					If Port <> 4 Then Option4(17).Checked = True
					If Port <> 5 Then Option5(17).Checked = True
					If Port <> 6 Then Option6(17).Checked = True
					If Port <> 7 Then Option7(17).Checked = True
					If Port <> 8 Then Option8(17).Checked = True
					If Port <> 9 Then Option9(17).Checked = True
					If Port <> 10 Then Option10(17).Checked = True
					If Port <> 11 Then Option11(17).Checked = True
					If Port <> 12 Then Option12(17).Checked = True
					If Port <> 13 Then Option13(17).Checked = True
					If Port <> 14 Then Option14(17).Checked = True
					If Port <> 15 Then Option15(17).Checked = True
					If Port <> 16 Then Option16(17).Checked = True
				End If

				If PicVer.Text >= 210 Then
					' In a single-line If, every statement after the colon belongs to the
					' condition, so both the option and TrainInf change only for the matching odd
					' port.
					If Port = 1 Then Option2(0).Checked = True : TrainInf(1).Enabled = True
					If Port = 3 Then Option4(0).Checked = True : TrainInf(3).Enabled = True
					If Port = 5 Then Option6(0).Checked = True : TrainInf(5).Enabled = True
					If Port = 7 Then Option8(0).Checked = True : TrainInf(7).Enabled = True
					If Port = 9 Then Option10(0).Checked = True : TrainInf(9).Enabled = True
					If Port = 11 Then Option12(0).Checked = True : TrainInf(11).Enabled = True
					If Port = 13 Then Option14(0).Checked = True : TrainInf(13).Enabled = True
					If Port = 15 Then Option16(0).Checked = True : TrainInf(15).Enabled = True

					If Port = 1 Or Port = 3 Or Port = 5 Or Port = 7 Or Port = 9 Or Port = 11 Or Port = 13 Or Port = 15 Then
						' An odd port maps to three consecutive RCDbox entries. For Port 3, (3 +
						' 1) / 2 = 2, so it uses boxes 4, 5 and 6; Port 1 uses 1 to 3 and Port 15
						' uses 22 to 24. Port + 1 is even, so the division is exact.
						RCDbox((Port + 1) / 2 + Port - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
						RCDbox((Port + 1) / 2 + Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
						RCDbox((Port + 1) / 2 + Port + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
					End If
				End If

				' The precedence groups this as above 147, or 102 to 107, or 2 to 9, or exactly 0.
				If PicVer.Text > 147 Or PicVer.Text >= 102 And PicVer.Text <= 107 Or PicVer.Text >= 2 And PicVer.Text < 10 Or PicVer.Text = 0 Then BlockDelay(Port).Enabled = True
				Feedback(Port).Visible = True
				ExtraSet(Port, True)

				txtSV(Port * 3).Text = "31"
				' The third box keeps the bits in &H5F and gets &H70. For an even address, 15
				' becomes (15 And 95) Or 112 = 127. For an odd address, the next line clears &H20,
				' giving 95.
				txtSV(Port * 3 + 2).Text = CStr((CLng(txtSV(Port * 3 + 2).Text) And &H5FL) Or &H70L)
				If (CLng(Addres1(Port).Text) And 1) Then txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &H5FL)

				If PicVer.Text >= 210 Then
					' For each pair of ports other than the one being configured, both option
					' arrays get entry 17 checked.
					If Port <> 1 And Port <> 2 Then Option1(17).Checked = True : Option2(17).Checked = True
					If Port <> 3 And Port <> 4 Then Option3(17).Checked = True : Option4(17).Checked = True
					If Port <> 5 And Port <> 6 Then Option5(17).Checked = True : Option6(17).Checked = True
					If Port <> 7 And Port <> 8 Then Option7(17).Checked = True : Option8(17).Checked = True
					If Port <> 9 And Port <> 10 Then Option9(17).Checked = True : Option10(17).Checked = True
					If Port <> 11 And Port <> 12 Then Option11(17).Checked = True : Option12(17).Checked = True
					If Port <> 13 And Port <> 14 Then Option13(17).Checked = True : Option14(17).Checked = True
					If Port <> 15 And Port <> 16 Then Option15(17).Checked = True : Option16(17).Checked = True
				End If

			Case 1 'Vrij
				If PicVer.Text > 147 Or PicVer.Text >= 102 And PicVer.Text <= 107 Or PicVer.Text >= 2 And PicVer.Text < 10 Or PicVer.Text = 0 Then BlockDelay(Port).Enabled = True
				Feedback(Port).Visible = True
				ExtraSet(Port, True)
				txtSV(Port * 3).Text = "95"
				txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL)
				' Only the low nibble is kept, and &H20 is added for an even address. So 255
				' becomes 15 for an odd address and 47 for an even one, which is the reverse of
				' the parity rule in mode 0.
				If (CLng(Addres1(Port).Text) And 1) = 0 Then txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) Or &H20L)

			Case 2 'Ex 1
				PulsCode(Port).Enabled = True
				ExtraSet(Port, True)
				Feedback(Port).Visible = True

				If PulsCode(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
					' The two first-box values differ only by 8, so the PulsCode check box toggles
					' that single bit.
					txtSV(Port * 3).Text = "7"
				Else
					txtSV(Port * 3).Text = "15"
				End If
				' And &H7F clears the top bit of the second box and keeps the rest, so 200 becomes
				' 72.
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				' And binds tighter than Or, so this is (x And &HF) Or &H10. For example, 58
				' becomes 10 and then 26.
				txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H10L)

			Case 3 'Ex 2
				ExtraSet(Port, True)
				PulsCode(Port).Enabled = True
				Feedback(Port).Visible = True
				' With SpecialPorts checked on ports 1 to 4, the boxes of ports 1 to 3 (3 to 11)
				' are zeroed, and the first box of each of those ports gets its own fixed value.
				' Port itself is not used in that branch.
				If SpecialPorts.CheckState = System.Windows.Forms.CheckState.Checked And Port < 5 Then
					For a = 3 To 11
						txtSV(a).Text = "0"
					Next
					txtSV(3).Text = "44"
					txtSV(6).Text = "45"
					txtSV(9).Text = "46"
				Else
					If PulsCode(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
						txtSV(Port * 3).Text = "39"
					Else
						txtSV(Port * 3).Text = "47"
					End If

					txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
					If PushButtonCode_0.Checked Then
						' With PushButtonCode_0, the upper bits become &H30, and an odd address
						' then clears &H20 through the &H1F mask, leaving &H10. Otherwise, &H10 is
						' set regardless of the address.
						txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H30L)
						If (CLng(Addres1(Port).Text) And 1) Then txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &H1FL)
					Else
						txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H10L)
					End If
				End If

			Case 4 '4-weg
				ExtraSet(Port, True)
				PulsCode(Port).Enabled = True
				Feedback(Port).Visible = True
				If PulsCode(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
					txtSV(Port * 3).Text = "103"
				Else
					txtSV(Port * 3).Text = "111"
				End If
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				If PushButtonCode_0.Checked Then
					txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL)
					' This follows the mode 1 rule: the low nibble is kept and &H20 is added only
					' for an even address.
					If (CLng(Addres1(Port).Text) And 1) = 0 Then txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) Or &H20L)
				Else
					txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H10L)
				End If

			Case 5 '1L.Knip
				Blink(Port).Enabled = True
				If Blink(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
					' Only the first box changes in this mode; the third box keeps its earlier
					' value.
					txtSV(Port * 3).Text = "208"
				Else
					txtSV(Port * 3).Text = "192"
				End If
				' BlockDisplay, which was disabled during the reset, comes back only for ports 1,
				' 5, 9 and 13 and only for PicVer.Text values 0, 153 or 154.
				If (Port = 1 Or Port = 5 Or Port = 9 Or Port = 13) And (PicVer.Text = 0 Or PicVer.Text = 153 Or PicVer.Text = 154) Then BlockDisplay(Port).Enabled = True
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				Option17(((Port - 1) * 3)).Checked = True
				Option19(((Port - 1) * 3)).Checked = True

			Case 6 '2L.Knip
				Blink(Port).Enabled = True
				Multi(Port).Enabled = True
				If Blink(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
					If Multi(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
						txtSV(Port * 3).Text = "177"
					Else
						txtSV(Port * 3).Text = "145"
					End If
				Else
					If Multi(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
						txtSV(Port * 3).Text = "161"
					Else
						txtSV(Port * 3).Text = "129"
					End If
				End If
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				' This mode keeps the low five bits and forces &H10, while mode 8 below keeps four
				' bits and forces &H30, even though both write the same first-box values.
				txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &H1FL Or &H10L)
				Option17(((Port - 1) * 3)).Checked = True
				Option19(((Port - 1) * 3)).Checked = True

			Case 7 '3L.Knip
				Blink(Port).Enabled = True
				Multi(Port).Enabled = True
				If SpecialPorts.CheckState = System.Windows.Forms.CheckState.Checked And Port < 5 Then
					' Box 12 is the first box of port 4, so this branch writes port 4's first
					' value whichever of ports 1 to 4 is being set, and then calls Answer_GP.
					txtSV(12).Text = "194"
					Answer_GP()
				Else
					If Blink(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
						If Multi(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
							txtSV(Port * 3).Text = "176"
						Else
							txtSV(Port * 3).Text = "144"
						End If
					Else
						If Multi(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
							txtSV(Port * 3).Text = "160"
						Else
							txtSV(Port * 3).Text = "128"
						End If
					End If
					txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
					txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H10L)
					Option17(((Port - 1) * 3)).Checked = True
					Option19(((Port - 1) * 3)).Checked = True
				End If
				If Servo.Checked Then
					' Ports 5, 7, 9 and 11 enable their Servo4way box. The next even port then
					' overwrites its own first box (6 * 3 = 18, 24, 30, 36) with 130 when that box
					' is checked.
					If Port = 5 Then Servo4way5.Enabled = True
					If Port = 6 And Servo4way5.Checked Then txtSV(18).Text = "130"
					If Port = 7 Then Servo4way7.Enabled = True
					If Port = 8 And Servo4way7.Checked Then txtSV(24).Text = "130"
					If Port = 9 Then Servo4way9.Enabled = True
					If Port = 10 And Servo4way9.Checked Then txtSV(30).Text = "130"
					If Port = 11 Then Servo4way11.Enabled = True
					If Port = 12 And Servo4way11.Checked Then txtSV(36).Text = "130"
				End If

			Case 8 '2L.Mw.
				Blink(Port).Enabled = True
				Multi(Port).Enabled = True
				If Blink(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
					If Multi(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
						txtSV(Port * 3).Text = "177"
					Else
						txtSV(Port * 3).Text = "145"
					End If
				Else
					If Multi(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
						txtSV(Port * 3).Text = "161"
					Else
						txtSV(Port * 3).Text = "129"
					End If
				End If
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H30L)
				Option17(((Port - 1) * 3)).Checked = True
				Option19(((Port - 1) * 3)).Checked = True

			Case 9 '3L.Mw
				Blink(Port).Enabled = True
				Multi(Port).Enabled = True
				If Blink(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
					If Multi(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
						txtSV(Port * 3).Text = "176"
					Else
						txtSV(Port * 3).Text = "144"
					End If
				Else
					If Multi(Port).CheckState = System.Windows.Forms.CheckState.Checked Then
						txtSV(Port * 3).Text = "160"
					Else
						txtSV(Port * 3).Text = "128"
					End If
				End If
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H30L)
				Option17(((Port - 1) * 3)).Checked = True
				Option19(((Port - 1) * 3)).Checked = True

			Case 10, 12 '1L.Ev
				' Modes 10 and 12 share this branch and differ only in the first-box value; the
				' third box always gets &H20 over its low nibble.
				If Index = 10 Then txtSV(Port * 3).Text = "136" Else txtSV(Port * 3).Text = "140"
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H20L)
				Option17(((Port - 1) * 3)).Checked = True
				Option19(((Port - 1) * 3)).Checked = True

			Case 11, 13 '1L.Ev Alt
				If Index = 11 Then txtSV(Port * 3).Text = "136" Else txtSV(Port * 3).Text = "140"
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				' This repeats modes 10 and 12 except that the third box gets no upper bits.
				txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL)
				Option17(((Port - 1) * 3)).Checked = True
				Option19(((Port - 1) * 3)).Checked = True

			Case 14 'Single write Vrij
				ExtraSet(Port, True)
				Feedback(Port).Visible = True
				txtSV(Port * 3).Text = "23"
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				' Only the low nibble of the third box is kept, under &H70; modes 15 and 16 use
				' &H70 and &H60.
				txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H70L)

			Case 15, 16 'Single write Bezet
				ExtraSet(Port, True)
				Feedback(Port).Visible = True
				txtSV(Port * 3).Text = "55"
				txtSV(Port * 3 + 1).Text = CStr(CLng(txtSV(Port * 3 + 1).Text) And &H7FL)
				If Index = 15 Then
					txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H70L)
				Else
					txtSV(Port * 3 + 2).Text = CStr(CLng(txtSV(Port * 3 + 2).Text) And &HFL Or &H60L)
				End If

			Case 17 'Closed
				If ExtraOpcode1.CheckState = System.Windows.Forms.CheckState.Checked Or ExtraOpcode2.CheckState = System.Windows.Forms.CheckState.Checked Then
					Extra1A(Port).Visible = False
					Extra2A(Port).Visible = False
					Extra1B(Port).Visible = True
				End If

				' A closed port gets a fixed address of 1 with its address box locked and all
				' three boxes zeroed, unlike mode 18, which locks the address without rewriting
				' it.
				Addres1(Port).Text = "1"
				Addres1(Port).Enabled = False
				Addres1(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0E0)
				txtSV(Port * 3).Text = "0"
				txtSV(Port * 3 + 1).Text = "0"
				txtSV(Port * 3 + 2).Text = "0"

				If PicVer.Text >= 210 Then
					Select Case Port
						Case 1, 3, 5, 7, 9, 11, 13, 15
							TrainInf(Port).CheckState = System.Windows.Forms.CheckState.Unchecked
							TrainInf(Port).Enabled = False
							DIR(Port).CheckState = System.Windows.Forms.CheckState.Unchecked
							DIR(Port).Enabled = False
							SingleWrite(Port).Visible = False
					End Select

					If Servo.Checked Then
						If Port = 5 Then Servo4way5.Checked = False : Servo4way5.Enabled = False
						If Port = 7 Then Servo4way7.Checked = False : Servo4way7.Enabled = False
						If Port = 9 Then Servo4way9.Checked = False : Servo4way9.Enabled = False
						If Port = 11 Then Servo4way11.Checked = False : Servo4way11.Enabled = False
					End If
				End If
				If Servo.Checked Then
					' With Servo checked, a second block of three boxes is written at Port * 3 +
					' 86. For example, Port 2 writes 92, 93 and 94.
					txtSV(Port * 3 + 86).Text = "64"
					txtSV(Port * 3 + 87).Text = "64"
					txtSV(Port * 3 + 88).Text = "0"
				End If

			Case 18 'Loadsense
				txtSV(Port * 3).Text = "63"
				txtSV(Port * 3 + 1).Text = "0"
				txtSV(Port * 3 + 2).Text = "0"
				Addres1(Port).Enabled = False
				Addres1(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0E0)

		End Select

		' The Addres1 key-up handler is invoked with a Shift key event after the Select, so it
		' runs against the boxes just written and the enabled state of Addres1 set above.
		Call Addres1_KeyUp(Addres1(Port), New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.Shift))

		' The port's Testbutton2 is hidden after every recalculation, whatever mode was chosen.
		Testbutton2(Port).Visible = False
	End Sub
#End Region
End Class
