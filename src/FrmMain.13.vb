Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form
	' PLACEHOLDER: the command-station work replaces this file.
	Sub Answer_Slot(ByRef Message() As Byte)
	End Sub
	Sub Answer_LongAck(ByRef Message() As Byte)
	End Sub
	Sub Answer_Central(ByRef Message() As Byte)
	End Sub
End Class
