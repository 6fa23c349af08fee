''' <summary>
''' The LocoNet link through the program's own code against the stand-in (stubs/).
''' </summary>
Public Class LinkTests

    <Fact>
    Public Sub ConnectsToTheStandInAndSwitchesPowerOn()
        Dim OldPortNr = ComPortNr, OldSettings = ComPortSettings, OldInterface = Com_Interface
        Using Bus As New StandIn()
            Dim Form As FrmMain = StartTests.MainForm()
            Try
                ComPortNr = 1
                ComPortSettings = 2
                Com_Interface = 2
                Form.Set_Comm_Port()
                Form.InterfaceSoort()
                Form.StartTiming()
                Assert.True(Bus.WaitFor("rx 81 7E"))
                Assert.True(Form.LBversion_0.Visible)
                Assert.Equal("LocoBuffer 17", Form.LBversion_1.Text)
                Form.GPON()
                Assert.True(Bus.WaitFor("power on"))
            Finally
                Form.StopTiming()
                Form.CloseCom()
                Form.LBversion_1.Text = TL(Taal, 89)
                ComPortNr = OldPortNr
                ComPortSettings = OldSettings
                Com_Interface = OldInterface
            End Try
        End Using
    End Sub

End Class
