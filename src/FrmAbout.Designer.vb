<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAbout
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents LabelProgram As System.Windows.Forms.Label
    Public WithEvents ColorFrame As System.Windows.Forms.GroupBox
    Public WithEvents LabelColor_0 As System.Windows.Forms.Label
    Public WithEvents LabelColor_1 As System.Windows.Forms.Label
    Public WithEvents LabelColor_2 As System.Windows.Forms.Label
    Public WithEvents LabelColor_3 As System.Windows.Forms.Label
    Public WithEvents LabelColor_4 As System.Windows.Forms.Label
    Public WithEvents LabelColor_5 As System.Windows.Forms.Label
    Public WithEvents LabelColor_6 As System.Windows.Forms.Label
    Public WithEvents LabelColor_7 As System.Windows.Forms.Label
    Public WithEvents LabelColor_8 As System.Windows.Forms.Label
    Public WithEvents LabelColor_9 As System.Windows.Forms.Label
    Public WithEvents OKButton As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LabelProgram = New System.Windows.Forms.Label()
        Me.ColorFrame = New System.Windows.Forms.GroupBox()
        Me.LabelColor_0 = New System.Windows.Forms.Label()
        Me.LabelColor_1 = New System.Windows.Forms.Label()
        Me.LabelColor_2 = New System.Windows.Forms.Label()
        Me.LabelColor_3 = New System.Windows.Forms.Label()
        Me.LabelColor_4 = New System.Windows.Forms.Label()
        Me.LabelColor_5 = New System.Windows.Forms.Label()
        Me.LabelColor_6 = New System.Windows.Forms.Label()
        Me.LabelColor_7 = New System.Windows.Forms.Label()
        Me.LabelColor_8 = New System.Windows.Forms.Label()
        Me.LabelColor_9 = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.ColorFrame.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelProgram
        '
        Me.LabelProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProgram.Location = New System.Drawing.Point(12, 9)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(276, 24)
        Me.LabelProgram.TabIndex = 0
        Me.LabelProgram.Text = "BriraTra"
        Me.LabelProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColorFrame
        '
        Me.ColorFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColorFrame.Controls.Add(Me.LabelColor_9)
        Me.ColorFrame.Controls.Add(Me.LabelColor_8)
        Me.ColorFrame.Controls.Add(Me.LabelColor_7)
        Me.ColorFrame.Controls.Add(Me.LabelColor_6)
        Me.ColorFrame.Controls.Add(Me.LabelColor_5)
        Me.ColorFrame.Controls.Add(Me.LabelColor_4)
        Me.ColorFrame.Controls.Add(Me.LabelColor_3)
        Me.ColorFrame.Controls.Add(Me.LabelColor_2)
        Me.ColorFrame.Controls.Add(Me.LabelColor_1)
        Me.ColorFrame.Controls.Add(Me.LabelColor_0)
        Me.ColorFrame.Location = New System.Drawing.Point(12, 40)
        Me.ColorFrame.Name = "ColorFrame"
        Me.ColorFrame.Size = New System.Drawing.Size(276, 254)
        Me.ColorFrame.TabIndex = 1
        Me.ColorFrame.TabStop = False
        Me.ColorFrame.Text = "Color of SV registers"
        '
        'LabelColor_0
        '
        Me.LabelColor_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelColor_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_0.Location = New System.Drawing.Point(8, 18)
        Me.LabelColor_0.Name = "LabelColor_0"
        Me.LabelColor_0.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_0.TabIndex = 0
        Me.LabelColor_0.Text = "Correct SV value in PIC"
        Me.LabelColor_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_1
        '
        Me.LabelColor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelColor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_1.Location = New System.Drawing.Point(8, 41)
        Me.LabelColor_1.Name = "LabelColor_1"
        Me.LabelColor_1.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_1.TabIndex = 1
        Me.LabelColor_1.Text = "Correct SV value written in PIC"
        Me.LabelColor_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_2
        '
        Me.LabelColor_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelColor_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_2.Location = New System.Drawing.Point(8, 64)
        Me.LabelColor_2.Name = "LabelColor_2"
        Me.LabelColor_2.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_2.TabIndex = 2
        Me.LabelColor_2.Text = "Wrong SV value in PIC"
        Me.LabelColor_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_3
        '
        Me.LabelColor_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabelColor_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_3.Location = New System.Drawing.Point(8, 87)
        Me.LabelColor_3.Name = "LabelColor_3"
        Me.LabelColor_3.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_3.TabIndex = 3
        Me.LabelColor_3.Text = "Changed SV value"
        Me.LabelColor_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_4
        '
        Me.LabelColor_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelColor_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_4.Location = New System.Drawing.Point(8, 110)
        Me.LabelColor_4.Name = "LabelColor_4"
        Me.LabelColor_4.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_4.TabIndex = 4
        Me.LabelColor_4.Text = "Wrong SV value"
        Me.LabelColor_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_5
        '
        Me.LabelColor_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelColor_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_5.Location = New System.Drawing.Point(8, 133)
        Me.LabelColor_5.Name = "LabelColor_5"
        Me.LabelColor_5.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_5.TabIndex = 5
        Me.LabelColor_5.Text = "Wrong SV value from file"
        Me.LabelColor_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_6
        '
        Me.LabelColor_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelColor_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_6.Location = New System.Drawing.Point(8, 156)
        Me.LabelColor_6.Name = "LabelColor_6"
        Me.LabelColor_6.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_6.TabIndex = 6
        Me.LabelColor_6.Text = "Correct SV value from file"
        Me.LabelColor_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_7
        '
        Me.LabelColor_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelColor_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_7.Location = New System.Drawing.Point(8, 179)
        Me.LabelColor_7.Name = "LabelColor_7"
        Me.LabelColor_7.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_7.TabIndex = 7
        Me.LabelColor_7.Text = "Not used code in SV"
        Me.LabelColor_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_8
        '
        Me.LabelColor_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelColor_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_8.Location = New System.Drawing.Point(8, 202)
        Me.LabelColor_8.Name = "LabelColor_8"
        Me.LabelColor_8.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_8.TabIndex = 8
        Me.LabelColor_8.Text = "Double addresse for Servo in this Module"
        Me.LabelColor_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColor_9
        '
        Me.LabelColor_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LabelColor_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor_9.Location = New System.Drawing.Point(8, 225)
        Me.LabelColor_9.Name = "LabelColor_9"
        Me.LabelColor_9.Size = New System.Drawing.Size(260, 20)
        Me.LabelColor_9.TabIndex = 9
        Me.LabelColor_9.Text = "Unused Port address"
        Me.LabelColor_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(213, 302)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 2
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'FrmAbout
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(300, 337)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.ColorFrame)
        Me.Controls.Add(Me.LabelProgram)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Info"
        Me.ColorFrame.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
