''' <summary>
''' Declares the class, which has no members of its own here.
''' </summary>
Public Class Liens_WeatherReport


End Class
