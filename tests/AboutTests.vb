''' <summary>
''' The About box (FrmAbout) through the main menu.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub AboutShowsTheColourLegend()
        Dim Form As FrmMain = StartTests.MainForm()
        Dim About As FrmAbout = Global.BriraTra.My.MyProject.Forms.FrmAbout
        Dim Language As Byte = Taal
        Dim Shown As String = Nothing
        Dim Colour As Integer
        ' The About box is modal; this timer reads its legend while it is open and closes it.
        Dim Closer As New Timer With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    If About.Visible Then
                                        Shown = About.LabelColor_0.Text
                                        Colour = System.Drawing.ColorTranslator.ToOle(About.LabelColor_0.BackColor)
                                        About.Close()
                                    End If
                                End Sub
        ' Dutch, so the designer's English text does not pass for the program's.
        Taal = 1
        Closer.Start()
        Try
            Form.mnuAbout.PerformClick()
            Assert.Equal(TL(1, 64), Shown)
            Assert.Equal(&HC0FFC0, Colour)
        Finally
            Closer.Stop()
            Taal = Language
        End Try
    End Sub

End Class
