Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form
	' PLACEHOLDER: the menus work replaces this file.
	Public Sub BriraTraconf()
	End Sub
End Class
