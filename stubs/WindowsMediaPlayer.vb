' Stand-in for the Windows Media Player ActiveX control, which can't run here. It is a plain
' control that plays nothing; its settings keep only the balance that the settings window sets.

Namespace Global.AxWMPLib

   Public Class AxWindowsMediaPlayer
      Inherits System.Windows.Forms.Control

      Public ReadOnly Property settings As New WMPLib.WMPSettings
   End Class
End Namespace

Namespace Global.WMPLib

   Public Class WMPSettings
      Public Property balance As Integer
   End Class
End Namespace
