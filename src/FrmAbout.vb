Option Strict Off
Option Explicit On
Friend Class FrmAbout
    Inherits System.Windows.Forms.Form

    Private Sub FrmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The main window's status line already shows the program's version.
        LabelProgram.Text = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name & " " & FrmMain.HDLversie.Text
        Language_Color()
    End Sub
End Class
