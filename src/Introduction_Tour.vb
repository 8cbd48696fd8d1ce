''' <summary>
''' Plays the tour's intro sound in the background when the form loads, so the window stays
''' responsive, and closes on its button.
''' </summary>
Public Class Introduction_Tour

    Private Sub Introduction_Tour_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Computer.Audio.Play(My.Resources.TourIntro, AudioPlayMode.Background)
    End Sub

    Private Sub Fermer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fermer_Button.Click
        Me.Close()
    End Sub

End Class
