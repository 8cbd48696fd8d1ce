''' <summary>
''' Declares a form class to which the shown code adds no behaviour.
''' </summary>
Public Class Fermeture

End Class
