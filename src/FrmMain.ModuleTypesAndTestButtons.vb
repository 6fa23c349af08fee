' Switches the form's port grid between booster, normal and servo layouts, builds per-port address
' tooltips, sends raw bytes over the serial port, and keeps test buttons and duplicate-address
' colouring consistent. Each port owns three consecutive SV cells starting at Port*3, plus a
' second triplet at Port*3+86, and most methods read those cells' text or colour to decide what to
' show. Option Strict Off lets the SV and address text be used directly as numbers. SendChar and
' CounterCheck share Counter: the first gives up after 10000 polls of ComOpen, and the second
' reports that timeout.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic


Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Mirrors the last value given to ButtomSecurity, so other code can tell whether the port
    ''' frames are currently enabled.
    ''' </summary>
    Dim SendSecurity As Boolean

    ''' <summary>
    ''' Booster layout: hides block displays 1, 5, 9 and 13, hides most Option7 buttons and the port
    ''' 5-7 delay, pulse, blink and multi controls, then gives port 6 address 2.
    ''' </summary>
    Sub LocoIO_Booster()
        Servo.CheckState = CheckState.Unchecked
        Booster.CheckState = CheckState.Checked
        frmBooster.Visible = True
        frmServo.Visible = False
        Dim a As Byte
        LocoRCD(False)
        BlockDisplay(1).Visible = False
        BlockDisplay(5).Visible = False
        BlockDisplay(9).Visible = False
        BlockDisplay(13).Visible = False
        For a = 1 To 16
            OptionVisibleTrue(a)
            Option18(a).Enabled = True
            Option5(a).Visible = False
            Option6(a).Visible = False
            PulsCode(a).Visible = True
            Blink(a).Visible = True
            Multi(a).Visible = True
        Next a
        For a = 0 To 17
            OptionEnabledTrue(a)
        Next a
        For a = 0 To 5
            Option7(a).Visible = False
        Next a
        ' Together with the loop above, hides Option7 for indices 0-5 and 8-16, so only 6 and 7 in
        ' that range are left as they were.
        For a = 8 To 16
            Option7(a).Visible = False
        Next a
        BlockDelay(5).Visible = False
        BlockDelay(6).Visible = False
        BlockDelay(7).Visible = False
        PulsCode(5).Visible = False
        PulsCode(6).Visible = False
        PulsCode(7).Visible = False
        Blink(5).Visible = False
        Blink(6).Visible = False
        Blink(7).Visible = False
        Multi(5).Visible = False
        Multi(6).Visible = False
        Multi(7).Visible = False
        Option5(0).Checked = True
        Option6(0).Checked = True
        Option7(6).Checked = True
        Option5(17).Visible = False
        Option6(17).Visible = False
        Option7(17).Visible = False
        mnuMultiport.Enabled = False
        OptionVisibleFalse(18)
        If ExtraOpcode1.CheckState = CheckState.Checked Then
            Extra1A(7).Visible = False
            Extra1B(7).Visible = True
        End If
        If ExtraOpcode2.CheckState = CheckState.Checked Then
            Extra2A(7).Visible = False
            Extra1B(7).Visible = True
        End If
        BlockDisplay(5).Visible = False
        ' Invoking the KeyUp handler directly runs the same processing as a user edit, so the new
        ' address 2 is handled like a typed value.
        Addres1(6).Text = 2
        Addres1_KeyUp(Addres1(6), New KeyEventArgs(Keys.Shift))
    End Sub
    ''' <summary>
    ''' Normal layout: restores block displays and per-port controls, resets ports 5-12 to address 1
    ''' with cleared SVs, and re-enables the multiport menu.
    ''' </summary>
    Sub LocoIO_Normal()
        Servo.CheckState = CheckState.Unchecked
        Booster.CheckState = CheckState.Unchecked
        frmServo.Visible = False
        frmBooster.Visible = False
        BlockDisplay(1).Visible = True
        BlockDisplay(5).Visible = True
        BlockDisplay(9).Visible = True
        BlockDisplay(13).Visible = True
        BlockDisplay(1).Enabled = False
        BlockDisplay(5).Enabled = False
        BlockDisplay(9).Enabled = False
        BlockDisplay(13).Enabled = False
        Dim a As Byte
        LocoRCD(False)
        For a = 5 To 12
            Blink(a).Visible = True
            Multi(a).Visible = True
            Addres1(a).BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0E0)
            Testbutton(a).Enabled = False
        Next a
        BlockDelay(5).Visible = True
        BlockDelay(6).Visible = True
        BlockDelay(7).Visible = True
        BlockDelay(5).Enabled = False
        BlockDelay(6).Enabled = False
        BlockDelay(7).Enabled = False
        PulsCode(5).Visible = True
        PulsCode(6).Visible = True
        PulsCode(7).Visible = True
        Feedback(5).Visible = False
        Feedback(6).Visible = False

        For a = 0 To 16
            OptionVisibleTrue(a)
        Next a
        For a = 1 To 16
            PulsCode(a).Visible = True
            Blink(a).Visible = True
            Multi(a).Visible = True
            SingleRead(a).Visible = True
            SingleWrite(a).Visible = True
            RCD2(a).Visible = False
        Next a
        Option5(17).Checked = True
        Option6(17).Checked = True
        Option7(17).Checked = True
        Option8(17).Checked = True
        Option9(17).Checked = True
        Option10(17).Checked = True
        Option11(17).Checked = True
        Option12(17).Checked = True
        ' SV 15-38 =0
        For a = 15 To 38
            txtSV(a).Text = 0
            txtSV(a).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
        Next a
        For a = 5 To 12
            Addres1(a).Text = 1
            Testbutton2(a).Visible = False
            LabelSimple1(a).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
        Next a
        frmLocoServo.Visible = False
        frmLocoServo2.Visible = False
        Option5(17).Visible = True
        Option6(17).Visible = True
        Option7(17).Visible = True
        mnuMultiport.Enabled = True
        OptionVisibleTrue(18)
        ' And 247 clears bit value 8 in SV 0; LocoIO_Servo sets the same bit with Or 8, so the bit
        ' records which of the two layouts was last applied.
        txtSV(0).Text = txtSV(0).Text And 247
    End Sub
    ''' <summary>
    ''' Servo layout: optionally loads front-panel defaults, hides blink, multi and most option
    ''' buttons on ports 5-12, and shows the servo frames that match PicVer and SV 177.
    ''' </summary>
    Sub LocoIO_Servo()
        ' Calculation is held False while the controls are rewritten and set back to True only at
        ' the end of this method.
        Calculation = False
        Servo.CheckState = CheckState.Checked
        Booster.CheckState = CheckState.Unchecked
        frmServo.Visible = True
        frmBooster.Visible = False
        frmServo.Visible = True
        Dim a As Byte
        LocoRCD(False)
        If PicVer.Text = 0 Then
            'LocoIO Frontpanel
            For a = 101 To 122 Step 3
                txtSV(a).Text = 64
            Next a
            For a = 102 To 123 Step 3
                txtSV(a).Text = 64
            Next a
            For a = 103 To 124 Step 3
                txtSV(a).Text = 0
            Next a
        End If
        'LocoIO Backpanel
        BlockDisplay(1).Visible = False
        BlockDisplay(5).Visible = False
        BlockDisplay(9).Visible = False
        BlockDisplay(13).Visible = False
        'PIC
        For a = 1 To 16
            OptionVisibleTrue(a)
            PulsCode(a).Visible = True
            Blink(a).Visible = True
            Multi(a).Visible = True
        Next a
        For a = 5 To 12
            Multi(a).Visible = False
            Multi(a).CheckState = CheckState.Unchecked
            Blink(a).Visible = False
            Blink(a).CheckState = CheckState.Unchecked
        Next a
        For a = 5 To 13
            Option5(a).Visible = False
            Option6(a).Visible = False
            Option7(a).Visible = False
            Option8(a).Visible = False
            Option9(a).Visible = False
            Option10(a).Visible = False
            Option11(a).Visible = False
            Option12(a).Visible = False
        Next a
        Option5(7).Visible = True
        Option6(7).Visible = True
        Option7(7).Visible = True
        Option8(7).Visible = True
        Option9(7).Visible = True
        Option10(7).Visible = True
        Option11(7).Visible = True
        Option12(7).Visible = True
        Option5(17).Visible = True
        Option6(17).Visible = True
        Option7(17).Visible = True
        If PicVer.Text = 0 Then
            Option5(17).Checked = True
            Option6(17).Checked = True
            Option7(17).Checked = True
            Option8(17).Checked = True
            Option9(17).Checked = True
            Option10(17).Checked = True
            Option11(17).Checked = True
            Option12(17).Checked = True
        End If
        mnuMultiport.Enabled = False
        OptionVisibleFalse(18)
        If PicVer.Text = 100 Then
            'Conversion from Normal LocoIO to LocoIO Servo
            Servo4way.CheckState = CheckState.Unchecked
        End If
        ' Only for PicVer 100-107: SV 177 below 128 shows the first servo frame, otherwise the
        ' second frame appears only when PicVer is exactly 104.
        If (PicVer.Text >= 100 And PicVer.Text <= 107) Then
            If (txtSV(177).Text < 128) Then
                frmLocoServo.Visible = True
            Else
                frmLocoServo.Visible = False
                If PicVer.Text = 104 Then
                    frmLocoServo2.Visible = True
                Else
                    frmLocoServo2.Visible = False
                End If
            End If
        End If
        If ExtraOpcode1.CheckState = CheckState.Checked Then
            For a = 5 To 12
                Extra1B(a).Visible = True
            Next a
        ElseIf ExtraOpcode2.CheckState = CheckState.Checked Then
            For a = 5 To 12
                Extra1B(a).Visible = True
            Next a
        End If
        txtSV(0).Text = txtSV(0).Text Or 8
        mnuMultiport.Enabled = False
        Calculation = True
    End Sub

    ''' <summary>
    ''' Picks the tooltip text for a port's address field from the port's first SV value, deriving a
    ''' board and input number or an accessory address from the typed address.
    ''' </summary>
    Sub ToolTipText(ByRef Port As Short)
        Select Case txtSV(Port * 3).Text
            Case 27, 31, 91, 95, 192, 208, 224
                If PicVer.Text >= 200 Then
                    ' Address n splits into 16-input groups: A = Int((n-1)/16)+1 and I =
                    ' n-(A-1)*16, so n=20 gives A=2, I=4 and n=16 gives A=1, I=16.
                    ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 60) & "A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - (Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16) & " - RX8: A=" & Str(RX8adr(Port)) & " - I=" & Str(RX8inp(Port)))
                Else
                    ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 60) & "A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - (Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16))
                End If
            Case 39, 47, 103, 111
                If PushButtonCode_0.Checked = True Then
                    ' Odd addresses use Int(n/2+1) and even ones n/2, so 5 and 6 both show A=3.
                    If (Addres1(Port).Text And 1) > 0 Then
                        ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 61) & ": A=" & Str(Int((Addres1(Port).Text) / 2 + 1)))
                    Else
                        ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 62) & ": A=" & Str(Int(Addres1(Port).Text / 2)))
                    End If
                Else
                    ToolTip1.SetToolTip(Addres1(Port), "")
                End If
            Case 55
                ' SV bits with value 112 (16+32+64) equal to 96 only changes the label text; the
                ' address shown is Int(n/2+1) either way.
                If (txtSV(Port * 3 + 2).Text And 112) = 96 Then
                    ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 61) & ": A=" & Str(Int((Addres1(Port).Text) / 2 + 1)))
                Else
                    ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 62) & ": A=" & Str(Int((Addres1(Port).Text) / 2 + 1)))
                End If
            Case 128, 129, 136, 140, 144, 145, 160, 161, 176, 177
                ' Ports 5 to 11 in servo mode show both addresses of the pair: n=3 gives 5+6.
                If Port < 12 And Port > 4 And Servo.CheckState = CheckState.Checked Then
                    ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 79) & "->" & Str(Addres1(Port).Text * 2 - 1) & "+" & Str(Addres1(Port).Text * 2))
                Else
                    ' Masking with 48 leaves 0, 16, 32 or 48; 0 and 48 show the odd address 2n-1,
                    ' while 16 and 32 show the even address 2n.
                    If (txtSV((Port * 3) + 2).Text And 48) < 16 Or (txtSV((Port * 3) + 2).Text And 48) > 47 Then
                        ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 79) & "->" & Str(Addres1(Port).Text * 2 - 1))
                    Else
                        ToolTip1.SetToolTip(Addres1(Port), TL(Taal, 79) & "->" & Str(Addres1(Port).Text * 2))
                    End If
                End If
            Case Else
                ToolTip1.SetToolTip(Addres1(Port), "")
        End Select
    End Sub

    ''' <summary>
    ''' Polls ComOpen, counting in the shared Counter; once Counter reaches 10000 it returns without
    ''' writing, leaving CounterCheck to report the failure.
    ''' </summary>
    Sub SendChar(ByRef Value As Byte)
        Dim Buffer(0) As Byte
        While Not ComOpen
            If Counter < 10000 Then
                Counter = Counter + 1
            Else
                Exit Sub
            End If
        End While
        Buffer(0) = Value
        SerialPort1.Write(Buffer, 0, 1)
    End Sub
    ''' <summary>
    ''' Call after SendChar: a Counter of 10000 or more means the wait timed out, and interface
    ''' types 3 and 4 get a different message from the rest.
    ''' </summary>
    Sub CounterCheck()
        If Counter >= 10000 Then
            If Com_Interface = 3 Or Com_Interface = 4 Then
                MsgBox(TL(Taal, 49), MsgBoxStyle.Critical)
            Else
                MsgBox(TL(Taal, 50), MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enables or disables all 16 port frames and Frame2 together and records the state in
    ''' SendSecurity.
    ''' </summary>
    Sub ButtomSecurity(ByRef Bs As Boolean)
        Dim a As Byte
        For a = 1 To 16
            frmPort(a).Enabled = Bs
        Next a
        Frame2.Enabled = Bs
        SendSecurity = Bs
    End Sub
    ''' <summary>
    ''' The test button is enabled only when all six cells, Port*3 to Port*3+2 and Port*3+86 to
    ''' Port*3+88, have the background &amp;HC0FFC0; any other colour on any of them disables it.
    ''' </summary>
    Sub TestButtonCheck(ByRef Port As Short)
        If System.Drawing.ColorTranslator.ToOle(txtSV((Port * 3) + 86).BackColor) = &HC0FFC0 And System.Drawing.ColorTranslator.ToOle(txtSV((Port * 3) + 87).BackColor) = &HC0FFC0 And System.Drawing.ColorTranslator.ToOle(txtSV((Port * 3) + 88).BackColor) = &HC0FFC0 Then
            If System.Drawing.ColorTranslator.ToOle(txtSV((Port * 3)).BackColor) = &HC0FFC0 And System.Drawing.ColorTranslator.ToOle(txtSV((Port * 3) + 1).BackColor) = &HC0FFC0 And System.Drawing.ColorTranslator.ToOle(txtSV((Port * 3) + 2).BackColor) = &HC0FFC0 Then
                Testbutton(Port).Enabled = True
            Else
                Testbutton(Port).Enabled = False
            End If
        Else
            Testbutton(Port).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Marks duplicate addresses among ports 5-12: a field is reset to white, then turned grey when
    ''' another port in that range has the same address text.
    ''' </summary>
    Sub ServoCheck(ByRef Port As Short)
        Dim a As Byte
        Dim b As Byte
        Addres1(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        For a = 5 To 12
            If Addres1(Port).Text = Addres1(a).Text And Port <> a Then Addres1(Port).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
        Next a
        ' Only other ports still carrying the &HF0F0E0 colour that LocoIO_Normal assigns are
        ' rechecked here; ports already white or grey keep their colour.
        For b = 5 To 12
            If System.Drawing.ColorTranslator.ToOle(Addres1(b).BackColor) = &HF0F0E0 And Port <> b Then
                Addres1(b).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                For a = 5 To 12
                    If Addres1(b).Text = Addres1(a).Text And b <> a Then Addres1(b).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                Next a
            End If
        Next b
    End Sub
    ''' <summary>
    ''' The port's first SV chooses the second test button's label and mode: 128, 144, 160, 176, 136
    ''' and 140 set mode False, 129, 145, 161 and 177 set mode True, and any other value hides the
    ''' button.
    ''' </summary>
    Sub Output_Testbutton2(ByRef Port As Short)
        Select Case txtSV(Port * 3).Text
            Case 128, 144, 160, 176, 136, 140
                Testbutton2(Port).Visible = True
                Testbutton2(Port).Text = TL(Taal, 53)
                Testbutton2Modus(Port) = False
            Case 129, 145, 161, 177
                Testbutton2(Port).Visible = True
                Testbutton2(Port).Text = TL(Taal, 13)
                Testbutton2Modus(Port) = True
            Case Else
                Testbutton2(Port).Visible = False
        End Select
        Testbutton2_Test(Port)
    End Sub
    ''' <summary>
    ''' Gives every other port with the same address the opposite mode and label. If Multi is
    ''' checked on this port, every other port in 1-16 is then forced to mode False, whatever its
    ''' address.
    ''' </summary>
    Sub Testbutton2_Test(ByRef Port As Short)
        Dim a As Byte
        For a = 1 To 16
            If Port <> a Then
                If Addres1(a).Text = Addres1(Port).Text Then
                    If Testbutton2Modus(Port) = True Then
                        Testbutton2Modus(a) = False
                        Testbutton2(a).Text = TL(Taal, 53)
                    Else
                        Testbutton2Modus(a) = True
                        Testbutton2(a).Text = TL(Taal, 13)
                    End If
                End If
                If Multi(Port).CheckState = CheckState.Checked Then
                    Testbutton2Modus(a) = False
                    Testbutton2(a).Text = TL(Taal, 53)
                End If
            End If
        Next a
    End Sub
End Class
