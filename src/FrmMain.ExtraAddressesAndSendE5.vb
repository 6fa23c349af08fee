' Keeps the second and third rows of address editors in step with their raw byte text boxes, and
' sends an E5 message built from shared fields. Each Calculate routine reads a group of three
' txtSV boxes starting at SV and rebuilds an 11-bit address from them. It then sets the matching
' Addres box, radio buttons and validity colours, holding the Calculation flag False while it
' works. Loconet_Send_E5 takes destl, cmd and Data2 to Data8, moves the top bit of each data byte
' into pxct1 or pxct2, and writes the bytes through SendChar, ending with a checksum.
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' SV indexes the first box of a group, and Index = (SV - 48) \ 3 maps groups starting at 48,
	''' 51 and 54 to rows 0, 1 and 2; the group's Option17 and Option18 buttons sit at SV - 51 to SV
	''' - 49.
	''' </summary>
	Private Sub Calculate_Addres2(ByRef SV As Byte)
		Dim Addr As Short


		Calculation = False
		
		Dim Index As Short = (SV - 48) \ 3

		' The address is (third box And 15) * 128 + (second box And 127), shown plus one. For
		' example, 17 and 5 give 1 * 128 + 5 = 133, displayed as 134. The result stays within 0 to
		' 2047, so it fits a Short.
		Addr = CShort(txtSV(SV + 2).Text) And 15
		Addr = Addr * 128
		Addr = Addr + (CLng(txtSV(SV + 1).Text) And 127)
		
		Addres2(Index).Text = Addr + 1
		
		' Only 176 and 177 enable the address box; those two values and all other values each
		' check their own one of three radio buttons.
		If CDbl(txtSV(SV).Text) = 176 Then
			Addres2(Index).Enabled = True
			Addres2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			Option17(SV - 50).Checked = True
		ElseIf CDbl(txtSV(SV).Text) = 177 Then 
			Addres2(Index).Enabled = True
			Addres2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			Option17(SV - 49).Checked = True
		Else 
			Addres2(Index).Enabled = False
			Addres2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0E0)
			Option17(SV - 51).Checked = True
		End If
		
		' Colours are applied in sequence and later tests overwrite the label colour, so the last
		' failing test decides it. FromOle reads the value as blue-green-red, so &HC0FFC0 is light
		' green (valid) and &HC0C0FF is light red (out of range).
		If CDbl(txtSV(SV).Text) = 0 Or CDbl(txtSV(SV).Text) = 176 Or CDbl(txtSV(SV).Text) = 177 Then 
			txtSV(SV).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
			LabelSimple2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
		Else 
			txtSV(SV).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
			LabelSimple2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
		End If
		
		If CDbl(txtSV(SV + 1).Text) > 127 Then 
			txtSV(SV + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
			LabelSimple2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
		Else 
			txtSV(SV + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
		End If
		
		' A first byte below 128 paints the two following boxes and the label light blue,
		' overriding earlier colours. Otherwise the third box is valid only in 16 to 31 or 48 to
		' 63. For example, 20 And &H30 = &H10 picks the first Option18 button, while 50 gives &H30
		' and picks the second.
		If CDbl(txtSV(SV).Text) < 128 Then 
			txtSV(SV + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0C0)
			txtSV(SV + 2).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0C0)
			LabelSimple2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0C0)
		ElseIf CDbl(txtSV(SV + 2).Text) > 63 Or CDbl(txtSV(SV + 2).Text) < 16 Or (CDbl(txtSV(SV + 2).Text) > 31 And CDbl(txtSV(SV + 2).Text) < 48) Then 
			txtSV(SV + 2).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
			LabelSimple2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
		Else 
			txtSV(SV + 2).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
			If (CLng(txtSV(SV + 2).Text) And &H30) = &H10 Then 
				Option18(SV - 51).Checked = True
			Else 
				Option18(SV - 50).Checked = True
			End If
		End If
		' Calculation stays False for the whole update and is set True only here.
		Calculation = True
	End Sub
	
	''' <summary>
	''' Same steps as Calculate_Addres2 for the third row: groups start at 125, 128 and so on,
	''' giving Index = (SV - 125) \ 3, and Option19/Option20 use SV - 128 to SV - 126.
	''' </summary>
	Private Sub Calculate_Addres3(ByRef SV As Byte)
		Dim Addr As Short
		
		Calculation = False
		
		Dim Index As Short = (SV - 125) \ 3

		Addr = CShort(txtSV(SV + 2).Text) And 15
		Addr = Addr * 128
		Addr = Addr + (CLng(txtSV(SV + 1).Text) And 127)
		
		Addres3(Index).Text = Addr + 1
		
		If CDbl(txtSV(SV).Text) = 176 Then 
			Addres3(Index).Enabled = True
			Addres3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			Option19(SV - 127).Checked = True
		ElseIf CDbl(txtSV(SV).Text) = 177 Then 
			Addres3(Index).Enabled = True
			Addres3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			Option19(SV - 126).Checked = True
		Else 
			Addres3(Index).Enabled = False
			Addres3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0E0)
			Option19(SV - 128).Checked = True
		End If
		
		If CDbl(txtSV(SV).Text) = 0 Or CDbl(txtSV(SV).Text) = 176 Or CDbl(txtSV(SV).Text) = 177 Then 
			txtSV(SV).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
			LabelSimple3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
		Else 
			txtSV(SV).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
			LabelSimple3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
		End If
		
		If CDbl(txtSV(SV + 1).Text) > 127 Then 
			txtSV(SV + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
			LabelSimple3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
		Else 
			txtSV(SV + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
		End If
		
		If CDbl(txtSV(SV).Text) < 128 Then 
			txtSV(SV + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0C0)
			txtSV(SV + 2).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0C0)
			LabelSimple3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0C0)
		ElseIf CDbl(txtSV(SV + 2).Text) > 63 Or CDbl(txtSV(SV + 2).Text) < 16 Or (CDbl(txtSV(SV + 2).Text) > 31 And CDbl(txtSV(SV + 2).Text) < 48) Then 
			txtSV(SV + 2).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
			LabelSimple3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
		Else 
			txtSV(SV + 2).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
			If (CLng(txtSV(SV + 2).Text) And &H30) = &H10 Then 
				Option20(SV - 128).Checked = True
			Else 
				Option20(SV - 127).Checked = True
			End If
		End If
		Calculation = True
	End Sub
	
    ' destl sr-daddr  Specifies the least significant seven bits of the address of the intended receiver.
    ' srcl sr-saddr   Specifies the least significant seven bits of the address of the sending device.
    ' desth sd-daddr  Specifies the most significant three bits of the address of the intended receiver.
    ' pxct1 I7 I6 I5 I4 D7 D6 D5 D4
    '               Specifies the most significant bits of the first four "data" bytes (indicated by a high bit on the element).
    ' cmd sr-ldcmd  Specifies the particular long message to be sent.
    ' data1–data4
    ' pxct2 I11 I10 I9 I8 D11 D10 D9 D8
    '               Specifies the most significant bits of the two "data" bytes (indicated by a high bit on the element).
    Public Sub Loconet_Send_E5()
        Dim Data As Byte
        ' The source byte is fixed at 80, and desth becomes 111 only when destl is also 80,
        ' otherwise 1. Data3 is zeroed here, so its high-bit test below never adds &H4.
        srcl = 80
        pxct1 = 0
        pxct2 = 0

        If destl = 80 Then
            desth = 111
        Else
            desth = 1
        End If

        Data3 = 0

        ' With Resume Next, a failing statement is skipped and the run continues.
        On Error Resume Next

        ' When frmLocoBuffer_open is set or LBversion_0 is hidden, a two-byte &H81 message goes
        ' out first, its second byte &H7E being the ones' complement. A 500 ms pause then blocks
        ' the calling thread.
        If frmLocoBuffer_open Or LBversion_0.Visible = False Then

            Counter = 0
            Data = &H81
            SendChar(Data)
            Data = &H7E
            SendChar(Data)
            ' In service mode DebugTest is raised before CounterCheck runs.
            If ServiceMode = True Then DebugTest = True
            CounterCheck()
            System.Threading.Thread.Sleep(500)
        End If

        ' Each data byte must go out with bit 7 clear, so a set bit 7 is removed and recorded
        ' instead. Data2 to Data4 use pxct1 bits &H2 to &H8, and Data5 to Data8 use pxct2 bits &H1
        ' to &H8. For example, Data2 = &H85 is sent as &H05 with pxct1 = &H2.
        If (Data2 And &H80) <> 0 Then
            Data2 = Data2 And &H7F
            pxct1 = pxct1 + &H2
        End If

        If (Data3 And &H80) <> 0 Then
            Data3 = Data3 And &H7F
            pxct1 = pxct1 + &H4
        End If

        If (Data4 And &H80) <> 0 Then
            Data4 = Data4 And &H7F
            pxct1 = pxct1 + &H8
        End If

        If (Data5 And &H80) <> 0 Then
            Data5 = Data5 And &H7F
            pxct2 = pxct2 + &H1
        End If

        If (Data6 And &H80) <> 0 Then
            Data6 = Data6 And &H7F
            pxct2 = pxct2 + &H2
        End If

        If (Data7 And &H80) <> 0 Then
            Data7 = Data7 And &H7F
            pxct2 = pxct2 + &H4
        End If

        If (Data8 And &H80) <> 0 Then
            Data8 = Data8 And &H7F
            pxct2 = pxct2 + &H8
        End If

        On Error Resume Next

        ' Opcode &HE5 and length &H10 are followed by thirteen body bytes and the checksum,
        ' sixteen bytes in all, which matches the length byte.
        If LBversion_0.Visible Then
            Counter = 0
            Data = &HE5
            SendChar(Data)

            Data = &H10

            SendChar(Data)

            SendChar(srcl)
            SendChar(destl)

            SendChar(desth)
            SendChar(pxct1)
            SendChar(cmd)
            SendChar(Data2)
            SendChar(Data3)
            SendChar(Data4)
            SendChar(pxct2)
            SendChar(Data5)
            SendChar(Data6)
            SendChar(Data7)
            SendChar(Data8)

            ' &HF5 equals &HE5 Xor &H10, folding in the first two bytes; sending Not CheckByte
            ' makes the Xor of all sixteen bytes &HFF.
            CheckByte = &HF5 Xor srcl Xor destl Xor desth Xor pxct1 Xor cmd Xor Data2 Xor Data3 Xor Data4 Xor pxct2 Xor Data5 Xor Data6 Xor Data7 Xor Data8
            Data = Not CheckByte
            SendChar(Data)
            If ServiceMode = True Then DebugTest = True
            CounterCheck()
        Else
            ' When LBversion_0 is hidden nothing is sent, and CounterCheck runs with Counter at
            ' 10000 rather than 0.
            Counter = 10000
            CounterCheck()
        End If

        ' Err still holds the last error raised under Resume Next, so one RENVETO10 dialog reports
        ' any failure in the routine.
        If Err.Number <> 0 Then MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "RENVETO10")

    End Sub
	
End Class
