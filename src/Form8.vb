''' <summary>
''' Floating telemetry panel over the full-window map. Form1 writes the values of the record on
''' screen into the value labels and drives ProgressBar1; Form1 also places, shows and hides it.
''' </summary>
Public Class Form8

    ' Showing the panel leaves the focus on Form1.
    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property

End Class
