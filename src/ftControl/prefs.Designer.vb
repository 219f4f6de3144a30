Namespace ftControl
Partial Public Class prefs
	Inherits System.Windows.Forms.Form
    Private lpt1 As System.Windows.Forms.RadioButton
    Private button1 As System.Windows.Forms.Button
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private lpt2 As System.Windows.Forms.RadioButton
    Private com4 As System.Windows.Forms.RadioButton
    Private com1 As System.Windows.Forms.RadioButton
    Private com2 As System.Windows.Forms.RadioButton
    Private com3 As System.Windows.Forms.RadioButton
	
	'Windows Form Designer generated code
	Private Sub InitializeComponent()
        Me.com3 = New System.Windows.Forms.RadioButton
        Me.com2 = New System.Windows.Forms.RadioButton
        Me.com1 = New System.Windows.Forms.RadioButton
        Me.com4 = New System.Windows.Forms.RadioButton
        Me.lpt2 = New System.Windows.Forms.RadioButton
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.button1 = New System.Windows.Forms.Button
        Me.lpt1 = New System.Windows.Forms.RadioButton
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        'com4
        '
        Me.com4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.com4.Location = New System.Drawing.Point(10, 80)
        Me.com4.Name = "com4"
        Me.com4.Size = New System.Drawing.Size(70, 24)
        Me.com4.TabIndex = 8
        Me.com4.Text = "COM 4"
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
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.lpt2)
        Me.groupBox1.Controls.Add(Me.lpt1)
        Me.groupBox1.Controls.Add(Me.com4)
        Me.groupBox1.Controls.Add(Me.com3)
        Me.groupBox1.Controls.Add(Me.com2)
        Me.groupBox1.Controls.Add(Me.com1)
        Me.groupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.groupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.Location = New System.Drawing.Point(40, 30)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(100, 170)
        Me.groupBox1.TabIndex = 7
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Schnittstelle"
        '
        'button1
        '
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button1.Location = New System.Drawing.Point(160, 40)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(100, 23)
        Me.button1.TabIndex = 8
        Me.button1.Text = "verbinden"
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
        'prefs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.groupBox1)
        Me.Name = "prefs"
        Me.Text = "prefs"
        Me.groupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	
End Class
End Namespace
