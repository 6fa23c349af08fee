Option Strict Off
Option Explicit On
Friend Class FrmAbout
    Inherits System.Windows.Forms.Form

    Private Sub FrmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Program As System.Reflection.AssemblyName = System.Reflection.Assembly.GetExecutingAssembly().GetName()
        LabelProgram.Text = Program.Name & " " & Program.Version.ToString(3)
        Language_Color()
    End Sub
End Class
