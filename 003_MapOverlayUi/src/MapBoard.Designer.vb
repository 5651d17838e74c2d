Partial Class MapBoard
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MapBoard))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button19 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Button21 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Button23 = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.Button25 = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Button26 = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Button27 = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.Button28 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Button29 = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Button30 = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Button31 = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Button32 = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.Button33 = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Button34 = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.Button35 = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.Button36 = New System.Windows.Forms.Button
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Button37 = New System.Windows.Forms.Button
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Button38 = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.Button39 = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.Button40 = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.Button41 = New System.Windows.Forms.Button
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer17 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer18 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer21 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer22 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer23 = New System.Windows.Forms.Timer(Me.components)
        Me.Button42 = New System.Windows.Forms.Button
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(683, 186)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "60/60"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.schrein2
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(668, 117)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 68)
        Me.Button1.TabIndex = 2
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(573, 114)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox5.TabIndex = 35
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(597, 114)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 25)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "x 3"
        Me.Label16.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(576, 140)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 13)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "8/8 Ang: 7"
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.mox2
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Location = New System.Drawing.Point(584, 96)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(42, 42)
        Me.Button12.TabIndex = 33
        Me.Button12.TabStop = False
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(594, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "8/8 Ang: 7"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.mox2
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(602, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 42)
        Me.Button2.TabIndex = 37
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(678, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "8/8 Ang: 7"
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(686, 43)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 42)
        Me.Button3.TabIndex = 39
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(82, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "9/9 Ang:12"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.tre1
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(86, 58)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(53, 58)
        Me.Button4.TabIndex = 41
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(762, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "8/8 Ang: 7"
        '
        'Button5
        '
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(464, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 42)
        Me.Button5.TabIndex = 43
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(762, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "8/8 Ang: 7"
        '
        'Button6
        '
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(770, 14)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(42, 42)
        Me.Button6.TabIndex = 45
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(166, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "9/9 Ang:12"
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.tre1
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(170, 35)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(53, 58)
        Me.Button7.TabIndex = 47
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "9/9 Ang:12"
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources.tre1
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(17, 35)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(53, 58)
        Me.Button8.TabIndex = 49
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(834, 333)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "9/9 Ang: 12"
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.tre1
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(840, 273)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(53, 58)
        Me.Button9.TabIndex = 51
        Me.Button9.TabStop = False
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(802, 384)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox6.TabIndex = 55
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(826, 384)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 25)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "x 1"
        Me.Label17.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(806, 415)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "5/5 Ang: 8"
        '
        'Button10
        '
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Location = New System.Drawing.Point(814, 371)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(42, 42)
        Me.Button10.TabIndex = 53
        Me.Button10.TabStop = False
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(892, 373)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox4.TabIndex = 59
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(916, 373)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 25)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "x 1"
        Me.Label11.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(896, 400)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "5/5 Ang: 8"
        '
        'Button11
        '
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Location = New System.Drawing.Point(904, 356)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(42, 42)
        Me.Button11.TabIndex = 57
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(923, 317)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "5/5 Ang: 8"
        '
        'Button13
        '
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Location = New System.Drawing.Point(931, 273)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(42, 42)
        Me.Button13.TabIndex = 61
        Me.Button13.TabStop = False
        Me.Button13.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(875, 215)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox1.TabIndex = 65
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(899, 215)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 25)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "x 1"
        Me.Label14.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(879, 242)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 13)
        Me.Label18.TabIndex = 64
        Me.Label18.Text = "5/5 Ang: 8"
        '
        'Button14
        '
        Me.Button14.BackgroundImage = My.Resources.Resources.mouse4
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Location = New System.Drawing.Point(887, 198)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(42, 42)
        Me.Button14.TabIndex = 63
        Me.Button14.TabStop = False
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(141, 226)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 13)
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "4/4 Ang: 7"
        '
        'Button15
        '
        Me.Button15.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Location = New System.Drawing.Point(151, 186)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(38, 38)
        Me.Button15.TabIndex = 67
        Me.Button15.TabStop = False
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(248, 87)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 13)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "4/4 Ang: 7"
        '
        'Button16
        '
        Me.Button16.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Location = New System.Drawing.Point(258, 47)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(38, 38)
        Me.Button16.TabIndex = 69
        Me.Button16.TabStop = False
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(317, 83)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 13)
        Me.Label21.TabIndex = 72
        Me.Label21.Text = "4/4 Ang: 7"
        '
        'Button17
        '
        Me.Button17.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Location = New System.Drawing.Point(327, 43)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(38, 38)
        Me.Button17.TabIndex = 71
        Me.Button17.TabStop = False
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(393, 87)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 13)
        Me.Label22.TabIndex = 74
        Me.Label22.Text = "4/4 Ang: 7"
        '
        'Button18
        '
        Me.Button18.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Location = New System.Drawing.Point(403, 47)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(38, 38)
        Me.Button18.TabIndex = 73
        Me.Button18.TabStop = False
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 158)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 13)
        Me.Label23.TabIndex = 76
        Me.Label23.Text = "4/4 Ang: 7"
        '
        'Button19
        '
        Me.Button19.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.Location = New System.Drawing.Point(17, 118)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(38, 38)
        Me.Button19.TabIndex = 75
        Me.Button19.TabStop = False
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(76, 180)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 13)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "4/4 Ang: 7"
        '
        'Button20
        '
        Me.Button20.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.Location = New System.Drawing.Point(86, 140)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(38, 38)
        Me.Button20.TabIndex = 77
        Me.Button20.TabStop = False
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 226)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 80
        Me.Label25.Text = "4/4 Ang: 7"
        '
        'Button21
        '
        Me.Button21.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Location = New System.Drawing.Point(17, 186)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(38, 38)
        Me.Button21.TabIndex = 79
        Me.Button21.TabStop = False
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(160, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 13)
        Me.Label26.TabIndex = 82
        Me.Label26.Text = "4/4 Ang: 7"
        '
        'Button22
        '
        Me.Button22.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.Location = New System.Drawing.Point(170, 118)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(38, 38)
        Me.Button22.TabIndex = 81
        Me.Button22.TabStop = False
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(225, 150)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 13)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "4/4 Ang: 7"
        '
        'Button23
        '
        Me.Button23.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.Location = New System.Drawing.Point(235, 110)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(38, 38)
        Me.Button23.TabIndex = 83
        Me.Button23.TabStop = False
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(294, 150)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(58, 13)
        Me.Label28.TabIndex = 86
        Me.Label28.Text = "4/4 Ang: 7"
        '
        'Button24
        '
        Me.Button24.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.Location = New System.Drawing.Point(304, 110)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(38, 38)
        Me.Button24.TabIndex = 85
        Me.Button24.TabStop = False
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(371, 150)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 13)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = "4/4 Ang: 7"
        '
        'Button25
        '
        Me.Button25.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.Location = New System.Drawing.Point(381, 110)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(38, 38)
        Me.Button25.TabIndex = 87
        Me.Button25.TabStop = False
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(218, 220)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 13)
        Me.Label30.TabIndex = 90
        Me.Label30.Text = "4/4 Ang: 7"
        '
        'Button26
        '
        Me.Button26.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.Location = New System.Drawing.Point(228, 180)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(38, 38)
        Me.Button26.TabIndex = 89
        Me.Button26.TabStop = False
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(294, 213)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 13)
        Me.Label31.TabIndex = 92
        Me.Label31.Text = "4/4 Ang: 7"
        '
        'Button27
        '
        Me.Button27.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Location = New System.Drawing.Point(304, 173)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(38, 38)
        Me.Button27.TabIndex = 91
        Me.Button27.TabStop = False
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(364, 213)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(58, 13)
        Me.Label32.TabIndex = 94
        Me.Label32.Text = "4/4 Ang: 7"
        '
        'Button28
        '
        Me.Button28.BackgroundImage = My.Resources.Resources.Flutch
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.Location = New System.Drawing.Point(374, 173)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(38, 38)
        Me.Button28.TabIndex = 93
        Me.Button28.TabStop = False
        Me.Button28.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(367, 132)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(391, 132)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 25)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "x 1"
        Me.Label33.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(156, 140)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox3.TabIndex = 97
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(180, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 25)
        Me.Label34.TabIndex = 98
        Me.Label34.Text = "x 1"
        Me.Label34.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(214, 202)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox7.TabIndex = 99
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(238, 202)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 25)
        Me.Label35.TabIndex = 100
        Me.Label35.Text = "x 3"
        Me.Label35.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(313, 65)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox8.TabIndex = 101
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(337, 65)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 25)
        Me.Label36.TabIndex = 102
        Me.Label36.Text = "x 3"
        Me.Label36.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(72, 163)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 103
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(96, 163)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 25)
        Me.Label37.TabIndex = 104
        Me.Label37.Text = "x 3"
        Me.Label37.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(290, 132)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox10.TabIndex = 105
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(314, 132)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 25)
        Me.Label38.TabIndex = 106
        Me.Label38.Text = "x 2"
        Me.Label38.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(152, 437)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 13)
        Me.Label39.TabIndex = 108
        Me.Label39.Text = "10/10 Ang: 14"
        '
        'Button29
        '
        Me.Button29.BackgroundImage = CType(resources.GetObject("Button29.BackgroundImage"), System.Drawing.Image)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.Location = New System.Drawing.Point(163, 377)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(53, 58)
        Me.Button29.TabIndex = 107
        Me.Button29.TabStop = False
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(1066, 91)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(76, 13)
        Me.Label40.TabIndex = 110
        Me.Label40.Text = "10/10 Ang: 14"
        '
        'Button30
        '
        Me.Button30.BackgroundImage = CType(resources.GetObject("Button30.BackgroundImage"), System.Drawing.Image)
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.Location = New System.Drawing.Point(1077, 31)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(53, 58)
        Me.Button30.TabIndex = 109
        Me.Button30.TabStop = False
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(1157, 177)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 13)
        Me.Label41.TabIndex = 112
        Me.Label41.Text = "10/10 Ang: 14"
        '
        'Button31
        '
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.Location = New System.Drawing.Point(1168, 117)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(53, 58)
        Me.Button31.TabIndex = 111
        Me.Button31.TabStop = False
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(987, 103)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(58, 13)
        Me.Label42.TabIndex = 114
        Me.Label42.Text = "5/5 Ang: 8"
        '
        'Button32
        '
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.Location = New System.Drawing.Point(995, 59)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(42, 42)
        Me.Button32.TabIndex = 113
        Me.Button32.TabStop = False
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(1018, 174)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(58, 13)
        Me.Label43.TabIndex = 116
        Me.Label43.Text = "5/5 Ang: 8"
        '
        'Button33
        '
        Me.Button33.BackgroundImage = CType(resources.GetObject("Button33.BackgroundImage"), System.Drawing.Image)
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.Location = New System.Drawing.Point(1026, 130)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(42, 42)
        Me.Button33.TabIndex = 115
        Me.Button33.TabStop = False
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(1088, 161)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(58, 13)
        Me.Label44.TabIndex = 118
        Me.Label44.Text = "5/5 Ang: 8"
        '
        'Button34
        '
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.Location = New System.Drawing.Point(1096, 117)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(42, 42)
        Me.Button34.TabIndex = 117
        Me.Button34.TabStop = False
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(1088, 241)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 13)
        Me.Label45.TabIndex = 120
        Me.Label45.Text = "5/5 Ang: 8"
        '
        'Button35
        '
        Me.Button35.BackgroundImage = CType(resources.GetObject("Button35.BackgroundImage"), System.Drawing.Image)
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.Location = New System.Drawing.Point(1096, 197)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(42, 42)
        Me.Button35.TabIndex = 119
        Me.Button35.TabStop = False
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(1183, 264)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(58, 13)
        Me.Label46.TabIndex = 122
        Me.Label46.Text = "5/5 Ang: 8"
        '
        'Button36
        '
        Me.Button36.BackgroundImage = CType(resources.GetObject("Button36.BackgroundImage"), System.Drawing.Image)
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.Location = New System.Drawing.Point(1191, 220)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(42, 42)
        Me.Button36.TabIndex = 121
        Me.Button36.TabStop = False
        Me.Button36.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(164, 66)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox11.TabIndex = 123
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(188, 66)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 25)
        Me.Label47.TabIndex = 124
        Me.Label47.Text = "x 2"
        Me.Label47.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(1072, 62)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox12.TabIndex = 125
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(1096, 62)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 25)
        Me.Label48.TabIndex = 126
        Me.Label48.Text = "x 5"
        Me.Label48.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(156, 408)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox13.TabIndex = 127
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(180, 408)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 25)
        Me.Label49.TabIndex = 128
        Me.Label49.Text = "x 2"
        Me.Label49.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(252, 428)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox14.TabIndex = 131
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(276, 428)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 25)
        Me.Label50.TabIndex = 132
        Me.Label50.Text = "x 1"
        Me.Label50.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(256, 459)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 13)
        Me.Label51.TabIndex = 130
        Me.Label51.Text = "5/5 Ang: 8"
        '
        'Button37
        '
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.Location = New System.Drawing.Point(264, 415)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(42, 42)
        Me.Button37.TabIndex = 129
        Me.Button37.TabStop = False
        Me.Button37.UseVisualStyleBackColor = True
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(240, 350)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox15.TabIndex = 135
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(264, 350)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(41, 25)
        Me.Label52.TabIndex = 136
        Me.Label52.Text = "x 1"
        Me.Label52.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(244, 377)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 13)
        Me.Label53.TabIndex = 134
        Me.Label53.Text = "5/5 Ang: 8"
        '
        'Button38
        '
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.Location = New System.Drawing.Point(252, 333)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(42, 42)
        Me.Button38.TabIndex = 133
        Me.Button38.TabStop = False
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(155, 348)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(58, 13)
        Me.Label54.TabIndex = 138
        Me.Label54.Text = "5/5 Ang: 8"
        '
        'Button39
        '
        Me.Button39.BackgroundImage = CType(resources.GetObject("Button39.BackgroundImage"), System.Drawing.Image)
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Location = New System.Drawing.Point(163, 304)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(42, 42)
        Me.Button39.TabIndex = 137
        Me.Button39.TabStop = False
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(20, 361)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(58, 13)
        Me.Label55.TabIndex = 140
        Me.Label55.Text = "5/5 Ang: 8"
        '
        'Button40
        '
        Me.Button40.BackgroundImage = CType(resources.GetObject("Button40.BackgroundImage"), System.Drawing.Image)
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.Location = New System.Drawing.Point(28, 317)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(42, 42)
        Me.Button40.TabIndex = 139
        Me.Button40.TabStop = False
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(89, 406)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(58, 13)
        Me.Label56.TabIndex = 142
        Me.Label56.Text = "5/5 Ang: 8"
        '
        'Button41
        '
        Me.Button41.BackgroundImage = CType(resources.GetObject("Button41.BackgroundImage"), System.Drawing.Image)
        Me.Button41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.Location = New System.Drawing.Point(97, 362)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(42, 42)
        Me.Button41.TabIndex = 141
        Me.Button41.TabStop = False
        Me.Button41.UseVisualStyleBackColor = True
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(758, 114)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox16.TabIndex = 143
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(782, 114)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(41, 25)
        Me.Label57.TabIndex = 144
        Me.Label57.Text = "x 2"
        Me.Label57.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(1160, 148)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox17.TabIndex = 145
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(1184, 148)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(41, 25)
        Me.Label58.TabIndex = 146
        Me.Label58.Text = "x 1"
        Me.Label58.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(1085, 210)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox18.TabIndex = 147
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(1109, 210)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 25)
        Me.Label59.TabIndex = 148
        Me.Label59.Text = "x 1"
        Me.Label59.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(79, 87)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox19.TabIndex = 149
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(103, 87)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(41, 25)
        Me.Label60.TabIndex = 150
        Me.Label60.Text = "x 4"
        Me.Label60.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(10, 66)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox20.TabIndex = 151
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(34, 66)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(41, 25)
        Me.Label61.TabIndex = 152
        Me.Label61.Text = "x 1"
        Me.Label61.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(1160, 122)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox21.TabIndex = 153
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(1184, 122)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(41, 25)
        Me.Label62.TabIndex = 154
        Me.Label62.Text = "x 2"
        Me.Label62.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 60
        '
        'Timer2
        '
        Me.Timer2.Interval = 60
        '
        'Timer3
        '
        Me.Timer3.Interval = 60
        '
        'Timer4
        '
        Me.Timer4.Interval = 60
        '
        'Timer12
        '
        Me.Timer12.Interval = 60
        '
        'Timer13
        '
        Me.Timer13.Interval = 60
        '
        'Timer14
        '
        Me.Timer14.Interval = 60
        '
        'Timer5
        '
        Me.Timer5.Interval = 60
        '
        'Timer6
        '
        Me.Timer6.Interval = 60
        '
        'Timer7
        '
        Me.Timer7.Interval = 60
        '
        'Timer8
        '
        Me.Timer8.Interval = 60
        '
        'Timer9
        '
        Me.Timer9.Interval = 60
        '
        'Timer10
        '
        Me.Timer10.Interval = 60
        '
        'Timer11
        '
        Me.Timer11.Interval = 60
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(156, 381)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox22.TabIndex = 155
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(180, 381)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(41, 25)
        Me.Label63.TabIndex = 156
        Me.Label63.Text = "x 4"
        Me.Label63.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(674, 57)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox23.TabIndex = 157
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(698, 57)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(41, 25)
        Me.Label64.TabIndex = 158
        Me.Label64.Text = "x 1"
        Me.Label64.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(983, 73)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox24.TabIndex = 159
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(1007, 73)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 25)
        Me.Label65.TabIndex = 160
        Me.Label65.Text = "x 1"
        Me.Label65.Visible = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(834, 303)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox25.TabIndex = 161
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(858, 303)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(41, 25)
        Me.Label66.TabIndex = 162
        Me.Label66.Text = "x 1"
        Me.Label66.Visible = False
        '
        'Timer15
        '
        Me.Timer15.Interval = 60
        '
        'Timer16
        '
        Me.Timer16.Interval = 60
        '
        'Timer17
        '
        Me.Timer17.Interval = 60
        '
        'Timer18
        '
        Me.Timer18.Interval = 60
        '
        'Timer19
        '
        Me.Timer19.Interval = 60
        '
        'Timer20
        '
        Me.Timer20.Interval = 60
        '
        'Timer21
        '
        Me.Timer21.Interval = 60
        '
        'Timer22
        '
        Me.Timer22.Interval = 60
        '
        'Timer23
        '
        Me.Timer23.Interval = 60
        '
        'Button42
        '
        Me.Button42.BackgroundImage = CType(resources.GetObject("Button42.BackgroundImage"), System.Drawing.Image)
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.Location = New System.Drawing.Point(770, 97)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(42, 42)
        Me.Button42.TabIndex = 163
        Me.Button42.TabStop = False
        Me.Button42.UseVisualStyleBackColor = True
        '
        'MapBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.hell1snipbig4
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button42)
        Me.DoubleBuffered = True
        Me.Name = "MapBoard"
        Me.Size = New System.Drawing.Size(1264, 511)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
