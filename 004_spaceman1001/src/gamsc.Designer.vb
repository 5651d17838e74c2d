Partial Class gamsc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.bg = New System.Windows.Forms.Panel
        Me.quell25 = New System.Windows.Forms.Label
        Me.stat25 = New System.Windows.Forms.Label
        Me.monk25 = New System.Windows.Forms.Button
        Me.quell23 = New System.Windows.Forms.Label
        Me.stat23 = New System.Windows.Forms.Label
        Me.monk23 = New System.Windows.Forms.Button
        Me.quell24 = New System.Windows.Forms.Label
        Me.stat24 = New System.Windows.Forms.Label
        Me.monk24 = New System.Windows.Forms.Button
        Me.quell17 = New System.Windows.Forms.Label
        Me.stat17 = New System.Windows.Forms.Label
        Me.monk17 = New System.Windows.Forms.Button
        Me.quell18 = New System.Windows.Forms.Label
        Me.stat18 = New System.Windows.Forms.Label
        Me.monk18 = New System.Windows.Forms.Button
        Me.quell19 = New System.Windows.Forms.Label
        Me.stat19 = New System.Windows.Forms.Label
        Me.monk19 = New System.Windows.Forms.Button
        Me.quell21 = New System.Windows.Forms.Label
        Me.stat21 = New System.Windows.Forms.Label
        Me.monk21 = New System.Windows.Forms.Button
        Me.quell22 = New System.Windows.Forms.Label
        Me.stat22 = New System.Windows.Forms.Label
        Me.monk22 = New System.Windows.Forms.Button
        Me.quell20 = New System.Windows.Forms.Label
        Me.stat20 = New System.Windows.Forms.Label
        Me.monk20 = New System.Windows.Forms.Button
        Me.quell16 = New System.Windows.Forms.Label
        Me.stat16 = New System.Windows.Forms.Label
        Me.monk16 = New System.Windows.Forms.Button
        Me.quell15 = New System.Windows.Forms.Label
        Me.stat15 = New System.Windows.Forms.Label
        Me.monk15 = New System.Windows.Forms.Button
        Me.quell14 = New System.Windows.Forms.Label
        Me.stat14 = New System.Windows.Forms.Label
        Me.monk14 = New System.Windows.Forms.Button
        Me.quell13 = New System.Windows.Forms.Label
        Me.stat13 = New System.Windows.Forms.Label
        Me.monk13 = New System.Windows.Forms.Button
        Me.quell12 = New System.Windows.Forms.Label
        Me.stat12 = New System.Windows.Forms.Label
        Me.monk12 = New System.Windows.Forms.Button
        Me.quell11 = New System.Windows.Forms.Label
        Me.stat11 = New System.Windows.Forms.Label
        Me.monk11 = New System.Windows.Forms.Button
        Me.quell10 = New System.Windows.Forms.Label
        Me.stat10 = New System.Windows.Forms.Label
        Me.monk10 = New System.Windows.Forms.Button
        Me.quell9 = New System.Windows.Forms.Label
        Me.stat9 = New System.Windows.Forms.Label
        Me.monk9 = New System.Windows.Forms.Button
        Me.quell8 = New System.Windows.Forms.Label
        Me.stat8 = New System.Windows.Forms.Label
        Me.monk8 = New System.Windows.Forms.Button
        Me.quell7 = New System.Windows.Forms.Label
        Me.stat7 = New System.Windows.Forms.Label
        Me.monk7 = New System.Windows.Forms.Button
        Me.quell6 = New System.Windows.Forms.Label
        Me.stat6 = New System.Windows.Forms.Label
        Me.monk6 = New System.Windows.Forms.Button
        Me.quell5 = New System.Windows.Forms.Label
        Me.stat5 = New System.Windows.Forms.Label
        Me.monk5 = New System.Windows.Forms.Button
        Me.quell3 = New System.Windows.Forms.Label
        Me.stat3 = New System.Windows.Forms.Label
        Me.monk3 = New System.Windows.Forms.Button
        Me.quell4 = New System.Windows.Forms.Label
        Me.stat4 = New System.Windows.Forms.Label
        Me.monk4 = New System.Windows.Forms.Button
        Me.quell2 = New System.Windows.Forms.Label
        Me.stat2 = New System.Windows.Forms.Label
        Me.monk2 = New System.Windows.Forms.Button
        Me.quell1 = New System.Windows.Forms.Label
        Me.stat1 = New System.Windows.Forms.Label
        Me.monk1 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer17 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer18 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer21 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer22 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer23 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer24 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer25 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bg.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1265, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Beenden"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1186, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Minimieren"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(12, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1342, 27)
        Me.Panel1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(514, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(317, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Map: UNDERGOUND Deluxe Limited Edition "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(33, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "PVP Mappy SOLO 2D Spaceman 1.001"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.logo1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(1107, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Reset"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1336, -9)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'bg
        '
        Me.bg.BackgroundImage = My.Resources.Resources.ug
        Me.bg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bg.Controls.Add(Me.quell25)
        Me.bg.Controls.Add(Me.stat25)
        Me.bg.Controls.Add(Me.monk25)
        Me.bg.Controls.Add(Me.quell23)
        Me.bg.Controls.Add(Me.stat23)
        Me.bg.Controls.Add(Me.monk23)
        Me.bg.Controls.Add(Me.quell24)
        Me.bg.Controls.Add(Me.stat24)
        Me.bg.Controls.Add(Me.monk24)
        Me.bg.Controls.Add(Me.quell17)
        Me.bg.Controls.Add(Me.stat17)
        Me.bg.Controls.Add(Me.monk17)
        Me.bg.Controls.Add(Me.quell18)
        Me.bg.Controls.Add(Me.stat18)
        Me.bg.Controls.Add(Me.monk18)
        Me.bg.Controls.Add(Me.quell19)
        Me.bg.Controls.Add(Me.stat19)
        Me.bg.Controls.Add(Me.monk19)
        Me.bg.Controls.Add(Me.quell21)
        Me.bg.Controls.Add(Me.stat21)
        Me.bg.Controls.Add(Me.monk21)
        Me.bg.Controls.Add(Me.quell22)
        Me.bg.Controls.Add(Me.stat22)
        Me.bg.Controls.Add(Me.monk22)
        Me.bg.Controls.Add(Me.quell20)
        Me.bg.Controls.Add(Me.stat20)
        Me.bg.Controls.Add(Me.monk20)
        Me.bg.Controls.Add(Me.quell16)
        Me.bg.Controls.Add(Me.stat16)
        Me.bg.Controls.Add(Me.monk16)
        Me.bg.Controls.Add(Me.quell15)
        Me.bg.Controls.Add(Me.stat15)
        Me.bg.Controls.Add(Me.monk15)
        Me.bg.Controls.Add(Me.quell14)
        Me.bg.Controls.Add(Me.stat14)
        Me.bg.Controls.Add(Me.monk14)
        Me.bg.Controls.Add(Me.quell13)
        Me.bg.Controls.Add(Me.stat13)
        Me.bg.Controls.Add(Me.monk13)
        Me.bg.Controls.Add(Me.quell12)
        Me.bg.Controls.Add(Me.stat12)
        Me.bg.Controls.Add(Me.monk12)
        Me.bg.Controls.Add(Me.quell11)
        Me.bg.Controls.Add(Me.stat11)
        Me.bg.Controls.Add(Me.monk11)
        Me.bg.Controls.Add(Me.quell10)
        Me.bg.Controls.Add(Me.stat10)
        Me.bg.Controls.Add(Me.monk10)
        Me.bg.Controls.Add(Me.quell9)
        Me.bg.Controls.Add(Me.stat9)
        Me.bg.Controls.Add(Me.monk9)
        Me.bg.Controls.Add(Me.quell8)
        Me.bg.Controls.Add(Me.stat8)
        Me.bg.Controls.Add(Me.monk8)
        Me.bg.Controls.Add(Me.quell7)
        Me.bg.Controls.Add(Me.stat7)
        Me.bg.Controls.Add(Me.monk7)
        Me.bg.Controls.Add(Me.quell6)
        Me.bg.Controls.Add(Me.stat6)
        Me.bg.Controls.Add(Me.monk6)
        Me.bg.Controls.Add(Me.quell5)
        Me.bg.Controls.Add(Me.stat5)
        Me.bg.Controls.Add(Me.monk5)
        Me.bg.Controls.Add(Me.quell3)
        Me.bg.Controls.Add(Me.stat3)
        Me.bg.Controls.Add(Me.monk3)
        Me.bg.Controls.Add(Me.quell4)
        Me.bg.Controls.Add(Me.stat4)
        Me.bg.Controls.Add(Me.monk4)
        Me.bg.Controls.Add(Me.quell2)
        Me.bg.Controls.Add(Me.stat2)
        Me.bg.Controls.Add(Me.monk2)
        Me.bg.Controls.Add(Me.quell1)
        Me.bg.Controls.Add(Me.stat1)
        Me.bg.Controls.Add(Me.monk1)
        Me.bg.Location = New System.Drawing.Point(12, 54)
        Me.bg.Name = "bg"
        Me.bg.Size = New System.Drawing.Size(1340, 540)
        Me.bg.TabIndex = 4
        '
        'quell25
        '
        Me.quell25.AutoSize = True
        Me.quell25.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell25.Location = New System.Drawing.Point(944, 424)
        Me.quell25.Name = "quell25"
        Me.quell25.Size = New System.Drawing.Size(68, 13)
        Me.quell25.TabIndex = 77
        Me.quell25.Text = "Quell +121"
        Me.quell25.Visible = False
        '
        'stat25
        '
        Me.stat25.AutoSize = True
        Me.stat25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat25.Location = New System.Drawing.Point(940, 448)
        Me.stat25.Name = "stat25"
        Me.stat25.Size = New System.Drawing.Size(76, 13)
        Me.stat25.TabIndex = 76
        Me.stat25.Text = "12/12 Ang: 14"
        '
        'monk25
        '
        Me.monk25.BackgroundImage = My.Resources.Resources.Spacebam
        Me.monk25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk25.Location = New System.Drawing.Point(948, 378)
        Me.monk25.Name = "monk25"
        Me.monk25.Size = New System.Drawing.Size(58, 68)
        Me.monk25.TabIndex = 75
        Me.monk25.UseVisualStyleBackColor = True
        '
        'quell23
        '
        Me.quell23.AutoSize = True
        Me.quell23.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell23.Location = New System.Drawing.Point(890, 160)
        Me.quell23.Name = "quell23"
        Me.quell23.Size = New System.Drawing.Size(61, 13)
        Me.quell23.TabIndex = 74
        Me.quell23.Text = "Quell +92"
        Me.quell23.Visible = False
        '
        'stat23
        '
        Me.stat23.AutoSize = True
        Me.stat23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat23.Location = New System.Drawing.Point(884, 184)
        Me.stat23.Name = "stat23"
        Me.stat23.Size = New System.Drawing.Size(76, 13)
        Me.stat23.TabIndex = 73
        Me.stat23.Text = "12/12 Ang: 14"
        '
        'monk23
        '
        Me.monk23.BackgroundImage = My.Resources.Resources.Spacebam
        Me.monk23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk23.Location = New System.Drawing.Point(892, 114)
        Me.monk23.Name = "monk23"
        Me.monk23.Size = New System.Drawing.Size(58, 68)
        Me.monk23.TabIndex = 72
        Me.monk23.UseVisualStyleBackColor = True
        '
        'quell24
        '
        Me.quell24.AutoSize = True
        Me.quell24.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell24.Location = New System.Drawing.Point(972, 109)
        Me.quell24.Name = "quell24"
        Me.quell24.Size = New System.Drawing.Size(61, 13)
        Me.quell24.TabIndex = 71
        Me.quell24.Text = "Quell +86"
        Me.quell24.Visible = False
        '
        'stat24
        '
        Me.stat24.AutoSize = True
        Me.stat24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat24.Location = New System.Drawing.Point(966, 133)
        Me.stat24.Name = "stat24"
        Me.stat24.Size = New System.Drawing.Size(76, 13)
        Me.stat24.TabIndex = 70
        Me.stat24.Text = "12/12 Ang: 14"
        '
        'monk24
        '
        Me.monk24.BackgroundImage = My.Resources.Resources.Spacebam
        Me.monk24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk24.Location = New System.Drawing.Point(974, 63)
        Me.monk24.Name = "monk24"
        Me.monk24.Size = New System.Drawing.Size(58, 68)
        Me.monk24.TabIndex = 69
        Me.monk24.UseVisualStyleBackColor = True
        '
        'quell17
        '
        Me.quell17.AutoSize = True
        Me.quell17.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell17.Location = New System.Drawing.Point(537, 101)
        Me.quell17.Name = "quell17"
        Me.quell17.Size = New System.Drawing.Size(61, 13)
        Me.quell17.TabIndex = 68
        Me.quell17.Text = "Quell +35"
        Me.quell17.Visible = False
        '
        'stat17
        '
        Me.stat17.AutoSize = True
        Me.stat17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat17.Location = New System.Drawing.Point(538, 120)
        Me.stat17.Name = "stat17"
        Me.stat17.Size = New System.Drawing.Size(58, 13)
        Me.stat17.TabIndex = 67
        Me.stat17.Text = "5/5 Ang: 9"
        '
        'monk17
        '
        Me.monk17.BackgroundImage = My.Resources.Resources.Borg
        Me.monk17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk17.Location = New System.Drawing.Point(546, 75)
        Me.monk17.Name = "monk17"
        Me.monk17.Size = New System.Drawing.Size(43, 44)
        Me.monk17.TabIndex = 66
        Me.monk17.UseVisualStyleBackColor = True
        '
        'quell18
        '
        Me.quell18.AutoSize = True
        Me.quell18.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell18.Location = New System.Drawing.Point(537, 170)
        Me.quell18.Name = "quell18"
        Me.quell18.Size = New System.Drawing.Size(61, 13)
        Me.quell18.TabIndex = 65
        Me.quell18.Text = "Quell +30"
        Me.quell18.Visible = False
        '
        'stat18
        '
        Me.stat18.AutoSize = True
        Me.stat18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat18.Location = New System.Drawing.Point(538, 189)
        Me.stat18.Name = "stat18"
        Me.stat18.Size = New System.Drawing.Size(58, 13)
        Me.stat18.TabIndex = 64
        Me.stat18.Text = "5/5 Ang: 9"
        '
        'monk18
        '
        Me.monk18.BackgroundImage = My.Resources.Resources.Borg
        Me.monk18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk18.Location = New System.Drawing.Point(546, 144)
        Me.monk18.Name = "monk18"
        Me.monk18.Size = New System.Drawing.Size(43, 44)
        Me.monk18.TabIndex = 63
        Me.monk18.UseVisualStyleBackColor = True
        '
        'quell19
        '
        Me.quell19.AutoSize = True
        Me.quell19.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell19.Location = New System.Drawing.Point(607, 131)
        Me.quell19.Name = "quell19"
        Me.quell19.Size = New System.Drawing.Size(61, 13)
        Me.quell19.TabIndex = 62
        Me.quell19.Text = "Quell +27"
        Me.quell19.Visible = False
        '
        'stat19
        '
        Me.stat19.AutoSize = True
        Me.stat19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat19.Location = New System.Drawing.Point(608, 150)
        Me.stat19.Name = "stat19"
        Me.stat19.Size = New System.Drawing.Size(58, 13)
        Me.stat19.TabIndex = 61
        Me.stat19.Text = "5/5 Ang: 9"
        '
        'monk19
        '
        Me.monk19.BackgroundImage = My.Resources.Resources.Borg
        Me.monk19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk19.Location = New System.Drawing.Point(616, 105)
        Me.monk19.Name = "monk19"
        Me.monk19.Size = New System.Drawing.Size(43, 44)
        Me.monk19.TabIndex = 60
        Me.monk19.UseVisualStyleBackColor = True
        '
        'quell21
        '
        Me.quell21.AutoSize = True
        Me.quell21.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell21.Location = New System.Drawing.Point(555, 448)
        Me.quell21.Name = "quell21"
        Me.quell21.Size = New System.Drawing.Size(61, 13)
        Me.quell21.TabIndex = 56
        Me.quell21.Text = "Quell +31"
        Me.quell21.Visible = False
        '
        'stat21
        '
        Me.stat21.AutoSize = True
        Me.stat21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat21.Location = New System.Drawing.Point(556, 467)
        Me.stat21.Name = "stat21"
        Me.stat21.Size = New System.Drawing.Size(58, 13)
        Me.stat21.TabIndex = 55
        Me.stat21.Text = "5/5 Ang: 9"
        '
        'monk21
        '
        Me.monk21.BackgroundImage = My.Resources.Resources.Borg
        Me.monk21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk21.Location = New System.Drawing.Point(564, 422)
        Me.monk21.Name = "monk21"
        Me.monk21.Size = New System.Drawing.Size(43, 44)
        Me.monk21.TabIndex = 54
        Me.monk21.UseVisualStyleBackColor = True
        '
        'quell22
        '
        Me.quell22.AutoSize = True
        Me.quell22.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell22.Location = New System.Drawing.Point(625, 409)
        Me.quell22.Name = "quell22"
        Me.quell22.Size = New System.Drawing.Size(61, 13)
        Me.quell22.TabIndex = 53
        Me.quell22.Text = "Quell +34"
        Me.quell22.Visible = False
        '
        'stat22
        '
        Me.stat22.AutoSize = True
        Me.stat22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat22.Location = New System.Drawing.Point(626, 428)
        Me.stat22.Name = "stat22"
        Me.stat22.Size = New System.Drawing.Size(58, 13)
        Me.stat22.TabIndex = 52
        Me.stat22.Text = "5/5 Ang: 9"
        '
        'monk22
        '
        Me.monk22.BackgroundImage = My.Resources.Resources.Borg
        Me.monk22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk22.Location = New System.Drawing.Point(634, 383)
        Me.monk22.Name = "monk22"
        Me.monk22.Size = New System.Drawing.Size(43, 44)
        Me.monk22.TabIndex = 51
        Me.monk22.UseVisualStyleBackColor = True
        '
        'quell20
        '
        Me.quell20.AutoSize = True
        Me.quell20.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell20.Location = New System.Drawing.Point(555, 380)
        Me.quell20.Name = "quell20"
        Me.quell20.Size = New System.Drawing.Size(61, 13)
        Me.quell20.TabIndex = 50
        Me.quell20.Text = "Quell +25"
        Me.quell20.Visible = False
        '
        'stat20
        '
        Me.stat20.AutoSize = True
        Me.stat20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat20.Location = New System.Drawing.Point(556, 399)
        Me.stat20.Name = "stat20"
        Me.stat20.Size = New System.Drawing.Size(58, 13)
        Me.stat20.TabIndex = 49
        Me.stat20.Text = "5/5 Ang: 9"
        '
        'monk20
        '
        Me.monk20.BackgroundImage = My.Resources.Resources.Borg
        Me.monk20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk20.Location = New System.Drawing.Point(564, 354)
        Me.monk20.Name = "monk20"
        Me.monk20.Size = New System.Drawing.Size(43, 44)
        Me.monk20.TabIndex = 48
        Me.monk20.UseVisualStyleBackColor = True
        '
        'quell16
        '
        Me.quell16.AutoSize = True
        Me.quell16.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell16.Location = New System.Drawing.Point(363, 421)
        Me.quell16.Name = "quell16"
        Me.quell16.Size = New System.Drawing.Size(61, 13)
        Me.quell16.TabIndex = 47
        Me.quell16.Text = "Quell +80"
        Me.quell16.Visible = False
        '
        'stat16
        '
        Me.stat16.AutoSize = True
        Me.stat16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat16.Location = New System.Drawing.Point(355, 442)
        Me.stat16.Name = "stat16"
        Me.stat16.Size = New System.Drawing.Size(76, 13)
        Me.stat16.TabIndex = 46
        Me.stat16.Text = "10/10 Ang: 10"
        '
        'monk16
        '
        Me.monk16.BackgroundImage = My.Resources.Resources.rob2
        Me.monk16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk16.Location = New System.Drawing.Point(367, 383)
        Me.monk16.Name = "monk16"
        Me.monk16.Size = New System.Drawing.Size(53, 59)
        Me.monk16.TabIndex = 45
        Me.monk16.UseVisualStyleBackColor = True
        '
        'quell15
        '
        Me.quell15.AutoSize = True
        Me.quell15.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell15.Location = New System.Drawing.Point(313, 119)
        Me.quell15.Name = "quell15"
        Me.quell15.Size = New System.Drawing.Size(61, 13)
        Me.quell15.TabIndex = 44
        Me.quell15.Text = "Quell +62"
        Me.quell15.Visible = False
        '
        'stat15
        '
        Me.stat15.AutoSize = True
        Me.stat15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat15.Location = New System.Drawing.Point(304, 140)
        Me.stat15.Name = "stat15"
        Me.stat15.Size = New System.Drawing.Size(76, 13)
        Me.stat15.TabIndex = 43
        Me.stat15.Text = "10/10 Ang: 10"
        '
        'monk15
        '
        Me.monk15.BackgroundImage = My.Resources.Resources.rob2
        Me.monk15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk15.Location = New System.Drawing.Point(316, 81)
        Me.monk15.Name = "monk15"
        Me.monk15.Size = New System.Drawing.Size(53, 59)
        Me.monk15.TabIndex = 42
        Me.monk15.UseVisualStyleBackColor = True
        '
        'quell14
        '
        Me.quell14.AutoSize = True
        Me.quell14.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell14.Location = New System.Drawing.Point(1156, 189)
        Me.quell14.Name = "quell14"
        Me.quell14.Size = New System.Drawing.Size(61, 13)
        Me.quell14.TabIndex = 41
        Me.quell14.Text = "Quell +13"
        Me.quell14.Visible = False
        '
        'stat14
        '
        Me.stat14.AutoSize = True
        Me.stat14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat14.Location = New System.Drawing.Point(1157, 204)
        Me.stat14.Name = "stat14"
        Me.stat14.Size = New System.Drawing.Size(58, 13)
        Me.stat14.TabIndex = 40
        Me.stat14.Text = "3/3 Ang: 5"
        '
        'monk14
        '
        Me.monk14.BackgroundImage = My.Resources.Resources.mouse1
        Me.monk14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk14.Location = New System.Drawing.Point(1166, 162)
        Me.monk14.Name = "monk14"
        Me.monk14.Size = New System.Drawing.Size(41, 42)
        Me.monk14.TabIndex = 39
        Me.monk14.UseVisualStyleBackColor = True
        '
        'quell13
        '
        Me.quell13.AutoSize = True
        Me.quell13.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell13.Location = New System.Drawing.Point(141, 446)
        Me.quell13.Name = "quell13"
        Me.quell13.Size = New System.Drawing.Size(61, 13)
        Me.quell13.TabIndex = 38
        Me.quell13.Text = "Quell +11"
        Me.quell13.Visible = False
        '
        'stat13
        '
        Me.stat13.AutoSize = True
        Me.stat13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat13.Location = New System.Drawing.Point(142, 461)
        Me.stat13.Name = "stat13"
        Me.stat13.Size = New System.Drawing.Size(58, 13)
        Me.stat13.TabIndex = 37
        Me.stat13.Text = "3/3 Ang: 5"
        '
        'monk13
        '
        Me.monk13.BackgroundImage = My.Resources.Resources.mouse1
        Me.monk13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk13.Location = New System.Drawing.Point(151, 419)
        Me.monk13.Name = "monk13"
        Me.monk13.Size = New System.Drawing.Size(41, 42)
        Me.monk13.TabIndex = 36
        Me.monk13.UseVisualStyleBackColor = True
        '
        'quell12
        '
        Me.quell12.AutoSize = True
        Me.quell12.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell12.Location = New System.Drawing.Point(147, 383)
        Me.quell12.Name = "quell12"
        Me.quell12.Size = New System.Drawing.Size(61, 13)
        Me.quell12.TabIndex = 35
        Me.quell12.Text = "Quell +10"
        Me.quell12.Visible = False
        '
        'stat12
        '
        Me.stat12.AutoSize = True
        Me.stat12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat12.Location = New System.Drawing.Point(148, 398)
        Me.stat12.Name = "stat12"
        Me.stat12.Size = New System.Drawing.Size(58, 13)
        Me.stat12.TabIndex = 34
        Me.stat12.Text = "3/3 Ang: 5"
        '
        'monk12
        '
        Me.monk12.BackgroundImage = My.Resources.Resources.mouse1
        Me.monk12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk12.Location = New System.Drawing.Point(157, 356)
        Me.monk12.Name = "monk12"
        Me.monk12.Size = New System.Drawing.Size(41, 42)
        Me.monk12.TabIndex = 33
        Me.monk12.UseVisualStyleBackColor = True
        '
        'quell11
        '
        Me.quell11.AutoSize = True
        Me.quell11.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell11.Location = New System.Drawing.Point(76, 455)
        Me.quell11.Name = "quell11"
        Me.quell11.Size = New System.Drawing.Size(61, 13)
        Me.quell11.TabIndex = 32
        Me.quell11.Text = "Quell +16"
        Me.quell11.Visible = False
        '
        'stat11
        '
        Me.stat11.AutoSize = True
        Me.stat11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat11.Location = New System.Drawing.Point(77, 470)
        Me.stat11.Name = "stat11"
        Me.stat11.Size = New System.Drawing.Size(58, 13)
        Me.stat11.TabIndex = 31
        Me.stat11.Text = "4/4 Ang: 6"
        '
        'monk11
        '
        Me.monk11.BackgroundImage = My.Resources.Resources.flutch1111
        Me.monk11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk11.Location = New System.Drawing.Point(86, 428)
        Me.monk11.Name = "monk11"
        Me.monk11.Size = New System.Drawing.Size(41, 42)
        Me.monk11.TabIndex = 30
        Me.monk11.UseVisualStyleBackColor = True
        '
        'quell10
        '
        Me.quell10.AutoSize = True
        Me.quell10.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell10.Location = New System.Drawing.Point(1259, 176)
        Me.quell10.Name = "quell10"
        Me.quell10.Size = New System.Drawing.Size(61, 13)
        Me.quell10.TabIndex = 29
        Me.quell10.Text = "Quell +13"
        Me.quell10.Visible = False
        '
        'stat10
        '
        Me.stat10.AutoSize = True
        Me.stat10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat10.Location = New System.Drawing.Point(1260, 191)
        Me.stat10.Name = "stat10"
        Me.stat10.Size = New System.Drawing.Size(58, 13)
        Me.stat10.TabIndex = 28
        Me.stat10.Text = "4/4 Ang: 6"
        '
        'monk10
        '
        Me.monk10.BackgroundImage = My.Resources.Resources.flutch1111
        Me.monk10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk10.Location = New System.Drawing.Point(1269, 149)
        Me.monk10.Name = "monk10"
        Me.monk10.Size = New System.Drawing.Size(41, 42)
        Me.monk10.TabIndex = 27
        Me.monk10.UseVisualStyleBackColor = True
        '
        'quell9
        '
        Me.quell9.AutoSize = True
        Me.quell9.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell9.Location = New System.Drawing.Point(1118, 110)
        Me.quell9.Name = "quell9"
        Me.quell9.Size = New System.Drawing.Size(61, 13)
        Me.quell9.TabIndex = 26
        Me.quell9.Text = "Quell +15"
        Me.quell9.Visible = False
        '
        'stat9
        '
        Me.stat9.AutoSize = True
        Me.stat9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat9.Location = New System.Drawing.Point(1119, 125)
        Me.stat9.Name = "stat9"
        Me.stat9.Size = New System.Drawing.Size(58, 13)
        Me.stat9.TabIndex = 25
        Me.stat9.Text = "4/4 Ang: 6"
        '
        'monk9
        '
        Me.monk9.BackgroundImage = My.Resources.Resources.flutch1111
        Me.monk9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk9.Location = New System.Drawing.Point(1128, 83)
        Me.monk9.Name = "monk9"
        Me.monk9.Size = New System.Drawing.Size(41, 42)
        Me.monk9.TabIndex = 24
        Me.monk9.UseVisualStyleBackColor = True
        '
        'quell8
        '
        Me.quell8.AutoSize = True
        Me.quell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell8.Location = New System.Drawing.Point(1191, 383)
        Me.quell8.Name = "quell8"
        Me.quell8.Size = New System.Drawing.Size(54, 13)
        Me.quell8.TabIndex = 23
        Me.quell8.Text = "Quell +7"
        Me.quell8.Visible = False
        '
        'stat8
        '
        Me.stat8.AutoSize = True
        Me.stat8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat8.Location = New System.Drawing.Point(1189, 398)
        Me.stat8.Name = "stat8"
        Me.stat8.Size = New System.Drawing.Size(58, 13)
        Me.stat8.TabIndex = 22
        Me.stat8.Text = "2/2 Ang: 5"
        '
        'monk8
        '
        Me.monk8.BackgroundImage = My.Resources.Resources.spob1
        Me.monk8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk8.Location = New System.Drawing.Point(1198, 356)
        Me.monk8.Name = "monk8"
        Me.monk8.Size = New System.Drawing.Size(41, 42)
        Me.monk8.TabIndex = 21
        Me.monk8.UseVisualStyleBackColor = True
        '
        'quell7
        '
        Me.quell7.AutoSize = True
        Me.quell7.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell7.Location = New System.Drawing.Point(1206, 444)
        Me.quell7.Name = "quell7"
        Me.quell7.Size = New System.Drawing.Size(54, 13)
        Me.quell7.TabIndex = 20
        Me.quell7.Text = "Quell +9"
        Me.quell7.Visible = False
        '
        'stat7
        '
        Me.stat7.AutoSize = True
        Me.stat7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat7.Location = New System.Drawing.Point(1203, 459)
        Me.stat7.Name = "stat7"
        Me.stat7.Size = New System.Drawing.Size(58, 13)
        Me.stat7.TabIndex = 19
        Me.stat7.Text = "2/2 Ang: 5"
        '
        'monk7
        '
        Me.monk7.BackgroundImage = My.Resources.Resources.spob1
        Me.monk7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk7.Location = New System.Drawing.Point(1212, 417)
        Me.monk7.Name = "monk7"
        Me.monk7.Size = New System.Drawing.Size(41, 42)
        Me.monk7.TabIndex = 18
        Me.monk7.UseVisualStyleBackColor = True
        '
        'quell6
        '
        Me.quell6.AutoSize = True
        Me.quell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell6.Location = New System.Drawing.Point(1195, 114)
        Me.quell6.Name = "quell6"
        Me.quell6.Size = New System.Drawing.Size(61, 13)
        Me.quell6.TabIndex = 17
        Me.quell6.Text = "Quell +25"
        Me.quell6.Visible = False
        '
        'stat6
        '
        Me.stat6.AutoSize = True
        Me.stat6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat6.Location = New System.Drawing.Point(1195, 135)
        Me.stat6.Name = "stat6"
        Me.stat6.Size = New System.Drawing.Size(58, 13)
        Me.stat6.TabIndex = 16
        Me.stat6.Text = "6/6 Ang: 5"
        '
        'monk6
        '
        Me.monk6.BackgroundImage = My.Resources.Resources.kup1
        Me.monk6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk6.Location = New System.Drawing.Point(1202, 81)
        Me.monk6.Name = "monk6"
        Me.monk6.Size = New System.Drawing.Size(46, 54)
        Me.monk6.TabIndex = 15
        Me.monk6.UseVisualStyleBackColor = True
        '
        'quell5
        '
        Me.quell5.AutoSize = True
        Me.quell5.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell5.Location = New System.Drawing.Point(73, 383)
        Me.quell5.Name = "quell5"
        Me.quell5.Size = New System.Drawing.Size(61, 13)
        Me.quell5.TabIndex = 14
        Me.quell5.Text = "Quell +21"
        Me.quell5.Visible = False
        '
        'stat5
        '
        Me.stat5.AutoSize = True
        Me.stat5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat5.Location = New System.Drawing.Point(73, 404)
        Me.stat5.Name = "stat5"
        Me.stat5.Size = New System.Drawing.Size(58, 13)
        Me.stat5.TabIndex = 13
        Me.stat5.Text = "6/6 Ang: 5"
        '
        'monk5
        '
        Me.monk5.BackgroundImage = My.Resources.Resources.kup1
        Me.monk5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk5.Location = New System.Drawing.Point(80, 350)
        Me.monk5.Name = "monk5"
        Me.monk5.Size = New System.Drawing.Size(46, 54)
        Me.monk5.TabIndex = 12
        Me.monk5.UseVisualStyleBackColor = True
        '
        'quell3
        '
        Me.quell3.AutoSize = True
        Me.quell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell3.Location = New System.Drawing.Point(1264, 398)
        Me.quell3.Name = "quell3"
        Me.quell3.Size = New System.Drawing.Size(61, 13)
        Me.quell3.TabIndex = 11
        Me.quell3.Text = "Quell +42"
        Me.quell3.Visible = False
        '
        'stat3
        '
        Me.stat3.AutoSize = True
        Me.stat3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat3.Location = New System.Drawing.Point(1265, 419)
        Me.stat3.Name = "stat3"
        Me.stat3.Size = New System.Drawing.Size(58, 13)
        Me.stat3.TabIndex = 10
        Me.stat3.Text = "8/8 Ang: 7"
        '
        'monk3
        '
        Me.monk3.BackgroundImage = My.Resources.Resources.di1
        Me.monk3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk3.Location = New System.Drawing.Point(1267, 365)
        Me.monk3.Name = "monk3"
        Me.monk3.Size = New System.Drawing.Size(54, 54)
        Me.monk3.TabIndex = 9
        Me.monk3.UseVisualStyleBackColor = True
        '
        'quell4
        '
        Me.quell4.AutoSize = True
        Me.quell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell4.Location = New System.Drawing.Point(1264, 91)
        Me.quell4.Name = "quell4"
        Me.quell4.Size = New System.Drawing.Size(61, 13)
        Me.quell4.TabIndex = 8
        Me.quell4.Text = "Quell +33"
        Me.quell4.Visible = False
        '
        'stat4
        '
        Me.stat4.AutoSize = True
        Me.stat4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat4.Location = New System.Drawing.Point(1266, 112)
        Me.stat4.Name = "stat4"
        Me.stat4.Size = New System.Drawing.Size(58, 13)
        Me.stat4.TabIndex = 7
        Me.stat4.Text = "8/8 Ang: 7"
        '
        'monk4
        '
        Me.monk4.BackgroundImage = My.Resources.Resources.di1
        Me.monk4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk4.Location = New System.Drawing.Point(1268, 58)
        Me.monk4.Name = "monk4"
        Me.monk4.Size = New System.Drawing.Size(54, 54)
        Me.monk4.TabIndex = 6
        Me.monk4.UseVisualStyleBackColor = True
        '
        'quell2
        '
        Me.quell2.AutoSize = True
        Me.quell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell2.Location = New System.Drawing.Point(8, 425)
        Me.quell2.Name = "quell2"
        Me.quell2.Size = New System.Drawing.Size(61, 13)
        Me.quell2.TabIndex = 5
        Me.quell2.Text = "Quell +38"
        Me.quell2.Visible = False
        '
        'stat2
        '
        Me.stat2.AutoSize = True
        Me.stat2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat2.Location = New System.Drawing.Point(10, 446)
        Me.stat2.Name = "stat2"
        Me.stat2.Size = New System.Drawing.Size(58, 13)
        Me.stat2.TabIndex = 4
        Me.stat2.Text = "8/8 Ang: 7"
        '
        'monk2
        '
        Me.monk2.BackgroundImage = My.Resources.Resources.di1
        Me.monk2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk2.Location = New System.Drawing.Point(12, 392)
        Me.monk2.Name = "monk2"
        Me.monk2.Size = New System.Drawing.Size(54, 54)
        Me.monk2.TabIndex = 3
        Me.monk2.UseVisualStyleBackColor = True
        '
        'quell1
        '
        Me.quell1.AutoSize = True
        Me.quell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.quell1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quell1.Location = New System.Drawing.Point(27, 102)
        Me.quell1.Name = "quell1"
        Me.quell1.Size = New System.Drawing.Size(68, 13)
        Me.quell1.TabIndex = 2
        Me.quell1.Text = "Quell +256"
        Me.quell1.Visible = False
        '
        'stat1
        '
        Me.stat1.AutoSize = True
        Me.stat1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.stat1.Location = New System.Drawing.Point(23, 123)
        Me.stat1.Name = "stat1"
        Me.stat1.Size = New System.Drawing.Size(76, 13)
        Me.stat1.TabIndex = 1
        Me.stat1.Text = "24/24 Ang: 21"
        '
        'monk1
        '
        Me.monk1.BackgroundImage = My.Resources.Resources.exo11
        Me.monk1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monk1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monk1.Location = New System.Drawing.Point(29, 57)
        Me.monk1.Name = "monk1"
        Me.monk1.Size = New System.Drawing.Size(65, 65)
        Me.monk1.TabIndex = 0
        Me.monk1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Location = New System.Drawing.Point(12, 615)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1340, 137)
        Me.Panel3.TabIndex = 5
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel10.Controls.Add(Me.Button7)
        Me.Panel10.Controls.Add(Me.Label11)
        Me.Panel10.Location = New System.Drawing.Point(931, 19)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(188, 100)
        Me.Panel10.TabIndex = 8
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(19, 60)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(151, 30)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Rüstung +1 - 10 x Quell"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(9, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(172, 37)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Rüstung: 2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel9.Controls.Add(Me.Button6)
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Location = New System.Drawing.Point(712, 19)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(188, 100)
        Me.Panel9.TabIndex = 7
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(18, 59)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(151, 30)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Angriff +1 - 40 x Quell"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(24, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 37)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Angriff: 1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Location = New System.Drawing.Point(1150, 19)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(157, 100)
        Me.Panel8.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(39, 55)
        Me.Label9.MinimumSize = New System.Drawing.Size(80, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 37)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 37)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Angriffe:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Location = New System.Drawing.Point(444, 19)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(235, 100)
        Me.Panel6.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 9)
        Me.Label7.MinimumSize = New System.Drawing.Size(227, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(227, 37)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Leben 100/100"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel7.Controls.Add(Me.PictureBox3)
        Me.Panel7.Location = New System.Drawing.Point(14, 52)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(208, 37)
        Me.Panel7.TabIndex = 1
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Lime
        Me.PictureBox3.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(200, 29)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(208, 19)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(203, 100)
        Me.Panel5.TabIndex = 4
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.Flask_k2
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(143, 43)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 48)
        Me.Button5.TabIndex = 3
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 29)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "50 x Quell"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 29)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Leben auffüllen"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(31, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(144, 100)
        Me.Panel4.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 55)
        Me.Label4.MinimumSize = New System.Drawing.Size(130, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 33)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "x 0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Eyestone
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(39, 41)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(53, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 33)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Quell"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(-2, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(40, 23)
        Me.Panel2.TabIndex = 6
        Me.Panel2.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(538, 452)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(295, 33)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "PLATZ 3 - 45 Angriffe"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(538, 401)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(295, 33)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "PLATZ 2 - 39 Angriffe"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(538, 351)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(295, 33)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "PLATZ 1 - 37 Angriffe"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(406, 199)
        Me.Label13.MinimumSize = New System.Drawing.Size(587, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(587, 108)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Angriffe: 100"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(383, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(621, 108)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "GEWONNEN"
        '
        'Timer1
        '
        Me.Timer1.Interval = 46
        '
        'Timer2
        '
        Me.Timer2.Interval = 46
        '
        'Timer3
        '
        Me.Timer3.Interval = 46
        '
        'Timer4
        '
        Me.Timer4.Interval = 46
        '
        'Timer5
        '
        Me.Timer5.Interval = 46
        '
        'Timer6
        '
        Me.Timer6.Interval = 46
        '
        'Timer7
        '
        Me.Timer7.Interval = 46
        '
        'Timer8
        '
        Me.Timer8.Interval = 46
        '
        'Timer9
        '
        Me.Timer9.Interval = 46
        '
        'Timer10
        '
        Me.Timer10.Interval = 46
        '
        'Timer11
        '
        Me.Timer11.Interval = 46
        '
        'Timer12
        '
        Me.Timer12.Interval = 46
        '
        'Timer13
        '
        Me.Timer13.Interval = 46
        '
        'Timer14
        '
        Me.Timer14.Interval = 46
        '
        'Timer15
        '
        Me.Timer15.Interval = 46
        '
        'Timer16
        '
        Me.Timer16.Interval = 46
        '
        'Timer17
        '
        Me.Timer17.Interval = 46
        '
        'Timer18
        '
        Me.Timer18.Interval = 46
        '
        'Timer19
        '
        Me.Timer19.Interval = 46
        '
        'Timer20
        '
        Me.Timer20.Interval = 46
        '
        'Timer21
        '
        Me.Timer21.Interval = 46
        '
        'Timer22
        '
        Me.Timer22.Interval = 46
        '
        'Timer23
        '
        Me.Timer23.Interval = 46
        '
        'Timer24
        '
        Me.Timer24.Interval = 46
        '
        'Timer25
        '
        Me.Timer25.Interval = 46
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label17)
        Me.Panel11.Location = New System.Drawing.Point(53, 41)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(27, 32)
        Me.Panel11.TabIndex = 7
        Me.Panel11.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(366, 219)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(572, 108)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "VERLOREN"
        '
        'gamsc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.uf1
        Me.ClientSize = New System.Drawing.Size(1366, 768)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.bg)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "gamsc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "00000000"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bg.ResumeLayout(False)
        Me.bg.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
