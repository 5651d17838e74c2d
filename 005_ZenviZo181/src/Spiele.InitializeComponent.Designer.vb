Partial Class Spiele
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelSpielePVPmappy = New System.Windows.Forms.Panel
        Me.PanelPanelMappySoloBorgman = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button28 = New System.Windows.Forms.Button
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Button25 = New System.Windows.Forms.Button
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Button24 = New System.Windows.Forms.Button
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Button23 = New System.Windows.Forms.Button
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Button26 = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button22 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PanelMappySolo2d = New System.Windows.Forms.Panel
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.PanelCozC015 = New System.Windows.Forms.Panel
        Me.PanelInfo015 = New System.Windows.Forms.Panel
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panelczc015 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button27 = New System.Windows.Forms.Button
        Me.Panelspielautomaten015 = New System.Windows.Forms.Panel
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Buttonsazxcom015 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Buttonsalm015 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.Buttonsaex015 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Panelallgames015 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Buttonpvpmfw1 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Buttonopzmem015 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Buttonra015 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Buttonpvpd2pg015 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Buttonpvpd23wexo015 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Buttonpvpd2gbm21015 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Buttonpvpd2gbm12015 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Buttonpvpd2gbm11015 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Buttonpvpd2gsm101015 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Buttonpvpd2gsm100015 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Buttonczc015 = New System.Windows.Forms.Button
        Me.Buttoninfo015 = New System.Windows.Forms.Button
        Me.Buttonspiela015 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Labelczc015 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Buttonallgames015 = New System.Windows.Forms.Button
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Button40 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.PanelCZC0152 = New System.Windows.Forms.Panel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Button31 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Button32 = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Button33 = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Button34 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.Button35 = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.Button36 = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Button37 = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Button38 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.Button39 = New System.Windows.Forms.Button
        Me.Label39 = New System.Windows.Forms.Label
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Button41 = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.ButtonCZC0152 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PanelSpielePVPmappy.SuspendLayout()
        Me.PanelPanelMappySoloBorgman.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMappySolo2d.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.PanelCozC015.SuspendLayout()
        Me.PanelInfo015.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelczc015.SuspendLayout()
        Me.Panelspielautomaten015.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelallgames015.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCZC0152.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel27.SuspendLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel28.SuspendLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Location = New System.Drawing.Point(0, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1366, 4)
        Me.Panel1.TabIndex = 1
        '
        'PanelSpielePVPmappy
        '
        Me.PanelSpielePVPmappy.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.PanelSpielePVPmappy.Controls.Add(Me.PanelPanelMappySoloBorgman)
        Me.PanelSpielePVPmappy.Controls.Add(Me.PanelMappySolo2d)
        Me.PanelSpielePVPmappy.Controls.Add(Me.PictureBox1)
        Me.PanelSpielePVPmappy.Controls.Add(Me.Panel2)
        Me.PanelSpielePVPmappy.Location = New System.Drawing.Point(3, 70)
        Me.PanelSpielePVPmappy.Name = "PanelSpielePVPmappy"
        Me.PanelSpielePVPmappy.Size = New System.Drawing.Size(88, 70)
        Me.PanelSpielePVPmappy.TabIndex = 2
        Me.PanelSpielePVPmappy.Visible = False
        '
        'PanelPanelMappySoloBorgman
        '
        Me.PanelPanelMappySoloBorgman.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelPanelMappySoloBorgman.Controls.Add(Me.Label4)
        Me.PanelPanelMappySoloBorgman.Controls.Add(Me.Panel4)
        Me.PanelPanelMappySoloBorgman.Controls.Add(Me.Panel5)
        Me.PanelPanelMappySoloBorgman.Controls.Add(Me.Button22)
        Me.PanelPanelMappySoloBorgman.Controls.Add(Me.Label3)
        Me.PanelPanelMappySoloBorgman.Controls.Add(Me.PictureBox5)
        Me.PanelPanelMappySoloBorgman.Location = New System.Drawing.Point(459, 6)
        Me.PanelPanelMappySoloBorgman.Name = "PanelPanelMappySoloBorgman"
        Me.PanelPanelMappySoloBorgman.Size = New System.Drawing.Size(862, 548)
        Me.PanelPanelMappySoloBorgman.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(69, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.Button28)
        Me.Panel4.Controls.Add(Me.PictureBox24)
        Me.Panel4.Controls.Add(Me.Button25)
        Me.Panel4.Controls.Add(Me.PictureBox23)
        Me.Panel4.Controls.Add(Me.Button24)
        Me.Panel4.Controls.Add(Me.PictureBox22)
        Me.Panel4.Controls.Add(Me.Button23)
        Me.Panel4.Controls.Add(Me.PictureBox21)
        Me.Panel4.Controls.Add(Me.Button26)
        Me.Panel4.Controls.Add(Me.PictureBox6)
        Me.Panel4.Location = New System.Drawing.Point(52, 243)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(787, 162)
        Me.Panel4.TabIndex = 10
        '
        'Button28
        '
        Me.Button28.Enabled = False
        Me.Button28.Location = New System.Drawing.Point(639, 129)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(125, 23)
        Me.Button28.TabIndex = 18
        Me.Button28.Text = "Auswählen"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.Spaceman2M1MIX3
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(639, 10)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(125, 123)
        Me.PictureBox24.TabIndex = 17
        Me.PictureBox24.TabStop = False
        '
        'Button25
        '
        Me.Button25.Enabled = False
        Me.Button25.Location = New System.Drawing.Point(484, 129)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(125, 23)
        Me.Button25.TabIndex = 16
        Me.Button25.Text = "Auswählen"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.Spaceman2M1MIX2
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(484, 10)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(125, 123)
        Me.PictureBox23.TabIndex = 15
        Me.PictureBox23.TabStop = False
        '
        'Button24
        '
        Me.Button24.Enabled = False
        Me.Button24.Location = New System.Drawing.Point(329, 129)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(125, 23)
        Me.Button24.TabIndex = 14
        Me.Button24.Text = "Auswählen"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.Spaceman2M1MIX1
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(329, 10)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(125, 123)
        Me.PictureBox22.TabIndex = 13
        Me.PictureBox22.TabStop = False
        '
        'Button23
        '
        Me.Button23.Enabled = False
        Me.Button23.Location = New System.Drawing.Point(173, 129)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(125, 23)
        Me.Button23.TabIndex = 12
        Me.Button23.Text = "Auswählen"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.Spaceman2M1RND
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(173, 10)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(125, 123)
        Me.PictureBox21.TabIndex = 11
        Me.PictureBox21.TabStop = False
        '
        'Button26
        '
        Me.Button26.Enabled = False
        Me.Button26.Location = New System.Drawing.Point(19, 130)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(125, 23)
        Me.Button26.TabIndex = 10
        Me.Button26.Text = "Auswählen"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.logo1solo11
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(19, 11)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(125, 123)
        Me.PictureBox6.TabIndex = 9
        Me.PictureBox6.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel5.Location = New System.Drawing.Point(68, 224)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(755, 10)
        Me.Panel5.TabIndex = 11
        '
        'Button22
        '
        Me.Button22.Enabled = False
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(360, 437)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(195, 63)
        Me.Button22.TabIndex = 5
        Me.Button22.Text = "Spiel Starten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 PVPM2DSM2 Ticket"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(265, 94)
        Me.Label3.MinimumSize = New System.Drawing.Size(300, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 27)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "0 x PVPM2DSM2 Tickets"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.spaceman2
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(68, 41)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(179, 135)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PanelMappySolo2d
        '
        Me.PanelMappySolo2d.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelMappySolo2d.Controls.Add(Me.Button21)
        Me.PanelMappySolo2d.Controls.Add(Me.Button20)
        Me.PanelMappySolo2d.Controls.Add(Me.Button19)
        Me.PanelMappySolo2d.Controls.Add(Me.PictureBox4)
        Me.PanelMappySolo2d.Controls.Add(Me.PictureBox3)
        Me.PanelMappySolo2d.Controls.Add(Me.PictureBox2)
        Me.PanelMappySolo2d.Controls.Add(Me.Panel3)
        Me.PanelMappySolo2d.Controls.Add(Me.Label2)
        Me.PanelMappySolo2d.Controls.Add(Me.Label1)
        Me.PanelMappySolo2d.Location = New System.Drawing.Point(233, 6)
        Me.PanelMappySolo2d.Name = "PanelMappySolo2d"
        Me.PanelMappySolo2d.Size = New System.Drawing.Size(211, 548)
        Me.PanelMappySolo2d.TabIndex = 2
        '
        'Button21
        '
        Me.Button21.Enabled = False
        Me.Button21.Location = New System.Drawing.Point(17, 498)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(179, 34)
        Me.Button21.TabIndex = 8
        Me.Button21.Text = "AUSWÄHLEN"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Enabled = False
        Me.Button20.Location = New System.Drawing.Point(17, 344)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(179, 34)
        Me.Button20.TabIndex = 7
        Me.Button20.Text = "AUSWÄHLEN"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Enabled = False
        Me.Button19.Location = New System.Drawing.Point(17, 195)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(179, 34)
        Me.Button19.TabIndex = 6
        Me.Button19.Text = "AUSWÄHLEN"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.schließen
        Me.PictureBox4.Location = New System.Drawing.Point(17, 397)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(179, 135)
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.logo1solo
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(17, 243)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(179, 135)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.spaceman2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(17, 94)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(179, 135)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel3.Location = New System.Drawing.Point(17, 75)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(179, 3)
        Me.Panel3.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 33)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "SOLO 2D"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(19, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.logo1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(16, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 158)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.Controls.Add(Me.Button18)
        Me.Panel2.Controls.Add(Me.Button17)
        Me.Panel2.Controls.Add(Me.Button16)
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Location = New System.Drawing.Point(16, 170)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 384)
        Me.Panel2.TabIndex = 0
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.Location = New System.Drawing.Point(27, 319)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(146, 37)
        Me.Button18.TabIndex = 7
        Me.Button18.Text = "Strategy"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Enabled = False
        Me.Button17.Location = New System.Drawing.Point(27, 276)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(146, 37)
        Me.Button17.TabIndex = 6
        Me.Button17.Text = "Single Mission"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.Location = New System.Drawing.Point(27, 233)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(146, 37)
        Me.Button16.TabIndex = 5
        Me.Button16.Text = "Bot Contest"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Location = New System.Drawing.Point(27, 190)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(146, 37)
        Me.Button15.TabIndex = 4
        Me.Button15.Text = "EGO"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Enabled = False
        Me.Button14.Location = New System.Drawing.Point(27, 147)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(146, 37)
        Me.Button14.TabIndex = 3
        Me.Button14.Text = "The Card Game"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(27, 104)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(146, 37)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "RPG"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(27, 61)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(146, 37)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "SOLO 2D"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.Location = New System.Drawing.Point(27, 18)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(146, 37)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "CLASSIC"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Button3.Location = New System.Drawing.Point(246, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(61, 56)
        Me.Button3.TabIndex = 4
        Me.Button3.TabStop = False
        Me.Button3.Text = "Ham" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "God"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Gold
        Me.Button4.Location = New System.Drawing.Point(307, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(61, 56)
        Me.Button4.TabIndex = 5
        Me.Button4.TabStop = False
        Me.Button4.Text = "Die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hogga"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(368, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(61, 56)
        Me.Button5.TabIndex = 6
        Me.Button5.TabStop = False
        Me.Button5.Text = "H u. M"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PanelCozC015
        '
        Me.PanelCozC015.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelCozC015.Controls.Add(Me.PanelInfo015)
        Me.PanelCozC015.Controls.Add(Me.Panelczc015)
        Me.PanelCozC015.Controls.Add(Me.Panelspielautomaten015)
        Me.PanelCozC015.Controls.Add(Me.Panelallgames015)
        Me.PanelCozC015.Controls.Add(Me.Panel6)
        Me.PanelCozC015.Controls.Add(Me.PictureBox7)
        Me.PanelCozC015.Location = New System.Drawing.Point(145, 70)
        Me.PanelCozC015.Name = "PanelCozC015"
        Me.PanelCozC015.Size = New System.Drawing.Size(779, 384)
        Me.PanelCozC015.TabIndex = 12
        Me.PanelCozC015.Visible = False
        '
        'PanelInfo015
        '
        Me.PanelInfo015.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelInfo015.Controls.Add(Me.PictureBox19)
        Me.PanelInfo015.Controls.Add(Me.Label24)
        Me.PanelInfo015.Location = New System.Drawing.Point(247, 124)
        Me.PanelInfo015.Name = "PanelInfo015"
        Me.PanelInfo015.Size = New System.Drawing.Size(21, 54)
        Me.PanelInfo015.TabIndex = 14
        Me.PanelInfo015.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.TOPSCORE018CC015
        Me.PictureBox19.Location = New System.Drawing.Point(272, 164)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(496, 332)
        Me.PictureBox19.TabIndex = 1
        Me.PictureBox19.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(406, 38)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(275, 108)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "INFO"
        '
        'Panelczc015
        '
        Me.Panelczc015.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panelczc015.Controls.Add(Me.Label23)
        Me.Panelczc015.Controls.Add(Me.Label22)
        Me.Panelczc015.Controls.Add(Me.Label21)
        Me.Panelczc015.Controls.Add(Me.Label6)
        Me.Panelczc015.Controls.Add(Me.Button27)
        Me.Panelczc015.Location = New System.Drawing.Point(378, 6)
        Me.Panelczc015.Name = "Panelczc015"
        Me.Panelczc015.Size = New System.Drawing.Size(21, 30)
        Me.Panelczc015.TabIndex = 13
        Me.Panelczc015.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(140, 309)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(768, 37)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Die Kopierte ZIP Datei hat den Namen ""CZC015ZIP""!"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(75, 203)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(904, 78)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Der Inhalt beinhaltet ein Setup für Welretro Client 0.1.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und i" & _
            "st als 0.1.11.7 gezeichnet (For Windows) (GERMAN)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(258, 134)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(551, 39)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Es ist eine ZIP Komprimierte datei."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(58, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(959, 39)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Hier kannst du Welretro Client 0.1.5 auf deinen PC Kopieren."
        '
        'Button27
        '
        Me.Button27.Enabled = False
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(395, 372)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(258, 119)
        Me.Button27.TabIndex = 0
        Me.Button27.TabStop = False
        Me.Button27.Text = "Nicht in Version 0.1.8.1.2.9"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Panelspielautomaten015
        '
        Me.Panelspielautomaten015.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panelspielautomaten015.Controls.Add(Me.Panel17)
        Me.Panelspielautomaten015.Controls.Add(Me.Panel7)
        Me.Panelspielautomaten015.Controls.Add(Me.Panel26)
        Me.Panelspielautomaten015.Location = New System.Drawing.Point(249, 6)
        Me.Panelspielautomaten015.Name = "Panelspielautomaten015"
        Me.Panelspielautomaten015.Size = New System.Drawing.Size(19, 108)
        Me.Panelspielautomaten015.TabIndex = 12
        Me.Panelspielautomaten015.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Gray
        Me.Panel17.Controls.Add(Me.Label20)
        Me.Panel17.Controls.Add(Me.Buttonsazxcom015)
        Me.Panel17.Controls.Add(Me.Label19)
        Me.Panel17.Controls.Add(Me.PictureBox18)
        Me.Panel17.Location = New System.Drawing.Point(711, 55)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(294, 419)
        Me.Panel17.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Crimson
        Me.Label20.Location = New System.Drawing.Point(101, 273)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 24)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "SPECIAL"
        '
        'Buttonsazxcom015
        '
        Me.Buttonsazxcom015.Location = New System.Drawing.Point(39, 336)
        Me.Buttonsazxcom015.Name = "Buttonsazxcom015"
        Me.Buttonsazxcom015.Size = New System.Drawing.Size(211, 54)
        Me.Buttonsazxcom015.TabIndex = 3
        Me.Buttonsazxcom015.TabStop = False
        Me.Buttonsazxcom015.Text = "Spiel Starten"
        Me.Buttonsazxcom015.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(61, 305)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(172, 24)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "2 x CZC015 Tickets"
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.ZXchip
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(244, 246)
        Me.PictureBox18.TabIndex = 1
        Me.PictureBox18.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Gray
        Me.Panel7.Controls.Add(Me.Buttonsalm015)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.PictureBox17)
        Me.Panel7.Location = New System.Drawing.Point(385, 56)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(294, 419)
        Me.Panel7.TabIndex = 4
        '
        'Buttonsalm015
        '
        Me.Buttonsalm015.Location = New System.Drawing.Point(39, 336)
        Me.Buttonsalm015.Name = "Buttonsalm015"
        Me.Buttonsalm015.Size = New System.Drawing.Size(211, 54)
        Me.Buttonsalm015.TabIndex = 3
        Me.Buttonsalm015.TabStop = False
        Me.Buttonsalm015.Text = "Spiel Starten"
        Me.Buttonsalm015.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(60, 291)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(172, 24)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "7 x CZC015 Tickets"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.LM
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(244, 246)
        Me.PictureBox17.TabIndex = 1
        Me.PictureBox17.TabStop = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Gray
        Me.Panel26.Controls.Add(Me.Buttonsaex015)
        Me.Panel26.Controls.Add(Me.Label26)
        Me.Panel26.Controls.Add(Me.PictureBox25)
        Me.Panel26.Location = New System.Drawing.Point(58, 55)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(294, 419)
        Me.Panel26.TabIndex = 0
        '
        'Buttonsaex015
        '
        Me.Buttonsaex015.Location = New System.Drawing.Point(39, 336)
        Me.Buttonsaex015.Name = "Buttonsaex015"
        Me.Buttonsaex015.Size = New System.Drawing.Size(211, 54)
        Me.Buttonsaex015.TabIndex = 3
        Me.Buttonsaex015.TabStop = False
        Me.Buttonsaex015.Text = "Spiel Starten"
        Me.Buttonsaex015.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(55, 291)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(182, 24)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "13 x CZC015 Tickets"
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = My.Resources.Resources.Exo2
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(244, 246)
        Me.PictureBox25.TabIndex = 1
        Me.PictureBox25.TabStop = False
        '
        'Panelallgames015
        '
        Me.Panelallgames015.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panelallgames015.Controls.Add(Me.Panel18)
        Me.Panelallgames015.Controls.Add(Me.Panel16)
        Me.Panelallgames015.Controls.Add(Me.Panel15)
        Me.Panelallgames015.Controls.Add(Me.Panel14)
        Me.Panelallgames015.Controls.Add(Me.Panel13)
        Me.Panelallgames015.Controls.Add(Me.Panel12)
        Me.Panelallgames015.Controls.Add(Me.Panel11)
        Me.Panelallgames015.Controls.Add(Me.Panel10)
        Me.Panelallgames015.Controls.Add(Me.Panel9)
        Me.Panelallgames015.Controls.Add(Me.Panel8)
        Me.Panelallgames015.Location = New System.Drawing.Point(274, 15)
        Me.Panelallgames015.Name = "Panelallgames015"
        Me.Panelallgames015.Size = New System.Drawing.Size(1068, 533)
        Me.Panelallgames015.TabIndex = 2
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Gray
        Me.Panel18.Controls.Add(Me.Buttonpvpmfw1)
        Me.Panel18.Controls.Add(Me.Label25)
        Me.Panel18.Controls.Add(Me.PictureBox20)
        Me.Panel18.Location = New System.Drawing.Point(17, 14)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(192, 244)
        Me.Panel18.TabIndex = 12
        '
        'Buttonpvpmfw1
        '
        Me.Buttonpvpmfw1.Location = New System.Drawing.Point(20, 191)
        Me.Buttonpvpmfw1.Name = "Buttonpvpmfw1"
        Me.Buttonpvpmfw1.Size = New System.Drawing.Size(153, 34)
        Me.Buttonpvpmfw1.TabIndex = 3
        Me.Buttonpvpmfw1.TabStop = False
        Me.Buttonpvpmfw1.Text = "Spiel Starten"
        Me.Buttonpvpmfw1.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(13, 159)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(172, 24)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "1 x CZC015 Tickets"
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.fw2
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox20.TabIndex = 1
        Me.PictureBox20.TabStop = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Gray
        Me.Panel16.Controls.Add(Me.Buttonopzmem015)
        Me.Panel16.Controls.Add(Me.Label17)
        Me.Panel16.Controls.Add(Me.PictureBox16)
        Me.Panel16.Location = New System.Drawing.Point(854, 273)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(192, 244)
        Me.Panel16.TabIndex = 11
        '
        'Buttonopzmem015
        '
        Me.Buttonopzmem015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonopzmem015.Name = "Buttonopzmem015"
        Me.Buttonopzmem015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonopzmem015.TabIndex = 3
        Me.Buttonopzmem015.TabStop = False
        Me.Buttonopzmem015.Text = "Spiel Starten"
        Me.Buttonopzmem015.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 159)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(172, 24)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "2 x CZC015 Tickets"
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.Opzcmem
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox16.TabIndex = 1
        Me.PictureBox16.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Gray
        Me.Panel15.Controls.Add(Me.Buttonra015)
        Me.Panel15.Controls.Add(Me.Label16)
        Me.Panel15.Controls.Add(Me.PictureBox15)
        Me.Panel15.Location = New System.Drawing.Point(646, 273)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(192, 244)
        Me.Panel15.TabIndex = 10
        '
        'Buttonra015
        '
        Me.Buttonra015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonra015.Name = "Buttonra015"
        Me.Buttonra015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonra015.TabIndex = 3
        Me.Buttonra015.TabStop = False
        Me.Buttonra015.Text = "Spiel Starten"
        Me.Buttonra015.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 159)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(172, 24)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "7 x CZC015 Tickets"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.Ripp
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox15.TabIndex = 1
        Me.PictureBox15.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gray
        Me.Panel14.Controls.Add(Me.Buttonpvpd2pg015)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.PictureBox14)
        Me.Panel14.Location = New System.Drawing.Point(437, 273)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(192, 244)
        Me.Panel14.TabIndex = 9
        '
        'Buttonpvpd2pg015
        '
        Me.Buttonpvpd2pg015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonpvpd2pg015.Name = "Buttonpvpd2pg015"
        Me.Buttonpvpd2pg015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonpvpd2pg015.TabIndex = 3
        Me.Buttonpvpd2pg015.TabStop = False
        Me.Buttonpvpd2pg015.Text = "Spiel Starten"
        Me.Buttonpvpd2pg015.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 159)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(172, 24)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "3 x CZC015 Tickets"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.pvpmpg1
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox14.TabIndex = 1
        Me.PictureBox14.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Gray
        Me.Panel13.Controls.Add(Me.Buttonpvpd23wexo015)
        Me.Panel13.Controls.Add(Me.Label14)
        Me.Panel13.Controls.Add(Me.PictureBox13)
        Me.Panel13.Location = New System.Drawing.Point(227, 273)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(192, 244)
        Me.Panel13.TabIndex = 8
        '
        'Buttonpvpd23wexo015
        '
        Me.Buttonpvpd23wexo015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonpvpd23wexo015.Name = "Buttonpvpd23wexo015"
        Me.Buttonpvpd23wexo015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonpvpd23wexo015.TabIndex = 3
        Me.Buttonpvpd23wexo015.TabStop = False
        Me.Buttonpvpd23wexo015.Text = "Spiel Starten"
        Me.Buttonpvpd23wexo015.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 24)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "8 x CZC015 Tickets"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.logo1solo13
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox13.TabIndex = 1
        Me.PictureBox13.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Gray
        Me.Panel12.Controls.Add(Me.Buttonpvpd2gbm21015)
        Me.Panel12.Controls.Add(Me.Label13)
        Me.Panel12.Controls.Add(Me.PictureBox12)
        Me.Panel12.Location = New System.Drawing.Point(17, 273)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(192, 244)
        Me.Panel12.TabIndex = 7
        '
        'Buttonpvpd2gbm21015
        '
        Me.Buttonpvpd2gbm21015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonpvpd2gbm21015.Name = "Buttonpvpd2gbm21015"
        Me.Buttonpvpd2gbm21015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonpvpd2gbm21015.TabIndex = 3
        Me.Buttonpvpd2gbm21015.TabStop = False
        Me.Buttonpvpd2gbm21015.Text = "Spiel Starten"
        Me.Buttonpvpd2gbm21015.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(172, 24)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "4 x CZC015 Tickets"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.logo1solo12
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox12.TabIndex = 1
        Me.PictureBox12.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Gray
        Me.Panel11.Controls.Add(Me.Buttonpvpd2gbm12015)
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Controls.Add(Me.PictureBox11)
        Me.Panel11.Location = New System.Drawing.Point(854, 14)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(192, 244)
        Me.Panel11.TabIndex = 6
        '
        'Buttonpvpd2gbm12015
        '
        Me.Buttonpvpd2gbm12015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonpvpd2gbm12015.Name = "Buttonpvpd2gbm12015"
        Me.Buttonpvpd2gbm12015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonpvpd2gbm12015.TabIndex = 3
        Me.Buttonpvpd2gbm12015.TabStop = False
        Me.Buttonpvpd2gbm12015.Text = "Spiel Starten"
        Me.Buttonpvpd2gbm12015.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(13, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(172, 24)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "4 x CZC015 Tickets"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.logo1solo111
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox11.TabIndex = 1
        Me.PictureBox11.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Gray
        Me.Panel10.Controls.Add(Me.Buttonpvpd2gbm11015)
        Me.Panel10.Controls.Add(Me.Label11)
        Me.Panel10.Controls.Add(Me.PictureBox10)
        Me.Panel10.Location = New System.Drawing.Point(646, 14)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(192, 244)
        Me.Panel10.TabIndex = 5
        '
        'Buttonpvpd2gbm11015
        '
        Me.Buttonpvpd2gbm11015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonpvpd2gbm11015.Name = "Buttonpvpd2gbm11015"
        Me.Buttonpvpd2gbm11015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonpvpd2gbm11015.TabIndex = 3
        Me.Buttonpvpd2gbm11015.TabStop = False
        Me.Buttonpvpd2gbm11015.Text = "Spiel Starten"
        Me.Buttonpvpd2gbm11015.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 159)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(172, 24)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "4 x CZC015 Tickets"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.logo1solo1
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox10.TabIndex = 1
        Me.PictureBox10.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gray
        Me.Panel9.Controls.Add(Me.Buttonpvpd2gsm101015)
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Controls.Add(Me.PictureBox9)
        Me.Panel9.Location = New System.Drawing.Point(437, 14)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(192, 244)
        Me.Panel9.TabIndex = 4
        '
        'Buttonpvpd2gsm101015
        '
        Me.Buttonpvpd2gsm101015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonpvpd2gsm101015.Name = "Buttonpvpd2gsm101015"
        Me.Buttonpvpd2gsm101015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonpvpd2gsm101015.TabIndex = 3
        Me.Buttonpvpd2gsm101015.TabStop = False
        Me.Buttonpvpd2gsm101015.Text = "Spiel Starten"
        Me.Buttonpvpd2gsm101015.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 159)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(172, 24)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "3 x CZC015 Tickets"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.PVPMS2D001
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox9.TabIndex = 1
        Me.PictureBox9.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gray
        Me.Panel8.Controls.Add(Me.Buttonpvpd2gsm100015)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.PictureBox8)
        Me.Panel8.Location = New System.Drawing.Point(227, 14)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(192, 244)
        Me.Panel8.TabIndex = 0
        '
        'Buttonpvpd2gsm100015
        '
        Me.Buttonpvpd2gsm100015.Location = New System.Drawing.Point(20, 191)
        Me.Buttonpvpd2gsm100015.Name = "Buttonpvpd2gsm100015"
        Me.Buttonpvpd2gsm100015.Size = New System.Drawing.Size(153, 34)
        Me.Buttonpvpd2gsm100015.TabIndex = 3
        Me.Buttonpvpd2gsm100015.TabStop = False
        Me.Buttonpvpd2gsm100015.Text = "Spiel Starten"
        Me.Buttonpvpd2gsm100015.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(172, 24)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "5 x CZC015 Tickets"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.logo1solospaceman
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel6.Controls.Add(Me.Buttonczc015)
        Me.Panel6.Controls.Add(Me.Buttoninfo015)
        Me.Panel6.Controls.Add(Me.Buttonspiela015)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Labelczc015)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Buttonallgames015)
        Me.Panel6.Location = New System.Drawing.Point(71, 235)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(141, 313)
        Me.Panel6.TabIndex = 1
        '
        'Buttonczc015
        '
        Me.Buttonczc015.Location = New System.Drawing.Point(24, 261)
        Me.Buttonczc015.Name = "Buttonczc015"
        Me.Buttonczc015.Size = New System.Drawing.Size(97, 33)
        Me.Buttonczc015.TabIndex = 7
        Me.Buttonczc015.TabStop = False
        Me.Buttonczc015.Text = "CZC 0.1.5"
        Me.Buttonczc015.UseVisualStyleBackColor = True
        '
        'Buttoninfo015
        '
        Me.Buttoninfo015.Location = New System.Drawing.Point(23, 222)
        Me.Buttoninfo015.Name = "Buttoninfo015"
        Me.Buttoninfo015.Size = New System.Drawing.Size(97, 33)
        Me.Buttoninfo015.TabIndex = 6
        Me.Buttoninfo015.TabStop = False
        Me.Buttoninfo015.Text = "Info"
        Me.Buttoninfo015.UseVisualStyleBackColor = True
        '
        'Buttonspiela015
        '
        Me.Buttonspiela015.Location = New System.Drawing.Point(24, 182)
        Me.Buttonspiela015.Name = "Buttonspiela015"
        Me.Buttonspiela015.Size = New System.Drawing.Size(97, 34)
        Me.Buttonspiela015.TabIndex = 5
        Me.Buttonspiela015.TabStop = False
        Me.Buttonspiela015.Text = "Spielautomaten"
        Me.Buttonspiela015.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label9.Location = New System.Drawing.Point(39, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 48)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Achtung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gewinne"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "X"
        '
        'Labelczc015
        '
        Me.Labelczc015.AutoSize = True
        Me.Labelczc015.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labelczc015.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelczc015.Location = New System.Drawing.Point(37, 105)
        Me.Labelczc015.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Labelczc015.Name = "Labelczc015"
        Me.Labelczc015.Size = New System.Drawing.Size(90, 27)
        Me.Labelczc015.TabIndex = 2
        Me.Labelczc015.Text = "0"
        Me.Labelczc015.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "CZC015 Tickets"
        '
        'Buttonallgames015
        '
        Me.Buttonallgames015.Enabled = False
        Me.Buttonallgames015.Location = New System.Drawing.Point(24, 145)
        Me.Buttonallgames015.Name = "Buttonallgames015"
        Me.Buttonallgames015.Size = New System.Drawing.Size(97, 34)
        Me.Buttonallgames015.TabIndex = 0
        Me.Buttonallgames015.TabStop = False
        Me.Buttonallgames015.Text = "All Games"
        Me.Buttonallgames015.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.Schrott
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(39, 29)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(202, 177)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(710, 21)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(75, 23)
        Me.Button40.TabIndex = 13
        Me.Button40.Text = "Button40"
        Me.Button40.UseVisualStyleBackColor = True
        Me.Button40.Visible = False
        '
        'PanelCZC0152
        '
        Me.PanelCZC0152.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelCZC0152.Controls.Add(Me.Panel20)
        Me.PanelCZC0152.Controls.Add(Me.Panel19)
        Me.PanelCZC0152.Controls.Add(Me.PictureBox26)
        Me.PanelCZC0152.Location = New System.Drawing.Point(0, 64)
        Me.PanelCZC0152.Name = "PanelCZC0152"
        Me.PanelCZC0152.Size = New System.Drawing.Size(1366, 573)
        Me.PanelCZC0152.TabIndex = 4
        Me.PanelCZC0152.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel20.Controls.Add(Me.Panel21)
        Me.Panel20.Controls.Add(Me.Panel22)
        Me.Panel20.Controls.Add(Me.Panel23)
        Me.Panel20.Controls.Add(Me.Panel24)
        Me.Panel20.Controls.Add(Me.Panel25)
        Me.Panel20.Controls.Add(Me.Panel27)
        Me.Panel20.Controls.Add(Me.Panel28)
        Me.Panel20.Controls.Add(Me.Panel29)
        Me.Panel20.Controls.Add(Me.Panel30)
        Me.Panel20.Controls.Add(Me.Panel31)
        Me.Panel20.Location = New System.Drawing.Point(284, 30)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1068, 533)
        Me.Panel20.TabIndex = 3
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Gray
        Me.Panel21.Controls.Add(Me.Button31)
        Me.Panel21.Controls.Add(Me.Label27)
        Me.Panel21.Controls.Add(Me.PictureBox27)
        Me.Panel21.Location = New System.Drawing.Point(17, 14)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(192, 244)
        Me.Panel21.TabIndex = 12
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(20, 191)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(153, 34)
        Me.Button31.TabIndex = 3
        Me.Button31.TabStop = False
        Me.Button31.Text = "Spiel Starten"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 159)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(182, 24)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "8 x CZC0152 Tickets"
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = My.Resources.Resources.opzxcks0001
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox27.TabIndex = 1
        Me.PictureBox27.TabStop = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Gray
        Me.Panel22.Controls.Add(Me.Button32)
        Me.Panel22.Controls.Add(Me.Label32)
        Me.Panel22.Controls.Add(Me.PictureBox28)
        Me.Panel22.Location = New System.Drawing.Point(854, 273)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(192, 244)
        Me.Panel22.TabIndex = 11
        Me.Panel22.Visible = False
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(20, 191)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(153, 34)
        Me.Button32.TabIndex = 3
        Me.Button32.TabStop = False
        Me.Button32.Text = "Spiel Starten"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(13, 159)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(172, 24)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "2 x CZC015 Tickets"
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = My.Resources.Resources.Opzcmem
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox28.TabIndex = 1
        Me.PictureBox28.TabStop = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Gray
        Me.Panel23.Controls.Add(Me.Button33)
        Me.Panel23.Controls.Add(Me.Label33)
        Me.Panel23.Controls.Add(Me.PictureBox29)
        Me.Panel23.Location = New System.Drawing.Point(646, 273)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(192, 244)
        Me.Panel23.TabIndex = 10
        Me.Panel23.Visible = False
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(20, 191)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(153, 34)
        Me.Button33.TabIndex = 3
        Me.Button33.TabStop = False
        Me.Button33.Text = "Spiel Starten"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(13, 159)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(172, 24)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "7 x CZC015 Tickets"
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImage = My.Resources.Resources.Ripp
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox29.TabIndex = 1
        Me.PictureBox29.TabStop = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Gray
        Me.Panel24.Controls.Add(Me.Button34)
        Me.Panel24.Controls.Add(Me.Label34)
        Me.Panel24.Controls.Add(Me.PictureBox30)
        Me.Panel24.Location = New System.Drawing.Point(437, 273)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(192, 244)
        Me.Panel24.TabIndex = 9
        Me.Panel24.Visible = False
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(20, 191)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(153, 34)
        Me.Button34.TabIndex = 3
        Me.Button34.TabStop = False
        Me.Button34.Text = "Spiel Starten"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(13, 159)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(172, 24)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "3 x CZC015 Tickets"
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImage = My.Resources.Resources.pvpmpg1
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox30.TabIndex = 1
        Me.PictureBox30.TabStop = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Gray
        Me.Panel25.Controls.Add(Me.Button35)
        Me.Panel25.Controls.Add(Me.Label35)
        Me.Panel25.Controls.Add(Me.PictureBox31)
        Me.Panel25.Location = New System.Drawing.Point(227, 273)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(192, 244)
        Me.Panel25.TabIndex = 8
        Me.Panel25.Visible = False
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(20, 191)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(153, 34)
        Me.Button35.TabIndex = 3
        Me.Button35.TabStop = False
        Me.Button35.Text = "Spiel Starten"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(13, 159)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(172, 24)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "8 x CZC015 Tickets"
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImage = My.Resources.Resources.logo1solo13
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox31.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox31.TabIndex = 1
        Me.PictureBox31.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Gray
        Me.Panel27.Controls.Add(Me.Button36)
        Me.Panel27.Controls.Add(Me.Label36)
        Me.Panel27.Controls.Add(Me.PictureBox32)
        Me.Panel27.Location = New System.Drawing.Point(17, 273)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(192, 244)
        Me.Panel27.TabIndex = 7
        Me.Panel27.Visible = False
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(20, 191)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(153, 34)
        Me.Button36.TabIndex = 3
        Me.Button36.TabStop = False
        Me.Button36.Text = "Spiel Starten"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 159)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(172, 24)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "4 x CZC015 Tickets"
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = My.Resources.Resources.logo1solo12
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox32.TabIndex = 1
        Me.PictureBox32.TabStop = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Gray
        Me.Panel28.Controls.Add(Me.Button37)
        Me.Panel28.Controls.Add(Me.Label37)
        Me.Panel28.Controls.Add(Me.PictureBox33)
        Me.Panel28.Location = New System.Drawing.Point(854, 14)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(192, 244)
        Me.Panel28.TabIndex = 6
        Me.Panel28.Visible = False
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(20, 191)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(153, 34)
        Me.Button37.TabIndex = 3
        Me.Button37.TabStop = False
        Me.Button37.Text = "Spiel Starten"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(13, 159)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(172, 24)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "4 x CZC015 Tickets"
        '
        'PictureBox33
        '
        Me.PictureBox33.BackgroundImage = My.Resources.Resources.logo1solo111
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox33.TabIndex = 1
        Me.PictureBox33.TabStop = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Gray
        Me.Panel29.Controls.Add(Me.Button38)
        Me.Panel29.Controls.Add(Me.Label38)
        Me.Panel29.Controls.Add(Me.PictureBox34)
        Me.Panel29.Location = New System.Drawing.Point(646, 14)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(192, 244)
        Me.Panel29.TabIndex = 5
        Me.Panel29.Visible = False
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(20, 191)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(153, 34)
        Me.Button38.TabIndex = 3
        Me.Button38.TabStop = False
        Me.Button38.Text = "Spiel Starten"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(13, 159)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(172, 24)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "4 x CZC015 Tickets"
        '
        'PictureBox34
        '
        Me.PictureBox34.BackgroundImage = My.Resources.Resources.logo1solo1
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox34.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox34.TabIndex = 1
        Me.PictureBox34.TabStop = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Gray
        Me.Panel30.Controls.Add(Me.Button39)
        Me.Panel30.Controls.Add(Me.Label39)
        Me.Panel30.Controls.Add(Me.PictureBox35)
        Me.Panel30.Location = New System.Drawing.Point(437, 14)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(192, 244)
        Me.Panel30.TabIndex = 4
        Me.Panel30.Visible = False
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(20, 191)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(153, 34)
        Me.Button39.TabIndex = 3
        Me.Button39.TabStop = False
        Me.Button39.Text = "Spiel Starten"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(13, 159)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(172, 24)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "3 x CZC015 Tickets"
        '
        'PictureBox35
        '
        Me.PictureBox35.BackgroundImage = My.Resources.Resources.PVPMS2D001
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox35.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox35.TabIndex = 1
        Me.PictureBox35.TabStop = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Gray
        Me.Panel31.Controls.Add(Me.Button41)
        Me.Panel31.Controls.Add(Me.Label40)
        Me.Panel31.Controls.Add(Me.PictureBox36)
        Me.Panel31.Location = New System.Drawing.Point(227, 14)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(192, 244)
        Me.Panel31.TabIndex = 0
        Me.Panel31.Visible = False
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(20, 191)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(153, 34)
        Me.Button41.TabIndex = 3
        Me.Button41.TabStop = False
        Me.Button41.Text = "Spiel Starten"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(13, 159)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(172, 24)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "5 x CZC015 Tickets"
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImage = My.Resources.Resources.logo1solospaceman
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox36.Location = New System.Drawing.Point(25, 15)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(141, 134)
        Me.PictureBox36.TabIndex = 1
        Me.PictureBox36.TabStop = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Controls.Add(Me.Button30)
        Me.Panel19.Controls.Add(Me.Button29)
        Me.Panel19.Controls.Add(Me.Label28)
        Me.Panel19.Controls.Add(Me.Label29)
        Me.Panel19.Controls.Add(Me.Label30)
        Me.Panel19.Controls.Add(Me.Label31)
        Me.Panel19.Location = New System.Drawing.Point(37, 255)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(231, 305)
        Me.Panel19.TabIndex = 1
        '
        'Button30
        '
        Me.Button30.Enabled = False
        Me.Button30.Location = New System.Drawing.Point(24, 226)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(182, 46)
        Me.Button30.TabIndex = 9
        Me.Button30.Text = "SPIELEBOX 2"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Enabled = False
        Me.Button29.Location = New System.Drawing.Point(24, 165)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(182, 46)
        Me.Button29.TabIndex = 8
        Me.Button29.Text = "SPIELEBOX 1"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(50, 103)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 33)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "X"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(91, 103)
        Me.Label29.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 33)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(75, 74)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 20)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Vorhanden"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(28, 33)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(178, 25)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "CZC0152 Tickets"
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = My.Resources.Resources.CZC0152
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Location = New System.Drawing.Point(37, 30)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(231, 211)
        Me.PictureBox26.TabIndex = 0
        Me.PictureBox26.TabStop = False
        '
        'ButtonCZC0152
        '
        Me.ButtonCZC0152.BackgroundImage = My.Resources.Resources.CZC0152
        Me.ButtonCZC0152.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCZC0152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCZC0152.Location = New System.Drawing.Point(612, 2)
        Me.ButtonCZC0152.Name = "ButtonCZC0152"
        Me.ButtonCZC0152.Size = New System.Drawing.Size(61, 56)
        Me.ButtonCZC0152.TabIndex = 14
        Me.ButtonCZC0152.TabStop = False
        Me.ButtonCZC0152.UseVisualStyleBackColor = True
        Me.ButtonCZC0152.Visible = False
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.Schrott
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Location = New System.Drawing.Point(551, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(61, 56)
        Me.Button10.TabIndex = 11
        Me.Button10.TabStop = False
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.GalaxyExpress
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(490, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(61, 56)
        Me.Button9.TabIndex = 10
        Me.Button9.TabStop = False
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources.Rippie_Allstars
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(63, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(61, 56)
        Me.Button8.TabIndex = 9
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.WCG
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(124, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(61, 56)
        Me.Button7.TabIndex = 8
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.OperationRenravik
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(429, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(61, 56)
        Me.Button6.TabIndex = 7
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.Cyclo923
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(185, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 56)
        Me.Button2.TabIndex = 3
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.logoo
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 56)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Spiele
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Controls.Add(Me.PanelCZC0152)
        Me.Controls.Add(Me.PanelCozC015)
        Me.Controls.Add(Me.ButtonCZC0152)
        Me.Controls.Add(Me.Button40)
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
        Me.Controls.Add(Me.PanelSpielePVPmappy)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Spiele"
        Me.Size = New System.Drawing.Size(1366, 637)
        Me.PanelSpielePVPmappy.ResumeLayout(False)
        Me.PanelPanelMappySoloBorgman.ResumeLayout(False)
        Me.PanelPanelMappySoloBorgman.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMappySolo2d.ResumeLayout(False)
        Me.PanelMappySolo2d.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.PanelCozC015.ResumeLayout(False)
        Me.PanelInfo015.ResumeLayout(False)
        Me.PanelInfo015.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelczc015.ResumeLayout(False)
        Me.Panelczc015.PerformLayout()
        Me.Panelspielautomaten015.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelallgames015.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCZC0152.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
