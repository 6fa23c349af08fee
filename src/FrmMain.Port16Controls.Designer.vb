Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Public WithEvents Extra1B_16 As System.Windows.Forms.Panel
    Public WithEvents Testbutton2_16 As System.Windows.Forms.Button
    Public WithEvents Option16_16 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_15 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_14 As System.Windows.Forms.RadioButton
    Public WithEvents PulsCode_16 As System.Windows.Forms.CheckBox
    Public WithEvents Option16_13 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_12 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_1 As System.Windows.Forms.RadioButton
    Public WithEvents Multi_16 As System.Windows.Forms.CheckBox
    Public WithEvents Blink_16 As System.Windows.Forms.CheckBox
    Public WithEvents Option16_9 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_8 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_11 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_10 As System.Windows.Forms.RadioButton
    Public WithEvents txtSV_50 As System.Windows.Forms.TextBox
    Public WithEvents Option16_7 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_17 As System.Windows.Forms.RadioButton
    Public WithEvents SingleWrite_16 As System.Windows.Forms.Button
    Public WithEvents SingleRead_16 As System.Windows.Forms.Button
    Public WithEvents txtSV_49 As System.Windows.Forms.TextBox
    Public WithEvents txtSV_48 As System.Windows.Forms.TextBox
    Public WithEvents Addres1_16 As System.Windows.Forms.TextBox
    Public WithEvents Option16_6 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_5 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_4 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_3 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_2 As System.Windows.Forms.RadioButton
    Public WithEvents Option16_0 As System.Windows.Forms.RadioButton
    Public WithEvents LabelSimple1_16 As System.Windows.Forms.Label
    Public WithEvents frmPort_16 As System.Windows.Forms.GroupBox
    Public WithEvents txtSV_176 As System.Windows.Forms.TextBox
    Public WithEvents frmLED As System.Windows.Forms.GroupBox
    Public WithEvents LBversion_1 As System.Windows.Forms.Label
    Public WithEvents LBversion_0 As System.Windows.Forms.Label
End Class
