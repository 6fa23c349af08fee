' Loconet monitor window that sends hand-typed hex bytes and lays itself out next to the main
' form. The send button turns the debug text box into bytes, two hex digits at a time, through the
' shared fields inasc and outhex and the Asc2hex routine. Each byte goes out through FrmMain,
' followed by a closing checksum byte. The menu items forward their commands to FrmMain, and the
' frmDebug_open flag tracks whether this window is open.
Option Strict Off
Option Explicit On
Friend Class FrmDebug
	Inherits System.Windows.Forms.Form
	
	'-----------------------------------------------------
	'               Loconet Monitor
	'-----------------------------------------------------
	'Send send caractere par caractere
	Private IsInitializing As Boolean = True
	
	''' <summary>
	''' Input and output of Asc2hex; the caller sets inasc before each call and reads outhex after
	''' it.
	''' </summary>
	Private inasc As String
	Private outhex As Byte
	
	
	Private Sub CmdDebug_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDebug.Click
		Dim index As Integer
		Dim Bytes(0) As Byte
		Dim Stringbuf As String
		
		CheckByte = 0
		
		Stringbuf = txtDebug.Text
		
		If FrmMain.LBversion_0.Visible = True Then
			' Each pass reads a high digit and a low digit, so "B2" gives 11*16+2 = 178.
			For index = 1 To Len(Stringbuf) Step 2
				Counter = 0
				inasc = Mid(Stringbuf, index, 1)
				Asc2hex()
				Bytes(0) = CByte(outhex * 16)
				' With an odd-length string the last high digit is paired with an empty string,
				' which matches no Case, so outhex keeps the previous digit.
				inasc = Mid(Stringbuf, (index + 1), 1)
				Asc2hex()
				Bytes(0) = CByte(Bytes(0) + outhex)
				
				CheckByte = CheckByte Xor Bytes(0)
				
				Counter = 0
				FrmMain.SendChar(Bytes(0))
				FrmMain.CounterCheck()
			Next 
			
			Counter = 0
			' The closing byte is the inverse of the XOR of all data bytes sent.
			Bytes(0) = Not CheckByte
			
			FrmMain.SendChar(Bytes(0))
			FrmMain.CounterCheck()
		Else 
			' When LBversion_0 is hidden, nothing is sent and Counter is set to 10000 before
			' CounterCheck runs.
			Counter = 10000
			FrmMain.CounterCheck()
		End If
	End Sub
	
	
	Private Sub Asc2hex()
		' Any character outside 0-9, a-f and A-F leaves outhex unchanged.
		Select Case inasc
			Case "0"
				outhex = 0
			Case "1"
				outhex = 1
			Case "2"
				outhex = 2
			Case "3"
				outhex = 3
			Case "4"
				outhex = 4
			Case "5"
				outhex = 5
			Case "6"
				outhex = 6
			Case "7"
				outhex = 7
			Case "8"
				outhex = 8
			Case "9"
				outhex = 9
			Case "a", "A"
				outhex = 10
			Case "b", "B"
				outhex = 11
			Case "c", "C"
				outhex = 12
			Case "d", "D"
				outhex = 13
			Case "e", "E"
				outhex = 14
			Case "f", "F"
				outhex = 15
		End Select
	End Sub
	
	
	Private Sub FrmDebug_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		frmDebug_open = True
		
		Language_Debug()
		
		' On screens narrower than 833 the list form is closed and this form sits below FrmMain;
		' otherwise it sits beside it.
		If (Screen.PrimaryScreen.Bounds.Width() < 833) Then
			If frmList_open Then
				frmList_open = False
				FrmList.Close()
			End If
			
			Me.Left = 6
			Me.Top = FrmMain.Height
			Me.Height = (Screen.PrimaryScreen.Bounds.Height() - Me.Top) - 30
		Else
			Me.Top = FrmMain.Top - 4
			Me.Height = (FrmMain.Height + 8)
			If (frmList_open) And (Screen.PrimaryScreen.Bounds.Width() <= 1280) Then
				frmList_open = False
				FrmList.Close()
				Me.Left = FrmMain.Left + FrmMain.Width + 6
			ElseIf frmList_open Then 
				Me.Left = FrmMain.Left + FrmMain.Width + FrmList.Width + 12
			Else
				Me.Left = FrmMain.Left + FrmMain.Width + 6
			End If
		End If
		
		' Stretches the form to 6 pixels from the screen's right edge.
		Me.Width = Screen.PrimaryScreen.Bounds.Width() - Me.Left - 6
		txtPacket.Text = ""
	End Sub
	
	
	Private Sub FrmDebug_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
		
		' Skips layout until the form has finished initializing.
		If IsInitializing Then Exit Sub
		
		If Me.Width < 300 Then Me.Width = 300
		txtPacket.Height = Me.Height - 110
		txtPacket.Width = Me.Width - 26
		cmdDebug.Top = Me.Height - 70
		txtDebug.Top = Me.Height - 70
		
	End Sub
	
	
	Private Sub FrmDebug_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		frmDebug_open = False
	End Sub
	
	
	Public Sub MnuClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuclear.Click
		txtPacket.Text = ""
	End Sub
	
	
	Public Sub MnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuexit.Click
		frmDebug_open = False
		Me.Close()
	End Sub
	
	
	Public Sub MnuGPIDLE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuGPIDLE.Click
		FrmMain.GPIDLE()
	End Sub
	
	
	Public Sub MnuGPOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuGPOFF.Click
		FrmMain.GPOFF()
		
	End Sub
	
	
	Public Sub MnuGPON_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuGPON.Click
		FrmMain.GPON()
	End Sub
End Class
