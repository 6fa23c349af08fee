' Shows a list window docked beside FrmMain at the same height, and on load fills it by sending
' the same request as its Read menu. Ctrl-clicking a row starts a single read on FrmMain, and
' double-clicking starts a full read; both first copy two numbers from the row into txtSV(1) and
' txtSV(2). The shared flag frmList_open is true only while the window is open.
Option Strict Off
Option Explicit On
Friend Class FrmList
    Inherits System.Windows.Forms.Form

    Private Sub FrmList_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Top = FrmMain.Top
        Height = FrmMain.Height
        List.Height = Height - 75
        ' Since True is -1, the right-hand term is Width when FrmMain.Left exceeds Width and 0
        ' otherwise; e.g. screen 1920, FrmMain at 100 and 800 wide, list 300 wide: 100 is not
        ' above 300, so any free space (1020 >= 0) puts the list on the right.
        If Screen.PrimaryScreen.Bounds.Width - FrmMain.Left - FrmMain.Width >= (Width And (FrmMain.Left > Width)) Then
            Left = FrmMain.Left + FrmMain.Width + 8
        Else
            Left = FrmMain.Left - Width - 6
        End If
        frmList_open = True
        Language_List()
        MnuRead_Click(mnuRead, New System.EventArgs())
    End Sub

    Private Sub FrmList_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmList_open = False
    End Sub

    Private Sub List_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles List.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' ModifierKeys divided by &H10000 gives Shift 1, Ctrl 2, Alt 4, so only Ctrl alone
        ' matches.
        Dim Modifiers As Short = Shift And &H7s
        If Modifiers = 2 Then 'read !
            ' Rows start with two three-character numbers at columns 1 and 5, e.g. "012 034" gives
            ' 12 and 34; Val yields 0 for non-numeric text.
            txtSV(1).Text = CStr(Val(Microsoft.VisualBasic.Left(List.Text, 3)))
            txtSV(2).Text = CStr(Val(Mid(List.Text, 5, 3)))
            FrmMain.SingleRead_Click(FrmMain.SingleRead_0, New System.EventArgs())
        End If
    End Sub

    Private Sub List_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List.DoubleClick
        txtSV(1).Text = CStr(Val(Microsoft.VisualBasic.Left(List.Text, 3)))
        txtSV(2).Text = CStr(Val(Mid(List.Text, 5, 3)))
        FrmMain.ReadAll_Click(Nothing, New System.EventArgs())
    End Sub

    Public Sub MnuClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuClear.Click
        List.Items.Clear()
    End Sub

    Public Sub MnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Public Sub MnuRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRead.Click
        If FrmMain.LBversion_0.Visible = True Then
            ' The message fields are shared variables, so they are set before Loconet_Send_E5
            ' runs.
            destl = 0 : desth = 1 : cmd = 2
            Data2 = 0 : Data4 = 0 : Data5 = 0
            FrmMain.Loconet_Send_E5()
        Else
            Counter = 10000
            FrmMain.CounterCheck()
        End If
    End Sub

End Class
