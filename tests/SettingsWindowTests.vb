''' <summary>
''' Drives the settings window's controls and checks their effect on the main window, the shared
''' module fields and Settings1.Default. Most tests set a stored value and then call OpenSettings,
''' so the window loads that value. Slider changes go through Raise, because assigning Value does
''' not raise Scroll. Tests that Save before and Reload after check that a change reached the saved
''' settings, not only memory.
''' </summary>
Public Class SettingsWindowTests
   Inherits WindowsTest

   <Fact>
   Public Sub OpacitySliderSetsBothWindowsAndTheSetting()
      OpenSettings()
      Settings.TrackBar1.Value = 70
      Raise(Settings.TrackBar1, "OnScroll")
      Assert.Equal(0.7F, Settings1.Default.Opacity)
      ' 70 on the slider becomes 0.7 in the setting, and the forms' Opacity is compared only to
      ' two decimal places.
      Assert.Equal(0.7, Settings.Opacity, 2)
      Assert.Equal(0.7, Main.Opacity, 2)
      Assert.Equal("70", Settings.Label3.Text)
   End Sub

   <Fact>
   Public Sub AlwaysOnTopFollowsTheBoxBothWays()
      Settings1.Default.TopMost = False
      OpenSettings()
      ' Assigning Checked raises CheckedChanged, so no Raise is needed here.
      Settings.CheckBox3.Checked = True
      Assert.True(Main.TopMost)
      Assert.True(Settings1.Default.TopMost)
      Settings.CheckBox3.Checked = False
      Assert.False(Main.TopMost)
      Assert.False(Settings1.Default.TopMost)
   End Sub

   <Fact>
   Public Sub StoredTrayOptionMovesTheMainWindowToTheTray()
      Settings1.Default.Notify = True
      OpenSettings()
      Assert.True(Settings.CheckBox1.Checked)
      Assert.True(Main.NotifyIcon1.Visible)
      Assert.False(Main.ShowInTaskbar)
   End Sub

   <Fact>
   Public Sub BalanceSliderSetsThePlayerTheSettingAndTheLabel()
      OpenSettings()
      Settings.TrackBar2.Value = 40
      Raise(Settings.TrackBar2, "OnScroll")
      Assert.Equal(40, Main.AxWindowsMediaPlayer1.settings.balance)
      Assert.Equal(40, Settings1.Default.balance)
      Assert.Equal("40", Settings.Label5.Text)
   End Sub

   <Fact>
   Public Sub MediaKeysBoxIsInverted()
      Settings1.Default.hotkeys = True
      OpenSettings()
      Assert.False(Settings.CheckBox5.Checked)
      ' Checking the inverted box turns media keys off, so hotkeys becomes False.
      Settings.CheckBox5.Checked = True
      Assert.False(hotkeys)
      Assert.False(Settings1.Default.hotkeys)
   End Sub

   <Fact>
   Public Sub EscapeBoxIsSavedAtOnce()
      Settings1.Default.escape = False
      Settings1.Default.Save()
      OpenSettings()
      Settings.CheckBox6.Checked = True
      Assert.True(escape)
      ' Reload reads the saved settings, so True here shows that the box saved its value at once,
      ' before any close.
      Settings1.Default.Reload()
      Assert.True(Settings1.Default.escape)
   End Sub

   <Fact>
   Public Sub ChosenSkinRestylesTheMainWindow()
      Using bitmap As New Drawing.Bitmap(4, 4)
         bitmap.Save(IO.Path.Combine(Skins, "back.png"))
      End Using
      ' The second colour is unknown, so it reuses the first.
      IO.File.WriteAllLines(IO.Path.Combine(Skins, "Test.btv"), {"Aqua", "Plaid", "Red", "Yellow", "back.png", "False", "False"})
      OpenSettings()
      Settings.ComboBox1.SelectedItem = "Test.btv"
      ' The first colour sets the form's background and, through the reused second colour, the
      ' playlist's background. The third and fourth colours set Label3 and ComboBox1.
      Assert.Equal(Drawing.Color.Aqua, Main.BackColor)
      Assert.Equal(Drawing.Color.Aqua, Main.ListBox1.BackColor)
      Assert.Equal(Drawing.Color.Red, Main.Label3.ForeColor)
      Assert.Equal(Drawing.Color.Yellow, Main.ComboBox1.ForeColor)
      Assert.NotNull(Main.BackgroundImage)
      Assert.Equal(FlatStyle.Popup, Main.Button15.FlatStyle)
      Assert.Equal("Test.btv", Settings1.Default.style)
      Settings.Button1.PerformClick()
      ' The Activated handler copies showlist to the playlist's visibility, and this skin turned
      ' showlist off.
      Raise(Main, "OnActivated")
      Assert.False(Main.ListBox1.Visible)
   End Sub

   <Fact>
   Public Sub BrokenSkinFallsBackAndMissingSkinStoresNothing()
      Settings1.Default.style = "Default"
      IO.File.WriteAllLines(IO.Path.Combine(Skins, "Red.btv"), {"Red", "Red", "Red", "Red", "Nothing", "False", "False"})
      IO.File.WriteAllLines(IO.Path.Combine(Skins, "Broken.btv"), {"Red", "Red", "Red", "Red", "missing.png", "False", "False"})
      IO.File.WriteAllLines(IO.Path.Combine(Skins, "Gone.btv"), {"Red"})
      OpenSettings()
      Settings.ComboBox1.SelectedItem = "Red.btv"
      ' Red.btv is applied first so the fallback from Broken.btv's missing image has colours to
      ' undo. The broken choice is still stored.
      Settings.ComboBox1.SelectedItem = "Broken.btv"
      Assert.Equal(Drawing.SystemColors.Control, Main.BackColor)
      Assert.Null(Main.BackgroundImage)
      Assert.True(showlist)
      Assert.Equal(FlatStyle.Standard, Main.Button1.FlatStyle)
      Assert.Equal("Broken.btv", Settings1.Default.style)
      IO.File.Delete(IO.Path.Combine(Skins, "Gone.btv"))
      ' Gone.btv stays listed but its file is deleted, so neither style nor the setting changes.
      Settings.ComboBox1.SelectedItem = "Gone.btv"
      Assert.Equal("Broken.btv", style)
      Assert.Equal("Broken.btv", Settings1.Default.style)
   End Sub

   <Fact>
   Public Sub PlaylistServerFollowsTheChoice()
      Settings1.Default.server = "http://tvradio.example/"
      OpenSettings()
      Settings.ComboBox6.SelectedIndex = 0
      ' Index 0 of ComboBox6 is the mirror address, and it is written to both the module field and
      ' the setting.
      Assert.Equal("http://mirror.tvradio.example/", server)
      Assert.Equal("http://mirror.tvradio.example/", Settings1.Default.server)
   End Sub

   <Fact>
   Public Sub CloseSavesTheSettingsAndReleasesTheWindow()
      Settings1.Default.TopMost = False
      Settings1.Default.Save()
      OpenSettings()
      ' The window is kept in a variable because reading Settings after the close would create a
      ' new one.
      Dim window = Settings
      window.CheckBox3.Checked = True
      window.Button1.PerformClick()
      Assert.True(window.IsDisposed)
      Settings1.Default.Reload()
      Assert.True(Settings1.Default.TopMost)
   End Sub
End Class
