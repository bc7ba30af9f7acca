Public Class Form1

   Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
      Form2.Show()
   End Sub

   Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
      ' The settings window opens on its about tab once.
      openAboutTab = True
      Form2.Show()
   End Sub

   Private Sub Form1_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
      ' Applies the playlist visibility that the chosen skin asks for.
      ListBox1.Visible = showlist
   End Sub
End Class
