' Tracks edits to TextBox2 through TextBox18, each through its own TextChanged handler that runs
' the same logic against shared form-level flags. When premiere_ouverture_chasse is 1, a handler
' compares its box with the matching tbNs field and raises modification_fichier_chasse and
' modification_textbox on any difference. Otherwise, when autorisation_textbox is 1 and the box
' holds text, the handler puts the form into the unsaved-report state. It sets placeholder
' location and names, raises the same flags plus premiere_ouverture, rewrites the title, refreshes
' the icons and enables ToolStripButton41. Text set by code also raises TextChanged, so the gate
' flags decide whether a fill counts as an edit.
Partial Public Class ZENRETIX_ReportReader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler's unsaved-report branch enables this toolbar button once text is typed into a
    ''' report that has no saved location.
    ''' </summary>
    Friend WithEvents ToolStripButton41 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Each box N pairs with a field tbNs holding its reference text; in the snapshot mode the
    ''' box's handler marks the report modified whenever the two differ.
    ''' </summary>
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Neither branch ever clears a flag, so once a change is recorded the report stays marked as
    ''' modified, even if the original text is typed back.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' premiere_ouverture_chasse chooses the mode: 1 takes the snapshot comparison below, and
        ' any other value takes the new-report path in the Else.
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' Example: tb2s holds "abc" and the user types "abcd", so the texts differ and
                ' both flags are set; deleting the "d" makes them equal again, the empty Then
                ' runs, and the flags stay set.
                If Me.tb2s = Me.TextBox2.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            ' autorisation_textbox lets surrounding code fill or clear boxes without this branch
            ' renaming the report; when it is not 1, the change is ignored entirely.
            If autorisation_textbox = 1 Then
                ' Clearing the box gives TextLength 0 and leaves all state untouched, so erasing
                ' text alone never marks a fresh report as modified.
                If TextBox2.TextLength > 0 Then
                    ' "0" is written as the location, and the quoted placeholder text becomes both
                    ' the report name and the general file name.
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    ' The title becomes the configured title setting, " - ", then the placeholder,
                    ' with the single quotes kept as part of the displayed string.
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    ' Called after the flags and names are updated, so the icon refresh sees the
                    ' modified, unsaved state.
                    Affichage_des_icônes_correspondant()
                    ' location_fichier_chasse was just set to "0", and VB's = compares Nothing as
                    ' an empty string, so the test is False and the Else always runs, enabling
                    ' ToolStripButton41.
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same two-mode logic as the TextBox2 handler, keyed to TextBox3 and its reference field tb3s.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' tb3s must hold the loaded text before both gate flags reach 1; otherwise filling
                ' the box from code would differ from it and mark the report modified.
                If Me.tb3s = Me.TextBox3.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox3.TextLength > 0 Then
                    ' Each keystroke in this mode writes the same placeholder values again, so
                    ' repeated typing just rewrites identical state and title text.
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    ' premiere_ouverture is a separate flag from premiere_ouverture_chasse, which
                    ' is tested at the top; only the former is set, so the next keystroke takes
                    ' this Else path again.
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example for the Else path: premiere_ouverture_chasse is 0, autorisation_textbox is 1, and
    ''' "x" is typed into an empty TextBox4. TextLength is 1, so the location becomes "0", both
    ''' names get the placeholder, the flags become "1" and 1, and the title and button are updated.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If premiere_ouverture_chasse = 1 Then
            ' In the snapshot mode, a value other than 1 here means changes to TextBox4 are not
            ' tracked at all.
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                If Me.tb4s = Me.TextBox4.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox4.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    ' The two modification flags are assigned in different forms, the string "1"
                    ' and the number 1, so tests on them elsewhere have to follow the same forms.
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox5, compared against tb5s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' Only equality is checked; the content itself is not validated, so any different
                ' text, including an empty box, counts as a change in this mode.
                If Me.tb5s = Me.TextBox5.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                ' Unlike the snapshot mode, this path needs at least one character before it
                ' reacts.
                If TextBox5.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    ' The title is rebuilt from the setting on every qualifying change, so any
                    ' title text set earlier is replaced.
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox6, compared against tb6s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' An empty Then is used as a "no change" case: matching text does nothing, and a
                ' mismatch falls to the Else.
                If Me.tb6s = Me.TextBox6.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                ' The check uses TextBox6.TextLength, so a box holding only spaces still counts as
                ' content.
                If TextBox6.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    ' This runs before the button is enabled, so the icon refresh sees the
                    ' button's previous Enabled state.
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox7, compared against tb7s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' Example: if tb7s is empty and the box is filled with "12" from code while both
                ' gates are 1, the texts differ and the report is flagged as modified.
                If Me.tb7s = Me.TextBox7.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox7.TextLength > 0 Then
                    ' The location and names are reset even if a saved location was set before,
                    ' because this branch does not check the current values.
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    ' Called from every handler's unsaved-report branch, so it runs once per
                    ' qualifying keystroke in any box.
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox8, compared against tb8s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' The modification flags set here are the same ones the Else path sets, so later
                ' code sees one combined "modified" signal whichever mode produced it.
                If Me.tb8s = Me.TextBox8.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox8.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    ' Setting modification_fichier_chasse to "1" and modification_textbox to 1 is
                    ' repeated on every keystroke, which is harmless because the values never
                    ' change.
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    ' The location is "0" at this point, so the empty Then cannot run here.
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox9, compared against tb9s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' The snapshot test reads tb9s through Me, so the field must belong to this form's
                ' instance, not to shared state.
                If Me.tb9s = Me.TextBox9.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox9.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    ' nom_fichier_chasse and nom_fichier receive the same placeholder, so both
                    ' stay in step while the report has no file.
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    ' Example: if the setting is "Reader", the title becomes "Reader - 'rapport
                    ' non enregistré'".
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox10, compared against tb10s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' Each handler compares only its own box with its own field, so a change to
                ' TextBox10 never looks at the other boxes' values.
                If Me.tb10s = Me.TextBox10.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox10.TextLength > 0 Then
                    ' The location is written as the string "0", which the Nothing test below
                    ' treats as a real value.
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    ' The title shows nom_fichier_chasse, which was set two lines above, so it
                    ' always displays the placeholder here.
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox11, compared against tb11s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' The autorisation_textbox_ouverture gate lets the loading code set TextBox11
                ' without the comparison running.
                If Me.tb11s = Me.TextBox11.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                ' If autorisation_textbox is 1 but the box is empty, nothing is reset, and the
                ' title and button keep their current state.
                If TextBox11.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    ' Example: the location was set to "0" a few lines earlier, so "0" = Nothing
                    ' is False and ToolStripButton41.Enabled becomes True.
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox12, compared against tb12s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' Comparing with tb12s, rather than with the previous keystroke, means only a
                ' difference from the reference text counts as a change.
                If Me.tb12s = Me.TextBox12.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox12.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    ' premiere_ouverture is set to 1 each time, and nothing here reads it; other
                    ' code that checks it will see this report as started.
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox13, compared against tb13s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' Flags are raised only on a difference, so assigning the same text from code
                ' while both gates are 1 leaves them alone.
                If Me.tb13s = Me.TextBox13.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                ' The first non-empty change in any box is enough to switch the whole form to the
                ' unsaved placeholder name.
                If TextBox13.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    ' The order matters: names and flags first, then the icon refresh, then the
                    ' button, so each step sees the values set before it.
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox14, compared against tb14s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' When the text matches tb14s, no state is touched at all, not even the title.
                If Me.tb14s = Me.TextBox14.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox14.TextLength > 0 Then
                    ' After this runs, the location "0" stays until other code replaces it; later
                    ' keystrokes simply assign it again.
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox16, compared against tb16s in the snapshot mode; it sits before the
    ''' TextBox15 handler, but handler order has no effect on behaviour.
    ''' </summary>
    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' Example: tb16s is "A" and the box becomes "a"; the test uses VB string =, so
                ' whether these count as equal follows the file's Option Compare setting.
                If Me.tb16s = Me.TextBox16.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                ' Both the authorisation flag and non-empty text are required; either one alone
                ' leaves the report untouched.
                If TextBox16.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox15, compared against tb15s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' The snapshot path never changes the title or location, so an opened report keeps
                ' its name while its text is edited.
                If Me.tb15s = Me.TextBox15.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox15.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    ' premiere_ouverture is set to 1 here, but premiere_ouverture_chasse is left
                    ' as it is, so the mode chosen at the top stays the same for this box's later
                    ' changes.
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox17, compared against tb17s in the snapshot mode.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' tb17s is only read here, never written, so these handlers cannot move the
                ' reference point after a load.
                If Me.tb17s = Me.TextBox17.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                If TextBox17.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    ' Refreshing the icons on each qualifying change keeps the toolbar in step
                    ' with the modified flags just set.
                    Affichage_des_icônes_correspondant()
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic for TextBox18, compared against tb18s in the snapshot mode; adding a new box
    ''' means adding a field, a tbNs field and another handler with the same three flags.
    ''' </summary>
    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        If premiere_ouverture_chasse = 1 Then
            If autorisation_textbox_ouverture = 1 Then 'si une ouverture est en cours...
                ' A mismatch sets exactly the two flags shown, and the unsaved path sets these
                ' same two plus the name, location and title changes.
                If Me.tb18s = Me.TextBox18.Text Then '...on compare le contenu de la textbox avec la varaible qui le stock.
                Else
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                End If
            End If
        Else
            If autorisation_textbox = 1 Then
                ' Example: with autorisation_textbox at 1, pasting "note" into the empty TextBox18
                ' gives TextLength 4, so the report is renamed to the placeholder and flagged as
                ' modified.
                If TextBox18.TextLength > 0 Then
                    location_fichier_chasse = "0"
                    nom_fichier_chasse = "'rapport non enregistré'"
                    nom_fichier = "'rapport non enregistré'"
                    modification_fichier_chasse = "1"
                    modification_textbox = 1
                    premiere_ouverture = 1
                    Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
                    Affichage_des_icônes_correspondant()
                    ' The location is always "0" when this test runs, so the button is enabled
                    ' every time this path is reached.
                    If location_fichier_chasse = Nothing Then
                    Else
                        ToolStripButton41.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub
End Class
