''' <summary>
''' The command-station panel (slots, throttle, CV programming, the station's defaults) through the
''' program's own code against the stand-in's command station (stubs/).
''' </summary>
Public Class CentralTests

    ''' <summary>Connects the program to the stand-in as LinkTests does and opens the Central panel.</summary>
    Private Shared Function OpenCentral(Bus As StandIn) As FrmMain
        Dim Form As FrmMain = Bus.Connect()
        Form.mnuCentral.PerformClick()
        Assert.True(StandIn.WaitUntil(Function() CentralType <> 0))
        Return Form
    End Function

    ''' <summary>
    ''' Clears the station globals that the program keeps between tests, so the next test's
    ''' OpenCentral waits for a fresh answer instead of finding an old CentralType still set.
    ''' </summary>
    Private Shared Sub CloseCentral(Form As FrmMain)
        Form.frmLocoCentral.Visible = False
        CentralType = 0
        CentralVersion = 0
        CentralVersionSlots = 0
        ServiceMode = False
        Language_Main()
    End Sub

    <Fact>
    Public Sub TakesATrainDrivesItAndFreesItsSlot()
        Using Bus As New StandIn()
            Dim Form As FrmMain = OpenCentral(Bus)
            Try
                Assert.Equal("LocoCentral", Form.CentralLabel_0.Text)
                Form.SlotStatusButton.PerformClick()
                Assert.True(Bus.WaitFor("rx BB 20 00"))
                Assert.True(StandIn.WaitUntil(Function() Form.TakeTrainNr_1.Enabled))
                Form.TrainNummer_1.Text = "3"
                Form.TakeTrainNr_1.PerformClick()
                Assert.True(Bus.WaitFor("slot 1 addr 3 in use"))
                ' Bits 4-5 of stat1 equal to 0x30 mean the slot is in use.
                Assert.True(StandIn.WaitUntil(Function() Form.SlotSelect_1.Enabled And (SlotStatus(1) And &H30) = &H30))
                Assert.Equal("3", Form.TrainNummer_1.Text)

                ' Half speed on the 28-step slider (stored as 14 * 4.7), F1 and F12.
                Form.SlotSelect_1.PerformClick()
                Assert.Equal("1", Form.SlotNr.Text)
                ' The slider runs upside down, so Maximum - 14 is step 14 of 28. 14 * 4.7 = 65.8
                ' is stored as speed 66.
                Form.HSB_SpeedSlider.Value = Form.HSB_SpeedSlider.Maximum - 14
                Form.CB_CheckF1.Checked = True
                Form.CB_CheckF12.Checked = True
                Assert.True(Bus.WaitFor("slot 1 addr 3 F12 on"))
                Bus.Send("slot 1")
                Assert.True(Bus.WaitFor("slot 1 addr 3 in use, stat1 48, speed 66, forward F1 F12"))

                ' F35 typed key by key into the F29-up box (checked once F is ticked).
                Form.F29to32767.SelectAll()
                Form.F29to32767.SelectedText = "3"
                Form.F29to32767.SelectedText = "5"
                Form.CB_CheckF.Checked = True
                Assert.True(Bus.WaitFor("rx D4 20 01 0A 40"))
                Assert.True(Bus.WaitFor("slot 1 addr 3 F35 on"))

                ' Another slot in the throttle and back: the stored state shows again.
                Form.ClearSlot.PerformClick()
                Assert.False(Form.CB_CheckF1.Enabled)
                Form.SlotSelect_1.PerformClick()
                Assert.Equal("14", Form.TB_SpeedActueel.Text)
                Assert.Equal(Form.HSB_SpeedSlider.Maximum - 14, Form.HSB_SpeedSlider.Value)
                Assert.True(Form.CB_CheckF1.Checked)
                Assert.True(Form.CB_CheckF12.Checked)
                Assert.False(Form.RB_SpeedStep_1.Enabled)

                Form.ClearTrainNr_1.PerformClick()
                ' "free" is printed when stat1 bits 4-5 drop to 0.
                Assert.True(Bus.WaitFor("slot 1 addr 3 free"))
                Assert.True(StandIn.WaitUntil(Function() Form.TakeTrainNr_1.Enabled))
                Assert.False(Form.SlotSelect_1.Enabled)
                Assert.Equal("?", Form.SlotNr.Text)
            Finally
                CloseCentral(Form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NamesTheStationAndCoversTheSlotsItLacks()
        ' The Intellibox type comes from --station, and the 16-slot count from --slots, register
        ' 1.
        Using Bus As New StandIn("--station", "Intellibox", "--station-version", "5", "--slots", "16")
            Dim Form As FrmMain = OpenCentral(Bus)
            Try
                Assert.Equal(2, CentralType)
                Assert.Equal(5, CentralVersion)
                Assert.Equal("Intellibox", Form.CentralLabel_0.Text)
                Assert.False(Form.Slot9to16overlap.Visible)
                ' With 16 slots, only the 17-32 cover shows. The Setup button is hidden for this
                ' station type.
                Assert.True(Form.Slot17to32overlap.Visible)
                Assert.False(Form.LCSetup.Visible)
            Finally
                CloseCentral(Form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WritesAndReadsCVs()
        Using Bus As New StandIn()
            Dim Form As FrmMain = OpenCentral(Bus)
            Try
                ' CV 300 and value 200 need the CV's bits 7-9 and the value's bit 7 in CVH.
                Form.CVtrain.Text = "3"
                Form.CVnr.Text = "300"
                Form.CVdata.Text = "200"
                Form.CVwrite.PerformClick()
                Assert.True(Bus.WaitFor("train 3 CV300 = 200"))
                Assert.Equal(3, CVaddr)
                Form.CVdata.Text = "0"
                Form.CVread.PerformClick()
                Assert.True(StandIn.WaitUntil(Function() Form.CVdata.Text = "200"))

                ' Train 0 is the programming track (service mode).
                Form.CVtrain.Text = "0"
                Form.CVnr.Text = "1"
                Form.CVdata.Text = "5"
                Form.CVwrite.PerformClick()
                Assert.True(Bus.WaitFor("service mode CV1 = 5"))

                ' A CV beyond 1024 falls back to the lowest, CV 1.
                Form.CVnr.Text = "1025"
                ' The program corrects the box during the assignment itself, so the check needs no
                ' wait.
                Assert.Equal("1", Form.CVnr.Text)
                ' So does a train number beyond 9999, which OPC_LOCO_ADR can't carry.
                Form.TrainNummer_1.Text = "40000"
                Assert.Equal("0", Form.TrainNummer_1.Text)
            Finally
                CloseCentral(Form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SetupShowsAndWritesTheStationDefaults()
        Using Bus As New StandIn()
            Dim Form As FrmMain = OpenCentral(Bus)
            Try
                ' 0x18 gives Reg0x40 = 24 and brightness 8 from bits 0-3. Bit 4 set ticks
                ' StartDef_1, and bit 6 clear ticks SpeedDef_0. BDadr = 0x43 + 0x44 * 128 = 0 + 2
                ' * 128 = 256.
                Assert.True(Form.LCSetup.Visible)
                ' The stand-in starts with 0x40 = 0x18 (GO, brightness 8), 0x41 = 0, 0x43/0x44 = 0/2.
                Form.LCSetup.PerformClick()
                Dim Setup As FrmCentralSetup = Global.BriraTra.My.MyProject.Forms.FrmCentralSetup
                Assert.True(StandIn.WaitUntil(Function() Setup.Visible))
                Assert.Equal("24", Setup.Reg0x40.Text)
                Assert.Equal("8", Setup.Brightness.Text)
                Assert.True(Setup.StartDef_1.Checked)
                Assert.True(Setup.SpeedDef_0.Checked)
                Assert.Equal("256", Setup.BDadr.Text)

                Setup.SpeedDef_1.Checked = True
                Setup.BDadr.Text = "300"
                Setup.WriteDefault.PerformClick()
                ' 88 = 0x18 Or 0x40, with bit 6 set for 128 steps. 300 = 2 * 128 + 44, so 0x43
                ' becomes 44 and 0x44 keeps 2.
                Assert.True(Bus.WaitFor("register 0x40 = 88"))
                Assert.True(Bus.WaitFor("register 0x43 = 44"))

                Form.LCSetup.PerformClick()
                Setup = Global.BriraTra.My.MyProject.Forms.FrmCentralSetup
                Assert.True(StandIn.WaitUntil(Function() Setup.Visible))
                Assert.Equal("88", Setup.Reg0x40.Text)
                Assert.True(Setup.SpeedDef_1.Checked)
                Assert.Equal("300", Setup.BDadr.Text)

                ' A letter typed in the address box falls back to 256, as an empty box does.
                Setup.BDadr.Text = "x"
                ' OnKeyUp is protected, so reflection raises the KeyUp that a real keystroke would
                ' raise.
                GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Setup.BDadr, {New KeyEventArgs(Keys.X)})
                Assert.Equal("256", Setup.BDadr.Text)
                ' An address that is no number leaves the station's address as it was.
                Dim Closer As New Timer With {.Interval = 100}
                AddHandler Closer.Tick, Sub()
                                            For Each Open As Form In New ArrayList(Application.OpenForms)
                                                If Open.GetType().Name = "MessageBoxForm" Then Open.Close()
                                            Next
                                        End Sub
                Closer.Start()
                Setup.BDadr.Text = ""
                Setup.WriteDefault.PerformClick()
                Closer.Stop()
                Form.LCSetup.PerformClick()
                Setup = Global.BriraTra.My.MyProject.Forms.FrmCentralSetup
                Assert.True(StandIn.WaitUntil(Function() Setup.Visible))
                ' 300 is still shown after reopening, so the empty address did not change the
                ' station's registers.
                Assert.Equal("300", Setup.BDadr.Text)
                Setup.Close()
            Finally
                CloseCentral(Form)
            End Try
        End Using
    End Sub

End Class
