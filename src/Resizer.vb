Public Class Resizer
End Class
