<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents PrintingTitel As System.Windows.Forms.TextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrint))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintingTitel = New System.Windows.Forms.TextBox
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog
        Me.SuspendLayout()
        '
        'PrintingTitel
        '
        Me.PrintingTitel.AcceptsReturn = True
        Me.PrintingTitel.BackColor = System.Drawing.SystemColors.Window
        Me.PrintingTitel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PrintingTitel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintingTitel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PrintingTitel.Location = New System.Drawing.Point(16, 16)
        Me.PrintingTitel.MaxLength = 0
        Me.PrintingTitel.Name = "PrintingTitel"
        Me.PrintingTitel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrintingTitel.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.PrintingTitel.Size = New System.Drawing.Size(273, 44)
        Me.PrintingTitel.TabIndex = 0
        Me.PrintingTitel.WordWrap = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 66)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(273, 111)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = "Hallo"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog2
        '
        Me.PrintDialog2.Document = Me.PrintDocument1
        Me.PrintDialog2.UseEXDialog = True
        '
        'FrmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(312, 206)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PrintingTitel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "FrmPrint"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Print"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog2 As System.Windows.Forms.PrintDialog
    Public WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
