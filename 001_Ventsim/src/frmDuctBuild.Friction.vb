Partial Class frmDuctBuild

    ''' <summary>Selects the friction factor entry that was chosen last, when there was one.</summary>
    Private Sub SetFrictionFactors()
        If saveFrictionIdx >= 0 AndAlso saveFrictionIdx < CmbKTypeDuct.Items.Count Then
            CmbKTypeDuct.SelectedIndex = saveFrictionIdx
        End If
    End Sub

End Class
