Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Public WithEvents Option2_6 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_5 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_3 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_2 As System.Windows.Forms.RadioButton
    Public WithEvents Option2_0 As System.Windows.Forms.RadioButton
    Public WithEvents Option20_5 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_5 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_3 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5_17 As System.Windows.Forms.GroupBox
    Public WithEvents Option20_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option20_3 As System.Windows.Forms.RadioButton
    Public WithEvents Addres3_2 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_131 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_132 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_133 As System.Windows.Forms.TextBox
    Public WithEvents LabelSimple3_2 As System.Windows.Forms.Label
    Public WithEvents Extra2A_2 As System.Windows.Forms.Panel
    Public WithEvents LabelSimple1_2 As System.Windows.Forms.Label
    Public WithEvents frmPort_2 As System.Windows.Forms.GroupBox
    Public WithEvents Option20_47 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_47 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_46 As System.Windows.Forms.RadioButton
    Public WithEvents Option19_45 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5_31 As System.Windows.Forms.GroupBox
    Public WithEvents Option20_46 As System.Windows.Forms.RadioButton
    Public WithEvents Option20_45 As System.Windows.Forms.RadioButton
    Public WithEvents Addres3_16 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_173 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_174 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_175 As System.Windows.Forms.TextBox
    Public WithEvents LabelSimple3_16 As System.Windows.Forms.Label
    Public WithEvents Extra2A_16 As System.Windows.Forms.Panel
    Public WithEvents RCD2_16 As System.Windows.Forms.Panel
    Public WithEvents TrainAdres_16 As System.Windows.Forms.TextBox
    Public WithEvents Option16_18 As System.Windows.Forms.RadioButton
    Public WithEvents BlockDelay_16 As System.Windows.Forms.CheckBox
    Public WithEvents Feedback_16 As System.Windows.Forms.PictureBox
    Public WithEvents Option18_47 As System.Windows.Forms.RadioButton
    Public WithEvents txtSV_98 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_97 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_96 As System.Windows.Forms.TextBox
    Public WithEvents Addres2_16 As System.Windows.Forms.TextBox
    Public WithEvents Option18_45 As System.Windows.Forms.RadioButton
    Public WithEvents Option18_46 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_45 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_46 As System.Windows.Forms.RadioButton
    Public WithEvents Option17_47 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5_15 As System.Windows.Forms.GroupBox
    Public WithEvents LabelSimple2_16 As System.Windows.Forms.Label
    Public WithEvents Extra1A_16 As System.Windows.Forms.Panel
    Public WithEvents Label5_16 As System.Windows.Forms.Label

End Class
