Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form
	' PLACEHOLDER: the multiport work replaces this file.
	Sub Answer_Multiport(ByRef Message() As Byte)
	End Sub
End Class
