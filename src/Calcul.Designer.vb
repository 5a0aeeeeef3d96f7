Partial Class Calcul
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	''' <summary>
	''' Disposes resources used by the form.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If components IsNot Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	''' <summary>
	''' This method is required for Windows Forms designer support.
	''' Do not change the method contents inside the source code editor. The Forms designer might
	''' not be able to load this method if it was changed manually.
	''' </summary>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calcul))
		Me.gb8 = New System.Windows.Forms.GroupBox()
		Me.val3 = New System.Windows.Forms.Label()
		Me.gb7 = New System.Windows.Forms.GroupBox()
		Me.val2 = New System.Windows.Forms.Label()
		Me.gb6 = New System.Windows.Forms.GroupBox()
		Me.val1 = New System.Windows.Forms.Label()
		Me.gb5 = New System.Windows.Forms.GroupBox()
		Me.num3 = New System.Windows.Forms.NumericUpDown()
		Me.label3 = New System.Windows.Forms.Label()
		Me.gb4 = New System.Windows.Forms.GroupBox()
		Me.num2 = New System.Windows.Forms.NumericUpDown()
		Me.label2 = New System.Windows.Forms.Label()
		Me.gb3 = New System.Windows.Forms.GroupBox()
		Me.num1 = New System.Windows.Forms.NumericUpDown()
		Me.label1 = New System.Windows.Forms.Label()
		Me.gb2 = New System.Windows.Forms.GroupBox()
		Me.rb4 = New System.Windows.Forms.RadioButton()
		Me.rb3 = New System.Windows.Forms.RadioButton()
		Me.gb1 = New System.Windows.Forms.GroupBox()
		Me.rb2 = New System.Windows.Forms.RadioButton()
		Me.rb1 = New System.Windows.Forms.RadioButton()
		Me.gb9 = New System.Windows.Forms.GroupBox()
		Me.val8 = New System.Windows.Forms.Label()
		Me.val6 = New System.Windows.Forms.Label()
		Me.gb10 = New System.Windows.Forms.GroupBox()
		Me.val10 = New System.Windows.Forms.Label()
		Me.val9 = New System.Windows.Forms.Label()
		Me.val7 = New System.Windows.Forms.Label()
		Me.opcalc = New System.Windows.Forms.PictureBox()
		Me.op1 = New System.Windows.Forms.PictureBox()
		Me.op2 = New System.Windows.Forms.PictureBox()
		Me.op3 = New System.Windows.Forms.PictureBox()
		Me.groupBox1 = New System.Windows.Forms.GroupBox()
		Me.num4 = New System.Windows.Forms.NumericUpDown()
		Me.label4 = New System.Windows.Forms.Label()
		Me.groupBox2 = New System.Windows.Forms.GroupBox()
		Me.num5 = New System.Windows.Forms.NumericUpDown()
		Me.label5 = New System.Windows.Forms.Label()
		Me.groupBox3 = New System.Windows.Forms.GroupBox()
		Me.val4 = New System.Windows.Forms.Label()
		Me.groupBox4 = New System.Windows.Forms.GroupBox()
		Me.val5 = New System.Windows.Forms.Label()
		Me.tableau = New System.Windows.Forms.PictureBox()
		Me.rtb1 = New System.Windows.Forms.RichTextBox()
		Me.op4 = New System.Windows.Forms.PictureBox()
		Me.op5 = New System.Windows.Forms.PictureBox()
		Me.gb8.SuspendLayout
		Me.gb7.SuspendLayout
		Me.gb6.SuspendLayout
		Me.gb5.SuspendLayout
		CType(Me.num3,System.ComponentModel.ISupportInitialize).BeginInit
		Me.gb4.SuspendLayout
		CType(Me.num2,System.ComponentModel.ISupportInitialize).BeginInit
		Me.gb3.SuspendLayout
		CType(Me.num1,System.ComponentModel.ISupportInitialize).BeginInit
		Me.gb2.SuspendLayout
		Me.gb1.SuspendLayout
		Me.gb9.SuspendLayout
		Me.gb10.SuspendLayout
		CType(Me.opcalc,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.op1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.op2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.op3,System.ComponentModel.ISupportInitialize).BeginInit
		Me.groupBox1.SuspendLayout
		CType(Me.num4,System.ComponentModel.ISupportInitialize).BeginInit
		Me.groupBox2.SuspendLayout
		CType(Me.num5,System.ComponentModel.ISupportInitialize).BeginInit
		Me.groupBox3.SuspendLayout
		Me.groupBox4.SuspendLayout
		CType(Me.tableau,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.op4,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.op5,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SuspendLayout
		'
		'gb8
		'
		Me.gb8.BackColor = System.Drawing.Color.Transparent
		Me.gb8.Controls.Add(Me.val3)
		Me.gb8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb8.Location = New System.Drawing.Point(189, 229)
		Me.gb8.Name = "gb8"
		Me.gb8.Size = New System.Drawing.Size(115, 58)
		Me.gb8.TabIndex = 117
		Me.gb8.TabStop = false
		Me.gb8.Text = "Poids idéal (kg)"
		'
		'val3
		'
		Me.val3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.val3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val3.Location = New System.Drawing.Point(25, 25)
		Me.val3.Name = "val3"
		Me.val3.Size = New System.Drawing.Size(65, 24)
		Me.val3.TabIndex = 1
		Me.val3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'gb7
		'
		Me.gb7.BackColor = System.Drawing.Color.Transparent
		Me.gb7.Controls.Add(Me.val2)
		Me.gb7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb7.Location = New System.Drawing.Point(189, 105)
		Me.gb7.Name = "gb7"
		Me.gb7.Size = New System.Drawing.Size(115, 58)
		Me.gb7.TabIndex = 116
		Me.gb7.TabStop = false
		Me.gb7.Text = "Votre IMG (%)"
		'
		'val2
		'
		Me.val2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.val2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val2.Location = New System.Drawing.Point(25, 25)
		Me.val2.Name = "val2"
		Me.val2.Size = New System.Drawing.Size(65, 22)
		Me.val2.TabIndex = 2
		Me.val2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'gb6
		'
		Me.gb6.BackColor = System.Drawing.Color.Transparent
		Me.gb6.Controls.Add(Me.val1)
		Me.gb6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb6.Location = New System.Drawing.Point(189, 43)
		Me.gb6.Name = "gb6"
		Me.gb6.Size = New System.Drawing.Size(115, 58)
		Me.gb6.TabIndex = 115
		Me.gb6.TabStop = false
		Me.gb6.Text = "Votre IMC"
		'
		'val1
		'
		Me.val1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.val1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val1.Location = New System.Drawing.Point(25, 25)
		Me.val1.Name = "val1"
		Me.val1.Size = New System.Drawing.Size(65, 22)
		Me.val1.TabIndex = 1
		Me.val1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'gb5
		'
		Me.gb5.BackColor = System.Drawing.Color.Transparent
		Me.gb5.Controls.Add(Me.num3)
		Me.gb5.Controls.Add(Me.label3)
		Me.gb5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb5.Location = New System.Drawing.Point(46, 294)
		Me.gb5.Name = "gb5"
		Me.gb5.Size = New System.Drawing.Size(125, 58)
		Me.gb5.TabIndex = 114
		Me.gb5.TabStop = false
		Me.gb5.Text = "Poids"
		'
		'num3
		'
		Me.num3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.num3.Location = New System.Drawing.Point(15, 24)
		Me.num3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
		Me.num3.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
		Me.num3.Name = "num3"
		Me.num3.Size = New System.Drawing.Size(45, 25)
		Me.num3.TabIndex = 112
		Me.num3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.num3.Value = New Decimal(New Integer() {63, 0, 0, 0})
		AddHandler Me.num3.ValueChanged, AddressOf Me.Num3ValueChanged
		'
		'label3
		'
		Me.label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label3.Location = New System.Drawing.Point(68, 28)
		Me.label3.Name = "label3"
		Me.label3.Size = New System.Drawing.Size(40, 21)
		Me.label3.TabIndex = 3
		Me.label3.Text = "kg"
		'
		'gb4
		'
		Me.gb4.BackColor = System.Drawing.Color.Transparent
		Me.gb4.Controls.Add(Me.num2)
		Me.gb4.Controls.Add(Me.label2)
		Me.gb4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb4.Location = New System.Drawing.Point(46, 235)
		Me.gb4.Name = "gb4"
		Me.gb4.Size = New System.Drawing.Size(125, 58)
		Me.gb4.TabIndex = 113
		Me.gb4.TabStop = false
		Me.gb4.Text = "Hauteur"
		'
		'num2
		'
		Me.num2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.num2.Location = New System.Drawing.Point(15, 24)
		Me.num2.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
		Me.num2.Minimum = New Decimal(New Integer() {140, 0, 0, 0})
		Me.num2.Name = "num2"
		Me.num2.Size = New System.Drawing.Size(45, 25)
		Me.num2.TabIndex = 112
		Me.num2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.num2.Value = New Decimal(New Integer() {177, 0, 0, 0})
		AddHandler Me.num2.ValueChanged, AddressOf Me.Num2ValueChanged
		'
		'label2
		'
		Me.label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label2.Location = New System.Drawing.Point(68, 28)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(40, 16)
		Me.label2.TabIndex = 3
		Me.label2.Text = "cm"
		'
		'gb3
		'
		Me.gb3.BackColor = System.Drawing.Color.Transparent
		Me.gb3.Controls.Add(Me.num1)
		Me.gb3.Controls.Add(Me.label1)
		Me.gb3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb3.ForeColor = System.Drawing.Color.Black
		Me.gb3.Location = New System.Drawing.Point(46, 177)
		Me.gb3.Name = "gb3"
		Me.gb3.Size = New System.Drawing.Size(125, 58)
		Me.gb3.TabIndex = 112
		Me.gb3.TabStop = false
		Me.gb3.Text = "Age"
		'
		'num1
		'
		Me.num1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.num1.Location = New System.Drawing.Point(15, 24)
		Me.num1.Maximum = New Decimal(New Integer() {65, 0, 0, 0})
		Me.num1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.num1.Name = "num1"
		Me.num1.Size = New System.Drawing.Size(45, 25)
		Me.num1.TabIndex = 111
		Me.num1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.num1.Value = New Decimal(New Integer() {40, 0, 0, 0})
		AddHandler Me.num1.ValueChanged, AddressOf Me.Num1ValueChanged
		'
		'label1
		'
		Me.label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label1.Location = New System.Drawing.Point(68, 28)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(40, 16)
		Me.label1.TabIndex = 1
		Me.label1.Text = "ans"
		'
		'gb2
		'
		Me.gb2.BackColor = System.Drawing.Color.Transparent
		Me.gb2.Controls.Add(Me.rb4)
		Me.gb2.Controls.Add(Me.rb3)
		Me.gb2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb2.ForeColor = System.Drawing.Color.Black
		Me.gb2.Location = New System.Drawing.Point(46, 110)
		Me.gb2.Name = "gb2"
		Me.gb2.Size = New System.Drawing.Size(125, 65)
		Me.gb2.TabIndex = 111
		Me.gb2.TabStop = false
		Me.gb2.Text = "Sexe"
		'
		'rb4
		'
		Me.rb4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.rb4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.rb4.Location = New System.Drawing.Point(15, 40)
		Me.rb4.Name = "rb4"
		Me.rb4.Size = New System.Drawing.Size(87, 21)
		Me.rb4.TabIndex = 1
		Me.rb4.Text = "femme"
		Me.rb4.UseVisualStyleBackColor = true
		AddHandler Me.rb4.CheckedChanged, AddressOf Me.Rb4CheckedChanged
		'
		'rb3
		'
		Me.rb3.Checked = true
		Me.rb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.rb3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.rb3.Location = New System.Drawing.Point(15, 20)
		Me.rb3.Name = "rb3"
		Me.rb3.Size = New System.Drawing.Size(87, 21)
		Me.rb3.TabIndex = 0
		Me.rb3.TabStop = true
		Me.rb3.Text = "homme"
		Me.rb3.UseVisualStyleBackColor = true
		AddHandler Me.rb3.CheckedChanged, AddressOf Me.Rb3CheckedChanged
		'
		'gb1
		'
		Me.gb1.BackColor = System.Drawing.Color.Transparent
		Me.gb1.Controls.Add(Me.rb2)
		Me.gb1.Controls.Add(Me.rb1)
		Me.gb1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb1.ForeColor = System.Drawing.Color.Black
		Me.gb1.Location = New System.Drawing.Point(46, 43)
		Me.gb1.Name = "gb1"
		Me.gb1.Size = New System.Drawing.Size(125, 65)
		Me.gb1.TabIndex = 118
		Me.gb1.TabStop = false
		Me.gb1.Text = "Catégorie"
		'
		'rb2
		'
		Me.rb2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.rb2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.rb2.Location = New System.Drawing.Point(15, 40)
		Me.rb2.Name = "rb2"
		Me.rb2.Size = New System.Drawing.Size(87, 21)
		Me.rb2.TabIndex = 1
		Me.rb2.Text = "enfant"
		Me.rb2.UseVisualStyleBackColor = true
		AddHandler Me.rb2.CheckedChanged, AddressOf Me.Rb2CheckedChanged
		'
		'rb1
		'
		Me.rb1.Checked = true
		Me.rb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.rb1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.rb1.Location = New System.Drawing.Point(15, 20)
		Me.rb1.Name = "rb1"
		Me.rb1.Size = New System.Drawing.Size(87, 21)
		Me.rb1.TabIndex = 0
		Me.rb1.TabStop = true
		Me.rb1.Text = "adulte"
		Me.rb1.UseVisualStyleBackColor = true
		AddHandler Me.rb1.CheckedChanged, AddressOf Me.Rb1CheckedChanged
		'
		'gb9
		'
		Me.gb9.BackColor = System.Drawing.Color.Transparent
		Me.gb9.Controls.Add(Me.val8)
		Me.gb9.Controls.Add(Me.val6)
		Me.gb9.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb9.Location = New System.Drawing.Point(189, 350)
		Me.gb9.Name = "gb9"
		Me.gb9.Size = New System.Drawing.Size(190, 58)
		Me.gb9.TabIndex = 119
		Me.gb9.TabStop = false
		Me.gb9.Text = "Votre RTH ------------- Maxi"
		'
		'val8
		'
		Me.val8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val8.ForeColor = System.Drawing.Color.DodgerBlue
		Me.val8.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val8.Location = New System.Drawing.Point(135, 25)
		Me.val8.Name = "val8"
		Me.val8.Size = New System.Drawing.Size(45, 22)
		Me.val8.TabIndex = 3
		Me.val8.Text = "1,00"
		Me.val8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'val6
		'
		Me.val6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.val6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val6.Location = New System.Drawing.Point(25, 25)
		Me.val6.Name = "val6"
		Me.val6.Size = New System.Drawing.Size(65, 22)
		Me.val6.TabIndex = 2
		Me.val6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'gb10
		'
		Me.gb10.BackColor = System.Drawing.Color.Transparent
		Me.gb10.Controls.Add(Me.val10)
		Me.gb10.Controls.Add(Me.val9)
		Me.gb10.Controls.Add(Me.val7)
		Me.gb10.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.gb10.Location = New System.Drawing.Point(189, 412)
		Me.gb10.Name = "gb10"
		Me.gb10.Size = New System.Drawing.Size(190, 58)
		Me.gb10.TabIndex = 120
		Me.gb10.TabStop = false
		Me.gb10.Text = " Min ----- IMA (%) ----- Max"
		'
		'val10
		'
		Me.val10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val10.ForeColor = System.Drawing.Color.DodgerBlue
		Me.val10.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val10.Location = New System.Drawing.Point(4, 25)
		Me.val10.Name = "val10"
		Me.val10.Size = New System.Drawing.Size(45, 22)
		Me.val10.TabIndex = 5
		Me.val10.Text = "8"
		Me.val10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'val9
		'
		Me.val9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val9.ForeColor = System.Drawing.Color.DodgerBlue
		Me.val9.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val9.Location = New System.Drawing.Point(142, 25)
		Me.val9.Name = "val9"
		Me.val9.Size = New System.Drawing.Size(45, 22)
		Me.val9.TabIndex = 4
		Me.val9.Text = "19"
		Me.val9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'val7
		'
		Me.val7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.val7.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val7.Location = New System.Drawing.Point(60, 25)
		Me.val7.Name = "val7"
		Me.val7.Size = New System.Drawing.Size(65, 22)
		Me.val7.TabIndex = 2
		Me.val7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'opcalc
		'
		Me.opcalc.BackColor = System.Drawing.Color.Transparent
		Me.opcalc.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcalc.ErrorImage = CType(resources.GetObject("opcalc.ErrorImage"),System.Drawing.Image)
		Me.opcalc.Image = CType(resources.GetObject("opcalc.Image"),System.Drawing.Image)
		Me.opcalc.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.opcalc.Location = New System.Drawing.Point(331, 263)
		Me.opcalc.Name = "opcalc"
		Me.opcalc.Size = New System.Drawing.Size(48, 48)
		Me.opcalc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.opcalc.TabIndex = 121
		Me.opcalc.TabStop = false
		AddHandler Me.opcalc.Click, AddressOf Me.OpcalcClick
		'
		'op1
		'
		Me.op1.BackColor = System.Drawing.Color.Transparent
		Me.op1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.op1.ErrorImage = CType(resources.GetObject("op1.ErrorImage"),System.Drawing.Image)
		Me.op1.Image = CType(resources.GetObject("op1.Image"),System.Drawing.Image)
		Me.op1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.op1.Location = New System.Drawing.Point(331, 43)
		Me.op1.Name = "op1"
		Me.op1.Size = New System.Drawing.Size(48, 48)
		Me.op1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.op1.TabIndex = 125
		Me.op1.TabStop = false
		AddHandler Me.op1.Click, AddressOf Me.Op1Click
		'
		'op2
		'
		Me.op2.BackColor = System.Drawing.Color.Transparent
		Me.op2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.op2.ErrorImage = CType(resources.GetObject("op2.ErrorImage"),System.Drawing.Image)
		Me.op2.Image = CType(resources.GetObject("op2.Image"),System.Drawing.Image)
		Me.op2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.op2.Location = New System.Drawing.Point(331, 99)
		Me.op2.Name = "op2"
		Me.op2.Size = New System.Drawing.Size(48, 48)
		Me.op2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.op2.TabIndex = 126
		Me.op2.TabStop = false
		AddHandler Me.op2.Click, AddressOf Me.Op2Click
		'
		'op3
		'
		Me.op3.BackColor = System.Drawing.Color.Transparent
		Me.op3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.op3.ErrorImage = CType(resources.GetObject("op3.ErrorImage"),System.Drawing.Image)
		Me.op3.Image = CType(resources.GetObject("op3.Image"),System.Drawing.Image)
		Me.op3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.op3.Location = New System.Drawing.Point(331, 155)
		Me.op3.Name = "op3"
		Me.op3.Size = New System.Drawing.Size(48, 48)
		Me.op3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.op3.TabIndex = 127
		Me.op3.TabStop = false
		AddHandler Me.op3.Click, AddressOf Me.Op3Click
		'
		'groupBox1
		'
		Me.groupBox1.BackColor = System.Drawing.Color.Transparent
		Me.groupBox1.Controls.Add(Me.num4)
		Me.groupBox1.Controls.Add(Me.label4)
		Me.groupBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.groupBox1.Location = New System.Drawing.Point(46, 353)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(125, 58)
		Me.groupBox1.TabIndex = 128
		Me.groupBox1.TabStop = false
		Me.groupBox1.Text = "Tour de taille"
		'
		'num4
		'
		Me.num4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.num4.Location = New System.Drawing.Point(15, 24)
		Me.num4.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
		Me.num4.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.num4.Name = "num4"
		Me.num4.Size = New System.Drawing.Size(45, 25)
		Me.num4.TabIndex = 112
		Me.num4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.num4.Value = New Decimal(New Integer() {76, 0, 0, 0})
		'
		'label4
		'
		Me.label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label4.Location = New System.Drawing.Point(68, 28)
		Me.label4.Name = "label4"
		Me.label4.Size = New System.Drawing.Size(40, 16)
		Me.label4.TabIndex = 3
		Me.label4.Text = "cm"
		'
		'groupBox2
		'
		Me.groupBox2.BackColor = System.Drawing.Color.Transparent
		Me.groupBox2.Controls.Add(Me.num5)
		Me.groupBox2.Controls.Add(Me.label5)
		Me.groupBox2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.groupBox2.Location = New System.Drawing.Point(46, 412)
		Me.groupBox2.Name = "groupBox2"
		Me.groupBox2.Size = New System.Drawing.Size(125, 58)
		Me.groupBox2.TabIndex = 129
		Me.groupBox2.TabStop = false
		Me.groupBox2.Text = "Tour de hanche"
		'
		'num5
		'
		Me.num5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.num5.Location = New System.Drawing.Point(15, 24)
		Me.num5.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
		Me.num5.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.num5.Name = "num5"
		Me.num5.Size = New System.Drawing.Size(45, 25)
		Me.num5.TabIndex = 112
		Me.num5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.num5.Value = New Decimal(New Integer() {89, 0, 0, 0})
		'
		'label5
		'
		Me.label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label5.Location = New System.Drawing.Point(68, 28)
		Me.label5.Name = "label5"
		Me.label5.Size = New System.Drawing.Size(40, 16)
		Me.label5.TabIndex = 3
		Me.label5.Text = "cm"
		'
		'groupBox3
		'
		Me.groupBox3.BackColor = System.Drawing.Color.Transparent
		Me.groupBox3.Controls.Add(Me.val4)
		Me.groupBox3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.groupBox3.Location = New System.Drawing.Point(189, 290)
		Me.groupBox3.Name = "groupBox3"
		Me.groupBox3.Size = New System.Drawing.Size(115, 58)
		Me.groupBox3.TabIndex = 131
		Me.groupBox3.TabStop = false
		Me.groupBox3.Text = "Poids max (kg)"
		'
		'val4
		'
		Me.val4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val4.ForeColor = System.Drawing.Color.DodgerBlue
		Me.val4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val4.Location = New System.Drawing.Point(25, 25)
		Me.val4.Name = "val4"
		Me.val4.Size = New System.Drawing.Size(65, 22)
		Me.val4.TabIndex = 1
		Me.val4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'groupBox4
		'
		Me.groupBox4.BackColor = System.Drawing.Color.Transparent
		Me.groupBox4.Controls.Add(Me.val5)
		Me.groupBox4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
		Me.groupBox4.Location = New System.Drawing.Point(189, 167)
		Me.groupBox4.Name = "groupBox4"
		Me.groupBox4.Size = New System.Drawing.Size(115, 58)
		Me.groupBox4.TabIndex = 132
		Me.groupBox4.TabStop = false
		Me.groupBox4.Text = "Poids min (kg)"
		'
		'val5
		'
		Me.val5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.val5.ForeColor = System.Drawing.Color.DodgerBlue
		Me.val5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.val5.Location = New System.Drawing.Point(25, 25)
		Me.val5.Name = "val5"
		Me.val5.Size = New System.Drawing.Size(65, 22)
		Me.val5.TabIndex = 1
		Me.val5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'tableau
		'
		Me.tableau.BackColor = System.Drawing.Color.FromArgb(CType(CType(253,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(155,Byte),Integer))
		Me.tableau.Location = New System.Drawing.Point(450, 30)
		Me.tableau.Name = "tableau"
		Me.tableau.Size = New System.Drawing.Size(360, 460)
		Me.tableau.TabIndex = 133
		Me.tableau.TabStop = false
		'
		'rtb1
		'
		Me.rtb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(155,Byte),Integer))
		Me.rtb1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.rtb1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.rtb1.Location = New System.Drawing.Point(450, 30)
		Me.rtb1.Name = "rtb1"
		Me.rtb1.ReadOnly = true
		Me.rtb1.Size = New System.Drawing.Size(360, 460)
		Me.rtb1.TabIndex = 134
		Me.rtb1.Text = resources.GetString("rtb1.Text")
		Me.rtb1.Visible = false
		'
		'op4
		'
		Me.op4.BackColor = System.Drawing.Color.Transparent
		Me.op4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.op4.ErrorImage = CType(resources.GetObject("op4.ErrorImage"),System.Drawing.Image)
		Me.op4.Image = CType(resources.GetObject("op4.Image"),System.Drawing.Image)
		Me.op4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.op4.Location = New System.Drawing.Point(331, 209)
		Me.op4.Name = "op4"
		Me.op4.Size = New System.Drawing.Size(48, 48)
		Me.op4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.op4.TabIndex = 135
		Me.op4.TabStop = false
		AddHandler Me.op4.Click, AddressOf Me.Op4Click
		'
		'op5
		'
		Me.op5.BackColor = System.Drawing.Color.Transparent
		Me.op5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.op5.ErrorImage = CType(resources.GetObject("op5.ErrorImage"),System.Drawing.Image)
		Me.op5.Image = CType(resources.GetObject("op5.Image"),System.Drawing.Image)
		Me.op5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.op5.Location = New System.Drawing.Point(331, 209)
		Me.op5.Name = "op5"
		Me.op5.Size = New System.Drawing.Size(48, 48)
		Me.op5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.op5.TabIndex = 136
		Me.op5.TabStop = false
		Me.op5.Visible = false
		AddHandler Me.op5.Click, AddressOf Me.Op5Click
		'
		'Calcul
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.Black
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"),System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(840, 520)
		Me.Controls.Add(Me.op5)
		Me.Controls.Add(Me.op4)
		Me.Controls.Add(Me.rtb1)
		Me.Controls.Add(Me.tableau)
		Me.Controls.Add(Me.groupBox4)
		Me.Controls.Add(Me.groupBox3)
		Me.Controls.Add(Me.groupBox2)
		Me.Controls.Add(Me.groupBox1)
		Me.Controls.Add(Me.op3)
		Me.Controls.Add(Me.op2)
		Me.Controls.Add(Me.op1)
		Me.Controls.Add(Me.opcalc)
		Me.Controls.Add(Me.gb10)
		Me.Controls.Add(Me.gb9)
		Me.Controls.Add(Me.gb1)
		Me.Controls.Add(Me.gb8)
		Me.Controls.Add(Me.gb7)
		Me.Controls.Add(Me.gb6)
		Me.Controls.Add(Me.gb5)
		Me.Controls.Add(Me.gb4)
		Me.Controls.Add(Me.gb3)
		Me.Controls.Add(Me.gb2)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.Name = "Calcul"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "D-CalculIMC"
		AddHandler Load, AddressOf Me.CalculLoad
		Me.gb8.ResumeLayout(false)
		Me.gb7.ResumeLayout(false)
		Me.gb6.ResumeLayout(false)
		Me.gb5.ResumeLayout(false)
		CType(Me.num3,System.ComponentModel.ISupportInitialize).EndInit
		Me.gb4.ResumeLayout(false)
		CType(Me.num2,System.ComponentModel.ISupportInitialize).EndInit
		Me.gb3.ResumeLayout(false)
		CType(Me.num1,System.ComponentModel.ISupportInitialize).EndInit
		Me.gb2.ResumeLayout(false)
		Me.gb1.ResumeLayout(false)
		Me.gb9.ResumeLayout(false)
		Me.gb10.ResumeLayout(false)
		CType(Me.opcalc,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.op1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.op2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.op3,System.ComponentModel.ISupportInitialize).EndInit
		Me.groupBox1.ResumeLayout(false)
		CType(Me.num4,System.ComponentModel.ISupportInitialize).EndInit
		Me.groupBox2.ResumeLayout(false)
		CType(Me.num5,System.ComponentModel.ISupportInitialize).EndInit
		Me.groupBox3.ResumeLayout(false)
		Me.groupBox4.ResumeLayout(false)
		CType(Me.tableau,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.op4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.op5,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
	End Sub
	Private op5 As System.Windows.Forms.PictureBox
	Private op4 As System.Windows.Forms.PictureBox
	Private rtb1 As System.Windows.Forms.RichTextBox
	Private val10 As System.Windows.Forms.Label
	Private val9 As System.Windows.Forms.Label
	Private val8 As System.Windows.Forms.Label
	Private tableau As System.Windows.Forms.PictureBox
	Private val5 As System.Windows.Forms.Label
	Private groupBox4 As System.Windows.Forms.GroupBox
	Private val4 As System.Windows.Forms.Label
	Private groupBox3 As System.Windows.Forms.GroupBox
	Private label5 As System.Windows.Forms.Label
	Private num5 As System.Windows.Forms.NumericUpDown
	Private groupBox2 As System.Windows.Forms.GroupBox
	Private label4 As System.Windows.Forms.Label
	Private num4 As System.Windows.Forms.NumericUpDown
	Private groupBox1 As System.Windows.Forms.GroupBox
	Private op3 As System.Windows.Forms.PictureBox
	Private op2 As System.Windows.Forms.PictureBox
	Private op1 As System.Windows.Forms.PictureBox
	Private opcalc As System.Windows.Forms.PictureBox
	Private val7 As System.Windows.Forms.Label
	Private gb10 As System.Windows.Forms.GroupBox
	Private val6 As System.Windows.Forms.Label
	Private gb9 As System.Windows.Forms.GroupBox
	Private rb1 As System.Windows.Forms.RadioButton
	Private rb2 As System.Windows.Forms.RadioButton
	Private gb1 As System.Windows.Forms.GroupBox
	Private rb3 As System.Windows.Forms.RadioButton
	Private rb4 As System.Windows.Forms.RadioButton
	Private gb2 As System.Windows.Forms.GroupBox
	Private label1 As System.Windows.Forms.Label
	Private num1 As System.Windows.Forms.NumericUpDown
	Private gb3 As System.Windows.Forms.GroupBox
	Private label2 As System.Windows.Forms.Label
	Private num2 As System.Windows.Forms.NumericUpDown
	Private gb4 As System.Windows.Forms.GroupBox
	Private label3 As System.Windows.Forms.Label
	Private num3 As System.Windows.Forms.NumericUpDown
	Private gb5 As System.Windows.Forms.GroupBox
	Private val1 As System.Windows.Forms.Label
	Private gb6 As System.Windows.Forms.GroupBox
	Private val2 As System.Windows.Forms.Label
	Private gb7 As System.Windows.Forms.GroupBox
	Private val3 As System.Windows.Forms.Label
	Private gb8 As System.Windows.Forms.GroupBox
End Class
