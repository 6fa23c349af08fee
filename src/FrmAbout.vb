' PLACEHOLDER: the designer work replaces this file.
Friend Class FrmAbout
    Inherits System.Windows.Forms.Form
    Public ColorFrame As New GroupBox
    Public LabelColor_0, LabelColor_1, LabelColor_2, LabelColor_3, LabelColor_4, LabelColor_5, LabelColor_6, LabelColor_7, LabelColor_8, LabelColor_9 As New Label
End Class
