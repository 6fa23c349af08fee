' Keeps the form's controls for one slot in step with per-slot arrays, and sends function-group
' changes as six-byte messages. LoadSlot reads the slot number from SlotNr and copies that slot's
' speed, speed-step mode, direction and F0 to F28 flags from the arrays into the controls. It
' holds Calculation at False meanwhile, so the CheckedChanged handlers in this file return early
' instead of sending. Once Calculation is True again, ticking any of F9 to F28 writes that flag
' back to its array, rebuilds the 7-bit value of its whole group from the current checkboxes and
' passes it to Send_D4. Send_D4 writes the message and an inverted XOR checkbyte, then hands over
' to CounterCheck, with Calculation cleared for the duration.
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches every speed, direction and function control named here on or off together. LoadSlot
    ''' calls it with True before filling the controls, and then switches the speed-step buttons off
    ''' again when the slot is moving.
    ''' </summary>
    Private Sub SlotState(ByRef State As Boolean)
        RB_SpeedStep_0.Enabled = State
        RB_SpeedStep_1.Enabled = State
        RB_Direction_0.Enabled = State
        RB_Direction_1.Enabled = State
        HSB_SpeedSlider.Enabled = State
        CB_CheckF0.Enabled = State
        CB_CheckF.Enabled = State
        F29to32767.Enabled = State
        CB_CheckF1.Enabled = State
        CB_CheckF2.Enabled = State
        CB_CheckF3.Enabled = State
        CB_CheckF4.Enabled = State
        CB_CheckF5.Enabled = State
        CB_CheckF6.Enabled = State
        CB_CheckF7.Enabled = State
        CB_CheckF8.Enabled = State
        CB_CheckF9.Enabled = State
        CB_CheckF10.Enabled = State
        CB_CheckF11.Enabled = State
        CB_CheckF12.Enabled = State
        CB_CheckF13.Enabled = State
        CB_CheckF14.Enabled = State
        CB_CheckF15.Enabled = State
        CB_CheckF16.Enabled = State
        CB_CheckF17.Enabled = State
        CB_CheckF18.Enabled = State
        CB_CheckF19.Enabled = State
        CB_CheckF20.Enabled = State
        CB_CheckF21.Enabled = State
        CB_CheckF22.Enabled = State
        CB_CheckF23.Enabled = State
        CB_CheckF24.Enabled = State
        CB_CheckF25.Enabled = State
        CB_CheckF26.Enabled = State
        CB_CheckF27.Enabled = State
        CB_CheckF28.Enabled = State
        ' A disabled panel shows "?" as slot number. LoadSlot, the handlers and Send_D4 all
        ' convert SlotNr.Text to a number, so a valid slot number must be put back before any of
        ' them runs again, or the conversion raises.
        If State = False Then
            SlotNr.Text = "?"
        End If
    End Sub

    ''' <summary>
    ''' Fills the controls from the arrays for the slot whose number is in SlotNr.Text, which must
    ''' parse as an integer inside the arrays' bounds. The speed is read from SpeedActueel, shown in
    ''' TB_SpeedActueel and mirrored on the slider; then LoadSlot1 to LoadSlot4 copy the direction
    ''' and the F0 to F28 flags.
    ''' </summary>
    Private Sub LoadSlot()
        ' Held False for the whole load: each CheckedChanged handler below returns at once while
        ' it is False, so setting Checked here only updates the boxes and sends nothing. Send_D4
        ' also does nothing while it is False.
        Calculation = False
        SlotState(True)

        ' The speed-step mode can only be changed while the stored speed is 0; for a moving slot
        ' both radio buttons are disabled again right after SlotState enabled them.
        If SpeedActueel(CInt(SlotNr.Text)) = 0 Then
            RB_SpeedStep_0.Enabled = True
            RB_SpeedStep_1.Enabled = True
        Else
            RB_SpeedStep_0.Enabled = False
            RB_SpeedStep_1.Enabled = False
        End If

        ' SpeedStep False selects the 28-step range with the slider running 0 to 27, True the
        ' 128-step range with the slider running 0 to 127.
        If SpeedStep(CInt(SlotNr.Text)) = False Then
            RB_SpeedStep_0.Checked = True
            HSB_SpeedSlider.Maximum = 27
            ' The stored speed is divided by 4.7 and CByte rounds to the nearest whole number,
            ' ties to even: a stored 47 gives 10, and 127 gives about 27.02, which becomes 27, the
            ' slider's top.
            Dim Snelheid As Byte = CByte(SpeedActueel(CInt(SlotNr.Text)) / 4.7)    '8 9 10 11 12 14 16 17 18 19 20 22 23 25 27 28 29 31
            TB_SpeedActueel.Text = CStr(Snelheid)
            ' The slider is inverted: its Value is Maximum minus the speed, so speed 0 puts it at
            ' 27, speed 27 at 0, and speed 10 at 17.
            HSB_SpeedSlider.Value = HSB_SpeedSlider.Maximum - Snelheid
        Else
            RB_SpeedStep_1.Checked = True
            HSB_SpeedSlider.Maximum = 127
            TB_SpeedActueel.Text = CStr(SpeedActueel(CInt(SlotNr.Text)))
            ' Same inversion without scaling: speed 100 gives slider value 27, and speed 0 gives
            ' 127.
            HSB_SpeedSlider.Value = HSB_SpeedSlider.Maximum - SpeedActueel(CInt(SlotNr.Text))
        End If
        ' The four helpers only set the direction buttons and the Checked state of the function
        ' boxes. They run while Calculation is still False, so none of the handlers stores or
        ' sends anything.
        LoadSlot1()
        LoadSlot2()
        LoadSlot3()
        LoadSlot4()
        ' Only from here on do user clicks reach the handlers' array writes and Send_D4.
        Calculation = True
    End Sub

    ''' <summary>
    ''' Sets the direction button and F0 to F4 from the arrays. Each box is set both ways, so a box
    ''' left ticked from the previous slot is cleared.
    ''' </summary>
    Private Sub LoadSlot1()
        If Direction(CInt(SlotNr.Text)) = False Then
            RB_Direction_0.Checked = True
        Else
            RB_Direction_1.Checked = True
        End If

        If CheckF0(CInt(SlotNr.Text)) = True Then
            CB_CheckF0.Checked = True
        Else
            CB_CheckF0.Checked = False
        End If

        If CheckF1(CInt(SlotNr.Text)) = True Then
            CB_CheckF1.Checked = True
        Else
            CB_CheckF1.Checked = False
        End If

        If CheckF2(CInt(SlotNr.Text)) = True Then
            CB_CheckF2.Checked = True
        Else
            CB_CheckF2.Checked = False
        End If

        If CheckF3(CInt(SlotNr.Text)) = True Then
            CB_CheckF3.Checked = True
        Else
            CB_CheckF3.Checked = False
        End If

        If CheckF4(CInt(SlotNr.Text)) = True Then
            CB_CheckF4.Checked = True
        Else
            CB_CheckF4.Checked = False
        End If

    End Sub


    ''' <summary>
    ''' Copies F5 to F8 for the current slot into their boxes, setting each one either way.
    ''' </summary>
    Private Sub LoadSlot2()
        If CheckF5(CInt(SlotNr.Text)) = True Then
            CB_CheckF5.Checked = True
        Else
            CB_CheckF5.Checked = False
        End If

        If CheckF6(CInt(SlotNr.Text)) = True Then
            CB_CheckF6.Checked = True
        Else
            CB_CheckF6.Checked = False
        End If

        If CheckF7(CInt(SlotNr.Text)) = True Then
            CB_CheckF7.Checked = True
        Else
            CB_CheckF7.Checked = False
        End If

        If CheckF8(CInt(SlotNr.Text)) = True Then
            CB_CheckF8.Checked = True
        Else
            CB_CheckF8.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Copies F9 to F12; these boxes feed the groups sent with Y = &amp;H7 and Y = &amp;H5.
    ''' </summary>
    Private Sub LoadSlot3()
        If CheckF9(CInt(SlotNr.Text)) = True Then
            CB_CheckF9.Checked = True
        Else
            CB_CheckF9.Checked = False
        End If

        If CheckF10(CInt(SlotNr.Text)) = True Then
            CB_CheckF10.Checked = True
        Else
            CB_CheckF10.Checked = False
        End If

        If CheckF11(CInt(SlotNr.Text)) = True Then
            CB_CheckF11.Checked = True
        Else
            CB_CheckF11.Checked = False
        End If

        If CheckF12(CInt(SlotNr.Text)) = True Then
            CB_CheckF12.Checked = True
        Else
            CB_CheckF12.Checked = False
        End If

    End Sub


    ''' <summary>
    ''' Copies F13 to F28. The handlers split these into the F13 to F19 group, the F21 to F27 group,
    ''' and the F20/F28 pair that is sent together with F12.
    ''' </summary>
    Private Sub LoadSlot4()
        If CheckF13(CInt(SlotNr.Text)) = True Then
            CB_CheckF13.Checked = True
        Else
            CB_CheckF13.Checked = False
        End If

        If CheckF14(CInt(SlotNr.Text)) = True Then
            CB_CheckF14.Checked = True
        Else
            CB_CheckF14.Checked = False
        End If

        If CheckF15(CInt(SlotNr.Text)) = True Then
            CB_CheckF15.Checked = True
        Else
            CB_CheckF15.Checked = False
        End If

        If CheckF16(CInt(SlotNr.Text)) = True Then
            CB_CheckF16.Checked = True
        Else
            CB_CheckF16.Checked = False
        End If

        If CheckF17(CInt(SlotNr.Text)) = True Then
            CB_CheckF17.Checked = True
        Else
            CB_CheckF17.Checked = False
        End If

        If CheckF18(CInt(SlotNr.Text)) = True Then
            CB_CheckF18.Checked = True
        Else
            CB_CheckF18.Checked = False
        End If

        If CheckF19(CInt(SlotNr.Text)) = True Then
            CB_CheckF19.Checked = True
        Else
            CB_CheckF19.Checked = False
        End If

        If CheckF20(CInt(SlotNr.Text)) = True Then
            CB_CheckF20.Checked = True
        Else
            CB_CheckF20.Checked = False
        End If

        If CheckF21(CInt(SlotNr.Text)) = True Then
            CB_CheckF21.Checked = True
        Else
            CB_CheckF21.Checked = False
        End If

        If CheckF22(CInt(SlotNr.Text)) = True Then
            CB_CheckF22.Checked = True
        Else
            CB_CheckF22.Checked = False
        End If

        If CheckF23(CInt(SlotNr.Text)) = True Then
            CB_CheckF23.Checked = True
        Else
            CB_CheckF23.Checked = False
        End If

        If CheckF24(CInt(SlotNr.Text)) = True Then
            CB_CheckF24.Checked = True
        Else
            CB_CheckF24.Checked = False
        End If

        If CheckF25(CInt(SlotNr.Text)) = True Then
            CB_CheckF25.Checked = True
        Else
            CB_CheckF25.Checked = False
        End If

        If CheckF26(CInt(SlotNr.Text)) = True Then
            CB_CheckF26.Checked = True
        Else
            CB_CheckF26.Checked = False
        End If

        If CheckF27(CInt(SlotNr.Text)) = True Then
            CB_CheckF27.Checked = True
        Else
            CB_CheckF27.Checked = False
        End If

        If CheckF28(CInt(SlotNr.Text)) = True Then
            CB_CheckF28.Checked = True
        Else
            CB_CheckF28.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' F9, F10 and F11 form one group sent with Y = &amp;H7, in bits &amp;H10, &amp;H20 and
    ''' &amp;H40. Each of the three handlers rebuilds the whole value from all three boxes, so a
    ''' click on one never clears the others.
    ''' </summary>
    Private Sub CB_CheckF9_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF9.CheckedChanged
        ' Returns without storing or sending while the form is starting up or while LoadSlot is
        ' filling the boxes with Calculation held False.
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        ' Only the changed box is written back to its array; the other bits come from the boxes,
        ' which LoadSlot keeps equal to the arrays. Example: F9 and F11 ticked gives &H10 + &H40 =
        ' &H50.
        Dim g As Byte = 0
        If CB_CheckF9.Checked = True Then
            g = g + CByte(&H10)
            CheckF9(CInt(SlotNr.Text)) = True
        Else
            CheckF9(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF10.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF11.Checked = True Then
            g = g + CByte(&H40)
        End If
        ' The value never exceeds &H70 here, so the Byte additions cannot overflow.
        Send_D4(&H20, &H7, g)
    End Sub

    ''' <summary>
    ''' Builds the same value as F9's handler and differs only in updating CheckF10.
    ''' </summary>
    Private Sub CB_CheckF10_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF10.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF9.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF10.Checked = True Then
            g = g + CByte(&H20)
            CheckF10(CInt(SlotNr.Text)) = True
        Else
            CheckF10(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF11.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H7, g)
    End Sub

    ''' <summary>
    ''' Same group again; it updates only CheckF11.
    ''' </summary>
    Private Sub CB_CheckF11_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF11.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF9.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF10.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF11.Checked = True Then
            g = g + CByte(&H40)
            CheckF11(CInt(SlotNr.Text)) = True
        Else
            CheckF11(CInt(SlotNr.Text)) = False
        End If
        Send_D4(&H20, &H7, g)
    End Sub

    ''' <summary>
    ''' F12, F20 and F28 share one group, sent with Y = &amp;H5 in bits &amp;H10, &amp;H20 and
    ''' &amp;H40, and the handlers for F20 and F28 build the identical value. Example: F12 and F28
    ''' ticked gives &amp;H10 + &amp;H40 = &amp;H50.
    ''' </summary>
    Private Sub CB_CheckF12_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF12.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF12.Checked = True Then
            g = g + CByte(&H10)
            CheckF12(CInt(SlotNr.Text)) = True
        Else
            CheckF12(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF20.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF28.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H5, g)
    End Sub
    '---------------------------------------------------------------------------------
    Private Sub CB_CheckF13_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF13.CheckedChanged
        ' F13 to F19 form a seven-bit group sent with Y = &H8, from F13 in bit &H1 up to F19 in
        ' bit &H40. All seven handlers build the same value and differ only in the array entry
        ' they set.
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        ' Example: F13, F15 and F19 ticked gives &H1 + &H4 + &H40 = &H45. Bit &H80 is never set,
        ' so the total stays at most &H7F and fits the Byte.
        Dim g As Byte = 0
        If CB_CheckF13.Checked = True Then
            g = g + CByte(&H1)
            CheckF13(CInt(SlotNr.Text)) = True
        Else
            CheckF13(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF14.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF15.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF16.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF17.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF18.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF19.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H8, g)
    End Sub

    ''' <summary>
    ''' Same group and value as F13's handler; it updates only CheckF14.
    ''' </summary>
    Private Sub CB_CheckF14_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF14.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF13.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF14.Checked = True Then
            g = g + CByte(&H2)
            CheckF14(CInt(SlotNr.Text)) = True
        Else
            CheckF14(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF15.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF16.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF17.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF18.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF19.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H8, g)
    End Sub

    ''' <summary>
    ''' Same group; F15 is bit &amp;H4 and only CheckF15 is stored.
    ''' </summary>
    Private Sub CB_CheckF15_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF15.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF13.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF14.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF15.Checked = True Then
            g = g + CByte(&H4)
            CheckF15(CInt(SlotNr.Text)) = True
        Else
            CheckF15(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF16.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF17.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF18.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF19.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H8, g)
    End Sub

    Private Sub CB_CheckF16_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF16.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF13.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF14.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF15.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF16.Checked = True Then
            g = g + CByte(&H8)
            CheckF16(CInt(SlotNr.Text)) = True
        Else
            CheckF16(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF17.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF18.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF19.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H8, g)
    End Sub

    Private Sub CB_CheckF17_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF17.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF13.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF14.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF15.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF16.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF17.Checked = True Then
            g = g + CByte(&H10)
            CheckF17(CInt(SlotNr.Text)) = True
        Else
            CheckF17(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF18.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF19.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H8, g)
    End Sub

    ''' <summary>
    ''' Same group; F18 is bit &amp;H20 and only CheckF18 is stored.
    ''' </summary>
    Private Sub CB_CheckF18_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF18.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF13.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF14.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF15.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF16.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF17.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF18.Checked = True Then
            g = g + CByte(&H20)
            CheckF18(CInt(SlotNr.Text)) = True
        Else
            CheckF18(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF19.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H8, g)
    End Sub

    Private Sub CB_CheckF19_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF19.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF13.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF14.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF15.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF16.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF17.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF18.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF19.Checked = True Then
            g = g + CByte(&H40)
            CheckF19(CInt(SlotNr.Text)) = True
        Else
            CheckF19(CInt(SlotNr.Text)) = False
        End If
        Send_D4(&H20, &H8, g)
    End Sub

    '----------------------------------------------------------------------------------
    Private Sub CB_CheckF20_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF20.CheckedChanged
        ' Part of the F12/F20/F28 group sent with Y = &H5; it rebuilds the same value as F12's
        ' handler and stores only CheckF20.
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF12.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF20.Checked = True Then
            g = g + CByte(&H20)
            CheckF20(CInt(SlotNr.Text)) = True
        Else
            CheckF20(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF28.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H5, g)
    End Sub

    ''' <summary>
    ''' F21 to F27 form the last seven-bit group, sent with Y = &amp;H9 in bits &amp;H1 to &amp;H40,
    ''' built the same way as the F13 to F19 group.
    ''' </summary>
    Private Sub CB_CheckF21_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF21.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF21.Checked = True Then
            g = g + CByte(&H1)
            CheckF21(CInt(SlotNr.Text)) = True
        Else
            CheckF21(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF22.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF23.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF24.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF25.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF26.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF27.Checked = True Then
            g = g + CByte(&H40)
        End If
        ' Example: only F22 and F27 ticked gives &H2 + &H40 = &H42.
        Send_D4(&H20, &H9, g)
    End Sub

    ''' <summary>
    ''' Same group as F21's handler; it stores only CheckF22, in bit &amp;H2.
    ''' </summary>
    Private Sub CB_CheckF22_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF22.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF21.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF22.Checked = True Then
            g = g + CByte(&H2)
            CheckF22(CInt(SlotNr.Text)) = True
        Else
            CheckF22(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF23.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF24.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF25.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF26.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF27.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H9, g)
    End Sub

    Private Sub CB_CheckF23_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF23.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF21.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF22.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF23.Checked = True Then
            g = g + CByte(&H4)
            CheckF23(CInt(SlotNr.Text)) = True
        Else
            CheckF23(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF24.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF25.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF26.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF27.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H9, g)
    End Sub

    ''' <summary>
    ''' Same group; F24 is bit &amp;H8.
    ''' </summary>
    Private Sub CB_CheckF24_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF24.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF21.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF22.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF23.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF24.Checked = True Then
            g = g + CByte(&H8)
            CheckF24(CInt(SlotNr.Text)) = True
        Else
            CheckF24(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF25.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF26.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF27.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H9, g)
    End Sub

    Private Sub CB_CheckF25_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF25.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF21.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF22.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF23.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF24.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF25.Checked = True Then
            g = g + CByte(&H10)
            CheckF25(CInt(SlotNr.Text)) = True
        Else
            CheckF25(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF26.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF27.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H9, g)
    End Sub


    ''' <summary>
    ''' Same group; F26 is bit &amp;H20.
    ''' </summary>
    Private Sub CB_CheckF26_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF26.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF21.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF22.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF23.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF24.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF25.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF26.Checked = True Then
            g = g + CByte(&H20)
            CheckF26(CInt(SlotNr.Text)) = True
        Else
            CheckF26(CInt(SlotNr.Text)) = False
        End If
        If CB_CheckF27.Checked = True Then
            g = g + CByte(&H40)
        End If
        Send_D4(&H20, &H9, g)
    End Sub

    Private Sub CB_CheckF27_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF27.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        Dim g As Byte = 0
        If CB_CheckF21.Checked = True Then
            g = g + CByte(&H1)
        End If
        If CB_CheckF22.Checked = True Then
            g = g + CByte(&H2)
        End If
        If CB_CheckF23.Checked = True Then
            g = g + CByte(&H4)
        End If
        If CB_CheckF24.Checked = True Then
            g = g + CByte(&H8)
        End If
        If CB_CheckF25.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF26.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF27.Checked = True Then
            g = g + CByte(&H40)
            CheckF27(CInt(SlotNr.Text)) = True
        Else
            CheckF27(CInt(SlotNr.Text)) = False
        End If
        Send_D4(&H20, &H9, g)
    End Sub
    '-------------------------------------------------------------------
    Private Sub CB_CheckF28_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckF28.CheckedChanged
        If IsInitializing = True Then
            Exit Sub
        ElseIf Calculation = False Then
            Exit Sub
        End If
        ' Closes the F12/F20/F28 group: F28 sits in bit &H40 next to F12 in &H10 and F20 in &H20.
        Dim g As Byte = 0
        If CB_CheckF12.Checked = True Then
            g = g + CByte(&H10)
        End If
        If CB_CheckF20.Checked = True Then
            g = g + CByte(&H20)
        End If
        If CB_CheckF28.Checked = True Then
            g = g + CByte(&H40)
            CheckF28(CInt(SlotNr.Text)) = True
        Else
            CheckF28(CInt(SlotNr.Text)) = False
        End If
        Send_D4(&H20, &H5, g)
    End Sub

    ''' <summary>
    ''' Writes one message made of &amp;HD4, X, the slot number, Y and Z, followed by the inverted
    ''' XOR of those five, then calls CounterCheck. If LBversion_0 is hidden, nothing is written and
    ''' Counter is set to 10000 before CounterCheck runs. Every caller in this file passes X =
    ''' &amp;H20.
    ''' </summary>
    Private Sub Send_D4(X As Byte, Y As Byte, Z As Byte)
        ' Calculation is cleared for the send and set back at the end, so a call made while it is
        ' already False does nothing at all.
        If Calculation = True Then
            Calculation = False
            ' From here on, a runtime error in the send is recorded in Err instead of stopping the
            ' method. This lets the check below report it and still restore Calculation.
            On Error Resume Next
            If LBversion_0.Visible = True Then    'JMRI of USB-knop
                ' DebugAccept and Counter are reset before the bytes go out. CounterCheck then
                ' runs with Counter at 0, whereas the hidden branch calls it with 10000.
                DebugAccept = True
                Counter = 0
                SendChar(&HD4)
                SendChar(X)
                ' The slot number is read from the text box rather than passed in, so the box must
                ' still hold the slot the value was built for.
                SendChar(SlotNr.Text)
                SendChar(Y)
                SendChar(Z)
                ' XOR of all five bytes. Example with X = &H20, slot 3, Y = &H9 and Z = &H5: &HD4
                ' Xor &H20 = &HF4, Xor 3 = &HF7, Xor &H9 = &HFE, Xor &H5 = &HFB. The result fits a
                ' Byte only while the slot number is 0 to 255.
                CheckByte = CByte(&HD4 Xor X Xor CLng(SlotNr.Text) Xor Y Xor Z)    'Of 212
                ' Not on a Byte flips all eight bits, so the example above sends &H04, and the XOR
                ' of all six bytes sent comes out as &HFF.
                SendChar(Not CheckByte)
                ' In ServiceMode, DebugTest is also raised before CounterCheck runs.
                If ServiceMode = True Then
                    DebugTest = True
                End If
                Call CounterCheck()
            Else
                ' Nothing is sent on this path, but Counter is set to 10000 and CounterCheck is
                ' still called, so it runs on both paths.
                Counter = 10000
                Call CounterCheck()
            End If
            ' The error is shown once, in a message box titled "RENVETO03", and Calculation is
            ' restored only after this.
            If Err.Number <> 0 Then
                MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "RENVETO03")
            End If
            Calculation = True
        End If
    End Sub


End Class
