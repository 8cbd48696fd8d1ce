Public Class calculs_orageux

    ''' <summary>
    ''' Le son parcourt environ 340 mètres par seconde: l'orage est à 340 m par seconde comptée entre
    ''' l'éclair et le tonnerre, donnés ici en kilomètres.
    ''' </summary>
    Private Sub Button_calculer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_calculer.Click
        If IsNumeric(TextBox_secondes.Text) = False Then
            MsgBox("Impossible de calculer la distance de l'orage." + vbCrLf + vbCrLf + "Veuillez entrer le nombre de secondes comptées entre l'éclair et le tonnerre.", MsgBoxStyle.Critical, "ZENRETIX StormCalc")
        Else
            Dim distance As Double = CDbl(TextBox_secondes.Text) * 340 / 1000
            Label_résultat.Text = "L'orage se trouve à environ " + Format(distance, "0.0") + " km de vous."
        End If
    End Sub

End Class
