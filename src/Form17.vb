''' <summary>
''' Plain window shown by Form10's hidden DIA_Test button.
''' </summary>
Public Class Form17

End Class
