Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	Private Sub MnuMultiport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMultiport.Click
		' The designer keeps the panel beside the window; it covers the ports like the Central panel.
		frmMultiport.Location = frmPort(1).Location
		frmMultiport.Visible = True
		frmMultiport.BringToFront()
	End Sub

	''' <summary>
	''' Asks the module in txtSV(1), sub-address txtSV(2), for the states of its 16 ports (cmd 3).
	''' </summary>
	Private Sub MPread_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MPread.Click
		destl = CByte(txtSV(1).Text) : cmd = 3
		Data2 = 0 : Data4 = 0 : Data5 = CByte(txtSV(2).Text) : Data6 = 0 : Data7 = 0 : Data8 = 0
		Loconet_Send_E5()
	End Sub

	''' <summary>
	''' Sets the ports chosen by the mask to the data bits (cmd 4): D2 / D4 the mask of ports 1-8 /
	''' 9-16, D6 / D7 their data, D5 the sub-address.
	''' </summary>
	Private Sub MPwrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MPwrite.Click
		destl = CByte(txtSV(1).Text) : cmd = 4
		Data2 = CByte("&H" & Mask(3).Text) : Data4 = CByte("&H" & Mask(2).Text) : Data5 = CByte(txtSV(2).Text)
		Data6 = CByte("&H" & Data(3).Text) : Data7 = CByte("&H" & Data(2).Text) : Data8 = 0
		Loconet_Send_E5()
	End Sub

	''' <summary>
	''' The mask or data box of port N sets or clears bit N-1 of the value written, shown in hex:
	''' ports 9-16 in Mask(2) / Data(2), ports 1-8 in Mask(3) / Data(3). Box 0 (1->16) sets or
	''' clears all 16 boxes of its row.
	''' </summary>
	Private Sub MPck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MPckMask_0.CheckStateChanged, MPckMask_1.CheckStateChanged, MPckMask_2.CheckStateChanged, MPckMask_3.CheckStateChanged, MPckMask_4.CheckStateChanged, MPckMask_5.CheckStateChanged, MPckMask_6.CheckStateChanged, MPckMask_7.CheckStateChanged, MPckMask_8.CheckStateChanged, MPckMask_9.CheckStateChanged, MPckMask_10.CheckStateChanged, MPckMask_11.CheckStateChanged, MPckMask_12.CheckStateChanged, MPckMask_13.CheckStateChanged, MPckMask_14.CheckStateChanged, MPckMask_15.CheckStateChanged, MPckMask_16.CheckStateChanged, MPckData_0.CheckStateChanged, MPckData_1.CheckStateChanged, MPckData_2.CheckStateChanged, MPckData_3.CheckStateChanged, MPckData_4.CheckStateChanged, MPckData_5.CheckStateChanged, MPckData_6.CheckStateChanged, MPckData_7.CheckStateChanged, MPckData_8.CheckStateChanged, MPckData_9.CheckStateChanged, MPckData_10.CheckStateChanged, MPckData_11.CheckStateChanged, MPckData_12.CheckStateChanged, MPckData_13.CheckStateChanged, MPckData_14.CheckStateChanged, MPckData_15.CheckStateChanged, MPckData_16.CheckStateChanged
		Dim Name As String = CType(eventSender, System.Windows.Forms.Control).Name
		Dim Index As Short = ControlIndex(eventSender)
		Dim Ck() As System.Windows.Forms.CheckBox = If(VB.Left(Name, 8) = "MPckMask", MPckMask, MPckData)
		Dim Box() As System.Windows.Forms.TextBox = If(VB.Left(Name, 8) = "MPckMask", Mask, Data)
		Dim Value As Integer
		Dim i As Short
		If Not Calculation Then Exit Sub
		If Index = 0 Then
			Calculation = False
			For i = 1 To 16
				Ck(i).CheckState = Ck(0).CheckState
			Next i
			Calculation = True
		End If
		For i = 1 To 16
			If Ck(i).Checked Then Value = Value Or (1 << (i - 1))
		Next i
		Box(2).Text = Hex(Value \ 256)
		Box(3).Text = Hex(Value And 255)
	End Sub

	''' <summary>
	''' A multiport answer (cmd 3 or 4) carries the states of ports 1-8 in D5 and of ports 9-16 in
	''' D6, bit 7 of each in PXCT2. Each port shows 0 or 1 in MPdata and its data box, all 16 in hex
	''' in Data(0) (ports 9-16) and Data(1) (ports 1-8). The port's mode SV (bit 7 set for an
	''' output) picks its Input or Output button and its bit in Mask(0) / Mask(1).
	''' </summary>
	Sub Answer_Multiport(ByRef Message() As Byte)
		Dim State As Integer = (Message(11) Or (Message(10) And 1) * 128) Or (Message(12) Or (Message(10) And 2) * 64) * 256
		Dim Outputs As Integer
		Dim i As Short
		For i = 1 To 16
			MPdata(i).Text = CStr((State >> (i - 1)) And 1)
			MPckData(i).CheckState = CType((State >> (i - 1)) And 1, System.Windows.Forms.CheckState)
			If CLng(txtSV(i * 3).Text) And 128 Then Outputs = Outputs Or (1 << (i - 1))
			CType(frmMultiport.Controls.Find("MP" & i & "_" & ((Outputs >> (i - 1)) And 1), True)(0), System.Windows.Forms.RadioButton).Checked = True
		Next i
		Data(0).Text = Hex(State \ 256)
		Data(1).Text = Hex(State And 255)
		Mask(0).Text = Hex(Outputs \ 256)
		Mask(1).Text = Hex(Outputs And 255)
	End Sub
End Class
