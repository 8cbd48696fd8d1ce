' The services the program asks by address: the weather feed (XML) and the city page (HTML) for
' a wc: location code, computed from the station table stations.txt beside www/, and the IP
' service, which answers the caller's address.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text

Partial Public Class Server
    ''' <summary>The station table: a line of fields for each wc: code.</summary>
    Private ReadOnly _stations As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)

    ''' <summary>The service's words for the sky codes the table uses.</summary>
    Private Shared ReadOnly Ciel As New Dictionary(Of String, String) From {
        {"4", "Orages"}, {"9", "Bruine"}, {"11", "Averses"}, {"12", "Pluie"}, {"20", "Brouillard"},
        {"26", "Nuageux"}, {"28", "Plutôt nuageux"}, {"30", "Partiellement nuageux"},
        {"32", "Ensoleillé"}, {"34", "Beau temps"}, {"39", "Averses éparses"}}

    Private Sub AjouterServices(root As String)
        For Each line In File.ReadAllLines(Path.Combine(Path.GetDirectoryName(root), "stations.txt"), Encoding.UTF8)
            If line.Trim() <> "" AndAlso Not line.StartsWith("#") Then _stations(line.Split(";"c)(0)) = line.Split(";"c)
        Next
        Routes.Add(AddressOf Meteo)
        Routes.Add(Function(address, caller) If(address.Host = "automation.whatismyip.com", Encoding.ASCII.GetBytes(caller.ToString()), Nothing))
    End Sub

    ''' <summary>weather.service.msn.com/data.aspx (feed) and meteo.msn.com/local.aspx (page), by wealocations=wc:code.</summary>
    Private Function Meteo(address As Uri, caller As IPAddress) As Byte()
        Dim feed = address.Host = "weather.service.msn.com" AndAlso address.AbsolutePath = "/data.aspx"
        Dim page = address.Host = "meteo.msn.com" AndAlso address.AbsolutePath = "/local.aspx"
        If Not feed AndAlso Not page Then Return Nothing
        Dim code = ""
        For Each pair In address.Query.TrimStart("?"c).Split("&"c)
            If pair.StartsWith("wealocations=wc:") Then code = Uri.UnescapeDataString(pair.Substring(16))
        Next
        Dim s As String() = Nothing
        If Not _stations.TryGetValue(code, s) Then
            ' An unknown location: a feed with no weather and a page with no observation.
            Return Encoding.UTF8.GetBytes(If(feed, "<?xml version=""1.0"" encoding=""utf-8""?><weatherdata></weatherdata>",
                "<html><body><p>Aucune ville ne correspond à votre recherche.</p></body></html>"))
        End If
        If feed Then Return Encoding.UTF8.GetBytes(Flux(s))
        Return Encoding.UTF8.GetBytes(Page_ville(s))
    End Function

    ''' <summary>Fields: 0 code, 1 point, 2 sky, 3 temp, 4 feels, 5 humidity, 6 wind, 7 direction, 8 pressure,
    ''' 9 dew, 10 visibility, 11 rain 1h, 12 rain 24h, 13 sunrise, 14 sunset, 15 UV, 16 low, 17 high, 18 forecast.</summary>
    Private Shared Function Flux(s As String()) As String
        Dim xml As New StringBuilder("<?xml version=""1.0"" encoding=""utf-8""?><weatherdata>")
        xml.AppendFormat("<current temperature=""{0}"" skycode=""{1}"" skytext=""{2}"" feelslike=""{3}"" humidity=""{4}"" winddisplay=""{5} km/h {6}"" observationpoint=""{7}"" />",
                         s(3), s(2), Ciel(s(2)), s(4), s(5), s(6), s(7), s(1))
        Dim jours = s(18).Split(" "c)
        For i = 0 To jours.Length - 1
            Dim j = jours(i).Split("/"c)
            xml.AppendFormat("<forecast day=""{0}"" skycodeday=""{1}"" skytextday=""{2}"" low=""{3}"" high=""{4}"" precip=""{5}"" />",
                             New CultureInfo("fr-FR").DateTimeFormat.GetDayName(Date.Today.AddDays(i).DayOfWeek), j(0), Ciel(j(0)), j(1), j(2), j(3))
        Next
        Return xml.Append("</weatherdata>").ToString()
    End Function

    Private Shared Function Page_ville(s As String()) As String
        Return "<html><head><meta charset=""utf-8""><title>Météo " & s(1) & "</title></head><body><div>" &
            "<p>(Données relevées à " & Date.Now.ToString("HH:00") & " heure locale)</p>" &
            "<div><div><ul class=""dblcol firstleft""><li class=""rgtspace"">Baromètre</li><li>" & s(8) & " hPa" &
            "</li><li class=""rgtspace"">Point de rosée</li><li>" & s(9) & "°C" &
            "</li><li class=""rgtspace"">Humidité</li><li>" & s(5) & "%" &
            "</li><li class=""rgtspace"">Visibilité</li><li>" & s(10) & " km" &
            "</li><li class=""rgtspace"">Précipitation 1h(en mm)</li><li>" & s(11) & " mm" &
            "</li><li class=""rgtspace"">Précipitation 24h(en mm)</li><li>" & s(12) & " mm" &
            "</li><li class=""rgtspace"">Vent</li><li>" & s(6) & " km/h " & s(7) &
            "</li><li class=""rgtspace"">Lever du soleil</li><li>" & s(13) &
            "</li><li class=""rgtspace"">Coucher du soleil</li><li>" & s(14) &
            "</li><li class=""rgtspace"">Index UV</li><li>" & s(15) &
            "</li></ul></div><div class=""observedat firstleft""><div><span>Haut: </span><span class=""boldtext"">" & s(17) & "°C" &
            "</span></div><div><span>Bas: </span><span class=""boldtext"">" & s(16) & "°C" &
            "</span></div></div></div><div class=""trplcol""></div></div></body></html>"
    End Function
End Class
