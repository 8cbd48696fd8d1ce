''' <summary>
''' Observation du flux météo de la ville : la direction du vent affichée et le point
''' d'observation, lus par GetWeatherReport (Form2, fenetre1).
''' </summary>
Public Class WeatherReport
    Public WindDisplay As String
    Public Observation As String
End Class
