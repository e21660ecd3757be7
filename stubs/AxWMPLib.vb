' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which needs COM and can't be had
' here. The main form only declares it; no code calls a member of it.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
    End Class
End Namespace
