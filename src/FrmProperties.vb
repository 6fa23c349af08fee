' Lets the user pick a serial port and an interface type with its speed, then hands the choice
' back to the main form. Loading shows the info panel for the current Taal value, fills the port
' list and checks the radio button matching Com_Interface. It then closes the main form's port and
' stops its timing. Each radio button's handler rewrites the shared Com_Interface, ComPortSettings
' and baud box, and OK turns those values into a reopened port through FrmMain. Cancel instead
' reopens the old port under its saved caption.
Option Strict Off
Option Explicit On

Imports System.IO.Ports
Friend Class FrmProperties
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while InitializeComponent runs in the constructor.
    ''' </summary>
    Private ReadOnly IsInitializing As Boolean
    ' Whether the port was open when the dialog opened, and the connection's text then.
    Private WasOpen As Boolean
    Private ComText As String

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        IsInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitializing = False
    End Sub

    Private Sub FrmProperties_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Byte
        Me.Height = 335
        Me.Width = 590
        ' Only the Info panel whose index equals Taal is shown, placed at the top; the others are
        ' hidden. Since i runs 0 to 3, the Case Else branches are never reached, and a Taal
        ' outside 0 to 3 leaves all four panels hidden.
        For i = 0 To 3
            If i = Taal Then
                Select Case i
                    Case 0
                        Info_0.Visible = True
                        Info_0.Top = 8
                        Info_0.Left = 240
                    Case 1
                        Info_1.Visible = True
                        Info_1.Top = 8
                        Info_1.Left = 240
                    Case 2
                        Info_2.Visible = True
                        Info_2.Top = 8
                        Info_2.Left = 240
                    Case 3
                        Info_3.Visible = True
                        Info_3.Top = 8
                        Info_3.Left = 240
                    Case Else
                        Info_0.Visible = True
                        Info_0.Top = 8
                        Info_0.Left = 240
                End Select
            Else
                Select Case i
                    Case 0
                        Info_0.Visible = False
                    Case 1
                        Info_1.Visible = False
                    Case 2
                        Info_2.Visible = False
                    Case 3
                        Info_3.Visible = False
                    Case Else
                        Info_0.Visible = False
                End Select
            End If
        Next

        Dim ports As String() = SerialPort.GetPortNames()
        If ports Is Nothing Then
            MsgBox("There are no Com Ports detected!")
            Me.Close()
        End If

        ' The box then shows the port the main form uses now, whether or not that name is in the
        ' list.
        cboComPort.Items.AddRange(ports)

        cboComPort.Text = FrmMain.SerialPort1.PortName
        ' The port number is everything after the first three characters: "COM12" gives
        ' Right("COM12", 2) = "12", so ComPortNr becomes 12.
        ComPortNr = CByte(Microsoft.VisualBasic.Right(cboComPort.Text, Len(cboComPort.Text) - 3))

        ' Checking a button that was not already checked raises its CheckedChanged handler below,
        ' which rewrites Com_Interface, ComPortSettings and the baud box. A stored 0 is therefore
        ' turned into 5 by Baudrate_3. The mapping is not in order: 2 checks Baudrate_0 and 1
        ' checks Baudrate_1.
        If Com_Interface = 1 Then
            Baudrate_1.Checked = True
        ElseIf Com_Interface = 2 Then
            Baudrate_0.Checked = True
        ElseIf Com_Interface = 3 Then
            Baudrate_2.Checked = True
        ElseIf Com_Interface = 4 Then
            Baudrate_4.Checked = True
        ElseIf Com_Interface = 5 Or Com_Interface = 0 Then
            Baudrate_3.Checked = True
        End If

        ' The current port is closed and timing stopped as soon as the dialog opens. OK opens the
        ' chosen port through Set_Comm_Port; Cancel reopens this one as it was.
        WasOpen = ComOpen
        ComText = FrmMain.InterfaceComm.Text
        FrmMain.CloseCom()
        FrmMain.InterfaceComm.Text = "Com"
        FrmMain.StopTiming()
    End Sub

    Private Sub CmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        ' With Resume Next every later step runs even after a failure. The check at the end
        ' reports only the latest error, and only after the dialog has closed.
        On Error Resume Next
        ' A port name typed into the box counts as one picked from the list.
        CboComPort_SelectedIndexChanged(cboComPort, EventArgs.Empty)
        ' Only interfaces 4 and 5 leave the baud box editable, so only they take their speed from
        ' it. "57600" gives ComPortSettings 2 and any other text gives 3; for example "19200"
        ' gives 3. For the other interfaces, ComSettings keeps whatever value it already had.
        If Com_Interface = 4 Or Com_Interface = 5 Then
            ComSettings = CboBaud.Text
            If CboBaud.Text = "57600" Then
                ComPortSettings = 2
            Else
                ComPortSettings = 3
            End If
        End If
        FrmMain.Set_Comm_Port()
        FrmMain.InterfaceSoort()
        FrmMain.StartTiming()
        FrmMain.BriraTraconf()
        FrmMain.mnuList.Enabled = False
        ' Str puts a leading space before a positive number, so port 3 at 57600 reads "Com 3 -
        ' 57600".
        FrmMain.InterfaceComm.Text = "Com" & Str(ComPortNr) & " - " & ComSettings
        Me.Close()
        If Err.Number Then
            MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "RENVETO01")
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' The port keeps its name and speed, whatever was picked in the dialog. Should it no longer
        ' open, the connection stays closed and the error is shown, as OK does.
        On Error Resume Next
        ' A port that was closed before the dialog stays closed, and the caption then keeps the
        ' "Com" set at load.
        If WasOpen Then FrmMain.SerialPort1.Open()
        If FrmMain.SerialPort1.IsOpen Then
            ComOpen = True
            FrmMain.InterfaceComm.Text = ComText
            FrmMain.InterfaceSoort()
            FrmMain.StartTiming()
        End If
        Me.Close()
        If Err.Number Then
            MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "RENVETO01")
        End If
    End Sub

    Private Sub CboComPort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboComPort.SelectedIndexChanged
        ' A listed name with no number after its third character, such as /dev/ttyS0, gives 0.
        ComPortNr = CByte(Val(Microsoft.VisualBasic.Right(cboComPort.Text, Len(cboComPort.Text) - 3)))
    End Sub

    ''' <summary>
    ''' Greys every label row and resets the main form's four timers to 150 ms. Each interface
    ''' handler calls this first and then blackens only its own rows, so just that set stands out.
    ''' </summary>
    Private Sub ColorDis()
        Label20_0.ForeColor = System.Drawing.Color.Gray
        Label21_0.ForeColor = System.Drawing.Color.Gray
        Label22_0.ForeColor = System.Drawing.Color.Gray
        Label23_0.ForeColor = System.Drawing.Color.Gray
        Label20_1.ForeColor = System.Drawing.Color.Gray
        Label21_1.ForeColor = System.Drawing.Color.Gray
        Label22_1.ForeColor = System.Drawing.Color.Gray
        Label23_1.ForeColor = System.Drawing.Color.Gray
        Label20_2.ForeColor = System.Drawing.Color.Gray
        Label21_2.ForeColor = System.Drawing.Color.Gray
        Label22_2.ForeColor = System.Drawing.Color.Gray
        Label23_2.ForeColor = System.Drawing.Color.Gray
        Label20_3.ForeColor = System.Drawing.Color.Gray
        Label21_3.ForeColor = System.Drawing.Color.Gray
        Label22_3.ForeColor = System.Drawing.Color.Gray
        Label23_3.ForeColor = System.Drawing.Color.Gray
        Label20_4.ForeColor = System.Drawing.Color.Gray
        Label21_4.ForeColor = System.Drawing.Color.Gray
        Label22_4.ForeColor = System.Drawing.Color.Gray
        Label23_4.ForeColor = System.Drawing.Color.Gray
        Label20_9.ForeColor = System.Drawing.Color.Gray
        Label21_9.ForeColor = System.Drawing.Color.Gray
        Label22_9.ForeColor = System.Drawing.Color.Gray
        Label23_9.ForeColor = System.Drawing.Color.Gray
        Label20_10.ForeColor = System.Drawing.Color.Gray
        Label21_10.ForeColor = System.Drawing.Color.Gray
        Label22_10.ForeColor = System.Drawing.Color.Gray
        Label23_10.ForeColor = System.Drawing.Color.Gray
        Label20_11.ForeColor = System.Drawing.Color.Gray
        Label21_11.ForeColor = System.Drawing.Color.Gray
        Label22_11.ForeColor = System.Drawing.Color.Gray
        Label23_11.ForeColor = System.Drawing.Color.Gray
        FrmMain.Timer4.Interval = 150
        FrmMain.Timer5.Interval = 150
        FrmMain.Timer6.Interval = 150
        FrmMain.Timer7.Interval = 150
    End Sub

    ''' <summary>
    ''' Fixed at 57600 with the baud box locked, and rows 0 and 2 highlighted. The handlers never
    ''' test Checked, so they also run when their button is cleared; the shared values left behind
    ''' come from whichever handler runs last.
    ''' </summary>
    Private Sub Baudrate_0_CheckedChanged(sender As Object, e As EventArgs) Handles Baudrate_0.CheckedChanged
        ColorDis()
        Label20_0.ForeColor = System.Drawing.Color.Black
        Label21_0.ForeColor = System.Drawing.Color.Black
        Label22_0.ForeColor = System.Drawing.Color.Black
        Label23_0.ForeColor = System.Drawing.Color.Black
        Label20_2.ForeColor = System.Drawing.Color.Black
        Label21_2.ForeColor = System.Drawing.Color.Black
        Label22_2.ForeColor = System.Drawing.Color.Black
        Label23_2.ForeColor = System.Drawing.Color.Black
        ComPortSettings = 2
        Com_Interface = 2
        CboBaud.Text = "57600"
        CboBaud.Enabled = False
    End Sub

    ''' <summary>
    ''' Fixed at 19200 with the baud box locked, and rows 1 and 3 highlighted.
    ''' </summary>
    Private Sub Baudrate_1_CheckedChanged(sender As Object, e As EventArgs) Handles Baudrate_1.CheckedChanged
        ColorDis()
        Label20_1.ForeColor = System.Drawing.Color.Black
        Label21_1.ForeColor = System.Drawing.Color.Black
        Label22_1.ForeColor = System.Drawing.Color.Black
        Label23_1.ForeColor = System.Drawing.Color.Black
        Label20_3.ForeColor = System.Drawing.Color.Black
        Label21_3.ForeColor = System.Drawing.Color.Black
        Label22_3.ForeColor = System.Drawing.Color.Black
        Label23_3.ForeColor = System.Drawing.Color.Black
        ComPortSettings = 0
        Com_Interface = 1
        CboBaud.Text = "19200"
        CboBaud.Enabled = False
    End Sub

    ''' <summary>
    ''' Fixed at 19200 with the baud box locked, and row 4 highlighted.
    ''' </summary>
    Private Sub Baudrate_2_CheckedChanged(sender As Object, e As EventArgs) Handles Baudrate_2.CheckedChanged
        ColorDis()
        Label20_4.ForeColor = System.Drawing.Color.Black
        Label21_4.ForeColor = System.Drawing.Color.Black
        Label22_4.ForeColor = System.Drawing.Color.Black
        Label23_4.ForeColor = System.Drawing.Color.Black
        ComPortSettings = 0
        Com_Interface = 3
        FrmMain.mnuList.Enabled = False
        ' These must follow ColorDis, which would otherwise leave them at 150. This interface
        ' alone runs the timers at 700 ms and disables the main form's list menu.
        FrmMain.Timer4.Interval = 700
        FrmMain.Timer5.Interval = 700
        FrmMain.Timer6.Interval = 700
        FrmMain.Timer7.Interval = 700
        CboBaud.Text = "19200"
        CboBaud.Enabled = False
    End Sub

    ''' <summary>
    ''' Row 11 is highlighted and the speed starts at 57600.
    ''' </summary>
    Private Sub Baudrate_3_CheckedChanged(sender As Object, e As EventArgs) Handles Baudrate_3.CheckedChanged
        ColorDis()
        Label20_11.ForeColor = System.Drawing.Color.Black
        Label21_11.ForeColor = System.Drawing.Color.Black
        Label22_11.ForeColor = System.Drawing.Color.Black
        Label23_11.ForeColor = System.Drawing.Color.Black

        ComPortSettings = 2
        Com_Interface = 5
        CboBaud.Text = "57600"
        ' Left editable so OK can read a different speed back into ComSettings.
        CboBaud.Enabled = True
    End Sub

    ''' <summary>
    ''' Rows 9 and 10 are highlighted and the speed starts at 57600.
    ''' </summary>
    Private Sub Baudrate_4_CheckedChanged(sender As Object, e As EventArgs) Handles Baudrate_4.CheckedChanged
        ColorDis()
        Label20_9.ForeColor = System.Drawing.Color.Black
        Label21_9.ForeColor = System.Drawing.Color.Black
        Label22_9.ForeColor = System.Drawing.Color.Black
        Label23_9.ForeColor = System.Drawing.Color.Black
        Label20_10.ForeColor = System.Drawing.Color.Black
        Label21_10.ForeColor = System.Drawing.Color.Black
        Label22_10.ForeColor = System.Drawing.Color.Black
        Label23_10.ForeColor = System.Drawing.Color.Black

        ComPortSettings = 2
        Com_Interface = 4
        CboBaud.Text = "57600"
        ' Left editable, as for interface 5, so OK takes the speed typed here.
        CboBaud.Enabled = True
    End Sub

End Class
