Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.IO

''' <summary>
''' Runs the LocoNet stand-in (stubs/standin.sh) for a test, with its COM1 in the test's current
''' directory where the program opens "COM1"; sends lines to its console and collects what it prints.
''' The test host must run with stubs/ptyshim.so preloaded (stubs/test.sh).
''' </summary>
Friend Class StandIn
    Implements IDisposable

    ReadOnly Runner As Process
    ReadOnly Printed As New List(Of String)
    Dim Connected As FrmMain

    ''' <summary>Starts the stand-in with the given options (e.g. "--module", "81/1:149") and waits until it is ready.</summary>
    Sub New(ParamArray Options As String())
        Dim Run = Environment.CurrentDirectory
        Dim Repo = Run
        Do Until Directory.Exists(Path.Combine(Repo, "stubs"))
            Repo = Path.GetDirectoryName(Repo)
        Loop
        Dim Info As New ProcessStartInfo("setsid", "bash """ & Path.Combine(Repo, "stubs", "standin.sh") & """ """ & Run & """ " & String.Join(" ", Options))
        Info.UseShellExecute = False
        Info.RedirectStandardInput = True
        Info.RedirectStandardOutput = True
        Runner = Process.Start(Info)
        AddHandler Runner.OutputDataReceived, Sub(Sender, e)
                                                  If e.Data IsNot Nothing Then
                                                      SyncLock Printed
                                                          Printed.Add(e.Data)
                                                      End SyncLock
                                                  End If
                                              End Sub
        Runner.BeginOutputReadLine()
        If Not WaitFor("ready", 180000) OrElse Not File.Exists(Path.Combine(Run, "COM1")) Then
            Dispose()
            Throw New InvalidOperationException("The stand-in did not start: " & String.Join(" | ", Output()))
        End If
    End Sub

    ''' <summary>
    ''' Connects the program to the stand-in as FrmProperties' OK does (COM1, LocoBuffer at 57600)
    ''' and waits until the interface's answer made the senders ready; Dispose undoes it.
    ''' </summary>
    Function Connect() As FrmMain
        Connected = StartTests.MainForm()
        ComPortNr = 1
        ComPortSettings = 2
        Com_Interface = 2
        Connected.Set_Comm_Port()
        Connected.InterfaceSoort()
        Connected.StartTiming()
        If Not WaitUntil(Function() Connected.LBversion_0.Visible And LBV > 0) Then Throw New InvalidOperationException("The interface did not answer.")
        Return Connected
    End Function

    ''' <summary>Pumps the program's events until Condition holds; False after Timeout ms.</summary>
    Shared Function WaitUntil(Condition As Func(Of Boolean), Optional Timeout As Integer = 30000) As Boolean
        Dim Watch = Stopwatch.StartNew()
        Do Until Condition()
            If Watch.ElapsedMilliseconds > Timeout Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Types one line at the stand-in's console.</summary>
    Sub Send(Line As String)
        Runner.StandardInput.WriteLine(Line)
        Runner.StandardInput.Flush()
    End Sub

    Function Output() As String()
        SyncLock Printed
            Return Printed.ToArray()
        End SyncLock
    End Function

    ''' <summary>Waits until the stand-in has printed a line that contains Text; False after Timeout ms.</summary>
    Function WaitFor(Text As String, Optional Timeout As Integer = 5000) As Boolean
        Dim Watch = Stopwatch.StartNew()
        Do
            If Array.Exists(Output(), Function(Line) Line.Contains(Text)) Then Return True
            If Runner.HasExited OrElse Watch.ElapsedMilliseconds > Timeout Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Function

    ''' <summary>Stops the stand-in, its socat and script (their whole process group).</summary>
    Sub Dispose() Implements IDisposable.Dispose
        If Connected IsNot Nothing Then
            Connected.StopTiming()
            Connected.CloseCom()
            Connected.BriraTraconf()
            ComPortNr = 0
            ComPortSettings = 0
            Com_Interface = 0
            Connected = Nothing
        End If
        If Runner.HasExited Then Exit Sub
        Process.Start("kill", "-TERM -- -" & Runner.Id).WaitForExit()
        Runner.WaitForExit(10000)
    End Sub

End Class
