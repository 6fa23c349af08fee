' Stand-in for the LocoNet hardware (the interface, the bus, the modules, the command station):
' this file plays the SV modules on the bus (LocoIO-type boards).
' Each module keeps 178 SVs (SV1 = address, SV2 = sub-address), a firmware version and the states
' of its 16 ports, and answers the PC's OPC_PEER_XFER requests from them.
'
' Requests: E5 10 SRC DST DSTH PXCT1 D1 D2 D3 D4 PXCT2 D5 D6 D7 D8 CHK (bit 7 of D1-D4 in PXCT1
' bits 0-3, of D5-D8 in PXCT2 bits 0-3). DST = module address or 0 (broadcast: every module
' answers), D5 = sub-address (0 = any).
'   D1 = 1 write: SV D2 := D4.   D1 = 2 read: SV D2.
'   Answer: SRC = address, DST = 50, DSTH = 1, D1 = cmd, D2 = SV, D3 = version, D4 = 0,
'           D5 D6 D7 = SV D2, D2+1, D2+2 (after the write), D8 = 0.
' Multiport layout (same path):
'   D1 = 3 read:  D5 = sub-address.
'   D1 = 4 write: D2 = mask ports 1-8 (bit 0 = port 1), D4 = mask ports 9-16, D5 = sub-address,
'                 D6 = data ports 1-8, D7 = data ports 9-16; only masked ports that are outputs change.
'   Answer to both: SRC = address, DST = 50, DSTH = 1, D1 = cmd, D2 = 0, D3 = version, D4 = 0,
'                   D5 = states of ports 1-8, D6 = states of ports 9-16, D7 = D8 = 0.
' Port N's SVs: 3N = configuration (bit 7 set = output), 3N+1 = address bits 0-6, 3N+2 = address
' bits 7-10 in bits 0-3, bit 5 = an input's I bit; an output answers to closed when bits 4 and 5
' differ and to thrown when they agree (the program's ToolTipText: push button 2A or 2A - 1).
' An output's switch address is that address + 1; it goes on by a switch request B0 for it in its
' direction with the on bit, off by one in its direction without the on bit or in the other
' direction with it. An input's sensor address (as OPC_INPUT_REP carries it) is address * 2 + I + 1.
' A new module has ports 1-8 as outputs on switch addresses 1-8 (thrown) and ports 9-16 as inputs
' on sensor addresses 1-8; all ports start off.
Public Class SvModule
    Public SV(177) As Integer
    Public Version As Integer
    Dim Ports(16) As Boolean

    Sub New(Address As Integer, SubAddress As Integer, FirmwareVersion As Integer)
        SV(1) = Address
        SV(2) = SubAddress
        Version = FirmwareVersion
        For Port = 1 To 8
            SV(Port * 3) = 129
            SV(Port * 3 + 1) = Port - 1
            SV(Port * 3 + 2) = &H30
            SV(Port * 3 + 24) = 31
            SV(Port * 3 + 25) = (Port - 1) >> 1
            SV(Port * 3 + 26) = &H50 Or ((Port - 1) And 1) << 5
        Next
    End Sub

    Function Name() As String
        Return SV(1) & "/" & SV(2)
    End Function

    Function IsOutput(Port As Integer) As Boolean
        Return (SV(Port * 3) And &H80) <> 0
    End Function

    Function PortAddress(Port As Integer) As Integer
        Return SV(Port * 3 + 1) And &H7F Or (SV(Port * 3 + 2) And &HF) << 7
    End Function

    Function PortBits(First As Integer) As Integer
        Dim Bits = 0
        For i = 0 To 7
            If Ports(First + i) Then Bits = Bits Or 1 << i
        Next
        Return Bits
    End Function

    Sub SetPort(Port As Integer, State As Boolean)
        If Ports(Port) = State Then Exit Sub
        Ports(Port) = State
        Print("module " & Name() & " port " & Port & If(State, " on", " off"))
    End Sub

    Sub Switch(Address As Integer, Closed As Boolean, Active As Boolean)
        For Port = 1 To 16
            If IsOutput(Port) AndAlso PortAddress(Port) + 1 = Address Then
                If Closed = (((SV(Port * 3 + 2) >> 4 Xor SV(Port * 3 + 2) >> 5) And 1) = 1) Then
                    SetPort(Port, Active)
                ElseIf Active Then
                    SetPort(Port, False)
                End If
            End If
        Next
    End Sub

    Sub Input(Sensor As Integer, Active As Boolean)
        For Port = 1 To 16
            If Not IsOutput(Port) AndAlso PortAddress(Port) * 2 + (SV(Port * 3 + 2) >> 5 And 1) + 1 = Sensor Then SetPort(Port, Active)
        Next
    End Sub

    ''' <summary>Carries out an SV or multiport request (D(1) .. D(8)) addressed to this module and answers it.</summary>
    Sub Request(D As Integer())
        Dim Values(2) As Integer
        Dim Number = D(2)
        Select Case D(1)
            Case 1, 2
                If D(2) > 177 Then Exit Sub
                If D(1) = 1 Then
                    Print("module " & Name() & " SV" & D(2) & " = " & D(4))
                    SV(D(2)) = D(4)
                End If
                For i = 0 To 2
                    If D(2) + i <= 177 Then Values(i) = SV(D(2) + i)
                Next
            Case 3, 4
                If D(1) = 4 Then
                    For Port = 1 To 16
                        Dim Bit = 1 << ((Port - 1) Mod 8)
                        Dim Mask = If(Port <= 8, D(2), D(4)), Data = If(Port <= 8, D(6), D(7))
                        If (Mask And Bit) <> 0 AndAlso IsOutput(Port) Then SetPort(Port, (Data And Bit) <> 0)
                    Next
                End If
                Number = 0
                Values(0) = PortBits(1)
                Values(1) = PortBits(9)
            Case Else
                Exit Sub
        End Select
        SendPeer(SV(1), &H50, 1, {0, D(1), Number, Version, 0, Values(0), Values(1), Values(2), 0})
    End Sub

End Class
