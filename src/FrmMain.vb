' Designer half of the main form: the constructor allocates the two byte buffers and the empty
' read string, then builds the controls with InitializeComponent while IsInitializing is True. The
' rest declares the menu items and the per-slot controls as WithEvents fields, so event handlers
' with Handles clauses stay attached to whatever control is assigned to each field. Dispose
' releases the components container only on an explicit dispose, then always defers to the base
' form.
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        ' VB array bounds are inclusive, so New Byte(SerBuffer) holds SerBuffer + 1 bytes (3001).
        PortBytes = New Byte(SerBuffer) {}
        RxBytes = New Byte(SerBuffer) {}
        readBuffer = String.Empty
        ' IsInitializing is True exactly for the duration of InitializeComponent, letting code
        ' that reads it tell designer setup apart from later changes.
        IsInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitializing = False '2016.01.06
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call; on the finalizer path, managed
        ' components are left alone and only the base cleanup runs.
        If Disposing Then
            ' The guard skips disposal when no components container was created.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, so the form's own handle and child controls are
        ' released either way.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets handlers declared with Handles on these menu items follow the field,
    ''' rebinding when InitializeComponent assigns the real instance.
    ''' </summary>
    Public WithEvents mnuLoad As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuComm As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDebug As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These four items sit alongside mnuLanguage.
    ''' </summary>
    Public WithEvents mnuEN As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuNL As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDE As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFrans As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuLanguage As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These two items sit alongside mnuMode.
    ''' </summary>
    Public WithEvents mnuSimple As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuExpert As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMode As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMultiport As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCentral As System.Windows.Forms.ToolStripMenuItem

    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents frmLocoServo2 As System.Windows.Forms.Panel
    Public WithEvents Slot9to16overlap As System.Windows.Forms.Panel
    ''' <summary>
    ''' The TakeTrainNr buttons run from 8 down to 2 here; suffixes match the slot numbering used by
    ''' the other per-slot arrays of controls.
    ''' </summary>
    Public WithEvents TakeTrainNr_8 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_7 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_6 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_5 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_4 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_3 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_2 As System.Windows.Forms.Button
    Public WithEvents LCSetup As System.Windows.Forms.Button
    ''' <summary>
    ''' Activity pictures are declared only for slots 9 to 16.
    ''' </summary>
    Public WithEvents SlotActivity_16 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_15 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_14 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_13 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_12 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_11 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_10 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The SlotOnDisplay radio buttons likewise cover slots 9 to 16.
    ''' </summary>
    Public WithEvents SlotOnDisplay_16 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_15 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_14 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_13 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_12 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_11 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_10 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_9 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The ClearTrainNr buttons cover 16 down to 8, one slot wider than the activity and display
    ''' controls above.
    ''' </summary>
    Public WithEvents ClearTrainNr_16 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_15 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_14 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_13 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_12 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_11 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_10 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_9 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_8 As System.Windows.Forms.Button
#End Region
End Class
