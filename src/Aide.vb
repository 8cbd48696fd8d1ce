''' <summary>
''' Shows in illustration_problème the resource picture for the problem category chosen in
''' choix_problème, and updates it each time that control's text changes.
''' </summary>
Public Class Aide

    ' Chaque problème a son illustration parmi les ressources pb_*.
    Private Sub choix_problème_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles choix_problème.TextChanged
        ' Text that matches none of the seven labels, such as a partly typed entry, leaves the
        ' previous picture on screen.
        Select Case choix_problème.Text
            Case "Problèmes d'affichage" : illustration_problème.Image = My.Resources.pb_affichage
            Case "Problèmes d'utilisation" : illustration_problème.Image = My.Resources.pb_utilisation
            Case "Problèmes avec ZENRETIX Maps" : illustration_problème.Image = My.Resources.pb_maps
            Case "Problèmes avec ZENRETIX ReportReader" : illustration_problème.Image = My.Resources.pb_rr
            Case "Problèmes avec ZENRETIX SmartNavigator" : illustration_problème.Image = My.Resources.pb_smartnavigator
            Case "Problèmes avec ZENRETIX Total Care" : illustration_problème.Image = My.Resources.pb_jmctotalcare
            Case "Problèmes avec ZENRETIX Update" : illustration_problème.Image = My.Resources.pb_jmcupdate
        End Select
    End Sub

End Class
