''' <summary>
''' Attitude view from above: Form10 places and shows it and sets its BackgroundImage from GP's
''' pictures as the record changes.
''' </summary>
Public Class Draufsicht

End Class
