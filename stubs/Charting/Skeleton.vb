Namespace System.Windows.Forms.DataVisualization.Charting
    Public Class Chart
        Inherits Control
    End Class
End Namespace
