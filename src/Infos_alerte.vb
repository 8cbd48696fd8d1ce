' Loads and shows a weather alert dialog. On load it tints the form and four text areas to match
' the saved theme choice. It then downloads eight pages one after another and puts each page body
' straight into its own control. Finally it shrinks the description and facts areas, and the form
' with them, to fit short texts, and centres the dialog. Each download stands alone, so a failure
' only replaces that control's text with a bold dark red notice. The OK and Cancel handlers just
' report the user's choice to the code that opened the dialog.
Imports System.IO
Imports System.Net

Public Class Infos_alerte

    Private Sub OK_Button_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles OK_Button.Click
        ' Setting DialogResult to OK before closing lets a caller that opened the dialog with
        ' ShowDialog see that the user confirmed.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles Cancel_Button.Click
        ' Setting DialogResult to Cancel lets the caller tell a dismissal apart from a
        ' confirmation.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Infos_alerte_Load(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                                  Handles MyBase.Load
        ' The wait cursor covers the downloads below, which block the UI thread while the form
        ' loads; it is set back to the arrow as the last step of this handler.
        Cursor = Cursors.WaitCursor

        '---Changement du thème de la fenêtre---------------------------------------
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then
            ' The theme tests are separate Ifs rather than ElseIf, but the names all differ, so at
            ' most one of them matches. An unknown or empty setting leaves the designer colours in
            ' place. Only the form and the evolution, actuelle, faits and description controls are
            ' recoloured.
            Me.BackColor = Color.FromArgb(169, 192, 210)

            evolution.BackColor = Color.FromArgb(169, 192, 210)
            actuelle.BackColor = Color.FromArgb(169, 192, 210)
            faits.BackColor = Color.FromArgb(169, 192, 210)
            description.BackColor = Color.FromArgb(169, 192, 210)
        End If

        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then
            Me.BackColor = Color.WhiteSmoke

            evolution.BackColor = Color.WhiteSmoke
            actuelle.BackColor = Color.WhiteSmoke
            faits.BackColor = Color.WhiteSmoke
            description.BackColor = Color.WhiteSmoke
        End If

        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then
            Me.BackColor = Color.FromArgb(223, 202, 120)

            evolution.BackColor = Color.FromArgb(223, 202, 120)
            actuelle.BackColor = Color.FromArgb(223, 202, 120)
            faits.BackColor = Color.FromArgb(223, 202, 120)
            description.BackColor = Color.FromArgb(223, 202, 120)
        End If

        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then
            Me.BackColor = Color.FromArgb(209, 215, 226)

            evolution.BackColor = Color.FromArgb(209, 215, 226)
            actuelle.BackColor = Color.FromArgb(209, 215, 226)
            faits.BackColor = Color.FromArgb(209, 215, 226)
            description.BackColor = Color.FromArgb(209, 215, 226)
        End If

        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)

            evolution.BackColor = Color.FromArgb(226, 236, 236)
            actuelle.BackColor = Color.FromArgb(226, 236, 236)
            faits.BackColor = Color.FromArgb(226, 236, 236)
            description.BackColor = Color.FromArgb(226, 236, 236)
        End If

        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then
            ' The ciel bleu, orageux and Cloud themes reuse the métallique colour, so these four
            ' themes look the same in this dialog.
            Me.BackColor = Color.FromArgb(226, 236, 236)

            evolution.BackColor = Color.FromArgb(226, 236, 236)
            actuelle.BackColor = Color.FromArgb(226, 236, 236)
            faits.BackColor = Color.FromArgb(226, 236, 236)
            description.BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)

            evolution.BackColor = Color.FromArgb(226, 236, 236)
            actuelle.BackColor = Color.FromArgb(226, 236, 236)
            faits.BackColor = Color.FromArgb(226, 236, 236)
            description.BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)

            evolution.BackColor = Color.FromArgb(226, 236, 236)
            actuelle.BackColor = Color.FromArgb(226, 236, 236)
            faits.BackColor = Color.FromArgb(226, 236, 236)
            description.BackColor = Color.FromArgb(226, 236, 236)
        End If
        '---------------------------------------------------------

        '    ---------------------------------------------------------
        Dim response As HttpWebResponse = Nothing
        ' Response and reader are declared outside the Try so that the Finally block can close
        ' whichever of them was opened, even when GetResponse or the read throws. Every download
        ' below repeats this pattern with its own pair of variables.
        Dim reader As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest = WebRequest.Create _
            ("http://www.alertes-meteo.example/commons_allversions/alertes_meteo/informations.htm")
            ' GetResponse waits for the server's answer and throws a WebException on network
            ' failures and HTTP error statuses. The Catch below turns that into the notice.
            response = request.GetResponse()
            reader = New StreamReader(response.GetResponseStream())
            ' The whole body is shown as raw text with no parsing, so any markup in the page
            ' appears as is.
            informations.Text = reader.ReadToEnd()
        Catch ex As Exception
            ' On any failure the control shows this notice in bold dark red. The remaining
            ' downloads still run, because each has its own Try.
            informations.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            informations.Font = New Font(informations.Font, Drawing.FontStyle.Bold)
            informations.ForeColor = Drawing.Color.DarkRed
        Finally
            If Not response Is Nothing Then response.Close()
            If Not reader Is Nothing Then reader.Close()
        End Try
        '---------------------------------------------------------
        Dim response10 As HttpWebResponse = Nothing
        Dim reader10 As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest = WebRequest.Create _
            ("http://www.alertes-meteo.example/commons_allversions/alertes_meteo/type.htm")
            response10 = request.GetResponse()
            reader10 = New StreamReader(response10.GetResponseStream())
            ' Each request targets a different page and fills a different control. The order of
            ' the downloads only matters for the resizing at the end, which reads the text of
            ' description and faits.
            type.Text = reader10.ReadToEnd()
        Catch ex As Exception
            type.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            type.Font = New Font(type.Font, Drawing.FontStyle.Bold)
            type.ForeColor = Drawing.Color.DarkRed
        Finally
            If Not response10 Is Nothing Then response10.Close()
            If Not reader10 Is Nothing Then reader10.Close()
        End Try
        '---------------------------------------------------------
        Dim response100 As HttpWebResponse = Nothing
        Dim reader100 As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest = WebRequest.Create _
            ("http://www.alertes-meteo.example/commons_allversions/alertes_meteo/heure.htm")
            response100 = request.GetResponse()
            reader100 = New StreamReader(response100.GetResponseStream())
            heure.Text = reader100.ReadToEnd()
        Catch ex As Exception
            heure.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            heure.Font = New Font(type.Font, Drawing.FontStyle.Bold)
            heure.ForeColor = Drawing.Color.DarkRed
        Finally
            If Not response100 Is Nothing Then response100.Close()
            If Not reader100 Is Nothing Then reader100.Close()
        End Try
        '---------------------------------------------------------
        Dim response1 As HttpWebResponse = Nothing
        Dim reader1 As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest = WebRequest.Create _
            ("http://www.alertes-meteo.example/commons_allversions/alertes_meteo/localisation.htm")
            response1 = request.GetResponse()
            reader1 = New StreamReader(response1.GetResponseStream())
            localisation.Text = reader1.ReadToEnd()
        Catch ex As Exception
            localisation.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            localisation.Font = New Font(localisation.Font, Drawing.FontStyle.Bold)
            localisation.ForeColor = Drawing.Color.DarkRed
        Finally
            If Not response1 Is Nothing Then response1.Close()
            If Not reader1 Is Nothing Then reader1.Close()
        End Try
        '---------------------------------------------------------
        Dim response2 As HttpWebResponse = Nothing
        Dim reader2 As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest = WebRequest.Create _
            ("http://www.alertes-meteo.example/commons_allversions/alertes_meteo/description.htm")
            response2 = request.GetResponse()
            reader2 = New StreamReader(response2.GetResponseStream())
            ' description must hold its final text, whether downloaded or the notice, before its
            ' lines are counted below.
            description.Text = reader2.ReadToEnd()
        Catch ex As Exception
            description.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            description.Font = New Font(description.Font, Drawing.FontStyle.Bold)
            description.ForeColor = Drawing.Color.DarkRed
        Finally
            If Not response2 Is Nothing Then response2.Close()
            If Not reader2 Is Nothing Then reader2.Close()
        End Try
        '---------------------------------------------------------
        Dim response3 As HttpWebResponse = Nothing
        Dim reader3 As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest = WebRequest.Create _
            ("http://www.alertes-meteo.example/commons_allversions/alertes_meteo/faits.htm")
            response3 = request.GetResponse()
            reader3 = New StreamReader(response3.GetResponseStream())
            ' faits is filled here, before the second resizing step counts its lines.
            faits.Text = reader3.ReadToEnd()
        Catch ex As Exception
            faits.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            faits.Font = New Font(description.Font, Drawing.FontStyle.Bold)
            faits.ForeColor = Drawing.Color.DarkRed
        Finally
            If Not response3 Is Nothing Then response3.Close()
            If Not reader3 Is Nothing Then reader3.Close()
        End Try
        '---------------------------------------------------------
        Dim response4 As HttpWebResponse = Nothing
        Dim reader4 As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest = WebRequest.Create _
            ("http://www.alertes-meteo.example/commons_allversions/alertes_meteo/actuelle.htm")
            response4 = request.GetResponse()
            reader4 = New StreamReader(response4.GetResponseStream())
            actuelle.Text = reader4.ReadToEnd()
        Catch ex As Exception
            actuelle.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            actuelle.Font = New Font(localisation.Font, Drawing.FontStyle.Bold)
            actuelle.ForeColor = Drawing.Color.DarkRed
        Finally
            If Not response4 Is Nothing Then response4.Close()
            If Not reader4 Is Nothing Then reader4.Close()
        End Try
        '---------------------------------------------------------
        Dim response5 As HttpWebResponse = Nothing
        Dim reader5 As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest = WebRequest.Create _
            ("http://www.alertes-meteo.example/commons_allversions/alertes_meteo/evolution.htm")
            response5 = request.GetResponse()
            reader5 = New StreamReader(response5.GetResponseStream())
            evolution.Text = reader5.ReadToEnd()
        Catch ex As Exception
            evolution.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            evolution.Font = New Font(description.Font, Drawing.FontStyle.Bold)
            evolution.ForeColor = Drawing.Color.DarkRed
        Finally
            If Not response5 Is Nothing Then response5.Close()
            If Not reader5 Is Nothing Then reader5.Close()
        End Try
        '---------------------------------------------------------
        Dim lignes1 As String
        lignes1 = Nothing
        ' The height is stored in a String and turned back into a number by the subtraction below.
        ' This relies on Visual Basic's implicit conversions.
        lignes1 = Me.Height
        Dim lignes As String
        lignes = Nothing
        ' Lines.Count is compared as text, so only counts of 1, 2 or 3 resize anything. Any other
        ' count leaves the box and the form at their current sizes.
        lignes = description.Lines.Count
        If lignes = "1" Then
            ' Each line is given 13 pixels of height, and the form loses 40, 27 or 14 pixels,
            ' which is 13 less for each extra line. For example, with a form 500 high and a
            ' one-line description, the box becomes 578 by 13 and the form becomes 637 by 460.
            description.Size = New Size(578, 13)
            Me.Size = New Size(637, lignes1 - 40)
        ElseIf lignes = "2" Then
            description.Size = New Size(578, 26)
            Me.Size = New Size(637, lignes1 - 27)
        ElseIf lignes = "3" Then
            description.Size = New Size(578, 39)
            Me.Size = New Size(637, lignes1 - 14)
        End If

        Dim lignes2 As String
        lignes2 = Nothing
        ' The height is read again after the description step, so the two shrinks add up. From
        ' 500, a one-line description gives 460, and a two-line facts text then gives 433.
        lignes2 = Me.Height
        Dim lignes6 As String
        lignes6 = Nothing
        lignes6 = faits.Lines.Count
        ' Anchoring faits and Label12 to the top and left keeps them from moving or stretching
        ' while the form is made smaller below.
        faits.Anchor = System.Windows.Forms.AnchorStyles.Top Or AnchorStyles.Left
        Label12.Anchor = System.Windows.Forms.AnchorStyles.Top Or AnchorStyles.Left
        If lignes6 = "1" Then
            faits.Size = New Size(578, 13)
            ' The same sizes as for description apply here: a facts text of 1, 2 or 3 lines gets a
            ' box 13, 26 or 39 high.
            Me.Size = New Size(637, lignes2 - 40)
        ElseIf lignes6 = "2" Then
            faits.Size = New Size(578, 26)
            Me.Size = New Size(637, lignes2 - 27)
        ElseIf lignes6 = "3" Then
            faits.Size = New Size(578, 39)
            Me.Size = New Size(637, lignes2 - 14)
        End If

        ' AutoSize is turned on only after the manual sizing. The dialog is centred afterwards, so
        ' the centring uses the size it has at that point.
        AutoSize = True
        CenterToScreen()
        ' The cursor is restored only here. Every download failure is caught above, so the handler
        ' always gets this far once the downloads finish.
        Cursor = Cursors.Arrow
    End Sub

End Class
