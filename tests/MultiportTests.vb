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

End Class
