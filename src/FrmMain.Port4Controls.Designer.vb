Partial Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer Support Routines "

#End Region

    Public WithEvents txtSV_62 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_61 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_60 As System.Windows.Forms.TextBox
    Public WithEvents Addres2_4 As System.Windows.Forms.TextBox
    Public WithEvents Option18_9 As System.Windows.Forms.RadioButton
    Public WithEvents Option18_10 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_9 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_10 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_11 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5_3 As System.Windows.Forms.GroupBox
    Public WithEvents LabelSimple2_4 As System.Windows.Forms.Label
    Public WithEvents Extra1A_4 As System.Windows.Forms.Panel
    Public WithEvents Label5_4 As System.Windows.Forms.Label
    Public WithEvents Extra1B_4 As System.Windows.Forms.Panel
    Public WithEvents Testbutton2_4 As System.Windows.Forms.Button
    Public WithEvents Option4_16 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_15 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_14 As System.Windows.Forms.RadioButton
    Public WithEvents PulsCode_4 As System.Windows.Forms.CheckBox
    Public WithEvents Option4_13 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_12 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_1 As System.Windows.Forms.RadioButton
    Public WithEvents Multi_4 As System.Windows.Forms.CheckBox
    Public WithEvents Blink_4 As System.Windows.Forms.CheckBox
    Public WithEvents Option4_9 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_8 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_11 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_10 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_7 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_17 As System.Windows.Forms.RadioButton
    Public WithEvents SingleWrite_4 As System.Windows.Forms.Button
    Public WithEvents SingleRead_4 As System.Windows.Forms.Button
    Public WithEvents txtSV_14 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_13 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_12 As System.Windows.Forms.TextBox
    Public WithEvents Addres1_4 As System.Windows.Forms.TextBox
    Public WithEvents Option4_6 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_5 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_3 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_2 As System.Windows.Forms.RadioButton
    Public WithEvents Option4_0 As System.Windows.Forms.RadioButton
    Public WithEvents LabelSimple1_4 As System.Windows.Forms.Label
    Public WithEvents frmPort_4 As System.Windows.Forms.GroupBox
    Public WithEvents TrainInf_3 As System.Windows.Forms.CheckBox
    Public WithEvents DIR_3 As System.Windows.Forms.CheckBox
    Public WithEvents RCDbox_4 As System.Windows.Forms.TextBox
    Public WithEvents RCDbox_5 As System.Windows.Forms.TextBox
    Public WithEvents RCDbox_6 As System.Windows.Forms.TextBox
    Public WithEvents RCD2_3 As System.Windows.Forms.Panel
    Public WithEvents TrainAdres_3 As System.Windows.Forms.TextBox
End Class
