''' <summary>
''' The LocoNet link through the program's own code against the stand-in (stubs/).
''' </summary>
Public Class LinkTests

    <Fact>
    Public Sub ConnectsToTheStandInAndSwitchesPowerOn()
        Using Bus As New StandIn()
            Dim Form As FrmMain = Bus.Connect()
            Assert.True(Bus.WaitFor("rx 81 7E"))
            Assert.Equal("LocoBuffer 17", Form.LBversion_1.Text)
            Assert.True(Form.mnuList.Enabled)
            Form.GPON()
            Assert.True(Bus.WaitFor("power on"))

            ' Cancel in the Comm port dialog leaves the link as it was.
            Dim Properties As FrmProperties = Global.BriraTra.My.MyProject.Forms.FrmProperties
            Dim Answer As Action = Sub() Properties.cmdCancel.PerformClick()
            Dim Closer As New Timer With {.Interval = 100}
            AddHandler Closer.Tick, Sub()
                                        For Each Open As Form In New ArrayList(Application.OpenForms)
                                            If Open.GetType().Name = "MessageBoxForm" Then Open.Close()
                                        Next
                                        If Properties.Visible Then Properties.BeginInvoke(Answer)
                                    End Sub
            Closer.Start()
            Form.mnuComm.PerformClick()
            Assert.True(StandIn.WaitUntil(Function() Form.LBversion_0.Visible))
            Form.GPOFF()
            Assert.True(Bus.WaitFor("power off"))
            ' Mono lists device names such as /dev/ttyS0, which hold no port number; COM1 typed
            ' over one is the port OK opens.
            Properties.cboComPort.SelectedIndex = Properties.cboComPort.Items.Add("/dev/ttyS0")
            Assert.Equal(0, ComPortNr)
            Answer = Sub()
                         Properties.cboComPort.SelectedIndex = Properties.cboComPort.Items.Add("/dev/ttyS0")
                         Properties.cboComPort.Text = "COM1"
                         Properties.cmdOK.PerformClick()
                     End Sub
            Form.mnuComm.PerformClick()
            Closer.Stop()
            Assert.True(StandIn.WaitUntil(Function() Form.LBversion_0.Visible))
        End Using
    End Sub

    ''' <summary>
    ''' Feeds bytes to the receive path as reads from the port would: a good message reaches
    ''' Dispatch (the power state it carries), a bad checksum counts as a bad frame, two messages
    ''' in one read and one split over two reads are both handled, and a message cut off by the
    ''' next opcode counts as a break. The first message ends any message an earlier test left unfinished.
    ''' </summary>
    <Fact>
    Public Sub ReceiveSplitsAndChecksMessages()
        Dim Form As FrmMain = StartTests.MainForm()
        Form.Receive(New Byte() {&H85, &H7A}, 2)
        Dim Bad = BadFrameCounter, Breaks = BreakCounter
        Form.Receive(New Byte() {&H83, &H7C}, 2)
        Assert.Equal(&H83, GPStatus)
        Form.Receive(New Byte() {&H82, &H7C}, 2)
        Assert.Equal(&H83, GPStatus)
        Assert.Equal(Bad + 1, BadFrameCounter)
        Form.Receive(New Byte() {&H82, &H7D, &H85, &H7A}, 4)
        Assert.Equal(&H85, GPStatus)
        Form.Receive(New Byte() {&H83}, 1)
        Assert.Equal(&H85, GPStatus)
        Form.Receive(New Byte() {&H7C, &HB2}, 2)
        Assert.Equal(&H83, GPStatus)
        Form.Receive(New Byte() {&H82, &H7D}, 2)
        Assert.Equal(&H82, GPStatus)
        Assert.Equal(Breaks + 1, BreakCounter)
        Assert.Equal(Bad + 1, BadFrameCounter)
    End Sub

End Class
