<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
   Inherits System.Windows.Forms.Form

   'Форма переопределяет dispose для очистки списка компонентов.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      Try
         If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
         End If
      Finally
         MyBase.Dispose(disposing)
      End Try
   End Sub

   'Является обязательной для конструктора форм Windows Forms
   Private components As System.ComponentModel.IContainer

   'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
   'Для ее изменения используйте конструктор форм Windows Form.  
   'Не изменяйте ее в редакторе исходного кода.
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
      Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
      Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer
      Me.TrackBar1 = New System.Windows.Forms.TrackBar
      Me.ListBox1 = New System.Windows.Forms.ListBox
      Me.ComboBox1 = New System.Windows.Forms.ComboBox
      Me.Label1 = New System.Windows.Forms.Label
      Me.Label2 = New System.Windows.Forms.Label
      Me.Label3 = New System.Windows.Forms.Label
      Me.Button1 = New System.Windows.Forms.Button
      Me.Button2 = New System.Windows.Forms.Button
      Me.Button3 = New System.Windows.Forms.Button
      Me.Button4 = New System.Windows.Forms.Button
      Me.Button5 = New System.Windows.Forms.Button
      Me.Button6 = New System.Windows.Forms.Button
      Me.Button7 = New System.Windows.Forms.Button
      Me.Button8 = New System.Windows.Forms.Button
      Me.Button9 = New System.Windows.Forms.Button
      Me.Button10 = New System.Windows.Forms.Button
      Me.Button15 = New System.Windows.Forms.Button
      CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'NotifyIcon1
      '
      Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
      Me.NotifyIcon1.Text = "BriviRo"
      '
      'AxWindowsMediaPlayer1
      '
      Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(4, 4)
      Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
      Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(320, 240)
      Me.AxWindowsMediaPlayer1.TabIndex = 0
      '
      'Label2
      '
      Me.Label2.Location = New System.Drawing.Point(330, 4)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(166, 16)
      Me.Label2.TabIndex = 1
      Me.Label2.Text = "Плейлист:"
      '
      'ComboBox1
      '
      Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.ComboBox1.FormattingEnabled = True
      Me.ComboBox1.Location = New System.Drawing.Point(330, 22)
      Me.ComboBox1.Name = "ComboBox1"
      Me.ComboBox1.Size = New System.Drawing.Size(166, 21)
      Me.ComboBox1.TabIndex = 2
      '
      'ListBox1
      '
      Me.ListBox1.FormattingEnabled = True
      Me.ListBox1.Location = New System.Drawing.Point(330, 48)
      Me.ListBox1.Name = "ListBox1"
      Me.ListBox1.Size = New System.Drawing.Size(166, 199)
      Me.ListBox1.TabIndex = 3
      '
      'Label1
      '
      Me.Label1.Location = New System.Drawing.Point(4, 250)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(288, 16)
      Me.Label1.TabIndex = 4
      Me.Label1.Text = "Канал не выбран"
      '
      'Button1
      '
      Me.Button1.Image = Global.BriviRo.My.Resources.Resources.play
      Me.Button1.Location = New System.Drawing.Point(4, 270)
      Me.Button1.Name = "Button1"
      Me.Button1.Size = New System.Drawing.Size(30, 30)
      Me.Button1.TabIndex = 5
      Me.Button1.UseVisualStyleBackColor = True
      '
      'Button2
      '
      Me.Button2.Image = Global.BriviRo.My.Resources.Resources._stop
      Me.Button2.Location = New System.Drawing.Point(36, 270)
      Me.Button2.Name = "Button2"
      Me.Button2.Size = New System.Drawing.Size(30, 30)
      Me.Button2.TabIndex = 6
      Me.Button2.UseVisualStyleBackColor = True
      '
      'Button3
      '
      Me.Button3.Image = Global.BriviRo.My.Resources.Resources.full
      Me.Button3.Location = New System.Drawing.Point(68, 270)
      Me.Button3.Name = "Button3"
      Me.Button3.Size = New System.Drawing.Size(30, 30)
      Me.Button3.TabIndex = 7
      Me.Button3.UseVisualStyleBackColor = True
      '
      'Button4
      '
      Me.Button4.Image = Global.BriviRo.My.Resources.Resources.list1
      Me.Button4.Location = New System.Drawing.Point(100, 270)
      Me.Button4.Name = "Button4"
      Me.Button4.Size = New System.Drawing.Size(30, 30)
      Me.Button4.TabIndex = 8
      Me.Button4.UseVisualStyleBackColor = True
      '
      'Button5
      '
      Me.Button5.Image = Global.BriviRo.My.Resources.Resources.volON
      Me.Button5.Location = New System.Drawing.Point(132, 270)
      Me.Button5.Name = "Button5"
      Me.Button5.Size = New System.Drawing.Size(30, 30)
      Me.Button5.TabIndex = 9
      Me.Button5.UseVisualStyleBackColor = True
      '
      'Button6
      '
      Me.Button6.Image = Global.BriviRo.My.Resources.Resources.love_plus
      Me.Button6.Location = New System.Drawing.Point(164, 270)
      Me.Button6.Name = "Button6"
      Me.Button6.Size = New System.Drawing.Size(30, 30)
      Me.Button6.TabIndex = 10
      Me.Button6.UseVisualStyleBackColor = True
      '
      'Button7
      '
      Me.Button7.Image = Global.BriviRo.My.Resources.Resources.love_minus
      Me.Button7.Location = New System.Drawing.Point(196, 270)
      Me.Button7.Name = "Button7"
      Me.Button7.Size = New System.Drawing.Size(30, 30)
      Me.Button7.TabIndex = 11
      Me.Button7.UseVisualStyleBackColor = True
      '
      'Button8
      '
      Me.Button8.Image = Global.BriviRo.My.Resources.Resources.my_plus
      Me.Button8.Location = New System.Drawing.Point(228, 270)
      Me.Button8.Name = "Button8"
      Me.Button8.Size = New System.Drawing.Size(30, 30)
      Me.Button8.TabIndex = 12
      Me.Button8.UseVisualStyleBackColor = True
      '
      'Button9
      '
      Me.Button9.Image = Global.BriviRo.My.Resources.Resources.my_minus
      Me.Button9.Location = New System.Drawing.Point(260, 270)
      Me.Button9.Name = "Button9"
      Me.Button9.Size = New System.Drawing.Size(30, 30)
      Me.Button9.TabIndex = 13
      Me.Button9.UseVisualStyleBackColor = True
      '
      'Button10
      '
      Me.Button10.Image = Global.BriviRo.My.Resources.Resources.settings
      Me.Button10.Location = New System.Drawing.Point(432, 270)
      Me.Button10.Name = "Button10"
      Me.Button10.Size = New System.Drawing.Size(30, 30)
      Me.Button10.TabIndex = 14
      Me.Button10.UseVisualStyleBackColor = True
      '
      'Button15
      '
      Me.Button15.Image = Global.BriviRo.My.Resources.Resources.info
      Me.Button15.Location = New System.Drawing.Point(464, 270)
      Me.Button15.Name = "Button15"
      Me.Button15.Size = New System.Drawing.Size(30, 30)
      Me.Button15.TabIndex = 15
      Me.Button15.UseVisualStyleBackColor = True
      '
      'Label3
      '
      Me.Label3.Location = New System.Drawing.Point(298, 252)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(128, 16)
      Me.Label3.TabIndex = 16
      Me.Label3.Text = "Громкость"
      Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'TrackBar1
      '
      Me.TrackBar1.Location = New System.Drawing.Point(298, 270)
      Me.TrackBar1.Maximum = 100
      Me.TrackBar1.Name = "TrackBar1"
      Me.TrackBar1.Size = New System.Drawing.Size(128, 45)
      Me.TrackBar1.TabIndex = 17
      Me.TrackBar1.TickFrequency = 10
      '
      'Form1
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(500, 310)
      Me.Controls.Add(Me.TrackBar1)
      Me.Controls.Add(Me.Label3)
      Me.Controls.Add(Me.Button15)
      Me.Controls.Add(Me.Button10)
      Me.Controls.Add(Me.Button9)
      Me.Controls.Add(Me.Button8)
      Me.Controls.Add(Me.Button7)
      Me.Controls.Add(Me.Button6)
      Me.Controls.Add(Me.Button5)
      Me.Controls.Add(Me.Button4)
      Me.Controls.Add(Me.Button3)
      Me.Controls.Add(Me.Button2)
      Me.Controls.Add(Me.Button1)
      Me.Controls.Add(Me.Label1)
      Me.Controls.Add(Me.ListBox1)
      Me.Controls.Add(Me.ComboBox1)
      Me.Controls.Add(Me.Label2)
      Me.Controls.Add(Me.AxWindowsMediaPlayer1)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.MaximizeBox = False
      Me.Name = "Form1"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "BriviRo"
      CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
   Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
   Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
   Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
   Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents Button1 As System.Windows.Forms.Button
   Friend WithEvents Button2 As System.Windows.Forms.Button
   Friend WithEvents Button3 As System.Windows.Forms.Button
   Friend WithEvents Button4 As System.Windows.Forms.Button
   Friend WithEvents Button5 As System.Windows.Forms.Button
   Friend WithEvents Button6 As System.Windows.Forms.Button
   Friend WithEvents Button7 As System.Windows.Forms.Button
   Friend WithEvents Button8 As System.Windows.Forms.Button
   Friend WithEvents Button9 As System.Windows.Forms.Button
   Friend WithEvents Button10 As System.Windows.Forms.Button
   Friend WithEvents Button15 As System.Windows.Forms.Button
End Class
