Module Module1

   ' Values shared by the main window and the settings window. Those with a stored setting of the
   ' same name start from it.
   Public openAboutTab As Boolean
   Public hotkeys As Boolean = Settings1.Default.hotkeys
   Public escape As Boolean = Settings1.Default.escape
   Public showlist As Boolean = True
   Public style As String = Settings1.Default.style
   Public server As String = Settings1.Default.server
   Public colorName As String
   Public skinColor As System.Drawing.Color

End Module
