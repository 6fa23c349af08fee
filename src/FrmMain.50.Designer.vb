Partial Class FrmMain
    Inherits System.Windows.Forms.Form
    ' PLACEHOLDER: the designer work replaces this file.
    Private Sub InitializeComponentPart5()
    End Sub
End Class
