Partial Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Option20_8 As System.Windows.Forms.RadioButton
	Public WithEvents Option19_8 As System.Windows.Forms.RadioButton
	Public WithEvents Option19_7 As System.Windows.Forms.RadioButton
	Public WithEvents Option19_6 As System.Windows.Forms.RadioButton
	Public WithEvents Frame5_18 As System.Windows.Forms.GroupBox
	Public WithEvents Option20_7 As System.Windows.Forms.RadioButton
	Public WithEvents Option20_6 As System.Windows.Forms.RadioButton
	Public WithEvents Addres3_3 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_134 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_135 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_136 As System.Windows.Forms.TextBox
	Public WithEvents LabelSimple3_3 As System.Windows.Forms.Label
	Public WithEvents Extra2A_3 As System.Windows.Forms.Panel
	Public WithEvents BlockDelay_3 As System.Windows.Forms.CheckBox
	Public WithEvents Feedback_3 As System.Windows.Forms.PictureBox
	Public WithEvents Option18_8 As System.Windows.Forms.RadioButton
	Public WithEvents txtSV_59 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_58 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_57 As System.Windows.Forms.TextBox
	Public WithEvents Addres2_3 As System.Windows.Forms.TextBox
	Public WithEvents Option18_6 As System.Windows.Forms.RadioButton
	Public WithEvents Option18_7 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_6 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_7 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_8 As System.Windows.Forms.RadioButton
	Public WithEvents Frame5_0 As System.Windows.Forms.GroupBox
	Public WithEvents LabelSimple2_3 As System.Windows.Forms.Label
	Public WithEvents Extra1A_3 As System.Windows.Forms.Panel
	Public WithEvents Label5_3 As System.Windows.Forms.Label
	Public WithEvents Extra1B_3 As System.Windows.Forms.Panel
	Public WithEvents Testbutton2_3 As System.Windows.Forms.Button
	Public WithEvents Option3_16 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_15 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_14 As System.Windows.Forms.RadioButton
	Public WithEvents PulsCode_3 As System.Windows.Forms.CheckBox
	Public WithEvents Option3_13 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_12 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_1 As System.Windows.Forms.RadioButton
	Public WithEvents Multi_3 As System.Windows.Forms.CheckBox
	Public WithEvents Blink_3 As System.Windows.Forms.CheckBox
	Public WithEvents Option3_9 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_8 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_11 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_10 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_7 As System.Windows.Forms.RadioButton
	Public WithEvents Option3_17 As System.Windows.Forms.RadioButton
	Public WithEvents SingleWrite_3 As System.Windows.Forms.Button
	Public WithEvents SingleRead_3 As System.Windows.Forms.Button
	Public WithEvents txtSV_11 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_10 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_9 As System.Windows.Forms.TextBox
#End Region
End Class
