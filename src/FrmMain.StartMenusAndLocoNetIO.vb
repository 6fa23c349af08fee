Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Bytes of the LocoNet message being gathered in RxBytes, the length it must reach (0 while
	''' only the opcode of a variable-length message is known), and whether the interface has just
	''' answered its status request 81 7E, so that a lone data byte next is its version.
	''' </summary>
	Dim RxCount As Integer
	Dim RxLength As Integer
	Dim InterfaceAnswer As Boolean

	Private Sub FrmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Language()
		SetLabel1Array()
		SetLabel2Array()
		SetLabelSimple1Array()
		SetLabelSimple2Array()
		SetLabelSimple3Array()
		SetRCD2Array()
		SetfrmPortArray()
		SetFeedbackArray()
		SetExtra1AArray()
		SetExtra1BArray()
		SetExtra2AArray()
		SetAddres1Array()
		SetAddres2Array()
		SetAddres3Array()
		SetBlinkArray()
		SetBlockDelayArray()
		SetBlockDisplayArray()
		SetDIRArray()
		SetTrainInfArray()
		SetSingleReadArray()
		SetSingleWriteArray()
		SetMultiArray()
		SetRCDboxArray()
		SetPulsCodeArray()
		SetTestbutton2Array()
		SetOption1Array()
		SetOption2Array()
		SetOption3Array()
		SetOption4Array()
		SetOption5Array()
		SetOption6Array()
		SetOption7Array()
		SetOption8Array()
		SetOption9Array()
		SetOption10Array()
		SetOption11Array()
		SetOption12Array()
		SetOption13Array()
		SetOption14Array()
		SetOption15Array()
		SetOption16Array()
		SetOption17Array()
		SetOption18Array()
		SetOption19Array()
		SetOption20Array()
		SettxtSVArray()
		SetTrainAdresArray()
		SetMaskArray()
		SetMPdataArray()
		SetDataArray()
		SetMPckDataArray()
		SetMPckMaskArray()
		SetTestbuttonArray()
		SetVScroll2Array()
		SetVScroll3Array()
		SetVScroll4Array()
		SetSlotOnDisplayArray()
		SetSlotActivityArray()
		SetTrainNummerArray()
		SetTakeTrainNrArray()
		SetClearTrainNrArray()
		SetSlotSelectArray()
		PicVer.Text = "0"
		' Windows' first port; Mono starts with /dev/ttyS0, from which FrmProperties reads no number.
		SerialPort1.PortName = "COM1"
		Language_Main()
		LocoIO_Normal()
		HDLversie.Text = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString(3)
		Calculation = True
	End Sub

	Private Sub FrmMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		CloseCom()
		End
	End Sub

	Private Sub MnuComm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuComm.Click
		FrmProperties.ShowDialog()
	End Sub

	Private Sub MnuDebug_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDebug.Click
		FrmDebug.Show()
	End Sub

	Private Sub MnuList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuList.Click
		FrmList.Show()
	End Sub

	Private Sub MnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
		FrmAbout.ShowDialog()
	End Sub

	Private Sub MnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
		Me.Close()
	End Sub

	Private Sub LBversion_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LBversion_1.DoubleClick
		FrmLocoBuffer.Show()
	End Sub

	''' <summary>
	''' GO (GPcmd_1, GPcmd_3) switches the track power on, STOP (GPcmd_0, GPcmd_2) off.
	''' </summary>
	Private Sub GPcmd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GPcmd_0.Click, GPcmd_1.Click, GPcmd_2.Click, GPcmd_3.Click
		If ControlIndex(eventSender) Mod 2 = 1 Then GPON() Else GPOFF()
	End Sub

	Public Sub GPON()
		Send_Loconet(&H83)
	End Sub

	Public Sub GPOFF()
		Send_Loconet(&H82)
	End Sub

	Public Sub GPIDLE()
		Send_Loconet(&H85)
	End Sub

	''' <summary>
	''' The number after the last "_" of the control's name, e.g. "SlotSelect_12" gives 12.
	''' </summary>
	Private Function ControlIndex(ByVal eventSender As System.Object) As Short
		Dim Name As String = CType(eventSender, System.Windows.Forms.Control).Name
		ControlIndex = CShort(VB.Mid(Name, InStrRev(Name, "_") + 1))
	End Function

	''' <summary>
	''' Sends one LocoNet message: the bytes given, then the check byte that makes the XOR of all
	''' of them FF (as Send_D4 does).
	''' </summary>
	Private Sub Send_Loconet(ByVal ParamArray Bytes() As Byte)
		Dim i As Short
		If LBversion_0.Visible = True Then
			Counter = 0
			CheckByte = 0
			For i = 0 To UBound(Bytes)
				SendChar(Bytes(i))
				CheckByte = CheckByte Xor Bytes(i)
			Next i
			SendChar(Not CheckByte)
		Else
			Counter = 10000
		End If
		CounterCheck()
	End Sub

	''' <summary>
	''' Opens SerialPort1 on "COM" &amp; ComPortNr at the speed ComPortSettings gives: 0 is 19200,
	''' 2 is 57600, any other keeps the combo's value already in ComSettings.
	''' </summary>
	Public Sub Set_Comm_Port()
		CloseCom()
		Select Case ComPortSettings
			Case 0
				ComSettings = "19200"
			Case 2
				ComSettings = "57600"
		End Select
		SerialPort1.PortName = "COM" & ComPortNr
		SerialPort1.BaudRate = CInt(ComSettings)
		SerialPort1.Open()
		ComOpen = True
		InterfaceComm.Text = "Com" & Str(ComPortNr) & " - " & ComSettings
	End Sub

	Public Sub CloseCom()
		If SerialPort1.IsOpen Then SerialPort1.Close()
		ComOpen = False
		LBversion_0.Visible = False
		LBversion_1.Text = TL(Taal, 89)
	End Sub

	''' <summary>
	''' Asks the interface for its status (81 7E). Its answer, taken by Dispatch once the link's
	''' timer runs, makes LBversion_0 visible, which every sender checks, and names the interface
	''' in LBversion_1; without one LBversion_1 keeps "No connection".
	''' </summary>
	Public Sub InterfaceSoort()
		LBversion_0.Visible = False
		LBversion_1.Text = TL(Taal, 89)
		If Not ComOpen Then Exit Sub
		Counter = 0
		SendChar(&H81)
		SendChar(&H7E)
	End Sub

	Public Sub StartTiming()
		RxCount = 0
		Timer3.Enabled = True
	End Sub

	Public Sub StopTiming()
		Timer3.Enabled = False
	End Sub

	''' <summary>
	''' The timer stops while a tick runs, so a message box shown by the code a message reaches lets
	''' no second tick read into the buffers the first one is using.
	''' </summary>
	Private Sub Timer3_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer3.Tick
		Timer3.Enabled = False
		ReadPort()
		Timer3.Enabled = ComOpen
	End Sub

	''' <summary>
	''' Reads what the port holds into PortBytes and gathers it into LocoNet messages. Mono never
	''' raises DataReceived, so Timer3 polls this.
	''' </summary>
	Public Sub ReadPort()
		Dim Count As Integer
		If Not ComOpen Then Exit Sub
		Try
			Do While SerialPort1.BytesToRead > 0
				Count = SerialPort1.Read(PortBytes, 0, System.Math.Min(SerialPort1.BytesToRead, SerBuffer + 1))
				Receive(PortBytes, Count)
			Loop
		Catch Ex As System.IO.IOException
			' The interface is gone: from now on the senders say it is not found.
			CloseCom()
		End Try
	End Sub

	''' <summary>
	''' An opcode (bit 7 set) starts a message; its bits 5-6 give the length 2, 4 or 6, or the count
	''' byte after it does. A message cut off by the next opcode counts as a break, one whose bytes
	''' do not XOR to FF as a bad frame; whole good messages go to Dispatch. A lone data byte right
	''' after the interface's status answer is the interface's version.
	''' </summary>
	Public Sub Receive(ByRef Bytes() As Byte, ByVal Count As Integer)
		Dim i As Integer
		Dim j As Integer
		Dim Check As Byte
		Dim Message() As Byte
		For i = 0 To Count - 1
			If Bytes(i) >= &H80 Then
				If RxCount > 0 Then BreakCounter = BreakCounter + 1
				RxCount = 0
				RxLength = ((Bytes(i) And &H60) \ &H20) * 2 + 2
				If RxLength = 8 Then RxLength = 0
			ElseIf RxCount = 0 Then
				If InterfaceAnswer Then
					LBV = Bytes(i)
					LBversion_1.Text = LBversion_1.Text & " " & LBV
					InterfaceAnswer = False
				End If
				Continue For
			End If
			RxBytes(RxCount) = Bytes(i)
			RxCount = RxCount + 1
			If RxLength = 0 And RxCount = 2 Then RxLength = RxBytes(1)
			If RxCount = 2 And RxLength < 2 Then
				BadFrameCounter = BadFrameCounter + 1
				RxCount = 0
			ElseIf RxCount >= RxLength And RxLength > 1 Then
				Check = 0
				For j = 0 To RxLength - 1
					Check = Check Xor RxBytes(j)
				Next j
				If Check = &HFF Then
					ReDim Message(RxLength - 1)
					System.Array.Copy(RxBytes, Message, RxLength)
					Dispatch(Message)
				Else
					BadFrameCounter = BadFrameCounter + 1
				End If
				RxCount = 0
			End If
		Next i
		If frmLocoBuffer_open Then
			FrmLocoBuffer.Label10.Text = CStr(LBV)
			FrmLocoBuffer.Label11.Text = CStr(BadFrameCounter)
			FrmLocoBuffer.Label12.Text = CStr(BreakCounter)
		End If
	End Sub

	''' <summary>
	''' Shows a message in the monitor and hands it to the code for its opcode. OPC_PEER_XFER
	''' messages to the PC (destination 80) from the command station (source 0) go to
	''' Answer_Central, multiport answers (command 3 or 4) to Answer_Multiport, the rest to
	''' Answer_SV; the PC's own messages echoed by the bus have source 80 and are only shown.
	''' </summary>
	Public Sub Dispatch(ByRef Message() As Byte)
		Dim i As Integer
		readBuffer = ""
		For i = 0 To UBound(Message)
			readBuffer = readBuffer & VB.Right("0" & Hex(Message(i)), 2) & " "
		Next i
		If frmDebug_open Then FrmDebug.txtPacket.AppendText(readBuffer & vbCrLf)
		Select Case Message(0)
			Case &H81
				InterfaceAnswer = True
				LBV = 0
				LBversion_0.Visible = True
				If Com_Interface = 3 Or Com_Interface = 4 Then LBversion_1.Text = "Intellibox" Else LBversion_1.Text = "LocoBuffer"
				BriraTraconf()
			Case &H82, &H83, &H85
				GPStatus = Message(0)
				Answer_GP()
			Case &HB1, &HB2
				Answer_Feedback(Message)
			Case &HB4
				Answer_LongAck(Message)
			Case &HE7
				Answer_Slot(Message)
			Case &HE5
				If Message(1) = &H10 And Message(3) = &H50 And Message(2) <> &H50 Then
					If Message(2) = 0 Then
						Answer_Central(Message)
					ElseIf Message(6) = 3 Or Message(6) = 4 Then
						Answer_Multiport(Message)
					Else
						Answer_SV(Message)
					End If
				End If
		End Select
	End Sub

End Class
