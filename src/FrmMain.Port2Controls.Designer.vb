Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents Addres1_3 As System.Windows.Forms.TextBox
    Public WithEvents Option3_6 As System.Windows.Forms.RadioButton
    Public WithEvents Option3_5 As System.Windows.Forms.RadioButton
    Public WithEvents Option3_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option3_3 As System.Windows.Forms.RadioButton
    Public WithEvents Option3_2 As System.Windows.Forms.RadioButton
    Public WithEvents Option3_0 As System.Windows.Forms.RadioButton
    Public WithEvents LabelSimple1_3 As System.Windows.Forms.Label
    Public WithEvents frmPort_3 As System.Windows.Forms.GroupBox
    Public WithEvents RCD2_2 As System.Windows.Forms.Panel
    Public WithEvents TrainAdres_2 As System.Windows.Forms.TextBox
    Public WithEvents Option2_18 As System.Windows.Forms.RadioButton
    Public WithEvents BlockDelay_2 As System.Windows.Forms.CheckBox
    Public WithEvents Feedback_2 As System.Windows.Forms.PictureBox
    Public WithEvents Option18_5 As System.Windows.Forms.RadioButton
    Public WithEvents txtSV_56 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_55 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_54 As System.Windows.Forms.TextBox
    Public WithEvents Addres2_2 As System.Windows.Forms.TextBox
    Public WithEvents Option18_3 As System.Windows.Forms.RadioButton
    Public WithEvents Option18_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_3 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_5 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5_2 As System.Windows.Forms.GroupBox
    Public WithEvents LabelSimple2_2 As System.Windows.Forms.Label
    Public WithEvents Extra1A_2 As System.Windows.Forms.Panel
    Public WithEvents Label5_2 As System.Windows.Forms.Label
    Public WithEvents Extra1B_2 As System.Windows.Forms.Panel
    Public WithEvents Testbutton2_2 As System.Windows.Forms.Button
    Public WithEvents Option2_16 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_15 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_14 As System.Windows.Forms.RadioButton
    Public WithEvents PulsCode_2 As System.Windows.Forms.CheckBox
    Public WithEvents Option2_13 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_12 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_1 As System.Windows.Forms.RadioButton
    Public WithEvents Multi_2 As System.Windows.Forms.CheckBox
    Public WithEvents Blink_2 As System.Windows.Forms.CheckBox
    Public WithEvents Option2_9 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_8 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_11 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_10 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_7 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_17 As System.Windows.Forms.RadioButton
    Public WithEvents SingleWrite_2 As System.Windows.Forms.Button
    Public WithEvents SingleRead_2 As System.Windows.Forms.Button
    Public WithEvents txtSV_8 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_7 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_6 As System.Windows.Forms.TextBox
    Public WithEvents Addres1_2 As System.Windows.Forms.TextBox
#End Region
End Class
