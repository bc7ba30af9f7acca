' Settings dialog that edits Settings1.Default and applies each change to Form1 as soon as it is
' made. Load copies the stored values into the controls, and the controls' change handlers then
' write them back to the settings, to Form1 and to shared fields such as hotkeys, escape, style,
' server and showlist. Picking a skin reads a .btv text file line by line, with Color translating
' each color name into the shared skinColor before it is assigned. Settings are written to disk
' only by Button1 and CheckBox6.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports AxWMPLib
Imports WMPLib
Imports System.IO

Public Class Form2

   Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      ' openAboutTab is a one-shot request to open the fourth tab (index 3). It is cleared so the
      ' next opening of the dialog starts on the default tab.
      If openAboutTab = True Then
         TabControl1.SelectTab(3)
         openAboutTab = False
      End If

      Me.Opacity = Settings1.Default.Opacity

      ' Assigning Checked raises CheckedChanged when the value differs from the designer default.
      ' That re-applies the stored state to Form1 through the handlers below.
      If Settings1.Default.Notify = True Then
         CheckBox1.Checked = True
      Else
         CheckBox1.Checked = False
      End If
      If Settings1.Default.TopMost = True Then
         CheckBox3.Checked = True
      Else
         CheckBox3.Checked = False
      End If

      ' The stored opacity is a fraction and the trackbar uses percent, so 0.85 becomes 85. The
      ' result must lie within the trackbar's Minimum..Maximum, or the assignment throws.
      TrackBar1.Value = CInt(Settings1.Default.Opacity * 100)
      Label3.Text = CStr(Settings1.Default.Opacity * 100)
      TrackBar2.Value = Settings1.Default.balance
      Label5.Text = CStr(Settings1.Default.balance)

      ' The mapping is inverted: a checked CheckBox5 stands for hotkeys being False.
      If Settings1.Default.hotkeys = True Then
         CheckBox5.Checked = False
      Else
         CheckBox5.Checked = True
      End If

      If Settings1.Default.escape = False Then
         CheckBox6.Checked = False
      Else
         CheckBox6.Checked = True
      End If

      ' Only file names, without a path, are listed, and ComboBox1_SelectedIndexChanged rebuilds
      ' the full path. The skins folder must exist, or GetFileSystemInfos throws.
      Dim skinsFolder As String = Application.StartupPath & "\skins"
      Dim di As DirectoryInfo = New DirectoryInfo(skinsFolder)
      Dim skinFiles As FileSystemInfo() = di.GetFileSystemInfos("*.btv")

      ' With no .btv files, GetUpperBound(0) is -1 and the loop body never runs.
      For i As Integer = 0 To skinFiles.GetUpperBound(0)
         Me.ComboBox1.Items.Add(skinFiles(i).Name)
      Next
      ' The list is filled before the saved style name is assigned, so the name can match an
      ' entry.
      Me.ComboBox1.Text = style
      Me.ComboBox6.Text = Settings1.Default.server
   End Sub

   Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
      ' Tray mode hides Form1 from the taskbar and shows its NotifyIcon instead. Unchecking
      ' reverses both.
      If CheckBox1.Checked = True Then
         Form1.ShowInTaskbar = False
         Form1.NotifyIcon1.Visible = True
         Settings1.Default.Notify = True
      Else
         Form1.ShowInTaskbar = True
         Form1.NotifyIcon1.Visible = False
         Settings1.Default.Notify = False
      End If
      ' Focus and Activate return input to this dialog after Form1's window has been changed.
      Focus()
      Activate()
   End Sub

   Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
      If CheckBox3.Checked = True Then
         Form1.TopMost = True
         Settings1.Default.TopMost = True
      Else
         Form1.TopMost = False
         Settings1.Default.TopMost = False
      End If
      Focus()
      Activate()
   End Sub

   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
      ' Persists every change made through this dialog. Without this, all changes except CheckBox6
      ' live only in memory for the session, then the dialog disposes itself.
      Settings1.Default.Save()
      Form1.Activate()
      Me.Dispose()
   End Sub

   Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
      ' Converts percent back to a fraction, so 60 gives 0.6. It is stored as Single and applied
      ' at once to both this form and Form1.
      Settings1.Default.Opacity = CSng(TrackBar1.Value * 0.01)
      Label3.Text = CStr(TrackBar1.Value)
      Me.Opacity = TrackBar1.Value * 0.01
      Form1.Opacity = TrackBar1.Value * 0.01
   End Sub

   ''' <summary>
   ''' Process.Start with a URL opens it in the shell's default handler.
   ''' </summary>
   Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
      Process.Start("http://tvradio.example/")
   End Sub

   Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
      Process.Start("http://guestbook.tvradio.example/")
   End Sub

   ''' <summary>
   ''' A second handler on the same Load event, assigning the same opacity as Form2_Load.
   ''' </summary>
   Private Sub Form2_LoadOpacity(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Me.Opacity = Settings1.Default.Opacity
   End Sub

   Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
      Process.Start("http://tvradio.example/rekloff.htm")
   End Sub

   Private Sub TrackBar2_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
      Settings1.Default.balance = TrackBar2.Value
      ' The value goes straight to the embedded Windows Media Player. Its balance runs from full
      ' left at -100 to full right at 100.
      Form1.AxWindowsMediaPlayer1.settings.balance = TrackBar2.Value
      Label5.Text = CStr(TrackBar2.Value)
   End Sub

   Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
      If CheckBox5.Checked = False Then
         hotkeys = True
         Settings1.Default.hotkeys = True
      Else
         hotkeys = False
         Settings1.Default.hotkeys = False
      End If
   End Sub

   Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
      ' When the file is absent the method returns early, so neither the style field nor the
      ' setting changes.
      If Not System.IO.File.Exists(Application.StartupPath & "\skins\" & Me.ComboBox1.Text) Then
         Return
      End If
      ' Declared outside the Try so Finally can close the reader after any exception.
      Dim sr As IO.StreamReader = Nothing
      Try
         Dim filename As String = Application.StartupPath & "\skins\" & Me.ComboBox1.Text
         If System.IO.File.Exists(filename) Then
            Dim str As String
            sr = IO.File.OpenText(filename)
            ' The skin file is read strictly in order, one line per item. The first four lines are
            ' color names: form background, list background, label text and list text. The fifth
            ' is an image file name or "Nothing". The sixth is "True" to show the list. The
            ' seventh is "True" for Standard buttons and anything else for Popup.
            colorName = sr.ReadLine
            ' Color sets the shared skinColor from colorName. An unknown name, or Nothing past the
            ' end of the file, keeps the previous color.
            Color()
            Form1.BackColor = skinColor
            Form1.TrackBar1.BackColor = skinColor

            colorName = sr.ReadLine
            Color()
            Form1.ListBox1.BackColor = skinColor
            Form1.ComboBox1.BackColor = skinColor

            colorName = sr.ReadLine
            Color()
            Form1.Label1.ForeColor = skinColor
            Form1.Label2.ForeColor = skinColor
            Form1.Label3.ForeColor = skinColor

            colorName = sr.ReadLine
            Color()
            Form1.ListBox1.ForeColor = skinColor
            Form1.ComboBox1.ForeColor = skinColor

            str = sr.ReadLine
            ' Past the end of the file, ReadLine gives Nothing, which does not equal "Nothing".
            ' Path.Combine then throws on the null part and the Catch block resets the whole skin.
            If str = "Nothing" Then
               Form1.BackgroundImage = Nothing
            Else
               ' A missing or unreadable image throws here and also lands in Catch. That undoes
               ' the four colors already applied from this file.
               Form1.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, "skins", str))
            End If

            str = sr.ReadLine
            ' Any sixth line other than exactly "True", including a missing one, hides the list.
            If str = "True" Then
               showlist = True
            Else
               showlist = False
            End If

            str = sr.ReadLine
            If str = "True" Then
               Form1.Button1.FlatStyle = FlatStyle.Standard
               Form1.Button2.FlatStyle = FlatStyle.Standard
               Form1.Button15.FlatStyle = FlatStyle.Standard
               Form1.Button9.FlatStyle = FlatStyle.Standard
               Form1.Button10.FlatStyle = FlatStyle.Standard
               Form1.Button7.FlatStyle = FlatStyle.Standard
               Form1.Button5.FlatStyle = FlatStyle.Standard
               Form1.Button6.FlatStyle = FlatStyle.Standard
               Form1.Button3.FlatStyle = FlatStyle.Standard
               Form1.Button4.FlatStyle = FlatStyle.Standard
               Form1.Button8.FlatStyle = FlatStyle.Standard
            Else
               Form1.Button1.FlatStyle = FlatStyle.Popup
               Form1.Button2.FlatStyle = FlatStyle.Popup
               Form1.Button15.FlatStyle = FlatStyle.Popup
               Form1.Button9.FlatStyle = FlatStyle.Popup
               Form1.Button10.FlatStyle = FlatStyle.Popup
               Form1.Button7.FlatStyle = FlatStyle.Popup
               Form1.Button5.FlatStyle = FlatStyle.Popup
               Form1.Button6.FlatStyle = FlatStyle.Popup
               Form1.Button3.FlatStyle = FlatStyle.Popup
               Form1.Button4.FlatStyle = FlatStyle.Popup
               Form1.Button8.FlatStyle = FlatStyle.Popup
            End If

            sr.Close()
         End If

      Catch ex As Exception
         ' The fallback restores system colors, no background image, a visible list and Standard
         ' buttons, whatever part of the skin had been applied.
         Form1.BackColor = SystemColors.Control
         Form1.TrackBar1.BackColor = SystemColors.Control

         Form1.ListBox1.BackColor = SystemColors.Window
         Form1.ComboBox1.BackColor = SystemColors.Window

         Form1.Label1.ForeColor = SystemColors.ControlText
         Form1.Label2.ForeColor = SystemColors.ControlText
         Form1.Label3.ForeColor = SystemColors.ControlText

         Form1.ListBox1.ForeColor = SystemColors.ControlText
         Form1.ComboBox1.ForeColor = SystemColors.ControlText

         Form1.BackgroundImage = Nothing
         showlist = True

         Form1.Button1.FlatStyle = FlatStyle.Standard
         Form1.Button2.FlatStyle = FlatStyle.Standard
         Form1.Button15.FlatStyle = FlatStyle.Standard
         Form1.Button9.FlatStyle = FlatStyle.Standard
         Form1.Button10.FlatStyle = FlatStyle.Standard
         Form1.Button7.FlatStyle = FlatStyle.Standard
         Form1.Button5.FlatStyle = FlatStyle.Standard
         Form1.Button6.FlatStyle = FlatStyle.Standard
         Form1.Button3.FlatStyle = FlatStyle.Standard
         Form1.Button4.FlatStyle = FlatStyle.Standard
         Form1.Button8.FlatStyle = FlatStyle.Standard
      Finally
         If sr IsNot Nothing Then sr.Close()
      End Try

      ' The name is recorded even when loading fell back to defaults in Catch.
      style = Me.ComboBox1.Text

      Settings1.Default.style = style
   End Sub

   Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
      ' Copies the chosen server into the shared field and the setting. It reaches disk only when
      ' Button1 saves.
      server = Me.ComboBox6.Text
      Settings1.Default.server = server
   End Sub

   ''' <summary>
   ''' Maps the name in colorName to skinColor. An unrecognised name leaves skinColor as the
   ''' previous call set it, so that skin line reuses the color before it.
   ''' </summary>
   Private Sub Color()
      ' Names are compared as exact strings against this fixed set. For example, a line "Aqua"
      ' sets Color.Aqua, while "aqua" matches no branch and leaves skinColor unchanged.
      If colorName = "Control" Then
         skinColor = SystemColors.Control
      ElseIf colorName = "Window" Then
         skinColor = SystemColors.Window
      ElseIf colorName = "Aqua" Then
         skinColor = System.Drawing.Color.Aqua
      ElseIf colorName = "LightCyan" Then
         skinColor = System.Drawing.Color.LightCyan
      ElseIf colorName = "ControlText" Then
         skinColor = SystemColors.ControlText
      ElseIf colorName = "DarkGray" Then
         skinColor = System.Drawing.Color.DarkGray
      ElseIf colorName = "Red" Then
         skinColor = System.Drawing.Color.Red
      ElseIf colorName = "OrangeRed" Then
         skinColor = System.Drawing.Color.OrangeRed
      ElseIf colorName = "Orange" Then
         skinColor = System.Drawing.Color.Orange
      ElseIf colorName = "Violet" Then
         skinColor = System.Drawing.Color.Violet
      ElseIf colorName = "NavajoWhite" Then
         skinColor = System.Drawing.Color.NavajoWhite
      ElseIf colorName = "Magenta" Then
         skinColor = System.Drawing.Color.Magenta
      ElseIf colorName = "Pink" Then
         skinColor = System.Drawing.Color.Pink
      ElseIf colorName = "LavenderBlush" Then
         skinColor = System.Drawing.Color.LavenderBlush
      ElseIf colorName = "Lavender" Then
         skinColor = System.Drawing.Color.Lavender
      ElseIf colorName = "GhostWhite" Then
         skinColor = System.Drawing.Color.GhostWhite
      ElseIf colorName = "Lime" Then
         skinColor = System.Drawing.Color.Lime
      ElseIf colorName = "Honeydew" Then
         skinColor = System.Drawing.Color.Honeydew
      ElseIf colorName = "Cyan" Then
         skinColor = System.Drawing.Color.Cyan
      ElseIf colorName = "White" Then
         skinColor = System.Drawing.Color.White
      ElseIf colorName = "LightGray" Then
         skinColor = System.Drawing.Color.LightGray
      ElseIf colorName = "Black" Then
         skinColor = System.Drawing.Color.Black
      ElseIf colorName = "LightYellow" Then
         skinColor = System.Drawing.Color.LightYellow
      ElseIf colorName = "Indigo" Then
         skinColor = System.Drawing.Color.Indigo
      ElseIf colorName = "DodgerBlue" Then
         skinColor = System.Drawing.Color.DodgerBlue
      ElseIf colorName = "PaleGreen" Then
         skinColor = System.Drawing.Color.PaleGreen
      ElseIf colorName = "Blue" Then
         skinColor = System.Drawing.Color.Blue
      ElseIf colorName = "Yellow" Then
         skinColor = System.Drawing.Color.Yellow
      ElseIf colorName = "Brown" Then
         skinColor = System.Drawing.Color.Brown
      End If
   End Sub

   Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
      ' Unlike the other options, this one saves the settings file immediately rather than waiting
      ' for Button1.
      If CheckBox6.Checked = True Then
         escape = True
         Settings1.Default.escape = True
      Else
         escape = False
         Settings1.Default.escape = False
      End If
      Settings1.Default.Save()
   End Sub
End Class
