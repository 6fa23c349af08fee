Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The serial link's buffers: PortBytes holds the bytes read, RxBytes the LocoNet message being
    ''' gathered from them, readBuffer the hex text of the message being handled. New() sets them
    ''' before InitializeComponent.
    ''' </summary>
    Private PortBytes() As Byte
    Private RxBytes() As Byte
    Private readBuffer As String

    Public WithEvents CB_CheckF As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF0 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF1 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF2 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF3 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF4 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF5 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF6 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF7 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF8 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF9 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF10 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF11 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF12 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF13 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF14 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF15 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF16 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF17 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF18 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF19 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF20 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF21 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF22 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF23 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF24 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF25 As System.Windows.Forms.CheckBox
    Public WithEvents CB_CheckF28 As System.Windows.Forms.CheckBox
    Public WithEvents CLose_Renamed As System.Windows.Forms.Button
    Public WithEvents CentralLabel_0 As System.Windows.Forms.Label
    Public WithEvents CentralLabel_1 As System.Windows.Forms.Label
    Public WithEvents ClearSlot As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_2 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_3 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_4 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_5 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_6 As System.Windows.Forms.Button
    Public WithEvents ClearTrainNr_7 As System.Windows.Forms.Button
    Public WithEvents Data_0 As System.Windows.Forms.TextBox
    Public WithEvents Data_1 As System.Windows.Forms.TextBox
    Public WithEvents Data_2 As System.Windows.Forms.TextBox
    Public WithEvents Data_3 As System.Windows.Forms.TextBox
    Public WithEvents F29to32767 As System.Windows.Forms.TextBox
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents Frame8 As System.Windows.Forms.Panel
    Public WithEvents GPcmd_0 As System.Windows.Forms.Button
    Public WithEvents GPcmd_1 As System.Windows.Forms.Button
    Public WithEvents HSB_SpeedSlider As System.Windows.Forms.VScrollBar
    Public WithEvents LabelF29 As System.Windows.Forms.Label
    Public WithEvents LblSlot As System.Windows.Forms.Label
    Public WithEvents MPdata_1 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_2 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_3 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_4 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_5 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_6 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_7 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_8 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_9 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_10 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_11 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_12 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_13 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_14 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_15 As System.Windows.Forms.TextBox
    Public WithEvents MPdata_16 As System.Windows.Forms.TextBox
    Public WithEvents Mask_2 As System.Windows.Forms.TextBox
    Public WithEvents Mask_3 As System.Windows.Forms.TextBox
    Public WithEvents NextSlot As System.Windows.Forms.Button
    Public WithEvents RB_SpeedStep_0 As System.Windows.Forms.RadioButton
    Public WithEvents RB_SpeedStep_1 As System.Windows.Forms.RadioButton
    Public WithEvents SlotActivity_2 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_3 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_4 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_5 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_6 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_7 As System.Windows.Forms.PictureBox
    Public WithEvents SlotActivity_8 As System.Windows.Forms.PictureBox
    Public WithEvents SlotNr As System.Windows.Forms.Label
    Public WithEvents SlotOnDisplay_2 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_3 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_4 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_5 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_6 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_7 As System.Windows.Forms.RadioButton
    Public WithEvents SlotOnDisplay_8 As System.Windows.Forms.RadioButton
    Public WithEvents SlotStatusButton As System.Windows.Forms.Button
    Public WithEvents TB_SpeedActueel As System.Windows.Forms.TextBox
    Public WithEvents TakeTrainNr_9 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_10 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_11 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_12 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_13 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_14 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_15 As System.Windows.Forms.Button
    Public WithEvents TakeTrainNr_16 As System.Windows.Forms.Button
    Public WithEvents Timer9 As System.Windows.Forms.Timer
    Public WithEvents TrainFrame_0 As System.Windows.Forms.GroupBox
    Public WithEvents TrainNummer_0 As System.Windows.Forms.TextBox
    Public WithEvents WriteTrainNr As System.Windows.Forms.Button
    Public WithEvents frmLocoCentral As System.Windows.Forms.GroupBox
    Public WithEvents openfileOpen As System.Windows.Forms.OpenFileDialog
    Public WithEvents openfileSave As System.Windows.Forms.SaveFileDialog
End Class
