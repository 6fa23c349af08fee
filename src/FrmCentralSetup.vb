''' <summary>
''' Holds two register values as decimal text in Reg0x40 and Reg0x41, which the controls edit one
''' bit at a time and which are sent onward on request. Each pair of radio buttons clears or sets a
''' single bit through its CheckedChanged handler. The scroll bar replaces the low four bits of
''' Reg0x40. CentralSetup selects the radio buttons from the shared Central* flags, and that
''' selection runs the same handlers. WriteDefault_Click fills the shared fields destl, cmd and
''' Data2 to Data8 before each of its calls to FrmMain.Loconet_Send_E5, sending both registers and
''' then BDadr split across registers &amp;H43 and &amp;H44.
''' </summary>
Friend Class FrmCentralSetup
	Inherits System.Windows.Forms.Form

    Private ReadOnly IsInitializing As Boolean

    Private Sub FrmCentralSetup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Language_CentralSetup()
    End Sub
    ''' <summary>
    ''' Each handler acts only when its button becomes checked, so within a pair only the newly
    ''' selected button changes the register. And 191 clears bit 6 and any bit above 7; for example,
    ''' 100 And 191 = 36.
    ''' </summary>
    Private Sub BDanswer_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BDanswer_0.CheckedChanged

        If BDanswer_0.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) And 191)
            'reg 65
        End If
    End Sub
    ''' <summary>
    ''' Or 64 sets bit 6 and leaves the other bits as they are; for example, 36 Or 64 = 100.
    ''' </summary>
    Private Sub BDanswer_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BDanswer_1.CheckedChanged

        If BDanswer_1.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) Or 64)
            'reg 65
        End If
    End Sub
    ''' <summary>
    ''' The pairs from here to StopSpeedButton own bits 5, 4, 3, 2, 1 and 0 of Reg0x41 in turn. The
    ''' "_0" mask is 255 minus the bit value, and the "_1" value is the bit itself.
    ''' </summary>
    Private Sub SpeedStopIdle_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SpeedStopIdle_0.CheckedChanged

        If SpeedStopIdle_0.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) And 223)
            'reg 65
        End If
    End Sub
    Private Sub SpeedStopIdle_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SpeedStopIdle_1.CheckedChanged

        If SpeedStopIdle_1.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) Or 32)
            'reg 65
        End If
    End Sub
    Private Sub Railcombutton_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Railcombutton_0.CheckedChanged

        If Railcombutton_0.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) And 239)
            'reg 65
        End If
    End Sub
    Private Sub Railcombutton_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Railcombutton_1.CheckedChanged

        If Railcombutton_1.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) Or 16)
            'reg 65
        End If
    End Sub
    Private Sub HandheldIDbutton_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HandheldIDbutton_0.CheckedChanged

        If HandheldIDbutton_0.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) And 247)
            'reg 65
        End If
    End Sub
    Private Sub HandheldIDbutton_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HandheldIDbutton_1.CheckedChanged

        If HandheldIDbutton_1.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) Or 8)
            'reg 65
        End If
    End Sub
    Private Sub AdrMoveButton_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AdrMoveButton_0.CheckedChanged

        If AdrMoveButton_0.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) And 251)

            'reg 65
        End If
    End Sub
    Private Sub AdrMoveButton_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AdrMoveButton_1.CheckedChanged

        If AdrMoveButton_1.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) Or 4)
            'reg 65
        End If
    End Sub
    Private Sub RailsyncButton_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RailsyncButton_0.CheckedChanged

        If RailsyncButton_0.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) And 253)
            'reg 65
        End If
    End Sub
    Private Sub RailsyncButton_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RailsyncButton_1.CheckedChanged

        If RailsyncButton_1.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) Or 2)
            'reg 65
        End If
    End Sub
    Private Sub StopSpeedButton_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StopSpeedButton_0.CheckedChanged

        If StopSpeedButton_0.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) And 254)
            'reg 65
        End If
    End Sub
    Private Sub StopSpeedButton_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StopSpeedButton_1.CheckedChanged

        If StopSpeedButton_1.Checked Then
            Reg0x41.Text = CStr(CLng(Reg0x41.Text) Or 1)
            'reg 65
        End If
    End Sub
    ''' <summary>
    ''' StartDef and SpeedDef own bits 4 and 6 of Reg0x40. The scroll bar owns bits 0 to 3, so these
    ''' masks keep the brightness nibble.
    ''' </summary>
    Private Sub StartDef_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StartDef_0.CheckedChanged

        If StartDef_0.Checked Then
            Reg0x40.Text = CStr(CLng(Reg0x40.Text) And 239)
        End If
    End Sub
    Private Sub StartDef_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StartDef_1.CheckedChanged

        If StartDef_1.Checked Then
            Reg0x40.Text = CStr(CLng(Reg0x40.Text) Or 16)
        End If
    End Sub
    Private Sub SpeedDef_0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SpeedDef_0.CheckedChanged

        If SpeedDef_0.Checked Then
            Reg0x40.Text = CStr(CLng(Reg0x40.Text) And 191)
        End If
    End Sub
    Private Sub SpeedDef_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SpeedDef_1.CheckedChanged

        If SpeedDef_1.Checked Then
            Reg0x40.Text = CStr(CLng(Reg0x40.Text) Or 64)
        End If
    End Sub
    Public Sub WriteDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WriteDefault.Click
        ' A failing step, such as CByte on text above 255, does not stop the remaining sends, but
        ' the address registers are sent only while no step has failed. The form still closes at
        ' the end.
        On Error Resume Next
        ' Nothing is sent unless FrmMain.LBversion_0 is visible. Otherwise Counter is set to 10000
        ' and FrmMain.CounterCheck is called instead.
        If FrmMain.LBversion_0.Visible Then
            CheckCentral = True
            ReadBroadcast = False

            ' Every message reuses the same shared fields, so each block assigns all of them again
            ' before its send. Data2 names the register and Data4 carries its value.
            destl = 80
            cmd = 1
            Data2 = &H40
            Data4 = CByte(Reg0x40.Text)
            Data5 = 0
            Data6 = 0
            Data7 = 0
            Data8 = 0
            FrmMain.Loconet_Send_E5()

            destl = 80
            cmd = 1
            Data2 = &H41
            Data4 = CByte(Reg0x41.Text)
            Data5 = 0
            Data6 = 0
            Data7 = 0
            Data8 = 0
            FrmMain.Loconet_Send_E5()

            destl = 80
            cmd = 1
            Data2 = &H43
            ' The address is split into 7-bit parts: the low seven bits go to &H43 and the rest to
            ' &H44. For example, 256 gives 0 and 2, and 2047 gives 127 and 15.
            Data4 = CByte(CLng(BDadr.Text) And 127)
            Data5 = 0
            Data6 = 0
            Data7 = 0
            Data8 = 0
            If Err.Number = 0 Then FrmMain.Loconet_Send_E5()

            destl = 80
            cmd = 1
            Data2 = &H44
            Data4 = CByte(CLng(BDadr.Text) \ 128)
            Data5 = 0
            Data6 = 0
            Data7 = 0
            Data8 = 0
            If Err.Number = 0 Then FrmMain.Loconet_Send_E5()

        Else
            Counter = 10000
            FrmMain.CounterCheck()
        End If
        ' Any error left from the steps above is shown once here, before the form closes.
        If Err.Number Then
            MsgBox(ErrorToString, MsgBoxStyle.Exclamation, "RENVETO27")
        End If
        Me.Close()
    End Sub
    Private Sub VScroll5_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll5.Scroll
        ' Only EndScroll updates the values, so intermediate scroll events change nothing.
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.EndScroll
                ' The scale is inverted: NewValue 3 gives brightness 12.
                Brightness.Text = CStr(15 - eventArgs.NewValue)
                ' The register keeps its bits 4 to 7 and takes the brightness as its low nibble.
                ' For example, 80 with brightness 12 gives (80 And 240) + 12 = 92. The mask 240
                ' also drops any bit above 7.
                Reg0x40.Text = CStr(CShort(CLng(Reg0x40.Text) And 240) + CDbl(Brightness.Text))
        End Select
    End Sub
    Private Sub BDadr_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles BDadr.KeyUp
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' An entry that is no number, or one outside 1 to 2047, falls back to 256.
        If Not IsNumeric(BDadr.Text) Then
            BDadr.Text = "256"
        ElseIf CDbl(BDadr.Text) > 2047 Or CDbl(BDadr.Text) < 1 Then
            BDadr.Text = "256"
        ElseIf KeyCode > 0 And KeyCode < 8 Or KeyCode > 8 And KeyCode < 48 Or KeyCode > 57 Then

        End If
    End Sub
    ''' <summary>
    ''' Each flag selects one button of its pair. Setting Checked raises CheckedChanged only when
    ''' the value actually changes, so a button that is already selected does not rewrite its bit.
    ''' The register text boxes must already hold numbers, because the handlers pass them to CLng.
    ''' </summary>
    Sub CentralSetup()
        If CentralSpeed = False Then
            SpeedDef_0.Checked = True
        Else
            SpeedDef_1.Checked = True
        End If
        If CentralStart = False Then
            StartDef_0.Checked = True
        Else
            StartDef_1.Checked = True
        End If
        ' Only the Brightness text is set here; the low nibble of Reg0x40 changes only through
        ' VScroll5_Scroll.
        Brightness.Text = CStr(CentralBrightness)
        If CentralSSB = False Then
            StopSpeedButton_0.Checked = True
        Else
            StopSpeedButton_1.Checked = True
        End If
        If CentralRsB = False Then
            RailsyncButton_0.Checked = True
        Else
            RailsyncButton_1.Checked = True
        End If
        If CentralAMB = False Then
            AdrMoveButton_0.Checked = True
        Else
            AdrMoveButton_1.Checked = True
        End If
        If CentralHIDB = False Then
            HandheldIDbutton_0.Checked = True
        Else
            HandheldIDbutton_1.Checked = True
        End If
		If CentralRcB = False Then
			Railcombutton_0.Checked = True
		Else
			Railcombutton_1.Checked = True
		End If
        If CentralSSI = False Then
            SpeedStopIdle_0.Checked = True
        Else
            SpeedStopIdle_1.Checked = True
        End If
        If CentralBDA = False Then
            BDanswer_0.Checked = True
        Else
            BDanswer_1.Checked = True
        End If
    End Sub
End Class
