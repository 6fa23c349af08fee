Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The read or write job that runs against the module in txtSV(1)/txtSV(2): its SVs in the
	''' order they go out and, for a write, their values. JobCmd is the LocoNet command (1 write,
	''' 2 read), JobIndex the entry whose answer is awaited, PubliSV its SV and PubliSVCount the
	''' number of entries (0 when no job runs). JobPort is what the job shows when it ends: 0 SV
	''' 0-2 only, 1-16 that port, 17 the whole module.
	''' </summary>
	Dim JobSV(177) As Byte
	Dim JobValue(177) As Byte
	Dim JobCmd As Byte
	Dim JobIndex As Short
	Dim JobPort As Short

	''' <summary>
	''' One read answers three SVs, so every third SV is asked for.
	''' </summary>
	Public Sub ReadAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReadAll.Click
		Dim SV As Short
		PubliSVCount = 0
		For SV = 0 To 177 Step 3
			JobSV(PubliSVCount) = SV
			PubliSVCount = PubliSVCount + 1
		Next SV
		StartJob(2, 17)
	End Sub

	''' <summary>
	''' SingleRead_N reads the three SVs of port N, SingleRead_0 SV 0+1+2.
	''' </summary>
	Public Sub SingleRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SingleRead_0.Click, SingleRead_1.Click, SingleRead_2.Click, SingleRead_3.Click, SingleRead_4.Click, SingleRead_5.Click, SingleRead_6.Click, SingleRead_7.Click, SingleRead_8.Click, SingleRead_9.Click, SingleRead_10.Click, SingleRead_11.Click, SingleRead_12.Click, SingleRead_13.Click, SingleRead_14.Click, SingleRead_15.Click, SingleRead_16.Click
		Dim Port As Short = ControlIndex(eventSender)
		JobSV(0) = Port * 3
		PubliSVCount = 1
		StartJob(2, Port)
	End Sub

	''' <summary>
	''' A box whose text is no value 0 to 255 stops the write before anything is sent, and the
	''' error is shown as Loconet_Send_E5 shows its own.
	''' </summary>
	Private Sub WriteAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WriteAll.Click
		On Error Resume Next
		PubliSVCount = 0
		AllSVs(False)
		If Err.Number = 0 Then StartJob(1, 17) Else PubliSVCount = 0
		If Err.Number <> 0 Then MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "RENVETO11")
	End Sub

	''' <summary>
	''' SingleWrite_N writes the three SVs of port N; SingleWrite_0 writes the new address of the
	''' boxes beside it (txtSV 99 and 100) into SV 1 and 2 of the module at txtSV(1)/txtSV(2).
	''' A box whose text is no value 0 to 255 stops the write as in Write All.
	''' </summary>
	Private Sub SingleWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SingleWrite_0.Click, SingleWrite_1.Click, SingleWrite_2.Click, SingleWrite_3.Click, SingleWrite_4.Click, SingleWrite_5.Click, SingleWrite_6.Click, SingleWrite_7.Click, SingleWrite_8.Click, SingleWrite_9.Click, SingleWrite_10.Click, SingleWrite_11.Click, SingleWrite_12.Click, SingleWrite_13.Click, SingleWrite_14.Click, SingleWrite_15.Click, SingleWrite_16.Click
		Dim Port As Short = ControlIndex(eventSender)
		Dim i As Short
		On Error Resume Next
		If Port = 0 Then
			JobSV(0) = 1
			JobValue(0) = CByte(txtSV(99).Text)
			JobSV(1) = 2
			JobValue(1) = CByte(txtSV(100).Text)
			PubliSVCount = 2
		Else
			For i = 0 To 2
				JobSV(i) = Port * 3 + i
				JobValue(i) = CByte(txtSV(Port * 3 + i).Text)
			Next i
			PubliSVCount = 3
		End If
		If Err.Number = 0 Then StartJob(1, Port) Else PubliSVCount = 0
		If Err.Number <> 0 Then MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "RENVETO12")
	End Sub

	Private Sub Clear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Clear.Click
		If MsgBox(TL(Taal, 58), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
		PubliSVCount = 0
		AllSVs(True)
		StartJob(1, 17)
	End Sub

	''' <summary>
	''' A right click on Clear shows the Init button, which the designer hides.
	''' </summary>
	Private Sub Clear_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Clear.MouseDown
		If eventArgs.Button = System.Windows.Forms.MouseButtons.Right Then Init.Visible = True
	End Sub

	''' <summary>
	''' Gives the module the address 81/1 it starts with (text 97) and then clears every other SV as
	''' Clear does. The answer to the write of SV 1 or 2 puts the module's new value into txtSV(1)
	''' or txtSV(2) (ShowSV), so the requests after it go to its new address, in either order.
	''' </summary>
	Private Sub Init_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Init.Click
		If MsgBox(TL(Taal, 59), MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation) <> MsgBoxResult.Yes Then Exit Sub
		JobSV(0) = 2
		JobValue(0) = 1
		JobSV(1) = 1
		JobValue(1) = 81
		PubliSVCount = 2
		AllSVs(True)
		StartJob(1, 17)
	End Sub

	''' <summary>
	''' Adds every SV of the module to the job with the value of its box, or 0 when Zero: all but
	''' the address SVs 1 and 2 (SingleWrite_0 writes those) and 99 and 100, whose boxes hold the
	''' new address.
	''' </summary>
	Private Sub AllSVs(ByVal Zero As Boolean)
		Dim SV As Short
		For SV = 0 To 177
			Select Case SV
				Case 1, 2, 99, 100
				Case Else
					JobSV(PubliSVCount) = SV
					If Zero Then JobValue(PubliSVCount) = 0 Else JobValue(PubliSVCount) = CByte(txtSV(SV).Text)
					PubliSVCount = PubliSVCount + 1
			End Select
		Next SV
	End Sub

	Private Sub StartJob(ByVal Command As Byte, ByVal Port As Short)
		If Not LBversion_0.Visible Then
			PubliSVCount = 0
			Counter = 10000
			CounterCheck()
			Exit Sub
		End If
		Timer2.Enabled = False
		Timer4.Enabled = False
		JobCmd = Command
		JobPort = Port
		JobIndex = 0
		ButtomSecurity(False)
		SendJob()
	End Sub

	''' <summary>
	''' Sends the request for entry JobIndex and gives its answer Timer2's interval to come.
	''' </summary>
	Private Sub SendJob()
		PubliSV = JobSV(JobIndex)
		destl = CByte(txtSV(1).Text)
		Data5 = CByte(txtSV(2).Text)
		cmd = JobCmd
		Data2 = PubliSV
		If JobCmd = 1 Then Data4 = JobValue(JobIndex) Else Data4 = 0
		Data6 = 0
		Data7 = 0
		Data8 = 0
		Loconet_Send_E5()
		Timer2.Enabled = True
	End Sub

	''' <summary>
	''' Timer4 (150 ms, 700 ms for the 19200 Intellibox) paces the job's requests.
	''' </summary>
	Private Sub Timer4_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer4.Tick
		Timer4.Enabled = False
		SendJob()
	End Sub

	''' <summary>
	''' The module did not answer in time: the job stops and text 83 says so.
	''' </summary>
	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
		StopJob()
		MsgBox(TL(Taal, 83), MsgBoxStyle.Exclamation)
	End Sub

	Private Sub StopJob()
		Timer2.Enabled = False
		Timer4.Enabled = False
		PubliSVCount = 0
		ButtomSecurity(True)
	End Sub

	''' <summary>
	''' A module's answer: D2 the SV, D3 its version, D5-D7 the values of SV, SV+1 and SV+2 (bit 7
	''' of each back from PXCT1/PXCT2). An answer to FrmList's broadcast read (destination 0) adds
	''' the module's line "address sub-address version" to the list; an answer to the job's request
	''' fills the SV boxes, painted in FrmAbout's colours: read (BackgroundColor 2, text 64), written
	''' correct (3, text 65) or, when the module holds another value than the one written, wrong (5,
	''' text 66).
	''' </summary>
	Sub Answer_SV(ByRef Message() As Byte)
		Dim SV As Short
		Dim Version As Byte
		Dim Value(2) As Byte
		Dim i As Short
		SV = Message(7) Or ((Message(5) And 2) * 64)
		Version = Message(8) Or ((Message(5) And 4) * 32)
		Value(0) = Message(11) Or ((Message(10) And 1) * 128)
		Value(1) = Message(12) Or ((Message(10) And 2) * 64)
		Value(2) = Message(13) Or ((Message(10) And 4) * 32)
		If destl = 0 Then
			If frmList_open Then FrmList.List.Items.Add(VB.Format(Value(1), "000") & " " & VB.Format(Value(2), "000") & " " & VB.Format(Version, "000"))
			Exit Sub
		End If
		If JobIndex >= PubliSVCount Or SV <> PubliSV Or Message(6) <> JobCmd Then Exit Sub
		Timer2.Enabled = False
		PicVer.Text = CStr(Version)
		If JobCmd = 2 Then
			If SV = 0 Then ModuleType(Version, Value(0))
			BackgroundColor = 2
			For i = 0 To 2
				Select Case SV + i
					Case 1, 2, 99, 100, Is > 177
					Case Else
						ShowSV(SV + i, Value(i))
				End Select
			Next i
		Else
			If Value(0) = JobValue(JobIndex) Then BackgroundColor = 3 Else BackgroundColor = 5
			ShowSV(SV, Value(0))
		End If
		BackgroundColor = 0
		JobIndex = JobIndex + 1
		If JobIndex < PubliSVCount Then
			Timer4.Enabled = True
		Else
			StopJob()
			If JobPort = 17 Then ShowModule() Else If JobPort > 0 Then ShowPort(JobPort)
		End If
	End Sub

	''' <summary>
	''' Puts a value into SV box SV. TxtSV_TextChanged paints it by BackgroundColor; it is called
	''' directly when the text stays the same, since that raises no TextChanged.
	''' </summary>
	Private Sub ShowSV(ByVal SV As Short, ByVal Value As Byte)
		If txtSV(SV).Text = CStr(Value) Then
			TxtSV_TextChanged(txtSV(SV), New System.EventArgs())
		Else
			txtSV(SV).Text = CStr(Value)
		End If
	End Sub

	''' <summary>
	''' Lays the ports out for the module that answered SV 0: booster firmware below 10, servo
	''' firmware 100 to 107 or servo mode in bit 3 of SV 0, LocoIO otherwise (FrmPrint's bands).
	''' </summary>
	Private Sub ModuleType(ByVal Version As Byte, ByVal SV0 As Byte)
		Calculation = False
		If Version > 0 And Version < 10 Then
			If Booster.CheckState = System.Windows.Forms.CheckState.Unchecked Then LocoIO_Booster()
		ElseIf (Version >= 100 And Version <= 107) Or (SV0 And 8) = 8 Then
			If Servo.CheckState = System.Windows.Forms.CheckState.Unchecked Then LocoIO_Servo()
		ElseIf Booster.CheckState = System.Windows.Forms.CheckState.Checked Or Servo.CheckState = System.Windows.Forms.CheckState.Checked Then
			LocoIO_Normal()
		End If
		' LocoRCD2 (from 210 on, CalculateSVs' TrainInf and RCDbox band) has the RCD panels.
		LocoRCD(Version >= 210)
		Calculation = True
	End Sub

	''' <summary>
	''' Shows what the module's SVs say: the blink rate in the high nibble of SV 0, every port, and
	''' the extra opcodes of each port; the bars of the blink rate, the block-off delay (SV 126) and
	''' the servos start from what they show.
	''' </summary>
	Private Sub ShowModule()
		Dim Port As Short
		Calculation = False
		BlinkRate.Text = CStr(CLng(txtSV(0).Text) \ 16)
		ShowBar(VScroll1, CLng(BlinkRate.Text))
		ShowBar(VScroll5, CLng(txtSV(126).Text))
		Calculation = True
		For Port = 1 To 16
			ShowPort(Port)
			Calculate_Addres2(Port * 3 + 48)
			Calculate_Addres3(Port * 3 + 125)
		Next Port
		For Port = 5 To 12
			ShowBar(VScroll2(Port), CLng(txtSV(Port * 3 + 86).Text))
			ShowBar(VScroll3(Port), CLng(txtSV(Port * 3 + 87).Text))
			ShowBar(VScroll4(Port), CLng(txtSV(Port * 3 + 88).Text))
		Next Port
	End Sub

	''' <summary>
	''' Shows port Port's function, address and options from its three SVs, the inverse of
	''' CalculateSVs and the address coding: SV+1 holds the low seven bits of the address, the low
	''' nibble of SV+2 the next four. Functions that report a feedback address (ToolTipText's A/I)
	''' and push buttons with a fixed code keep the address's lowest bit in bit 5 of SV+2; the
	''' output functions use bit 5 (and 55 bit 4) to tell their paired functions apart. A first SV
	''' that CalculateSVs never writes leaves the function radio as it is.
	''' </summary>
	Private Sub ShowPort(ByVal Port As Short)
		Dim Mode As Short = CShort(txtSV(Port * 3).Text)
		Dim High As Short = CShort(txtSV(Port * 3 + 2).Text)
		Dim Addr As Short = (High And 15) * 128 + (CShort(txtSV(Port * 3 + 1).Text) And 127)
		Dim Index As Short = -1
		Select Case Mode
			Case 27, 31
				Index = 0
			Case 91, 95
				Index = 1
			Case 7, 15
				Index = 2
			Case 39, 47, 44, 45, 46
				Index = 3
			Case 103, 111
				Index = 4
			Case 192, 208, 224
				Index = 5
			Case 129, 145, 161, 177
				If (High And &H20) = 0 Then Index = 6 Else Index = 8
			Case 128, 130, 144, 160, 176, 194
				If (High And &H20) = 0 Then Index = 7 Else Index = 9
			Case 136
				If (High And &H20) = 0 Then Index = 11 Else Index = 10
			Case 140
				If (High And &H20) = 0 Then Index = 13 Else Index = 12
			Case 23
				Index = 14
			Case 55
				If (High And &H10) = 0 Then Index = 16 Else Index = 15
			Case 0
				Index = 17
			Case 63
				Index = 18
		End Select
		Select Case Mode
			Case 27, 31, 91, 95, 192, 208, 224
				Addr = Addr * 2 + (High And &H20) \ &H20
			Case 39, 47, 103, 111
				If PushButtonCode_0.Checked Then Addr = Addr * 2 + (High And &H20) \ &H20
		End Select
		Calculation = False
		' Only the even ports have radio 18 (Loadsense).
		If Index >= 0 And Index <= UBound(PortOptions(Port)) Then PortOptions(Port)(Index).Checked = True
		Addres1(Port).Text = CStr(Addr + 1)
		Addres1(Port).Enabled = Index < 17
		Feedback(Port).Visible = Index >= 0 And Index <= 4 Or Index >= 14 And Index <= 16
		BlockDelay(Port).Enabled = Index = 0 Or Index = 1
		BlockDelay(Port).Checked = Mode = 27 Or Mode = 91
		PulsCode(Port).Enabled = Index >= 2 And Index <= 4
		PulsCode(Port).Checked = Mode = 7 Or Mode = 39 Or Mode = 103
		Blink(Port).Enabled = Index >= 5 And Index <= 9
		Blink(Port).Checked = Index >= 5 And Index <= 9 And (Mode And 16) = 16
		Multi(Port).Enabled = Index >= 6 And Index <= 9
		Multi(Port).Checked = Index >= 6 And Index <= 9 And (Mode And 32) = 32
		' LocoView (224) is function 5 with bit 5 set; CalculateSVs offers the box with 0, 153 and 154.
		If Port = 1 Or Port = 5 Or Port = 9 Or Port = 13 Then
			BlockDisplay(Port).Enabled = Index = 5 And (PicVer.Text = 0 Or PicVer.Text = 153 Or PicVer.Text = 154)
			BlockDisplay(Port).Checked = Mode = 224
		End If
		Calculation = True
		ToolTipText(Port)
		Output_Testbutton2(Port)
		If Servo.Checked And Port >= 5 And Port <= 12 Then TestButtonCheck(Port)
	End Sub
End Class
