''' <summary>
''' A window whose only coded action is closing on its button.
''' </summary>
Public Class Vidéo_introductive

    Private Sub Fermer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fermer_Button.Click
        Me.Close()
    End Sub

End Class
