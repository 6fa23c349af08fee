Public Class DesignerTests

    <Fact>
    Public Sub CommandStationControlsSitInTheCentralPanel()
        Dim Form As FrmMain = StartTests.MainForm()
        Dim Controls As New List(Of Control)
        For Slot As Integer = 1 To 32
            Controls.AddRange({SlotSelect(Slot), TakeTrainNr(Slot), ClearTrainNr(Slot), TrainNummer(Slot), SlotOnDisplay(Slot), SlotActivity(Slot)})
        Next
        Controls.AddRange({TrainNummer(0), SlotOnDisplay(0), Form.HSB_SpeedSlider, Form.RB_Direction_0, Form.RB_Direction_1})
        For F As Integer = 0 To 28
            Controls.AddRange(Form.Controls.Find("CB_CheckF" & F, True))
        Next
        Assert.Equal(32 * 6 + 5 + 29, Controls.Count)
        For Each Item As Control In Controls
            Dim Parent As Control = Item.Parent
            Do Until Parent Is Nothing OrElse Parent Is Form.frmLocoCentral
                Parent = Parent.Parent
            Loop
            Assert.True(Parent IsNot Nothing, Item.Name & " is not in frmLocoCentral")
        Next
    End Sub

    <Fact>
    Public Sub AboutShowsTheColourLegend()
        StartTests.MainForm()
        Language_Color()
        Dim About = Global.BriraTra.My.MyProject.Forms.FrmAbout
        Assert.Equal(TL(Taal, 64), About.LabelColor_0.Text)
        Assert.Equal(&HC0FFC0, System.Drawing.ColorTranslator.ToOle(About.LabelColor_0.BackColor))
    End Sub

End Class
