Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form
	' PLACEHOLDER: the module-SV work replaces this file.
	Public Sub ReadAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
	End Sub
	Public Sub SingleRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
	End Sub
	Sub Answer_SV(ByRef Message() As Byte)
	End Sub
End Class
