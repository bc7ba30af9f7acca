<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
      Me.Button1 = New System.Windows.Forms.Button
      Me.CheckBox1 = New System.Windows.Forms.CheckBox
      Me.CheckBox3 = New System.Windows.Forms.CheckBox
      Me.Label6 = New System.Windows.Forms.Label
      Me.TabControl1 = New System.Windows.Forms.TabControl
      Me.TabPage1 = New System.Windows.Forms.TabPage
      Me.GroupBox2 = New System.Windows.Forms.GroupBox
      Me.Label3 = New System.Windows.Forms.Label
      Me.Label1 = New System.Windows.Forms.Label
      Me.Label7 = New System.Windows.Forms.Label
      Me.TrackBar1 = New System.Windows.Forms.TrackBar
      Me.GroupBox3 = New System.Windows.Forms.GroupBox
      Me.ComboBox1 = New System.Windows.Forms.ComboBox
      Me.GroupBox1 = New System.Windows.Forms.GroupBox
      Me.TabPage2 = New System.Windows.Forms.TabPage
      Me.GroupBox12 = New System.Windows.Forms.GroupBox
      Me.ComboBox6 = New System.Windows.Forms.ComboBox
      Me.GroupBox4 = New System.Windows.Forms.GroupBox
      Me.Label19 = New System.Windows.Forms.Label
      Me.Label5 = New System.Windows.Forms.Label
      Me.Label18 = New System.Windows.Forms.Label
      Me.TrackBar2 = New System.Windows.Forms.TrackBar
      Me.Label2 = New System.Windows.Forms.Label
      Me.TabPage3 = New System.Windows.Forms.TabPage
      Me.GroupBox13 = New System.Windows.Forms.GroupBox
      Me.CheckBox6 = New System.Windows.Forms.CheckBox
      Me.CheckBox5 = New System.Windows.Forms.CheckBox
      Me.TabPage4 = New System.Windows.Forms.TabPage
      Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
      Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
      Me.Label14 = New System.Windows.Forms.Label
      Me.Label8 = New System.Windows.Forms.Label
      Me.Label9 = New System.Windows.Forms.Label
      Me.Label10 = New System.Windows.Forms.Label
      Me.Label11 = New System.Windows.Forms.Label
      Me.Label12 = New System.Windows.Forms.Label
      Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
      Me.Label13 = New System.Windows.Forms.Label
      Me.Label15 = New System.Windows.Forms.Label
      Me.Label16 = New System.Windows.Forms.Label
      Me.TrackBar3 = New System.Windows.Forms.TrackBar
      Me.GroupBox6 = New System.Windows.Forms.GroupBox
      Me.ComboBox3 = New System.Windows.Forms.ComboBox
      Me.GroupBox7 = New System.Windows.Forms.GroupBox
      Me.Label4 = New System.Windows.Forms.Label
      Me.Label17 = New System.Windows.Forms.Label
      Me.Label20 = New System.Windows.Forms.Label
      Me.TrackBar4 = New System.Windows.Forms.TrackBar
      Me.Label21 = New System.Windows.Forms.Label
      Me.Label22 = New System.Windows.Forms.Label
      Me.GroupBox8 = New System.Windows.Forms.GroupBox
      Me.ComboBox4 = New System.Windows.Forms.ComboBox
      Me.GroupBox9 = New System.Windows.Forms.GroupBox
      Me.Label23 = New System.Windows.Forms.Label
      Me.Label24 = New System.Windows.Forms.Label
      Me.Label25 = New System.Windows.Forms.Label
      Me.TrackBar5 = New System.Windows.Forms.TrackBar
      Me.Label26 = New System.Windows.Forms.Label
      Me.Label27 = New System.Windows.Forms.Label
      Me.GroupBox10 = New System.Windows.Forms.GroupBox
      Me.ComboBox5 = New System.Windows.Forms.ComboBox
      Me.GroupBox11 = New System.Windows.Forms.GroupBox
      Me.Label28 = New System.Windows.Forms.Label
      Me.Label29 = New System.Windows.Forms.Label
      Me.Label30 = New System.Windows.Forms.Label
      Me.TrackBar6 = New System.Windows.Forms.TrackBar
      Me.Label31 = New System.Windows.Forms.Label
      Me.Label32 = New System.Windows.Forms.Label
      Me.CheckBox2 = New System.Windows.Forms.CheckBox
      Me.CheckBox4 = New System.Windows.Forms.CheckBox
      Me.TabControl1.SuspendLayout()
      Me.TabPage1.SuspendLayout()
      Me.GroupBox2.SuspendLayout()
      CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox3.SuspendLayout()
      Me.GroupBox1.SuspendLayout()
      Me.TabPage2.SuspendLayout()
      Me.GroupBox12.SuspendLayout()
      Me.GroupBox4.SuspendLayout()
      CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.TabPage3.SuspendLayout()
      Me.GroupBox13.SuspendLayout()
      Me.TabPage4.SuspendLayout()
      CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox6.SuspendLayout()
      Me.GroupBox7.SuspendLayout()
      CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox8.SuspendLayout()
      Me.GroupBox9.SuspendLayout()
      CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox10.SuspendLayout()
      Me.GroupBox11.SuspendLayout()
      CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'Button1
      '
      Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
      Me.Button1.Location = New System.Drawing.Point(253, 200)
      Me.Button1.Name = "Button1"
      Me.Button1.Size = New System.Drawing.Size(79, 23)
      Me.Button1.TabIndex = 0
      Me.Button1.Text = "Закрыть"
      Me.Button1.UseVisualStyleBackColor = True
      '
      'CheckBox1
      '
      Me.CheckBox1.AutoSize = True
      Me.CheckBox1.Enabled = False
      Me.CheckBox1.Location = New System.Drawing.Point(4, 43)
      Me.CheckBox1.Name = "CheckBox1"
      Me.CheckBox1.Size = New System.Drawing.Size(126, 17)
      Me.CheckBox1.TabIndex = 1
      Me.CheckBox1.Text = "Сворачивать в трей"
      Me.CheckBox1.UseVisualStyleBackColor = True
      '
      'CheckBox3
      '
      Me.CheckBox3.AutoSize = True
      Me.CheckBox3.Location = New System.Drawing.Point(4, 20)
      Me.CheckBox3.Name = "CheckBox3"
      Me.CheckBox3.Size = New System.Drawing.Size(116, 17)
      Me.CheckBox3.TabIndex = 3
      Me.CheckBox3.Text = "Поверх всех окон"
      Me.CheckBox3.UseVisualStyleBackColor = True
      '
      'Label6
      '
      Me.Label6.Location = New System.Drawing.Point(174, 31)
      Me.Label6.Name = "Label6"
      Me.Label6.Size = New System.Drawing.Size(170, 46)
      Me.Label6.TabIndex = 11
      '
      'TabControl1
      '
      Me.TabControl1.Controls.Add(Me.TabPage1)
      Me.TabControl1.Controls.Add(Me.TabPage2)
      Me.TabControl1.Controls.Add(Me.TabPage3)
      Me.TabControl1.Controls.Add(Me.TabPage4)
      Me.TabControl1.Location = New System.Drawing.Point(0, 0)
      Me.TabControl1.Name = "TabControl1"
      Me.TabControl1.SelectedIndex = 0
      Me.TabControl1.Size = New System.Drawing.Size(340, 196)
      Me.TabControl1.TabIndex = 12
      '
      'TabPage1
      '
      Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
      Me.TabPage1.Controls.Add(Me.GroupBox2)
      Me.TabPage1.Controls.Add(Me.GroupBox3)
      Me.TabPage1.Controls.Add(Me.GroupBox1)
      Me.TabPage1.Location = New System.Drawing.Point(4, 22)
      Me.TabPage1.Name = "TabPage1"
      Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
      Me.TabPage1.Size = New System.Drawing.Size(332, 170)
      Me.TabPage1.TabIndex = 0
      Me.TabPage1.Text = "Вид"
      '
      'GroupBox2
      '
      Me.GroupBox2.Controls.Add(Me.Label3)
      Me.GroupBox2.Controls.Add(Me.Label1)
      Me.GroupBox2.Controls.Add(Me.Label7)
      Me.GroupBox2.Controls.Add(Me.TrackBar1)
      Me.GroupBox2.Location = New System.Drawing.Point(168, 4)
      Me.GroupBox2.Name = "GroupBox2"
      Me.GroupBox2.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox2.TabIndex = 13
      Me.GroupBox2.TabStop = False
      Me.GroupBox2.Text = "Непрозрачность"
      '
      'Label3
      '
      Me.Label3.Location = New System.Drawing.Point(119, 13)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(29, 13)
      Me.Label3.TabIndex = 10
      Me.Label3.Text = "00"
      Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label1
      '
      Me.Label1.Location = New System.Drawing.Point(1, 11)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(156, 16)
      Me.Label1.TabIndex = 9
      '
      'Label7
      '
      Me.Label7.Location = New System.Drawing.Point(1, 36)
      Me.Label7.Name = "Label7"
      Me.Label7.Size = New System.Drawing.Size(156, 20)
      Me.Label7.TabIndex = 11
      Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'TrackBar1
      '
      Me.TrackBar1.Location = New System.Drawing.Point(6, 22)
      Me.TrackBar1.Maximum = 100
      Me.TrackBar1.Minimum = 60
      Me.TrackBar1.Name = "TrackBar1"
      Me.TrackBar1.Size = New System.Drawing.Size(147, 45)
      Me.TrackBar1.TabIndex = 8
      Me.TrackBar1.TickFrequency = 2
      Me.TrackBar1.Value = 100
      '
      'GroupBox3
      '
      Me.GroupBox3.Controls.Add(Me.ComboBox1)
      Me.GroupBox3.Location = New System.Drawing.Point(4, 78)
      Me.GroupBox3.Name = "GroupBox3"
      Me.GroupBox3.Size = New System.Drawing.Size(160, 55)
      Me.GroupBox3.TabIndex = 13
      Me.GroupBox3.TabStop = False
      Me.GroupBox3.Text = "Обложка"
      '
      'ComboBox1
      '
      Me.ComboBox1.BackColor = System.Drawing.Color.White
      Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.ComboBox1.FormattingEnabled = True
      Me.ComboBox1.Location = New System.Drawing.Point(4, 20)
      Me.ComboBox1.MaxDropDownItems = 16
      Me.ComboBox1.Name = "ComboBox1"
      Me.ComboBox1.Size = New System.Drawing.Size(152, 21)
      Me.ComboBox1.TabIndex = 0
      '
      'GroupBox1
      '
      Me.GroupBox1.Controls.Add(Me.CheckBox3)
      Me.GroupBox1.Controls.Add(Me.CheckBox1)
      Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox1.TabIndex = 12
      Me.GroupBox1.TabStop = False
      Me.GroupBox1.Text = "Поведение"
      '
      'TabPage2
      '
      Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
      Me.TabPage2.Controls.Add(Me.GroupBox12)
      Me.TabPage2.Controls.Add(Me.GroupBox4)
      Me.TabPage2.Controls.Add(Me.Label6)
      Me.TabPage2.Controls.Add(Me.Label2)
      Me.TabPage2.Location = New System.Drawing.Point(4, 22)
      Me.TabPage2.Name = "TabPage2"
      Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
      Me.TabPage2.Size = New System.Drawing.Size(332, 170)
      Me.TabPage2.TabIndex = 1
      Me.TabPage2.Text = "Воспроизведение"
      '
      'GroupBox12
      '
      Me.GroupBox12.Controls.Add(Me.ComboBox6)
      Me.GroupBox12.Location = New System.Drawing.Point(4, 4)
      Me.GroupBox12.Name = "GroupBox12"
      Me.GroupBox12.Size = New System.Drawing.Size(160, 55)
      Me.GroupBox12.TabIndex = 16
      Me.GroupBox12.TabStop = False
      Me.GroupBox12.Text = "Плейлист сервер"
      '
      'ComboBox6
      '
      Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.ComboBox6.FormattingEnabled = True
      Me.ComboBox6.Items.AddRange(New Object() {"http://mirror.tvradio.example/", "http://tvradio.example/"})
      Me.ComboBox6.Location = New System.Drawing.Point(4, 20)
      Me.ComboBox6.Name = "ComboBox6"
      Me.ComboBox6.Size = New System.Drawing.Size(152, 21)
      Me.ComboBox6.TabIndex = 0
      '
      'GroupBox4
      '
      Me.GroupBox4.Controls.Add(Me.Label19)
      Me.GroupBox4.Controls.Add(Me.Label5)
      Me.GroupBox4.Controls.Add(Me.Label18)
      Me.GroupBox4.Controls.Add(Me.TrackBar2)
      Me.GroupBox4.Location = New System.Drawing.Point(168, 4)
      Me.GroupBox4.Name = "GroupBox4"
      Me.GroupBox4.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox4.TabIndex = 14
      Me.GroupBox4.TabStop = False
      Me.GroupBox4.Text = "Баланс"
      '
      'Label19
      '
      Me.Label19.Location = New System.Drawing.Point(1, 36)
      Me.Label19.Name = "Label19"
      Me.Label19.Size = New System.Drawing.Size(156, 20)
      Me.Label19.TabIndex = 11
      Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'Label5
      '
      Me.Label5.Location = New System.Drawing.Point(119, 13)
      Me.Label5.Name = "Label5"
      Me.Label5.Size = New System.Drawing.Size(29, 13)
      Me.Label5.TabIndex = 10
      Me.Label5.Text = "00"
      Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label18
      '
      Me.Label18.Location = New System.Drawing.Point(1, 11)
      Me.Label18.Name = "Label18"
      Me.Label18.Size = New System.Drawing.Size(156, 16)
      Me.Label18.TabIndex = 9
      '
      'TrackBar2
      '
      Me.TrackBar2.Location = New System.Drawing.Point(6, 22)
      Me.TrackBar2.Maximum = 100
      Me.TrackBar2.Minimum = -100
      Me.TrackBar2.Name = "TrackBar2"
      Me.TrackBar2.Size = New System.Drawing.Size(147, 45)
      Me.TrackBar2.TabIndex = 8
      Me.TrackBar2.TickFrequency = 2
      '
      'Label2
      '
      Me.Label2.Location = New System.Drawing.Point(174, 1)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(201, 21)
      Me.Label2.TabIndex = 6
      '
      'TabPage3
      '
      Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
      Me.TabPage3.Controls.Add(Me.GroupBox13)
      Me.TabPage3.Location = New System.Drawing.Point(4, 22)
      Me.TabPage3.Name = "TabPage3"
      Me.TabPage3.Size = New System.Drawing.Size(332, 170)
      Me.TabPage3.TabIndex = 2
      Me.TabPage3.Text = "Управление"
      '
      'GroupBox13
      '
      Me.GroupBox13.Controls.Add(Me.CheckBox6)
      Me.GroupBox13.Controls.Add(Me.CheckBox5)
      Me.GroupBox13.Location = New System.Drawing.Point(4, 4)
      Me.GroupBox13.Name = "GroupBox13"
      Me.GroupBox13.Size = New System.Drawing.Size(324, 82)
      Me.GroupBox13.TabIndex = 13
      Me.GroupBox13.TabStop = False
      Me.GroupBox13.Text = "Клавиши"
      '
      'CheckBox6
      '
      Me.CheckBox6.AutoSize = True
      Me.CheckBox6.Location = New System.Drawing.Point(4, 43)
      Me.CheckBox6.Name = "CheckBox6"
      Me.CheckBox6.Size = New System.Drawing.Size(314, 17)
      Me.CheckBox6.TabIndex = 4
      Me.CheckBox6.Text = "Выходить из полноэкранного режима клавишей Escape."
      Me.CheckBox6.UseVisualStyleBackColor = True
      '
      'CheckBox5
      '
      Me.CheckBox5.AutoSize = True
      Me.CheckBox5.Location = New System.Drawing.Point(4, 20)
      Me.CheckBox5.Name = "CheckBox5"
      Me.CheckBox5.Size = New System.Drawing.Size(222, 17)
      Me.CheckBox5.TabIndex = 3
      Me.CheckBox5.Text = "Отключить мультимедийные клавиши;"
      Me.CheckBox5.UseVisualStyleBackColor = True
      '
      'TabPage4
      '
      Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
      Me.TabPage4.Controls.Add(Me.LinkLabel2)
      Me.TabPage4.Controls.Add(Me.LinkLabel1)
      Me.TabPage4.Controls.Add(Me.Label14)
      Me.TabPage4.Controls.Add(Me.Label8)
      Me.TabPage4.Controls.Add(Me.Label9)
      Me.TabPage4.Controls.Add(Me.Label10)
      Me.TabPage4.Controls.Add(Me.Label11)
      Me.TabPage4.Controls.Add(Me.Label12)
      Me.TabPage4.Location = New System.Drawing.Point(4, 22)
      Me.TabPage4.Name = "TabPage4"
      Me.TabPage4.Size = New System.Drawing.Size(332, 170)
      Me.TabPage4.TabIndex = 3
      Me.TabPage4.Text = "О программе"
      '
      'LinkLabel2
      '
      Me.LinkLabel2.AutoSize = True
      Me.LinkLabel2.Location = New System.Drawing.Point(107, 150)
      Me.LinkLabel2.Name = "LinkLabel2"
      Me.LinkLabel2.Size = New System.Drawing.Size(89, 13)
      Me.LinkLabel2.TabIndex = 17
      Me.LinkLabel2.TabStop = True
      Me.LinkLabel2.Text = "Оставить отзыв"
      '
      'LinkLabel1
      '
      Me.LinkLabel1.AutoSize = True
      Me.LinkLabel1.Location = New System.Drawing.Point(107, 130)
      Me.LinkLabel1.Name = "LinkLabel1"
      Me.LinkLabel1.Size = New System.Drawing.Size(96, 13)
      Me.LinkLabel1.TabIndex = 15
      Me.LinkLabel1.TabStop = True
      Me.LinkLabel1.Text = "http://tvradio.example/"
      '
      'Label14
      '
      Me.Label14.Location = New System.Drawing.Point(1, 131)
      Me.Label14.Name = "Label14"
      Me.Label14.Size = New System.Drawing.Size(99, 18)
      Me.Label14.TabIndex = 14
      Me.Label14.Text = "Сайт программы:"
      Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label8
      '
      Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.Label8.Location = New System.Drawing.Point(4, 51)
      Me.Label8.Name = "Label8"
      Me.Label8.Size = New System.Drawing.Size(325, 56)
      Me.Label8.TabIndex = 11
      Me.Label8.Text = "Автор не несет ответственности за любой ущерб, полученный в результате использова" & _
          "ния программы. Вы используете ее на свой страх и риск (и кошмар, и ужас, и страс" & _
          "ти-мордасти)."
      '
      'Label9
      '
      Me.Label9.Location = New System.Drawing.Point(107, 110)
      Me.Label9.Name = "Label9"
      Me.Label9.Size = New System.Drawing.Size(59, 18)
      Me.Label9.TabIndex = 10
      Me.Label9.Text = "DorteNo"
      '
      'Label10
      '
      Me.Label10.Location = New System.Drawing.Point(41, 110)
      Me.Label10.Name = "Label10"
      Me.Label10.Size = New System.Drawing.Size(59, 18)
      Me.Label10.TabIndex = 9
      Me.Label10.Text = "Автор:"
      Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label11
      '
      Me.Label11.Location = New System.Drawing.Point(19, 20)
      Me.Label11.Name = "Label11"
      Me.Label11.Size = New System.Drawing.Size(294, 31)
      Me.Label11.TabIndex = 8
      Me.Label11.Text = "версия 1.1.0.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Бесплатный интернет телевизор для всех"
      Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'Label12
      '
      Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
      Me.Label12.Location = New System.Drawing.Point(57, 3)
      Me.Label12.Name = "Label12"
      Me.Label12.Size = New System.Drawing.Size(220, 17)
      Me.Label12.TabIndex = 7
      Me.Label12.Text = "BriviRo"
      Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'LinkLabel3
      '
      Me.LinkLabel3.AutoSize = True
      Me.LinkLabel3.Location = New System.Drawing.Point(1, 203)
      Me.LinkLabel3.Name = "LinkLabel3"
      Me.LinkLabel3.Size = New System.Drawing.Size(108, 13)
      Me.LinkLabel3.TabIndex = 18
      Me.LinkLabel3.TabStop = True
      Me.LinkLabel3.Text = "Отключить рекламу"
      '
      'Label13
      '
      Me.Label13.Location = New System.Drawing.Point(119, 16)
      Me.Label13.Name = "Label13"
      Me.Label13.Size = New System.Drawing.Size(29, 16)
      Me.Label13.TabIndex = 10
      Me.Label13.Text = "00"
      Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label15
      '
      Me.Label15.Location = New System.Drawing.Point(1, 13)
      Me.Label15.Name = "Label15"
      Me.Label15.Size = New System.Drawing.Size(156, 16)
      Me.Label15.TabIndex = 9
      '
      'Label16
      '
      Me.Label16.Location = New System.Drawing.Point(1, 37)
      Me.Label16.Name = "Label16"
      Me.Label16.Size = New System.Drawing.Size(156, 20)
      Me.Label16.TabIndex = 11
      Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'TrackBar3
      '
      Me.TrackBar3.Location = New System.Drawing.Point(6, 22)
      Me.TrackBar3.Maximum = 100
      Me.TrackBar3.Minimum = 60
      Me.TrackBar3.Name = "TrackBar3"
      Me.TrackBar3.Size = New System.Drawing.Size(147, 45)
      Me.TrackBar3.TabIndex = 8
      Me.TrackBar3.TickFrequency = 2
      Me.TrackBar3.Value = 88
      '
      'GroupBox6
      '
      Me.GroupBox6.Controls.Add(Me.ComboBox3)
      Me.GroupBox6.Location = New System.Drawing.Point(4, 4)
      Me.GroupBox6.Name = "GroupBox6"
      Me.GroupBox6.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox6.TabIndex = 15
      Me.GroupBox6.TabStop = False
      Me.GroupBox6.Text = "Плейлист при загрузке"
      '
      'ComboBox3
      '
      Me.ComboBox3.FormattingEnabled = True
      Me.ComboBox3.Location = New System.Drawing.Point(4, 20)
      Me.ComboBox3.Name = "ComboBox3"
      Me.ComboBox3.Size = New System.Drawing.Size(152, 21)
      Me.ComboBox3.TabIndex = 0
      '
      'GroupBox7
      '
      Me.GroupBox7.Controls.Add(Me.Label4)
      Me.GroupBox7.Controls.Add(Me.Label17)
      Me.GroupBox7.Controls.Add(Me.Label20)
      Me.GroupBox7.Controls.Add(Me.TrackBar4)
      Me.GroupBox7.Location = New System.Drawing.Point(168, 4)
      Me.GroupBox7.Name = "GroupBox7"
      Me.GroupBox7.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox7.TabIndex = 14
      Me.GroupBox7.TabStop = False
      Me.GroupBox7.Text = "Баланс"
      '
      'Label4
      '
      Me.Label4.Location = New System.Drawing.Point(119, 16)
      Me.Label4.Name = "Label4"
      Me.Label4.Size = New System.Drawing.Size(29, 16)
      Me.Label4.TabIndex = 10
      Me.Label4.Text = "00"
      Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label17
      '
      Me.Label17.Location = New System.Drawing.Point(1, 13)
      Me.Label17.Name = "Label17"
      Me.Label17.Size = New System.Drawing.Size(156, 16)
      Me.Label17.TabIndex = 9
      '
      'Label20
      '
      Me.Label20.Location = New System.Drawing.Point(1, 37)
      Me.Label20.Name = "Label20"
      Me.Label20.Size = New System.Drawing.Size(156, 20)
      Me.Label20.TabIndex = 11
      Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'TrackBar4
      '
      Me.TrackBar4.Location = New System.Drawing.Point(6, 22)
      Me.TrackBar4.Maximum = 100
      Me.TrackBar4.Minimum = -100
      Me.TrackBar4.Name = "TrackBar4"
      Me.TrackBar4.Size = New System.Drawing.Size(147, 45)
      Me.TrackBar4.TabIndex = 8
      Me.TrackBar4.TickFrequency = 2
      '
      'Label21
      '
      Me.Label21.Location = New System.Drawing.Point(174, 31)
      Me.Label21.Name = "Label21"
      Me.Label21.Size = New System.Drawing.Size(170, 46)
      Me.Label21.TabIndex = 11
      '
      'Label22
      '
      Me.Label22.Location = New System.Drawing.Point(174, 1)
      Me.Label22.Name = "Label22"
      Me.Label22.Size = New System.Drawing.Size(201, 21)
      Me.Label22.TabIndex = 6
      '
      'GroupBox8
      '
      Me.GroupBox8.Controls.Add(Me.ComboBox4)
      Me.GroupBox8.Location = New System.Drawing.Point(4, 4)
      Me.GroupBox8.Name = "GroupBox8"
      Me.GroupBox8.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox8.TabIndex = 15
      Me.GroupBox8.TabStop = False
      Me.GroupBox8.Text = "Плейлист при загрузке"
      '
      'ComboBox4
      '
      Me.ComboBox4.FormattingEnabled = True
      Me.ComboBox4.Location = New System.Drawing.Point(4, 20)
      Me.ComboBox4.Name = "ComboBox4"
      Me.ComboBox4.Size = New System.Drawing.Size(152, 21)
      Me.ComboBox4.TabIndex = 0
      '
      'GroupBox9
      '
      Me.GroupBox9.Controls.Add(Me.Label23)
      Me.GroupBox9.Controls.Add(Me.Label24)
      Me.GroupBox9.Controls.Add(Me.Label25)
      Me.GroupBox9.Controls.Add(Me.TrackBar5)
      Me.GroupBox9.Location = New System.Drawing.Point(168, 4)
      Me.GroupBox9.Name = "GroupBox9"
      Me.GroupBox9.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox9.TabIndex = 14
      Me.GroupBox9.TabStop = False
      Me.GroupBox9.Text = "Баланс"
      '
      'Label23
      '
      Me.Label23.Location = New System.Drawing.Point(119, 16)
      Me.Label23.Name = "Label23"
      Me.Label23.Size = New System.Drawing.Size(29, 16)
      Me.Label23.TabIndex = 10
      Me.Label23.Text = "00"
      Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label24
      '
      Me.Label24.Location = New System.Drawing.Point(1, 13)
      Me.Label24.Name = "Label24"
      Me.Label24.Size = New System.Drawing.Size(156, 16)
      Me.Label24.TabIndex = 9
      '
      'Label25
      '
      Me.Label25.Location = New System.Drawing.Point(1, 37)
      Me.Label25.Name = "Label25"
      Me.Label25.Size = New System.Drawing.Size(156, 20)
      Me.Label25.TabIndex = 11
      Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'TrackBar5
      '
      Me.TrackBar5.Location = New System.Drawing.Point(6, 22)
      Me.TrackBar5.Maximum = 100
      Me.TrackBar5.Minimum = -100
      Me.TrackBar5.Name = "TrackBar5"
      Me.TrackBar5.Size = New System.Drawing.Size(147, 45)
      Me.TrackBar5.TabIndex = 8
      Me.TrackBar5.TickFrequency = 2
      '
      'Label26
      '
      Me.Label26.Location = New System.Drawing.Point(174, 31)
      Me.Label26.Name = "Label26"
      Me.Label26.Size = New System.Drawing.Size(170, 46)
      Me.Label26.TabIndex = 11
      '
      'Label27
      '
      Me.Label27.Location = New System.Drawing.Point(174, 1)
      Me.Label27.Name = "Label27"
      Me.Label27.Size = New System.Drawing.Size(201, 21)
      Me.Label27.TabIndex = 6
      '
      'GroupBox10
      '
      Me.GroupBox10.Controls.Add(Me.ComboBox5)
      Me.GroupBox10.Location = New System.Drawing.Point(4, 4)
      Me.GroupBox10.Name = "GroupBox10"
      Me.GroupBox10.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox10.TabIndex = 15
      Me.GroupBox10.TabStop = False
      Me.GroupBox10.Text = "Плейлист при загрузке"
      '
      'ComboBox5
      '
      Me.ComboBox5.FormattingEnabled = True
      Me.ComboBox5.Location = New System.Drawing.Point(4, 20)
      Me.ComboBox5.Name = "ComboBox5"
      Me.ComboBox5.Size = New System.Drawing.Size(152, 21)
      Me.ComboBox5.TabIndex = 0
      '
      'GroupBox11
      '
      Me.GroupBox11.Controls.Add(Me.Label28)
      Me.GroupBox11.Controls.Add(Me.Label29)
      Me.GroupBox11.Controls.Add(Me.Label30)
      Me.GroupBox11.Controls.Add(Me.TrackBar6)
      Me.GroupBox11.Location = New System.Drawing.Point(168, 4)
      Me.GroupBox11.Name = "GroupBox11"
      Me.GroupBox11.Size = New System.Drawing.Size(160, 70)
      Me.GroupBox11.TabIndex = 14
      Me.GroupBox11.TabStop = False
      Me.GroupBox11.Text = "Баланс"
      '
      'Label28
      '
      Me.Label28.Location = New System.Drawing.Point(119, 16)
      Me.Label28.Name = "Label28"
      Me.Label28.Size = New System.Drawing.Size(29, 16)
      Me.Label28.TabIndex = 10
      Me.Label28.Text = "00"
      Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label29
      '
      Me.Label29.Location = New System.Drawing.Point(1, 13)
      Me.Label29.Name = "Label29"
      Me.Label29.Size = New System.Drawing.Size(156, 16)
      Me.Label29.TabIndex = 9
      '
      'Label30
      '
      Me.Label30.Location = New System.Drawing.Point(1, 37)
      Me.Label30.Name = "Label30"
      Me.Label30.Size = New System.Drawing.Size(156, 20)
      Me.Label30.TabIndex = 11
      Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'TrackBar6
      '
      Me.TrackBar6.Location = New System.Drawing.Point(6, 22)
      Me.TrackBar6.Maximum = 100
      Me.TrackBar6.Minimum = -100
      Me.TrackBar6.Name = "TrackBar6"
      Me.TrackBar6.Size = New System.Drawing.Size(147, 45)
      Me.TrackBar6.TabIndex = 8
      Me.TrackBar6.TickFrequency = 2
      '
      'Label31
      '
      Me.Label31.Location = New System.Drawing.Point(174, 31)
      Me.Label31.Name = "Label31"
      Me.Label31.Size = New System.Drawing.Size(170, 46)
      Me.Label31.TabIndex = 11
      '
      'Label32
      '
      Me.Label32.Location = New System.Drawing.Point(174, 1)
      Me.Label32.Name = "Label32"
      Me.Label32.Size = New System.Drawing.Size(201, 21)
      Me.Label32.TabIndex = 6
      '
      'CheckBox2
      '
      Me.CheckBox2.AutoSize = True
      Me.CheckBox2.Location = New System.Drawing.Point(4, 20)
      Me.CheckBox2.Name = "CheckBox2"
      Me.CheckBox2.Size = New System.Drawing.Size(119, 17)
      Me.CheckBox2.TabIndex = 3
      Me.CheckBox2.Text = "Поверх всех окон;"
      Me.CheckBox2.UseVisualStyleBackColor = True
      '
      'CheckBox4
      '
      Me.CheckBox4.AutoSize = True
      Me.CheckBox4.Location = New System.Drawing.Point(4, 43)
      Me.CheckBox4.Name = "CheckBox4"
      Me.CheckBox4.Size = New System.Drawing.Size(129, 17)
      Me.CheckBox4.TabIndex = 1
      Me.CheckBox4.Text = "Сворачивать в трей;"
      Me.CheckBox4.UseVisualStyleBackColor = True
      '
      'Form2
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(338, 228)
      Me.Controls.Add(Me.LinkLabel3)
      Me.Controls.Add(Me.TabControl1)
      Me.Controls.Add(Me.Button1)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.MaximizeBox = False
      Me.MinimizeBox = False
      Me.Name = "Form2"
      Me.Opacity = 0.88
      Me.ShowInTaskbar = False
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Настройки"
      Me.TopMost = True
      Me.TabControl1.ResumeLayout(False)
      Me.TabPage1.ResumeLayout(False)
      Me.GroupBox2.ResumeLayout(False)
      Me.GroupBox2.PerformLayout()
      CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox3.ResumeLayout(False)
      Me.GroupBox1.ResumeLayout(False)
      Me.GroupBox1.PerformLayout()
      Me.TabPage2.ResumeLayout(False)
      Me.GroupBox12.ResumeLayout(False)
      Me.GroupBox4.ResumeLayout(False)
      Me.GroupBox4.PerformLayout()
      CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
      Me.TabPage3.ResumeLayout(False)
      Me.GroupBox13.ResumeLayout(False)
      Me.GroupBox13.PerformLayout()
      Me.TabPage4.ResumeLayout(False)
      Me.TabPage4.PerformLayout()
      CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox6.ResumeLayout(False)
      Me.GroupBox7.ResumeLayout(False)
      Me.GroupBox7.PerformLayout()
      CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox8.ResumeLayout(False)
      Me.GroupBox9.ResumeLayout(False)
      Me.GroupBox9.PerformLayout()
      CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox10.ResumeLayout(False)
      Me.GroupBox11.ResumeLayout(False)
      Me.GroupBox11.PerformLayout()
      CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents Button1 As System.Windows.Forms.Button
   Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
   Friend WithEvents Label6 As System.Windows.Forms.Label
   Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
   Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
   Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
   Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
   Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
   Friend WithEvents Label7 As System.Windows.Forms.Label
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents Label8 As System.Windows.Forms.Label
   Friend WithEvents Label9 As System.Windows.Forms.Label
   Friend WithEvents Label10 As System.Windows.Forms.Label
   Friend WithEvents Label11 As System.Windows.Forms.Label
   Friend WithEvents Label12 As System.Windows.Forms.Label
   Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
   Friend WithEvents Label14 As System.Windows.Forms.Label
   Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
   Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
   Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
   Friend WithEvents Label5 As System.Windows.Forms.Label
   Friend WithEvents Label18 As System.Windows.Forms.Label
   Friend WithEvents Label19 As System.Windows.Forms.Label
   Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
   Friend WithEvents Label13 As System.Windows.Forms.Label
   Friend WithEvents Label15 As System.Windows.Forms.Label
   Friend WithEvents Label16 As System.Windows.Forms.Label
   Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
   Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
   Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
   Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
   Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
   Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
   Friend WithEvents Label4 As System.Windows.Forms.Label
   Friend WithEvents Label17 As System.Windows.Forms.Label
   Friend WithEvents Label20 As System.Windows.Forms.Label
   Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
   Friend WithEvents Label21 As System.Windows.Forms.Label
   Friend WithEvents Label22 As System.Windows.Forms.Label
   Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
   Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
   Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
   Friend WithEvents Label23 As System.Windows.Forms.Label
   Friend WithEvents Label24 As System.Windows.Forms.Label
   Friend WithEvents Label25 As System.Windows.Forms.Label
   Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
   Friend WithEvents Label26 As System.Windows.Forms.Label
   Friend WithEvents Label27 As System.Windows.Forms.Label
   Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
   Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
   Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
   Friend WithEvents Label28 As System.Windows.Forms.Label
   Friend WithEvents Label29 As System.Windows.Forms.Label
   Friend WithEvents Label30 As System.Windows.Forms.Label
   Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
   Friend WithEvents Label31 As System.Windows.Forms.Label
   Friend WithEvents Label32 As System.Windows.Forms.Label
   Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
   Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
End Class
