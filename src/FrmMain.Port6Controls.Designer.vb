Partial Class FrmMain
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' These controls are Public WithEvents fields, so any Handles clause naming them binds to
	''' whatever instance the field holds at the time. Assigning a new control moves those handlers
	''' to it, and setting a field to Nothing detaches them. Code outside the form can also reach
	''' the controls directly through these fields.
	''' </summary>
	Public WithEvents Option7_3 As System.Windows.Forms.RadioButton
	Public WithEvents Option7_2 As System.Windows.Forms.RadioButton
	Public WithEvents Option7_0 As System.Windows.Forms.RadioButton
	Public WithEvents LabelSimple1_7 As System.Windows.Forms.Label
	Public WithEvents frmPort_7 As System.Windows.Forms.GroupBox
	Public WithEvents RCD2_6 As System.Windows.Forms.Panel
	Public WithEvents TrainAdres_6 As System.Windows.Forms.TextBox
	Public WithEvents Option6_18 As System.Windows.Forms.RadioButton
	Public WithEvents Option20_17 As System.Windows.Forms.RadioButton
	Public WithEvents Option19_17 As System.Windows.Forms.RadioButton
	Public WithEvents Option19_16 As System.Windows.Forms.RadioButton
	Public WithEvents Option19_15 As System.Windows.Forms.RadioButton
	Public WithEvents Frame5_21 As System.Windows.Forms.GroupBox
	Public WithEvents Option20_16 As System.Windows.Forms.RadioButton
	Public WithEvents Option20_15 As System.Windows.Forms.RadioButton
	Public WithEvents Addres3_6 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_143 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_144 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_145 As System.Windows.Forms.TextBox
	Public WithEvents LabelSimple3_6 As System.Windows.Forms.Label
	Public WithEvents Extra2A_6 As System.Windows.Forms.Panel
	Public WithEvents BlockDelay_6 As System.Windows.Forms.CheckBox
	Public WithEvents Feedback_6 As System.Windows.Forms.PictureBox
	Public WithEvents Option18_17 As System.Windows.Forms.RadioButton
	Public WithEvents txtSV_68 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_67 As System.Windows.Forms.TextBox
	Public WithEvents txtSV_66 As System.Windows.Forms.TextBox
	Public WithEvents Addres2_6 As System.Windows.Forms.TextBox
	Public WithEvents Option18_15 As System.Windows.Forms.RadioButton
	Public WithEvents Option18_16 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_15 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_16 As System.Windows.Forms.RadioButton
	Public WithEvents Option17_17 As System.Windows.Forms.RadioButton
	Public WithEvents Frame5_5 As System.Windows.Forms.GroupBox
	Public WithEvents LabelSimple2_6 As System.Windows.Forms.Label
	Public WithEvents Extra1A_6 As System.Windows.Forms.Panel
	Public WithEvents Label5_6 As System.Windows.Forms.Label
	Public WithEvents Extra1B_6 As System.Windows.Forms.Panel
	Public WithEvents Testbutton2_6 As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Option6_16 As System.Windows.Forms.RadioButton
	Public WithEvents Option6_15 As System.Windows.Forms.RadioButton
	Public WithEvents Option6_14 As System.Windows.Forms.RadioButton
	Public WithEvents PulsCode_6 As System.Windows.Forms.CheckBox
	Public WithEvents Option6_13 As System.Windows.Forms.RadioButton
	Public WithEvents Option6_12 As System.Windows.Forms.RadioButton
	Public WithEvents Option6_1 As System.Windows.Forms.RadioButton
	Public WithEvents Multi_6 As System.Windows.Forms.CheckBox
	Public WithEvents Blink_6 As System.Windows.Forms.CheckBox
	Public WithEvents Option6_9 As System.Windows.Forms.RadioButton
	Public WithEvents Option6_8 As System.Windows.Forms.RadioButton
	Public WithEvents Option6_11 As System.Windows.Forms.RadioButton
	Public WithEvents Option6_10 As System.Windows.Forms.RadioButton
End Class
