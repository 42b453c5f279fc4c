Partial Class GP
    Inherits System.Windows.Forms.Form

End Class
