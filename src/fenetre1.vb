' Declares part of the main form: web-request header values, paired start/stop text markers that
' bound each weather field in a downloaded HTML page, and a string to hold that page. Each field
' is meant to lie between the end of its start marker and its stop marker. Because many stop
' markers are the next field's label, the markers assume the page lists its fields in a fixed
' order. A network check based on local interface state and a user32 window call complete the
' declarations. Option Strict Off permits late binding and implicit narrowing in this file.
Option Explicit On
Option Strict Off
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Math
Imports System.Xml
Imports System.Threading.Thread
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Designer-managed container for the form's non-visual components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets event handlers attach to this control through Handles clauses.
    ''' </summary>
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' WithEvents lets the menu item's Click handler be wired with a Handles clause.
    ''' </summary>
    Friend WithEvents LireUnRapportMétéorologiqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region
    ' définition des constantes utilisées pour l'instanciation du client web
    Private Const USER_AGENT As String = "Mozilla/4.0 (compatible; MSIE 7.0; Windows NT 5.1; " _
                        & "InfoPath.2; .NET CLR 2.0.50727; .NET CLR 3.0.04506.648; " _
                        & ".NET CLR 3.5.21022; .NET CLR 3.0.4506.2152; " _
                        & ".NET CLR 3.5.30729)"
    Private Const ACCEPT As String = "image/gif, image/x-xbitmap, image/jpeg, image/pjpeg, " _
                        & "application/x-shockwave-flash, application/vnd.ms-excel, " _
                        & "application/vnd.ms-powerpoint, application/msword, " _
                        & "application/x-ms-application, application/x-ms-xbap, " _
                        & "application/vnd.ms-xpsdocument, application/xaml+xml, " _
                        & "application/x-silverlight, */*"

#Region " Déclarations "
    Private ApplicationTitle As String

    'Initialisation des balises servant à l'extraction des données
    Private Const BALISE_TIME_OBS_START As String = "relevées à "
    ''' <summary>
    ''' The observation time is the text between "relevées à " and this local-time suffix.
    ''' </summary>
    Private Const BALISE_TIME_OBS_STOP As String = " heure locale)"                                 'fin: .Attributes("innertext").value
    ''' <summary>
    ''' ICON_START and CONDITIONS_START are identical, so both fields are found from the same image
    ''' tag and differ only in where they stop: the icon stops at the image file extension, the
    ''' conditions after the size attributes.
    ''' </summary>
    Private Const BALISE_ICON_START As String = "><img src=""http://est.msn.com/as/wea3/i/fr/law/"  'ouvertur de l'attribut 'src' jusqu'à l'extention comprise
    Private Const BALISE_ICON_STOP As String = ".gif"" alt="                                        'fin: .Attributes("src").value
    Private Const BALISE_CONDITIONS_START As String = "><img src=""http://est.msn.com/as/wea3/i/fr/law/"
    Private Const BALISE_CONDITIONS_STOP As String = " height=""45"" width=""55""><div>"            'fin: .Attributes("alt").value
    Private Const BALISE_TEMPERATURE_START As String = "class=""temperature boldtext"">"
    ''' <summary>
    ''' TEMPERATURE_STOP equals CHILL_START, so the temperature ends exactly where the felt
    ''' temperature begins.
    ''' </summary>
    Private Const BALISE_TEMPERATURE_STOP As String = "</div><div>Ressenti: "                       'fin: .Attributes("innertext").value
    Private Const BALISE_CHILL_START As String = "</div><div>Ressenti: "
    Private Const BALISE_CHILL_STOP As String = "</div></div></div><div><ul class=""dblcol firstleft""><li class=""rgtspace"">Baromètre" 'fin:.Attributes("innertext").value
    Private Const BALISE_PRESSURE_START As String = ">Baromètre</li><li>"
    Private Const BALISE_PRESSURE_STOP1 As String = "</li><li class=""rgtspace"">Point de rosée"     'fin:.Attributes("innertext").value
    'for pressure_state: start after BALISE_PRESSURE_STOP1
    Private Const BALISE_DEW_POINT_START As String = ">Point de rosée</li><li>"
    Private Const BALISE_DEW_POINT_STOP As String = "</li><li class=""rgtspace"">Humidité"          'fin:.Attributes("innertext").value
    Private Const BALISE_HUMIDITY_START As String = ">Humidité</li><li>"
    Private Const BALISE_HUMIDITY_STOP As String = "</li><li class=""rgtspace"">Visibilité"          'fin:.Attributes("innertext").value
    Private Const BALISE_VISIBILITY_START As String = ">Visibilité</li><li>"
    ''' <summary>
    ''' Visibility ends at the 1h precipitation label, 1h ends at the 24h label, and 24h ends at the
    ''' wind label. The page order is therefore visibility, 1h, 24h, wind, even though the 24h
    ''' markers are declared before the 1h ones.
    ''' </summary>
    Private Const BALISE_VISIBILITY_STOP As String = "</li><li class=""rgtspace"">Précipitation 1h(en mm)" 'fin:.Attributes("innertext").value
    Private Const BALISE_PRECIP_START As String = ">Précipitation 24h(en mm)</li><li>"
    Private Const BALISE_PRECIP_STOP As String = "</li><li class=""rgtspace"">Vent"                 'fin:.Attributes("innertext").value
    Private Const BALISE_PRECIP1h_START As String = ">Précipitation 1h(en mm)</li><li>"
    Private Const BALISE_PRECIP1h_STOP As String = "</li><li class=""rgtspace"">Précipitation 24h" 'fin:.Attributes("innertext").value
    Private Const BALISE_WIND_SPD_START As String = ">Vent</li><li>"
    ''' <summary>
    ''' WIND_SPD_STOP and WIND_DIR_START are both "km/h": the speed is the text before the unit, and
    ''' the direction is the text after it up to the sunrise label.
    ''' </summary>
    Private Const BALISE_WIND_SPD_STOP As String = "km/h"                                           'fin:.Attributes("innertext").value
    Private Const BALISE_WIND_DIR_START As String = "km/h"
    Private Const BALISE_WIND_DIR_STOP As String = "</li><li class=""rgtspace"">Lever du soleil"    'fin:.Attributes("innertext").value
    Private Const BALISE_SUNRISE_START As String = ">Lever du soleil</li><li>"
    Private Const BALISE_SUNRISE_STOP As String = "</li><li class=""rgtspace"">Coucher du soleil"   'fin:.Attributes("innertext").value
    Private Const BALISE_SUNSET_START As String = ">Coucher du soleil</li><li>"
    Private Const BALISE_SUNSET_STOP As String = "</li><li class=""rgtspace"">Index UV"             'fin:.Attributes("innertext").value
    Private Const BALISE_UV_START As String = ">Index UV</li><li>"
    ''' <summary>
    ''' The UV stop marker closes the detail list and opens the observation block, so UV must be the
    ''' last item of that list.
    ''' </summary>
    Private Const BALISE_UV_STOP As String = "</li></ul></div><div class=""observedat firstleft""><div>" 'fin:.Attributes("innertext").value
    Private Const BALISE_TEMP_HAUT_START As String = ">Haut: </span><span class=""boldtext"">"
    Private Const BALISE_TEMP_HAUT_STOP As String = "</span></div><div><span>Bas:"                 'fin:.Attributes("innertext").value
    Private Const BALISE_TEMP_BASSE_START As String = ">Bas: </span><span class=""boldtext"">"
    ''' <summary>
    ''' The low temperature is taken up to the opening of the three-column block that follows the
    ''' high/low pair.
    ''' </summary>
    Private Const BALISE_TEMP_BASSE_STOP As String = "</span></div></div></div><div class=""trplcol""" 'fin:.Attributes("innertext").value
    ' on charge les données de la ville dans Weather_data autant de fois que l'option sera activée depuis
    ' cette date...
    Private weather_data As String
#End Region
#Region "Importation des API de Windows"
    ''' <summary>
    ''' InternetGetConnectedState returns nonzero when a network interface other than loopback is
    ''' up, as System.Net.NetworkInformation reports it, and lpdwFlags receives 2 (LAN) or 0. A
    ''' nonzero result does not guarantee that a given host can be reached. dwReserved is not read.
    ''' It uses local state only, so no request goes out.
    ''' </summary>
    Private Function InternetGetConnectedState(ByRef lpdwFlags As Long, ByVal dwReserved As Long) As Long
        ' Flags become 2 when the framework reports any available network interface, otherwise 0.
        lpdwFlags = If(System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable(), 2, 0)
        ' The return value mirrors the flags: 2 gives 1 and 0 gives 0. Long here is the 64-bit
        ' .NET integer.
        Return If(lpdwFlags <> 0, 1, 0)
    End Function
    ''' <summary>
    ''' Declaring hwnd as IntPtr keeps the handle at pointer width in both 32-bit and 64-bit
    ''' processes. Ansi changes nothing here because the signature passes no strings.
    ''' </summary>
    Private Declare Ansi Function ShowWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal nCmdShow As Integer) As Integer
#End Region

End Class
