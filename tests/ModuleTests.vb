Imports System.Collections.Generic
Imports System.Diagnostics

''' <summary>
''' Reading, writing and listing modules through the program's own code against the stand-in's
''' modules (stubs/).
''' </summary>
Public Class ModuleTests

    ''' <summary>
    ''' Connects the main form to the stand-in on COM1 as FrmProperties' OK does, with the job's
    ''' pacing timer shortened so that a whole module goes by in seconds; Done undoes it.
    ''' </summary>
    Private Shared Function Connect(Bus As StandIn) As FrmMain
        Dim Form As FrmMain = Bus.Connect()
        Form.Timer4.Interval = 30
        Return Form
    End Function

    Private Shared Sub Done(Form As FrmMain)
        Form.Timer4.Interval = 150
        txtSV(1).Text = "81"
        txtSV(2).Text = "1"
    End Sub

    Private Shared Function Painted(SV As Integer) As Integer
        Return Drawing.ColorTranslator.ToOle(txtSV(SV).BackColor)
    End Function

    <Fact>
    Public Sub ReadAllShowsThePortsOfTheModule()
        ' Port 3 as input "block detection active low" for feedback address 10 (stored as 4 and bit 5);
        ' port 5 as LocoView block display (224).
        Using Bus As New StandIn("--module", "81/1:149", "--sv", "81/1:9=31", "--sv", "81/1:10=4", "--sv", "81/1:11=112", "--sv", "81/1:15=224")
            Dim Form As FrmMain = Connect(Bus)
            Try
                txtSV(1).Text = "81"
                txtSV(2).Text = "1"
                Form.ReadAll.PerformClick()
                Assert.True(StandIn.WaitUntil(Function() PubliSVCount = 0))
                Assert.Equal("149", Form.PicVer.Text)
                Assert.Equal("31", txtSV(9).Text)
                Assert.Equal(&HC0FFC0, Painted(10))
                Assert.True(Option3(0).Checked)
                Assert.Equal("10", Addres1(3).Text)
                ' The stand-in's port 1 is an output on switch address 1 with bit 5 set: function 8.
                Assert.Equal("129", txtSV(3).Text)
                Assert.True(Option1(8).Checked)
                Assert.Equal("1", Addres1(1).Text)
                Assert.True(Option5(5).Checked)
                Assert.True(BlockDisplay(5).Checked)
            Finally
                Done(Form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WriteAllPutsTheSVsIntoTheModule()
        Using Bus As New StandIn("--module", "81/1:149")
            Dim Form As FrmMain = Connect(Bus)
            Try
                txtSV(1).Text = "81"
                txtSV(2).Text = "1"
                ' The boxes first get the module's own SVs.
                Form.ReadAll.PerformClick()
                Assert.True(StandIn.WaitUntil(Function() PubliSVCount = 0))
                ' Port 3 becomes "block detection active high" for feedback address 20.
                txtSV(9).Text = "95"
                txtSV(10).Text = "9"
                txtSV(11).Text = "32"
                Form.WriteAll.PerformClick()
                Assert.True(StandIn.WaitUntil(Function() PubliSVCount = 0))
                Assert.True(Bus.WaitFor("module 81/1 SV11 = 32"))
                Bus.Send("sv 81/1 9")
                Assert.True(Bus.WaitFor("module 81/1 SV9 = 95"))
                Assert.Equal(&HFFFFC0, Painted(9))
            Finally
                Done(Form)
            End Try
        End Using
    End Sub

    ''' <summary>One click on a bar's lower arrow, as the bar reports it (bars run from their highest value at the top).</summary>
    Private Shared Sub StepDown(Bar As ScrollBar)
        Dim Args As New ScrollEventArgs(ScrollEventType.SmallIncrement, Bar.Value, Bar.Value + 1)
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Bar, {Args})
    End Sub

    <Fact>
    Public Sub BarsStepFromTheValuesJustRead()
        ' A servo module: blink rate 2 (SV0 = 40 with the servo bit 3), port 5's first position 60, block-off delay 10.
        Using Bus As New StandIn("--module", "83/1:104", "--sv", "83/1:0=40", "--sv", "83/1:101=60", "--sv", "83/1:126=10")
            Dim Form As FrmMain = Connect(Bus)
            Try
                txtSV(1).Text = "83"
                txtSV(2).Text = "1"
                Form.ReadAll.PerformClick()
                Assert.True(StandIn.WaitUntil(Function() PubliSVCount = 0))
                StepDown(VScroll2(5))
                Assert.Equal("59", txtSV(101).Text)
                StepDown(Form.VScroll1)
                Assert.Equal("24", txtSV(0).Text)
                StepDown(Form.VScroll5)
                Assert.Equal("9", txtSV(126).Text)
            Finally
                Done(Form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ReadOfAnAddressNoModuleHasSaysSo()
        Using Bus As New StandIn("--module", "81/1:149")
            Dim Form As FrmMain = Connect(Bus)
            Dim Shown As New List(Of String)
            ' Text 83 comes in a message box; this timer closes it and keeps its text.
            Dim Closer As New Timer With {.Interval = 100}
            AddHandler Closer.Tick, Sub()
                                        For Each Open As Form In New ArrayList(Application.OpenForms)
                                            If Open.GetType().Name = "MessageBoxForm" Then
                                                Shown.Add(CStr(Open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Open)))
                                                Open.Close()
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            Try
                txtSV(1).Text = "99"
                txtSV(2).Text = "1"
                Form.SingleRead_0.PerformClick()
                Assert.True(Bus.WaitFor("rx E5 10 50 63"))
                Assert.True(StandIn.WaitUntil(Function() Shown.Count > 0, 5000))
                Assert.Equal(TL(Taal, 83), Shown(0))
                Assert.Equal(0, PubliSVCount)
                Assert.True(frmPort(1).Enabled)
            Finally
                Closer.Stop()
                Done(Form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AddressListShowsEveryModuleOnTheBus()
        Using Bus As New StandIn("--module", "81/1:149", "--module", "82/3:150")
            Dim Form As FrmMain = Connect(Bus)
            Dim List As FrmList = Global.BriraTra.My.MyProject.Forms.FrmList
            Try
                List.Show()
                Assert.True(StandIn.WaitUntil(Function() List.List.Items.Count = 2, 5000))
                Assert.Equal("081 001 149", List.List.Items(0))
                Assert.Equal("082 003 150", List.List.Items(1))
            Finally
                List.Close()
                Done(Form)
            End Try
        End Using
    End Sub

End Class
