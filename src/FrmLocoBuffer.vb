' Shows a dialog that reports the Windows version the program runs on, after asking the interface
' for its buffer version over the connection owned by FrmMain. While the form is open it keeps the
' shared flag frmLocoBuffer_open True in Module1. On load it zeroes the shared Counter, sends two
' bytes through FrmMain.SendChar and calls FrmMain.CounterCheck. Only after that call returns does
' it fill the labels, using GetOSVersion and Environment.OSVersion.
#Region "Imports"
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.FileIO
Imports System
Imports System.Windows.Forms
Imports System.IO.FileMode

#End Region

Friend Class FrmLocoBuffer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clearing the flag here and again in FormClosed leaves it False however the form is closed,
    ''' whether through OK or the window's own close box.
    ''' </summary>
    Private Sub CmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        'lesfunktion schluss machen
        frmLocoBuffer_open = False

        Me.Close()

    End Sub

    ''' <summary>
    ''' The order matters here. The flag is raised and Counter is zeroed before the two bytes go
    ''' out, so the exchange starts from a count of zero. The labels are written only after
    ''' CounterCheck returns, so a slow reply delays the form's contents.
    ''' </summary>
    Private Sub FrmLocoBuffer_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        frmLocoBuffer_open = True

        Counter = 0
        'abusivement, on lit g la version du buffer
        FrmMain.SendChar(&H81) 'lance dialogue vers l'interface
        FrmMain.SendChar(&H7E) 'demande la version

        'On boucle jusqu'g ce que le dialogue avec le buffer soit termin
        FrmMain.CounterCheck()

        lblOSVersion.Text = GetOSVersion() 'push the text in the tetxbox
        lblPlatform.Text = "PlatformId = " & Environment.OSVersion.Platform.ToString()
        lblMajor.Text = "MajorVersion = " & Environment.OSVersion.Version.Major.ToString()
        lblMinor.Text = "MinorVersion = " & Environment.OSVersion.Version.Minor.ToString()
        Label9.Text = "CSDVersion = " & Environment.OSVersion.ServicePack.ToString()

    End Sub

    Private Sub FrmLocoBuffer_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        frmLocoBuffer_open = False
    End Sub

    ''' <summary>
    ''' Picks a name from the platform first and then from the major and minor version numbers.
    ''' Win32NT with major 6 and minor 1 gives "Windows7", and Win32Windows with minor 10 gives
    ''' "Win98".
    ''' </summary>
    Private Function GetOSVersion() As String
        ' uses the Environment.OSVersion object
        ' to retreive the OS Name (includes version information)
        ' Should work for Win9x/NT only

        Select Case Environment.OSVersion.Platform

            Case PlatformID.Win32S
                Return "Win 3.1"

            Case PlatformID.Win32Windows
                Select Case Environment.OSVersion.Version.Minor
                    Case 0
                        Return "Win95"
                    Case 10
                        Return "Win98"
                    Case 90
                        Return "WinME"
                    Case Else
                        Return "Unknown Win32"
                End Select

            ' Any NT version not listed falls into one of the "Unknown" branches. Major 10 gives
            ' "Unknown Win32NT", and major 6 with minor 3 gives "Unknown Win32NT6".
            Case PlatformID.Win32NT
                Select Case Environment.OSVersion.Version.Major
                    Case 3 : Return "NT 3.51"
                    Case 4 : Return "NT 4.0"
                    Case 5
                        Select Case Environment.OSVersion.Version.Minor
                            Case 0 : Return "Win2000"
                            Case 1 : Return "WinXP"
                            Case 2 : Return "Win2003"
                            Case Else : Return "Unknown Win32NT5"
                        End Select
                    Case 6
                        Select Case Environment.OSVersion.Version.Minor
                            Case 0 : Return "Vista"
                            Case 1 : Return "Windows7"
                            Case 2 : Return "Windows8"
                            Case Else : Return "Unknown Win32NT6"
                        End Select
                    Case Else
                        Return "Unknown Win32NT"
                End Select

            Case PlatformID.WinCE
                Return "Win CE"

            Case PlatformID.Unix
                Return "Unix"

            Case PlatformID.MacOSX
                Return "MacOSX"

            Case Else
                Return "Unknown"

        End Select

    End Function

End Class
