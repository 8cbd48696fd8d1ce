Public Class Fenetre1Tests

    ''' <summary>
    ''' Starts the program as a user does after a finished first start, with no key: Form2's chain
    ''' (behind its licence check) opens fenetre1.
    ''' </summary>
    Private Shared Function Demarrer() As RalviLio.fenetre1
        FreshProfile()
        MessageBoxes.Start()
        Settings.ZENRETIX_SM_1er_demarrage = False
        Settings.ZENRETIX_SM_Introduction_Tour_First_Start = False
        Forms.Form2.Show()
        Assert.True(PumpUntil(Function() Application.OpenForms.OfType(Of RalviLio.fenetre1)().Any(Function(f) f.Visible), 30000))
        Return Forms.fenetre1
    End Function

    <Fact>
    Public Sub Opening_applies_the_settings_attaches_the_tray_menu_and_loads_the_home_page()
        Dim web = StartWeb()
        Try
            Dim f = Demarrer()
            Assert.Same(f.ContextMenu1, f.NotifyIcon1.ContextMenuStrip)
            Assert.StartsWith("Un épisode orageux", f.Actualites.Text)
            Assert.StartsWith("Le saviez-vous?", f.saviez_vous.Text)
            Assert.Equal("Bordeaux", f.meteoville_cartes.Text)
            Assert.Equal("16°C", f.Temperature_texte.Text)
            Assert.Empty(MessageBoxes.Seen)
        Finally
            web.Stop()
        End Try
    End Sub

End Class
