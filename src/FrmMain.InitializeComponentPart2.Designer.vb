Partial Class FrmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.Label5_13 = New System.Windows.Forms.Label
        Me.Testbutton2_13 = New System.Windows.Forms.Button
        Me.Option13_16 = New System.Windows.Forms.RadioButton
        Me.Option13_15 = New System.Windows.Forms.RadioButton
        Me.Option13_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_13 = New System.Windows.Forms.CheckBox
        Me.Option13_13 = New System.Windows.Forms.RadioButton
        Me.Option13_12 = New System.Windows.Forms.RadioButton
        Me.Option13_1 = New System.Windows.Forms.RadioButton
        Me.Multi_13 = New System.Windows.Forms.CheckBox
        Me.Blink_13 = New System.Windows.Forms.CheckBox
        Me.Option13_9 = New System.Windows.Forms.RadioButton
        Me.Option13_8 = New System.Windows.Forms.RadioButton
        Me.Option13_11 = New System.Windows.Forms.RadioButton
        Me.Option13_10 = New System.Windows.Forms.RadioButton
        Me.Option13_7 = New System.Windows.Forms.RadioButton
        Me.Option13_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_13 = New System.Windows.Forms.Button
        Me.SingleRead_13 = New System.Windows.Forms.Button
        Me.Addres1_13 = New System.Windows.Forms.TextBox
        Me.Option13_6 = New System.Windows.Forms.RadioButton
        Me.Option13_5 = New System.Windows.Forms.RadioButton
        Me.Option13_4 = New System.Windows.Forms.RadioButton
        Me.Option13_3 = New System.Windows.Forms.RadioButton
        Me.Option13_2 = New System.Windows.Forms.RadioButton
        Me.Option13_0 = New System.Windows.Forms.RadioButton
        Me.BlockDisplay_13 = New System.Windows.Forms.CheckBox
        Me.LabelSimple1_13 = New System.Windows.Forms.Label
        Me.frmPort_12 = New System.Windows.Forms.GroupBox
        Me.RCD2_12 = New System.Windows.Forms.Panel
        Me.TrainAdres_12 = New System.Windows.Forms.TextBox
        Me.Option12_18 = New System.Windows.Forms.RadioButton
        Me.Extra2A_12 = New System.Windows.Forms.Panel
        Me.Option20_35 = New System.Windows.Forms.RadioButton
        Me.Frame5_27 = New System.Windows.Forms.GroupBox
        Me.Option19_35 = New System.Windows.Forms.RadioButton
        Me.Option19_34 = New System.Windows.Forms.RadioButton
        Me.Option19_33 = New System.Windows.Forms.RadioButton
        Me.Option20_34 = New System.Windows.Forms.RadioButton
        Me.Option20_33 = New System.Windows.Forms.RadioButton
        Me.Addres3_12 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_12 = New System.Windows.Forms.Label
        Me.BlockDelay_12 = New System.Windows.Forms.CheckBox
        Me.Feedback_12 = New System.Windows.Forms.PictureBox
        Me.Extra1A_12 = New System.Windows.Forms.Panel
        Me.Option18_35 = New System.Windows.Forms.RadioButton
        Me.Addres2_12 = New System.Windows.Forms.TextBox
        Me.Option18_33 = New System.Windows.Forms.RadioButton
        Me.Option18_34 = New System.Windows.Forms.RadioButton
        Me.Frame5_11 = New System.Windows.Forms.GroupBox
        Me.Option17_33 = New System.Windows.Forms.RadioButton
        Me.Option17_34 = New System.Windows.Forms.RadioButton
        Me.Option17_35 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_12 = New System.Windows.Forms.Label
        Me.Extra1B_12 = New System.Windows.Forms.Panel
        Me.Label5_12 = New System.Windows.Forms.Label
        Me.Testbutton2_12 = New System.Windows.Forms.Button
        Me.Option12_16 = New System.Windows.Forms.RadioButton
        Me.Option12_15 = New System.Windows.Forms.RadioButton
        Me.Option12_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_12 = New System.Windows.Forms.CheckBox
        Me.Option12_13 = New System.Windows.Forms.RadioButton
        Me.Option12_12 = New System.Windows.Forms.RadioButton
        Me.Option12_1 = New System.Windows.Forms.RadioButton
        Me.Multi_12 = New System.Windows.Forms.CheckBox
        Me.Blink_12 = New System.Windows.Forms.CheckBox
        Me.Option12_9 = New System.Windows.Forms.RadioButton
        Me.Option12_8 = New System.Windows.Forms.RadioButton
        Me.Option12_11 = New System.Windows.Forms.RadioButton
        Me.Option12_10 = New System.Windows.Forms.RadioButton
        Me.Option12_7 = New System.Windows.Forms.RadioButton
        Me.Option12_6 = New System.Windows.Forms.RadioButton
        Me.Option12_5 = New System.Windows.Forms.RadioButton
        Me.Option12_4 = New System.Windows.Forms.RadioButton
        Me.Option12_3 = New System.Windows.Forms.RadioButton
        Me.Option12_2 = New System.Windows.Forms.RadioButton
        Me.Option12_0 = New System.Windows.Forms.RadioButton
        Me.Option12_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_12 = New System.Windows.Forms.Button
        Me.SingleRead_12 = New System.Windows.Forms.Button
        Me.Addres1_12 = New System.Windows.Forms.TextBox
        Me.LabelSimple1_12 = New System.Windows.Forms.Label
        Me.frmPort_11 = New System.Windows.Forms.GroupBox
        Me.RCD2_11 = New System.Windows.Forms.Panel
        Me.TrainInf_11 = New System.Windows.Forms.CheckBox
        Me.DIR_11 = New System.Windows.Forms.CheckBox
        Me.RCDbox_16 = New System.Windows.Forms.TextBox
        Me.RCDbox_17 = New System.Windows.Forms.TextBox
        Me.RCDbox_18 = New System.Windows.Forms.TextBox
        Me.TrainAdres_11 = New System.Windows.Forms.TextBox
        Me.Extra2A_11 = New System.Windows.Forms.Panel
        Me.Option20_32 = New System.Windows.Forms.RadioButton
        Me.Frame5_26 = New System.Windows.Forms.GroupBox
        Me.Option19_32 = New System.Windows.Forms.RadioButton
        Me.Option19_31 = New System.Windows.Forms.RadioButton
        Me.Option19_30 = New System.Windows.Forms.RadioButton
        Me.Option20_31 = New System.Windows.Forms.RadioButton
        Me.Option20_30 = New System.Windows.Forms.RadioButton
        Me.Addres3_11 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_11 = New System.Windows.Forms.Label
        Me.BlockDelay_11 = New System.Windows.Forms.CheckBox
        Me.Feedback_11 = New System.Windows.Forms.PictureBox
        Me.Extra1A_11 = New System.Windows.Forms.Panel
        Me.Option18_32 = New System.Windows.Forms.RadioButton
        Me.Addres2_11 = New System.Windows.Forms.TextBox
        Me.Option18_30 = New System.Windows.Forms.RadioButton
        Me.Option18_31 = New System.Windows.Forms.RadioButton
        Me.Frame5_10 = New System.Windows.Forms.GroupBox
        Me.Option17_30 = New System.Windows.Forms.RadioButton
        Me.Option17_31 = New System.Windows.Forms.RadioButton
        Me.Option17_32 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_11 = New System.Windows.Forms.Label
        Me.Extra1B_11 = New System.Windows.Forms.Panel
        Me.Label5_11 = New System.Windows.Forms.Label
        Me.Testbutton2_11 = New System.Windows.Forms.Button
        Me.Option11_16 = New System.Windows.Forms.RadioButton
        Me.Option11_15 = New System.Windows.Forms.RadioButton
        Me.Option11_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_11 = New System.Windows.Forms.CheckBox
        Me.Option11_13 = New System.Windows.Forms.RadioButton
        Me.Option11_12 = New System.Windows.Forms.RadioButton
        Me.Option11_1 = New System.Windows.Forms.RadioButton
        Me.Multi_11 = New System.Windows.Forms.CheckBox
        Me.Blink_11 = New System.Windows.Forms.CheckBox
        Me.Option11_9 = New System.Windows.Forms.RadioButton
        Me.Option11_8 = New System.Windows.Forms.RadioButton
        Me.Option11_11 = New System.Windows.Forms.RadioButton
        Me.Option11_10 = New System.Windows.Forms.RadioButton
        Me.Option11_7 = New System.Windows.Forms.RadioButton
        Me.Option11_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_11 = New System.Windows.Forms.Button
        Me.SingleRead_11 = New System.Windows.Forms.Button
        Me.Addres1_11 = New System.Windows.Forms.TextBox
        Me.Option11_6 = New System.Windows.Forms.RadioButton
        Me.Option11_5 = New System.Windows.Forms.RadioButton
        Me.Option11_4 = New System.Windows.Forms.RadioButton
        Me.Option11_3 = New System.Windows.Forms.RadioButton
        Me.Option11_2 = New System.Windows.Forms.RadioButton
        Me.Option11_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_11 = New System.Windows.Forms.Label
        Me.frmPort_10 = New System.Windows.Forms.GroupBox
        Me.RCD2_10 = New System.Windows.Forms.Panel
        Me.TrainAdres_10 = New System.Windows.Forms.TextBox
        Me.Option10_18 = New System.Windows.Forms.RadioButton
        Me.Extra2A_10 = New System.Windows.Forms.Panel
        Me.Option20_29 = New System.Windows.Forms.RadioButton
        Me.Frame5_25 = New System.Windows.Forms.GroupBox
        Me.Option19_29 = New System.Windows.Forms.RadioButton
        Me.Option19_28 = New System.Windows.Forms.RadioButton
        Me.Option19_27 = New System.Windows.Forms.RadioButton
        Me.Option20_28 = New System.Windows.Forms.RadioButton
        Me.Option20_27 = New System.Windows.Forms.RadioButton
        Me.Addres3_10 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_10 = New System.Windows.Forms.Label
        Me.BlockDelay_10 = New System.Windows.Forms.CheckBox
        Me.Feedback_10 = New System.Windows.Forms.PictureBox
        Me.Extra1A_10 = New System.Windows.Forms.Panel
        Me.Option18_29 = New System.Windows.Forms.RadioButton
        Me.Addres2_10 = New System.Windows.Forms.TextBox
        Me.Option18_27 = New System.Windows.Forms.RadioButton
        Me.Option18_28 = New System.Windows.Forms.RadioButton
        Me.Frame5_9 = New System.Windows.Forms.GroupBox
        Me.Option17_27 = New System.Windows.Forms.RadioButton
        Me.Option17_28 = New System.Windows.Forms.RadioButton
        Me.Option17_29 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_10 = New System.Windows.Forms.Label
        Me.Extra1B_10 = New System.Windows.Forms.Panel
        Me.Label5_10 = New System.Windows.Forms.Label
        Me.Testbutton2_10 = New System.Windows.Forms.Button
        Me.Option10_16 = New System.Windows.Forms.RadioButton
        Me.Option10_15 = New System.Windows.Forms.RadioButton
        Me.Option10_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_10 = New System.Windows.Forms.CheckBox
        Me.Option10_13 = New System.Windows.Forms.RadioButton
        Me.Option10_12 = New System.Windows.Forms.RadioButton
        Me.Option10_1 = New System.Windows.Forms.RadioButton
        Me.Multi_10 = New System.Windows.Forms.CheckBox
        Me.Blink_10 = New System.Windows.Forms.CheckBox
        Me.Option10_9 = New System.Windows.Forms.RadioButton
        Me.Option10_8 = New System.Windows.Forms.RadioButton
        Me.Option10_11 = New System.Windows.Forms.RadioButton
        Me.Option10_10 = New System.Windows.Forms.RadioButton
        Me.Option10_7 = New System.Windows.Forms.RadioButton
        Me.Option10_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_10 = New System.Windows.Forms.Button
        Me.SingleRead_10 = New System.Windows.Forms.Button
        Me.Addres1_10 = New System.Windows.Forms.TextBox
        Me.Option10_6 = New System.Windows.Forms.RadioButton
        Me.Option10_5 = New System.Windows.Forms.RadioButton
        Me.Option10_4 = New System.Windows.Forms.RadioButton
        Me.Option10_3 = New System.Windows.Forms.RadioButton
        Me.Option10_2 = New System.Windows.Forms.RadioButton
        Me.Option10_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_10 = New System.Windows.Forms.Label
        Me.frmPort_9 = New System.Windows.Forms.GroupBox
        Me.RCD2_9 = New System.Windows.Forms.Panel
        Me.TrainInf_9 = New System.Windows.Forms.CheckBox
        Me.DIR_9 = New System.Windows.Forms.CheckBox
        Me.RCDbox_13 = New System.Windows.Forms.TextBox
        Me.RCDbox_14 = New System.Windows.Forms.TextBox
        Me.RCDbox_15 = New System.Windows.Forms.TextBox
        Me.TrainAdres_9 = New System.Windows.Forms.TextBox
        Me.Extra2A_9 = New System.Windows.Forms.Panel
        Me.Option20_26 = New System.Windows.Forms.RadioButton
        Me.Frame5_24 = New System.Windows.Forms.GroupBox
        Me.Option19_26 = New System.Windows.Forms.RadioButton
        Me.Option19_25 = New System.Windows.Forms.RadioButton
        Me.Option19_24 = New System.Windows.Forms.RadioButton
        Me.Option20_25 = New System.Windows.Forms.RadioButton
        Me.Option20_24 = New System.Windows.Forms.RadioButton
        Me.Addres3_9 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_9 = New System.Windows.Forms.Label
        Me.BlockDelay_9 = New System.Windows.Forms.CheckBox
        Me.Feedback_9 = New System.Windows.Forms.PictureBox
        Me.Extra1A_9 = New System.Windows.Forms.Panel
        Me.Option18_26 = New System.Windows.Forms.RadioButton
        Me.Addres2_9 = New System.Windows.Forms.TextBox
        Me.Option18_24 = New System.Windows.Forms.RadioButton
        Me.Option18_25 = New System.Windows.Forms.RadioButton
        Me.Frame5_8 = New System.Windows.Forms.GroupBox
        Me.Option17_24 = New System.Windows.Forms.RadioButton
        Me.Option17_25 = New System.Windows.Forms.RadioButton
        Me.Option17_26 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_9 = New System.Windows.Forms.Label
        Me.Extra1B_9 = New System.Windows.Forms.Panel
        Me.Label5_9 = New System.Windows.Forms.Label
        Me.Testbutton2_9 = New System.Windows.Forms.Button
        Me.Option9_16 = New System.Windows.Forms.RadioButton
        Me.Option9_15 = New System.Windows.Forms.RadioButton
        Me.Option9_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_9 = New System.Windows.Forms.CheckBox
        Me.Option9_13 = New System.Windows.Forms.RadioButton
        Me.Option9_12 = New System.Windows.Forms.RadioButton
        Me.Option9_1 = New System.Windows.Forms.RadioButton
        Me.Multi_9 = New System.Windows.Forms.CheckBox
        Me.Blink_9 = New System.Windows.Forms.CheckBox
        Me.Option9_9 = New System.Windows.Forms.RadioButton
        Me.Option9_8 = New System.Windows.Forms.RadioButton
        Me.Option9_11 = New System.Windows.Forms.RadioButton
        Me.Option9_10 = New System.Windows.Forms.RadioButton
        Me.Option9_7 = New System.Windows.Forms.RadioButton
        Me.Option9_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_9 = New System.Windows.Forms.Button
        Me.SingleRead_9 = New System.Windows.Forms.Button
        Me.Addres1_9 = New System.Windows.Forms.TextBox
        Me.Option9_6 = New System.Windows.Forms.RadioButton
        Me.Option9_5 = New System.Windows.Forms.RadioButton
        Me.Option9_4 = New System.Windows.Forms.RadioButton
        Me.Option9_3 = New System.Windows.Forms.RadioButton
        Me.Option9_2 = New System.Windows.Forms.RadioButton
        Me.Option9_0 = New System.Windows.Forms.RadioButton
        Me.BlockDisplay_9 = New System.Windows.Forms.CheckBox
        Me.LabelSimple1_9 = New System.Windows.Forms.Label
        Me.frmPort_8 = New System.Windows.Forms.GroupBox
        Me.RCD2_8 = New System.Windows.Forms.Panel
        Me.TrainAdres_8 = New System.Windows.Forms.TextBox
        Me.Option8_18 = New System.Windows.Forms.RadioButton
        Me.Extra2A_8 = New System.Windows.Forms.Panel
        Me.Option20_23 = New System.Windows.Forms.RadioButton
        Me.Frame5_23 = New System.Windows.Forms.GroupBox
        Me.Option19_23 = New System.Windows.Forms.RadioButton
        Me.Option19_22 = New System.Windows.Forms.RadioButton
        Me.Option19_21 = New System.Windows.Forms.RadioButton
        Me.Option20_22 = New System.Windows.Forms.RadioButton
        Me.Option20_21 = New System.Windows.Forms.RadioButton
        Me.Addres3_8 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_8 = New System.Windows.Forms.Label
        Me.BlockDelay_8 = New System.Windows.Forms.CheckBox
        Me.Feedback_8 = New System.Windows.Forms.PictureBox
        Me.Extra1A_8 = New System.Windows.Forms.Panel
        Me.Option18_23 = New System.Windows.Forms.RadioButton
        Me.Addres2_8 = New System.Windows.Forms.TextBox
        Me.Option18_21 = New System.Windows.Forms.RadioButton
        Me.Option18_22 = New System.Windows.Forms.RadioButton
        Me.Frame5_7 = New System.Windows.Forms.GroupBox
        Me.Option17_21 = New System.Windows.Forms.RadioButton
        Me.Option17_22 = New System.Windows.Forms.RadioButton
        Me.Option17_23 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_8 = New System.Windows.Forms.Label
        Me.Extra1B_8 = New System.Windows.Forms.Panel
        Me.Label5_8 = New System.Windows.Forms.Label
        Me.Testbutton2_8 = New System.Windows.Forms.Button
        Me.Option8_16 = New System.Windows.Forms.RadioButton
        Me.Option8_15 = New System.Windows.Forms.RadioButton
        Me.Option8_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_8 = New System.Windows.Forms.CheckBox
        Me.Option8_13 = New System.Windows.Forms.RadioButton
        Me.Option8_12 = New System.Windows.Forms.RadioButton
        Me.Option8_1 = New System.Windows.Forms.RadioButton
        Me.Multi_8 = New System.Windows.Forms.CheckBox
        Me.Blink_8 = New System.Windows.Forms.CheckBox
        Me.Option8_9 = New System.Windows.Forms.RadioButton
        Me.Option8_8 = New System.Windows.Forms.RadioButton
        Me.Option8_11 = New System.Windows.Forms.RadioButton
        Me.Option8_10 = New System.Windows.Forms.RadioButton
        Me.Option8_7 = New System.Windows.Forms.RadioButton
        Me.Option8_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_8 = New System.Windows.Forms.Button
        Me.SingleRead_8 = New System.Windows.Forms.Button
        Me.Addres1_8 = New System.Windows.Forms.TextBox
        Me.Option8_6 = New System.Windows.Forms.RadioButton
        Me.Option8_5 = New System.Windows.Forms.RadioButton
        Me.Option8_4 = New System.Windows.Forms.RadioButton
        Me.Option8_3 = New System.Windows.Forms.RadioButton
        Me.Option8_2 = New System.Windows.Forms.RadioButton
        Me.Option8_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_8 = New System.Windows.Forms.Label
        Me.frmPort_7 = New System.Windows.Forms.GroupBox
        Me.RCD2_7 = New System.Windows.Forms.Panel
        Me.TrainInf_7 = New System.Windows.Forms.CheckBox
        Me.DIR_7 = New System.Windows.Forms.CheckBox
        Me.RCDbox_10 = New System.Windows.Forms.TextBox
        Me.RCDbox_11 = New System.Windows.Forms.TextBox
        Me.RCDbox_12 = New System.Windows.Forms.TextBox
        Me.TrainAdres_7 = New System.Windows.Forms.TextBox
        Me.Extra2A_7 = New System.Windows.Forms.Panel
        Me.Option20_20 = New System.Windows.Forms.RadioButton
        Me.Frame5_22 = New System.Windows.Forms.GroupBox
        Me.Option19_20 = New System.Windows.Forms.RadioButton
        Me.Option19_19 = New System.Windows.Forms.RadioButton
        Me.Option19_18 = New System.Windows.Forms.RadioButton
        Me.Option20_19 = New System.Windows.Forms.RadioButton
        Me.Option20_18 = New System.Windows.Forms.RadioButton
        Me.Addres3_7 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_7 = New System.Windows.Forms.Label
        Me.BlockDelay_7 = New System.Windows.Forms.CheckBox
        Me.Feedback_7 = New System.Windows.Forms.PictureBox
        Me.Extra1A_7 = New System.Windows.Forms.Panel
        Me.Option18_20 = New System.Windows.Forms.RadioButton
        Me.Addres2_7 = New System.Windows.Forms.TextBox
        Me.Option18_18 = New System.Windows.Forms.RadioButton
        Me.Option18_19 = New System.Windows.Forms.RadioButton
        Me.Frame5_6 = New System.Windows.Forms.GroupBox
        Me.Option17_18 = New System.Windows.Forms.RadioButton
        Me.Option17_19 = New System.Windows.Forms.RadioButton
        Me.Option17_20 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_7 = New System.Windows.Forms.Label
        Me.Extra1B_7 = New System.Windows.Forms.Panel
        Me.Label5_7 = New System.Windows.Forms.Label
        Me.Testbutton2_7 = New System.Windows.Forms.Button
        Me.Option7_16 = New System.Windows.Forms.RadioButton
        Me.Option7_15 = New System.Windows.Forms.RadioButton
        Me.Option7_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_7 = New System.Windows.Forms.CheckBox
        Me.Option7_13 = New System.Windows.Forms.RadioButton
        Me.Option7_12 = New System.Windows.Forms.RadioButton
        Me.Option7_1 = New System.Windows.Forms.RadioButton
        Me.Multi_7 = New System.Windows.Forms.CheckBox
        Me.Blink_7 = New System.Windows.Forms.CheckBox
        Me.Option7_9 = New System.Windows.Forms.RadioButton
        Me.Option7_8 = New System.Windows.Forms.RadioButton
        Me.Option7_11 = New System.Windows.Forms.RadioButton
        Me.Option7_10 = New System.Windows.Forms.RadioButton
        Me.Option7_7 = New System.Windows.Forms.RadioButton
        Me.Option7_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_7 = New System.Windows.Forms.Button
        Me.SingleRead_7 = New System.Windows.Forms.Button
        Me.Addres1_7 = New System.Windows.Forms.TextBox
        Me.Option7_6 = New System.Windows.Forms.RadioButton
        Me.Option7_5 = New System.Windows.Forms.RadioButton
        Me.Option7_4 = New System.Windows.Forms.RadioButton
        Me.Option7_3 = New System.Windows.Forms.RadioButton
        Me.Option7_2 = New System.Windows.Forms.RadioButton
        Me.Option7_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_7 = New System.Windows.Forms.Label
        Me.frmPort_6 = New System.Windows.Forms.GroupBox
        Me.RCD2_6 = New System.Windows.Forms.Panel
        Me.TrainAdres_6 = New System.Windows.Forms.TextBox
        Me.Option6_18 = New System.Windows.Forms.RadioButton
        Me.Extra2A_6 = New System.Windows.Forms.Panel
        Me.Option20_17 = New System.Windows.Forms.RadioButton
        Me.Frame5_21 = New System.Windows.Forms.GroupBox
        Me.Option19_17 = New System.Windows.Forms.RadioButton
        Me.Option19_16 = New System.Windows.Forms.RadioButton
        Me.Option19_15 = New System.Windows.Forms.RadioButton
        Me.Option20_16 = New System.Windows.Forms.RadioButton
        Me.Option20_15 = New System.Windows.Forms.RadioButton
        Me.Addres3_6 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_6 = New System.Windows.Forms.Label
        Me.BlockDelay_6 = New System.Windows.Forms.CheckBox
        Me.Feedback_6 = New System.Windows.Forms.PictureBox
        Me.Extra1A_6 = New System.Windows.Forms.Panel
        Me.Option18_17 = New System.Windows.Forms.RadioButton
        Me.Addres2_6 = New System.Windows.Forms.TextBox
        Me.Option18_15 = New System.Windows.Forms.RadioButton
        Me.Option18_16 = New System.Windows.Forms.RadioButton
        Me.Frame5_5 = New System.Windows.Forms.GroupBox
        Me.Option17_15 = New System.Windows.Forms.RadioButton
        Me.Option17_16 = New System.Windows.Forms.RadioButton
        Me.Option17_17 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_6 = New System.Windows.Forms.Label
        Me.Extra1B_6 = New System.Windows.Forms.Panel
        Me.Label5_6 = New System.Windows.Forms.Label
        Me.Testbutton2_6 = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Option6_16 = New System.Windows.Forms.RadioButton
        Me.Option6_15 = New System.Windows.Forms.RadioButton
        Me.Option6_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_6 = New System.Windows.Forms.CheckBox
        Me.Option6_13 = New System.Windows.Forms.RadioButton
        Me.Option6_12 = New System.Windows.Forms.RadioButton
        Me.Option6_1 = New System.Windows.Forms.RadioButton
        Me.Multi_6 = New System.Windows.Forms.CheckBox
        Me.Blink_6 = New System.Windows.Forms.CheckBox
        Me.Option6_9 = New System.Windows.Forms.RadioButton
        Me.Option6_8 = New System.Windows.Forms.RadioButton
        Me.Option6_11 = New System.Windows.Forms.RadioButton
        Me.Option6_10 = New System.Windows.Forms.RadioButton
        Me.Option6_7 = New System.Windows.Forms.RadioButton
        Me.Option6_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_6 = New System.Windows.Forms.Button
        Me.SingleRead_6 = New System.Windows.Forms.Button
        Me.Addres1_6 = New System.Windows.Forms.TextBox
        Me.Option6_6 = New System.Windows.Forms.RadioButton
        Me.Option6_5 = New System.Windows.Forms.RadioButton
        Me.Option6_4 = New System.Windows.Forms.RadioButton
        Me.Option6_3 = New System.Windows.Forms.RadioButton
        Me.Option6_2 = New System.Windows.Forms.RadioButton
        Me.Option6_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_6 = New System.Windows.Forms.Label
        Me.frmPort_5 = New System.Windows.Forms.GroupBox
        Me.RCD2_5 = New System.Windows.Forms.Panel
        Me.TrainInf_5 = New System.Windows.Forms.CheckBox
        Me.DIR_5 = New System.Windows.Forms.CheckBox
        Me.RCDbox_7 = New System.Windows.Forms.TextBox
        Me.RCDbox_8 = New System.Windows.Forms.TextBox
        Me.RCDbox_9 = New System.Windows.Forms.TextBox
        Me.TrainAdres_5 = New System.Windows.Forms.TextBox
        Me.Extra2A_5 = New System.Windows.Forms.Panel
        Me.Option20_14 = New System.Windows.Forms.RadioButton
        Me.Frame5_20 = New System.Windows.Forms.GroupBox
        Me.Option19_14 = New System.Windows.Forms.RadioButton
        Me.Option19_13 = New System.Windows.Forms.RadioButton
        Me.Option19_12 = New System.Windows.Forms.RadioButton
        Me.Option20_13 = New System.Windows.Forms.RadioButton
        Me.Option20_12 = New System.Windows.Forms.RadioButton
        Me.Addres3_5 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_5 = New System.Windows.Forms.Label
        Me.BlockDelay_5 = New System.Windows.Forms.CheckBox
        Me.Feedback_5 = New System.Windows.Forms.PictureBox
        Me.Extra1A_5 = New System.Windows.Forms.Panel
        Me.Option18_14 = New System.Windows.Forms.RadioButton
        Me.Addres2_5 = New System.Windows.Forms.TextBox
        Me.Option18_12 = New System.Windows.Forms.RadioButton
        Me.Option18_13 = New System.Windows.Forms.RadioButton
        Me.Frame5_4 = New System.Windows.Forms.GroupBox
        Me.Option17_12 = New System.Windows.Forms.RadioButton
        Me.Option17_13 = New System.Windows.Forms.RadioButton
        Me.Option17_14 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_5 = New System.Windows.Forms.Label
        Me.Extra1B_5 = New System.Windows.Forms.Panel
        Me.Label5_5 = New System.Windows.Forms.Label
        Me.Testbutton2_5 = New System.Windows.Forms.Button
        Me.Option5_16 = New System.Windows.Forms.RadioButton
        Me.Option5_15 = New System.Windows.Forms.RadioButton
        Me.Option5_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_5 = New System.Windows.Forms.CheckBox
        Me.Option5_13 = New System.Windows.Forms.RadioButton
        Me.Option5_12 = New System.Windows.Forms.RadioButton
        Me.Option5_1 = New System.Windows.Forms.RadioButton
        Me.Multi_5 = New System.Windows.Forms.CheckBox
        Me.Blink_5 = New System.Windows.Forms.CheckBox
        Me.Option5_9 = New System.Windows.Forms.RadioButton
        Me.Option5_8 = New System.Windows.Forms.RadioButton
        Me.Option5_11 = New System.Windows.Forms.RadioButton
        Me.Option5_10 = New System.Windows.Forms.RadioButton
        Me.Option5_7 = New System.Windows.Forms.RadioButton
        Me.Option5_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_5 = New System.Windows.Forms.Button
        Me.SingleRead_5 = New System.Windows.Forms.Button
        Me.Addres1_5 = New System.Windows.Forms.TextBox
        Me.Option5_6 = New System.Windows.Forms.RadioButton
        Me.Option5_5 = New System.Windows.Forms.RadioButton
        Me.Option5_4 = New System.Windows.Forms.RadioButton
        Me.Option5_3 = New System.Windows.Forms.RadioButton
        Me.Option5_2 = New System.Windows.Forms.RadioButton
        Me.Option5_0 = New System.Windows.Forms.RadioButton
        Me.BlockDisplay_5 = New System.Windows.Forms.CheckBox
        Me.LabelSimple1_5 = New System.Windows.Forms.Label
        Me.frmPort_4 = New System.Windows.Forms.GroupBox
        Me.RCD2_4 = New System.Windows.Forms.Panel
        Me.TrainAdres_4 = New System.Windows.Forms.TextBox
        Me.Option4_18 = New System.Windows.Forms.RadioButton
        Me.Extra2A_4 = New System.Windows.Forms.Panel
        Me.Option20_11 = New System.Windows.Forms.RadioButton
        Me.Frame5_19 = New System.Windows.Forms.GroupBox
        Me.Option19_11 = New System.Windows.Forms.RadioButton
        Me.Option19_10 = New System.Windows.Forms.RadioButton
        Me.Option19_9 = New System.Windows.Forms.RadioButton
        Me.Option20_10 = New System.Windows.Forms.RadioButton
        Me.Option20_9 = New System.Windows.Forms.RadioButton
        Me.Addres3_4 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_4 = New System.Windows.Forms.Label
        Me.BlockDelay_4 = New System.Windows.Forms.CheckBox
        Me.Feedback_4 = New System.Windows.Forms.PictureBox
        Me.Extra1A_4 = New System.Windows.Forms.Panel
        Me.Option18_11 = New System.Windows.Forms.RadioButton
        Me.Addres2_4 = New System.Windows.Forms.TextBox
        Me.Option18_9 = New System.Windows.Forms.RadioButton
        Me.Option18_10 = New System.Windows.Forms.RadioButton
        Me.Frame5_3 = New System.Windows.Forms.GroupBox
        Me.Option17_9 = New System.Windows.Forms.RadioButton
        Me.Option17_10 = New System.Windows.Forms.RadioButton
        Me.Option17_11 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_4 = New System.Windows.Forms.Label
        Me.Extra1B_4 = New System.Windows.Forms.Panel
        Me.Label5_4 = New System.Windows.Forms.Label
        Me.Testbutton2_4 = New System.Windows.Forms.Button
        Me.Option4_16 = New System.Windows.Forms.RadioButton
        Me.Option4_15 = New System.Windows.Forms.RadioButton
        Me.Option4_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_4 = New System.Windows.Forms.CheckBox
        Me.Option4_13 = New System.Windows.Forms.RadioButton
        Me.Option4_12 = New System.Windows.Forms.RadioButton
        Me.Option4_1 = New System.Windows.Forms.RadioButton
        Me.Multi_4 = New System.Windows.Forms.CheckBox
        Me.Blink_4 = New System.Windows.Forms.CheckBox
        Me.Option4_9 = New System.Windows.Forms.RadioButton
        Me.Option4_8 = New System.Windows.Forms.RadioButton
        Me.Option4_11 = New System.Windows.Forms.RadioButton
        Me.Option4_10 = New System.Windows.Forms.RadioButton
        Me.Option4_7 = New System.Windows.Forms.RadioButton
        Me.Option4_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_4 = New System.Windows.Forms.Button
        Me.SingleRead_4 = New System.Windows.Forms.Button
        Me.Addres1_4 = New System.Windows.Forms.TextBox
        Me.Option4_6 = New System.Windows.Forms.RadioButton
        Me.Option4_5 = New System.Windows.Forms.RadioButton
        Me.Option4_4 = New System.Windows.Forms.RadioButton
        Me.Option4_3 = New System.Windows.Forms.RadioButton
        Me.Option4_2 = New System.Windows.Forms.RadioButton
        Me.Option4_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_4 = New System.Windows.Forms.Label
        Me.frmPort_3 = New System.Windows.Forms.GroupBox
        Me.RCD2_3 = New System.Windows.Forms.Panel
        Me.TrainInf_3 = New System.Windows.Forms.CheckBox
        Me.DIR_3 = New System.Windows.Forms.CheckBox
        Me.RCDbox_4 = New System.Windows.Forms.TextBox
        Me.RCDbox_5 = New System.Windows.Forms.TextBox
        Me.RCDbox_6 = New System.Windows.Forms.TextBox
        Me.TrainAdres_3 = New System.Windows.Forms.TextBox
        Me.Extra2A_3 = New System.Windows.Forms.Panel
        Me.Option20_8 = New System.Windows.Forms.RadioButton
        Me.Frame5_18 = New System.Windows.Forms.GroupBox
        Me.Option19_8 = New System.Windows.Forms.RadioButton
        Me.Option19_7 = New System.Windows.Forms.RadioButton
        Me.Option19_6 = New System.Windows.Forms.RadioButton
        Me.Option20_7 = New System.Windows.Forms.RadioButton
        Me.Option20_6 = New System.Windows.Forms.RadioButton
        Me.Addres3_3 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_3 = New System.Windows.Forms.Label
        Me.BlockDelay_3 = New System.Windows.Forms.CheckBox
        Me.Feedback_3 = New System.Windows.Forms.PictureBox
        Me.Extra1A_3 = New System.Windows.Forms.Panel
        Me.Option18_8 = New System.Windows.Forms.RadioButton
        Me.Addres2_3 = New System.Windows.Forms.TextBox
        Me.Option18_6 = New System.Windows.Forms.RadioButton
        Me.Option18_7 = New System.Windows.Forms.RadioButton
        Me.Frame5_0 = New System.Windows.Forms.GroupBox
        Me.Option17_6 = New System.Windows.Forms.RadioButton
        Me.Option17_7 = New System.Windows.Forms.RadioButton
        Me.Option17_8 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_3 = New System.Windows.Forms.Label
        Me.Extra1B_3 = New System.Windows.Forms.Panel
        Me.Label5_3 = New System.Windows.Forms.Label
        Me.Testbutton2_3 = New System.Windows.Forms.Button
        Me.Option3_16 = New System.Windows.Forms.RadioButton
        Me.Option3_15 = New System.Windows.Forms.RadioButton
        Me.Option3_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_3 = New System.Windows.Forms.CheckBox
        Me.Option3_13 = New System.Windows.Forms.RadioButton
        Me.Option3_12 = New System.Windows.Forms.RadioButton
        Me.Option3_1 = New System.Windows.Forms.RadioButton
        Me.Multi_3 = New System.Windows.Forms.CheckBox
        Me.Blink_3 = New System.Windows.Forms.CheckBox
        Me.Option3_9 = New System.Windows.Forms.RadioButton
        Me.Option3_8 = New System.Windows.Forms.RadioButton
        Me.Option3_11 = New System.Windows.Forms.RadioButton
        Me.Option3_10 = New System.Windows.Forms.RadioButton
        Me.Option3_7 = New System.Windows.Forms.RadioButton
        Me.Option3_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_3 = New System.Windows.Forms.Button
        Me.SingleRead_3 = New System.Windows.Forms.Button
        Me.Addres1_3 = New System.Windows.Forms.TextBox
        Me.Option3_6 = New System.Windows.Forms.RadioButton
        Me.Option3_5 = New System.Windows.Forms.RadioButton
        Me.Option3_4 = New System.Windows.Forms.RadioButton
        Me.Option3_3 = New System.Windows.Forms.RadioButton
        Me.Option3_2 = New System.Windows.Forms.RadioButton
        Me.Option3_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_3 = New System.Windows.Forms.Label
        Me.frmPort_2 = New System.Windows.Forms.GroupBox
        Me.Extra2A_2 = New System.Windows.Forms.Panel
        Me.Option20_5 = New System.Windows.Forms.RadioButton
        Me.Frame5_17 = New System.Windows.Forms.GroupBox
        Me.Option19_5 = New System.Windows.Forms.RadioButton
        Me.Option19_4 = New System.Windows.Forms.RadioButton
        Me.Option19_3 = New System.Windows.Forms.RadioButton
        Me.Option20_4 = New System.Windows.Forms.RadioButton
        Me.Option20_3 = New System.Windows.Forms.RadioButton
        Me.Addres3_2 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_2 = New System.Windows.Forms.Label
        Me.RCD2_2 = New System.Windows.Forms.Panel
        Me.TrainAdres_2 = New System.Windows.Forms.TextBox
        Me.Option2_18 = New System.Windows.Forms.RadioButton
        Me.BlockDelay_2 = New System.Windows.Forms.CheckBox
        Me.Feedback_2 = New System.Windows.Forms.PictureBox
        Me.Extra1A_2 = New System.Windows.Forms.Panel
        Me.Option18_5 = New System.Windows.Forms.RadioButton
        Me.Addres2_2 = New System.Windows.Forms.TextBox
        Me.Option18_3 = New System.Windows.Forms.RadioButton
        Me.Option18_4 = New System.Windows.Forms.RadioButton
        Me.Frame5_2 = New System.Windows.Forms.GroupBox
        Me.Option17_3 = New System.Windows.Forms.RadioButton
        Me.Option17_4 = New System.Windows.Forms.RadioButton
        Me.Option17_5 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_2 = New System.Windows.Forms.Label
        Me.Extra1B_2 = New System.Windows.Forms.Panel
        Me.Label5_2 = New System.Windows.Forms.Label
        Me.Option2_16 = New System.Windows.Forms.RadioButton
        Me.Option2_15 = New System.Windows.Forms.RadioButton
        Me.Option2_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_2 = New System.Windows.Forms.CheckBox
        Me.Option2_13 = New System.Windows.Forms.RadioButton
        Me.Option2_12 = New System.Windows.Forms.RadioButton
        Me.Option2_1 = New System.Windows.Forms.RadioButton
        Me.Multi_2 = New System.Windows.Forms.CheckBox
        Me.Blink_2 = New System.Windows.Forms.CheckBox
        Me.Option2_9 = New System.Windows.Forms.RadioButton
        Me.Option2_8 = New System.Windows.Forms.RadioButton
        Me.Option2_11 = New System.Windows.Forms.RadioButton
        Me.Option2_10 = New System.Windows.Forms.RadioButton
        Me.Option2_7 = New System.Windows.Forms.RadioButton
        Me.Option2_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_2 = New System.Windows.Forms.Button
        Me.SingleRead_2 = New System.Windows.Forms.Button
        Me.Addres1_2 = New System.Windows.Forms.TextBox
        Me.Option2_6 = New System.Windows.Forms.RadioButton
        Me.Option2_5 = New System.Windows.Forms.RadioButton
        Me.Option2_4 = New System.Windows.Forms.RadioButton
        Me.Option2_3 = New System.Windows.Forms.RadioButton
        Me.Option2_2 = New System.Windows.Forms.RadioButton
        Me.Option2_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_2 = New System.Windows.Forms.Label
        Me.Testbutton2_2 = New System.Windows.Forms.Button
        Me.frmPort_16 = New System.Windows.Forms.GroupBox
        Me.Extra2A_16 = New System.Windows.Forms.Panel
        Me.Option20_47 = New System.Windows.Forms.RadioButton
        Me.Frame5_31 = New System.Windows.Forms.GroupBox
        Me.Option19_47 = New System.Windows.Forms.RadioButton
        Me.Option19_46 = New System.Windows.Forms.RadioButton
        Me.Option19_45 = New System.Windows.Forms.RadioButton
        Me.Option20_46 = New System.Windows.Forms.RadioButton
        Me.Option20_45 = New System.Windows.Forms.RadioButton
        Me.Addres3_16 = New System.Windows.Forms.TextBox
        Me.LabelSimple3_16 = New System.Windows.Forms.Label
        Me.RCD2_16 = New System.Windows.Forms.Panel
        Me.TrainAdres_16 = New System.Windows.Forms.TextBox
        Me.Option16_18 = New System.Windows.Forms.RadioButton
        Me.BlockDelay_16 = New System.Windows.Forms.CheckBox
        Me.Feedback_16 = New System.Windows.Forms.PictureBox
        Me.Extra1A_16 = New System.Windows.Forms.Panel
        Me.Option18_47 = New System.Windows.Forms.RadioButton
        Me.Addres2_16 = New System.Windows.Forms.TextBox
        Me.Option18_45 = New System.Windows.Forms.RadioButton
        Me.Option18_46 = New System.Windows.Forms.RadioButton
        Me.Frame5_15 = New System.Windows.Forms.GroupBox
        Me.Option17_45 = New System.Windows.Forms.RadioButton
        Me.Option17_46 = New System.Windows.Forms.RadioButton
        Me.Option17_47 = New System.Windows.Forms.RadioButton
        Me.LabelSimple2_16 = New System.Windows.Forms.Label
        Me.Extra1B_16 = New System.Windows.Forms.Panel
        Me.Label5_16 = New System.Windows.Forms.Label
        Me.Testbutton2_16 = New System.Windows.Forms.Button
        Me.Option16_16 = New System.Windows.Forms.RadioButton
        Me.Option16_15 = New System.Windows.Forms.RadioButton
        Me.Option16_14 = New System.Windows.Forms.RadioButton
        Me.PulsCode_16 = New System.Windows.Forms.CheckBox
        Me.Option16_13 = New System.Windows.Forms.RadioButton
        Me.Option16_12 = New System.Windows.Forms.RadioButton
        Me.Option16_1 = New System.Windows.Forms.RadioButton
        Me.Multi_16 = New System.Windows.Forms.CheckBox
        Me.Blink_16 = New System.Windows.Forms.CheckBox
        Me.Option16_9 = New System.Windows.Forms.RadioButton
        Me.Option16_8 = New System.Windows.Forms.RadioButton
        Me.Option16_11 = New System.Windows.Forms.RadioButton
        Me.Option16_10 = New System.Windows.Forms.RadioButton
        Me.Option16_7 = New System.Windows.Forms.RadioButton
        Me.Option16_17 = New System.Windows.Forms.RadioButton
        Me.SingleWrite_16 = New System.Windows.Forms.Button
        Me.SingleRead_16 = New System.Windows.Forms.Button
        Me.Addres1_16 = New System.Windows.Forms.TextBox
        Me.Option16_6 = New System.Windows.Forms.RadioButton
        Me.Option16_5 = New System.Windows.Forms.RadioButton
        Me.Option16_4 = New System.Windows.Forms.RadioButton
        Me.Option16_3 = New System.Windows.Forms.RadioButton
        Me.Option16_2 = New System.Windows.Forms.RadioButton
        Me.Option16_0 = New System.Windows.Forms.RadioButton
        Me.LabelSimple1_16 = New System.Windows.Forms.Label
        Me.frmLED = New System.Windows.Forms.GroupBox
        Me.LBversion_1 = New System.Windows.Forms.Label
        Me.LBversion_0 = New System.Windows.Forms.Label
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu1.SuspendLayout()
        Me.frmLocoCentral.SuspendLayout()
        Me.SlotFrame.SuspendLayout()
        Me.DirectionFrame.SuspendLayout()
        CType(Me.SlotActivity_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotActivity_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrainFrame_0.SuspendLayout()
        Me.frmMultiport.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame4_16.SuspendLayout()
        Me.Frame4_15.SuspendLayout()
        Me.Frame4_14.SuspendLayout()
        Me.Frame4_13.SuspendLayout()
        Me.Frame4_12.SuspendLayout()
        Me.Frame4_11.SuspendLayout()
        Me.Frame4_10.SuspendLayout()
        Me.Frame4_9.SuspendLayout()
        Me.Frame4_8.SuspendLayout()
        Me.Frame4_7.SuspendLayout()
        Me.Frame4_6.SuspendLayout()
        Me.Frame4_5.SuspendLayout()
        Me.Frame4_4.SuspendLayout()
        Me.Frame4_3.SuspendLayout()
        Me.Frame4_2.SuspendLayout()
        Me.Frame4_1.SuspendLayout()
        Me.frmPort_1.SuspendLayout()
        Me.Extra2A_1.SuspendLayout()
        Me.Frame5_16.SuspendLayout()
        Me.RCD2_1.SuspendLayout()
        CType(Me.Feedback_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_1.SuspendLayout()
        Me.Frame5_1.SuspendLayout()
        Me.Extra1B_1.SuspendLayout()
        Me.frmStatus4.SuspendLayout()
        Me.frmStatus3.SuspendLayout()
        Me.frmStatus2.SuspendLayout()
        Me.frmStatus1.SuspendLayout()
        Me.frmServo.SuspendLayout()
        Me.frmBooster.SuspendLayout()
        Me.frmModule.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.RCD2_0.SuspendLayout()
        Me.Extra2A_17.SuspendLayout()
        Me.Extra1A_17.SuspendLayout()
        Me.frmPort_15.SuspendLayout()
        Me.RCD2_15.SuspendLayout()
        Me.Extra2A_15.SuspendLayout()
        Me.Frame5_30.SuspendLayout()
        CType(Me.Feedback_15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_15.SuspendLayout()
        Me.Frame5_14.SuspendLayout()
        Me.Extra1B_15.SuspendLayout()
        Me.frmPort_14.SuspendLayout()
        Me.Extra2A_14.SuspendLayout()
        Me.Frame5_29.SuspendLayout()
        CType(Me.Feedback_14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_14.SuspendLayout()
        Me.Frame5_13.SuspendLayout()
        Me.Extra1B_14.SuspendLayout()
        Me.frmPort_13.SuspendLayout()
        Me.RCD2_13.SuspendLayout()
        Me.Extra2A_13.SuspendLayout()
        Me.Frame5_28.SuspendLayout()
        CType(Me.Feedback_13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_13.SuspendLayout()
        Me.Frame5_12.SuspendLayout()
        Me.Extra1B_13.SuspendLayout()
        Me.frmPort_12.SuspendLayout()
        Me.Extra2A_12.SuspendLayout()
        Me.Frame5_27.SuspendLayout()
        CType(Me.Feedback_12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_12.SuspendLayout()
        Me.Frame5_11.SuspendLayout()
        Me.Extra1B_12.SuspendLayout()
        Me.frmPort_11.SuspendLayout()
        Me.RCD2_11.SuspendLayout()
        Me.Extra2A_11.SuspendLayout()
        Me.Frame5_26.SuspendLayout()
        CType(Me.Feedback_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_11.SuspendLayout()
        Me.Frame5_10.SuspendLayout()
        Me.Extra1B_11.SuspendLayout()
        Me.frmPort_10.SuspendLayout()
        Me.Extra2A_10.SuspendLayout()
        Me.Frame5_25.SuspendLayout()
        CType(Me.Feedback_10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_10.SuspendLayout()
        Me.Frame5_9.SuspendLayout()
        Me.Extra1B_10.SuspendLayout()
        Me.frmPort_9.SuspendLayout()
        Me.RCD2_9.SuspendLayout()
        Me.Extra2A_9.SuspendLayout()
        Me.Frame5_24.SuspendLayout()
        CType(Me.Feedback_9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_9.SuspendLayout()
        Me.Frame5_8.SuspendLayout()
        Me.Extra1B_9.SuspendLayout()
        Me.frmPort_8.SuspendLayout()
        Me.Extra2A_8.SuspendLayout()
        Me.Frame5_23.SuspendLayout()
        CType(Me.Feedback_8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_8.SuspendLayout()
        Me.Frame5_7.SuspendLayout()
        Me.Extra1B_8.SuspendLayout()
        Me.frmPort_7.SuspendLayout()
        Me.RCD2_7.SuspendLayout()
        Me.Extra2A_7.SuspendLayout()
        Me.Frame5_22.SuspendLayout()
        CType(Me.Feedback_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_7.SuspendLayout()
        Me.Frame5_6.SuspendLayout()
        Me.Extra1B_7.SuspendLayout()
        Me.frmPort_6.SuspendLayout()
        Me.Extra2A_6.SuspendLayout()
        Me.Frame5_21.SuspendLayout()
        CType(Me.Feedback_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_6.SuspendLayout()
        Me.Frame5_5.SuspendLayout()
        Me.Extra1B_6.SuspendLayout()
        Me.frmPort_5.SuspendLayout()
        Me.RCD2_5.SuspendLayout()
        Me.Extra2A_5.SuspendLayout()
        Me.Frame5_20.SuspendLayout()
        CType(Me.Feedback_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_5.SuspendLayout()
        Me.Frame5_4.SuspendLayout()
        Me.Extra1B_5.SuspendLayout()
        Me.frmPort_4.SuspendLayout()
        Me.Extra2A_4.SuspendLayout()
        Me.Frame5_19.SuspendLayout()
        CType(Me.Feedback_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_4.SuspendLayout()
        Me.Frame5_3.SuspendLayout()
        Me.Extra1B_4.SuspendLayout()
        Me.frmPort_3.SuspendLayout()
        Me.RCD2_3.SuspendLayout()
        Me.Extra2A_3.SuspendLayout()
        Me.Frame5_18.SuspendLayout()
        CType(Me.Feedback_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_3.SuspendLayout()
        Me.Frame5_0.SuspendLayout()
        Me.Extra1B_3.SuspendLayout()
        Me.frmPort_2.SuspendLayout()
        Me.Extra2A_2.SuspendLayout()
        Me.Frame5_17.SuspendLayout()
        CType(Me.Feedback_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_2.SuspendLayout()
        Me.Frame5_2.SuspendLayout()
        Me.Extra1B_2.SuspendLayout()
        Me.frmPort_16.SuspendLayout()
        Me.Extra2A_16.SuspendLayout()
        Me.Frame5_31.SuspendLayout()
        CType(Me.Feedback_16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Extra1A_16.SuspendLayout()
        Me.Frame5_15.SuspendLayout()
        Me.Extra1B_16.SuspendLayout()
        Me.frmLED.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtSV_51
        '
        Me.txtSV_51.AcceptsReturn = True
        Me.txtSV_51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_51.Enabled = False
        Me.txtSV_51.ForeColor = System.Drawing.Color.Black
        Me.txtSV_51.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_51.MaxLength = 0
        Me.txtSV_51.Name = "txtSV_51"
        Me.txtSV_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_51.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_51.TabIndex = 1144
        Me.txtSV_51.Text = "0"
        Me.txtSV_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_52
        '
        Me.txtSV_52.AcceptsReturn = True
        Me.txtSV_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_52.Enabled = False
        Me.txtSV_52.ForeColor = System.Drawing.Color.Black
        Me.txtSV_52.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_52.MaxLength = 0
        Me.txtSV_52.Name = "txtSV_52"
        Me.txtSV_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_52.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_52.TabIndex = 1143
        Me.txtSV_52.Text = "0"
        Me.txtSV_52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_53
        '
        Me.txtSV_53.AcceptsReturn = True
        Me.txtSV_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_53.Enabled = False
        Me.txtSV_53.ForeColor = System.Drawing.Color.Black
        Me.txtSV_53.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_53.MaxLength = 0
        Me.txtSV_53.Name = "txtSV_53"
        Me.txtSV_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_53.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_53.TabIndex = 1142
        Me.txtSV_53.Text = "0"
        Me.txtSV_53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_3
        '
        Me.txtSV_3.AcceptsReturn = True
        Me.txtSV_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_3.Enabled = False
        Me.txtSV_3.ForeColor = System.Drawing.Color.Black
        Me.txtSV_3.Location = New System.Drawing.Point(4, 434)
        Me.txtSV_3.MaxLength = 0
        Me.txtSV_3.Name = "txtSV_3"
        Me.txtSV_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_3.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_3.TabIndex = 1121
        Me.txtSV_3.Text = "0"
        Me.txtSV_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_5
        '
        Me.txtSV_5.AcceptsReturn = True
        Me.txtSV_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_5.Enabled = False
        Me.txtSV_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_5.Location = New System.Drawing.Point(4, 474)
        Me.txtSV_5.MaxLength = 0
        Me.txtSV_5.Name = "txtSV_5"
        Me.txtSV_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_5.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_5.TabIndex = 1119
        Me.txtSV_5.Text = "0"
        Me.txtSV_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_4
        '
        Me.txtSV_4.AcceptsReturn = True
        Me.txtSV_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_4.Enabled = False
        Me.txtSV_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSV_4.Location = New System.Drawing.Point(4, 454)
        Me.txtSV_4.MaxLength = 0
        Me.txtSV_4.Name = "txtSV_4"
        Me.txtSV_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_4.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_4.TabIndex = 1118
        Me.txtSV_4.Text = "0"
        Me.txtSV_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_130
        '
        Me.txtSV_130.AcceptsReturn = True
        Me.txtSV_130.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_130.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_130.Enabled = False
        Me.txtSV_130.ForeColor = System.Drawing.Color.Black
        Me.txtSV_130.Location = New System.Drawing.Point(3, 153)
        Me.txtSV_130.MaxLength = 0
        Me.txtSV_130.Name = "txtSV_130"
        Me.txtSV_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_130.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_130.TabIndex = 1167
        Me.txtSV_130.Text = "0"
        Me.txtSV_130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_129
        '
        Me.txtSV_129.AcceptsReturn = True
        Me.txtSV_129.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_129.Enabled = False
        Me.txtSV_129.ForeColor = System.Drawing.Color.Black
        Me.txtSV_129.Location = New System.Drawing.Point(3, 133)
        Me.txtSV_129.MaxLength = 0
        Me.txtSV_129.Name = "txtSV_129"
        Me.txtSV_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_129.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_129.TabIndex = 1166
        Me.txtSV_129.Text = "0"
        Me.txtSV_129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_128
        '
        Me.txtSV_128.AcceptsReturn = True
        Me.txtSV_128.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_128.Enabled = False
        Me.txtSV_128.ForeColor = System.Drawing.Color.Black
        Me.txtSV_128.Location = New System.Drawing.Point(3, 113)
        Me.txtSV_128.MaxLength = 0
        Me.txtSV_128.Name = "txtSV_128"
        Me.txtSV_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_128.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_128.TabIndex = 1165
        Me.txtSV_128.Text = "0"
        Me.txtSV_128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_124
        '
        Me.txtSV_124.AcceptsReturn = True
        Me.txtSV_124.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_124.Enabled = False
        Me.txtSV_124.ForeColor = System.Drawing.Color.Black
        Me.txtSV_124.Location = New System.Drawing.Point(248, 182)
        Me.txtSV_124.MaxLength = 0
        Me.txtSV_124.Name = "txtSV_124"
        Me.txtSV_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_124.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_124.TabIndex = 753
        Me.txtSV_124.Text = "0"
        Me.txtSV_124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_121
        '
        Me.txtSV_121.AcceptsReturn = True
        Me.txtSV_121.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSV_121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSV_121.Enabled = False
        Me.txtSV_121.ForeColor = System.Drawing.Color.Black
        Me.txtSV_121.Location = New System.Drawing.Point(214, 182)
        Me.txtSV_121.MaxLength = 0
        Me.txtSV_121.Name = "txtSV_121"
        Me.txtSV_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSV_121.Size = New System.Drawing.Size(25, 20)
        Me.txtSV_121.TabIndex = 752
        Me.txtSV_121.Text = "0"
        Me.txtSV_121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSV_118
        '
        Me.txtSV_118.AcceptsReturn = True
        Me.txtSV_118.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
    End Sub
#End Region
End Class
