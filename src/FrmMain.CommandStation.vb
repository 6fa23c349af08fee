Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The train address that TakeTrainNr or WriteTrainNr asked a slot for (-1 while none), and
	''' whether the slot the station answers with goes into the throttle (WriteTrainNr).
	''' </summary>
	Dim TakeTrain As Integer = -1
	Dim TakeSelect As Boolean

	''' <summary>
	''' Asks the command station (destination 80) for its register Register and the two after it;
	''' Answer_Central takes the answer.
	''' </summary>
	Private Sub Central_Read(ByVal Register As Byte)
		destl = 80
		cmd = 2
		Data2 = Register
		Data4 = 0
		Data5 = 0
		Data6 = 0
		Data7 = 0
		Data8 = 0
		Loconet_Send_E5()
	End Sub

	''' <summary>
	''' Shows the command-station panel and asks the station which it is (register 0).
	''' </summary>
	Private Sub MnuCentral_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCentral.Click
		frmLocoCentral.Visible = True
		Central_Read(0)
	End Sub

	Private Sub CLose_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CLose_Renamed.Click
		frmLocoCentral.Visible = False
	End Sub

	''' <summary>
	''' The station's answers to register reads: register 0 names it (D5 type 1 LocoCentral or 2
	''' Intellibox, D3 its version, D6 its number of slots); 0x40 and 0x41 hold the default bits
	''' that FrmCentralSetup's buttons set; 0x43 and 0x44 the 0xBD address. The answers to writes
	''' (WriteDefault) are left alone.
	''' </summary>
	Sub Answer_Central(ByRef Message() As Byte)
		If Message(6) <> 2 Then Exit Sub
		Dim D5 As Byte = Message(11) Or ((Message(10) And 1) * 128)
		Dim D6 As Byte = Message(12) Or ((Message(10) And 2) * 64)
		Select Case Message(7)
			Case 0
				CentralType = D5
				CentralVersion = Message(8) Or ((Message(5) And 4) * 32)
				CentralVersionSlots = D6
				Slot9to16overlap.Visible = CentralVersionSlots < 16
				Slot17to32overlap.Visible = CentralVersionSlots < 32
				LCSetup.Visible = CentralType = 1
				CVtrain.Enabled = True
				CVnr.Enabled = True
				CVdata.Enabled = True
				CVread.Enabled = True
				CVwrite.Enabled = True
				Language_Main()
			Case &H40
				CentralSpeed = (D5 And 64) <> 0
				CentralStart = (D5 And 16) <> 0
				CentralBrightness = D5 And 15
				CentralSSB = (D6 And 1) <> 0
				CentralRsB = (D6 And 2) <> 0
				CentralAMB = (D6 And 4) <> 0
				CentralHIDB = (D6 And 8) <> 0
				CentralRcB = (D6 And 16) <> 0
				CentralSSI = (D6 And 32) <> 0
				CentralBDA = (D6 And 64) <> 0
				FrmCentralSetup.Reg0x40.Text = CStr(D5)
				FrmCentralSetup.Reg0x41.Text = CStr(D6)
			Case &H43
				FrmCentralSetup.BDadr.Text = CStr(D5 + D6 * 128)
				FrmCentralSetup.CentralSetup()
				FrmCentralSetup.Show()
		End Select
	End Sub

	''' <summary>
	''' Setup reads registers 0x40-0x41 and 0x43-0x44; the second answer opens FrmCentralSetup.
	''' </summary>
	Private Sub LCSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LCSetup.Click
		Central_Read(&H40)
		Central_Read(&H43)
	End Sub

	''' <summary>
	''' OPC_SL_RD_DATA: E7 0E slot stat1 adr spd dirf trk ss2 adr2 snd id1 id2. A loco slot fills
	''' its per-slot arrays and its row; slot 124 (programming) brings the CV value.
	''' </summary>
	Sub Answer_Slot(ByRef Message() As Byte)
		Dim Slot As Short = Message(2)
		If Slot = 124 Then
			' PSTAT 0 is a good answer; bit 1 of CVH is bit 7 of the value.
			If Message(4) = 0 Then CVdata.Text = CStr(Message(10) Or ((Message(8) And 2) * 64))
			Exit Sub
		ElseIf Slot < 1 Or Slot > 32 Then
			Exit Sub
		End If
		SlotStatus(Slot) = Message(3)
		' Speed-step codes 011 and 111 are 128 steps, the others 28 (or 14).
		SpeedStep(Slot) = (Message(3) And 3) = 3
		SpeedActueel(Slot) = Message(5)
		Direction(Slot) = (Message(6) And &H20) <> 0
		CheckF0(Slot) = (Message(6) And &H10) <> 0
		CheckF1(Slot) = (Message(6) And &H1) <> 0
		CheckF2(Slot) = (Message(6) And &H2) <> 0
		CheckF3(Slot) = (Message(6) And &H4) <> 0
		CheckF4(Slot) = (Message(6) And &H8) <> 0
		CheckF5(Slot) = (Message(10) And &H1) <> 0
		CheckF6(Slot) = (Message(10) And &H2) <> 0
		CheckF7(Slot) = (Message(10) And &H4) <> 0
		CheckF8(Slot) = (Message(10) And &H8) <> 0
		Dim Address As Integer = Message(4) + Message(9) * 128
		TrainNummer(Slot).Text = CStr(Address)
		' Bits 4-5 of stat1: 00 free, 01 common, 10 idle, 11 in use.
		Select Case Message(3) And &H30
			Case &H30
				SlotActivity(Slot).BackColor = System.Drawing.Color.Lime
			Case &H20
				SlotActivity(Slot).BackColor = System.Drawing.Color.Yellow
			Case &H10
				SlotActivity(Slot).BackColor = System.Drawing.Color.Orange
			Case Else
				SlotActivity(Slot).BackColor = System.Drawing.SystemColors.Control
				' The slot's next train starts with F9-F28 off; the station does not report them.
				CheckF9(Slot) = False
				CheckF10(Slot) = False
				CheckF11(Slot) = False
				CheckF12(Slot) = False
				CheckF13(Slot) = False
				CheckF14(Slot) = False
				CheckF15(Slot) = False
				CheckF16(Slot) = False
				CheckF17(Slot) = False
				CheckF18(Slot) = False
				CheckF19(Slot) = False
				CheckF20(Slot) = False
				CheckF21(Slot) = False
				CheckF22(Slot) = False
				CheckF23(Slot) = False
				CheckF24(Slot) = False
				CheckF25(Slot) = False
				CheckF26(Slot) = False
				CheckF27(Slot) = False
				CheckF28(Slot) = False
		End Select
		' A free slot takes a train number (T); a used one can be selected or freed (D).
		Dim Used As Boolean = (Message(3) And &H30) <> 0
		TrainNummer(Slot).Enabled = Not Used
		TakeTrainNr(Slot).Enabled = Not Used
		ClearTrainNr(Slot).Enabled = Used
		SlotSelect(Slot).Enabled = Used
		SlotOnDisplay(Slot).Enabled = Used
		If Address = TakeTrain Then
			TakeTrain = -1
			' The null move (slot to itself) marks the slot in use; the station answers it again.
			If (Message(3) And &H30) <> &H30 Then Send_Loconet(&HBA, Slot, Slot)
			If TakeSelect Then ShowSlot(Slot)
		End If
	End Sub

	''' <summary>
	''' OPC_LONG_ACK. B4 3F 00: no free slot for the train asked for. The programming slot's B4 7F 01
	''' (accepted) needs nothing; its E7 brings the value.
	''' </summary>
	Sub Answer_LongAck(ByRef Message() As Byte)
		If Message(1) = &H3F Then TakeTrain = -1
	End Sub

	''' <summary>
	''' Asks the station (OPC_RQ_SL_DATA) for every slot; Answer_Slot fills the rows.
	''' </summary>
	Private Sub SlotStatusButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SlotStatusButton.Click
		Dim i As Short
		For i = 1 To 32
			Send_Loconet(&HBB, i, 0)
			If Counter >= 10000 Then Exit For
		Next i
	End Sub

	''' <summary>
	''' Asks the station for a slot for train Address (OPC_LOCO_ADR); Answer_Slot takes the slot it
	''' answers with and, when ToThrottle, loads it into the throttle.
	''' </summary>
	Private Sub Take_Train(ByVal Address As Integer, ByVal ToThrottle As Boolean)
		TakeTrain = Address
		TakeSelect = ToThrottle
		Send_Loconet(&HBF, Address \ 128, Address And 127)
	End Sub

	Private Sub TakeTrainNr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TakeTrainNr_1.Click, TakeTrainNr_2.Click, TakeTrainNr_3.Click, TakeTrainNr_4.Click, TakeTrainNr_5.Click, TakeTrainNr_6.Click, TakeTrainNr_7.Click, TakeTrainNr_8.Click, TakeTrainNr_9.Click, TakeTrainNr_10.Click, TakeTrainNr_11.Click, TakeTrainNr_12.Click, TakeTrainNr_13.Click, TakeTrainNr_14.Click, TakeTrainNr_15.Click, TakeTrainNr_16.Click, TakeTrainNr_17.Click, TakeTrainNr_18.Click, TakeTrainNr_19.Click, TakeTrainNr_20.Click, TakeTrainNr_21.Click, TakeTrainNr_22.Click, TakeTrainNr_23.Click, TakeTrainNr_24.Click, TakeTrainNr_25.Click, TakeTrainNr_26.Click, TakeTrainNr_27.Click, TakeTrainNr_28.Click, TakeTrainNr_29.Click, TakeTrainNr_30.Click, TakeTrainNr_31.Click, TakeTrainNr_32.Click
		Take_Train(Val(TrainNummer(ControlIndex(eventSender)).Text), False)
	End Sub

	Private Sub WriteTrainNr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WriteTrainNr.Click
		Take_Train(Val(TrainNummer_0.Text), True)
	End Sub

	''' <summary>
	''' D frees the slot (OPC_SLOT_STAT1 with bits 4-5 cleared) and asks for it again to show it.
	''' </summary>
	Private Sub ClearTrainNr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClearTrainNr_1.Click, ClearTrainNr_2.Click, ClearTrainNr_3.Click, ClearTrainNr_4.Click, ClearTrainNr_5.Click, ClearTrainNr_6.Click, ClearTrainNr_7.Click, ClearTrainNr_8.Click, ClearTrainNr_9.Click, ClearTrainNr_10.Click, ClearTrainNr_11.Click, ClearTrainNr_12.Click, ClearTrainNr_13.Click, ClearTrainNr_14.Click, ClearTrainNr_15.Click, ClearTrainNr_16.Click, ClearTrainNr_17.Click, ClearTrainNr_18.Click, ClearTrainNr_19.Click, ClearTrainNr_20.Click, ClearTrainNr_21.Click, ClearTrainNr_22.Click, ClearTrainNr_23.Click, ClearTrainNr_24.Click, ClearTrainNr_25.Click, ClearTrainNr_26.Click, ClearTrainNr_27.Click, ClearTrainNr_28.Click, ClearTrainNr_29.Click, ClearTrainNr_30.Click, ClearTrainNr_31.Click, ClearTrainNr_32.Click
		Dim Index As Short = ControlIndex(eventSender)
		Send_Loconet(&HB5, Index, SlotStatus(Index) And &HCF)
		Send_Loconet(&HBB, Index, 0)
		If SlotNr.Text = CStr(Index) Then ShowSlot(0)
	End Sub

	''' <summary>
	''' Loads slot Index into the throttle and marks it with its SlotOnDisplay button; 0 clears the
	''' throttle.
	''' </summary>
	Private Sub ShowSlot(ByVal Index As Short)
		If Index = 0 Then
			SlotState(False)
		Else
			SlotNr.Text = CStr(Index)
			LoadSlot()
		End If
		SlotOnDisplay(Index).Checked = True
	End Sub

	Private Sub SlotSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SlotSelect_1.Click, SlotSelect_2.Click, SlotSelect_3.Click, SlotSelect_4.Click, SlotSelect_5.Click, SlotSelect_6.Click, SlotSelect_7.Click, SlotSelect_8.Click, SlotSelect_9.Click, SlotSelect_10.Click, SlotSelect_11.Click, SlotSelect_12.Click, SlotSelect_13.Click, SlotSelect_14.Click, SlotSelect_15.Click, SlotSelect_16.Click, SlotSelect_17.Click, SlotSelect_18.Click, SlotSelect_19.Click, SlotSelect_20.Click, SlotSelect_21.Click, SlotSelect_22.Click, SlotSelect_23.Click, SlotSelect_24.Click, SlotSelect_25.Click, SlotSelect_26.Click, SlotSelect_27.Click, SlotSelect_28.Click, SlotSelect_29.Click, SlotSelect_30.Click, SlotSelect_31.Click, SlotSelect_32.Click
		ShowSlot(ControlIndex(eventSender))
	End Sub

	''' <summary>
	''' Checking a SlotOnDisplay button loads its slot (SlotOnDisplay_0: none); ShowSlot checks it
	''' itself after setting SlotNr, so that check loads nothing again.
	''' </summary>
	Private Sub SlotOnDisplay_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SlotOnDisplay_0.CheckedChanged, SlotOnDisplay_1.CheckedChanged, SlotOnDisplay_2.CheckedChanged, SlotOnDisplay_3.CheckedChanged, SlotOnDisplay_4.CheckedChanged, SlotOnDisplay_5.CheckedChanged, SlotOnDisplay_6.CheckedChanged, SlotOnDisplay_7.CheckedChanged, SlotOnDisplay_8.CheckedChanged, SlotOnDisplay_9.CheckedChanged, SlotOnDisplay_10.CheckedChanged, SlotOnDisplay_11.CheckedChanged, SlotOnDisplay_12.CheckedChanged, SlotOnDisplay_13.CheckedChanged, SlotOnDisplay_14.CheckedChanged, SlotOnDisplay_15.CheckedChanged, SlotOnDisplay_16.CheckedChanged, SlotOnDisplay_17.CheckedChanged, SlotOnDisplay_18.CheckedChanged, SlotOnDisplay_19.CheckedChanged, SlotOnDisplay_20.CheckedChanged, SlotOnDisplay_21.CheckedChanged, SlotOnDisplay_22.CheckedChanged, SlotOnDisplay_23.CheckedChanged, SlotOnDisplay_24.CheckedChanged, SlotOnDisplay_25.CheckedChanged, SlotOnDisplay_26.CheckedChanged, SlotOnDisplay_27.CheckedChanged, SlotOnDisplay_28.CheckedChanged, SlotOnDisplay_29.CheckedChanged, SlotOnDisplay_30.CheckedChanged, SlotOnDisplay_31.CheckedChanged, SlotOnDisplay_32.CheckedChanged
		If IsInitializing = True Then Exit Sub
		Dim Index As Short = ControlIndex(eventSender)
		If SlotOnDisplay(Index).Checked = False Then Exit Sub
		If Index = 0 And SlotNr.Text <> "?" Or Index > 0 And SlotNr.Text <> CStr(Index) Then ShowSlot(Index)
	End Sub

	''' <summary>
	''' Loads the next slot after the throttle's one that has a train (its SlotSelect enabled).
	''' </summary>
	Private Sub NextSlot_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextSlot.Click
		Dim i As Short
		Dim Slot As Short = Val(SlotNr.Text)
		For i = 1 To 32
			Slot = Slot Mod 32 + 1
			If SlotSelect(Slot).Enabled Then
				ShowSlot(Slot)
				Exit Sub
			End If
		Next i
	End Sub

	Private Sub ClearSlot_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClearSlot.Click
		ShowSlot(0)
	End Sub

	''' <summary>
	''' The slider runs inverted (speed = Maximum - Value) on LoadSlot's scale: 0-27 shown for 28
	''' steps, stored times 4.7 as 0-127; 0-127 as it is for 128 steps. The speed-step buttons work
	''' only at speed 0.
	''' </summary>
	Private Sub HSB_SpeedSlider_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HSB_SpeedSlider.ValueChanged
		If IsInitializing = True Then
			Exit Sub
		ElseIf Calculation = False Then
			Exit Sub
		End If
		Dim Slot As Short = CInt(SlotNr.Text)
		TB_SpeedActueel.Text = CStr(HSB_SpeedSlider.Maximum - HSB_SpeedSlider.Value)
		If SpeedStep(Slot) = False Then
			SpeedActueel(Slot) = CByte(CDbl(TB_SpeedActueel.Text) * 4.7)
		Else
			SpeedActueel(Slot) = CByte(TB_SpeedActueel.Text)
		End If
		RB_SpeedStep_0.Enabled = SpeedActueel(Slot) = 0
		RB_SpeedStep_1.Enabled = SpeedActueel(Slot) = 0
		Send_Loconet(&HA0, Slot, SpeedActueel(Slot))
	End Sub

	''' <summary>
	''' RB_SpeedStep_0 is 28 steps, RB_SpeedStep_1 128: the speed-step code in bits 0-2 of the
	''' slot's stat1 (000 or 011) goes to the station with OPC_SLOT_STAT1, and LoadSlot shows the
	''' slider on the new scale.
	''' </summary>
	Private Sub RB_SpeedStep_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RB_SpeedStep_0.CheckedChanged, RB_SpeedStep_1.CheckedChanged
		If IsInitializing = True Then
			Exit Sub
		ElseIf Calculation = False Then
			Exit Sub
		ElseIf eventSender.Checked = False Then
			Exit Sub
		End If
		Dim Slot As Short = CInt(SlotNr.Text)
		SpeedStep(Slot) = RB_SpeedStep_1.Checked
		SlotStatus(Slot) = SlotStatus(Slot) And &HF8
		If SpeedStep(Slot) = True Then
			SlotStatus(Slot) = SlotStatus(Slot) + CByte(&H3)
		End If
		Send_Loconet(&HB5, Slot, SlotStatus(Slot))
		LoadSlot()
	End Sub

	''' <summary>
	''' Direction and F0 to F4 share OPC_LOCO_DIRF (A1): reverse (RB_Direction_1) &amp;H20, F0
	''' &amp;H10, F1 to F4 &amp;H1 to &amp;H8. Of the two direction buttons only the one being
	''' checked sends.
	''' </summary>
	Private Sub CB_CheckF0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CB_CheckF0.CheckedChanged, CB_CheckF1.CheckedChanged, CB_CheckF2.CheckedChanged, CB_CheckF3.CheckedChanged, CB_CheckF4.CheckedChanged, RB_Direction_0.CheckedChanged, RB_Direction_1.CheckedChanged
		If IsInitializing = True Then
			Exit Sub
		ElseIf Calculation = False Then
			Exit Sub
		ElseIf TypeOf eventSender Is RadioButton AndAlso eventSender.Checked = False Then
			Exit Sub
		End If
		Dim Slot As Short = CInt(SlotNr.Text)
		Dim g As Byte = 0
		Direction(Slot) = RB_Direction_1.Checked
		If RB_Direction_1.Checked = True Then
			g = g + CByte(&H20)
		End If
		CheckF0(Slot) = CB_CheckF0.Checked
		If CB_CheckF0.Checked = True Then
			g = g + CByte(&H10)
		End If
		CheckF1(Slot) = CB_CheckF1.Checked
		If CB_CheckF1.Checked = True Then
			g = g + CByte(&H1)
		End If
		CheckF2(Slot) = CB_CheckF2.Checked
		If CB_CheckF2.Checked = True Then
			g = g + CByte(&H2)
		End If
		CheckF3(Slot) = CB_CheckF3.Checked
		If CB_CheckF3.Checked = True Then
			g = g + CByte(&H4)
		End If
		CheckF4(Slot) = CB_CheckF4.Checked
		If CB_CheckF4.Checked = True Then
			g = g + CByte(&H8)
		End If
		Send_Loconet(&HA1, Slot, g)
	End Sub

	''' <summary>
	''' F5 to F8 share OPC_LOCO_SND (A2), F5 &amp;H1 up to F8 &amp;H8.
	''' </summary>
	Private Sub CB_CheckF5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CB_CheckF5.CheckedChanged, CB_CheckF6.CheckedChanged, CB_CheckF7.CheckedChanged, CB_CheckF8.CheckedChanged
		If IsInitializing = True Then
			Exit Sub
		ElseIf Calculation = False Then
			Exit Sub
		End If
		Dim Slot As Short = CInt(SlotNr.Text)
		Dim g As Byte = 0
		CheckF5(Slot) = CB_CheckF5.Checked
		If CB_CheckF5.Checked = True Then
			g = g + CByte(&H1)
		End If
		CheckF6(Slot) = CB_CheckF6.Checked
		If CB_CheckF6.Checked = True Then
			g = g + CByte(&H2)
		End If
		CheckF7(Slot) = CB_CheckF7.Checked
		If CB_CheckF7.Checked = True Then
			g = g + CByte(&H4)
		End If
		CheckF8(Slot) = CB_CheckF8.Checked
		If CB_CheckF8.Checked = True Then
			g = g + CByte(&H8)
		End If
		Send_Loconet(&HA2, Slot, g)
	End Sub

	''' <summary>
	''' CB_CheckF switches function F29to32767 through Send_D4 like the F9-F28 handlers: from F29
	''' on, each seven functions have their own Y (10 for F29-F35, 11 for F36-F42 ...) and bits
	''' &amp;H1 to &amp;H40 in Z. Y must stay below &amp;H80, so this reaches F854.
	''' </summary>
	Private Sub CB_CheckF_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CB_CheckF.CheckedChanged
		If IsInitializing = True Then
			Exit Sub
		ElseIf Calculation = False Then
			Exit Sub
		End If
		CV_TextChanged(F29to32767, eventArgs)
		Dim F As Integer = CInt(F29to32767.Text) - 29
		Dim g As Byte = 0
		If CB_CheckF.Checked = True Then
			g = g + CByte(2 ^ (F Mod 7))
		End If
		Send_D4(&H20, CByte(10 + F \ 7), g)
	End Sub

	''' <summary>
	''' The boxes are kept in range like the code's other checks: an empty, non-numeric or
	''' out-of-range entry falls back to the lowest value (train 0-9999, CV 1-1024, data 0-255,
	''' function 29-854, the highest that CB_CheckF's message reaches). The function box is checked
	''' once its entry is finished (left, or F ticked), so that it can be typed into.
	''' </summary>
	Private Sub CV_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CVtrain.TextChanged, CVnr.TextChanged, CVdata.TextChanged, F29to32767.Leave, TrainNummer_0.TextChanged, TrainNummer_1.TextChanged, TrainNummer_2.TextChanged, TrainNummer_3.TextChanged, TrainNummer_4.TextChanged, TrainNummer_5.TextChanged, TrainNummer_6.TextChanged, TrainNummer_7.TextChanged, TrainNummer_8.TextChanged, TrainNummer_9.TextChanged, TrainNummer_10.TextChanged, TrainNummer_11.TextChanged, TrainNummer_12.TextChanged, TrainNummer_13.TextChanged, TrainNummer_14.TextChanged, TrainNummer_15.TextChanged, TrainNummer_16.TextChanged, TrainNummer_17.TextChanged, TrainNummer_18.TextChanged, TrainNummer_19.TextChanged, TrainNummer_20.TextChanged, TrainNummer_21.TextChanged, TrainNummer_22.TextChanged, TrainNummer_23.TextChanged, TrainNummer_24.TextChanged, TrainNummer_25.TextChanged, TrainNummer_26.TextChanged, TrainNummer_27.TextChanged, TrainNummer_28.TextChanged, TrainNummer_29.TextChanged, TrainNummer_30.TextChanged, TrainNummer_31.TextChanged, TrainNummer_32.TextChanged
		If IsInitializing = True Then Exit Sub
		Dim Box As TextBox = eventSender
		Dim Min As Integer = 0
		Dim Max As Integer = 255
		If Box Is CVtrain Or Array.IndexOf(TrainNummer, Box) >= 0 Then Max = 9999
		If Box Is CVnr Then Min = 1 : Max = 1024
		If Box Is F29to32767 Then Min = 29 : Max = 854
		If Not IsNumeric(Box.Text) Then
			Box.Text = CStr(Min)
		ElseIf CDbl(Box.Text) > Max Or CDbl(Box.Text) < Min Then
			Box.Text = CStr(Min)
		End If
	End Sub

	''' <summary>
	''' Read or Write CV CVnr of train CVtrain through the programming slot 124 (OPC_WR_SL_DATA):
	''' train 0 in service mode (direct byte, programming track), any other on the main (ops mode).
	''' CVaddr and CVdir keep the address and the command byte (bit 6 set: write) the request used;
	''' the station's E7 of slot 124 brings the value into CVdata.
	''' </summary>
	Private Sub CVread_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CVread.Click, CVwrite.Click
		Dim CV As Short = CShort(CVnr.Text) - 1
		Dim Value As Byte = CByte(CVdata.Text)
		CVaddr = CShort(CVtrain.Text)
		ServiceMode = CVaddr = 0
		If ServiceMode = True Then
			CVdir = &H28
		Else
			CVdir = &H2C
		End If
		If eventSender Is CVwrite Then CVdir = CVdir + CByte(&H40)
		' CVH holds CV bits 8-9 in bits 4-5, CV bit 7 in bit 0 and the value's bit 7 in bit 1.
		Send_Loconet(&HEF, &HE, 124, CVdir, 0, CVaddr \ 128, CVaddr And 127, 0, (CV And &H300) \ 16 + (CV And &H80) \ 128 + (Value And &H80) \ 64, CV And 127, Value And 127, 0, 0)
	End Sub

End Class
