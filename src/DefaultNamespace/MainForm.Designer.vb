Namespace DefaultNamespace
Partial Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	''' <summary>
	''' This method is required for Windows Forms designer support.
	''' Do not change the method contents inside the source code editor. The Forms designer might
	''' not be able to load this method if it was changed manually.
	''' </summary>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
		Me.m1stop = New System.Windows.Forms.Button
		Me.speedm8 = New System.Windows.Forms.TrackBar
		Me.ende = New System.Windows.Forms.MenuItem
		Me.anzspeedm4 = New System.Windows.Forms.Label
		Me.anzspeedm7 = New System.Windows.Forms.Label
		Me.anzspeedm6 = New System.Windows.Forms.Label
		Me.anzspeedm1 = New System.Windows.Forms.Label
		Me.anzspeedm3 = New System.Windows.Forms.Label
		Me.anzspeedm2 = New System.Windows.Forms.Label
		Me.trennen = New System.Windows.Forms.Button
		Me.anzspeedm8 = New System.Windows.Forms.Label
		Me.m1links = New System.Windows.Forms.Button
		Me.status = New System.Windows.Forms.Label
		Me.m4links = New System.Windows.Forms.Button
		Me.m3rechts = New System.Windows.Forms.Button
		Me.tabpage = New System.Windows.Forms.TabControl
		Me.m3stop = New System.Windows.Forms.Button
		Me.prefs = New System.Windows.Forms.MenuItem
		Me.preferences = New System.Windows.Forms.TabPage
		Me.menuItem4 = New System.Windows.Forms.MenuItem
		Me.menuItem1 = New System.Windows.Forms.MenuItem
		Me.menuItem2 = New System.Windows.Forms.MenuItem
		Me.button1 = New System.Windows.Forms.Button
		Me.sm7 = New System.Windows.Forms.Button
		Me.speedm1 = New System.Windows.Forms.TrackBar
		Me.com2 = New System.Windows.Forms.RadioButton
		Me.com1 = New System.Windows.Forms.RadioButton
		Me.speedm4 = New System.Windows.Forms.TrackBar
		Me.speedm5 = New System.Windows.Forms.TrackBar
		Me.speedm6 = New System.Windows.Forms.TrackBar
		Me.speedm7 = New System.Windows.Forms.TrackBar
		Me.analogey = New System.Windows.Forms.Label
		Me.analogex = New System.Windows.Forms.Label
		Me.e16 = New System.Windows.Forms.RadioButton
		Me.e14 = New System.Windows.Forms.RadioButton
		Me.e15 = New System.Windows.Forms.RadioButton
		Me.e12 = New System.Windows.Forms.RadioButton
		Me.e13 = New System.Windows.Forms.RadioButton
		Me.e10 = New System.Windows.Forms.RadioButton
		Me.e11 = New System.Windows.Forms.RadioButton
		Me.m2links = New System.Windows.Forms.Button
		Me.m2stop = New System.Windows.Forms.Button
		Me.m4rechts = New System.Windows.Forms.Button
		Me.rm5 = New System.Windows.Forms.Button
		Me.anzspeedm5 = New System.Windows.Forms.Label
		Me.rm7 = New System.Windows.Forms.Button
		Me.rm6 = New System.Windows.Forms.Button
		Me.m4stop = New System.Windows.Forms.Button
		Me.m2 = New System.Windows.Forms.GroupBox
		Me.m1 = New System.Windows.Forms.GroupBox
		Me.extension = New System.Windows.Forms.CheckBox
		Me.rm8 = New System.Windows.Forms.Button
		Me.m1rechts = New System.Windows.Forms.Button
		Me.m3links = New System.Windows.Forms.Button
		Me.e9 = New System.Windows.Forms.RadioButton
		Me.e8 = New System.Windows.Forms.RadioButton
		Me.e7 = New System.Windows.Forms.RadioButton
		Me.e6 = New System.Windows.Forms.RadioButton
		Me.e5 = New System.Windows.Forms.RadioButton
		Me.e4 = New System.Windows.Forms.RadioButton
		Me.e3 = New System.Windows.Forms.RadioButton
		Me.e2 = New System.Windows.Forms.RadioButton
		Me.e1 = New System.Windows.Forms.RadioButton
		Me.lpt2 = New System.Windows.Forms.RadioButton
		Me.mainMenu1 = New System.Windows.Forms.MainMenu
		Me.lpt1 = New System.Windows.Forms.RadioButton
		Me.label5 = New System.Windows.Forms.Label
		Me.label6 = New System.Windows.Forms.Label
		Me.timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.analog = New System.Windows.Forms.GroupBox
		Me.tabPage2 = New System.Windows.Forms.TabPage
		Me.groupBox5 = New System.Windows.Forms.GroupBox
		Me.com3 = New System.Windows.Forms.RadioButton
		Me.groupBox1 = New System.Windows.Forms.GroupBox
		Me.groupBox2 = New System.Windows.Forms.GroupBox
		Me.groupBox3 = New System.Windows.Forms.GroupBox
		Me.groupBox4 = New System.Windows.Forms.GroupBox
		Me.com4 = New System.Windows.Forms.RadioButton
		Me.groupBox6 = New System.Windows.Forms.GroupBox
		Me.groupBox7 = New System.Windows.Forms.GroupBox
		Me.groupBox8 = New System.Windows.Forms.GroupBox
		Me.groupBox9 = New System.Windows.Forms.GroupBox
		Me.[interface] = New System.Windows.Forms.TabPage
		Me.pictureBox1 = New System.Windows.Forms.PictureBox
		Me.groupBox11 = New System.Windows.Forms.GroupBox
		Me.groupBox10 = New System.Windows.Forms.GroupBox
		Me.m2rechts = New System.Windows.Forms.Button
		Me.lm8 = New System.Windows.Forms.Button
		Me.sm5 = New System.Windows.Forms.Button
		Me.sm6 = New System.Windows.Forms.Button
		Me.lm7 = New System.Windows.Forms.Button
		Me.lm6 = New System.Windows.Forms.Button
		Me.lm5 = New System.Windows.Forms.Button
		Me.menuItem3 = New System.Windows.Forms.MenuItem
		Me.sm8 = New System.Windows.Forms.Button
		Me.speedm2 = New System.Windows.Forms.TrackBar
		Me.speedm3 = New System.Windows.Forms.TrackBar
		CType(Me.speedm8, System.ComponentModel.ISupportInitialize).BeginInit
		Me.tabpage.SuspendLayout
		Me.preferences.SuspendLayout
		CType(Me.speedm1, System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.speedm4, System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.speedm5, System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.speedm6, System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.speedm7, System.ComponentModel.ISupportInitialize).BeginInit
		Me.m2.SuspendLayout
		Me.m1.SuspendLayout
		Me.analog.SuspendLayout
		Me.tabPage2.SuspendLayout
		Me.groupBox5.SuspendLayout
		Me.groupBox1.SuspendLayout
		Me.groupBox2.SuspendLayout
		Me.groupBox3.SuspendLayout
		Me.groupBox4.SuspendLayout
		Me.groupBox6.SuspendLayout
		Me.groupBox7.SuspendLayout
		Me.groupBox8.SuspendLayout
		Me.groupBox9.SuspendLayout
		Me.[interface].SuspendLayout
		Me.groupBox11.SuspendLayout
		Me.groupBox10.SuspendLayout
		CType(Me.speedm2, System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.speedm3, System.ComponentModel.ISupportInitialize).BeginInit
		Me.SuspendLayout
		'
		'm1stop
		'
		Me.m1stop.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m1stop.Location = New System.Drawing.Point(50, 20)
		Me.m1stop.Name = "m1stop"
		Me.m1stop.Size = New System.Drawing.Size(30, 30)
		Me.m1stop.TabIndex = 1
		Me.m1stop.Text = "S"
		AddHandler Me.m1stop.Click, AddressOf Me.M1stopClick
		'
		'speedm8
		'
		Me.speedm8.Location = New System.Drawing.Point(130, 10)
		Me.speedm8.Maximum = 15
		Me.speedm8.Minimum = 1
		Me.speedm8.Name = "speedm8"
		Me.speedm8.Size = New System.Drawing.Size(220, 45)
		Me.speedm8.TabIndex = 11
		Me.speedm8.Value = 1
		'
		'ende
		'
		Me.ende.Index = -1
		Me.ende.Text = "Ende"
		AddHandler Me.ende.Click, AddressOf Me.EndeClick
		'
		'anzspeedm4
		'
		Me.anzspeedm4.Location = New System.Drawing.Point(140, 50)
		Me.anzspeedm4.Name = "anzspeedm4"
		Me.anzspeedm4.Size = New System.Drawing.Size(160, 20)
		Me.anzspeedm4.TabIndex = 12
		Me.anzspeedm4.Text = "Geschwindigkeit  (1-15)"
		'
		'anzspeedm7
		'
		Me.anzspeedm7.Location = New System.Drawing.Point(140, 60)
		Me.anzspeedm7.Name = "anzspeedm7"
		Me.anzspeedm7.Size = New System.Drawing.Size(160, 20)
		Me.anzspeedm7.TabIndex = 11
		Me.anzspeedm7.Text = "Geschwindigkeit  (1-15)"
		'
		'anzspeedm6
		'
		Me.anzspeedm6.Location = New System.Drawing.Point(140, 60)
		Me.anzspeedm6.Name = "anzspeedm6"
		Me.anzspeedm6.Size = New System.Drawing.Size(170, 20)
		Me.anzspeedm6.TabIndex = 12
		Me.anzspeedm6.Text = "Geschwindigkeit  (1-15)"
		'
		'anzspeedm1
		'
		Me.anzspeedm1.Location = New System.Drawing.Point(140, 60)
		Me.anzspeedm1.Name = "anzspeedm1"
		Me.anzspeedm1.Size = New System.Drawing.Size(170, 20)
		Me.anzspeedm1.TabIndex = 9
		Me.anzspeedm1.Text = "Geschwindigkeit  (1-15)"
		'
		'anzspeedm3
		'
		Me.anzspeedm3.Location = New System.Drawing.Point(140, 60)
		Me.anzspeedm3.Name = "anzspeedm3"
		Me.anzspeedm3.Size = New System.Drawing.Size(160, 20)
		Me.anzspeedm3.TabIndex = 11
		Me.anzspeedm3.Text = "Geschwindigkeit  (1-15)"
		'
		'anzspeedm2
		'
		Me.anzspeedm2.Location = New System.Drawing.Point(140, 60)
		Me.anzspeedm2.Name = "anzspeedm2"
		Me.anzspeedm2.Size = New System.Drawing.Size(170, 20)
		Me.anzspeedm2.TabIndex = 12
		Me.anzspeedm2.Text = "Geschwindigkeit  (1-15)"
		'
		'trennen
		'
		Me.trennen.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.trennen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.trennen.Location = New System.Drawing.Point(20, 240)
		Me.trennen.Name = "trennen"
		Me.trennen.Size = New System.Drawing.Size(100, 23)
		Me.trennen.TabIndex = 13
		Me.trennen.Text = "trennen"
		AddHandler Me.trennen.Click, AddressOf Me.TrennenClick
		'
		'anzspeedm8
		'
		Me.anzspeedm8.Location = New System.Drawing.Point(140, 50)
		Me.anzspeedm8.Name = "anzspeedm8"
		Me.anzspeedm8.Size = New System.Drawing.Size(160, 20)
		Me.anzspeedm8.TabIndex = 12
		Me.anzspeedm8.Text = "Geschwindigkeit  (1-15)"
		'
		'm1links
		'
		Me.m1links.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m1links.Location = New System.Drawing.Point(10, 20)
		Me.m1links.Name = "m1links"
		Me.m1links.Size = New System.Drawing.Size(30, 30)
		Me.m1links.TabIndex = 2
		Me.m1links.Text = "L"
		AddHandler Me.m1links.Click, AddressOf Me.M1linksClick
		'
		'status
		'
		Me.status.BackColor = System.Drawing.Color.Red
		Me.status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.status.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.status.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.status.Location = New System.Drawing.Point(50, 590)
		Me.status.Name = "status"
		Me.status.Size = New System.Drawing.Size(470, 20)
		Me.status.TabIndex = 7
		Me.status.Text = "Keine Verbindung zum Interface hergestellt!"
		Me.status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'm4links
		'
		Me.m4links.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m4links.Location = New System.Drawing.Point(10, 20)
		Me.m4links.Name = "m4links"
		Me.m4links.Size = New System.Drawing.Size(30, 30)
		Me.m4links.TabIndex = 2
		Me.m4links.Text = "L"
		AddHandler Me.m4links.Click, AddressOf Me.M4linksClick
		'
		'm3rechts
		'
		Me.m3rechts.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m3rechts.Location = New System.Drawing.Point(90, 20)
		Me.m3rechts.Name = "m3rechts"
		Me.m3rechts.Size = New System.Drawing.Size(30, 30)
		Me.m3rechts.TabIndex = 0
		Me.m3rechts.Text = "R"
		AddHandler Me.m3rechts.Click, AddressOf Me.M3rechtsClick
		'
		'tabpage
		'
		Me.tabpage.Controls.Add(Me.preferences)
		Me.tabpage.Controls.Add(Me.[interface])
		Me.tabpage.Controls.Add(Me.tabPage2)
		Me.tabpage.Location = New System.Drawing.Point(10, 80)
		Me.tabpage.Name = "tabpage"
		Me.tabpage.SelectedIndex = 0
		Me.tabpage.Size = New System.Drawing.Size(560, 500)
		Me.tabpage.TabIndex = 8
		'
		'm3stop
		'
		Me.m3stop.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m3stop.Location = New System.Drawing.Point(50, 20)
		Me.m3stop.Name = "m3stop"
		Me.m3stop.Size = New System.Drawing.Size(30, 30)
		Me.m3stop.TabIndex = 1
		Me.m3stop.Text = "S"
		AddHandler Me.m3stop.Click, AddressOf Me.M3stopClick
		'
		'prefs
		'
		Me.prefs.Index = 0
		Me.prefs.Text = "Interfaceeinstellungen"
		AddHandler Me.prefs.Click, AddressOf Me.PrefsClick
		'
		'preferences
		'
		Me.preferences.Controls.Add(Me.trennen)
		Me.preferences.Controls.Add(Me.extension)
		Me.preferences.Controls.Add(Me.button1)
		Me.preferences.Controls.Add(Me.groupBox4)
		Me.preferences.Location = New System.Drawing.Point(4, 25)
		Me.preferences.Name = "preferences"
		Me.preferences.Size = New System.Drawing.Size(552, 471)
		Me.preferences.TabIndex = 2
		Me.preferences.Text = "Einstellungen"
		'
		'menuItem4
		'
		Me.menuItem4.Index = 2
		Me.menuItem4.Text = "Ende"
		AddHandler Me.menuItem4.Click, AddressOf Me.EndeClick
		'
		'menuItem1
		'
		Me.menuItem1.Index = 0
		Me.menuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.prefs, Me.menuItem2, Me.menuItem4})
		Me.menuItem1.Text = "Einstellungen"
		'
		'menuItem2
		'
		Me.menuItem2.Index = 1
		Me.menuItem2.Text = "Über"
		AddHandler Me.menuItem2.Click, AddressOf Me.MenuItem2Click
		'
		'button1
		'
		Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.button1.Location = New System.Drawing.Point(20, 210)
		Me.button1.Name = "button1"
		Me.button1.Size = New System.Drawing.Size(100, 23)
		Me.button1.TabIndex = 11
		Me.button1.Text = "verbinden"
		AddHandler Me.button1.Click, AddressOf Me.VerbindenClick
		'
		'sm7
		'
		Me.sm7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.sm7.Location = New System.Drawing.Point(50, 20)
		Me.sm7.Name = "sm7"
		Me.sm7.Size = New System.Drawing.Size(30, 30)
		Me.sm7.TabIndex = 1
		Me.sm7.Text = "S"
		AddHandler Me.sm7.Click, AddressOf Me.Sm7Click
		'
		'speedm1
		'
		Me.speedm1.Location = New System.Drawing.Point(130, 20)
		Me.speedm1.Maximum = 15
		Me.speedm1.Minimum = 1
		Me.speedm1.Name = "speedm1"
		Me.speedm1.Size = New System.Drawing.Size(220, 45)
		Me.speedm1.TabIndex = 8
		Me.speedm1.Value = 1
		'
		'com2
		'
		Me.com2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.com2.Location = New System.Drawing.Point(10, 40)
		Me.com2.Name = "com2"
		Me.com2.Size = New System.Drawing.Size(70, 24)
		Me.com2.TabIndex = 6
		Me.com2.Text = "COM 2"
		'
		'com1
		'
		Me.com1.Checked = True
		Me.com1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.com1.Location = New System.Drawing.Point(10, 20)
		Me.com1.Name = "com1"
		Me.com1.Size = New System.Drawing.Size(70, 24)
		Me.com1.TabIndex = 5
		Me.com1.TabStop = True
		Me.com1.Text = "COM 1"
		'
		'speedm4
		'
		Me.speedm4.Location = New System.Drawing.Point(130, 10)
		Me.speedm4.Maximum = 15
		Me.speedm4.Minimum = 1
		Me.speedm4.Name = "speedm4"
		Me.speedm4.Size = New System.Drawing.Size(220, 45)
		Me.speedm4.TabIndex = 11
		Me.speedm4.Value = 1
		'
		'speedm5
		'
		Me.speedm5.Location = New System.Drawing.Point(130, 20)
		Me.speedm5.Maximum = 15
		Me.speedm5.Minimum = 1
		Me.speedm5.Name = "speedm5"
		Me.speedm5.Size = New System.Drawing.Size(220, 45)
		Me.speedm5.TabIndex = 8
		Me.speedm5.Value = 1
		'
		'speedm6
		'
		Me.speedm6.Location = New System.Drawing.Point(130, 20)
		Me.speedm6.Maximum = 15
		Me.speedm6.Minimum = 1
		Me.speedm6.Name = "speedm6"
		Me.speedm6.Size = New System.Drawing.Size(220, 45)
		Me.speedm6.TabIndex = 11
		Me.speedm6.Value = 1
		'
		'speedm7
		'
		Me.speedm7.Location = New System.Drawing.Point(130, 20)
		Me.speedm7.Maximum = 15
		Me.speedm7.Minimum = 1
		Me.speedm7.Name = "speedm7"
		Me.speedm7.Size = New System.Drawing.Size(220, 45)
		Me.speedm7.TabIndex = 10
		Me.speedm7.Value = 1
		'
		'analogey
		'
		Me.analogey.Location = New System.Drawing.Point(10, 70)
		Me.analogey.Name = "analogey"
		Me.analogey.Size = New System.Drawing.Size(40, 23)
		Me.analogey.TabIndex = 1
		Me.analogey.Text = "0"
		'
		'analogex
		'
		Me.analogex.Location = New System.Drawing.Point(10, 30)
		Me.analogex.Name = "analogex"
		Me.analogex.Size = New System.Drawing.Size(40, 23)
		Me.analogex.TabIndex = 0
		Me.analogex.Text = "0"
		'
		'e16
		'
		Me.e16.AutoCheck = False
		Me.e16.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e16.Location = New System.Drawing.Point(50, 120)
		Me.e16.Name = "e16"
		Me.e16.Size = New System.Drawing.Size(40, 24)
		Me.e16.TabIndex = 7
		Me.e16.Text = "E16"
		'
		'e14
		'
		Me.e14.AutoCheck = False
		Me.e14.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e14.Location = New System.Drawing.Point(50, 60)
		Me.e14.Name = "e14"
		Me.e14.Size = New System.Drawing.Size(40, 24)
		Me.e14.TabIndex = 5
		Me.e14.Text = "E14"
		'
		'e15
		'
		Me.e15.AutoCheck = False
		Me.e15.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e15.Location = New System.Drawing.Point(50, 90)
		Me.e15.Name = "e15"
		Me.e15.Size = New System.Drawing.Size(40, 24)
		Me.e15.TabIndex = 6
		Me.e15.Text = "E15"
		'
		'e12
		'
		Me.e12.AutoCheck = False
		Me.e12.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e12.Location = New System.Drawing.Point(10, 120)
		Me.e12.Name = "e12"
		Me.e12.Size = New System.Drawing.Size(40, 24)
		Me.e12.TabIndex = 3
		Me.e12.Text = "E12"
		'
		'e13
		'
		Me.e13.AutoCheck = False
		Me.e13.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e13.Location = New System.Drawing.Point(50, 30)
		Me.e13.Name = "e13"
		Me.e13.Size = New System.Drawing.Size(40, 24)
		Me.e13.TabIndex = 4
		Me.e13.Text = "E13"
		'
		'e10
		'
		Me.e10.AutoCheck = False
		Me.e10.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e10.Location = New System.Drawing.Point(10, 60)
		Me.e10.Name = "e10"
		Me.e10.Size = New System.Drawing.Size(40, 24)
		Me.e10.TabIndex = 1
		Me.e10.Text = "E10"
		'
		'e11
		'
		Me.e11.AutoCheck = False
		Me.e11.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e11.Location = New System.Drawing.Point(10, 90)
		Me.e11.Name = "e11"
		Me.e11.Size = New System.Drawing.Size(40, 24)
		Me.e11.TabIndex = 2
		Me.e11.Text = "E11"
		'
		'm2links
		'
		Me.m2links.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m2links.Location = New System.Drawing.Point(10, 20)
		Me.m2links.Name = "m2links"
		Me.m2links.Size = New System.Drawing.Size(30, 30)
		Me.m2links.TabIndex = 2
		Me.m2links.Text = "L"
		AddHandler Me.m2links.Click, AddressOf Me.M2linksClick
		'
		'm2stop
		'
		Me.m2stop.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m2stop.Location = New System.Drawing.Point(50, 20)
		Me.m2stop.Name = "m2stop"
		Me.m2stop.Size = New System.Drawing.Size(30, 30)
		Me.m2stop.TabIndex = 1
		Me.m2stop.Text = "S"
		AddHandler Me.m2stop.Click, AddressOf Me.M2stopClick
		'
		'm4rechts
		'
		Me.m4rechts.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m4rechts.Location = New System.Drawing.Point(90, 20)
		Me.m4rechts.Name = "m4rechts"
		Me.m4rechts.Size = New System.Drawing.Size(30, 30)
		Me.m4rechts.TabIndex = 0
		Me.m4rechts.Text = "R"
		AddHandler Me.m4rechts.Click, AddressOf Me.M4rechtsClick
		'
		'rm5
		'
		Me.rm5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.rm5.Location = New System.Drawing.Point(90, 20)
		Me.rm5.Name = "rm5"
		Me.rm5.Size = New System.Drawing.Size(30, 30)
		Me.rm5.TabIndex = 0
		Me.rm5.Text = "R"
		AddHandler Me.rm5.Click, AddressOf Me.Rm5Click
		'
		'anzspeedm5
		'
		Me.anzspeedm5.Location = New System.Drawing.Point(140, 60)
		Me.anzspeedm5.Name = "anzspeedm5"
		Me.anzspeedm5.Size = New System.Drawing.Size(170, 20)
		Me.anzspeedm5.TabIndex = 9
		Me.anzspeedm5.Text = "Geschwindigkeit  (1-15)"
		'
		'rm7
		'
		Me.rm7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.rm7.Location = New System.Drawing.Point(90, 20)
		Me.rm7.Name = "rm7"
		Me.rm7.Size = New System.Drawing.Size(30, 30)
		Me.rm7.TabIndex = 0
		Me.rm7.Text = "R"
		AddHandler Me.rm7.Click, AddressOf Me.Rm7Click
		'
		'rm6
		'
		Me.rm6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.rm6.Location = New System.Drawing.Point(90, 20)
		Me.rm6.Name = "rm6"
		Me.rm6.Size = New System.Drawing.Size(30, 30)
		Me.rm6.TabIndex = 0
		Me.rm6.Text = "R"
		AddHandler Me.rm6.Click, AddressOf Me.Rm6Click
		'
		'm4stop
		'
		Me.m4stop.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m4stop.Location = New System.Drawing.Point(50, 20)
		Me.m4stop.Name = "m4stop"
		Me.m4stop.Size = New System.Drawing.Size(30, 30)
		Me.m4stop.TabIndex = 1
		Me.m4stop.Text = "S"
		AddHandler Me.m4stop.Click, AddressOf Me.M4stopClick
		'
		'm2
		'
		Me.m2.Controls.Add(Me.anzspeedm2)
		Me.m2.Controls.Add(Me.speedm2)
		Me.m2.Controls.Add(Me.m2links)
		Me.m2.Controls.Add(Me.m2stop)
		Me.m2.Controls.Add(Me.m2rechts)
		Me.m2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m2.Location = New System.Drawing.Point(10, 130)
		Me.m2.Name = "m2"
		Me.m2.Size = New System.Drawing.Size(360, 90)
		Me.m2.TabIndex = 2
		Me.m2.TabStop = False
		Me.m2.Text = "M2"
		'
		'm1
		'
		Me.m1.Controls.Add(Me.anzspeedm1)
		Me.m1.Controls.Add(Me.m1links)
		Me.m1.Controls.Add(Me.m1stop)
		Me.m1.Controls.Add(Me.m1rechts)
		Me.m1.Controls.Add(Me.speedm1)
		Me.m1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m1.Location = New System.Drawing.Point(10, 30)
		Me.m1.Name = "m1"
		Me.m1.Size = New System.Drawing.Size(360, 90)
		Me.m1.TabIndex = 1
		Me.m1.TabStop = False
		Me.m1.Text = "M1"
		'
		'extension
		'
		Me.extension.Location = New System.Drawing.Point(160, 30)
		Me.extension.Name = "extension"
		Me.extension.Size = New System.Drawing.Size(140, 24)
		Me.extension.TabIndex = 12
		Me.extension.Text = "Extension Modul"
		'
		'rm8
		'
		Me.rm8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.rm8.Location = New System.Drawing.Point(90, 20)
		Me.rm8.Name = "rm8"
		Me.rm8.Size = New System.Drawing.Size(30, 30)
		Me.rm8.TabIndex = 0
		Me.rm8.Text = "R"
		AddHandler Me.rm8.Click, AddressOf Me.Rm8Click
		'
		'm1rechts
		'
		Me.m1rechts.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m1rechts.Location = New System.Drawing.Point(90, 20)
		Me.m1rechts.Name = "m1rechts"
		Me.m1rechts.Size = New System.Drawing.Size(30, 30)
		Me.m1rechts.TabIndex = 0
		Me.m1rechts.Text = "R"
		AddHandler Me.m1rechts.Click, AddressOf Me.M1rechtsClick
		'
		'm3links
		'
		Me.m3links.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m3links.Location = New System.Drawing.Point(10, 20)
		Me.m3links.Name = "m3links"
		Me.m3links.Size = New System.Drawing.Size(30, 30)
		Me.m3links.TabIndex = 2
		Me.m3links.Text = "L"
		AddHandler Me.m3links.Click, AddressOf Me.M3linksClick
		'
		'e9
		'
		Me.e9.AutoCheck = False
		Me.e9.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e9.Location = New System.Drawing.Point(10, 30)
		Me.e9.Name = "e9"
		Me.e9.Size = New System.Drawing.Size(40, 24)
		Me.e9.TabIndex = 0
		Me.e9.Text = "E9"
		'
		'e8
		'
		Me.e8.AutoCheck = False
		Me.e8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e8.Location = New System.Drawing.Point(50, 120)
		Me.e8.Name = "e8"
		Me.e8.Size = New System.Drawing.Size(40, 24)
		Me.e8.TabIndex = 7
		Me.e8.Text = "E8"
		'
		'e7
		'
		Me.e7.AutoCheck = False
		Me.e7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e7.Location = New System.Drawing.Point(50, 90)
		Me.e7.Name = "e7"
		Me.e7.Size = New System.Drawing.Size(40, 24)
		Me.e7.TabIndex = 6
		Me.e7.Text = "E7"
		'
		'e6
		'
		Me.e6.AutoCheck = False
		Me.e6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e6.Location = New System.Drawing.Point(50, 60)
		Me.e6.Name = "e6"
		Me.e6.Size = New System.Drawing.Size(40, 24)
		Me.e6.TabIndex = 5
		Me.e6.Text = "E6"
		'
		'e5
		'
		Me.e5.AutoCheck = False
		Me.e5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e5.Location = New System.Drawing.Point(50, 30)
		Me.e5.Name = "e5"
		Me.e5.Size = New System.Drawing.Size(40, 24)
		Me.e5.TabIndex = 4
		Me.e5.Text = "E5"
		'
		'e4
		'
		Me.e4.AutoCheck = False
		Me.e4.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e4.Location = New System.Drawing.Point(10, 120)
		Me.e4.Name = "e4"
		Me.e4.Size = New System.Drawing.Size(40, 24)
		Me.e4.TabIndex = 3
		Me.e4.Text = "E4"
		'
		'e3
		'
		Me.e3.AutoCheck = False
		Me.e3.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e3.Location = New System.Drawing.Point(10, 90)
		Me.e3.Name = "e3"
		Me.e3.Size = New System.Drawing.Size(40, 24)
		Me.e3.TabIndex = 2
		Me.e3.Text = "E3"
		'
		'e2
		'
		Me.e2.AutoCheck = False
		Me.e2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e2.Location = New System.Drawing.Point(10, 60)
		Me.e2.Name = "e2"
		Me.e2.Size = New System.Drawing.Size(40, 24)
		Me.e2.TabIndex = 1
		Me.e2.Text = "E2"
		'
		'e1
		'
		Me.e1.AutoCheck = False
		Me.e1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.e1.Location = New System.Drawing.Point(10, 30)
		Me.e1.Name = "e1"
		Me.e1.Size = New System.Drawing.Size(40, 24)
		Me.e1.TabIndex = 0
		Me.e1.Text = "E1"
		'
		'lpt2
		'
		Me.lpt2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lpt2.Location = New System.Drawing.Point(10, 130)
		Me.lpt2.Name = "lpt2"
		Me.lpt2.Size = New System.Drawing.Size(70, 24)
		Me.lpt2.TabIndex = 10
		Me.lpt2.Text = "LPT 2"
		'
		'mainMenu1
		'
		Me.mainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuItem1})
		'
		'lpt1
		'
		Me.lpt1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lpt1.Location = New System.Drawing.Point(10, 110)
		Me.lpt1.Name = "lpt1"
		Me.lpt1.Size = New System.Drawing.Size(70, 24)
		Me.lpt1.TabIndex = 9
		Me.lpt1.Text = "LPT 1"
		'
		'label5
		'
		Me.label5.Location = New System.Drawing.Point(50, 30)
		Me.label5.Name = "label5"
		Me.label5.Size = New System.Drawing.Size(30, 23)
		Me.label5.TabIndex = 2
		Me.label5.Text = "EX"
		'
		'label6
		'
		Me.label6.Location = New System.Drawing.Point(50, 70)
		Me.label6.Name = "label6"
		Me.label6.Size = New System.Drawing.Size(30, 23)
		Me.label6.TabIndex = 3
		Me.label6.Text = "EY"
		'
		'timer1
		'
		AddHandler Me.timer1.Tick, AddressOf Me.Timer1Tick
		'
		'analog
		'
		Me.analog.Controls.Add(Me.label6)
		Me.analog.Controls.Add(Me.label5)
		Me.analog.Controls.Add(Me.analogey)
		Me.analog.Controls.Add(Me.analogex)
		Me.analog.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.analog.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.analog.Location = New System.Drawing.Point(430, 190)
		Me.analog.Name = "analog"
		Me.analog.Size = New System.Drawing.Size(100, 110)
		Me.analog.TabIndex = 11
		Me.analog.TabStop = False
		Me.analog.Text = "Analog"
		'
		'tabPage2
		'
		Me.tabPage2.Controls.Add(Me.groupBox11)
		Me.tabPage2.Controls.Add(Me.groupBox6)
		Me.tabPage2.Location = New System.Drawing.Point(4, 22)
		Me.tabPage2.Name = "tabPage2"
		Me.tabPage2.Size = New System.Drawing.Size(552, 474)
		Me.tabPage2.TabIndex = 1
		Me.tabPage2.Text = "Extension Modul"
		'
		'groupBox5
		'
		Me.groupBox5.Controls.Add(Me.e8)
		Me.groupBox5.Controls.Add(Me.e7)
		Me.groupBox5.Controls.Add(Me.e6)
		Me.groupBox5.Controls.Add(Me.e5)
		Me.groupBox5.Controls.Add(Me.e4)
		Me.groupBox5.Controls.Add(Me.e3)
		Me.groupBox5.Controls.Add(Me.e2)
		Me.groupBox5.Controls.Add(Me.e1)
		Me.groupBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox5.Location = New System.Drawing.Point(430, 20)
		Me.groupBox5.Name = "groupBox5"
		Me.groupBox5.Size = New System.Drawing.Size(100, 160)
		Me.groupBox5.TabIndex = 5
		Me.groupBox5.TabStop = False
		Me.groupBox5.Text = "Eingänge"
		'
		'com3
		'
		Me.com3.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.com3.Location = New System.Drawing.Point(10, 60)
		Me.com3.Name = "com3"
		Me.com3.Size = New System.Drawing.Size(70, 24)
		Me.com3.TabIndex = 7
		Me.com3.Text = "COM 3"
		'
		'groupBox1
		'
		Me.groupBox1.Controls.Add(Me.groupBox2)
		Me.groupBox1.Controls.Add(Me.m1)
		Me.groupBox1.Controls.Add(Me.m2)
		Me.groupBox1.Controls.Add(Me.groupBox3)
		Me.groupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox1.Location = New System.Drawing.Point(20, 20)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.groupBox1.Size = New System.Drawing.Size(380, 430)
		Me.groupBox1.TabIndex = 4
		Me.groupBox1.TabStop = False
		Me.groupBox1.Text = "Ausgänge"
		'
		'groupBox2
		'
		Me.groupBox2.Controls.Add(Me.anzspeedm3)
		Me.groupBox2.Controls.Add(Me.speedm3)
		Me.groupBox2.Controls.Add(Me.m3links)
		Me.groupBox2.Controls.Add(Me.m3stop)
		Me.groupBox2.Controls.Add(Me.m3rechts)
		Me.groupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox2.Location = New System.Drawing.Point(10, 230)
		Me.groupBox2.Name = "groupBox2"
		Me.groupBox2.Size = New System.Drawing.Size(360, 90)
		Me.groupBox2.TabIndex = 3
		Me.groupBox2.TabStop = False
		Me.groupBox2.Text = "M3"
		'
		'groupBox3
		'
		Me.groupBox3.Controls.Add(Me.anzspeedm4)
		Me.groupBox3.Controls.Add(Me.speedm4)
		Me.groupBox3.Controls.Add(Me.m4links)
		Me.groupBox3.Controls.Add(Me.m4stop)
		Me.groupBox3.Controls.Add(Me.m4rechts)
		Me.groupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox3.Location = New System.Drawing.Point(10, 330)
		Me.groupBox3.Name = "groupBox3"
		Me.groupBox3.Size = New System.Drawing.Size(360, 90)
		Me.groupBox3.TabIndex = 4
		Me.groupBox3.TabStop = False
		Me.groupBox3.Text = "M4"
		'
		'groupBox4
		'
		Me.groupBox4.Controls.Add(Me.lpt2)
		Me.groupBox4.Controls.Add(Me.lpt1)
		Me.groupBox4.Controls.Add(Me.com4)
		Me.groupBox4.Controls.Add(Me.com3)
		Me.groupBox4.Controls.Add(Me.com2)
		Me.groupBox4.Controls.Add(Me.com1)
		Me.groupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox4.Location = New System.Drawing.Point(20, 20)
		Me.groupBox4.Name = "groupBox4"
		Me.groupBox4.Size = New System.Drawing.Size(100, 170)
		Me.groupBox4.TabIndex = 10
		Me.groupBox4.TabStop = False
		Me.groupBox4.Text = "Schnittstelle"
		'
		'com4
		'
		Me.com4.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.com4.Location = New System.Drawing.Point(10, 80)
		Me.com4.Name = "com4"
		Me.com4.Size = New System.Drawing.Size(70, 24)
		Me.com4.TabIndex = 8
		Me.com4.Text = "COM 4"
		'
		'groupBox6
		'
		Me.groupBox6.Controls.Add(Me.groupBox7)
		Me.groupBox6.Controls.Add(Me.groupBox8)
		Me.groupBox6.Controls.Add(Me.groupBox9)
		Me.groupBox6.Controls.Add(Me.groupBox10)
		Me.groupBox6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox6.Location = New System.Drawing.Point(20, 20)
		Me.groupBox6.Name = "groupBox6"
		Me.groupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.groupBox6.Size = New System.Drawing.Size(380, 430)
		Me.groupBox6.TabIndex = 5
		Me.groupBox6.TabStop = False
		Me.groupBox6.Text = "Ausgänge"
		'
		'groupBox7
		'
		Me.groupBox7.Controls.Add(Me.anzspeedm7)
		Me.groupBox7.Controls.Add(Me.speedm7)
		Me.groupBox7.Controls.Add(Me.lm7)
		Me.groupBox7.Controls.Add(Me.sm7)
		Me.groupBox7.Controls.Add(Me.rm7)
		Me.groupBox7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox7.Location = New System.Drawing.Point(10, 230)
		Me.groupBox7.Name = "groupBox7"
		Me.groupBox7.Size = New System.Drawing.Size(360, 90)
		Me.groupBox7.TabIndex = 3
		Me.groupBox7.TabStop = False
		Me.groupBox7.Text = "M7"
		'
		'groupBox8
		'
		Me.groupBox8.Controls.Add(Me.anzspeedm5)
		Me.groupBox8.Controls.Add(Me.lm5)
		Me.groupBox8.Controls.Add(Me.sm5)
		Me.groupBox8.Controls.Add(Me.rm5)
		Me.groupBox8.Controls.Add(Me.speedm5)
		Me.groupBox8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox8.Location = New System.Drawing.Point(10, 30)
		Me.groupBox8.Name = "groupBox8"
		Me.groupBox8.Size = New System.Drawing.Size(360, 90)
		Me.groupBox8.TabIndex = 1
		Me.groupBox8.TabStop = False
		Me.groupBox8.Text = "M5"
		'
		'groupBox9
		'
		Me.groupBox9.Controls.Add(Me.anzspeedm6)
		Me.groupBox9.Controls.Add(Me.speedm6)
		Me.groupBox9.Controls.Add(Me.lm6)
		Me.groupBox9.Controls.Add(Me.sm6)
		Me.groupBox9.Controls.Add(Me.rm6)
		Me.groupBox9.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox9.Location = New System.Drawing.Point(10, 130)
		Me.groupBox9.Name = "groupBox9"
		Me.groupBox9.Size = New System.Drawing.Size(360, 90)
		Me.groupBox9.TabIndex = 2
		Me.groupBox9.TabStop = False
		Me.groupBox9.Text = "M6"
		'
		'interface
		'
		Me.[interface].Controls.Add(Me.analog)
		Me.[interface].Controls.Add(Me.groupBox5)
		Me.[interface].Controls.Add(Me.groupBox1)
		Me.[interface].Location = New System.Drawing.Point(4, 22)
		Me.[interface].Name = "interface"
		Me.[interface].Size = New System.Drawing.Size(552, 474)
		Me.[interface].TabIndex = 0
		Me.[interface].Text = "Interface"
		'
		'pictureBox1
		'
		Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"), System.Drawing.Image)
		Me.pictureBox1.Location = New System.Drawing.Point(80, 30)
		Me.pictureBox1.Name = "pictureBox1"
		Me.pictureBox1.Size = New System.Drawing.Size(410, 40)
		Me.pictureBox1.TabIndex = 9
		Me.pictureBox1.TabStop = False
		'
		'groupBox11
		'
		Me.groupBox11.Controls.Add(Me.e16)
		Me.groupBox11.Controls.Add(Me.e15)
		Me.groupBox11.Controls.Add(Me.e14)
		Me.groupBox11.Controls.Add(Me.e13)
		Me.groupBox11.Controls.Add(Me.e12)
		Me.groupBox11.Controls.Add(Me.e11)
		Me.groupBox11.Controls.Add(Me.e10)
		Me.groupBox11.Controls.Add(Me.e9)
		Me.groupBox11.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox11.Location = New System.Drawing.Point(430, 20)
		Me.groupBox11.Name = "groupBox11"
		Me.groupBox11.Size = New System.Drawing.Size(100, 160)
		Me.groupBox11.TabIndex = 6
		Me.groupBox11.TabStop = False
		Me.groupBox11.Text = "Eingänge"
		'
		'groupBox10
		'
		Me.groupBox10.Controls.Add(Me.anzspeedm8)
		Me.groupBox10.Controls.Add(Me.speedm8)
		Me.groupBox10.Controls.Add(Me.lm8)
		Me.groupBox10.Controls.Add(Me.sm8)
		Me.groupBox10.Controls.Add(Me.rm8)
		Me.groupBox10.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.groupBox10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupBox10.Location = New System.Drawing.Point(10, 330)
		Me.groupBox10.Name = "groupBox10"
		Me.groupBox10.Size = New System.Drawing.Size(360, 90)
		Me.groupBox10.TabIndex = 4
		Me.groupBox10.TabStop = False
		Me.groupBox10.Text = "M8"
		'
		'm2rechts
		'
		Me.m2rechts.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.m2rechts.Location = New System.Drawing.Point(90, 20)
		Me.m2rechts.Name = "m2rechts"
		Me.m2rechts.Size = New System.Drawing.Size(30, 30)
		Me.m2rechts.TabIndex = 0
		Me.m2rechts.Text = "R"
		AddHandler Me.m2rechts.Click, AddressOf Me.M2rechtsClick
		'
		'lm8
		'
		Me.lm8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lm8.Location = New System.Drawing.Point(10, 20)
		Me.lm8.Name = "lm8"
		Me.lm8.Size = New System.Drawing.Size(30, 30)
		Me.lm8.TabIndex = 2
		Me.lm8.Text = "L"
		AddHandler Me.lm8.Click, AddressOf Me.Lm8Click
		'
		'sm5
		'
		Me.sm5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.sm5.Location = New System.Drawing.Point(50, 20)
		Me.sm5.Name = "sm5"
		Me.sm5.Size = New System.Drawing.Size(30, 30)
		Me.sm5.TabIndex = 1
		Me.sm5.Text = "S"
		AddHandler Me.sm5.Click, AddressOf Me.Sm5Click
		'
		'sm6
		'
		Me.sm6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.sm6.Location = New System.Drawing.Point(50, 20)
		Me.sm6.Name = "sm6"
		Me.sm6.Size = New System.Drawing.Size(30, 30)
		Me.sm6.TabIndex = 1
		Me.sm6.Text = "S"
		AddHandler Me.sm6.Click, AddressOf Me.Sm6Click
		'
		'lm7
		'
		Me.lm7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lm7.Location = New System.Drawing.Point(10, 20)
		Me.lm7.Name = "lm7"
		Me.lm7.Size = New System.Drawing.Size(30, 30)
		Me.lm7.TabIndex = 2
		Me.lm7.Text = "L"
		AddHandler Me.lm7.Click, AddressOf Me.Lm7Click
		'
		'lm6
		'
		Me.lm6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lm6.Location = New System.Drawing.Point(10, 20)
		Me.lm6.Name = "lm6"
		Me.lm6.Size = New System.Drawing.Size(30, 30)
		Me.lm6.TabIndex = 2
		Me.lm6.Text = "L"
		AddHandler Me.lm6.Click, AddressOf Me.Lm6Click
		'
		'lm5
		'
		Me.lm5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lm5.Location = New System.Drawing.Point(10, 20)
		Me.lm5.Name = "lm5"
		Me.lm5.Size = New System.Drawing.Size(30, 30)
		Me.lm5.TabIndex = 2
		Me.lm5.Text = "L"
		AddHandler Me.lm5.Click, AddressOf Me.Lm5Click
		'
		'menuItem3
		'
		Me.menuItem3.Index = -1
		Me.menuItem3.Text = "Ende"
		AddHandler Me.menuItem3.Click, AddressOf Me.EndeClick
		'
		'sm8
		'
		Me.sm8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.sm8.Location = New System.Drawing.Point(50, 20)
		Me.sm8.Name = "sm8"
		Me.sm8.Size = New System.Drawing.Size(30, 30)
		Me.sm8.TabIndex = 1
		Me.sm8.Text = "S"
		AddHandler Me.sm8.Click, AddressOf Me.Sm8Click
		'
		'speedm2
		'
		Me.speedm2.Location = New System.Drawing.Point(130, 20)
		Me.speedm2.Maximum = 15
		Me.speedm2.Minimum = 1
		Me.speedm2.Name = "speedm2"
		Me.speedm2.Size = New System.Drawing.Size(220, 45)
		Me.speedm2.TabIndex = 11
		Me.speedm2.Value = 1
		'
		'speedm3
		'
		Me.speedm3.Location = New System.Drawing.Point(130, 20)
		Me.speedm3.Maximum = 15
		Me.speedm3.Minimum = 1
		Me.speedm3.Name = "speedm3"
		Me.speedm3.Size = New System.Drawing.Size(220, 45)
		Me.speedm3.TabIndex = 10
		Me.speedm3.Value = 1
		'
		'MainForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
		Me.ClientSize = New System.Drawing.Size(582, 626)
		Me.Controls.Add(Me.pictureBox1)
		Me.Controls.Add(Me.tabpage)
		Me.Controls.Add(Me.status)
		Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Menu = Me.mainMenu1
		Me.Name = "MainForm"
		Me.Text = "ftControl"
		AddHandler Me.Load, AddressOf Me.MainFormLoad
		CType(Me.speedm8, System.ComponentModel.ISupportInitialize).EndInit
		Me.tabpage.ResumeLayout(False)
		Me.preferences.ResumeLayout(False)
		CType(Me.speedm1, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.speedm4, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.speedm5, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.speedm6, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.speedm7, System.ComponentModel.ISupportInitialize).EndInit
		Me.m2.ResumeLayout(False)
		Me.m1.ResumeLayout(False)
		Me.analog.ResumeLayout(False)
		Me.tabPage2.ResumeLayout(False)
		Me.groupBox5.ResumeLayout(False)
		Me.groupBox1.ResumeLayout(False)
		Me.groupBox2.ResumeLayout(False)
		Me.groupBox3.ResumeLayout(False)
		Me.groupBox4.ResumeLayout(False)
		Me.groupBox6.ResumeLayout(False)
		Me.groupBox7.ResumeLayout(False)
		Me.groupBox8.ResumeLayout(False)
		Me.groupBox9.ResumeLayout(False)
		Me.[interface].ResumeLayout(False)
		Me.groupBox11.ResumeLayout(False)
		Me.groupBox10.ResumeLayout(False)
		CType(Me.speedm2, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.speedm3, System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(False)
	End Sub
	Private speedm3 As System.Windows.Forms.TrackBar
	Private speedm2 As System.Windows.Forms.TrackBar
	Private sm8 As System.Windows.Forms.Button
	Private menuItem3 As System.Windows.Forms.MenuItem
	Private lm5 As System.Windows.Forms.Button
	Private lm6 As System.Windows.Forms.Button
	Private lm7 As System.Windows.Forms.Button
	Private sm6 As System.Windows.Forms.Button
	Private sm5 As System.Windows.Forms.Button
	Private lm8 As System.Windows.Forms.Button
	Private m2rechts As System.Windows.Forms.Button
	Private groupBox10 As System.Windows.Forms.GroupBox
	Private groupBox11 As System.Windows.Forms.GroupBox
	Private pictureBox1 As System.Windows.Forms.PictureBox
	Private [interface] As System.Windows.Forms.TabPage
	Private groupBox9 As System.Windows.Forms.GroupBox
	Private groupBox8 As System.Windows.Forms.GroupBox
	Private groupBox7 As System.Windows.Forms.GroupBox
	Private groupBox6 As System.Windows.Forms.GroupBox
	Private com4 As System.Windows.Forms.RadioButton
	Private groupBox4 As System.Windows.Forms.GroupBox
	Private groupBox3 As System.Windows.Forms.GroupBox
	Private groupBox2 As System.Windows.Forms.GroupBox
	Private groupBox1 As System.Windows.Forms.GroupBox
	Private com3 As System.Windows.Forms.RadioButton
	Private groupBox5 As System.Windows.Forms.GroupBox
	Private tabPage2 As System.Windows.Forms.TabPage
	Private analog As System.Windows.Forms.GroupBox
	Private timer1 As System.Windows.Forms.Timer
	Private label6 As System.Windows.Forms.Label
	Private label5 As System.Windows.Forms.Label
	Private lpt1 As System.Windows.Forms.RadioButton
	Private mainMenu1 As System.Windows.Forms.MainMenu
	Private lpt2 As System.Windows.Forms.RadioButton
	Private e1 As System.Windows.Forms.RadioButton
	Private e2 As System.Windows.Forms.RadioButton
	Private e3 As System.Windows.Forms.RadioButton
	Private e4 As System.Windows.Forms.RadioButton
	Private e5 As System.Windows.Forms.RadioButton
	Private e6 As System.Windows.Forms.RadioButton
	Private e7 As System.Windows.Forms.RadioButton
	Private e8 As System.Windows.Forms.RadioButton
	Private e9 As System.Windows.Forms.RadioButton
	Private m3links As System.Windows.Forms.Button
	Private m1rechts As System.Windows.Forms.Button
	Private rm8 As System.Windows.Forms.Button
	Private extension As System.Windows.Forms.CheckBox
	Private m1 As System.Windows.Forms.GroupBox
	Private m2 As System.Windows.Forms.GroupBox
	Private m4stop As System.Windows.Forms.Button
	Private rm6 As System.Windows.Forms.Button
	Private rm7 As System.Windows.Forms.Button
	Private anzspeedm5 As System.Windows.Forms.Label
	Private rm5 As System.Windows.Forms.Button
	Private m4rechts As System.Windows.Forms.Button
	Private m2stop As System.Windows.Forms.Button
	Private m2links As System.Windows.Forms.Button
	Private e11 As System.Windows.Forms.RadioButton
	Private e10 As System.Windows.Forms.RadioButton
	Private e13 As System.Windows.Forms.RadioButton
	Private e12 As System.Windows.Forms.RadioButton
	Private e15 As System.Windows.Forms.RadioButton
	Private e14 As System.Windows.Forms.RadioButton
	Private e16 As System.Windows.Forms.RadioButton
	Private analogex As System.Windows.Forms.Label
	Private analogey As System.Windows.Forms.Label
	Private speedm7 As System.Windows.Forms.TrackBar
	Private speedm6 As System.Windows.Forms.TrackBar
	Private speedm5 As System.Windows.Forms.TrackBar
	Private speedm4 As System.Windows.Forms.TrackBar
	Private com1 As System.Windows.Forms.RadioButton
	Private com2 As System.Windows.Forms.RadioButton
	Private speedm1 As System.Windows.Forms.TrackBar
	Private sm7 As System.Windows.Forms.Button
	Private button1 As System.Windows.Forms.Button
	Private menuItem2 As System.Windows.Forms.MenuItem
	Private menuItem1 As System.Windows.Forms.MenuItem
	Private menuItem4 As System.Windows.Forms.MenuItem
	Private preferences As System.Windows.Forms.TabPage
	Private prefs As System.Windows.Forms.MenuItem
	Private m3stop As System.Windows.Forms.Button
	Private tabpage As System.Windows.Forms.TabControl
	Private m3rechts As System.Windows.Forms.Button
	Private m4links As System.Windows.Forms.Button
	Private status As System.Windows.Forms.Label
	Private m1links As System.Windows.Forms.Button
	Private anzspeedm8 As System.Windows.Forms.Label
	Private trennen As System.Windows.Forms.Button
	Private anzspeedm2 As System.Windows.Forms.Label
	Private anzspeedm3 As System.Windows.Forms.Label
	Private anzspeedm1 As System.Windows.Forms.Label
	Private anzspeedm6 As System.Windows.Forms.Label
	Private anzspeedm7 As System.Windows.Forms.Label
	Private anzspeedm4 As System.Windows.Forms.Label
	Private ende As System.Windows.Forms.MenuItem
	Private speedm8 As System.Windows.Forms.TrackBar
	Private m1stop As System.Windows.Forms.Button
End Class
End Namespace
