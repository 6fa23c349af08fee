Partial Class FrmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents Option9_13 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_12 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_1 As System.Windows.Forms.RadioButton
    Public WithEvents Multi_9 As System.Windows.Forms.CheckBox
    Public WithEvents Blink_9 As System.Windows.Forms.CheckBox
    Public WithEvents Option9_9 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_8 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_11 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_10 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_7 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_17 As System.Windows.Forms.RadioButton
    Public WithEvents SingleWrite_9 As System.Windows.Forms.Button
    Public WithEvents SingleRead_9 As System.Windows.Forms.Button
    Public WithEvents txtSV_29 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_28 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_27 As System.Windows.Forms.TextBox
    Public WithEvents Addres1_9 As System.Windows.Forms.TextBox
    Public WithEvents Option9_6 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_5 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_3 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_2 As System.Windows.Forms.RadioButton
    Public WithEvents Option9_0 As System.Windows.Forms.RadioButton
    Public WithEvents BlockDisplay_9 As System.Windows.Forms.CheckBox
    Public WithEvents LabelSimple1_9 As System.Windows.Forms.Label
    Public WithEvents frmPort_9 As System.Windows.Forms.GroupBox
    Public WithEvents RCD2_8 As System.Windows.Forms.Panel
    Public WithEvents TrainAdres_8 As System.Windows.Forms.TextBox
    Public WithEvents Option8_18 As System.Windows.Forms.RadioButton
    Public WithEvents Option20_23 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_23 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_22 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_21 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5_23 As System.Windows.Forms.GroupBox
    Public WithEvents Option20_22 As System.Windows.Forms.RadioButton
    Public WithEvents Option20_21 As System.Windows.Forms.RadioButton
    Public WithEvents Addres3_8 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_149 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_150 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_151 As System.Windows.Forms.TextBox
    Public WithEvents LabelSimple3_8 As System.Windows.Forms.Label
    Public WithEvents Extra2A_8 As System.Windows.Forms.Panel
    Public WithEvents BlockDelay_8 As System.Windows.Forms.CheckBox
    Public WithEvents Feedback_8 As System.Windows.Forms.PictureBox
    Public WithEvents Option18_23 As System.Windows.Forms.RadioButton
    Public WithEvents txtSV_74 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_73 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_72 As System.Windows.Forms.TextBox
    Public WithEvents Addres2_8 As System.Windows.Forms.TextBox
    Public WithEvents Option18_21 As System.Windows.Forms.RadioButton
#End Region
End Class
