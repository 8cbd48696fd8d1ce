' Runs the welcome page of a settings wizard form. On load it shows an introductory video form,
' and plays a background sound if that fails. It then fetches the client IP through DownloadSource
' from a URL stored in My.Settings and saves the outcome in settings. Next it looks for
' settings.sms in the parent of the per-user application data folder to decide whether the option
' to reuse earlier settings stays enabled, and fills a tooltip from getVersion. FormClosing asks
' for confirmation while verif is "0", and closes the video form when the wizard closes.
Imports System.IO
Imports System.Net
Imports System.IO.Path
Imports System.IO.File
Partial Public Class Bienvenue
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_connexionerreur As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_son As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents non_check As System.Windows.Forms.RadioButton
    Friend WithEvents oui_check As System.Windows.Forms.RadioButton
    Friend WithEvents nouveautes As System.Windows.Forms.Button
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Informations_image As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents si_inscription_totalcare As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Filled by each getVersion call and read only inside that function.
    ''' </summary>
    Dim osInfo As System.OperatingSystem
    ''' <summary>
    ''' Returns the per-user application data path with its last segment cut off, so C:\A\B\C
    ''' becomes C:\A\B; settings.sms is looked for there by Bienvenue_Load.
    ''' </summary>
    Function GetAppData() As String
        Dim APPDATA As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        APPDATA = APPDATA.Remove(APPDATA.LastIndexOf(IO.Path.DirectorySeparatorChar))
        Return APPDATA
    End Function
    ''' <summary>
    ''' Maps Environment.OSVersion to a display name for the tooltip; a combination that no Case
    ''' matches leaves the result as Nothing.
    ''' </summary>
    Function getVersion() As String
        Dim windowsVersion As String = Nothing
        osInfo = Environment.OSVersion
        Dim plateforme = osInfo.Platform
        Select Case plateforme
            Case PlatformID.Win32Windows
                ' For the Win32Windows platform only the minor number is tested: 0, 10 and 90 are
                ' named and any other minor returns Nothing.
                Select Case osInfo.Version.Minor
                    Case 0
                        windowsVersion = "Windows 95"
                    Case 10
                        ' Masking with &HFFFF keeps only the low 16 bits of the build, and only
                        ' those bits are compared with 2222.
                        Select Case osInfo.Version.Build And &HFFFF
                            Case 2222
                                windowsVersion = "Windows 98 Second Edition"
                            Case Else
                                windowsVersion = "Windows 98"
                        End Select
                    Case 90
                        windowsVersion = "Windows Me"
                End Select
            ' Only NT majors 3 to 6 get a name; major 5 with minor above 2 and any platform other
            ' than these two return Nothing, and the tooltip then shows only its prefix.
            Case PlatformID.Win32NT
                Select Case osInfo.Version.Major
                    Case 3
                        windowsVersion = "Windows NT 3.51"
                    Case 4
                        windowsVersion = "Windows NT 4.0"
                    Case 5
                        Select Case osInfo.Version.Minor
                            Case 0
                                windowsVersion = "Windows 2000"
                            Case 1
                                windowsVersion = "Windows XP"
                            Case 2
                                windowsVersion = "Windows Server 2003"
                        End Select
                    Case 6
                        ' Under major 6 only minors 0 and 1 get a release name; higher minors and
                        ' any major from 7 up get the not-recognised message instead of Nothing.
                        Select Case osInfo.Version.Minor
                            Case 0
                                windowsVersion = "Windows Vista"
                            Case 1
                                windowsVersion = "Windows 7"
                            Case Else
                                windowsVersion = "Version de Windows non reconnue. Une mise à jour est peut-être nécessaire."
                        End Select
                    Case Else
                        windowsVersion = "Version de Windows non reconnue. Une mise à jour est peut-être nécessaire."
                End Select
        End Select
        Return windowsVersion
    End Function
    ''' <summary>
    ''' Closing here raises FormClosing, so while verif is "0" the user is still asked to confirm.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Dim SourceIP As String
    ''' <summary>
    ''' Sends a User-Agent header with the request and returns the response body as a string;
    ''' network or HTTP errors propagate to the caller, and Using disposes the client either way.
    ''' </summary>
    Private Function DownloadSource(ByVal address As String, ByVal UserAgent As String) As String
        Using client As New WebClient()
            client.Headers(HttpRequestHeader.UserAgent) = UserAgent
            Return client.DownloadString(address)
        End Using
    End Function
    Private Sub Bienvenue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If showing the video form throws, the welcome sound plays in the background instead
            ' and the music setting is set to True; that setting is not touched when the video
            ' shows.
            Vidéo_introductive.Show()
        Catch ex As Exception
            My.Computer.Audio.Play(My.Resources.Welcome, AudioPlayMode.Background)
            My.Settings.ZENRETIX_SM_Assistant_play_music = True
        End Try
        Try
            ' On success the IP and the obtained flag are stored in My.Settings; on any exception
            ' those settings keep their previous values and only SourceIP gets the fallback text.
            SourceIP = DownloadSource(My.Settings.ZENRETIX_SM_Lien_site_obtention_IP, "IE")
            My.Settings.ZENRETIX_IPConnector_IP_compléte = SourceIP
            My.Settings.ZENRETIX_IPConnector_Obtenue = True
        Catch ex As Exception
            SourceIP = "Adresse IP client non obtenue"
        End Try
        ' After an update the intro text is replaced with a message about rechecking the
        ' parameters.
        If My.Settings.ZENRETIX_SM_Finalisation_MAJ = True Then
            Label2.Text = "Cet outil va vous aider étape par étape à revérifier, voire modifier, si nécessaire, les paramétres concernant votre application ZENRETIX Surveillance météorologique suite à sa mise à jour." + vbNewLine + "La durée du paramétrage est inférieure à 5 minutes et ne vous sera plus redemandé." + vbNewLine + "Avant de continuer, veuillez préparer votre clé de licence, si celle-ci est nécessaire." + vbNewLine + vbNewLine + "Pour commencer le paramétrage, cliquez sur Suivant."
        End If
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then Label_connexionerreur.Visible = True
        Dim APPDATA = GetAppData()
        ' CreateDirectory does nothing when the folder already exists, so this is safe on every
        ' load.
        Directory.CreateDirectory(APPDATA)
        Dim chemin_settings = APPDATA & "\settings.sms"
        ' When the file exists the radio buttons keep their designer state; otherwise "Oui" is
        ' disabled and "Non" is preselected with an explanation.
        If File.Exists(APPDATA & "\settings.sms") Then
        Else
            oui_check.Enabled = False
            oui_check.Text = "Oui"
            non_check.Checked = True
            non_check.Text = "Non (Aucun fichier de paramétres utilisateur correspondant à une précédente version n'a été trouvé)"
        End If
        Me.BackColor = Color.FromArgb(226, 236, 236)
        TabPage1.BackColor = Color.FromArgb(226, 236, 236)
        TabPage2.BackColor = Color.FromArgb(226, 236, 236)
        TabPage3.BackColor = Color.FromArgb(226, 236, 236)
        TabPage4.BackColor = Color.FromArgb(226, 236, 236)
        TabPage5.BackColor = Color.FromArgb(226, 236, 236)
        ' Both TotalCare wizard flags are cleared on every load, so each run of the wizard starts
        ' from False.
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = False
        My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = False
        ToolTip1.ShowAlways = True
        ToolTip1.SetToolTip(Informations_image, "Votre version de Windows est: " + getVersion())
    End Sub

    ' "0" tant que le paramétrage n'est pas terminé ; la page finale le passe à "1".
    Dim verif As String = "0"
    Private Sub Bienvenue_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The confirmation is asked only when verif is exactly "0", that is until the last page
        ' has been reached; "1" (set on the last page) lets the form close without asking.
        If verif = "0" Then
            Dim Tienda As Microsoft.VisualBasic.MsgBoxResult = MsgBox("Êtes-vous sûr de vouloir quitter l'assistant de paramétrage de ZENRETIX Surveillance météorologique?" + vbNewLine + vbNewLine + "Si vous décidez de quitter l'assistant maintenant, l'application se fermera et l'assistant redémarrera au prochain démarrage.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Fermeture de l'assistant de paramétrage")
            ' Confirming saves the incorrect-stop flag as False, stops any audio and shows
            ' Fermeture modally before the close goes ahead.
            If Tienda = MsgBoxResult.Yes Then
                My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
                My.Settings.Save()
                My.Computer.Audio.Stop()
                Fermeture.ShowDialog()
            Else
                Tienda = MsgBoxResult.No
                Tienda = MsgBoxResult.No
                ' Cancelling keeps the wizard open, and Exit Sub skips closing the video form.
                e.Cancel = True
                Exit Sub
            End If
        Else
        End If
        'La vidéo introductive se ferme avec l'assistant
        Vidéo_introductive.Close()
    End Sub

End Class
