Imports System.IO
Imports System.Reflection
Imports System.Environment
Imports System.Net
Imports System.IO.Path
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Net.Mail
Imports System.Net.Dns
Imports System.Xml
Imports System.Net.NetworkCredential

''' <summary>
''' Splash form that runs startup in stages. Form1_Load prepares settings and the three step labels,
''' then one-shot timers run in a chain starting with Lancement_infos, then
''' Chargement_paramètres_utilisateur, Lancement_musique and Chargement_application; each stops
''' itself, does its stage and enables the next. State passes between stages mostly through
''' My.Settings, which every stage both reads and writes, plus a few fields (settings_dispo,
''' module_xml, weather_data) that carry a result from one stage to a later one. The last stage
''' hands over to fenetre1, Licence or Bienvenue, or ends the application.
''' </summary>
Public Class Form2

    'Réseau disponible (hors boucle locale) selon System.Net.NetworkInformation
    Private Function InternetGetConnectedState( _
ByRef lpdwFlags As Long, ByVal dwReserved As Long) As Boolean
        ' Writes 2 into lpdwFlags when a network interface other than loopback is up and 0
        ' otherwise, then returns whether that value is non-zero, so the flag and the result
        ' always agree. dwReserved is never read. An interface that is up with no route to the
        ' internet still counts as connected, so this test alone does not prove the later
        ' downloads will work.
        lpdwFlags = If(System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable(), 2, 0)
        Return lpdwFlags <> 0
    End Function
    ''' <summary>
    ''' Refilled from Environment.OSVersion on each getVersion call; no other method here reads it.
    ''' </summary>
    Private osInfo As OperatingSystem
    Public writer As StreamWriter
    ''' <summary>
    ''' Gives the per-user application-data folder minus its last path segment. settings.sms,
    ''' licence.smla and the two .smw weather caches are all looked up in the folder this returns.
    ''' </summary>
    Function GetAppData() As String
        Dim FullPath As String
        FullPath = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        Dim _AppDataFolder As String = FullPath.Remove(FullPath.LastIndexOf(IO.Path.DirectorySeparatorChar)) 'supprimer \roaming
        Return _AppDataFolder
    End Function

    ''' <summary>
    ''' Wraps InternetGetConnectedState; the Integer i is widened to Long for the ByRef argument and
    ''' the flag written back is ignored, only the Boolean result is used. Form1_Load calls it once
    ''' to set the offline setting that the later stages test.
    ''' </summary>
    Function IsConnected() As Boolean
        Dim i As Integer
        Return InternetGetConnectedState(i, 0)
    End Function


    ''' <summary>
    ''' Builds a readable Windows label from Environment.OSVersion: Platform picks the 9x or NT
    ''' family, then Major and Minor pick the name. NT major 3 gives the 3.51 label whatever the
    ''' minor. In the 6 family only minors 0 and 1 are named; other 6.x values and any major above 6
    ''' get the "version non reconnue" text. Combinations with no matching Case, such as another
    ''' platform or an unlisted 9x or 5.x minor, leave ver as Nothing. The label is pasted into the
    ''' correctif report body.
    ''' </summary>
    Public Function getVersion() As String
        Dim ver As String = Nothing
        osInfo = Environment.OSVersion
        With osInfo
            Select Case .Platform
                Case PlatformID.Win32Windows
                    Select Case .Version.Minor
                        Case 0
                            ver = "Windows 95"
                        Case 10
                            ' Only the low 16 bits of Build are compared, so any build value whose
                            ' low word is 2222 selects the Second Edition label and every other 9x
                            ' minor-10 build gets plain Windows 98.
                            If (.Version.Build And &HFFFF) = 2222 Then
                                ver = "Windows 98 Second Edition"
                            Else
                                ver = "Windows 98"
                            End If
                        Case 90
                            ver = "Windows Me"
                    End Select
                Case PlatformID.Win32NT
                    Select Case .Version.Major
                        Case 3
                            ver = "Windows NT 3.51"
                        Case 4
                            ver = "Windows NT 4.0"
                        Case 5
                            Select Case .Version.Minor
                                Case 0
                                    ver = "Windows 2000"
                                Case 1
                                    ver = "Windows XP"
                                Case 2
                                    ver = "Windows Server 2003"
                            End Select
                        Case 6
                            Select Case .Version.Minor
                                Case 0
                                    ver = "Windows Vista"
                                Case 1
                                    ver = "Windows 7"
                                Case Else
                                    ver = "Version de Windows non reconnue. Une mise à jour est peut-être nécessaire."
                            End Select
                        Case Else
                            ver = "Version de Windows non reconnue. Une mise à jour est peut-être nécessaire."
                    End Select
            End Select
        End With
        Return ver
    End Function

    ''' <summary>
    ''' Downloads the page at address as one string, sending the given User-Agent header; Using
    ''' disposes the WebClient even when the download fails. Network and HTTP errors are not caught
    ''' here and reach the caller, Envoi_message_application_correctif, which replaces the result
    ''' with placeholder text.
    ''' </summary>
    Private Function DownloadSource(ByVal address As String, ByVal UserAgent As String) As String
        Dim source As String
        Using client As New WebClient()
            client.Headers(HttpRequestHeader.UserAgent) = UserAgent
            source = client.DownloadString(address)
        End Using
        Return source
    End Function

    ''' <summary>
    ''' Only builds the designer controls; all startup work begins in the Load handler and the timer
    ''' stages.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Held as a string but compared with the number 1 in the three settings readers, which VB
    ''' converts numerically, so "1" turns on their diagnostic message boxes. Form1_Load sets it to
    ''' 0 at the start of every run, before any reader runs.
    ''' </summary>
    Public TEST_DEVELOPPEUR As String = "0"
    Public Installation_correctif As String = "0"
    ''' <summary>
    ''' Starts from the saved city code when the form is built. Module_météo_vérification_lien_XML
    ''' replaces it only when the saved city name matches one of its entries, so an unknown name
    ''' keeps this saved code and the links are rebuilt from it.
    ''' </summary>
    Public Ville_ID As String = My.Settings.ZENRETIX_SM_Ville_ID
    'Partie 1: Lecture_préférence
    Public fichiers_système_verif1 As String = "0"
    Public fichiers_système_verif2 As String = "0"
    ''' <summary>
    ''' Path of the settings file; each reader sets it just before opening the file.
    ''' </summary>
    Private fichier_xml As String = Nothing
    ''' <summary>
    ''' Set to 1 by Form1_Load when settings.sms is absent on a first start.
    ''' Chargement_application_Tick then puts the first-start setting back to True before routing,
    ''' so that start ends on the welcome form or the offline exit.
    ''' </summary>
    Private settings_dispo As String = "0"
    ''' <summary>
    ''' Set to 1 only after the line-based reader handled an old settings file.
    ''' Lancement_musique_Tick then rebuilds the city code and both weather links, because that
    ''' layout stores the page link and city name but no XML link.
    ''' </summary>
    Private module_xml As String = "0"


    ''' <summary>
    ''' Public address text fetched for the correctif report, or a fixed placeholder when the fetch
    ''' fails; it is pasted into the mail body.
    ''' </summary>
    Private SourceIP As String = Nothing

    ''' <summary>
    ''' Turns the saved city name into a city code and rebuilds both weather links from it. Each
    ''' test is a plain string equality, so the name must match an entry exactly, accents, hyphens
    ''' and spaces included; with no match Ville_ID keeps its current value. The method returns at
    ''' once while the offline setting is True, leaving the code and links untouched.
    ''' </summary>
    Private Sub Module_météo_vérification_lien_XML()
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then Exit Sub
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Bordeaux" Then Ville_ID = "FRXX0016"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Paris" Then Ville_ID = "FRXX0076"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Lille" Then Ville_ID = "FRXX0052"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Amiens" Then Ville_ID = "FRXX0269"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Rouen" Then Ville_ID = "FRXX0085"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Caen" Then Ville_ID = "FRXX0020"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Rennes" Then Ville_ID = "FRXX0114"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Nantes" Then Ville_ID = "FRXX0072"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Orléans" Then Ville_ID = "FRXX0074"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Poitiers" Then Ville_ID = "FRXX0170"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Limoges" Then Ville_ID = "FRXX0119"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Toulouse" Then Ville_ID = "FRXX0099"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Montpellier" Then Ville_ID = "FRXX0068"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Marseille" Then Ville_ID = "FRXX0059"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Lyon" Then Ville_ID = "FRXX0055"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Clermont Ferrand" Then Ville_ID = "FRXX0120"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Dijon" Then Ville_ID = "FRXX0036"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Besançon" Then Ville_ID = "FRXX0141"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Strasbourg" Then Ville_ID = "FRXX0095"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Metz" Then Ville_ID = "FRXX0064"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Châlons en Champagne" Then Ville_ID = "6466"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Le Havre" Then Ville_ID = "FRXX0047"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Cherbourg" Then Ville_ID = "FRXX0032"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Brest" Then Ville_ID = "FRXX0019"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "La Rochelle" Then Ville_ID = "FRXX0044"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Biarritz" Then Ville_ID = "FRXX0125"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Perpignan" Then Ville_ID = "FRXX0128"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Agen" Then Ville_ID = "FRXX0135"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Tours" Then Ville_ID = "FRXX0100"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Bourges" Then Ville_ID = "FRXX0018"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Aurillac" Then Ville_ID = "FRXX0139"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Nice" Then Ville_ID = "FRXX0073"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Ajaccio" Then Ville_ID = "FRXX0129"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Montélimar" Then Ville_ID = "FRXX0123"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Grenoble" Then Ville_ID = "FRXX0153"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Troyes" Then Ville_ID = "FRXX0101"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Mulhouse" Then Ville_ID = "FRXX0071"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Charleville Mézières" Then Ville_ID = "FRXX0205"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Bastia" Then Ville_ID = "FRXX0130"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Angers" Then Ville_ID = "FRXX0137"
        If My.Settings.ZENRETIX_SM_Nom_Ville = "Aix-En-Provence" Then Ville_ID = "FRXX0001"
        ' Each link is the base URL that Form1_Load writes on every start followed by the city
        ' code, so both links follow any change of those bases the next time this runs. The code
        ' and the two links are saved together.
        My.Settings.ZENRETIX_SM_Ville_ID = Ville_ID
        My.Settings.ZENRETIX_SM_Lien_Ville = My.Settings.ZENRETIX_SM_Lien_module_météo_HTML & Ville_ID
        My.Settings.ZENRETIX_SM_Lien_Ville_Xml = My.Settings.ZENRETIX_SM_Lien_module_météo_XML & Ville_ID
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Reader for settings.sms in its 1.0 XML layout, chosen by
    ''' Chargement_paramètres_utilisateur_Tick when the file's second line contains "1.0". It
    ''' collects each child node's text into locals section by section, copies them all into
    ''' My.Settings and saves, then replaces the user's file with the backup copy. Because all
    ''' copying comes after the loops, a missing child node (SelectSingleNode gives Nothing and
    ''' .Value throws) stops the method before any setting changes and only shows the error text.
    ''' </summary>
    Private Sub Lecture_préférence()
        If TEST_DEVELOPPEUR = 1 Then : MsgBox("RESULTATS TEST DEVELOPPEUR" & vbNewLine & vbNewLine & "Processus en cours de test:" & vbNewLine & "Lecture de préférence de fichier" & vbNewLine & "Version 1.0" & vbNewLine & vbNewLine & "Session de contrôle développeur active.") : End If
        ' One local per XML child node, all Nothing at first. A whole section missing from the
        ' file skips its loop, so its locals stay Nothing and Nothing is what gets copied into the
        ' matching settings.
        Dim grpCount1 As String = Nothing
        Dim grpCount2 As String = Nothing
        Dim grpCount3 As String = Nothing
        Dim grpCount4 As String = Nothing
        Dim grpCount5 As String = Nothing
        Dim grpCount6 As String = Nothing
        Dim grpCount7 As String = Nothing
        Dim grpCount8 As String = Nothing
        Dim grpCount9 As String = Nothing

        Dim Merge As String = Nothing
        Dim grpCount11 As String = Nothing
        Dim grpCount12 As String = Nothing
        Dim grpCount13 As String = Nothing
        Dim grpCount14 As String = Nothing

        Dim grpCount15 As String = Nothing
        Dim grpCount16 As String = Nothing
        Dim grpCount17 As String = Nothing
        Dim grpCount18 As String = Nothing
        Dim grpCount19 As String = Nothing
        Dim grpCount20 As String = Nothing
        Dim grpCount22 As String = Nothing
        Dim grpCount23 As String = Nothing
        Dim grpCount24 As String = Nothing
        Dim grpCount25 As String = Nothing
        Dim grpCount26 As String = Nothing
        Dim grpCount27 As String = Nothing
        Dim grpCount28 As String = Nothing
        Dim grpCount29 As String = Nothing
        Dim grpCount30 As String = Nothing
        Dim grpCount31 As String = Nothing
        Dim grpCount32 As String = Nothing
        Dim grpCount33 As String = Nothing
        Dim grpCount34 As String = Nothing
        Dim grpCount35 As String = Nothing
        Dim grpCount36 As String = Nothing
        Dim grpCount37 As String = Nothing
        Dim grpCount38 As String = Nothing
        Dim grpCount39 As String = Nothing
        Dim appDataPath As String

        ' The data folder is created before use so the file operations after the Try always have a
        ' folder to work in, even when the read fails.
        appDataPath = GetAppData()
        Directory.CreateDirectory(appDataPath)
        Dim sFileLog As String = appDataPath & "\settings.sms"
        fichier_xml = sFileLog

        Try
            'Déclaration des variables XPath
            Dim mydocpath As New System.Xml.XPath.XPathDocument(fichier_xml)
            Dim myNav As System.Xml.XPath.XPathNavigator = mydocpath.CreateNavigator()
            Dim Node1 As System.Xml.XPath.XPathNodeIterator
            Dim Node2 As System.Xml.XPath.XPathNodeIterator
            Dim Node3 As System.Xml.XPath.XPathNodeIterator
            Dim Node4 As System.Xml.XPath.XPathNodeIterator

            'Utilisateur>

            Node1 = myNav.Select("ZENRETIX_SM_Settings/Utilisateur")
            ' If the file has several Utilisateur elements the loop runs once for each, and the
            ' last element's values are the ones kept.
            While Node1.MoveNext
                grpCount1 = Node1.Current.SelectSingleNode("Tabcontrol").Value
                grpCount2 = Node1.Current.SelectSingleNode("Interval_Timer").Value
                grpCount3 = Node1.Current.SelectSingleNode("Autorisation_audio_play").Value
                grpCount4 = Node1.Current.SelectSingleNode("Autorisation_notification_reactualisation").Value
                grpCount5 = Node1.Current.SelectSingleNode("Utilisation_de_SmartNavigator").Value
                grpCount9 = Node1.Current.SelectSingleNode("Autorisation_affichage_infosbulles").Value
                grpCount6 = Node1.Current.SelectSingleNode("Gestion_arrêts_non_planifiés").Value
                grpCount7 = Node1.Current.SelectSingleNode("SmartBoost_Activation").Value
                grpCount8 = Node1.Current.SelectSingleNode("Afficher_heure").Value
                Merge = Node1.Current.SelectSingleNode("Afficher_date").Value

                grpCount11 = Node1.Current.SelectSingleNode("Autorisation_sirène_alerte").Value
                grpCount12 = Node1.Current.SelectSingleNode("Autorisation_animation_alerte").Value
                ' Reads the same node as grpCount4; both locals are copied into the same
                ' notification setting below, so the second copy repeats the first value.
                grpCount13 = Node1.Current.SelectSingleNode("Autorisation_notification_reactualisation").Value
                grpCount14 = Node1.Current.SelectSingleNode("Location_mise_à_jour").Value
                grpCount15 = Node1.Current.SelectSingleNode("Comparaison_cartes").Value
                grpCount16 = Node1.Current.SelectSingleNode("Comparaison_choix_cartes1").Value
                grpCount17 = Node1.Current.SelectSingleNode("Comparaison_choix_cartes2").Value
                grpCount18 = Node1.Current.SelectSingleNode("Autorisation_actualisation_météo_ville").Value

                grpCount19 = Node1.Current.SelectSingleNode("Sauvegarde_automatique").Value
                grpCount20 = Node1.Current.SelectSingleNode("Delai_sauvegarde_auto").Value
                grpCount22 = Node1.Current.SelectSingleNode("lancement_bd_ouvrir").Value

            End While

            'Module_météo>
            Node2 = myNav.Select("ZENRETIX_SM_Settings/Module_meteo")
            While Node2.MoveNext
                grpCount23 = Node2.Current.SelectSingleNode("Lien_Ville").Value
                grpCount24 = Node2.Current.SelectSingleNode("Lien_Ville_xml").Value
                grpCount25 = Node2.Current.SelectSingleNode("Nom_Ville").Value
            End While

            'Personnalisation>
            Node3 = myNav.Select("ZENRETIX_SM_Settings/Personnalisation")
            While Node3.MoveNext
                grpCount26 = Node3.Current.SelectSingleNode("logon").Value
                grpCount27 = Node3.Current.SelectSingleNode("logoff").Value
                grpCount28 = Node3.Current.SelectSingleNode("theme").Value
                grpCount29 = Node3.Current.SelectSingleNode("ZENRETIX_SmartNavigator_Application_thèmes").Value

            End While

            'ZENRETIX TotalCare>
            Node4 = myNav.Select("ZENRETIX_SM_Settings/ZENRETIX_Total_Care")
            While Node4.MoveNext
                grpCount30 = Node4.Current.SelectSingleNode("Ecriture_intuitive").Value
                grpCount31 = Node4.Current.SelectSingleNode("Inscription").Value
                grpCount32 = Node4.Current.SelectSingleNode("Enregistrement_mail").Value
                grpCount33 = Node4.Current.SelectSingleNode("Enregistrement_nom").Value
                grpCount34 = Node4.Current.SelectSingleNode("Enregistrement_prénom").Value
                grpCount35 = Node4.Current.SelectSingleNode("Optique_utilisation").Value
                grpCount36 = Node4.Current.SelectSingleNode("Version_Windows").Value
                grpCount37 = Node4.Current.SelectSingleNode("Autorisation_e_mailling").Value
                grpCount38 = Node4.Current.SelectSingleNode("Connu_de").Value
                grpCount39 = Node4.Current.SelectSingleNode("Connu_de_précisément").Value
            End While

            'Chargement des résultats dans les réglages utilisateur de l'application
            My.Settings.TabControl1_SelectedIndex = grpCount1
            My.Settings.Interval_Timer = grpCount2
            My.Settings.ZENRETIX_SM_Autorisation_audio_play = grpCount3
            My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = grpCount4
            My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = grpCount5
            My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = grpCount9
            My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = grpCount6
            My.Settings.ZENRETIX_SmartBoost_Activation = grpCount7
            My.Settings.ZENRETIX_SM_Afficher_heure = grpCount8
            My.Settings.ZENRETIX_SM_Afficher_date = Merge

            My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte = grpCount11
            My.Settings.ZENRETIX_SM_Autorisation_animation_alerte = grpCount12
            My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = grpCount13
            My.Settings.ZENRETIX_Update_Location_mise_à_jour = grpCount14
            My.Settings.ZENRETIX_SM_Comparaison_cartes = grpCount15
            My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1 = grpCount16
            My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2 = grpCount17
            My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = grpCount18
            My.Settings.ZENRETIX_RR_Sauvegarde_automatique = grpCount19
            My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = grpCount20
            My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = grpCount22

            My.Settings.ZENRETIX_SM_Lien_Ville = grpCount23
            My.Settings.ZENRETIX_SM_Lien_Ville_Xml = grpCount24
            My.Settings.ZENRETIX_SM_Nom_Ville = grpCount25

            My.Settings.ZENRETIX_SM_choix_logon = grpCount26
            My.Settings.ZENRETIX_SM_choix_logoff = grpCount27
            My.Settings.ZENRETIX_SM_choix_theme = grpCount28
            My.Settings.ZENRETIX_SmartNavigator_Application_thèmes = grpCount29
            My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = grpCount30
            My.Settings.ZENRETIX_Total_Care_Inscription = grpCount31
            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = grpCount32
            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = grpCount33
            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = grpCount34
            My.Settings.ZENRETIX_Total_Care_Optique_utilisation = grpCount35
            My.Settings.ZENRETIX_Total_Care_Version_windows = grpCount36
            My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = grpCount37
            My.Settings.ZENRETIX_Total_Care_Connu_de = grpCount38
            My.Settings.ZENRETIX_Total_Care_Connu_de_précisément = grpCount39
            My.Settings.Save()

        Catch Err As Exception
            ' Any read or conversion error ends here and is only shown to the user; execution goes
            ' on to the file replacement and the registration check below.
            MsgBox(Err.Message)
        End Try
        Directory.CreateDirectory(appDataPath)
        Try
            ' After reading, the user's settings.sms is replaced by the copy kept under
            ' Ressources\Sauvegarde in the start folder. Deleting first lets File.Copy, which will
            ' not overwrite an existing file, succeed; File.Delete on a missing file does nothing.
            ' If the backup copy is missing the error is shown and the data folder is left with no
            ' settings.sms. Only this 1.0 reader replaces the file.
            File.Delete(appDataPath & "\settings.sms")
            File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\settings.sms", appDataPath & "\settings.sms")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' When the registration setting is False the stored name, first name and e-mail are
        ' blanked and saved, so those values survive only for registered users. This runs even
        ' after a failed read, using whatever registration value is in memory.
        If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = ""
            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = ""
            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = ""
            My.Settings.Save()

        End If

    End Sub


    'Lecture de fichier >> v1.2
    '- La prise en charge des icones 3D a été intégrée
    Private Sub Lecture_préférence_1()
        ' Reader for the 1.2 XML layout, used when the second line contains "1.2" but not "1.0".
        ' It follows the same collect-then-assign steps and failure rules as Lecture_préférence
        ' and also reads son_météo_ville and icônes_3D from Personnalisation. Unlike the 1.0
        ' reader it leaves settings.sms in place after reading.
        If TEST_DEVELOPPEUR = 1 Then : MsgBox("RESULTATS TEST DEVELOPPEUR" & vbNewLine & vbNewLine & "Processus en cours de test:" & vbNewLine & "Lecture de préférence de fichier" & vbNewLine & "Version 1.2" & vbNewLine & vbNewLine & "Session de contrôle développeur active.") : End If
        Dim grpCount1 As String = Nothing
        Dim grpCount2 As String = Nothing
        Dim grpCount3 As String = Nothing
        Dim grpCount4 As String = Nothing
        Dim grpCount5 As String = Nothing
        Dim grpCount6 As String = Nothing
        Dim grpCount7 As String = Nothing
        Dim grpCount8 As String = Nothing
        Dim grpCount9 As String = Nothing

        Dim Merge As String = Nothing
        Dim grpCount11 As String = Nothing
        Dim grpCount12 As String = Nothing
        Dim grpCount13 As String = Nothing
        Dim grpCount14 As String = Nothing

        Dim grpCount15 As String = Nothing
        Dim grpCount16 As String = Nothing
        Dim grpCount17 As String = Nothing
        Dim grpCount18 As String = Nothing
        Dim grpCount19 As String = Nothing
        Dim grpCount20 As String = Nothing
        Dim grpCount22 As String = Nothing
        Dim grpCount23 As String = Nothing
        Dim grpCount24 As String = Nothing
        Dim grpCount25 As String = Nothing
        Dim grpCount26 As String = Nothing
        Dim grpCount27 As String = Nothing
        Dim grpCount28 As String = Nothing
        Dim grpCount29 As String = Nothing
        Dim grpCount30 As String = Nothing
        Dim grpCount31 As String = Nothing
        Dim grpCount32 As String = Nothing
        Dim grpCount33 As String = Nothing
        Dim grpCount34 As String = Nothing
        Dim grpCount35 As String = Nothing
        Dim grpCount36 As String = Nothing
        Dim grpCount37 As String = Nothing
        Dim grpCount38 As String = Nothing
        Dim grpCount39 As String = Nothing
        Dim grpCount40 As String = Nothing
        Dim grpCount41 As String = Nothing
        Dim appDataPath As String

        appDataPath = GetAppData()
        Directory.CreateDirectory(appDataPath)
        Dim sFileLog As String = appDataPath & "\settings.sms"
        fichier_xml = sFileLog

        Try
            'Déclaration des variables XPath
            Dim mydocpath As New System.Xml.XPath.XPathDocument(fichier_xml)
            Dim myNav As System.Xml.XPath.XPathNavigator = mydocpath.CreateNavigator()
            Dim Node1 As System.Xml.XPath.XPathNodeIterator
            Dim Node2 As System.Xml.XPath.XPathNodeIterator
            Dim Node3 As System.Xml.XPath.XPathNodeIterator
            Dim Node4 As System.Xml.XPath.XPathNodeIterator

            'Utilisateur>

            Node1 = myNav.Select("ZENRETIX_SM_Settings/Utilisateur")
            While Node1.MoveNext
                grpCount1 = Node1.Current.SelectSingleNode("Tabcontrol").Value
                grpCount2 = Node1.Current.SelectSingleNode("Interval_Timer").Value
                grpCount3 = Node1.Current.SelectSingleNode("Autorisation_audio_play").Value
                grpCount4 = Node1.Current.SelectSingleNode("Autorisation_notification_reactualisation").Value
                grpCount5 = Node1.Current.SelectSingleNode("Utilisation_de_SmartNavigator").Value
                grpCount9 = Node1.Current.SelectSingleNode("Autorisation_affichage_infosbulles").Value
                grpCount6 = Node1.Current.SelectSingleNode("Gestion_arrêts_non_planifiés").Value
                grpCount7 = Node1.Current.SelectSingleNode("SmartBoost_Activation").Value
                grpCount8 = Node1.Current.SelectSingleNode("Afficher_heure").Value
                Merge = Node1.Current.SelectSingleNode("Afficher_date").Value

                grpCount11 = Node1.Current.SelectSingleNode("Autorisation_sirène_alerte").Value
                grpCount12 = Node1.Current.SelectSingleNode("Autorisation_animation_alerte").Value
                grpCount13 = Node1.Current.SelectSingleNode("Autorisation_notification_reactualisation").Value
                grpCount14 = Node1.Current.SelectSingleNode("Location_mise_à_jour").Value
                grpCount15 = Node1.Current.SelectSingleNode("Comparaison_cartes").Value
                grpCount16 = Node1.Current.SelectSingleNode("Comparaison_choix_cartes1").Value
                grpCount17 = Node1.Current.SelectSingleNode("Comparaison_choix_cartes2").Value
                grpCount18 = Node1.Current.SelectSingleNode("Autorisation_actualisation_météo_ville").Value

                grpCount19 = Node1.Current.SelectSingleNode("Sauvegarde_automatique").Value
                grpCount20 = Node1.Current.SelectSingleNode("Delai_sauvegarde_auto").Value
                grpCount22 = Node1.Current.SelectSingleNode("lancement_bd_ouvrir").Value

            End While

            'Module_météo>
            Node2 = myNav.Select("ZENRETIX_SM_Settings/Module_meteo")
            While Node2.MoveNext
                grpCount23 = Node2.Current.SelectSingleNode("Lien_Ville").Value
                grpCount24 = Node2.Current.SelectSingleNode("Lien_Ville_xml").Value
                grpCount25 = Node2.Current.SelectSingleNode("Nom_Ville").Value
            End While

            'Personnalisation>
            Node3 = myNav.Select("ZENRETIX_SM_Settings/Personnalisation")
            While Node3.MoveNext
                grpCount26 = Node3.Current.SelectSingleNode("logon").Value
                grpCount27 = Node3.Current.SelectSingleNode("logoff").Value
                grpCount28 = Node3.Current.SelectSingleNode("theme").Value
                grpCount29 = Node3.Current.SelectSingleNode("ZENRETIX_SmartNavigator_Application_thèmes").Value
                ' Both nodes must exist in a 1.2 file; if either is absent the .Value call throws
                ' and the whole read is dropped with an error message.
                grpCount40 = Node3.Current.SelectSingleNode("son_météo_ville").Value
                grpCount41 = Node3.Current.SelectSingleNode("icônes_3D").Value
            End While

            'ZENRETIX TotalCare>
            Node4 = myNav.Select("ZENRETIX_SM_Settings/ZENRETIX_Total_Care")
            While Node4.MoveNext
                grpCount30 = Node4.Current.SelectSingleNode("Ecriture_intuitive").Value
                grpCount31 = Node4.Current.SelectSingleNode("Inscription").Value
                grpCount32 = Node4.Current.SelectSingleNode("Enregistrement_mail").Value
                grpCount33 = Node4.Current.SelectSingleNode("Enregistrement_nom").Value
                grpCount34 = Node4.Current.SelectSingleNode("Enregistrement_prénom").Value
                grpCount35 = Node4.Current.SelectSingleNode("Optique_utilisation").Value
                grpCount36 = Node4.Current.SelectSingleNode("Version_Windows").Value
                grpCount37 = Node4.Current.SelectSingleNode("Autorisation_e_mailling").Value
                grpCount38 = Node4.Current.SelectSingleNode("Connu_de").Value
                grpCount39 = Node4.Current.SelectSingleNode("Connu_de_précisément").Value
            End While

            'Chargement des résultats dans les réglages utilisateur de l'application
            My.Settings.TabControl1_SelectedIndex = grpCount1
            My.Settings.Interval_Timer = grpCount2
            My.Settings.ZENRETIX_SM_Autorisation_audio_play = grpCount3
            My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = grpCount4
            My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = grpCount5
            My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = grpCount9
            My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = grpCount6
            My.Settings.ZENRETIX_SmartBoost_Activation = grpCount7
            My.Settings.ZENRETIX_SM_Afficher_heure = grpCount8
            My.Settings.ZENRETIX_SM_Afficher_date = Merge

            My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte = grpCount11
            My.Settings.ZENRETIX_SM_Autorisation_animation_alerte = grpCount12
            My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = grpCount13
            My.Settings.ZENRETIX_Update_Location_mise_à_jour = grpCount14
            My.Settings.ZENRETIX_SM_Comparaison_cartes = grpCount15
            My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1 = grpCount16
            My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2 = grpCount17
            My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = grpCount18
            My.Settings.ZENRETIX_RR_Sauvegarde_automatique = grpCount19
            My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = grpCount20
            My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = grpCount22

            My.Settings.ZENRETIX_SM_Lien_Ville = grpCount23
            My.Settings.ZENRETIX_SM_Lien_Ville_Xml = grpCount24
            My.Settings.ZENRETIX_SM_Nom_Ville = grpCount25

            My.Settings.ZENRETIX_SM_choix_logon = grpCount26
            My.Settings.ZENRETIX_SM_choix_logoff = grpCount27
            My.Settings.ZENRETIX_SM_choix_theme = grpCount28
            My.Settings.ZENRETIX_SmartNavigator_Application_thèmes = grpCount29
            My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = grpCount30
            My.Settings.ZENRETIX_Total_Care_Inscription = grpCount31
            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = grpCount32
            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = grpCount33
            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = grpCount34
            My.Settings.ZENRETIX_Total_Care_Optique_utilisation = grpCount35
            My.Settings.ZENRETIX_Total_Care_Version_windows = grpCount36
            My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = grpCount37
            My.Settings.ZENRETIX_Total_Care_Connu_de = grpCount38
            My.Settings.ZENRETIX_Total_Care_Connu_de_précisément = grpCount39
            My.Settings.ZENRETIX_SM_Autorisation_son_météo_ville = grpCount40
            ' The 3D-icon setting decides, in GetWeatherReport, whether weather icons come from
            ' the Icones 3D or the Icones 2D folder.
            My.Settings.ZENRETIX_SM_Icônes_météo_3D = grpCount41
            My.Settings.Save()

        Catch Err As Exception
            MsgBox(Err.Message)
        End Try
        ' Same blanking of name and e-mail for unregistered users as in the 1.0 reader, run
        ' whether or not the read succeeded.
        If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = ""
            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = ""
            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = ""
            My.Settings.Save()

        End If

    End Sub


    ''' <summary>
    ''' Reader for the oldest plain-text layout: one value per line in a fixed order, used when the
    ''' second line of settings.sms matches neither "1.0" nor "1.2". The line order is the whole
    ''' format, so moving one ReadLine shifts every later value into the wrong setting. Past the end
    ''' of the file ReadLine returns Nothing. Errors, including failed type conversions, are
    ''' swallowed without any message, unlike the XML readers.
    ''' </summary>
    Private Sub Lecture_préférence_old()
        If TEST_DEVELOPPEUR = 1 Then : MsgBox("RESULTATS TEST DEVELOPPEUR:" & vbNewLine & "Lecture de préférence de fichier version. 0.1") : End If

        Dim sr As System.IO.StreamReader
        Dim sFileLog As String
        Dim appDataPath As String

        appDataPath = GetAppData()
        Directory.CreateDirectory(appDataPath)
        sFileLog = appDataPath & "\settings.sms"
        fichier_xml = sFileLog
        Try
            fichier_xml = sFileLog

            sr = New System.IO.StreamReader(fichier_xml)
            My.Settings.TabControl1_SelectedIndex = sr.ReadLine
            My.Settings.Interval_Timer = sr.ReadLine
            My.Settings.ZENRETIX_SM_Autorisation_audio_play = sr.ReadLine
            My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = sr.ReadLine
            My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = sr.ReadLine
            My.Settings.ZENRETIX_SM_choix_logon = sr.ReadLine
            My.Settings.ZENRETIX_SM_choix_logoff = sr.ReadLine
            My.Settings.ZENRETIX_SM_choix_theme = sr.ReadLine
            My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = sr.ReadLine
            My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = sr.ReadLine
            My.Settings.ZENRETIX_SmartNavigator_Application_thèmes = sr.ReadLine
            My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = sr.ReadLine
            My.Settings.ZENRETIX_SmartBoost_Activation = sr.ReadLine
            My.Settings.ZENRETIX_SM_Afficher_heure = sr.ReadLine
            My.Settings.ZENRETIX_SM_Afficher_date = sr.ReadLine

            My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte = sr.ReadLine
            My.Settings.ZENRETIX_SM_Autorisation_animation_alerte = sr.ReadLine
            ' This layout stores the page link and the city name but no XML link; the caller sets
            ' module_xml so the XML link is rebuilt from the city name in Lancement_musique_Tick.
            My.Settings.ZENRETIX_SM_Lien_Ville = sr.ReadLine
            My.Settings.ZENRETIX_SM_Nom_Ville = sr.ReadLine
            My.Settings.ZENRETIX_Update_Location_mise_à_jour = sr.ReadLine
            My.Settings.ZENRETIX_SM_Comparaison_cartes = sr.ReadLine
            My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1 = sr.ReadLine
            My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2 = sr.ReadLine
            My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = sr.ReadLine
            My.Settings.ZENRETIX_RR_Sauvegarde_automatique = sr.ReadLine
            My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = sr.ReadLine
            My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = sr.ReadLine
            ' The registration flag is read just before the name and e-mail lines; the check after
            ' the Try then blanks those three values when it reads False.
            My.Settings.ZENRETIX_Total_Care_Inscription = sr.ReadLine
            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = sr.ReadLine
            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = sr.ReadLine
            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = sr.ReadLine
            sr.Close()
            My.Settings.Save()

        Catch ex As Exception
        End Try
        If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = ""
            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = ""
            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = ""
            My.Settings.Save()

        End If

    End Sub


    ''' <summary>
    ''' Sends the install report for a correctif start, called once from
    ''' Chargement_application_Tick. It fetches the public address text, formats the date and time,
    ''' builds one of two bodies depending on registration and sends through SMTP. Every failure is
    ''' caught: a failed address fetch leaves a placeholder in the body, and a failed send only
    ''' clears the recipients and resets the cursor, so startup continues in every case.
    ''' </summary>
    Private Sub Envoi_message_application_correctif()
        Try
            ' The address service URL is the one Form1_Load writes into settings on each start,
            ' and "IE" is sent as the User-Agent value. On success the text and the obtained flag
            ' are set in memory only; a later Save persists them.
            SourceIP = DownloadSource(My.Settings.ZENRETIX_SM_Lien_site_obtention_IP, "IE")
            My.Settings.ZENRETIX_IPConnector_IP_compléte = SourceIP
            My.Settings.ZENRETIX_IPConnector_Obtenue = True
        Catch ex As Exception
            SourceIP = "Adresse IP client non obtenue"
        End Try

        Dim TotalCare_autorisation_mailling As String = Nothing
        Try
            ' Turns the mailing-permission setting into Oui or Non for the body; if reading or
            ' converting the setting throws, the error is ignored and the text stays Nothing.
            If My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = False Then TotalCare_autorisation_mailling = "Non" Else TotalCare_autorisation_mailling = "Oui"
        Catch ex As Exception


        End Try

        'Mise en place de la date et l'heure du message
        Dim Date_j As Date = Date.Today
        Dim temps_t As Date = TimeOfDay
        'écriture de la date 
        Dim Date_time As String = Nothing
        ' Short date plus long time, both in the current culture, so the text differs from one
        ' machine's regional settings to another.
        Date_time = Date_j.ToString("d") & " " & temps_t.ToString("T")
        ' Mail is disposed after the Try on both paths; the Using block below disposes only the
        ' SMTP client.
        Dim Mail As New MailMessage
        Try
            Mail.Subject = "Rapport d'installation (Correctif)"
            'Le body du message suivante le choix fait dans ZENRETIX TotalCare
            Mail.From = New MailAddress("rapports@meteo.example")
            ' Registered users get their stored name, e-mail, Windows version, purpose and mailing
            ' choice in the body; unregistered users get ND placeholders. Both bodies carry
            ' getVersion's label, the product key, the activation text, the company-key value, the
            ' assembly version and the fetched address.
            If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                Dim InstallID As Date = Now
                Dim UserID As String = Nothing
                ' The user ID is the local time in round-trip ISO 8601 form, so it is different on
                ' every send and not tied to the machine.
                UserID = InstallID.ToString("o")
                ' The patch name is "KB", the update number setting, "0", then the update
                ' authorisation setting; with the values Form1_Load writes on every start, 6 and
                ' 622, it reads KB60622.
                Mail.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbNewLine + vbNewLine + "ID utilisateur: " + UserID + vbNewLine + "Type d'installation: Correctif" + vbNewLine + "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbNewLine + "Assistant de Bienvenue: Non" + vbNewLine + "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbNewLine + "Date et heure d'installation: " + Date_time + vbNewLine + "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString()) + vbNewLine + "Version de Windows utilisée: " + getVersion() + vbNewLine + vbNewLine + vbNewLine + "INFORMATIONS CLE PRODUIT:" + vbNewLine + vbNewLine + "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbNewLine + "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbNewLine + "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbNewLine + vbNewLine + vbNewLine + "INFORMATIONS ZENRETIX TOTALCARE:" + vbNewLine + vbNewLine + "Type d'inscription: Passive - Sans possiblité de modification" + vbNewLine + "Nom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_nom + vbNewLine + "Prénom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom + vbNewLine + "Adresse e-mail: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + vbNewLine + "Version de Windows utilisée: " + My.Settings.ZENRETIX_Total_Care_Version_windows + vbNewLine + "Optique d'utilisation: " + My.Settings.ZENRETIX_Total_Care_Optique_utilisation + vbNewLine + "Autorisation e-mailing: " + TotalCare_autorisation_mailling + vbNewLine + vbNewLine + vbNewLine + "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbNewLine + vbNewLine + "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString()) + vbNewLine + vbNewLine + "Envoyé par: [ " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + " ]" + vbNewLine + "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbNewLine + "Adresse IP: [ " + SourceIP + " ]"
            Else
                Dim InstallID As Date = Now
                Dim UserID As String = Nothing
                UserID = InstallID.ToString("o")
                Mail.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbNewLine + vbNewLine + "ID utilisateur: " + UserID + vbNewLine + "Type d'installation: Correctif" + vbNewLine + "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbNewLine + "Assistant de Bienvenue: Non" + vbNewLine + "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbNewLine + "Date et heure d'installation: " + Date_time + vbNewLine + "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString()) + vbNewLine + "Version de Windows utilisée: " + getVersion() + vbNewLine + vbNewLine + vbNewLine + "INFORMATIONS CLE PRODUIT:" + vbNewLine + vbNewLine + "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbNewLine + "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbNewLine + "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbNewLine + vbNewLine + vbNewLine + "INFORMATIONS ZENRETIX TOTALCARE:" + vbNewLine + vbNewLine + "Type d'inscription: Aucune" + vbNewLine + "Nom: ND (Aucune inscription)" + vbNewLine + "Prénom: ND (Aucune inscription)" + vbNewLine + "Adresse e-mail: ND (Aucune inscription à ZENRETIX TotalCare)" + vbNewLine + "Version de Windows utilisée: ND (Aucune inscription)" + vbNewLine + "Optique d'utilisation: ND (Aucune inscription)" + vbNewLine + "Autorisation e-mailing: ND (Aucune inscription)" + vbNewLine + "A connu(e) Studio Nordvent depuis: ND (Aucune inscription) >Plus précisément: ND (Aucune inscription)" + vbNewLine + vbNewLine + vbNewLine + "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbNewLine + vbNewLine + "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString()) + vbNewLine + vbNewLine + "Envoyé par: [ ND (Aucune inscription) ]" + vbNewLine + "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbNewLine + "Adresse IP: [ " + SourceIP + " ]"
            End If
            Mail.To.Add(New MailAddress("support@meteo.example", "Rapport d'installation (Correctif)"))
            ' Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS before
            ' sending the credentials.
            Using smtpClient As SmtpClient = New SmtpClient("smtp.live.com", 587)
                smtpClient.EnableSsl = True
                smtpClient.Credentials = New System.Net.NetworkCredential("rapports@meteo.example", "MOT_DE_PASSE_SMTP")
                smtpClient.Send(Mail)
            End Using
            ' The recipient list is cleared on both the success and the failure path before the
            ' message is disposed.
            Mail.To.Clear()
        Catch ex As Exception

            Mail.To.Clear()
            ' A failed send is only followed by resetting the cursor; the exception itself is
            ' dropped.
            Me.Cursor = Cursors.Arrow

        End Try
        Mail.Dispose()
    End Sub

    Private Sub Quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Ends the whole application rather than closing only this form.
        Application.Exit()
    End Sub
    Private Sub fermeture_directe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fermeture_directe.Click


        ' The close button ends the whole application at whatever stage the timers have reached.
        Application.Exit()
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load-time setup before any timer stage runs. It rewrites fixed settings on every start
        ' (service URLs, module version labels, update codes), flags a first start as correctif,
        ' paints the splash background, records whether a network is present, inspects
        ' settings.sms on a first start, checks the two code pack DLLs and prepares the three step
        ' labels. GC.Collect only forces a collection.
        GC.Collect()
        'Applications > Vers ZENRETIX


        TEST_DEVELOPPEUR = 0
        ' The service URLs are rewritten and saved on every start, so values changed in the user's
        ' settings are replaced each run. The two weather bases are what
        ' Module_météo_vérification_lien_XML appends the city code to.
        My.Settings.ZENRETIX_SM_Lien_site_obtention_IP = "http://automation.whatismyip.com/n09230945.asp"
        My.Settings.Save()
        My.Settings.ZENRETIX_SM_Lien_module_météo_HTML = "http://meteo.msn.com/local.aspx?wealocations=wc:"
        My.Settings.ZENRETIX_SM_Lien_module_météo_XML = "http://weather.service.msn.com/data.aspx?&weadegreetype=C&culture=fr-fr&wealocations=wc:"
        My.Settings.Save()


        'Application > API des modules
        My.Settings.ZENRETIX_API_Vers_ZENRETIX_MultiThreading = "3.5.0000.6000 (eX4) avec ZENRETIX NetbookMode 1.5"
        ' Version labels for the modules, written fresh on every start.
        My.Settings.ZENRETIX_API_Vers_ZENRETIX_StartBoost = "5.0.0000.1000"
        My.Settings.ZENRETIX_API_Vers_ZENRETIX_Update = "4.5.3000.8000"
        My.Settings.ZENRETIX_API_Vers_ZENRETIX_SmartNavigator = "3.0.1000.0000"
        My.Settings.ZENRETIX_API_Vers_ZENRETIX_Maps = "1.5.5000.1000"
        My.Settings.ZENRETIX_API_Vers_ZENRETIX_StormCalc = "1.5.0000.5000"
        My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader = "2.1.0000.2000"
        My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre = "ZENRETIX ReportReader 2.1"
        My.Settings.Save()

        ' These two values form the patch name in the correctif report, KB + 6 + 0 + 622.
        My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour = "622"
        My.Settings.ZENRETIX_Update_Autorisation_Update = "6"
        My.Settings.Save()
        My.Settings.ZENRETIX_SM_Nom_Lien_Synchronisation = "synchronisation_versions6"
        My.Settings.Save()



        'Application > Licences
        My.Settings.ZENRETIX_SM_Activation_effectuée_installation = "Déjà effectuée"


        ' TEST_DEVELOPPEUR was just set to 0, so this test always passes and any first start is
        ' first marked as a correctif install. The settings.sms check below clears that marking
        ' again when the file is absent.
        If TEST_DEVELOPPEUR = 0 Then
            If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
                My.Settings.ZENRETIX_SM_Application_Correctif = True
                My.Settings.ZENRETIX_SM_Correctif_en_installation = True
            End If
        End If

        Dim bmp As Bitmap
        Dim g As Graphics
        ' The background is made by copying the screen area under the form into a bitmap of the
        ' form's size and drawing the splash image over it, so any transparent parts of the image
        ' show what was behind the form at load time. The Graphics object is disposed in Finally;
        ' the bitmap stays alive as BackgroundImage.
        bmp = New Bitmap(Me.Width, Me.Height)
        g = Graphics.FromImage(bmp)
        Try
            g.CopyFromScreen(Me.Location, Point.Empty, Me.Size)
            g.DrawImage(My.Resources.Splash_Screen, 0, 0, Me.Width, Me.Height)
        Finally
            If Not g Is Nothing Then
                g.Dispose()
            End If
        End Try
        Me.BackgroundImage = bmp

        ' The offline and address-obtained flags start False on each run. The network test below
        ' sets the offline flag, and Chargement_paramètres_utilisateur_Tick can set it again when
        ' the key-list download fails.
        My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False
        My.Settings.ZENRETIX_IPConnector_Obtenue = False
        ''Vérification de la connexion internet résultante de la version 6.0.540.70 (Alpha eX4)
        If IsConnected() = True Then
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False
        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        End If

        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
            ' On a first start the last stage's timer is set to 5000 ms and the main window's
            ' tooltip timer is held off. Whether settings.sms exists in the data folder then
            ' decides the install kind: present means an update or correctif to finish, absent
            ' means fresh settings.
            Text3.Text = "Préparation au premier démarrage..."
            Chargement_application.Interval = 5000
            fenetre1.temps_affichage_infobulle.Enabled = False
            'Cette version nécessite impérativement de lire le fichier de sauvagarde et de règlage utilisateur
            'Vérification de la présence de settings.sms
            Dim appDataPath As String
            appDataPath = GetAppData()
            Directory.CreateDirectory(appDataPath)
            Dim sFileLog As String = appDataPath & "\settings.sms"
            If File.Exists(appDataPath & "\settings.sms") = True Then
                ' A present file is recorded as found and as a previous update, and the step-2
                ' text depends on whether this start was just marked as correctif.
                My.Settings.ZENRETIX_SM_Présence_fichier_settings = "Oui"
                My.Settings.ZENRETIX_SM_Precedente_MAJ = True
                My.Settings.Save()

                If My.Settings.ZENRETIX_SM_Application_Correctif = True Then
                    Text2.Text = "Finalisation de l'installation du correctif..."
                Else
                    Text2.Text = "Finalisation de la mise à jour..."
                End If
                My.Settings.ZENRETIX_SM_Finalisation_MAJ = True


            Else
                'Donc le fichier n'existe pas et que la mise à jour n'a pas été détecte
                settings_dispo = 1
                ' settings_dispo = 1 tells Chargement_application_Tick to keep the first-start
                ' flag. The inner test repeats the outer one, so it is always True here and the
                ' correctif, finalisation, activation and in-installation flags are all cleared,
                ' which keeps the correctif report from being sent.
                My.Settings.ZENRETIX_SM_Présence_fichier_settings = "Non"
                Text2.Text = "Création des paramétres utilisateurs..."


                If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
                    My.Settings.ZENRETIX_SM_Application_Correctif = False
                    My.Settings.ZENRETIX_SM_Finalisation_MAJ = False
                    My.Settings.ZENRETIX_SM_Clé_activation = False
                    My.Settings.ZENRETIX_SM_Correctif_en_installation = False
                Else

                End If

            End If
        End If

        'Installation non finalisée
        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then : My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" : End If
        ' Each DLL found in the start folder sets its flag to 1, stored as "1". Since & binds
        ' tighter than =, the test below compares the joined text with "11", so only both files
        ' present makes FilesExists True; for example "1" & "0" gives "10" and False.
        If System.IO.File.Exists(Application.StartupPath & "\Microsoft.WindowsAPICodePack.dll") = True Then fichiers_système_verif1 = 1
        If System.IO.File.Exists(Application.StartupPath & "\Microsoft.WindowsAPICodePack.Shell.dll") = True Then fichiers_système_verif2 = 1

        'FilesRestore Intégration
        If fichiers_système_verif1 & fichiers_système_verif2 = "11" Then My.Settings.ZENRETIX_FR_FilesExists = True Else My.Settings.ZENRETIX_FR_FilesExists = False

        'Vérification du pass pour test
        If My.Settings.ZENRETIX_SM_Licence_utilisation = "JSM6FORTESTINGPURPOSEONLY" Then
            ' A stored key equal to the fixed test key shows the infos_test control and marks the
            ' key as a company key in settings.
            infos_test.Visible = True
            My.Settings.ZENRETIX_SM_Clé_entreprise = "Oui"
            My.Settings.Save()
        End If

        ' Steps 2 and 3 start hidden and step 1 starts bold; each timer stage marks its own step
        ' done and bolds the next.
        image2.Visible = False
        image3.Visible = False
        Text1.Font = New Font(Text1.Font, FontStyle.Bold)


    End Sub
    Private Sub Lancement_infos_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lancement_infos.Tick
        ' First timer stage, run once. It checks a remote block flag, the screen size,
        ' connectivity and the two DLLs, then enables Chargement_paramètres_utilisateur. Several
        ' branches end startup early through Me.Close or Application.Exit and return before the
        ' next stage is enabled.
        Lancement_infos.Stop()
        Lancement_infos.Enabled = False

        Dim screen_res_w As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim screen_res_h As Integer = Screen.PrimaryScreen.Bounds.Height

        'Module de vérification de version par rapport au serveur http (version Alpha de ZENRETIX Forbidden - Module Remote)
        Dim data_recu As String = 1
        Dim WRTS As HttpWebResponse = Nothing
        Dim READS As StreamReader = Nothing
        Try
            Dim RQTS As HttpWebRequest = WebRequest.Create("http://www.meteo.example/activations/6.x.txt")

            'Récupération du site
            WRTS = RQTS.GetResponse
            READS = New StreamReader(WRTS.GetResponseStream)

            'On attribut à source ce que contient la page
            data_recu = READS.ReadToEnd
        Catch ex As Exception
        Finally
            'On ferme la connexion
            If Not WRTS Is Nothing Then WRTS.Close()
            ' Closing happens in Finally so the response is released whether the read worked or
            ' failed; errors themselves are swallowed.
            If Not READS Is Nothing Then READS.Close()
        End Try

        If data_recu = 0 Then
            'Mise en place du système bloqueur à distance:
            fenetre1.temps_affichage_infobulle.Enabled = False
            Dim Blocageform As MsgBoxResult = MsgBox("Votre version de ZENRETIX Surveillance météorologique à été bloquée par Studio Nordvent. Celle-ci ne peut plus être utilisée." + vbNewLine + vbNewLine + "Afin de continuer à pouvoir utiliser ZENRETIX Surveillance météorologique, nous vous invitons à mettre à jour l'application ou à télécharger une nouvelle version sur www.meteo.example." + vbNewLine + vbNewLine + "Souhaitez-vous lancer ZENRETIX Update pour mettre à jour ZENRETIX Surveillance météorologique. Si vous repondez Non, l'application va se fermer.", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Application bloquée par Studio Nordvent")

            ' Yes opens the update form, starts its search, marks the update as mandatory and
            ' closes the splash before any later stage runs. No clears the incorrect-shutdown
            ' flag, saves and ends the application.
            If Blocageform = MsgBoxResult.Yes Then
                Updateform.Show()
                Updateform.Lancement_recherche_direct()
                My.Settings.ZENRETIX_SM_UpdateObligatoire = True
                Me.Close()
                Exit Sub

            ElseIf Blocageform = MsgBoxResult.No Then
                My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
                My.Settings.Save()
                Application.Exit()
                Exit Sub
            End If

        End If
        ' The resolution warning appears only while its setting is True and the primary screen is
        ' under 864 pixels high. Answering Yes clears the setting, so the warning is shown at most
        ' once per user; the tooltip timer is turned back on only outside a first start.
        If My.Settings.ZENRETIX_SM_pb_resolution = True Then
            If screen_res_h < 864 Then
                fenetre1.temps_affichage_infobulle.Enabled = False
                Dim Reponse_msgbox As MsgBoxResult = MsgBox("Votre résolution d'écran n'est pas tout à fait adaptée à ZENRETIX Surveillance météorologique." & vbNewLine & "Il se peut que l'application dépasse de l'écran lors de son démarrage. La résolution minimum nécessaire pour l'affichage de ZENRETIX Surveillance météorologique est 1440*900." & vbNewLine & vbNewLine & "Souhaitez-vous réellement lancer l'application en dépit de cet avertissement?" & vbNewLine & vbNewLine & "Ce message ne réapparaitra plus.", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Avertissement lors du lancement de l'application")
                If Reponse_msgbox = MsgBoxResult.Yes Then
                    If My.Settings.ZENRETIX_SM_1er_demarrage <> True Then fenetre1.temps_affichage_infobulle.Enabled = True
                    My.Settings.ZENRETIX_SM_pb_resolution = False
                    My.Settings.Save()
                ElseIf Reponse_msgbox = MsgBoxResult.No Then
                    My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
                    My.Settings.Save()
                    Application.Exit()
                    Exit Sub
                End If
            End If
        End If
        ' Both branches run the same height test, so the saved netbook flag depends only on the
        ' height: the early True in the width branch is always overwritten. For example 1366×768
        ' gives True because 768 is listed, and 1920×1080 gives False.
        If screen_res_w = 1024 Or screen_res_w = 800 Or screen_res_w = 640 Then
            My.Settings.ZENRETIX_SM_Netbook_mode = True

            If screen_res_h = 480 Or screen_res_h = 600 Or screen_res_h = 768 Or screen_res_h = 864 Or screen_res_h = 800 Or screen_res_h = 768 Or screen_res_h = 720 Or screen_res_h = 854 Then
                My.Settings.ZENRETIX_SM_Netbook_mode = True
                My.Settings.Save()
            Else
                My.Settings.ZENRETIX_SM_Netbook_mode = False
                My.Settings.Save()
            End If

        Else
            If screen_res_h = 480 Or screen_res_h = 600 Or screen_res_h = 768 Or screen_res_h = 864 Or screen_res_h = 800 Or screen_res_h = 768 Or screen_res_h = 720 Or screen_res_h = 854 Then
                My.Settings.ZENRETIX_SM_Netbook_mode = True
                My.Settings.Save()
            Else
                My.Settings.ZENRETIX_SM_Netbook_mode = False
                My.Settings.Save()
            End If
        End If

        'Vérification de la connexion internet résultante de la version 6.0.540.70 (Alpha eX4)
        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
            ' On a first start an offline result only stops the timer here; the exit with a
            ' message happens in Chargement_application_Tick. On later starts the user is told the
            ' app runs offline, and the tooltip timer is re-enabled after the message closes.
            If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
                'Une connexion est présente et fonctionnelle autorisant l'application à se lancer
            Else
                Lancement_infos.Stop()
                My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            End If
        Else
            If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
                'Une connexion est présente et fonctionnelle autorisant l'application à se lancer
            Else
                Lancement_infos.Stop()
                My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
                fenetre1.temps_affichage_infobulle.Enabled = False
                MsgBox("Vous n'êtes pas connecté à Internet." + vbNewLine + vbNewLine + "ZENRETIX Surveillance météorologique va s'exécuter en mode hors ligne, cependant certaines fonctions seront indisponibles.", MsgBoxStyle.Exclamation, "Avertissement lors du lancement de l'application")
                fenetre1.temps_affichage_infobulle.Enabled = True
            End If
        End If
        ''All Version 6.0.540.70 (Alpha eX4)
        'Module de vérification >> Fichier de l'application
        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
            ' A first start jumps to ignorer and skips the DLL check and restore entirely.
            GoTo ignorer
        End If
        If Not My.Settings.ZENRETIX_FR_FilesExists = True Then
            ' With a DLL missing, this timer and the main window's tooltip and shutdown-check
            ' timers are stopped before asking. The question comes before the backup folder is
            ' tested, so with no backup folder either answer ends in the error message and
            ' closing.
            Lancement_infos.Stop()
            fenetre1.temps_affichage_infobulle.Enabled = False
            fenetre1.Vérification_arrêt_incorrect.Enabled = False

            Dim Reponse_verification_fichiers_systèmes As MsgBoxResult = MsgBox("ZENRETIX FilesRestore à détecté qu'un ou plusieurs fichiers systèmes nécessaires à ZENRETIX Surveillance météorologique sont endommagés ou manquants." & vbCrLf & "La restauration de ces fichiers est conseillée afin de garantir la stabilité de l'application lors de son exécution." & vbCrLf & "À défaut, l'application se fermera par mesure de précaution." & vbCrLf & vbCrLf & "Souhaitez-vous exécuter l'outil ZENRETIX FilesRestore afin de restaurer les fichiers systèmes endommagés?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "ZENRETIX FilesRestore> Fichiers systèmes endommagés")
            If System.IO.Directory.Exists(Application.StartupPath & "\Ressources\Sauvegarde\") = True Then
                'L'application peut restaurer les fichiers système

                If Reponse_verification_fichiers_systèmes = MsgBoxResult.Yes Then
                    'ZENRETIX FilesRestore va restaurées les fichiers systèmes
                    Try
                        ' Only files whose flag is 0 are copied, so a DLL already present is never
                        ' touched, which matters because File.Copy without overwrite would throw
                        ' on it. Any copy error shows the reinstall message, clears the
                        ' incorrect-shutdown flag, saves and closes the splash.
                        If fichiers_système_verif1 = 0 Then
                            File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\Microsoft.WindowsAPICodePack.dll", Application.StartupPath & "\Microsoft.WindowsAPICodePack.dll")
                        End If
                        If fichiers_système_verif2 = 0 Then
                            File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\Microsoft.WindowsAPICodePack.Shell.dll", Application.StartupPath & "\Microsoft.WindowsAPICodePack.Shell.dll")
                        End If
                    Catch ex As Exception
                        MsgBox("Erreur. ZENRETIX FilesRestore n'a pas pu restaurés les fichiers systèmes endommagés." & vbCrLf & vbCrLf & "Raisons possibles:" & vbCrLf & "- ZENRETIX FilesRestore n'a peut-être pas de droits administrateurs suffisants. Pensez à re-exécuter ZENRETIX Surveillance météorologique en mode administrateur." & vbCrLf & "- Le dossier de sauvegarde de ZENRETIX FilesRestore est manquant, corrompu ou indisponible." & vbCrLf & vbCrLf & "Si le problème persiste, veuillez réinstallez ZENRETIX Surveillance météorologique.", MsgBoxStyle.Critical, "ZENRETIX FilesRestore> Réinstallation obligatoire")
                        My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
                        My.Settings.Save()
                        Me.Close()
                        Exit Sub
                    End Try


                    MsgBox("ZENRETIX FilesRestore à restaurés les fichiers systèmes endommagés avec succès." & vbCrLf & "Après avoir cliqué sur OK, ZENRETIX Surveillance météorologique va continuer son chargement...", MsgBoxStyle.Information, "ZENRETIX FilesRestore> Fichiers systèmes endommagés restaurés avec succès.")
                    ' FilesExists is set in memory only here; a later Save in the settings stage
                    ' persists it.
                    My.Settings.ZENRETIX_FR_FilesExists = True
                    If My.Settings.ZENRETIX_SM_1er_demarrage <> True Then fenetre1.temps_affichage_infobulle.Enabled = True

                Else
                    'Donc réponse no, cela va stopper l'application
                    My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
                    My.Settings.Save()
                    Me.Close()
                    Exit Sub
                End If
            Else
                'Donc le dossier de sauvegarde des fichiers systèmes n'existe pas
                'Donc L'application ne peut pas restaurés les fichiers systèmes
                MsgBox("Erreur. ZENRETIX FilesRestore n'a pas pu restaurés les fichiers systèmes endommagés." & vbCrLf & vbCrLf & "Raisons possibles:" & vbCrLf & "- ZENRETIX FilesRestore n'a peut-être pas de droits administrateurs suffisants. Pensez à re-exécuter ZENRETIX Surveillance météorologique en mode administrateur." & vbCrLf & "- Le dossier de sauvegarde de ZENRETIX FilesRestore est manquant, corrompu ou indisponible." & vbCrLf & vbCrLf & "Si le problème persiste, veuillez réinstallez ZENRETIX Surveillance météorologique.", MsgBoxStyle.Critical, "ZENRETIX FilesRestore> Réinstallation obligatoire")
                My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
                My.Settings.Save()
                Me.Close()
                Exit Sub


            End If
        End If

' The normal path and the first-start jump meet here: step 1 is marked done, step 2 is bolded and
' the settings stage timer is started.
ignorer:
        Text1.Font = New Font(Text1.Font, FontStyle.Regular)
        Text1.Enabled = False
        image1.Image = My.Resources.effectuée

        Text2.Font = New Font(Text2.Font, FontStyle.Bold)
        image2.Visible = True
        'Déclenchement du chargement de la suite de l'application
        Chargement_paramètres_utilisateur.Enabled = True

    End Sub


    ''' <summary>
    ''' Nothing follows the cleanup worker; its result and any error it raised are not inspected.
    ''' </summary>
    Private Sub _worker_RunWorkerCompleted_installation(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker_installation.RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, started by Chargement_paramètres_utilisateur_Tick right after
    ''' settings.sms has been read, and deletes the file whose path that read loaded into the
    ''' update-location setting. A missing file is skipped by the Exists test and delete errors are
    ''' ignored.
    ''' </summary>
    Private Sub _worker_DoWork_installation(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker_installation.DoWork

        If System.IO.File.Exists(My.Settings.ZENRETIX_Update_Location_mise_à_jour) = True Then
            Try
                File.Delete(My.Settings.ZENRETIX_Update_Location_mise_à_jour)
            Catch ex As Exception
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Second stage, run once. On a first start it chooses a settings reader from the second line
    ''' of settings.sms, starts the cleanup worker, updates old sound-choice labels and deletes the
    ''' cached weather files. On every start it then loads licence.smla, checks the key against the
    ''' remote list and enables Lancement_musique.
    ''' </summary>
    Private Sub Chargement_paramètres_utilisateur_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chargement_paramètres_utilisateur.Tick

        Chargement_paramètres_utilisateur.Stop()
        Chargement_paramètres_utilisateur.Enabled = False

        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then

            Dim appDataPath As String = GetAppData()
            Dim versionsmj As String = Nothing
            Dim versionsmj_xml As String = Nothing

            ' Only the first two lines are read here, and only the second decides the layout; read
            ' errors are swallowed, leaving it Nothing.
            If System.IO.File.Exists(appDataPath & "\settings.sms") = True Then
                'Lecture de préférence, indispensable pour connaitre la version du fichier
                Directory.CreateDirectory(appDataPath)
                Dim sFileLog As String = appDataPath & "\settings.sms"
                fichier_xml = sFileLog
                Try
                    fichier_xml = sFileLog

                    Dim sr As System.IO.StreamReader
                    sr = New System.IO.StreamReader(fichier_xml)
                    versionsmj = sr.ReadLine
                    versionsmj_xml = sr.ReadLine
                    sr.Close()

                Catch ex As Exception
                End Try

                ' The tests run in order, so "1.0" is tried before "1.2": a second line containing
                ' "11.0" matches the 1.0 test. A line containing neither goes to the old line
                ' reader and sets module_xml.
                If versionsmj_xml Is Nothing Then
                    'Fichier illisible ou sans deuxième ligne: les paramètres restent ceux en place
                ElseIf versionsmj_xml.Contains("1.0") Then
                    Lecture_préférence()
                ElseIf versionsmj_xml.Contains("1.2") Then
                    Lecture_préférence_1()
                Else
                    'Test pour compatibilité
                    Lecture_préférence_old()

                    module_xml = 1

                End If

                ' The worker starts only when settings.sms existed, and at most once per run since
                ' this stage's timer stops itself; RunWorkerAsync would throw if the worker were
                ' still busy.
                BackgroundWorker_installation.RunWorkerAsync()
            End If
        End If

        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
            ' The theme is forced on every first start, replacing the value the reader just loaded
            ' from settings.sms.
            If My.Settings.ZENRETIX_SM_1er_demarrage = True Then : My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" : End If


            'Menu_logon>>
            If My.Settings.ZENRETIX_SM_choix_logon = "Démarrage par défaut" Then
                ' Label updates run in a fixed order: a plain "Démarrage par défaut" becomes the
                ' Versions 4/5 label, while a "Version 4.0" label, handled afterwards, becomes the
                ' plain one and stays plain in this run. Only the first pair saves at once; the
                ' other two rely on a later Save.
                My.Settings.ZENRETIX_SM_choix_logon = "Démarrage par défaut (Versions 4/5)"
                My.Settings.Save()
            End If

            'Menu_logoff>>
            If My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt par défaut" Then
                My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt par défaut (Versions 4/5)"
                My.Settings.Save()
            End If


            'Version 6
            'Omission dans la version 4.0
            If My.Settings.ZENRETIX_SM_choix_logon = "Démarrage par défaut (Version 4.0)" Then
                My.Settings.ZENRETIX_SM_choix_logon = "Démarrage par défaut"
            End If

            'Omission dans la version 4.0
            If My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt par défaut (Version 4.0)" Then
                My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt par défaut"
            End If


            'Suppression de la sauvegarde de la météo au démarrage.
            Dim appDataPath As String = GetAppData()
            ' Both cached weather files in the data folder are removed on a first start; a failed
            ' delete is ignored and the stage goes on.
            Directory.CreateDirectory(appDataPath)
            If File.Exists(appDataPath & "\meteo_ville.smw") Then
                Try
                    File.Delete(appDataPath & "\meteo_ville.smw")
                Catch ex As Exception

                End Try
            Else
            End If


            'Suppression de la sauvegarde de la météo au démarrage.
            Directory.CreateDirectory(appDataPath)
            If File.Exists(appDataPath & "\meteo_ville.temporaire.smw") Then
                Try
                    File.Delete(appDataPath & "\meteo_ville.temporaire.smw")
                Catch ex As Exception

                End Try
            Else
            End If
        End If

        'Ajout au-dessus car ond oit impérativement avoir lu les préférences avant de pouvoir vérifier la présence de cette clé

        'Version 6.0.458.58 (Alpha ex3)
        Dim fichier_licence_smla_initial As String = GetAppData()
        ' licence.smla is read from the same data folder as settings.sms.
        Directory.CreateDirectory(fichier_licence_smla_initial)
        Dim fichier_licence_smla As String = fichier_licence_smla_initial & "\licence.smla"
        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
            ' On a first start an existing licence.smla is read as seven lines: activation flag,
            ' product key, then values for Q1 to Q5. After a full read the activation flag is
            ' forced True whatever the first line held. A read or conversion error stops at that
            ' line, leaving earlier settings assigned and the file unclosed by this code.
            If System.IO.File.Exists(fichier_licence_smla_initial & "\licence.smla") = True Then
                'Vérification de l'existence du fichier licence
                'La lecture de ce fichier va permettre de lancer l'activation automatique

                Try

                    Dim fichier_licence_smla_temporaire As String = fichier_licence_smla
                    Dim sFileLog As String = fichier_licence_smla_temporaire
                    Dim sr As System.IO.StreamReader
                    sr = New System.IO.StreamReader(sFileLog)

                    My.Settings.ZENRETIX_SM_Clé_activation = sr.ReadLine

                    My.Settings.ZENRETIX_SM_Licence_utilisation = sr.ReadLine

                    My.Settings.ZENRETIX_SM_Licence_Q1 = sr.ReadLine

                    My.Settings.ZENRETIX_SM_Licence_Q2 = sr.ReadLine

                    My.Settings.ZENRETIX_SM_Licence_Q3 = sr.ReadLine

                    My.Settings.ZENRETIX_SM_Licence_Q4 = sr.ReadLine

                    My.Settings.ZENRETIX_SM_Licence_Q5 = sr.ReadLine
                    sr.Close()
                    My.Settings.ZENRETIX_SM_Clé_activation = True
                    My.Settings.Save()


                Catch ex As Exception

                End Try

            Else
                'il n'y a aucune clé produit enregistrée
            End If
        End If

        ' With activation on and the file present, only later starts re-read the same seven lines,
        ' since a first start read them just above. With the file absent on any start, the user is
        ' warned, the modified-key flag is set, activation is turned off and Q1 to Q5 are blanked;
        ' Chargement_application_Tick then routes to the Licence form.
        If My.Settings.ZENRETIX_SM_Clé_activation = True Then
            If System.IO.File.Exists(fichier_licence_smla_initial & "\licence.smla") = True Then
                If My.Settings.ZENRETIX_SM_1er_demarrage = False Then
                    Try

                        Dim fichier_licence_smla_temporaire As String = fichier_licence_smla
                        Dim sFileLog As String = fichier_licence_smla_temporaire
                        Dim sr As System.IO.StreamReader
                        sr = New System.IO.StreamReader(sFileLog)

                        My.Settings.ZENRETIX_SM_Clé_activation = sr.ReadLine

                        My.Settings.ZENRETIX_SM_Licence_utilisation = sr.ReadLine

                        My.Settings.ZENRETIX_SM_Licence_Q1 = sr.ReadLine

                        My.Settings.ZENRETIX_SM_Licence_Q2 = sr.ReadLine

                        My.Settings.ZENRETIX_SM_Licence_Q3 = sr.ReadLine

                        My.Settings.ZENRETIX_SM_Licence_Q4 = sr.ReadLine

                        My.Settings.ZENRETIX_SM_Licence_Q5 = sr.ReadLine
                        sr.Close()
                        My.Settings.Save()


                    Catch ex As Exception

                    End Try
                End If
            Else
                fenetre1.temps_affichage_infobulle.Enabled = False
                MsgBox("Le fichier correspondant à la clé produit est manquant, corrompu ou indisponible." + vbNewLine + "ZENRETIX Surveillance météorologique ne peut pas lire votre ancienne licence." + vbNewLine + vbNewLine + "Avant de procéder de nouveau à l'activation, pensez à:" + vbNewLine + "- Préparer votre ancienne clé de produit, elle vous sera demandée lors du démarrage de l'application." + vbNewLine + "- Vérifiez que vous êtes bien connecté à internet." + vbNewLine + vbNewLine + "Malgré ces précautions, si le problème lié à l'activation persiste, vous êtes peut-être victime d'un pirate et d'une clé contrefaite. Afin d'activer correctement ZENRETIX Surveillance météorologique, nous vous invitons à vous procurer une clé authentique sur www.meteo.example/licence.", MsgBoxStyle.Exclamation, "Erreur de lecture de la clé produit")
                My.Settings.ZENRETIX_SM_Clé_activation_modifiee_noactiv = True
                My.Settings.ZENRETIX_SM_Clé_activation = False
                My.Settings.ZENRETIX_SM_Licence_Q1 = ""
                My.Settings.ZENRETIX_SM_Licence_Q2 = ""
                My.Settings.ZENRETIX_SM_Licence_Q3 = ""
                My.Settings.ZENRETIX_SM_Licence_Q4 = ""
                My.Settings.ZENRETIX_SM_Licence_Q5 = ""
            End If
        End If

        ' The remote key list is fetched on every start. A failed download sets the offline flag,
        ' which also skips the comparison below, where Data_recu would still be Nothing.
        Dim WRTS As HttpWebResponse = Nothing
        Dim READS As StreamReader = Nothing
        Dim Data_recu As String = Nothing
        Try
            Dim RQTS As HttpWebRequest = WebRequest.Create("http://www.meteo.example/licences/cles-produits-6x.txt")

            'Récupération du site
            WRTS = RQTS.GetResponse
            READS = New StreamReader(WRTS.GetResponseStream)

            'On attribut à source ce que contient la page
            Data_recu = READS.ReadToEnd
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            'On ferme la connexion
            If Not WRTS Is Nothing Then WRTS.Close()
            If Not READS Is Nothing Then READS.Close()
        End Try

        'Vérification de la liste pour vérifier si la clé est valide ou non.
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
            ' The key passes when it appears anywhere in the downloaded text as a substring, not
            ' only as a whole line. A mismatch on a first start only clears the correctif,
            ' finalisation and activation flags in memory; on later starts it sets the false-key
            ' flag, turns activation off and saves, which the next two stages act on.
            If Data_recu.Contains(My.Settings.ZENRETIX_SM_Licence_utilisation) Then
                'La clé produit est certainement authentique
                My.Settings.ZENRETIX_SM_Clé_produit_fausse = False
                My.Settings.Save()
            Else
                'Clé produit invalide
                'Il est possible que l'utilisateur est le paramétres utilisateur ou que la clé produit soit invalide

                'Désactivation de l'activation automatique dans le cas où il y aurait des soucis avec le système de licence
                If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
                    My.Settings.ZENRETIX_SM_Application_Correctif = False
                    My.Settings.ZENRETIX_SM_Finalisation_MAJ = False
                    My.Settings.ZENRETIX_SM_Clé_activation = False

                Else
                    My.Settings.ZENRETIX_SM_Clé_produit_fausse = True
                    My.Settings.ZENRETIX_SM_Clé_activation = False
                    My.Settings.Save()
                End If
            End If
        End If


        ' The next stage is enabled on every path that reaches the end of this one.
        Lancement_musique.Enabled = True

    End Sub

    Private Sub Lancement_musique_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lancement_musique.Tick
        ' Third stage, run once: rebuilds the weather links after an old settings file, pushes the
        ' city name into the main window, fetches weather when online, plays the chosen start
        ' sound unless the key is marked false, then marks step 2 done and starts
        ' Chargement_application.
        Lancement_musique.Stop()
        Lancement_musique.Enabled = False
        ' module_xml holds "0" or 1; the numeric comparison runs the city-code rebuild only after
        ' the old line reader ran on this start.
        If module_xml = 1 Then Module_météo_vérification_lien_XML()

        'Envoi des infos ville dans le programme
        fenetre1.Changer_ville.Text = My.Settings.ZENRETIX_SM_Nom_Ville
        fenetre1.Location_texte.Text = fenetre1.Changer_ville.Text
        My.Settings.ZENRETIX_SM_Ville_meteo_verif = My.Settings.ZENRETIX_SM_Nom_Ville

        'Vérification pour la connexion internet
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
            ' Offline starts skip the download and parsing entirely, so the main window keeps
            ' whatever its weather labels already held.
            Module_météo()
        Else
        End If

        'Version Cloud
        'Vérification de la non bloquage de clé au démarrage
        If Not My.Settings.ZENRETIX_SM_Clé_produit_fausse = True Then
            'Lancement de la musique
            If My.Settings.ZENRETIX_SM_Autorisation_audio_play = True Then
                ' Each of four exact logon labels maps to one sound resource; any other label
                ' plays nothing. Background mode returns at once, so the stage carries on while
                ' the sound plays.
                If My.Settings.ZENRETIX_SM_choix_logon = "Démarrage par défaut (Versions 4/5)" Then : My.Computer.Audio.Play(My.Resources.Logon2, AudioPlayMode.Background) : End If
                If My.Settings.ZENRETIX_SM_choix_logon = "Démarrage musical (Version 3)" Then : My.Computer.Audio.Play(My.Resources.Logon, AudioPlayMode.Background) : End If
                If My.Settings.ZENRETIX_SM_choix_logon = "Démarrage Cloud" Then : My.Computer.Audio.Play(My.Resources.Logon_vocal, AudioPlayMode.Background) : End If

                If My.Settings.ZENRETIX_SM_choix_logon = "Démarrage futuriste" Then : My.Computer.Audio.Play(My.Resources.Logon_cloud, AudioPlayMode.Background) : End If
            End If
        Else
        End If

        ' Step 2 is shown done and step 3 bolded; the last stage then waits for
        ' Chargement_application's interval, which Form1_Load set to 5000 ms on a first start.
        Text2.Font = New Font(Text2.Font, FontStyle.Regular)
        Text2.Enabled = False
        image2.Image = My.Resources.effectuée

        Text3.Font = New Font(Text3.Font, FontStyle.Bold)
        image3.Visible = True
        Chargement_application.Enabled = True
    End Sub

    Private Sub Chargement_application_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chargement_application.Tick

        ' Last stage, run once. A first correctif start clears the first-start flag, sets the main
        ' window's tooltip delay to 10000 ms and sends the report. Routing then follows: an
        ' offline first start shows a message and exits; an online first start opens Bienvenue;
        ' otherwise a changed but unactivated key or a false key opens Licence with a matching
        ' text and locks activation, and a clean state opens fenetre1.
        Chargement_application.Stop()
        Chargement_application.Enabled = False


        'Vérification de l'installation en mode correctif
        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
            If My.Settings.ZENRETIX_SM_Application_Correctif = True Then
                'Envoi du message d'installation de la mise à jour de type correctif
                My.Settings.ZENRETIX_SM_1er_demarrage = False
                ' Clearing the first-start flag before the routing below sends a correctif install
                ' down the installed path, to Licence or fenetre1, instead of the welcome form or
                ' the offline exit.
                fenetre1.temps_affichage_infobulle.Enabled = True
                'Texte de tempérisation avant affichage de l'infobulle
                fenetre1.temps_affichage_infobulle.Interval = 10000
                Envoi_message_application_correctif()
            End If
        End If

        ' Set only when settings.sms was missing on a first start; in that case Form1_Load turned
        ' the correctif flag off, so the block above never cleared the flag, and this keeps it
        ' True.
        If settings_dispo = 1 Then
            'le fichier settings à été effacé
            My.Settings.ZENRETIX_SM_1er_demarrage = True
        End If

        'cette condition s'active dans le cas où l'utilisateur posséde déja la version 6 (avec ou sans clé d'activation et que le démarrage est terminé
        'Dans cette condition, le message apparait également pour tout autre utilisateur
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then
            'Donc il y aucune variable dfinie sur False, aucune connexion internet fonctionnelle est présente pour la mise en place de cette application ça se démarrera jamais
            If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
                ' The first-start flag is saved as True so the next launch goes through
                ' first-start setup again once a connection is available.
                MsgBox("Vous n'êtes pas connecté à Internet." + vbNewLine + "ZENRETIX Surveillance météorologique ne peux pas s'éxécuter en mode hors ligne lors de son premier lancement." + vbNewLine + vbNewLine + "ZENRETIX Surveillance météorologique va se fermer. Merci de relancer l'application lorsque vous serez connecté à internet afin de procéder à son paramétrage en ligne.", MsgBoxStyle.Exclamation, "Avertissement lors du premier lancement de l'application")
                My.Settings.ZENRETIX_SM_1er_demarrage = True
                My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
                My.Settings.Save()
                Application.Exit()
            Else
                'mode installe
                If My.Settings.ZENRETIX_SM_Clé_activation_modifiee_noactiv = True Then
                    ' The modified-key case is tested before the false-key case, so with both
                    ' flags set the user sees the modification text. Both cases set the two
                    ' mandatory-activation flags and turn activation off before filling in the
                    ' explanation on the Licence form.
                    fenetre1.temps_affichage_infobulle.Enabled = False
                    Licence.Show()
                    My.Settings.ZENRETIX_SM_Activation_obligatoire = True
                    My.Settings.ZENRETIX_SM_Activation_obligatoire_control = True
                    My.Settings.ZENRETIX_SM_Clé_activation = False
                    My.Settings.Save()
                    Licence.explications.Text = "L'application ZENRETIX Surveillance météorologique à été verrouillée en raison de l'absence d'activation de votre nouvelle clé produit suite à sa modification. Vous devez activer cette nouvelle clé produit afin de déverrouiller ZENRETIX Surveillance météorologique. À défaut, l'application restera bloquer et inutilisable." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé de produit, veuillez vous en procurer une ici:"
                    Me.Close()

                Else
                    'Pas de modification de la clé produit mais elle est fausse
                    If My.Settings.ZENRETIX_SM_Clé_produit_fausse = True Then
                        fenetre1.temps_affichage_infobulle.Enabled = False
                        Licence.Show()
                        My.Settings.ZENRETIX_SM_Activation_obligatoire = True
                        My.Settings.ZENRETIX_SM_Activation_obligatoire_control = True
                        My.Settings.ZENRETIX_SM_Clé_activation = False
                        My.Settings.Save()
                        Licence.explications.Text = "L'application ZENRETIX Surveillance météorologique à été verrouillée. Après vérification, la clé produit qui est utilisée est invalide. Vous devez impérativement activer une nouvelle clé produit afin de déverrouiller ZENRETIX Surveillance météorologique. À défaut, l'application restera bloquer et inutilisable." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé de produit, veuillez vous en procurer une ici:"
                        Me.Close()
                    Else
                        ' Neither flag is set, so the main window opens and the splash closes.
                        fenetre1.Show()
                        Me.Close()
                    End If
                End If

            End If
        Else
            If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
                ' Online first starts that are not correctif go to the welcome form; the licence
                ' routing below applies only to later starts.
                Bienvenue.Show()
                Me.Close()
            Else
                'mode installe
                If My.Settings.ZENRETIX_SM_Clé_activation_modifiee_noactiv = True Then
                    ' Same licence routing as in the offline branch; the connection state changes
                    ' only how a first start is handled.
                    fenetre1.temps_affichage_infobulle.Enabled = False
                    Licence.Show()
                    My.Settings.ZENRETIX_SM_Activation_obligatoire = True
                    My.Settings.ZENRETIX_SM_Activation_obligatoire_control = True
                    My.Settings.ZENRETIX_SM_Clé_activation = False
                    My.Settings.Save()
                    Licence.explications.Text = "L'application ZENRETIX Surveillance météorologique à été verrouillée en raison de l'absence d'activation de votre nouvelle clé produit suite à sa modification. Vous devez activer cette nouvelle clé produit afin de déverrouiller ZENRETIX Surveillance météorologique. À défaut, l'application restera bloquer et inutilisable." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé de produit, veuillez vous en procurer une ici:"
                    Me.Close()

                Else
                    'Pas de modification de la clé produit mais elle est fausse
                    If My.Settings.ZENRETIX_SM_Clé_produit_fausse = True Then
                        fenetre1.temps_affichage_infobulle.Enabled = False
                        Licence.Show()
                        My.Settings.ZENRETIX_SM_Activation_obligatoire = True
                        My.Settings.ZENRETIX_SM_Activation_obligatoire_control = True
                        My.Settings.ZENRETIX_SM_Clé_activation = False
                        My.Settings.Save()
                        Licence.explications.Text = "L'application ZENRETIX Surveillance météorologique à été verrouillée. Après vérification, la clé produit qui est utilisée est invalide. Vous devez impérativement activer une nouvelle clé produit afin de déverrouiller ZENRETIX Surveillance météorologique. À défaut, l'application restera bloquer et inutilisable." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé de produit, veuillez vous en procurer une ici:"
                        Me.Close()
                    Else
                        fenetre1.Show()
                        Me.Close()
                    End If
                End If

            End If
        End If

        ' This line runs after every route, because Me.Close and Application.Exit do not end the
        ' method, so the main window's shutdown-check timer is enabled even on the exit paths.
        fenetre1.Vérification_arrêt_incorrect.Enabled = True

    End Sub

    'Module météo
    Private Const BALISE_TIME_OBS_START As String = "relevées à "
    ''' <summary>
    ''' Start and end markers used by Analyse_de_la_page_internet to cut values out of the page
    ''' text. Each start offset there is a hard-coded count that has to equal its start marker's
    ''' length, for example 19 for the barometer marker; changing a marker without its offset shifts
    ''' the cut.
    ''' </summary>
    Private Const BALISE_TIME_OBS_STOP As String = " heure locale)"
    Private Const BALISE_ICON_START As String = "><img src=""http://est.msn.com/as/wea3/i/fr/law/"
    Private Const BALISE_ICON_STOP As String = ".gif"" alt="
    Private Const BALISE_CONDITIONS_START As String = "><img src=""http://est.msn.com/as/wea3/i/fr/law/"
    Private Const BALISE_CONDITIONS_STOP As String = " height=""45"" width=""55""><div>"
    Private Const BALISE_TEMPERATURE_START As String = "class=""temperature boldtext"">"
    Private Const BALISE_TEMPERATURE_STOP As String = "</div><div>Ressenti: "
    Private Const BALISE_CHILL_START As String = "</div><div>Ressenti: "
    Private Const BALISE_CHILL_STOP As String = "</div></div></div><div><ul class=""dblcol firstleft""><li class=""rgtspace"">Baromètre"
    Private Const BALISE_PRESSURE_START As String = ">Baromètre</li><li>"
    Private Const BALISE_PRESSURE_STOP1 As String = "</li><li class=""rgtspace"">Point de rosée"
    Private Const BALISE_DEW_POINT_START As String = ">Point de rosée</li><li>"
    Private Const BALISE_DEW_POINT_STOP As String = "</li><li class=""rgtspace"">Humidité"
    Private Const BALISE_HUMIDITY_START As String = ">Humidité</li><li>"
    Private Const BALISE_HUMIDITY_STOP As String = "</li><li class=""rgtspace"">Visibilité"
    Private Const BALISE_VISIBILITY_START As String = ">Visibilité</li><li>"
    Private Const BALISE_VISIBILITY_STOP As String = "</li><li class=""rgtspace"">Précipitation 1h(en mm)"
    ''' <summary>
    ''' The 24-hour marker is one character longer than the 1-hour marker, which is why their
    ''' offsets are 34 and 33.
    ''' </summary>
    Private Const BALISE_PRECIP_START As String = ">Précipitation 24h(en mm)</li><li>"
    Private Const BALISE_PRECIP_STOP As String = "</li><li class=""rgtspace"">Vent"
    Private Const BALISE_PRECIP1h_START As String = ">Précipitation 1h(en mm)</li><li>"
    Private Const BALISE_PRECIP1h_STOP As String = "</li><li class=""rgtspace"">Précipitation 24h"
    Private Const BALISE_WIND_SPD_START As String = ">Vent</li><li>"
    Private Const BALISE_WIND_SPD_STOP As String = "km/h"
    ''' <summary>
    ''' Wind direction starts right after the same km/h text that ends the wind speed, so the two
    ''' values share a boundary.
    ''' </summary>
    Private Const BALISE_WIND_DIR_START As String = "km/h"
    Private Const BALISE_WIND_DIR_STOP As String = "</li><li class=""rgtspace"">Lever du soleil"
    Private Const BALISE_SUNRISE_START As String = ">Lever du soleil</li><li>"
    Private Const BALISE_SUNRISE_STOP As String = "</li><li class=""rgtspace"">Coucher du soleil"
    Private Const BALISE_SUNSET_START As String = ">Coucher du soleil</li><li>"
    Private Const BALISE_SUNSET_STOP As String = "</li><li class=""rgtspace"">Index UV"
    Private Const BALISE_UV_START As String = ">Index UV</li><li>"
    Private Const BALISE_UV_STOP As String = "</li></ul></div><div class=""observedat firstleft""><div>"
    ''' <summary>
    ''' Each doubled quote in these markers is a single quote character in the string, so the high
    ''' marker is 37 characters long and the low marker 36, matching the offsets used.
    ''' </summary>
    Private Const BALISE_TEMP_HAUT_START As String = ">Haut: </span><span class=""boldtext"">"
    Private Const BALISE_TEMP_HAUT_STOP As String = "</span></div><div><span>Bas:"
    Private Const BALISE_TEMP_BASSE_START As String = ">Bas: </span><span class=""boldtext"">"
    Private Const BALISE_TEMP_BASSE_STOP As String = "</span></div></div></div><div class=""trplcol"""
    ''' <summary>
    ''' Raw page text written by Téléchagement_de_la_page_internet and read by
    ''' Analyse_de_la_page_internet; a failed download keeps the previous text, which is Nothing
    ''' before the first success.
    ''' </summary>
    Private weather_data As String = Nothing
    ''' <summary>
    ''' Order matters: the page is downloaded, then the XML report fills current conditions and
    ''' forecasts, then the page is parsed. If the parse fails, its Catch replaces the temperature,
    ''' feels-like, humidity and conditions just set from the XML with ND and Indisponible. The
    ''' value returned by GetWeatherReport is ignored.
    ''' </summary>
    Private Sub Module_météo()
        Téléchagement_de_la_page_internet()
        GetWeatherReport()
        Analyse_de_la_page_internet()
    End Sub
    'Module météo_internet
    Private Sub Téléchagement_de_la_page_internet()
        ' Errors are swallowed at both levels, so a failed download leaves weather_data unchanged
        ' and the parse that follows works on that older text.
        Try
            'Création des objets de manipulation internet (variables)
            Dim WRTS As HttpWebResponse = Nothing
            Dim READS As StreamReader = Nothing

            Try
                'on lance une connexion avec le site
                Dim RQTS As HttpWebRequest = WebRequest.Create(My.Settings.ZENRETIX_SM_Lien_Ville)

                'Récupération du site
                WRTS = RQTS.GetResponse
                READS = New StreamReader(WRTS.GetResponseStream)

                'On attribut à source ce que contient la page
                weather_data = READS.ReadToEnd
            Catch ex As Exception
            Finally
                'On ferme la connexion
                If Not WRTS Is Nothing Then WRTS.Close()
                If Not READS Is Nothing Then READS.Close()
            End Try
        Catch ex As Exception
        End Try
    End Sub

    'Module météo_xml
    Public Function GetWeatherReport()
        ' Streams the XML report with XmlTextReader; on each current element it writes
        ' temperature, feels-like, humidity, sky text and icon to the main window, then loads the
        ' same URL again as an XmlDocument to fill up to five forecast slots. Declared without a
        ' return type, it returns an Object: the WeatherReport holding wind text and observation
        ' point, or Nothing after any error.
        Dim iTT As Integer

        Dim TvWeather As New WeatherReport

        Dim Meteo_ville_XML As String = My.Settings.ZENRETIX_SM_Lien_Ville_Xml
        Dim SkyCodeOld As Integer
        Dim FeelsLikeOld As Integer
        Dim HumidityOld As Integer
        ' The URL comes from the XML link setting; a bad URL or a network failure surfaces inside
        ' the Try and makes the function return Nothing. DTDs are ignored rather than processed.
        Dim Reader As New XmlTextReader(Meteo_ville_XML)
        Reader.DtdProcessing = DtdProcessing.Ignore
        Dim Prévision_trouvée As Boolean = False

        Dim SkyCode As Integer, FeelsLike As Integer, Humidity As Integer
        Try
            'Loop through all the nodes in the file
            Do While Reader.Read()

                If Reader.NodeType = XmlNodeType.Element AndAlso Reader.Name = "current" Then
                    'odConditions
                    Reader.MoveToAttribute("temperature")
                    ' When an attribute is absent, MoveToAttribute returns False and leaves the
                    ' reader where it was, so Reader.Value then gives the element's empty value
                    ' or, after an earlier successful move, the previous attribute's value.
                    ' TryParse leaves 0 for text that is not a whole number, so 12.5 shows as 0°C.
                    Integer.TryParse(Reader.Value, iTT)
                    fenetre1.Temperature_texte.Text = iTT & "°C"

                    'odFeelsLike
                    Reader.MoveToAttribute("feelslike")
                    Integer.TryParse(Reader.Value, FeelsLike)
                    fenetre1.température_resentie_résultat.Text = FeelsLike & "°C"

                    'odHumidity
                    Reader.MoveToAttribute("humidity")
                    Integer.TryParse(Reader.Value, Humidity)
                    fenetre1.humidité_resultat.Text = Humidity & "%"

                    'odConditions
                    Reader.MoveToAttribute("skytext")
                    fenetre1.Conditions_actuelles.Text = Reader.Value

                    'odSkyCode
                    Reader.MoveToAttribute("skycode")
                    Integer.TryParse(Reader.Value, SkyCode)

                    If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                        ' The icon file name is the sky code, looked up under the start folder:
                        ' code 26 loads Ressources\Icones 3D\26.png or the Icones 2D file of the
                        ' same name, and a code that failed to parse loads 0.png.
                        fenetre1.Icone_météo.ImageLocation = Application.StartupPath & "\Ressources\Icones 3D\" & SkyCode & ".png"
                    Else
                        fenetre1.Icone_météo.ImageLocation = Application.StartupPath & "\Ressources\Icones 2D\" & SkyCode & ".png"
                    End If

                    ' The numeric sky code is also stored on the main window in SkyCode1.
                    fenetre1.SkyCode1 = SkyCode

                    'owsWindDisplay
                    Reader.MoveToAttribute("winddisplay")
                    TvWeather.WindDisplay = Reader.Value

                    'odObservationPoint
                    Reader.MoveToAttribute("observationpoint")
                    TvWeather.Observation = Reader.Value

                    ' Slot flags hold "0" or "1" as strings and are compared with the number 0;
                    ' they are reset for each current element met.
                    Dim Jour1_finit As String = 0
                    Dim Jour2_finit As String = 0
                    Dim Jour3_finit As String = 0
                    Dim Jour4_finit As String = 0
                    Dim Jour5_finit As String = 0

                    Dim ODDocument As New XmlDocument
                    ODDocument.XmlResolver = Nothing
                    ' A second fetch of the same URL, this time loaded whole; with XmlResolver set
                    ' to Nothing the document resolves no external resources such as DTDs.
                    ODDocument.Load(Meteo_ville_XML)
                    Dim ODList As XmlNodeList = ODDocument.DocumentElement.GetElementsByTagName("forecast")
                    Dim ODNode As XmlElement
                    ' Forecast elements fill slots 1 to 5 in document order, each pass taking the
                    ' first slot whose flag is still 0. A sixth or later element changes nothing,
                    ' and with fewer than five the remaining slots keep their old text.
                    For Each ODNode In ODList
                        'odDay
                        Dim oddDay As String = ODNode.GetAttribute("day")
                        Dim odskytextday As String = ODNode.GetAttribute("skytextday")
                        Dim odskycodeday As String = ODNode.GetAttribute("skycodeday")
                        Dim odlow As String = ODNode.GetAttribute("low")
                        Dim odhigh As String = ODNode.GetAttribute("high")
                        Dim odprecip As String = ODNode.GetAttribute("precip")
                        If Jour1_finit = 0 Then
                            ' Each slot gets the day, the sky text also set as its tooltip, a low
                            ' and high text built from the attributes (low 3 and high 9 give "3°C
                            ' / 9°C"), the precipitation followed by " mm", and an icon from the
                            ' day's sky code.
                            fenetre1.jour_f1.Text = ""
                            fenetre1.jour_f1.Text = oddDay
                            fenetre1.texte_f1.Text = odskytextday
                            fenetre1.Explications_termes_météo.SetToolTip(fenetre1.texte_f1, odskytextday)
                            fenetre1.temp_f1.Text = odlow & "°C" & " / " & odhigh & "°C"
                            fenetre1.precip_f1.Text = odprecip & " mm"
                            If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                fenetre1.skycode_f1.ImageLocation = Application.StartupPath & "\Ressources\Icones 3D\" & odskycodeday & ".png"
                            Else
                                fenetre1.skycode_f1.ImageLocation = Application.StartupPath & "\Ressources\Icones 2D\" & odskycodeday & ".png"
                            End If
                            Jour1_finit = 1

                        Else
                            If Jour2_finit = 0 Then
                                fenetre1.jour_f2.Text = ""
                                fenetre1.jour_f2.Text = oddDay
                                fenetre1.texte_f2.Text = odskytextday
                                fenetre1.Explications_termes_météo.SetToolTip(fenetre1.texte_f2, odskytextday)
                                fenetre1.temp_f2.Text = odlow & "°C" & " / " & odhigh & "°C"
                                fenetre1.precip_f2.Text = odprecip & " mm"
                                If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                    fenetre1.skycode_f2.ImageLocation = Application.StartupPath & "\Ressources\Icones 3D\" & odskycodeday & ".png"
                                Else
                                    fenetre1.skycode_f2.ImageLocation = Application.StartupPath & "\Ressources\Icones 2D\" & odskycodeday & ".png"
                                End If
                                Jour2_finit = 1

                            Else
                                If Jour3_finit = 0 Then
                                    fenetre1.jour_f3.Text = ""
                                    fenetre1.jour_f3.Text = oddDay
                                    fenetre1.texte_f3.Text = odskytextday
                                    fenetre1.Explications_termes_météo.SetToolTip(fenetre1.texte_f3, odskytextday)
                                    fenetre1.temp_f3.Text = odlow & "°C" & " / " & odhigh & "°C"
                                    fenetre1.precip_f3.Text = odprecip & " mm"
                                    If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                        fenetre1.skycode_f3.ImageLocation = Application.StartupPath & "\Ressources\Icones 3D\" & odskycodeday & ".png"
                                    Else
                                        fenetre1.skycode_f3.ImageLocation = Application.StartupPath & "\Ressources\Icones 2D\" & odskycodeday & ".png"
                                    End If
                                    Jour3_finit = 1
                                Else
                                    If Jour4_finit = 0 Then
                                        fenetre1.jour_f4.Text = ""
                                        fenetre1.jour_f4.Text = oddDay
                                        fenetre1.texte_f4.Text = odskytextday
                                        fenetre1.Explications_termes_météo.SetToolTip(fenetre1.texte_f4, odskytextday)
                                        fenetre1.temp_f4.Text = odlow & "°C" & " / " & odhigh & "°C"
                                        fenetre1.precip_f4.Text = odprecip & " mm"
                                        If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                            fenetre1.skycode_f4.ImageLocation = Application.StartupPath & "\Ressources\Icones 3D\" & odskycodeday & ".png"
                                        Else
                                            fenetre1.skycode_f4.ImageLocation = Application.StartupPath & "\Ressources\Icones 2D\" & odskycodeday & ".png"
                                        End If
                                        Jour4_finit = 1
                                    Else
                                        If Jour5_finit = 0 Then
                                            fenetre1.jour_f5.Text = ""
                                            fenetre1.jour_f5.Text = oddDay
                                            fenetre1.texte_f5.Text = odskytextday
                                            fenetre1.Explications_termes_météo.SetToolTip(fenetre1.texte_f5, odskytextday)
                                            fenetre1.temp_f5.Text = odlow & "°C" & " / " & odhigh & "°C"
                                            fenetre1.precip_f5.Text = odprecip & " mm"
                                            If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                                fenetre1.skycode_f5.ImageLocation = Application.StartupPath & "\Ressources\Icones 3D\" & odskycodeday & ".png"
                                            Else
                                                fenetre1.skycode_f5.ImageLocation = Application.StartupPath & "\Ressources\Icones 2D\" & odskycodeday & ".png"
                                            End If
                                            Jour5_finit = 1
                                        End If
                                    End If
                                End If
                            End If

                        End If

                    Next
                End If
            Loop

            ' Reached once the reader has no more nodes, after every current element has been
            ' handled.
            Return TvWeather
        Catch ex As Exception
            ' Any error, from the download, the parsing or a control update, discards the report;
            ' labels set before the error keep their new values.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Cuts values out of the downloaded page: IndexOf finds each start and end marker, Substring
    ''' takes the text between them and Trim cleans it before it goes into a main-window label.
    ''' IndexOf returns the first occurrence, so each marker has to appear first where its value is.
    ''' All cuts share one Try: Nothing page text, or a missing marker whose -1 index puts the
    ''' Substring start or length out of range, throws and every weather label is reset to ND.
    ''' </summary>
    Private Sub Analyse_de_la_page_internet()
        '***********************************************************
        'Obtenir donnéees >> Weather_data_form
        Dim relevéheure_temp As String = Nothing
        Dim relevéStart As Integer
        Dim relevéEnd As Integer
        Dim relevé_heure As String
        Dim iconStart As Integer
        Dim iconEnd As Integer
        Dim icon As String = Nothing
        Dim conditionsStart As Integer
        Dim conditionsEnd As Integer
        Dim temperatureStart As Integer
        Dim temperatureEnd As Integer
        Dim chillStart As Integer
        Dim chillEnd As Integer
        Dim chill As String = Nothing
        Dim pressureStart As Integer
        Dim pressureEnd As Integer
        Dim pressure As String = Nothing
        Dim DewPointStart As Integer
        Dim DewPointEnd As Integer
        Dim dewPoint As String = Nothing
        Dim HumidityStart As Integer
        Dim HumidityEnd As Integer
        Dim humidity As String = Nothing
        Dim VisibilityStart As Integer
        Dim VisibilityEnd As Integer
        Dim Visibility As String = Nothing
        Dim PrecipitationStart As Integer
        Dim PrecipitationEnd As Integer
        Dim Precipitation As String = Nothing
        Dim Precipitation1hStart As Integer
        Dim Precipitation1hEnd As Integer
        Dim Precipitation1h As String = Nothing
        Dim windSpeedStart As Integer
        Dim windSpeedEnd As Integer
        Dim windSpeed As String = Nothing
        Dim WindDirectionStart As Integer
        Dim WindDirectionEnd As Integer
        Dim windDirection As String = Nothing
        Dim sunriseStart As Integer
        Dim sunriseEnd As Integer
        Dim Sunrise As String = Nothing
        Dim sunsetStart As Integer
        Dim sunsetEnd As Integer
        Dim sunset As String = Nothing
        Dim uvStart As Integer
        Dim uvEnd As Integer
        Dim uv As String = Nothing
        Dim hautStart As Integer
        Dim hautEnd As Integer
        Dim bas As String = Nothing
        Dim bassStart As Integer
        Dim bassEnd As Integer
        Dim haut As String = Nothing
        Try

            'Obtenir Heure_relevée
            relevéStart = weather_data.IndexOf(BALISE_TIME_OBS_START)
            relevéEnd = weather_data.IndexOf(BALISE_TIME_OBS_STOP)
            ' The offset 10 is one short of the 11-character start marker, so the cut keeps the
            ' marker's final space and Trim removes it.
            relevé_heure = weather_data.Substring(relevéStart + 10, relevéEnd - relevéStart - 10).Trim()
            fenetre1.observation_heure.Text = relevé_heure


            'Obtenir Pression (Baromètre)
            pressureStart = weather_data.IndexOf(BALISE_PRESSURE_START)
            pressureEnd = weather_data.IndexOf(BALISE_PRESSURE_STOP1)
            pressure = weather_data.Substring(pressureStart + 19, pressureEnd - pressureStart - 19).Trim()
            fenetre1.pression_resultat.Text = pressure


            'Obtenir Point_de_rosée
            DewPointStart = weather_data.IndexOf(BALISE_DEW_POINT_START)
            DewPointEnd = weather_data.IndexOf(BALISE_DEW_POINT_STOP)
            dewPoint = weather_data.Substring(DewPointStart + 24, DewPointEnd - DewPointStart - 24).Trim()
            fenetre1.rosée_resultat.Text = dewPoint

            'Obtenir visibilité
            VisibilityStart = weather_data.IndexOf(BALISE_VISIBILITY_START)
            VisibilityEnd = weather_data.IndexOf(BALISE_VISIBILITY_STOP)
            Visibility = weather_data.Substring(VisibilityStart + 20, VisibilityEnd - VisibilityStart - 20).Trim()
            fenetre1.visibilité_resultat.Text = Visibility



            'Obtenir Vitesse_du_vent
            windSpeedStart = weather_data.IndexOf(BALISE_WIND_SPD_START)
            windSpeedEnd = weather_data.IndexOf(BALISE_WIND_SPD_STOP)
            ' The start offset is 14, the marker's length, but the length subtracts only 10, so
            ' the cut ends four characters past the start of km/h and takes in that unit text: a
            ' value 15 followed by km/h gives the label 15 km/h.
            windSpeed = weather_data.Substring(windSpeedStart + 14, windSpeedEnd - windSpeedStart - 10).Trim()
            fenetre1.vent_vitesse_resultat.Text = windSpeed

            'obtenir Direction_du_vent
            WindDirectionStart = weather_data.IndexOf(BALISE_WIND_DIR_START)
            WindDirectionEnd = weather_data.IndexOf(BALISE_WIND_DIR_STOP)
            ' Direction is the text between the first km/h in the page and the sunrise row, which
            ' holds only when that first km/h belongs to the wind speed.
            windDirection = weather_data.Substring(WindDirectionStart + 4, WindDirectionEnd - WindDirectionStart - 4).Trim()
            fenetre1.vent_direction_resultat.Text = windDirection

            'Obtenir Lever_du_soleil
            sunriseStart = weather_data.IndexOf(BALISE_SUNRISE_START)
            sunriseEnd = weather_data.IndexOf(BALISE_SUNRISE_STOP)
            Sunrise = weather_data.Substring(sunriseStart + 25, sunriseEnd - sunriseStart - 25).Trim()
            fenetre1.levée_texte.Text = Sunrise


            'Obtenir Coucher_du_soeil
            sunsetStart = weather_data.IndexOf(BALISE_SUNSET_START)
            sunsetEnd = weather_data.IndexOf(BALISE_SUNSET_STOP)
            sunset = weather_data.Substring(sunsetStart + 27, sunsetEnd - sunsetStart - 27).Trim()
            fenetre1.couché_texte.Text = sunset


            'Obtenir precipitation dernière heure
            Precipitation1hStart = weather_data.IndexOf(BALISE_PRECIP1h_START)
            Precipitation1hEnd = weather_data.IndexOf(BALISE_PRECIP1h_STOP)
            Precipitation1h = weather_data.Substring(Precipitation1hStart + 33, Precipitation1hEnd - Precipitation1hStart - 33).Trim()
            ' A page value of NA for last-hour rain is shown as 0 mm; every other value is shown
            ' exactly as cut.
            If Precipitation1h = "NA" Then Precipitation1h = "0 mm"
            fenetre1.précipitation_dernière_heure.Text = Precipitation1h

            'Obtenir Précipitation (Nombre de jours)
            PrecipitationStart = weather_data.IndexOf(BALISE_PRECIP_START)
            PrecipitationEnd = weather_data.IndexOf(BALISE_PRECIP_STOP)
            Precipitation = weather_data.Substring(PrecipitationStart + 34, PrecipitationEnd - PrecipitationStart - 34).Trim()
            fenetre1.precipitation_resultat.Text = Precipitation


            'Obtenir Index_uv
            uvStart = weather_data.IndexOf(BALISE_UV_START)
            uvEnd = weather_data.IndexOf(BALISE_UV_STOP)
            uv = weather_data.Substring(uvStart + 18, uvEnd - uvStart - 18).Trim()
            fenetre1.indiceUV_resultat.Text = uv

            'Obtenir Température_Haute
            hautStart = weather_data.IndexOf(BALISE_TEMP_HAUT_START)
            hautEnd = weather_data.IndexOf(BALISE_TEMP_HAUT_STOP)
            haut = weather_data.Substring(hautStart + 37, hautEnd - hautStart - 37).Trim()
            fenetre1.température_haute.Text = haut

            'Obtenir Température_Basse
            bassStart = weather_data.IndexOf(BALISE_TEMP_BASSE_START)
            bassEnd = weather_data.IndexOf(BALISE_TEMP_BASSE_STOP)
            bas = weather_data.Substring(bassStart + 36, bassEnd - bassStart - 36).Trim()
            fenetre1.température_basse.Text = bas

        Catch ex As Exception
            ' On any parse error every weather label is reset here, including the ones
            ' GetWeatherReport filled from the XML report just before.
            fenetre1.observation_heure.Text = "ND"
            fenetre1.Conditions_actuelles.Text = "Indisponible"
            fenetre1.Temperature_texte.Text = "ND"
            fenetre1.température_resentie_résultat.Text = "ND"
            fenetre1.pression_resultat.Text = "ND"
            fenetre1.rosée_resultat.Text = "ND"
            fenetre1.humidité_resultat.Text = "ND"
            fenetre1.visibilité_resultat.Text = "ND"
            fenetre1.vent_vitesse_resultat.Text = "ND"
            fenetre1.vent_direction_resultat.Text = "ND"
            fenetre1.levée_texte.Text = "ND"
            fenetre1.couché_texte.Text = "ND"
            fenetre1.precipitation_resultat.Text = "ND"
            fenetre1.précipitation_dernière_heure.Text = "ND"
            fenetre1.indiceUV_resultat.Text = "ND"
            fenetre1.température_basse.Text = "ND"
            fenetre1.température_haute.Text = "ND"

        End Try

    End Sub

End Class
