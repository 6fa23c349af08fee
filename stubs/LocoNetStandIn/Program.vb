' Stand-in for the LocoNet hardware (the interface, the bus, the modules, the command station).
' It opens the peer end of a pty pair (socat; the program opens the other end as COM1), splits the
' bytes it reads into LocoNet messages, echoes every message back as the bus shows a sender its own
' message, and answers from its own state: the interface's status request 81 7E (one version byte),
' the SV modules (Modules.vb) and the command station (Station.vb). It prints each message received
' ("rx ..") and every change; console commands on stdin drive the inputs and show the state.
'
' Options (each takes one value; a --file holds the same options one a line without the dashes):
'   --pty PATH                  the pty to open (standin.sh gives it)
'   --module A/S:V              a module with address A, sub-address S, firmware version V (repeatable;
'                               none given = one module 81/1:149)
'   --sv A/S:N=V                SV N of module A/S starts as V
'   --port A/S:P=0|1            port P of module A/S starts off/on (e.g. an input)
'   --file PATH                 more options from a text file (# starts a comment)
'   --interface-version N       the version byte the interface answers (default 17)
'   --station LocoCentral|Intellibox, --station-version N, --slots N   (defaults LocoCentral, 10, 32)
' Console: input <address> <0|1>     sends OPC_INPUT_REP B2 for that sensor address (and sets the
'                                    module inputs configured for it)
'          port <A/S> <port> <0|1>   sets a module port (an input for multiport reads)
'          sv <A/S> <n> | slot <n> | cv <address> <cv> | reg <n>   print the state
Imports System.Collections.Generic
Imports System.IO

Module Program
    ReadOnly Gate As New Object
    Dim Writer As FileStream
    Public InterfaceVersion As Integer = 17
    Public Modules As New List(Of SvModule)
    Public Station As New CommandStation

    Function Main(Args As String()) As Integer
        Dim PtyPath As String = Nothing
        Dim Settings As New List(Of String)
        Dim Options As New List(Of String)(Args)
        Dim i As Integer = 0
        Do While i + 1 < Options.Count
            Dim Value = Options(i + 1)
            Select Case Options(i).TrimStart("-"c)
                Case "pty" : PtyPath = Value
                Case "file"
                    For Each Line In File.ReadAllLines(Value)
                        Dim Parts = Line.Split("#"c)(0).Trim().Split(New Char() {" "c}, 2, StringSplitOptions.RemoveEmptyEntries)
                        If Parts.Length = 2 Then Options.Add(Parts(0)) : Options.Add(Parts(1).Trim())
                    Next
                Case "module"
                    Dim P = Value.Split("/"c, ":"c)
                    Modules.Add(New SvModule(CInt(P(0)), CInt(P(1)), CInt(P(2))))
                Case "sv", "port" : Settings.Add(Options(i).TrimStart("-"c) & ":" & Value)
                Case "interface-version" : InterfaceVersion = CInt(Value)
                Case "station" : Station.Reg(0) = If(Value.ToLower() = "intellibox", 2, 1)
                Case "station-version" : Station.Version = CInt(Value)
                Case "slots" : Station.Reg(1) = CInt(Value)
                Case Else
                    Console.Error.WriteLine("unknown option " & Options(i))
                    Return 2
            End Select
            i += 2
        Loop
        If Modules.Count = 0 Then Modules.Add(New SvModule(81, 1, 149))
        For Each M In Modules
            Print("module " & M.Name & " version " & M.Version)
        Next
        For Each Setting In Settings
            Dim P = Setting.Split(":"c, "="c)
            If P(0) = "sv" Then FindModule(P(1)).SV(CInt(P(2))) = CInt(P(3)) Else FindModule(P(1)).SetPort(CInt(P(2)), P(3) = "1")
        Next
        Print("station " & If(Station.Reg(0) = 2, "Intellibox", "LocoCentral") & " version " & Station.Version & " slots " & Station.Reg(1))
        Dim Reader As New FileStream(PtyPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Writer = New FileStream(PtyPath, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim ConsoleThread As New Threading.Thread(AddressOf ConsoleLoop) With {.IsBackground = True}
        ConsoleThread.Start()
        Print("ready")

        Dim Buffer(255) As Byte
        Dim Message As New List(Of Byte)
        Dim Length As Integer
        Do
            Dim Count As Integer
            Try
                Count = Reader.Read(Buffer, 0, Buffer.Length)
            Catch Ex As IOException
                Count = 0
            End Try
            If Count <= 0 Then Return 0
            For j = 0 To Count - 1
                Dim B = Buffer(j)
                If B >= &H80 Then
                    Message.Clear()
                    Length = If((B And &H60) = &H60, 0, ((B And &H60) >> 5) * 2 + 2)
                ElseIf Message.Count = 0 Then
                    Continue For
                End If
                Message.Add(B)
                If Length = 0 AndAlso Message.Count = 2 Then Length = B
                If Message.Count = Length Then
                    SyncLock Gate
                        Handle(Message.ToArray())
                    End SyncLock
                    Message.Clear()
                End If
            Next
        Loop
    End Function

    Sub Print(Text As String)
        Console.WriteLine(Text)
    End Sub

    ''' <summary>Writes bytes to the bus as they are (no check byte).</summary>
    Sub Write(Bytes As Byte())
        Writer.Write(Bytes, 0, Bytes.Length)
        Writer.Flush()
    End Sub

    ''' <summary>Sends a LocoNet message: the given bytes and their check byte.</summary>
    Sub Send(ParamArray Values As Integer())
        Dim Bytes(Values.Length) As Byte
        Bytes(Values.Length) = &HFF
        For i = 0 To Values.Length - 1
            Bytes(i) = CByte(Values(i))
            Bytes(Values.Length) = Bytes(Values.Length) Xor Bytes(i)
        Next
        Write(Bytes)
    End Sub

    ''' <summary>Sends OPC_PEER_XFER from Src to Dst with D(1) .. D(8); their bit 7 goes into PXCT1/PXCT2.</summary>
    Sub SendPeer(Src As Integer, Dst As Integer, Dsth As Integer, D As Integer())
        Dim Pxct1 = 0, Pxct2 = 0
        For i = 0 To 3
            If D(i + 1) >= &H80 Then Pxct1 = Pxct1 Or (1 << i)
            If D(i + 5) >= &H80 Then Pxct2 = Pxct2 Or (1 << i)
        Next
        Send(&HE5, &H10, Src, Dst, Dsth, Pxct1, D(1) And &H7F, D(2) And &H7F, D(3) And &H7F, D(4) And &H7F,
             Pxct2, D(5) And &H7F, D(6) And &H7F, D(7) And &H7F, D(8) And &H7F)
    End Sub

    Sub Handle(Message As Byte())
        Print("rx " & BitConverter.ToString(Message).Replace("-", " "))
        Write(Message)
        Dim Check As Byte = 0
        For Each B In Message
            Check = Check Xor B
        Next
        If Check <> &HFF Then Print("bad check byte") : Exit Sub
        Select Case Message(0)
            Case &H81
                Write(New Byte() {CByte(InterfaceVersion)})
            Case &HB0
                Dim Address = (Message(1) Or CInt(Message(2) And &HF) << 7) + 1
                Dim Closed = (Message(2) And &H20) <> 0, Active = (Message(2) And &H10) <> 0
                Print("switch " & Address & If(Closed, " closed", " thrown") & If(Active, " on", " off"))
                For Each M In Modules
                    M.Switch(Address, Closed, Active)
                Next
            Case &HE5
                If Message.Length <> 16 Then Exit Sub
                Dim D(8) As Integer
                For i = 0 To 3
                    D(i + 1) = Message(6 + i) Or If((Message(5) >> i And 1) = 1, &H80, 0)
                    D(i + 5) = Message(11 + i) Or If((Message(10) >> i And 1) = 1, &H80, 0)
                Next
                If Message(3) = &H50 AndAlso Message(4) = &H6F Then
                    Station.Register(D)
                Else
                    For Each M In Modules
                        If (Message(3) = 0 OrElse Message(3) = M.SV(1)) AndAlso (D(5) = 0 OrElse D(5) = M.SV(2)) Then M.Request(D)
                    Next
                End If
            Case Else
                Station.Handle(Message)
        End Select
    End Sub

    Function FindModule(Name As String) As SvModule
        For Each M In Modules
            If M.Name = Name Then Return M
        Next
        Throw New ArgumentException("no module " & Name)
    End Function

    Sub ConsoleLoop()
        Do
            Dim Line = Console.ReadLine()
            If Line Is Nothing Then Exit Do
            Dim W = Line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            If W.Length = 0 Then Continue Do
            SyncLock Gate
                Try
                    Select Case W(0)
                        Case "input"
                            Dim Sensor = CInt(W(1)) - 1, Active = W(2) = "1"
                            Send(&HB2, Sensor >> 1 And &H7F, &H40 Or (Sensor >> 8 And &HF) Or (Sensor And 1) << 5 Or If(Active, &H10, 0))
                            Print("input " & W(1) & If(Active, " on", " off"))
                            For Each M In Modules
                                M.Input(Sensor + 1, Active)
                            Next
                        Case "port" : FindModule(W(1)).SetPort(CInt(W(2)), W(3) = "1")
                        Case "sv" : Print("module " & W(1) & " SV" & W(2) & " = " & FindModule(W(1)).SV(CInt(W(2))))
                        Case "slot" : Station.PrintSlot(CInt(W(1)))
                        Case "cv" : Station.PrintCV(CInt(W(1)), CInt(W(2)))
                        Case "reg" : Station.PrintRegister(CInt(W(1)))
                        Case Else : Print("commands: input <address> <0|1>, port <A/S> <port> <0|1>, sv <A/S> <n>, slot <n>, cv <address> <cv>, reg <n>")
                    End Select
                Catch Ex As Exception
                    Print("error: " & Ex.Message)
                End Try
            End SyncLock
        Loop
    End Sub

End Module
