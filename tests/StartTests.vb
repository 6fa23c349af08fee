''' <summary>
''' The main form as the program starts it: its default instance, shown, so its Load handler runs.
''' </summary>
Public Class StartTests

    Friend Shared Function MainForm() As FrmMain
        Dim Form As FrmMain = Global.BriraTra.My.MyProject.Forms.FrmMain
        If Not Form.Visible Then Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    <Fact>
    Public Sub LoadShowsTheChosenLanguage()
        Dim Form As FrmMain = MainForm()
        Assert.Equal("Load SV's", Form.mnuLoad.Text)
        Assert.Equal("No connection", Form.LBversion_1.Text)
        Taal = 1
        Language_Main()
        Assert.Equal("Laad SV's", Form.mnuLoad.Text)
        Taal = 0
        Language_Main()
    End Sub

End Class
