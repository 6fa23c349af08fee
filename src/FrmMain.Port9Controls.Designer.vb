Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents txtSV_30 As System.Windows.Forms.TextBox
	Public WithEvents Addres1_10 As System.Windows.Forms.TextBox
	Public WithEvents Option10_6 As System.Windows.Forms.RadioButton
    Public WithEvents Option10_5 As System.Windows.Forms.RadioButton
	Public WithEvents Option10_4 As System.Windows.Forms.RadioButton
	Public WithEvents Option10_3 As System.Windows.Forms.RadioButton
	Public WithEvents Option10_2 As System.Windows.Forms.RadioButton
	Public WithEvents Option10_0 As System.Windows.Forms.RadioButton
    Public WithEvents LabelSimple1_10 As System.Windows.Forms.Label
    Public WithEvents frmPort_10 As System.Windows.Forms.GroupBox
    Public WithEvents TrainInf_9 As System.Windows.Forms.CheckBox
    Public WithEvents DIR_9 As System.Windows.Forms.CheckBox
    Public WithEvents RCDbox_13 As System.Windows.Forms.TextBox
    Public WithEvents RCDbox_14 As System.Windows.Forms.TextBox
    Public WithEvents RCDbox_15 As System.Windows.Forms.TextBox
    Public WithEvents RCD2_9 As System.Windows.Forms.Panel
    Public WithEvents TrainAdres_9 As System.Windows.Forms.TextBox
    Public WithEvents Option20_26 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_26 As System.Windows.Forms.RadioButton
	Public WithEvents Option19_25 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_24 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5_24 As System.Windows.Forms.GroupBox
    Public WithEvents Option20_25 As System.Windows.Forms.RadioButton
    Public WithEvents Option20_24 As System.Windows.Forms.RadioButton
	Public WithEvents Addres3_9 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_152 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_153 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_154 As System.Windows.Forms.TextBox
	Public WithEvents LabelSimple3_9 As System.Windows.Forms.Label
	Public WithEvents Extra2A_9 As System.Windows.Forms.Panel
	Public WithEvents BlockDelay_9 As System.Windows.Forms.CheckBox
	Public WithEvents Feedback_9 As System.Windows.Forms.PictureBox
	Public WithEvents Option18_26 As System.Windows.Forms.RadioButton
	Public WithEvents txtSV_77 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_76 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_75 As System.Windows.Forms.TextBox
	Public WithEvents Addres2_9 As System.Windows.Forms.TextBox
	Public WithEvents Option18_24 As System.Windows.Forms.RadioButton
	Public WithEvents Option18_25 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_24 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_25 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_26 As System.Windows.Forms.RadioButton
	Public WithEvents Frame5_8 As System.Windows.Forms.GroupBox
	Public WithEvents LabelSimple2_9 As System.Windows.Forms.Label
	Public WithEvents Extra1A_9 As System.Windows.Forms.Panel
    Public WithEvents Label5_9 As System.Windows.Forms.Label
    Public WithEvents Extra1B_9 As System.Windows.Forms.Panel
    Public WithEvents Testbutton2_9 As System.Windows.Forms.Button
	Public WithEvents Option9_16 As System.Windows.Forms.RadioButton
	Public WithEvents Option9_15 As System.Windows.Forms.RadioButton
	Public WithEvents Option9_14 As System.Windows.Forms.RadioButton
    Public WithEvents PulsCode_9 As System.Windows.Forms.CheckBox
#End Region
End Class
