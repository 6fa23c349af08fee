Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Declarations"

    ''' <summary>
    ''' Shows one indicator of Port's pair and hides the other, as IsInput decides; nothing changes
    ''' if neither box is checked.
    ''' </summary>
    Private Sub ExtraSet(ByRef Port As Short, ByRef IsInput As Boolean)

        ' ExtraOpcode1 is tested first, so it wins when both are checked.
        If ExtraOpcode1.CheckState = System.Windows.Forms.CheckState.Checked Then
            Module3.Extra1A(Port).Visible = IsInput
            Module3.Extra1B(Port).Visible = Not IsInput
        ElseIf ExtraOpcode2.CheckState = System.Windows.Forms.CheckState.Checked Then
            Module3.Extra2A(Port).Visible = IsInput
            Module3.Extra1B(Port).Visible = Not IsInput
        End If
    End Sub

#End Region

End Class
