Imports System.Collections.Generic

''' <summary>
''' The main menu's own jobs: Save/Load SV's, Print and Print preview, Language and Mode.
''' </summary>
Public Class MenuTests

    ''' <summary>
    ''' Snapshots the form's SVs to StartFile, round-trips a save and load through a temp file, then
    ''' checks that an out-of-range value loads with its own colour and that files of another layout
    ''' are refused. The Finally loads StartFile back, so the shared boxes are as they were for
    ''' later tests.
    ''' </summary>
    <Fact>
    Public Sub SaveThenLoadGivesTheSameSVs()
        Dim Form As FrmMain = StartTests.MainForm()
        Dim FileName As String = System.IO.Path.GetTempFileName()
        Dim StartFile As String = System.IO.Path.GetTempFileName()
        ' 178 entries, indexes 0 to 177, one per txtSV box the test compares.
        Dim Saved(177) As String
        Dim i As Short
        ' Counts the message boxes the timer closes; the two bad loads below should give exactly
        ' 2.
        Dim Shown As Integer = 0
        ' LoadSVs tells of a bad file in a message box; this timer closes it.
        Dim Closer As New Timer With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    For Each Open As Form In New ArrayList(Application.OpenForms)
                                        If Open.GetType().Name = "MessageBoxForm" Then
                                            Shown += 1
                                            Open.Close()
                                        End If
                                    Next
                                End Sub
        ' Taken before anything is changed, so the Finally can put back every box even if an
        ' assertion fails midway.
        Form.SaveSVs(StartFile)
        Try
            Form.PicVer.Text = "149"
            txtSV(3).Text = "15"
            txtSV(4).Text = "10"
            ' Saved is filled after the edits, so it is what the file should bring back.
            For i = 0 To 177
                Saved(i) = txtSV(i).Text
            Next
            Form.SaveSVs(FileName)
            ' SV 3 keeps its text, so only the load's own painting colours it.
            For i = 4 To 177
                txtSV(i).Text = "7"
            Next
            Form.PicVer.Text = "0"
            Form.LoadSVs(FileName)
            For i = 0 To 177
                Assert.Equal(Saved(i), txtSV(i).Text)
            Next
            Assert.Equal("149", Form.PicVer.Text)
            ' Port 1 shows its function (toggle switch) and address as after a read.
            Assert.True(Option1(2).Checked)
            Assert.Equal("11", Addres1(1).Text)
            ' Both box 3, whose text did not change, and box 4, which did, get the same colour; so
            ' the colour comes from loading and not from an edit.
            Assert.Equal(&H80FFFF, System.Drawing.ColorTranslator.ToOle(txtSV(3).BackColor))
            Assert.Equal(&H80FFFF, System.Drawing.ColorTranslator.ToOle(txtSV(4).BackColor))

            ' A value no SV can hold is loaded with the "wrong from file" colour.
            Dim Lines() As String = System.IO.File.ReadAllLines(FileName)
            ' The file's first line holds the PicVer text and line i+1 holds SV i, so Lines(5) is
            ' SV 4; 300 is above what one byte holds.
            Lines(5) = "300"
            System.IO.File.WriteAllLines(FileName, Lines)
            Form.LoadSVs(FileName)
            Assert.Equal("300", txtSV(4).Text)
            Assert.Equal(&HFFC0FF, System.Drawing.ColorTranslator.ToOle(txtSV(4).BackColor))

            ' Files of another layout give a message and change nothing.
            For i = 0 To 177
                Saved(i) = txtSV(i).Text
            Next
            ' Version 150 with a non-number gives the first bad file; the three-line file below
            ' gives the second.
            Lines(0) = "150"
            Lines(5) = "ten"
            System.IO.File.WriteAllLines(FileName, Lines)
            ' The timer runs only around the two bad loads, so the good loads above must raise no
            ' message box.
            Closer.Start()
            Form.LoadSVs(FileName)
            System.IO.File.WriteAllLines(FileName, New String() {"150", "0", "81"})
            Form.LoadSVs(FileName)
            Closer.Stop()
            Assert.Equal(2, Shown)
            For i = 0 To 177
                Assert.Equal(Saved(i), txtSV(i).Text)
            Next
            Assert.Equal("149", Form.PicVer.Text)
        Finally
            Closer.Stop()
            Form.LoadSVs(StartFile)
            System.IO.File.Delete(FileName)
            System.IO.File.Delete(StartFile)
        End Try
    End Sub

    ''' <summary>
    ''' mnuDE must set Taal to 2 and German texts, and the two language items must stay mutually
    ''' exclusive when checked.
    ''' </summary>
    <Fact>
    Public Sub LanguageMenuSwitchesTheTexts()
        Dim Form As FrmMain = StartTests.MainForm()
        Try
            Form.mnuDE.PerformClick()
            Assert.Equal(CByte(2), Taal)
            Assert.Equal("SV's laden", Form.mnuLoad.Text)
            Assert.Equal("Module Einstellungen", Form.frmModule.Text)
            Assert.True(Form.mnuDE.Checked)
            Assert.False(Form.mnuEN.Checked)
            Form.mnuEN.PerformClick()
            Assert.Equal("Load SV's", Form.mnuLoad.Text)
            Assert.True(Form.mnuEN.Checked)
            Assert.False(Form.mnuDE.Checked)
        Finally
            ' Back to language 0 and its texts even if an assertion fails, since Taal is shared by
            ' every test.
            Taal = 0
            Language_Main()
        End Try
    End Sub

    <Fact>
    Public Sub EveryMenuFitsTheWindowInEveryLanguageAndMode()
        Dim Form As FrmMain = StartTests.MainForm()
        Try
            For Each Language As ToolStripMenuItem In {Form.mnuEN, Form.mnuNL, Form.mnuDE, Form.mnuFrans}
                Language.PerformClick()
                For Each ModeItem As ToolStripMenuItem In {Form.mnuSimple, Form.mnuExpert}
                    ModeItem.PerformClick()
                    ' Lets the menu strip lay out in the new language and mode before its item
                    ' bounds are read.
                    Application.DoEvents()
                    For Each Item As ToolStripItem In Form.MainMenu1.Items
                        ' An item fails if it was pushed into overflow or its right edge passes
                        ' the strip's width; the message names the item and the language.
                        Assert.True(Item.Placement = ToolStripItemPlacement.Main And Item.Bounds.Right <= Form.MainMenu1.Width, Item.Text & " in " & Language.Text)
                    Next
                Next
            Next
        Finally
            Taal = 0
            Mode = 0
            Language_Main()
        End Try
    End Sub

    ''' <summary>
    ''' The preview, then print and preview again, must each produce a page; a cancelled print
    ''' dialog must produce none.
    ''' </summary>
    <Fact>
    Public Sub PrintAndPrintPreviewShowThePortsOfTheModuleInEitherOrder()
        Dim Form As FrmMain = StartTests.MainForm()
        Dim Print As FrmPrint = Global.BriraTra.My.MyProject.Forms.FrmPrint
        Dim FileName As String = System.IO.Path.GetTempFileName()
        Dim StartFile As String = System.IO.Path.GetTempFileName()
        ' 179 lines: the version line plus SVs 0 to 177.
        Dim Lines(178) As String
        ' cups-pdf writes each print-out to ~/PDF (README: Printing).
        Dim PDFs As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Returns 0 while the folder does not exist yet, so a first print-out still counts as an
        ' increase.
        Dim Printed As Func(Of Integer) = Function() If(System.IO.Directory.Exists(PDFs), System.IO.Directory.GetFiles(PDFs, "*.pdf").Length, 0)
        Dim Pages As New List(Of Boolean)
        ' One second gives the preview and the print dialog time to open before the timer closes
        ' or answers them.
        Dim Closer As New Timer With {.Interval = 1000}
        Dim Cancel As Boolean = False
        ' Closes the preview, and takes the printer PrintDialog2 offers or cancels it.
        AddHandler Closer.Tick, Sub()
                                    If Print.PrintPreviewDialog1.Visible Then Print.PrintPreviewDialog1.Close()
                                    For Each Open As Form In New ArrayList(Application.OpenForms)
                                        ' Cancel picks which button answers the print dialog; it
                                        ' is read on each tick, so setting it later changes the
                                        ' answer.
                                        If Open.GetType().Name = "DialogForm" Then Call If(Cancel, Open.CancelButton, Open.AcceptButton).PerformClick()
                                    Next
                                End Sub
        ' Records for each page printed whether it went to the preview, so the order of preview
        ' and print can be checked.
        AddHandler Print.PrintDocument1.PrintPage, Sub(Sender, e) Pages.Add(Print.PrintDocument1.PrintController.IsPreview)
        ' Without a printer Mono's preview stops on a modal "No printers are installed" message.
        Assert.True(System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0, "no CUPS printer (README: Printing)")
        ' A LocoIO 149 whose port 1 is a toggle switch input with address 5, the other ports unused.
        For i As Short = 0 To 178
            Lines(i) = "0"
        Next
        Lines(0) = "149" : Lines(2) = "81" : Lines(3) = "1" : Lines(4) = "15" : Lines(5) = "4"
        Lines(100) = "81" : Lines(101) = "1"
        System.IO.File.WriteAllLines(FileName, Lines)
        Form.SaveSVs(StartFile)
        Try
            Form.LoadSVs(FileName)
            Closer.Start()
            Form.PrintPeviewToolStripMenuItem.PerformClick()
            Assert.Equal("LocoIO", Print.PrintingTitel.Text.Trim())
            Assert.Contains("01 -> Input - Toggle Switch - Address: 05 - Direct - Code", Print.RichTextBox1.Text)
            Assert.Contains("16 -> Port not used", Print.RichTextBox1.Text)
            ' Print after the preview goes to the printer, and a preview after it shows the page again.
            Dim Before As Integer = Printed()
            Form.PrintToolStripMenuItem.PerformClick()
            Assert.True(StandIn.WaitUntil(Function() Printed() > Before), "no PDF in " & PDFs)
            Form.PrintPeviewToolStripMenuItem.PerformClick()
            ' Preview, print, preview: exactly three pages in that order.
            Assert.Equal({True, False, True}, Pages.ToArray())
            ' A cancelled print dialog prints nothing.
            Cancel = True
            Form.PrintToolStripMenuItem.PerformClick()
            ' Still three pages: the cancelled dialog added none.
            Assert.Equal(3, Pages.Count)
        Finally
            Closer.Stop()
            Form.LoadSVs(StartFile)
            System.IO.File.Delete(FileName)
            System.IO.File.Delete(StartFile)
        End Try
    End Sub

    ''' <summary>
    ''' Expert must show the raw SV boxes and hide the simple labels, and Simple must do the
    ''' reverse, each time checking its own menu item.
    ''' </summary>
    <Fact>
    Public Sub ModeChangesWhatIsShown()
        Dim Form As FrmMain = StartTests.MainForm()
        Try
            Form.mnuExpert.PerformClick()
            Assert.Equal(CByte(1), Mode)
            Assert.True(txtSV(4).Visible)
            Assert.False(LabelSimple1(1).Visible)
            Assert.True(txtSV(0).Visible)
            Assert.True(Form.mnuExpert.Checked)
            Form.mnuSimple.PerformClick()
            Assert.Equal(CByte(0), Mode)
            Assert.False(txtSV(4).Visible)
            Assert.True(LabelSimple1(1).Visible)
            Assert.False(txtSV(0).Visible)
            Assert.True(Form.mnuSimple.Checked)
            Assert.False(Form.mnuExpert.Checked)
        Finally
            ' BriraTraconf lays the form out again for Mode 0, so later tests start in Simple.
            Mode = 0
            Form.BriraTraconf()
        End Try
    End Sub

End Class
