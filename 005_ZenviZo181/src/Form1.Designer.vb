<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PanelHead = New System.Windows.Forms.Panel()
        Me.ButtonSelect = New System.Windows.Forms.Button()
        Me.ButtonFensterMinimieren = New System.Windows.Forms.Button()
        Me.ButtonFensterSchließen = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelMainMenu = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.ButtonUP = New System.Windows.Forms.Button()
        Me.ButtonBBU = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.ButtonEMAIL = New System.Windows.Forms.Button()
        Me.ButtonVIP = New System.Windows.Forms.Button()
        Me.ButtonRang = New System.Windows.Forms.Button()
        Me.ButtonZeit = New System.Windows.Forms.Button()
        Me.ButtonLabor = New System.Windows.Forms.Button()
        Me.ButtonCIV = New System.Windows.Forms.Button()
        Me.ButtonShop = New System.Windows.Forms.Button()
        Me.ButtonSpiele = New System.Windows.Forms.Button()
        Me.ButtonForum = New System.Windows.Forms.Button()
        Me.ButtonCydato = New System.Windows.Forms.Button()
        Me.ButtonBank = New System.Windows.Forms.Button()
        Me.ButtonNews = New System.Windows.Forms.Button()
        Me.ButtonWeb = New System.Windows.Forms.Button()
        Me.ButtonStart = New System.Windows.Forms.Button()
        Me.PanelFullScreen = New System.Windows.Forms.Panel()
        Me.PanelMiddleScreen = New System.Windows.Forms.Panel()
        Me.PanelFuß = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ButtonCZCTE = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ButtonCZC = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.crediterlabel = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelGAMER = New System.Windows.Forms.Panel()
        Me.PanelHead.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMainMenu.SuspendLayout()
        Me.PanelFuß.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelHead
        '
        Me.PanelHead.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PanelHead.Controls.Add(Me.ButtonSelect)
        Me.PanelHead.Controls.Add(Me.ButtonFensterMinimieren)
        Me.PanelHead.Controls.Add(Me.ButtonFensterSchließen)
        Me.PanelHead.Controls.Add(Me.Label1)
        Me.PanelHead.Controls.Add(Me.PictureBox1)
        Me.PanelHead.Location = New System.Drawing.Point(0, 0)
        Me.PanelHead.Name = "PanelHead"
        Me.PanelHead.Size = New System.Drawing.Size(1366, 36)
        Me.PanelHead.TabIndex = 0
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Location = New System.Drawing.Point(1080, 5)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(75, 17)
        Me.ButtonSelect.TabIndex = 6
        Me.ButtonSelect.Text = "Button19"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        Me.ButtonSelect.Visible = False
        '
        'ButtonFensterMinimieren
        '
        Me.ButtonFensterMinimieren.BackgroundImage = My.Resources.Resources.Minimize
        Me.ButtonFensterMinimieren.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonFensterMinimieren.Location = New System.Drawing.Point(1289, 0)
        Me.ButtonFensterMinimieren.Name = "ButtonFensterMinimieren"
        Me.ButtonFensterMinimieren.Size = New System.Drawing.Size(38, 36)
        Me.ButtonFensterMinimieren.TabIndex = 5
        Me.ButtonFensterMinimieren.TabStop = False
        Me.ButtonFensterMinimieren.UseVisualStyleBackColor = True
        '
        'ButtonFensterSchließen
        '
        Me.ButtonFensterSchließen.BackgroundImage = My.Resources.Resources.Kreuz
        Me.ButtonFensterSchließen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonFensterSchließen.Location = New System.Drawing.Point(1328, 0)
        Me.ButtonFensterSchließen.Name = "ButtonFensterSchließen"
        Me.ButtonFensterSchließen.Size = New System.Drawing.Size(38, 36)
        Me.ButtonFensterSchließen.TabIndex = 4
        Me.ButtonFensterSchließen.TabStop = False
        Me.ButtonFensterSchließen.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(42, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1043, 25)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Welretro Client 0.1.8.1 auf NET 2.0 in Windows (Vista, 7, 8, 8.1, 10) mit NET 3.5" & _
    " SP1 - 1366x768 Auflösung"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.coz11
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'PanelMainMenu
        '
        Me.PanelMainMenu.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelMainMenu.Controls.Add(Me.Panel1)
        Me.PanelMainMenu.Controls.Add(Me.Button18)
        Me.PanelMainMenu.Controls.Add(Me.ButtonUP)
        Me.PanelMainMenu.Controls.Add(Me.ButtonBBU)
        Me.PanelMainMenu.Controls.Add(Me.Button15)
        Me.PanelMainMenu.Controls.Add(Me.ButtonEMAIL)
        Me.PanelMainMenu.Controls.Add(Me.ButtonVIP)
        Me.PanelMainMenu.Controls.Add(Me.ButtonRang)
        Me.PanelMainMenu.Controls.Add(Me.ButtonZeit)
        Me.PanelMainMenu.Controls.Add(Me.ButtonLabor)
        Me.PanelMainMenu.Controls.Add(Me.ButtonCIV)
        Me.PanelMainMenu.Controls.Add(Me.ButtonShop)
        Me.PanelMainMenu.Controls.Add(Me.ButtonSpiele)
        Me.PanelMainMenu.Controls.Add(Me.ButtonForum)
        Me.PanelMainMenu.Controls.Add(Me.ButtonCydato)
        Me.PanelMainMenu.Controls.Add(Me.ButtonBank)
        Me.PanelMainMenu.Controls.Add(Me.ButtonNews)
        Me.PanelMainMenu.Controls.Add(Me.ButtonWeb)
        Me.PanelMainMenu.Controls.Add(Me.ButtonStart)
        Me.PanelMainMenu.Location = New System.Drawing.Point(0, 36)
        Me.PanelMainMenu.Name = "PanelMainMenu"
        Me.PanelMainMenu.Size = New System.Drawing.Size(1366, 55)
        Me.PanelMainMenu.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Location = New System.Drawing.Point(0, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1366, 10)
        Me.Panel1.TabIndex = 20
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.Location = New System.Drawing.Point(1213, 9)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(141, 37)
        Me.Button18.TabIndex = 19
        Me.Button18.TabStop = False
        Me.Button18.Text = "CHAT/FREUNDE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SUPPORT Offline"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'ButtonUP
        '
        Me.ButtonUP.Location = New System.Drawing.Point(1114, 2)
        Me.ButtonUP.Name = "ButtonUP"
        Me.ButtonUP.Size = New System.Drawing.Size(63, 49)
        Me.ButtonUP.TabIndex = 18
        Me.ButtonUP.TabStop = False
        Me.ButtonUP.Text = "UPDATE/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PATCH"
        Me.ButtonUP.UseVisualStyleBackColor = True
        '
        'ButtonBBU
        '
        Me.ButtonBBU.Location = New System.Drawing.Point(1038, 2)
        Me.ButtonBBU.Name = "ButtonBBU"
        Me.ButtonBBU.Size = New System.Drawing.Size(70, 49)
        Me.ButtonBBU.TabIndex = 17
        Me.ButtonBBU.TabStop = False
        Me.ButtonBBU.Text = "Bestellung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "beim" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Universum"
        Me.ButtonBBU.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Location = New System.Drawing.Point(969, 2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(63, 49)
        Me.Button15.TabIndex = 16
        Me.Button15.TabStop = False
        Me.Button15.Text = "CORE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ZERO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for LIFE"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'ButtonEMAIL
        '
        Me.ButtonEMAIL.Location = New System.Drawing.Point(900, 2)
        Me.ButtonEMAIL.Name = "ButtonEMAIL"
        Me.ButtonEMAIL.Size = New System.Drawing.Size(63, 49)
        Me.ButtonEMAIL.TabIndex = 15
        Me.ButtonEMAIL.TabStop = False
        Me.ButtonEMAIL.Text = "EMAIL"
        Me.ButtonEMAIL.UseVisualStyleBackColor = True
        '
        'ButtonVIP
        '
        Me.ButtonVIP.Location = New System.Drawing.Point(831, 2)
        Me.ButtonVIP.Name = "ButtonVIP"
        Me.ButtonVIP.Size = New System.Drawing.Size(63, 49)
        Me.ButtonVIP.TabIndex = 14
        Me.ButtonVIP.TabStop = False
        Me.ButtonVIP.Text = "VIP"
        Me.ButtonVIP.UseVisualStyleBackColor = True
        '
        'ButtonRang
        '
        Me.ButtonRang.Location = New System.Drawing.Point(762, 2)
        Me.ButtonRang.Name = "ButtonRang"
        Me.ButtonRang.Size = New System.Drawing.Size(63, 49)
        Me.ButtonRang.TabIndex = 13
        Me.ButtonRang.TabStop = False
        Me.ButtonRang.Text = "RANG"
        Me.ButtonRang.UseVisualStyleBackColor = True
        '
        'ButtonZeit
        '
        Me.ButtonZeit.Location = New System.Drawing.Point(693, 2)
        Me.ButtonZeit.Name = "ButtonZeit"
        Me.ButtonZeit.Size = New System.Drawing.Size(63, 49)
        Me.ButtonZeit.TabIndex = 12
        Me.ButtonZeit.TabStop = False
        Me.ButtonZeit.Text = "ZEIT"
        Me.ButtonZeit.UseVisualStyleBackColor = True
        '
        'ButtonLabor
        '
        Me.ButtonLabor.Location = New System.Drawing.Point(624, 2)
        Me.ButtonLabor.Name = "ButtonLabor"
        Me.ButtonLabor.Size = New System.Drawing.Size(63, 49)
        Me.ButtonLabor.TabIndex = 11
        Me.ButtonLabor.TabStop = False
        Me.ButtonLabor.Text = "LABOR"
        Me.ButtonLabor.UseVisualStyleBackColor = True
        '
        'ButtonCIV
        '
        Me.ButtonCIV.Enabled = False
        Me.ButtonCIV.Location = New System.Drawing.Point(555, 2)
        Me.ButtonCIV.Name = "ButtonCIV"
        Me.ButtonCIV.Size = New System.Drawing.Size(63, 49)
        Me.ButtonCIV.TabIndex = 10
        Me.ButtonCIV.TabStop = False
        Me.ButtonCIV.Text = "CIV"
        Me.ButtonCIV.UseVisualStyleBackColor = True
        '
        'ButtonShop
        '
        Me.ButtonShop.Location = New System.Drawing.Point(486, 2)
        Me.ButtonShop.Name = "ButtonShop"
        Me.ButtonShop.Size = New System.Drawing.Size(63, 49)
        Me.ButtonShop.TabIndex = 9
        Me.ButtonShop.TabStop = False
        Me.ButtonShop.Text = "SHOP"
        Me.ButtonShop.UseVisualStyleBackColor = True
        '
        'ButtonSpiele
        '
        Me.ButtonSpiele.Location = New System.Drawing.Point(417, 2)
        Me.ButtonSpiele.Name = "ButtonSpiele"
        Me.ButtonSpiele.Size = New System.Drawing.Size(63, 49)
        Me.ButtonSpiele.TabIndex = 8
        Me.ButtonSpiele.TabStop = False
        Me.ButtonSpiele.Text = "SPIELE"
        Me.ButtonSpiele.UseVisualStyleBackColor = True
        '
        'ButtonForum
        '
        Me.ButtonForum.Location = New System.Drawing.Point(348, 2)
        Me.ButtonForum.Name = "ButtonForum"
        Me.ButtonForum.Size = New System.Drawing.Size(63, 49)
        Me.ButtonForum.TabIndex = 7
        Me.ButtonForum.TabStop = False
        Me.ButtonForum.Text = "FORUM"
        Me.ButtonForum.UseVisualStyleBackColor = True
        '
        'ButtonCydato
        '
        Me.ButtonCydato.Location = New System.Drawing.Point(279, 2)
        Me.ButtonCydato.Name = "ButtonCydato"
        Me.ButtonCydato.Size = New System.Drawing.Size(63, 49)
        Me.ButtonCydato.TabIndex = 6
        Me.ButtonCydato.TabStop = False
        Me.ButtonCydato.Text = "CORE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SERO"
        Me.ButtonCydato.UseVisualStyleBackColor = True
        '
        'ButtonBank
        '
        Me.ButtonBank.Location = New System.Drawing.Point(210, 2)
        Me.ButtonBank.Name = "ButtonBank"
        Me.ButtonBank.Size = New System.Drawing.Size(63, 49)
        Me.ButtonBank.TabIndex = 5
        Me.ButtonBank.TabStop = False
        Me.ButtonBank.Text = "BANK"
        Me.ButtonBank.UseVisualStyleBackColor = True
        '
        'ButtonNews
        '
        Me.ButtonNews.Location = New System.Drawing.Point(141, 2)
        Me.ButtonNews.Name = "ButtonNews"
        Me.ButtonNews.Size = New System.Drawing.Size(63, 49)
        Me.ButtonNews.TabIndex = 4
        Me.ButtonNews.TabStop = False
        Me.ButtonNews.Text = "NEWS"
        Me.ButtonNews.UseVisualStyleBackColor = True
        '
        'ButtonWeb
        '
        Me.ButtonWeb.Location = New System.Drawing.Point(72, 2)
        Me.ButtonWeb.Name = "ButtonWeb"
        Me.ButtonWeb.Size = New System.Drawing.Size(63, 49)
        Me.ButtonWeb.TabIndex = 3
        Me.ButtonWeb.TabStop = False
        Me.ButtonWeb.Text = "WEB"
        Me.ButtonWeb.UseVisualStyleBackColor = True
        '
        'ButtonStart
        '
        Me.ButtonStart.Enabled = False
        Me.ButtonStart.Location = New System.Drawing.Point(5, 2)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(63, 49)
        Me.ButtonStart.TabIndex = 2
        Me.ButtonStart.TabStop = False
        Me.ButtonStart.Text = "START"
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'PanelFullScreen
        '
        Me.PanelFullScreen.Location = New System.Drawing.Point(0, 0)
        Me.PanelFullScreen.Name = "PanelFullScreen"
        Me.PanelFullScreen.Size = New System.Drawing.Size(0, 0)
        Me.PanelFullScreen.TabIndex = 2
        '
        'PanelMiddleScreen
        '
        Me.PanelMiddleScreen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PanelMiddleScreen.Location = New System.Drawing.Point(0, 91)
        Me.PanelMiddleScreen.Name = "PanelMiddleScreen"
        Me.PanelMiddleScreen.Size = New System.Drawing.Size(1366, 637)
        Me.PanelMiddleScreen.TabIndex = 3
        '
        'PanelFuß
        '
        Me.PanelFuß.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelFuß.Controls.Add(Me.ListBox1)
        Me.PanelFuß.Controls.Add(Me.DateTimePicker1)
        Me.PanelFuß.Controls.Add(Me.Label5)
        Me.PanelFuß.Controls.Add(Me.Panel7)
        Me.PanelFuß.Controls.Add(Me.PictureBox6)
        Me.PanelFuß.Controls.Add(Me.Label4)
        Me.PanelFuß.Controls.Add(Me.Panel6)
        Me.PanelFuß.Controls.Add(Me.Label3)
        Me.PanelFuß.Controls.Add(Me.PictureBox5)
        Me.PanelFuß.Controls.Add(Me.PictureBox4)
        Me.PanelFuß.Controls.Add(Me.Label2)
        Me.PanelFuß.Controls.Add(Me.Panel5)
        Me.PanelFuß.Controls.Add(Me.ButtonCZCTE)
        Me.PanelFuß.Controls.Add(Me.Panel4)
        Me.PanelFuß.Controls.Add(Me.ButtonCZC)
        Me.PanelFuß.Controls.Add(Me.Panel3)
        Me.PanelFuß.Controls.Add(Me.Panel2)
        Me.PanelFuß.Controls.Add(Me.crediterlabel)
        Me.PanelFuß.Controls.Add(Me.PictureBox3)
        Me.PanelFuß.Controls.Add(Me.PictureBox2)
        Me.PanelFuß.Location = New System.Drawing.Point(0, 727)
        Me.PanelFuß.Name = "PanelFuß"
        Me.PanelFuß.Size = New System.Drawing.Size(1366, 100)
        Me.PanelFuß.TabIndex = 4
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"TECHNO WAVE", "TECHNO 1", "TECHNO 2", "SCHRANZ 1", "SCHRANZ 2", "TRANCE 1", "TRANCE 2", "DRUM & BASS Liquid", "MINIMAL TECHNO", "GAME SOUND 1", "GAME SOUND 2", "OLDSCHOOL"})
        Me.ListBox1.Location = New System.Drawing.Point(864, 15)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 17)
        Me.ListBox1.TabIndex = 37
        Me.ListBox1.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(1072, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 36
        Me.DateTimePicker1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.Location = New System.Drawing.Point(1274, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 31)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "00:00"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel7.Location = New System.Drawing.Point(1050, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(10, 35)
        Me.Panel7.TabIndex = 34
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.Play
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(1002, 11)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 24)
        Me.PictureBox6.TabIndex = 33
        Me.PictureBox6.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(801, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 36)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Radio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Core"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel6.Location = New System.Drawing.Point(785, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(10, 35)
        Me.Panel6.TabIndex = 31
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(633, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Offline Version! Latenz 0"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.lin
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(610, 5)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(169, 33)
        Me.PictureBox5.TabIndex = 29
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.strip1
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(582, 7)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(22, 31)
        Me.PictureBox4.TabIndex = 28
        Me.PictureBox4.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(526, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 36)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Online" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Daten"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel5.Location = New System.Drawing.Point(514, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 35)
        Me.Panel5.TabIndex = 26
        '
        'ButtonCZCTE
        '
        Me.ButtonCZCTE.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButtonCZCTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCZCTE.Location = New System.Drawing.Point(389, 5)
        Me.ButtonCZCTE.Name = "ButtonCZCTE"
        Me.ButtonCZCTE.Size = New System.Drawing.Size(120, 34)
        Me.ButtonCZCTE.TabIndex = 25
        Me.ButtonCZCTE.TabStop = False
        Me.ButtonCZCTE.Text = "Welretro Transfer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Welretro Events"
        Me.ButtonCZCTE.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel4.Location = New System.Drawing.Point(373, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 35)
        Me.Panel4.TabIndex = 24
        '
        'ButtonCZC
        '
        Me.ButtonCZC.BackgroundImage = My.Resources.Resources.Might
        Me.ButtonCZC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCZC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCZC.ForeColor = System.Drawing.Color.Lime
        Me.ButtonCZC.Location = New System.Drawing.Point(248, 5)
        Me.ButtonCZC.Name = "ButtonCZC"
        Me.ButtonCZC.Size = New System.Drawing.Size(120, 34)
        Me.ButtonCZC.TabIndex = 23
        Me.ButtonCZC.TabStop = False
        Me.ButtonCZC.Text = "Welretro Charger"
        Me.ButtonCZC.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel3.Location = New System.Drawing.Point(234, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(10, 35)
        Me.Panel3.TabIndex = 22
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1366, 3)
        Me.Panel2.TabIndex = 21
        '
        'crediterlabel
        '
        Me.crediterlabel.AutoSize = True
        Me.crediterlabel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.crediterlabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crediterlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crediterlabel.Location = New System.Drawing.Point(7, 8)
        Me.crediterlabel.MinimumSize = New System.Drawing.Size(180, 2)
        Me.crediterlabel.Name = "crediterlabel"
        Me.crediterlabel.Size = New System.Drawing.Size(180, 27)
        Me.crediterlabel.TabIndex = 2
        Me.crediterlabel.Text = "0"
        Me.crediterlabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.CZ1
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(193, 7)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox2.Location = New System.Drawing.Point(2, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(225, 35)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PanelGAMER
        '
        Me.PanelGAMER.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PanelGAMER.Location = New System.Drawing.Point(0, 0)
        Me.PanelGAMER.Name = "PanelGAMER"
        Me.PanelGAMER.Size = New System.Drawing.Size(68, 22)
        Me.PanelGAMER.TabIndex = 0
        Me.PanelGAMER.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(1366, 768)
        Me.Controls.Add(Me.PanelGAMER)
        Me.Controls.Add(Me.PanelFuß)
        Me.Controls.Add(Me.PanelMiddleScreen)
        Me.Controls.Add(Me.PanelFullScreen)
        Me.Controls.Add(Me.PanelMainMenu)
        Me.Controls.Add(Me.PanelHead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welretro Client 0.1.8"
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMainMenu.ResumeLayout(False)
        Me.PanelFuß.ResumeLayout(False)
        Me.PanelFuß.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelMainMenu As System.Windows.Forms.Panel
    Friend WithEvents ButtonFensterSchließen As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonFensterMinimieren As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents ButtonEMAIL As System.Windows.Forms.Button
    Friend WithEvents ButtonVIP As System.Windows.Forms.Button
    Friend WithEvents ButtonRang As System.Windows.Forms.Button
    Friend WithEvents ButtonZeit As System.Windows.Forms.Button
    Friend WithEvents ButtonLabor As System.Windows.Forms.Button
    Friend WithEvents ButtonCIV As System.Windows.Forms.Button
    Friend WithEvents ButtonShop As System.Windows.Forms.Button
    Friend WithEvents ButtonSpiele As System.Windows.Forms.Button
    Friend WithEvents ButtonForum As System.Windows.Forms.Button
    Friend WithEvents ButtonCydato As System.Windows.Forms.Button
    Friend WithEvents ButtonBank As System.Windows.Forms.Button
    Friend WithEvents ButtonNews As System.Windows.Forms.Button
    Friend WithEvents ButtonWeb As System.Windows.Forms.Button
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents ButtonUP As System.Windows.Forms.Button
    Friend WithEvents ButtonBBU As System.Windows.Forms.Button
    Friend WithEvents PanelFullScreen As System.Windows.Forms.Panel
    Friend WithEvents PanelMiddleScreen As System.Windows.Forms.Panel
    Friend WithEvents PanelFuß As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents crediterlabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCZCTE As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCZC As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PanelGAMER As System.Windows.Forms.Panel

End Class
