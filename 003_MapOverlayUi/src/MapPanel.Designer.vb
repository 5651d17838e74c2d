Partial Class MapPanel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MapPanel))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(402, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "100/100"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(392, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 68)
        Me.Button1.TabIndex = 2
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1068, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "100/100"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(1057, 63)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 68)
        Me.Button2.TabIndex = 4
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(292, 158)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(316, 158)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 25)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "x 4"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(699, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "200/200 Ang: 32"
        '
        'Button33
        '
        Me.Button33.BackgroundImage = My.Resources.Resources.Exo
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.Enabled = False
        Me.Button33.Location = New System.Drawing.Point(703, 20)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(76, 107)
        Me.Button33.TabIndex = 91
        Me.Button33.TabStop = False
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(477, 106)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 13)
        Me.Label39.TabIndex = 158
        Me.Label39.Text = "24/24 Ang: 20"
        '
        'Button29
        '
        Me.Button29.BackgroundImage = My.Resources.Resources.Exdinomini1
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.Location = New System.Drawing.Point(480, 40)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(68, 63)
        Me.Button29.TabIndex = 157
        Me.Button29.TabStop = False
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(287, 184)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(76, 13)
        Me.Label54.TabIndex = 164
        Me.Label54.Text = "11/11 Ang: 17"
        '
        'Button39
        '
        Me.Button39.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Location = New System.Drawing.Point(303, 140)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(42, 42)
        Me.Button39.TabIndex = 163
        Me.Button39.TabStop = False
        Me.Button39.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(304, 66)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.TabIndex = 169
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(328, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 25)
        Me.Label5.TabIndex = 170
        Me.Label5.Text = "x 4"
        Me.Label5.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(904, 162)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.TabIndex = 167
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(928, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 25)
        Me.Label6.TabIndex = 168
        Me.Label6.Text = "x 2"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 166
        Me.Label7.Text = "24/24 Ang: 20"
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.Exdinomini1
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(303, 38)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 63)
        Me.Button3.TabIndex = 165
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(393, 142)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.TabIndex = 175
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(417, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 25)
        Me.Label8.TabIndex = 176
        Me.Label8.Text = "x 2"
        Me.Label8.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(393, 169)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.TabIndex = 173
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(417, 169)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 25)
        Me.Label9.TabIndex = 174
        Me.Label9.Text = "x 1"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(389, 196)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 172
        Me.Label10.Text = "24/24 Ang: 20"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.Exdinomini1
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(392, 130)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 63)
        Me.Button4.TabIndex = 171
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(1128, 248)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.TabIndex = 181
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1152, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 25)
        Me.Label11.TabIndex = 182
        Me.Label11.Text = "x 4"
        Me.Label11.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(968, 97)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.TabIndex = 179
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(992, 97)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 25)
        Me.Label12.TabIndex = 180
        Me.Label12.Text = "x 1"
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(964, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 13)
        Me.Label13.TabIndex = 178
        Me.Label13.Text = "24/24 Ang: 20"
        '
        'Button5
        '
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(27, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(73, 27)
        Me.Button5.TabIndex = 177
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(1154, 80)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.TabIndex = 187
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1178, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 25)
        Me.Label14.TabIndex = 188
        Me.Label14.Text = "x 4"
        Me.Label14.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(1154, 107)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 185
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1178, 107)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 25)
        Me.Label15.TabIndex = 186
        Me.Label15.Text = "x 2"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(1150, 134)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 184
        Me.Label16.Text = "24/24 Ang: 20"
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.Exdinomini1
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(1153, 68)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(68, 63)
        Me.Button6.TabIndex = 183
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(1058, 165)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.TabIndex = 193
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(1082, 165)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 25)
        Me.Label17.TabIndex = 194
        Me.Label17.Text = "x 1"
        Me.Label17.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(1058, 192)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.TabIndex = 191
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(1082, 192)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 25)
        Me.Label18.TabIndex = 192
        Me.Label18.Text = "x 1"
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(1054, 219)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 13)
        Me.Label19.TabIndex = 190
        Me.Label19.Text = "24/24 Ang: 20"
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.Exdinomini1
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(1057, 153)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(68, 63)
        Me.Button7.TabIndex = 189
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(979, 197)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 13)
        Me.Label20.TabIndex = 196
        Me.Label20.Text = "11/11 Ang: 17"
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(995, 153)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 42)
        Me.Button8.TabIndex = 195
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(886, 108)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(76, 13)
        Me.Label21.TabIndex = 198
        Me.Label21.Text = "11/11 Ang: 17"
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(902, 64)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(42, 42)
        Me.Button9.TabIndex = 197
        Me.Button9.TabStop = False
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(900, 186)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 13)
        Me.Label22.TabIndex = 200
        Me.Label22.Text = "11/11 Ang: 17"
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Location = New System.Drawing.Point(916, 142)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(42, 42)
        Me.Button10.TabIndex = 199
        Me.Button10.TabStop = False
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(990, 265)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(76, 13)
        Me.Label23.TabIndex = 202
        Me.Label23.Text = "11/11 Ang: 17"
        '
        'Button11
        '
        Me.Button11.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Location = New System.Drawing.Point(1006, 221)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(42, 42)
        Me.Button11.TabIndex = 201
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(1056, 294)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 13)
        Me.Label24.TabIndex = 204
        Me.Label24.Text = "11/11 Ang: 17"
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Location = New System.Drawing.Point(1072, 250)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(42, 42)
        Me.Button12.TabIndex = 203
        Me.Button12.TabStop = False
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(1149, 201)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(76, 13)
        Me.Label25.TabIndex = 206
        Me.Label25.Text = "11/11 Ang: 17"
        '
        'Button13
        '
        Me.Button13.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Location = New System.Drawing.Point(1165, 157)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(42, 42)
        Me.Button13.TabIndex = 205
        Me.Button13.TabStop = False
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(1123, 271)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(76, 13)
        Me.Label26.TabIndex = 208
        Me.Label26.Text = "11/11 Ang: 17"
        '
        'Button14
        '
        Me.Button14.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Location = New System.Drawing.Point(1139, 227)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(42, 42)
        Me.Button14.TabIndex = 207
        Me.Button14.TabStop = False
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(479, 180)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 212
        Me.Label27.Text = "11/11 Ang: 17"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(484, 154)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.TabIndex = 209
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(508, 154)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 25)
        Me.Label28.TabIndex = 210
        Me.Label28.Text = "x 3"
        Me.Label28.Visible = False
        '
        'Button15
        '
        Me.Button15.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Location = New System.Drawing.Point(495, 136)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(42, 42)
        Me.Button15.TabIndex = 211
        Me.Button15.TabStop = False
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(202, 133)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(76, 13)
        Me.Label29.TabIndex = 216
        Me.Label29.Text = "11/11 Ang: 17"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(207, 107)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.TabIndex = 213
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(231, 107)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 25)
        Me.Label30.TabIndex = 214
        Me.Label30.Text = "x 4"
        Me.Label30.Visible = False
        '
        'Button16
        '
        Me.Button16.BackgroundImage = My.Resources.Resources.mouse1
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Location = New System.Drawing.Point(218, 89)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(42, 42)
        Me.Button16.TabIndex = 215
        Me.Button16.TabStop = False
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(707, 217)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 13)
        Me.Label31.TabIndex = 218
        Me.Label31.Text = "18/18 Ang: 12"
        '
        'Button17
        '
        Me.Button17.BackgroundImage = My.Resources.Resources.mox1
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Location = New System.Drawing.Point(717, 159)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(55, 55)
        Me.Button17.TabIndex = 217
        Me.Button17.TabStop = False
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(596, 116)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 13)
        Me.Label32.TabIndex = 220
        Me.Label32.Text = "18/18 Ang: 12"
        '
        'Button18
        '
        Me.Button18.BackgroundImage = My.Resources.Resources.mox1
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Location = New System.Drawing.Point(606, 58)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(55, 55)
        Me.Button18.TabIndex = 219
        Me.Button18.TabStop = False
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(616, 202)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(76, 13)
        Me.Label33.TabIndex = 222
        Me.Label33.Text = "18/18 Ang: 12"
        '
        'Button19
        '
        Me.Button19.BackgroundImage = My.Resources.Resources.mox1
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.Location = New System.Drawing.Point(626, 144)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(55, 55)
        Me.Button19.TabIndex = 221
        Me.Button19.TabStop = False
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(801, 185)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 13)
        Me.Label34.TabIndex = 224
        Me.Label34.Text = "18/18 Ang: 12"
        '
        'Button20
        '
        Me.Button20.BackgroundImage = My.Resources.Resources.mox1
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.Location = New System.Drawing.Point(811, 127)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(55, 55)
        Me.Button20.TabIndex = 223
        Me.Button20.TabStop = False
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(801, 96)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(76, 13)
        Me.Label35.TabIndex = 226
        Me.Label35.Text = "18/18 Ang: 12"
        '
        'Button21
        '
        Me.Button21.BackgroundImage = My.Resources.Resources.mox1
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Location = New System.Drawing.Point(811, 38)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(55, 55)
        Me.Button21.TabIndex = 225
        Me.Button21.TabStop = False
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(23, 237)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 13)
        Me.Label36.TabIndex = 228
        Me.Label36.Text = "24/24 Ang: 13"
        '
        'Button22
        '
        Me.Button22.BackgroundImage = My.Resources.Resources.Borg
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.Location = New System.Drawing.Point(21, 157)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(79, 77)
        Me.Button22.TabIndex = 227
        Me.Button22.TabStop = False
        Me.Button22.UseVisualStyleBackColor = True
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(806, 64)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.TabIndex = 229
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(830, 64)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 25)
        Me.Label37.TabIndex = 230
        Me.Label37.Text = "x 2"
        Me.Label37.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(27, 329)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.TabIndex = 233
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(51, 329)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 25)
        Me.Label38.TabIndex = 234
        Me.Label38.Text = "x 6"
        Me.Label38.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(22, 365)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(76, 13)
        Me.Label40.TabIndex = 232
        Me.Label40.Text = "24/24 Ang: 13"
        '
        'Button23
        '
        Me.Button23.BackgroundImage = My.Resources.Resources.Borg
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.Location = New System.Drawing.Point(20, 285)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(79, 77)
        Me.Button23.TabIndex = 231
        Me.Button23.TabStop = False
        Me.Button23.UseVisualStyleBackColor = True
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(26, 455)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.TabIndex = 237
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(50, 455)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 25)
        Me.Label41.TabIndex = 238
        Me.Label41.Text = "x 4"
        Me.Label41.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(21, 491)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(76, 13)
        Me.Label42.TabIndex = 236
        Me.Label42.Text = "24/24 Ang: 13"
        '
        'Button24
        '
        Me.Button24.BackgroundImage = My.Resources.Resources.Borg
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.Location = New System.Drawing.Point(19, 411)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(79, 77)
        Me.Button24.TabIndex = 235
        Me.Button24.TabStop = False
        Me.Button24.UseVisualStyleBackColor = True
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(619, 170)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 241
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(643, 170)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 25)
        Me.Label43.TabIndex = 242
        Me.Label43.Text = "x 2"
        Me.Label43.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(124, 318)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(76, 13)
        Me.Label44.TabIndex = 240
        Me.Label44.Text = "14/14 Ang: 18"
        '
        'Button25
        '
        Me.Button25.BackgroundImage = My.Resources.Resources.kup
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.Location = New System.Drawing.Point(134, 240)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(50, 75)
        Me.Button25.TabIndex = 239
        Me.Button25.TabStop = False
        Me.Button25.UseVisualStyleBackColor = True
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(133, 405)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.TabIndex = 245
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(157, 405)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 25)
        Me.Label45.TabIndex = 246
        Me.Label45.Text = "x 2"
        Me.Label45.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(131, 443)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 13)
        Me.Label46.TabIndex = 244
        Me.Label46.Text = "14/14 Ang: 18"
        '
        'Button26
        '
        Me.Button26.BackgroundImage = My.Resources.Resources.kup
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.Location = New System.Drawing.Point(141, 365)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(50, 75)
        Me.Button26.TabIndex = 243
        Me.Button26.TabStop = False
        Me.Button26.UseVisualStyleBackColor = True
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(249, 444)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.TabIndex = 249
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(273, 444)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 25)
        Me.Label47.TabIndex = 250
        Me.Label47.Text = "x 3"
        Me.Label47.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(247, 482)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(76, 13)
        Me.Label48.TabIndex = 248
        Me.Label48.Text = "14/14 Ang: 18"
        '
        'Button27
        '
        Me.Button27.BackgroundImage = My.Resources.Resources.kup
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Location = New System.Drawing.Point(257, 404)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(50, 75)
        Me.Button27.TabIndex = 247
        Me.Button27.TabStop = False
        Me.Button27.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(424, 434)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.TabIndex = 253
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(448, 434)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 25)
        Me.Label50.TabIndex = 254
        Me.Label50.Text = "x 2"
        Me.Label50.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(417, 472)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(76, 13)
        Me.Label51.TabIndex = 252
        Me.Label51.Text = "22/22 Ang: 23"
        '
        'Button28
        '
        Me.Button28.BackgroundImage = My.Resources.Resources.Spacebam
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.Location = New System.Drawing.Point(422, 385)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(68, 84)
        Me.Button28.TabIndex = 251
        Me.Button28.TabStop = False
        Me.Button28.UseVisualStyleBackColor = True
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(424, 407)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox23.TabIndex = 255
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(448, 407)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(41, 25)
        Me.Label52.TabIndex = 256
        Me.Label52.Text = "x 2"
        Me.Label52.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(751, 406)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox24.TabIndex = 261
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(775, 406)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(41, 25)
        Me.Label53.TabIndex = 262
        Me.Label53.Text = "x 2"
        Me.Label53.Visible = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(751, 433)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox25.TabIndex = 259
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(775, 433)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 25)
        Me.Label55.TabIndex = 260
        Me.Label55.Text = "x 2"
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(744, 471)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(76, 13)
        Me.Label56.TabIndex = 258
        Me.Label56.Text = "22/22 Ang: 23"
        '
        'Button30
        '
        Me.Button30.BackgroundImage = My.Resources.Resources.Spacebam
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.Location = New System.Drawing.Point(749, 384)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(68, 84)
        Me.Button30.TabIndex = 257
        Me.Button30.TabStop = False
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(574, 471)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(76, 13)
        Me.Label57.TabIndex = 264
        Me.Label57.Text = "34/34 Ang: 25"
        '
        'Button31
        '
        Me.Button31.BackgroundImage = My.Resources.Resources.rob2
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.Location = New System.Drawing.Point(564, 365)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(93, 103)
        Me.Button31.TabIndex = 263
        Me.Button31.TabStop = False
        Me.Button31.UseVisualStyleBackColor = True
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = My.Resources.Resources.tipin1
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Location = New System.Drawing.Point(577, 397)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox26.TabIndex = 267
        Me.PictureBox26.TabStop = False
        Me.PictureBox26.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(601, 397)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(41, 25)
        Me.Label58.TabIndex = 268
        Me.Label58.Text = "x 4"
        Me.Label58.Visible = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = My.Resources.Resources.urfirestone
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(577, 424)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox27.TabIndex = 265
        Me.PictureBox27.TabStop = False
        Me.PictureBox27.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(601, 424)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 25)
        Me.Label59.TabIndex = 266
        Me.Label59.Text = "x 2"
        Me.Label59.Visible = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = My.Resources.Resources.urq1
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Location = New System.Drawing.Point(577, 452)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox28.TabIndex = 269
        Me.PictureBox28.TabStop = False
        Me.PictureBox28.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(601, 452)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(41, 25)
        Me.Label60.TabIndex = 270
        Me.Label60.Text = "x 2"
        Me.Label60.Visible = False
        '
        'Button32
        '
        Me.Button32.BackgroundImage = My.Resources.Resources.Exdinomini1
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.Location = New System.Drawing.Point(967, 66)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(68, 63)
        Me.Button32.TabIndex = 271
        Me.Button32.TabStop = False
        Me.Button32.UseVisualStyleBackColor = True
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
        'MapPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.ww2
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button29)
        Me.Name = "MapPanel"
        Me.Size = New System.Drawing.Size(1264, 511)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
