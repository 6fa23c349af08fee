Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form
	' PLACEHOLDER: the port-configuration work replaces this file.
	Sub OptionVisibleTrue(ByRef Index As Short)
	End Sub
	Sub OptionVisibleFalse(ByRef Index As Short)
	End Sub
	Sub OptionEnabledTrue(ByRef Index As Short)
	End Sub
	Sub LocoRCD(ByRef State As Boolean)
	End Sub
	Sub Answer_GP()
	End Sub
	Private Sub ExtraOpcode1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExtraOpcode1.CheckStateChanged
	End Sub
	Private Sub ExtraOpcode2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExtraOpcode2.CheckStateChanged
	End Sub
	Private Sub Addres1_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs)
	End Sub
	Sub Answer_Feedback(ByRef Message() As Byte)
	End Sub
End Class
