''' <summary>
''' The port frames through the form: a function button and an address give a port's SVs.
''' </summary>
Public Class PortTests

    Shared Function SVs(Port As Integer) As String
        Return txtSV(Port * 3).Text & " " & txtSV(Port * 3 + 1).Text & " " & txtSV(Port * 3 + 2).Text
    End Function

    ''' <summary>Gives port Port function Index by its button, after "not used" so that it is calculated afresh.</summary>
    Friend Shared Sub Pick(Form As FrmMain, Port As Integer, Index As Integer)
        CType(Form.Controls.Find("Option" & Port & "_17", True)(0), RadioButton).Checked = True
        CType(Form.Controls.Find("Option" & Port & "_" & Index, True)(0), RadioButton).Checked = True
    End Sub

    ''' <summary>Types an address into port Port's box, as a key released there reports it.</summary>
    Friend Shared Sub TypeAddress(Form As FrmMain, Port As Integer, Address As String)
        Addres1(Port).Text = Address
        Form.Addres1_KeyUp(Addres1(Port), New KeyEventArgs(Keys.D0))
    End Sub

    ''' <summary>
    ''' One case per address coding: an input and a fixed-code push button count in halves (the
    ''' half in bit 5 of SV+2, the rest in SV+1 and the low nibble of SV+2), an output and a servo
    ''' take the switch address itself; an extra opcode takes it as an output does.
    ''' </summary>
    <Fact>
    Public Sub FunctionAndAddressGiveTheSVs()
        Dim Form As FrmMain = StartTests.MainForm()
        Pick(Form, 1, 0)
        TypeAddress(Form, 1, "3000")
        Assert.Equal("31 91 123", SVs(1))
        Assert.True(Form.Feedback_1.Visible)

        Pick(Form, 3, 3)
        TypeAddress(Form, 3, "10")
        Assert.Equal("47 4 48", SVs(3))
        Assert.Equal("Green/Straight: A= 5", Form.ToolTip1.GetToolTip(Form.Addres1_3))
        TypeAddress(Form, 3, "9")
        Assert.Equal("47 4 16", SVs(3))

        Pick(Form, 2, 6)
        TypeAddress(Form, 2, "300")
        Assert.Equal("129 43 18", SVs(2))
        Assert.True(Form.Testbutton2_2.Visible)

        Form.ExtraOpcode1.CheckState = CheckState.Checked
        Assert.True(Form.Extra1A_1.Visible)
        Assert.True(Form.Extra1B_2.Visible)
        Form.Addres2_1.Text = "300"
        Form.Option17_1.Checked = True
        Assert.Equal("176 43 18", txtSV(51).Text & " " & txtSV(52).Text & " " & txtSV(53).Text)
        Assert.Equal("300", Form.Addres2_1.Text)
        Form.ExtraOpcode1.CheckState = CheckState.Unchecked

        Form.Servo.CheckState = CheckState.Checked
        Pick(Form, 5, 7)
        TypeAddress(Form, 5, "3")
        Assert.Equal("128 2 16", SVs(5))
        Assert.Equal("Push Button-> 5+ 6", Form.ToolTip1.GetToolTip(Form.Addres1_5))
        Form.Servo.CheckState = CheckState.Unchecked
    End Sub

    <Fact>
    Public Sub OptionBoxChangesOnlyItsBit()
        Dim Form As FrmMain = StartTests.MainForm()
        Pick(Form, 3, 3)
        TypeAddress(Form, 3, "10")
        Form.PulsCode_3.CheckState = CheckState.Checked
        Assert.Equal("39 4 48", SVs(3))
        Form.PulsCode_3.CheckState = CheckState.Unchecked
        Assert.Equal("47 4 48", SVs(3))

        Pick(Form, 2, 6)
        TypeAddress(Form, 2, "300")
        Form.Blink_2.CheckState = CheckState.Checked
        Assert.Equal("145 43 18", SVs(2))
    End Sub

    ''' <summary>
    ''' An address beyond its function's range is put back to 1: an output takes 1 to 2048, an input
    ''' 1 to 4096.
    ''' </summary>
    <Fact>
    Public Sub InvalidAddressIsRefused()
        Dim Form As FrmMain = StartTests.MainForm()
        Pick(Form, 2, 6)
        TypeAddress(Form, 2, "2049")
        Assert.Equal("1", Form.Addres1_2.Text)
        Assert.Equal("129 0 16", SVs(2))
        TypeAddress(Form, 2, "2048")
        Assert.Equal("129 127 31", SVs(2))

        Pick(Form, 1, 0)
        TypeAddress(Form, 1, "4096")
        Assert.Equal("31 127 127", SVs(1))
        TypeAddress(Form, 1, "4097")
        Assert.Equal("1", Form.Addres1_1.Text)
        Assert.Equal("31 0 80", SVs(1))
    End Sub

    <Fact>
    Public Sub BoosterAndServoSwitchTheLayout()
        Dim Form As FrmMain = StartTests.MainForm()
        Form.Servo.CheckState = CheckState.Checked
        Assert.True(Form.frmServo.Visible)
        Assert.False(Form.Option6_5.Visible)
        Assert.True(Form.Option6_7.Visible)
        Assert.False(Form.Option6_18.Visible)
        Form.Booster.CheckState = CheckState.Checked
        Assert.False(Form.Servo.Checked)
        Assert.False(Form.frmServo.Visible)
        Assert.True(Form.frmBooster.Visible)
        Assert.True(Form.Option5_0.Checked)
        Assert.Equal("31", txtSV(15).Text)
        Form.Booster.CheckState = CheckState.Unchecked
        Assert.False(Form.frmBooster.Visible)
        Assert.True(Form.Option6_5.Visible)
        Assert.True(Form.Option6_18.Visible)
        Assert.True(Form.Option5_17.Checked)
    End Sub

    ''' <summary>
    ''' An input report received for port 1's address turns its Feedback picture on, and its
    ''' report with the level off turns it off again; another address leaves it alone.
    ''' </summary>
    <Fact>
    Public Sub InputReportTurnsFeedbackOn()
        Dim Form As FrmMain = StartTests.MainForm()
        Dim Grey = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
        Pick(Form, 1, 0)
        TypeAddress(Form, 1, "1")
        Form.Receive(New Byte() {&HB2, &H0, &H70, &H3D}, 4)
        Assert.Equal(Grey, Form.Feedback_1.BackColor)
        Form.Receive(New Byte() {&HB2, &H0, &H50, &H1D}, 4)
        Assert.Equal(System.Drawing.ColorTranslator.FromOle(&HFF), Form.Feedback_1.BackColor)
        Form.Receive(New Byte() {&HB2, &H0, &H40, &HD}, 4)
        Assert.Equal(Grey, Form.Feedback_1.BackColor)
    End Sub

    ''' <summary>
    ''' Testbutton2 of an output (port 2, function 6, address 2: SV+2 = 16, as the stand-in's port 2
    ''' is given) turns the module's port on while it reads On, and off with the next press.
    ''' </summary>
    <Fact>
    Public Sub Testbutton2SwitchesTheOutput()
        Using Bus As New StandIn("--sv", "81/1:8=16")
            Dim Form = Bus.Connect()
            Pick(Form, 2, 6)
            TypeAddress(Form, 2, "2")
            Assert.Equal("129 1 16", SVs(2))
            Assert.Equal(TL(Taal, 13), Form.Testbutton2_2.Text)
            Form.Testbutton2_2.PerformClick()
            Assert.True(Bus.WaitFor("module 81/1 port 2 on"))
            Form.Testbutton2_2.PerformClick()
            Assert.True(Bus.WaitFor("module 81/1 port 2 off"))
        End Using
    End Sub

End Class
