''' <summary>
''' Attitude view from the side: Form10 places and shows it and sets its BackgroundImage from GP's
''' pictures as the record changes.
''' </summary>
Public Class Seitlich

End Class
