' Stand-in for the LocoNet hardware (the interface, the bus, the modules, the command station):
' this file plays the command station (a LocoCentral or an Intellibox).
' It keeps the track power, the slots, a CV memory per train address and its registers, and
' answers the public LocoNet messages from them, printing every change:
'   83/82/85 power on/off/idle.  BB slot: E7 of the slot.  BF adrH adrL: E7 of the slot that holds
'   the address, else of the first free slot (which takes it), else B4 3F 00.  A0 slot speed.
'   A1 slot dirf (bit 5 = reverse, bit 4 = F0, bits 0-3 = F1-F4).  A2 slot snd (bits 0-3 = F5-F8).
'   B5 slot stat1 (bits 4-5: 0 free, 1 common, 2 idle, 3 in use; bits 0-2: 0 = 28, 2 = 14,
'   3 = 128 speed steps).  BA src dst: src = dst marks dst in use, src 0 gives B4 3A 00, else the
'   slot moves from src to dst; then E7 of dst.
'   E7/EF layout: 0E slot stat adr spd dirf trk ss2 adr2 snd id1 id2 chk.  EF writes a slot (answer
'   B4 6F 7F); EF to slot 124 programs a CV: EF 0E 7C PCMD 0 HOPSA LOPSA TRK CVH CVL DATA7 0 0:
'   PCMD bit 6 = write, bit 2 = on the main (train address HOPSA * 128 + LOPSA; otherwise service
'   mode, kept as address 0); CV number = (CVH bits 4-5, CVH bit 0, CVL) + 1; value bit 7 in CVH
'   bit 1.  Answer: B4 7F 01, then E7 of slot 124 with the CV's value (PSTAT 0).
'   D4 20 slot Y Z (functions above F8): Y = 7: F9-F11 in bits 4-6; Y = 5: F12, F20, F28 in bits
'   4-6; Y = 8: F13-F19, Y = 9: F21-F27 in bits 0-6; Y >= 10: F(29 + (Y - 10) * 7) up in bits 0-6.
' Registers: OPC_PEER_XFER to DST 50 with DSTH 6F (see Program.Handle), D1 = 2 read / 1 write
' register D2 (value D4). Answer: SRC = 0, DST = 50, DSTH = 1, D1 = cmd, D2 = register,
' D3 = version, D4 = 0, D5 D6 D7 = registers D2, D2+1, D2+2, D8 = 0. Register 0 = type
' (1 LocoCentral, 2 Intellibox), 1 = number of slots, 0x40 (bit 6 = 128 speed steps for new
' trains, bit 4 = power on at start, bits 0-3 = brightness), 0x41 (option bits), 0x43 and 0x44 =
' the BD address's low 7 bits and the rest.
Imports System.Collections.Generic

Public Class Slot
    Public Address, Status, Speed, Ss2, Id1, Id2 As Integer
    Public Reverse As Boolean
    Public Functions As New SortedSet(Of Integer)
End Class

Public Class CommandStation
    Public Reg(257) As Integer
    Public Version As Integer = 10
    Dim Power As String
    Dim Slots(127) As Slot
    Dim CVs As New Dictionary(Of Integer, Integer)
    Dim Programming(9) As Integer
    ReadOnly StatusNames As String() = {"free", "common", "idle", "in use"}

    Sub New()
        Reg(0) = 1
        Reg(1) = 32
        Reg(&H40) = &H18
        Reg(&H44) = 2
        Power = If((Reg(&H40) And &H10) <> 0, "on", "off")
        For n = 0 To 127
            Slots(n) = New Slot
        Next
    End Sub

    Sub Handle(M As Byte())
        Select Case M(0)
            Case &H83 : Power = "on" : Print("power on")
            Case &H82 : Power = "off" : Print("power off")
            Case &H85 : Power = "idle" : Print("power idle")
            Case &HBB : SendSlot(M(1))
            Case &HBF : Take(CInt(M(1)) << 7 Or M(2))
            Case &HA0 : SetSpeed(M(1), M(2))
            Case &HA1 : SetDirF(M(1), M(2))
            Case &HA2 : SetSnd(M(1), M(2))
            Case &HB5 : SetStatus(M(1), M(2))
            Case &HBA : Move(M(1), M(2))
            Case &HEF
                If M(2) = 124 Then ProgramCV(M) Else WriteSlot(M)
            Case &HD4
                If M(1) = &H20 Then D4Functions(M(2), M(3), M(4))
        End Select
    End Sub

    Function Track() As Integer
        Return 4 Or If(Power <> "off", 1, 0) Or If(Power <> "idle", 2, 0)
    End Function

    Sub Show(N As Integer, Text As String)
        Print("slot " & N & " addr " & Slots(N).Address & If(Text = "", "", " " & Text))
    End Sub

    Function Bits(N As Integer, First As Integer, Count As Integer) As Integer
        Dim Value = 0
        For i = 0 To Count - 1
            If Slots(N).Functions.Contains(First + i) Then Value = Value Or 1 << i
        Next
        Return Value
    End Function

    Sub SendSlot(N As Integer)
        Dim S = Slots(N)
        If N = 124 Then
            Dim Values As New List(Of Integer) From {&HE7, &HE, 124}
            Values.AddRange(Programming)
            Send(Values.ToArray())
        Else
            Dim DirF = If(S.Reverse, &H20, 0) Or Bits(N, 0, 1) << 4 Or Bits(N, 1, 4)
            Send(&HE7, &HE, N, S.Status, S.Address And &H7F, S.Speed, DirF, Track(), S.Ss2, S.Address >> 7, Bits(N, 5, 4), S.Id1, S.Id2)
        End If
    End Sub

    Sub SetF(N As Integer, F As Integer, Active As Boolean)
        If Slots(N).Functions.Contains(F) = Active Then Exit Sub
        If Active Then Slots(N).Functions.Add(F) Else Slots(N).Functions.Remove(F)
        Show(N, "F" & F & If(Active, " on", " off"))
    End Sub

    Sub SetAddress(N As Integer, Address As Integer)
        If Slots(N).Address = Address Then Exit Sub
        Slots(N).Address = Address
        Show(N, "")
    End Sub

    Sub SetSpeed(N As Integer, Speed As Integer)
        If Slots(N).Speed = Speed Then Exit Sub
        Slots(N).Speed = Speed
        Show(N, "speed " & Speed)
    End Sub

    Sub SetDirF(N As Integer, DirF As Integer)
        If Slots(N).Reverse <> ((DirF And &H20) <> 0) Then
            Slots(N).Reverse = Not Slots(N).Reverse
            Show(N, If(Slots(N).Reverse, "reverse", "forward"))
        End If
        SetF(N, 0, (DirF And &H10) <> 0)
        For i = 0 To 3
            SetF(N, 1 + i, (DirF >> i And 1) = 1)
        Next
    End Sub

    Sub SetSnd(N As Integer, Snd As Integer)
        For i = 0 To 3
            SetF(N, 5 + i, (Snd >> i And 1) = 1)
        Next
    End Sub

    Sub SetStatus(N As Integer, Status As Integer)
        Dim Old = Slots(N).Status
        Slots(N).Status = Status
        If (Old And &H30) <> (Status And &H30) Then Show(N, StatusNames((Status And &H30) >> 4))
        If (Old And 7) <> (Status And 7) Then Show(N, "speed steps " & If((Status And 3) = 3, 128, If((Status And 7) = 2, 14, 28)))
    End Sub

    Sub Take(Address As Integer)
        Dim Found = 0
        For N = Math.Min(Reg(1), 119) To 1 Step -1
            If Slots(N).Address = Address AndAlso (Slots(N).Status And &H30) <> 0 Then Found = N
        Next
        If Found = 0 Then
            For N = Math.Min(Reg(1), 119) To 1 Step -1
                If (Slots(N).Status And &H30) = 0 Then Found = N
            Next
            If Found = 0 Then Send(&HB4, &H3F, 0) : Exit Sub
            Slots(Found) = New Slot With {.Address = Address}
            Show(Found, "")
            SetStatus(Found, &H10 Or If((Reg(&H40) And &H40) <> 0, 3, 0))
        End If
        SendSlot(Found)
    End Sub

    Sub Move(Source As Integer, Destination As Integer)
        If Source = 0 Then Send(&HB4, &H3A, 0) : Exit Sub
        If Source <> Destination Then
            Slots(Destination) = Slots(Source)
            Slots(Source) = New Slot
            Print("slot " & Source & " moved to slot " & Destination)
        End If
        SetStatus(Destination, Slots(Destination).Status Or &H30)
        SendSlot(Destination)
    End Sub

    Sub WriteSlot(M As Byte())
        SetAddress(M(2), M(4) Or CInt(M(9)) << 7)
        SetStatus(M(2), M(3))
        SetSpeed(M(2), M(5))
        SetDirF(M(2), M(6))
        SetSnd(M(2), M(10))
        Slots(M(2)).Ss2 = M(8)
        Slots(M(2)).Id1 = M(11)
        Slots(M(2)).Id2 = M(12)
        Send(&HB4, &H6F, &H7F)
    End Sub

    Sub ProgramCV(M As Byte())
        Dim OnMain = (M(3) And 4) <> 0
        Dim Address = If(OnMain, CInt(M(5)) << 7 Or M(6), 0)
        Dim CV = ((M(8) And &H30) << 4 Or (M(8) And 1) << 7 Or M(9)) + 1
        Dim Value As Integer
        If (M(3) And &H40) <> 0 Then
            CVs(Address * 2048 + CV) = M(10) Or (M(8) And 2) << 6
            PrintCV(Address, CV)
        End If
        CVs.TryGetValue(Address * 2048 + CV, Value)
        Send(&HB4, &H7F, 1)
        Programming = {M(3), 0, M(5), M(6), Track(), M(8) And &H31 Or (Value >> 6 And 2), M(9), Value And &H7F, 0, 0}
        SendSlot(124)
    End Sub

    Sub PrintCV(Address As Integer, CV As Integer)
        Dim Value As Integer
        CVs.TryGetValue(Address * 2048 + CV, Value)
        Print(If(Address = 0, "service mode", "train " & Address) & " CV" & CV & " = " & Value)
    End Sub

    Sub D4Functions(N As Integer, Group As Integer, Z As Integer)
        For i = 0 To 6
            Dim Active = (Z >> i And 1) = 1
            Select Case Group
                Case 7 : If i >= 4 Then SetF(N, 5 + i, Active)
                Case 5 : If i >= 4 Then SetF(N, 12 + (i - 4) * 8, Active)
                Case 8 : SetF(N, 13 + i, Active)
                Case 9 : SetF(N, 21 + i, Active)
                Case Is >= 10 : SetF(N, 29 + (Group - 10) * 7 + i, Active)
            End Select
        Next
    End Sub

    ''' <summary>Reads (D(1) = 2) or writes (D(1) = 1) register D(2) and answers with it and the next two.</summary>
    Sub Register(D As Integer())
        If D(1) <> 1 AndAlso D(1) <> 2 Then Exit Sub
        If D(1) = 1 Then
            Reg(D(2)) = D(4)
            PrintRegister(D(2))
        End If
        SendPeer(0, &H50, 1, {0, D(1), D(2), Version, 0, Reg(D(2)), Reg(D(2) + 1), Reg(D(2) + 2), 0})
    End Sub

    Sub PrintRegister(N As Integer)
        Print("register 0x" & N.ToString("X2") & " = " & Reg(N))
    End Sub

    Sub PrintSlot(N As Integer)
        Dim S = Slots(N)
        Dim Text = StatusNames((S.Status And &H30) >> 4) & ", stat1 " & S.Status & ", speed " & S.Speed & If(S.Reverse, ", reverse", ", forward")
        For Each F In S.Functions
            Text &= " F" & F
        Next
        Show(N, Text)
    End Sub

End Class
