<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test works on the program's own default instances and releases them when it ends. The
' program lists the skins beside the exe that runs it, here the test host, so the shipped skins are
' copied there for the test.
Public MustInherit Class WindowsTest
   Implements IDisposable

   ''' <summary>
   ''' Application.StartupPath is the test host's folder, so the skins go there; Dispose deletes
   ''' this folder and everything in it.
   ''' </summary>
   Protected ReadOnly Skins As String = IO.Path.Combine(Application.StartupPath, "skins")

   Public Sub New()
      IO.Directory.CreateDirectory(Skins)
      For Each shipped In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "skins"))
         ' Overwrite is on, so a file already copied earlier does not make the constructor throw.
         IO.File.Copy(shipped, IO.Path.Combine(Skins, IO.Path.GetFileName(shipped)), True)
      Next
   End Sub

   Protected ReadOnly Property Main As BriviRo.Form1
      Get
         ' Reading the default instance creates a form when none exists, so each test gets fresh
         ' windows after Dispose clears them.
         Return BriviRo.My.MyProject.Forms.Form1
      End Get
   End Property

   Protected ReadOnly Property Settings As BriviRo.Form2
      Get
         Return BriviRo.My.MyProject.Forms.Form2
      End Get
   End Property

   Protected Sub OpenSettings()
      Main.Show()
      Main.Button10.PerformClick()
   End Sub

   ' Raises an event that only the user or the window manager raises, such as Scroll or Activated.
   Protected Shared Sub Raise(target As Control, handler As String)
      ' Looks up a protected handler, such as OnScroll, by name on the runtime type and invokes it
      ' with empty event arguments.
      target.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
   End Sub

   Public Sub Dispose() Implements IDisposable.Dispose
      ' Assigning Nothing to a default instance disposes that form.
      BriviRo.My.MyProject.Forms.Form2 = Nothing
      BriviRo.My.MyProject.Forms.Form1 = Nothing
      IO.Directory.Delete(Skins, True)
   End Sub
End Class

Public Class MainWindowTests
   Inherits WindowsTest

   Private Class Start
      Inherits BriviRo.My.MyApplication

      ''' <summary>
      ''' OnCreateMainForm is protected, so this subclass calls it and returns the MainForm it set,
      ''' without running the application.
      ''' </summary>
      Public Function CreateMainForm() As Form
         OnCreateMainForm()
         Return MainForm
      End Function
   End Class

   <Fact>
   Public Sub StartCreatesTheMainWindowWithItsControls()
      Dim window = Assert.IsType(Of BriviRo.Form1)(New Start().CreateMainForm())
      Assert.NotNull(window.NotifyIcon1.Icon)
      Assert.Contains(window.AxWindowsMediaPlayer1, window.Controls.Cast(Of Control)())
      Assert.Contains(window.Button15, window.Controls.Cast(Of Control)())
   End Sub

   <Fact>
   Public Sub SettingsButtonOpensTheSettingsWindowFromTheStoredSettings()
      BriviRo.Settings1.Default.Opacity = 0.75
      BriviRo.Settings1.Default.balance = -30
      ' Hotkeys stored as False shows as a checked CheckBox5, because that box is inverted.
      BriviRo.Settings1.Default.hotkeys = False
      BriviRo.Settings1.Default.server = "http://tvradio.example/"
      OpenSettings()
      Assert.True(Settings.Visible)
      Assert.Equal(0, Settings.TabControl1.SelectedIndex)
      ' The stored opacity 0.75 appears on TrackBar1 scaled by 100, as 75.
      Assert.Equal(75, Settings.TrackBar1.Value)
      Assert.Equal(-30, Settings.TrackBar2.Value)
      Assert.True(Settings.CheckBox5.Checked)
      Assert.Equal("http://tvradio.example/", Settings.ComboBox6.Text)
      Assert.Contains(Of Object)("Default.btv", Settings.ComboBox1.Items.Cast(Of Object)())
   End Sub

   <Fact>
   Public Sub AboutButtonOpensTheAboutTabOnce()
      Main.Show()
      Main.Button15.PerformClick()
      ' Button15 sets openAboutTab, so the window opens on tab 3. After closing it and reopening
      ' it through Button10, the flag no longer applies and tab 0 shows.
      Assert.Equal(3, Settings.TabControl1.SelectedIndex)
      Settings.Button1.PerformClick()
      Main.Button10.PerformClick()
      Assert.Equal(0, Settings.TabControl1.SelectedIndex)
   End Sub
End Class
