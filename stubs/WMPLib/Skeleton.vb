Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Public Event PlayStateChange(sender As Object, e As _WMPOCXEvents_PlayStateChangeEvent)
    End Class
    Public Class _WMPOCXEvents_PlayStateChangeEvent
    End Class
End Namespace
Namespace WMPLib
    Public Interface IWMPControls
    End Interface
End Namespace
