' Builds a printable summary of one module's settings and sends it to a print preview or a
' printer. PrintContent picks a title from FrmMain.PicVer.Text, clears RichTextBox1 and appends
' header lines. It then adds one line per port, mostly through PortSettings, plus optional
' extra-opcode sections. PortSettings reads a port's values from the txtSV and Addres1 control
' arrays and appends one line whose wording depends on the port value and on version ranges.
' PrintPreview and LocoModulePrint both call PrintContent first, because PrintDocument1_PrintPage
' only draws whatever PrintingTitel and RichTextBox1 hold when it runs.
Partial Friend Class FrmPrint

    ''' <summary>
    ''' Appends one line, labelled with the port number, that describes port Port. The port's main
    ''' value is txtSV(Port * 3), its third value txtSV(Port * 3 + 2) and its address Addres1(Port).
    ''' Port is only read here, so callers can pass their loop counter ByRef without disturbing the
    ''' loop.
    ''' </summary>
    Sub PortSettings(ByRef Port As Short)

        ' "00" pads to two digits, so port 5 prints as "05" and port 12 as "12".
        Dim PortLabel As String = Port.ToString("00")

        ' The Text is compared with numeric Case values, so it is converted to a number first;
        ' text that cannot convert raises an error instead of reaching Case Else.
        Select Case txtSV(Port * 3).Text

            Case 0 'Input
                ' Most cases here test FrmMain.PicVer.Text against two bounded ranges plus
                ' everything above a threshold; here that is 4 up to below 10, 103–107, or above
                ' 148. Outside those ranges the line carries the TL(Taal, 71) text instead of the
                ' port description.
                If (FrmMain.PicVer.Text >= 4 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 103 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 148 Then
                    ' The ports after a group's first port are marked LocoView when that first
                    ' port's value is 224, the value Case 224 below prints as LocoView. Port 1 is
                    ' txtSV(3), port 5 is txtSV(15), port 9 is txtSV(27) and port 13 is txtSV(39).
                    Select Case Port
                        Case 2 To 4 'Servo 0 And 1
                            If txtSV(3).Text = 224 Then RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> LocoView" & vbLf Else RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 87) & vbLf
                        Case 6 To 8 'Servo 2 And 3
                            If txtSV(15).Text = 224 Then RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> LocoView" & vbLf Else RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 87) & vbLf
                        Case 10 To 12 'Servo 4 And 5
                            If txtSV(27).Text = 224 Then RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> LocoView" & vbLf Else RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 87) & vbLf
                        Case 14 To 16 'Servo 6 And 7
                            If txtSV(39).Text = 224 Then RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> LocoView" & vbLf Else RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 87) & vbLf
                        ' Ports 1, 5, 9 and 13 themselves, and any port number outside 1–16, get
                        ' the plain TL(Taal, 87) text here.
                        Case Else
                            RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 87) & vbLf
                    End Select
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            Case 7 'Input with Event
                ' Versions above 0 and below 10, 100–107, or above 142.
                If (FrmMain.PicVer.Text > 0 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 100 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 142 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 17) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 75) & " - " & TL(Taal, 76) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            ' Unlike the version-tested cases, this description is printed for every version.
            Case 15 'output
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 17) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 16) & " - " & TL(Taal, 76) & vbLf

            ' Versions above 0 and below 10, 100–107, or above 143.
            Case 23 ' Servo
                If (FrmMain.PicVer.Text > 0 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 100 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 143 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 20) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            ' Versions 2 up to below 10, 102–107, or above 147.
            Case 27 'max Servo + steps Position
                If (FrmMain.PicVer.Text >= 2 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 102 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 147 Then
                    ' The A= and I= parts split address N into groups of 16 counted from 1: A =
                    ' Int((N - 1) / 16) + 1 and I = N - (A - 1) * 16. Address 35 gives A = 3, I =
                    ' 3, and address 16 gives A = 1, I = 16. These parts do arithmetic on the Text
                    ' itself, which needs numeric text, whereas Val turns non-numeric text into 0.
                    ' Str adds a leading space, giving "A= 3".
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 11) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " (A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - ((Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16)) & ") + " & TL(Taal, 86) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            Case 31 'steps Servo
                ' Same wording as Case 27, but without the version test and without the trailing
                ' TL(Taal, 86) part.
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 11) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " (A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - ((Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16)) & ")" & vbLf

            Case 39 'Max Servo + PWM or Digital
                ' Same version test as Case 7.
                If (FrmMain.PicVer.Text > 0 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 100 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 142 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 18) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 75) & " - " & TL(Taal, 76) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            ' Cases 44, 45 and 46 share the version test of Case 0 and print a fixed IDLE, GO or
            ' STOP word with no address.
            Case 44 'Idle
                If (FrmMain.PicVer.Text >= 4 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 103 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 148 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 18) & " - IDLE" & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            Case 45 'Go
                If (FrmMain.PicVer.Text >= 4 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 103 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 148 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 18) & " - GO" & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            Case 46 'Stop
                If (FrmMain.PicVer.Text >= 4 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 103 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 148 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 18) & " - STOP" & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            Case 47 'Start Stop
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 18) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 16) & " - " & TL(Taal, 76) & vbLf

            Case 55 'PWM
                ' Versions above 0 and below 10, 100–107, or above 144.
                If (FrmMain.PicVer.Text > 0 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 100 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 144 Then
                    ' The port's third value picks the wording: 112 and above gives the servo-mode
                    ' line, and 111 and below gives the digital-mode line.
                    If txtSV(Port * 3 + 2).Text > 111 Then
                        RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 21) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf 'Servo Mode
                    Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 22) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf 'digital Mode
                    End If
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            Case 63 'Booster Config
                ' Only versions above 149 get this description; there is no lower range for it.
                If FrmMain.PicVer.Text > 149 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 88) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            ' Same version test and same A/I split of the address as Case 27.
            Case 91 ' Veldlengte
                If (FrmMain.PicVer.Text >= 2 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 102 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 147 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 12) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " (A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - ((Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16)) & ") + " & TL(Taal, 86) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            Case 95 'Lengte
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 12) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " (A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - ((Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16)) & ")" & vbLf

            Case 103 ' W-Puls
                ' Same version test as Cases 7 and 39.
                If (FrmMain.PicVer.Text > 0 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 100 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 142 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 19) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 75) & " - " & TL(Taal, 76) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            Case 111 'Slow down
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 10) & " - " & TL(Taal, 19) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 16) & " - " & TL(Taal, 76) & vbLf

            Case 128 ' Max Servo 0
                ' A third value above 47 labels the line " 2", otherwise " 1". Case 129 and the
                ' Up/Down cases up to 177 use the same cut-off.
                If txtSV(Port * 3 + 2).Text > 47 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 2 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 1 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                End If

            Case 129 ' Min Servo 0
                If txtSV(Port * 3 + 2).Text > 47 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 2 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 1 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                End If

            Case 194 'Servo Go/Stop Booster
                ' Prints no address, unlike the servo cases around it.
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - GO/STOP" & vbLf

            Case 136 ' Servo Reset Hard/soft
                ' Here the cut-off is 31 and the numbering runs the other way: above 31 gives "
                ' 1", and 31 or less gives " 2".
                If txtSV(Port * 3 + 2).Text > 31 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 33) & " 1 Soft Reset - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 33) & " 2 Soft Reset - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                End If

            Case 140 ' Hard Reset Servo 0
                ' Versions above 0 and below 10, 100–107, or above 141; the soft-reset case above
                ' has no version test.
                If (FrmMain.PicVer.Text > 0 And FrmMain.PicVer.Text < 10) Or (FrmMain.PicVer.Text >= 100 And FrmMain.PicVer.Text <= 107) Or FrmMain.PicVer.Text > 141 Then
                    If txtSV(Port * 3 + 2).Text > 31 Then
                        RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 33) & " 1 Hard Reset - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                    Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 33) & " 2 Hard Reset - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & vbLf
                    End If
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf
                End If

            ' Cases 144 to 177 follow the Max/Min wording of 128 and 129 and append TL(Taal, 25),
            ' TL(Taal, 31) or both.
            Case 144 ' Servo Up 1
                If txtSV(Port * 3 + 2).Text > 47 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 2 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 25) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 1 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 25) & vbLf
                End If

            Case 145 ' Servo Down 1
                If txtSV(Port * 3 + 2).Text > 47 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 2 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 25) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 1 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 25) & vbLf
                End If

            Case 160 ' Servo Up 2 (F0-17)
                If txtSV(Port * 3 + 2).Text > 47 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 2 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 31) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 1 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 31) & vbLf
                End If

            Case 161 ' Servo Down 2 (F0-18)
                If txtSV(Port * 3 + 2).Text > 47 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 2 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 31) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 1 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 31) & vbLf
                End If

            Case 176 ' Up & Down 1
                If txtSV(Port * 3 + 2).Text > 47 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 2 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 25) & " - " & TL(Taal, 31) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 1 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 25) & " - " & TL(Taal, 31) & vbLf
                End If

            Case 177 ' Up & Down 2
                If txtSV(Port * 3 + 2).Text > 47 Then
                    RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 32) & " 2 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 25) & " - " & TL(Taal, 31) & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 32) & " 1 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " - " & TL(Taal, 25) & " - " & TL(Taal, 31) & vbLf
                End If

            Case 192 ' W-Puls
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 24) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " (A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - ((Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16)) & ")" & vbLf

            Case 208 ' W-Puls
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - " & TL(Taal, 24) & " - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " (A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - ((Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16)) & ") - " & TL(Taal, 25) & vbLf

            Case 224 'locoView
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 23) & " - LocoView - " & TL(Taal, 34) & ": " & Val(Addres1(Port).Text).ToString("00") & " (A=" & Str(Int((Addres1(Port).Text - 1) / 16) + 1) & " - I=" & Str(Addres1(Port).Text - ((Int((Addres1(Port).Text - 1) / 16) + 1 - 1) * 16)) & ")" & vbLf

            Case Else
                ' Unlisted values print the same TL(Taal, 71) text as an unsupported version does.
                RichTextBox1.Text = RichTextBox1.Text & PortLabel & " -> " & TL(Taal, 71) & vbLf

        End Select

    End Sub

    Sub PrintPreview()

        ' The text is rebuilt before the preview opens, because the page handler draws from
        ' RichTextBox1 and PrintingTitel at that moment.
        PrintContent()
        ' Mono's preview keeps a status-dialog controller that PrintDialog2 left, and leaves its own.
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
        ' ShowDialog is modal, so the next line runs only after the preview is closed.
        PrintPreviewDialog1.ShowDialog()
        ' Setting the controller again afterwards means the next Print call, such as the one in
        ' LocoModulePrint, also starts with the standard controller.
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController

    End Sub

    'Print the information on the page
    Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles PrintDocument1.PrintPage

        ' The title is drawn in 24-point bold red Arial at (50, 15) and the body in 11-point Arial
        ' at (55, 55). e.HasMorePages is never set, so the whole body goes onto one page.
        Dim MyFont As New Font("Arial", 24, FontStyle.Bold)

        e.Graphics.DrawString(PrintingTitel.Text, MyFont, Brushes.Red, 50, 15)
        ' Each Font holds a GDI+ handle, so it is disposed before the variable is reused for the
        ' body font, and again after drawing.
        MyFont.Dispose()
        MyFont = New Font("Arial", 11, FontStyle.Regular)
        e.Graphics.DrawString(RichTextBox1.Text, MyFont, Brushes.Black, 55, 55)
        MyFont.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the text, then prints only if the printer dialog returns OK; Cancel prints nothing.
    ''' </summary>
    Sub LocoModulePrint()

        ' PrintContent returns no result, so the dialog still opens after its version message, and
        ' RichTextBox1 then holds whatever it held before.
        PrintContent()
        If PrintDialog2.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Fills PrintingTitel and RichTextBox1 from this form's controls and from FrmMain; drawing
    ''' happens later in PrintDocument1_PrintPage. The order is: header, ports 1–4, ports 5–16 in a
    ''' layout chosen by the Booster and Servo check boxes, then up to two extra-opcode sections.
    ''' </summary>
    Private Sub PrintContent()

        Dim B As Short, TypeLoco As String

        ' These Case ranges use string literals, so "100" To "107" and "141" To "154" compare text
        ' character by character rather than as numbers. TypeLoco is only tested for being empty,
        ' as a check that the version text falls in one of these ranges.
        Select Case FrmMain.PicVer.Text
            Case "1", "2", "3", "4", "5" 'Booster
                TypeLoco = " LocoBooster "
            Case "100" To "107" 'servo
                TypeLoco = " LocoServo "
            Case "141" To "154" 'IO
                TypeLoco = " LocoIO "
            Case "200" 'LocoRCD
                TypeLoco = " LocoRCD "
            Case "210" To "212"
                TypeLoco = " LocoRCD2 "
            Case Else
                TypeLoco = ""
        End Select

        ' For an unmatched version, only a message box is shown, and PrintingTitel and
        ' RichTextBox1 keep their earlier contents.
        If TypeLoco = "" Then

            MsgBox(TL(Taal, 42) & " ???", MsgBoxStyle.Critical)

        Else

            ' The title follows the same string ranges as TypeLoco, without the surrounding
            ' spaces.
            Select Case FrmMain.PicVer.Text
                Case 0
                    PrintingTitel.Text = "???" & vbLf
                Case "1", "2", "3", "4", "5" 'Booster
                    PrintingTitel.Text = "LocoBooster" & vbLf
                Case "100" To "107" 'servo
                    PrintingTitel.Text = "LocoServo" & vbLf
                Case "141" To "154" 'IO
                    PrintingTitel.Text = "LocoIO" & vbLf
                Case "200" 'LocoRCD
                    PrintingTitel.Text = "LocoRCD" & vbLf
                Case "210" To "212"
                    PrintingTitel.Text = "LocoRCD2" & vbLf
                Case Else
                    PrintingTitel.Text = " ? " & vbLf
            End Select

            ' Cleared first because every later line appends to the existing Text.
            RichTextBox1.Text = ""
            RichTextBox1.Text = RichTextBox1.Text & TL(Taal, 42) & ": " & FrmMain.PicVer.Text & vbLf
            ' txtSV(1) and txtSV(2) are printed raw under the TL(Taal, 34) label, the second one
            ' prefixed with "Sub".
            RichTextBox1.Text = RichTextBox1.Text & TL(Taal, 34) & ": " & txtSV(1).Text & " - Sub" & TL(Taal, 34) & ": " & txtSV(2).Text & vbLf
            ' Versions 210 to 212 label FrmMain.BlinkRate as a display setting; all other versions
            ' use the TL(Taal, 25) and TL(Taal, 26) label for the same value.
            If FrmMain.PicVer.Text = 210 Or FrmMain.PicVer.Text = 211 Or FrmMain.PicVer.Text = 212 Then RichTextBox1.Text = RichTextBox1.Text & "Display " & TL(Taal, 98) & ": " & FrmMain.BlinkRate.Text & vbLf Else RichTextBox1.Text = RichTextBox1.Text & TL(Taal, 25) & " " & TL(Taal, 26) & ": " & FrmMain.BlinkRate.Text & vbLf
            ' txtSV(126) is printed as typed, without Val formatting.
            RichTextBox1.Text = RichTextBox1.Text & TL(Taal, 86) & ": " & txtSV(126).Text & vbLf
            ' The FrmMain.PushButtonCode_0 check box picks between the TL(Taal, 40) and TL(Taal,
            ' 41) lines.
            If FrmMain.PushButtonCode_0.Checked Then RichTextBox1.Text = RichTextBox1.Text & TL(Taal, 40) & vbLf Else RichTextBox1.Text = RichTextBox1.Text & TL(Taal, 41) & vbLf
            RichTextBox1.Text = RichTextBox1.Text & vbLf
            RichTextBox1.Text = RichTextBox1.Text & TL(Taal, 9) & vbLf

            ' Ports 1–4 are always described through PortSettings, whatever the module layout.
            For B = 1 To 4
                Call PortSettings(B)
            Next

            ' With Booster checked, only ports 5–7 are listed, each from fixed slots: port 5 from
            ' txtSV(15), port 6 from txtSV(18), and port 7 from txtSV(21) with its third value
            ' txtSV(23). Ports 8–16 get no line. Booster is tested before Servo, so if both are
            ' checked the booster layout is used.
            If FrmMain.Booster.CheckState = CheckState.Checked Then
                ' Value 31 on port 5 or 6 gives the booster wording; any other value gives
                ' TL(Taal, 71).
                If txtSV(15).Text = 31 Then
                    RichTextBox1.Text = RichTextBox1.Text & "05 -> " & TL(Taal, 72) & " - " & TL(Taal, 34) & ": " & Val(Addres1(5).Text).ToString("00") & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & "05 -> " & TL(Taal, 71) & vbLf
                End If
                If txtSV(18).Text = 31 Then
                    RichTextBox1.Text = RichTextBox1.Text & "06 -> " & TL(Taal, 73) & " - " & TL(Taal, 34) & ": " & Val(Addres1(6).Text).ToString("00") & vbLf
                Else : RichTextBox1.Text = RichTextBox1.Text & "06 -> " & TL(Taal, 71) & vbLf
                End If
                ' Port 7 uses the same 128/129 values and the same above-47 cut-off as Cases 128
                ' and 129 in PortSettings, with TL(Taal, 74) as the 128 wording.
                If txtSV(21).Text = 128 Then
                    If txtSV(23).Text > 47 Then
                        RichTextBox1.Text = RichTextBox1.Text & "07 -> " & TL(Taal, 74) & " 2 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(7).Text).ToString("00") & vbLf
                    Else : RichTextBox1.Text = RichTextBox1.Text & "07 -> " & TL(Taal, 74) & " 1 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(7).Text).ToString("00") & vbLf
                    End If
                ElseIf txtSV(21).Text = 129 Then
                    If txtSV(23).Text > 47 Then
                        RichTextBox1.Text = RichTextBox1.Text & "07 -> " & TL(Taal, 32) & " 2 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(7).Text).ToString("00") & vbLf
                    Else : RichTextBox1.Text = RichTextBox1.Text & "07 -> " & TL(Taal, 32) & " 1 - " & TL(Taal, 27) & " - " & TL(Taal, 34) & ": " & Val(Addres1(7).Text).ToString("00") & vbLf
                    End If
                Else
                    RichTextBox1.Text = RichTextBox1.Text & "07 -> " & TL(Taal, 71) & vbLf
                End If

            ElseIf FrmMain.Servo.CheckState = CheckState.Checked Then
                ' With Servo checked, ports 5–12 are listed directly. Value 128 in txtSV(B * 3)
                ' prints P1, P2 and a TL(Taal, 82) value from txtSV(B * 3 + 86), + 87 and + 88.
                ' For port 5 these are txtSV(101) to txtSV(103), and for port 12 txtSV(122) to
                ' txtSV(124). The positions are zero-padded to three digits.
                For B = 5 To 12
                    If txtSV(B * 3).Text = 128 Then
                        RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 23) & " - " & TL(Taal, 32) & " 1 - " & TL(Taal, 28) & " - " & TL(Taal, 34) & ": " & Val(Addres1(B).Text).ToString("00") & " - P1: " & Val(txtSV(B * 3 + 86).Text).ToString("000") & " - P2: " & Val(txtSV(B * 3 + 87).Text).ToString("000") & " - " & TL(Taal, 82) & ": " & txtSV(B * 3 + 88).Text & vbLf
                    Else : RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> Servo " & TL(Taal, 87) & vbLf
                    End If
                Next
                ' Ports 13–16 are listed only when this test on the version and txtSV(177) passes;
                ' otherwise the listing ends at port 12.
                If FrmMain.PicVer.Text >= 141 Or ((FrmMain.PicVer.Text >= 104 Or FrmMain.PicVer.Text <= 107) And txtSV(177).Text >= 128) Then
                    For B = 13 To 16
                        Call PortSettings(B)
                    Next
                End If
            Else
                ' With neither box checked, ports 5–16 go through PortSettings like ports 1–4.
                For B = 5 To 16
                    Call PortSettings(B)
                Next
            End If

            ' VB evaluates And before Or, so this reads as versions above 0 and below 10, above 99
            ' up to 107, or above 145.
            If FrmMain.PicVer.Text > 0 And FrmMain.PicVer.Text < 10 Or FrmMain.PicVer.Text > 99 And FrmMain.PicVer.Text <= 107 Or FrmMain.PicVer.Text > 145 Then
                RichTextBox1.Text = RichTextBox1.Text & vbLf
                RichTextBox1.Text = RichTextBox1.Text & "Extra Opcode 1 " & TL(Taal, 9) & vbLf
                For B = 1 To 16
                    ' The empty Then branch skips ports without an extra opcode line: ports 7–16
                    ' with Booster checked, ports 5–12 with Servo checked, and also ports 13–16
                    ' when the version is below 105 and txtSV(177) is under 128. Because And binds
                    ' tighter than Or, each continued line of the test forms its own group.
                    If ((FrmMain.Booster.CheckState = CheckState.Checked) And B > 6) Or _
                    ((FrmMain.Servo.CheckState = CheckState.Checked) And B > 4) And B < 13 Or _
                    ((FrmMain.Servo.CheckState = CheckState.Checked) And B >= 13 And FrmMain.PicVer.Text < 105 And txtSV(177).Text < 128) Then

                    Else
                        ' Extra opcode 1 for port B comes from txtSV((B + 16) * 3), so port 1 uses
                        ' txtSV(51) and port 16 uses txtSV(96). Values 176 and 177 pick the
                        ' TL(Taal, 16) or TL(Taal, 75) wording, and anything else gets TL(Taal,
                        ' 53).
                        Select Case txtSV((B + 16) * 3).Text
                            Case 176 'P0
                                ' txtSV((B + 18) * 3) below 48 labels the line " 1", otherwise "
                                ' 2"; for port 1 that slot is txtSV(57).
                                If txtSV((B + 18) * 3).Text < 48 Then
                                    RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 16) & " " & TL(Taal, 76) & ": " & TL(Taal, 34) & " " & Val(Addres1(B).Text).ToString("00") & " - " & TL(Taal, 51) & " 1" & vbLf
                                Else : RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 16) & " " & TL(Taal, 76) & ": " & TL(Taal, 34) & " " & Val(Addres1(B).Text).ToString("00") & " - " & TL(Taal, 51) & " 2" & vbLf
                                End If
                            Case 177 'P1
                                If txtSV((B + 18) * 3).Text < 48 Then
                                    RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 75) & " " & TL(Taal, 76) & ": " & TL(Taal, 34) & " " & Val(Addres1(B).Text).ToString("00") & " - " & TL(Taal, 51) & " 1" & vbLf
                                Else : RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 75) & " " & TL(Taal, 76) & ": " & TL(Taal, 34) & " " & Val(Addres1(B).Text).ToString("00") & " - " & TL(Taal, 51) & " 2" & vbLf
                                End If
                            Case Else
                                RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 53) & vbLf
                        End Select
                    End If
                Next
            End If

            ' Versions above 3 and below 10, 103–107, or above 149, read with And before Or as in
            ' the section above.
            If FrmMain.PicVer.Text > 3 And FrmMain.PicVer.Text < 10 Or _
            FrmMain.PicVer.Text >= 103 And FrmMain.PicVer.Text <= 107 Or FrmMain.PicVer.Text > 149 Then
                RichTextBox1.Text = RichTextBox1.Text & vbLf
                RichTextBox1.Text = RichTextBox1.Text & "Extra Opcode 2 " & TL(Taal, 9) & vbLf
                For B = 1 To 16
                    ' Same skip rule as for extra opcode 1, so both sections list the same ports.
                    If ((FrmMain.Booster.CheckState = CheckState.Checked) And B > 6) Or _
                    ((FrmMain.Servo.CheckState = CheckState.Checked) And B > 4) And B < 13 Or _
                    ((FrmMain.Servo.CheckState = CheckState.Checked) And B >= 13 And FrmMain.PicVer.Text < 105 And txtSV(177).Text < 128) Then

                    Else
                        ' Extra opcode 2 sits 77 slots after opcode 1: port 1 reads txtSV(128) and
                        ' port 16 reads txtSV(173). The " 1"/" 2" test below still uses the same
                        ' txtSV((B + 18) * 3) slot as opcode 1.
                        Select Case txtSV((B + 16) * 3 + 77).Text
                            Case 176 'P0
                                If txtSV((B + 18) * 3).Text < 48 Then
                                    RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 16) & " " & TL(Taal, 76) & ": " & TL(Taal, 34) & " " & Val(Addres1(B).Text).ToString("00") & " - " & TL(Taal, 51) & " 1" & vbLf
                                Else : RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 16) & " " & TL(Taal, 76) & ": " & TL(Taal, 34) & " " & Val(Addres1(B).Text).ToString("00") & " - " & TL(Taal, 51) & " 2" & vbLf
                                End If
                            Case 177 'P1
                                If txtSV((B + 18) * 3).Text < 48 Then
                                    RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 75) & " " & TL(Taal, 76) & ": " & TL(Taal, 34) & " " & Val(Addres1(B).Text).ToString("00") & " - " & TL(Taal, 51) & " 1" & vbLf
                                Else : RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 75) & " " & TL(Taal, 76) & ": " & TL(Taal, 34) & " " & Val(Addres1(B).Text).ToString("00") & " - " & TL(Taal, 51) & " 2" & vbLf
                                End If
                            Case Else
                                RichTextBox1.Text = RichTextBox1.Text & B.ToString("00") & " -> " & TL(Taal, 53) & vbLf
                        End Select
                    End If
                Next
            End If

        End If

    End Sub

End Class
