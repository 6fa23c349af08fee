''' <summary>
''' The MultiPort panel: its mask and data boxes, and a write then read against the stand-in.
''' CheckState is set as a click sets it: on Mono, setting Checked raises no CheckStateChanged.
''' </summary>
Public Class MultiportTests

    <Fact>
    Public Sub CheckBoxesSetTheBitsOfTheMaskAndDataBoxes()
        StartTests.MainForm()
        Try
            For i = 5 To 8
                MPckMask(i).CheckState = CheckState.Checked
            Next
            MPckMask(16).CheckState = CheckState.Checked
            MPckData(5).CheckState = CheckState.Checked
            MPckData(7).CheckState = CheckState.Checked
            Assert.Equal({"80", "F0", "0", "50"}, {Mask(2).Text, Mask(3).Text, Data(2).Text, Data(3).Text})
            MPckMask(16).CheckState = CheckState.Unchecked
            Assert.Equal({"0", "F0"}, {Mask(2).Text, Mask(3).Text})
            ' The 1->16 box sets and clears the whole row.
            MPckData(0).CheckState = CheckState.Checked
            Assert.True(MPckData(16).Checked)
            Assert.Equal({"FF", "FF"}, {Data(2).Text, Data(3).Text})
            MPckData(0).CheckState = CheckState.Unchecked
            Assert.False(MPckData(5).Checked)
            Assert.Equal({"0", "0"}, {Data(2).Text, Data(3).Text})
        Finally
            For i = 0 To 16
                MPckMask(i).CheckState = CheckState.Unchecked
                MPckData(i).CheckState = CheckState.Unchecked
            Next
        End Try
    End Sub

    <Fact>
    Public Sub WriteThenReadGivesBackTheMaskedOutputsOnly()
        Dim OldModes(8) As String
        ' Module 81/1 has ports 1-8 as outputs, 9-16 as inputs; output 3 and input 16 start on.
        Using Bus As New StandIn("--port", "81/1:3=1", "--port", "81/1:16=1")
            Dim Form As FrmMain = Bus.Connect()
            Try
                ' The program's mode SVs as a read of the module gives them: ports 1-8 outputs.
                For i = 1 To 8
                    OldModes(i) = txtSV(i * 3).Text
                    txtSV(i * 3).Text = "129"
                Next
                ' Mask ports 5-8 and 16, data ports 5, 7 and 8: bit 7 of D2, D4 and D6 goes in PXCT1 / PXCT2.
                For Each i In {5, 6, 7, 8, 16}
                    MPckMask(i).CheckState = CheckState.Checked
                Next
                For Each i In {5, 7, 8}
                    MPckData(i).CheckState = CheckState.Checked
                Next
                Form.mnuMultiport.PerformClick()
                Form.MPwrite.PerformClick()
                Assert.True(Bus.WaitFor("module 81/1 port 8 on"), String.Join(" | ", Bus.Output()))
                Assert.DoesNotContain(Bus.Output(), Function(Line) Line.Contains("port 3 off") Or Line.Contains("port 16 off") Or Line.Contains("port 6 on"))
                For i = 0 To 1
                    Data(i).Text = ""
                Next
                Form.MPread.PerformClick()
                StandIn.WaitUntil(Function() Data(1).Text <> "", 5000)
                ' Ports 3, 5, 7, 8 and 16 are on; bit 7 of D5 and D6 came in PXCT2.
                Assert.Equal({"80", "D4"}, {Data(0).Text, Data(1).Text})
                Assert.Equal("0010101100000001", String.Join("", Enumerable.Range(1, 16).Select(Function(i) MPdata(i).Text)))
                Assert.True(MPckData(16).Checked And MPckData(3).Checked And Not MPckData(6).Checked)
                Assert.Equal({"0", "FF"}, {Mask(0).Text, Mask(1).Text})
                Assert.True(Form.MP5_1.Checked And Form.MP12_0.Checked)
            Finally
                Form.frmMultiport.Visible = False
                For i = 1 To 8
                    If OldModes(i) IsNot Nothing Then txtSV(i * 3).Text = OldModes(i)
                Next
                For i = 0 To 16
                    MPckMask(i).CheckState = CheckState.Unchecked
                    MPckData(i).CheckState = CheckState.Unchecked
                Next
                For i = 0 To 1
                    Data(i).Text = ""
                    Mask(i).Text = ""
                Next
            End Try
        End Using
    End Sub

End Class
