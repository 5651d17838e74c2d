<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shop
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.components = New System.ComponentModel.Container
        Me.PanelCZ = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Buttonczc015ticket4 = New System.Windows.Forms.Button
        Me.Buttonczc015ticket3 = New System.Windows.Forms.Button
        Me.Buttonczc015ticket2 = New System.Windows.Forms.Button
        Me.Buttonczc015ticket1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Labelcz015ticket = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonCZ = New System.Windows.Forms.Button
        Me.ButtonCIV = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button4 = New System.Windows.Forms.Button
        Me.ButtonEND = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.PanelCIV = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ButtonCIVMACHT30 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ButtonCIVMACHT50 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ButtonCIVMACHT60 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PanelEND = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.PanelCZ.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelCIV.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelEND.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelCZ
        '
        Me.PanelCZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelCZ.Controls.Add(Me.Panel10)
        Me.PanelCZ.Controls.Add(Me.Panel9)
        Me.PanelCZ.Controls.Add(Me.Panel5)
        Me.PanelCZ.Controls.Add(Me.Panel1)
        Me.PanelCZ.Location = New System.Drawing.Point(40, 60)
        Me.PanelCZ.Name = "PanelCZ"
        Me.PanelCZ.Size = New System.Drawing.Size(1279, 534)
        Me.PanelCZ.TabIndex = 0
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.Controls.Add(Me.Button15)
        Me.Panel10.Controls.Add(Me.PictureBox7)
        Me.Panel10.Location = New System.Drawing.Point(249, 21)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(197, 249)
        Me.Panel10.TabIndex = 3
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(13, 167)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(170, 68)
        Me.Button15.TabIndex = 1
        Me.Button15.TabStop = False
        Me.Button15.Text = "Kaufen für 150 CZ"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Controls.Add(Me.Button11)
        Me.Panel9.Controls.Add(Me.Button12)
        Me.Panel9.Controls.Add(Me.Button13)
        Me.Panel9.Controls.Add(Me.Button14)
        Me.Panel9.Controls.Add(Me.Label28)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Location = New System.Drawing.Point(249, 21)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(197, 249)
        Me.Panel9.TabIndex = 2
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(9, 215)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(178, 23)
        Me.Button11.TabIndex = 7
        Me.Button11.TabStop = False
        Me.Button11.Text = "100 Tickets für 250 CZ verkaufen"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(9, 187)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(178, 23)
        Me.Button12.TabIndex = 6
        Me.Button12.TabStop = False
        Me.Button12.Text = "1000 Tickets für 5000 CZ kaufen"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(9, 158)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(178, 23)
        Me.Button13.TabIndex = 5
        Me.Button13.TabStop = False
        Me.Button13.Text = "100 Tickets für 500 CZ kaufen"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(9, 129)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(178, 23)
        Me.Button14.TabIndex = 4
        Me.Button14.TabStop = False
        Me.Button14.Text = "10 Tickets für 50 CZ kaufen"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(33, 83)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 33)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "X"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(74, 83)
        Me.Label29.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 33)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(58, 54)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 20)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Vorhanden"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(11, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(178, 25)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "CZC0152 Tickets"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.Button8)
        Me.Panel5.Controls.Add(Me.Button9)
        Me.Panel5.Controls.Add(Me.Button10)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Location = New System.Drawing.Point(476, 21)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(197, 249)
        Me.Panel5.TabIndex = 1
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(9, 215)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(178, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.TabStop = False
        Me.Button5.Text = "100 Tickets für 1000 CZ verkaufen"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(9, 187)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(178, 23)
        Me.Button8.TabIndex = 6
        Me.Button8.TabStop = False
        Me.Button8.Text = "100 Tickets für 2000 CZ kaufen"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(9, 158)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(178, 23)
        Me.Button9.TabIndex = 5
        Me.Button9.TabStop = False
        Me.Button9.Text = "10 Tickets für 200 CZ kaufen"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(9, 129)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(178, 23)
        Me.Button10.TabIndex = 4
        Me.Button10.TabStop = False
        Me.Button10.Text = "1 Ticket für 20 CZ kaufen"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(33, 83)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 33)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "X"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(74, 83)
        Me.Label25.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 33)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "0"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(58, 54)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 20)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Vorhanden"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(173, 25)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "PVPM2DSM2 Ti."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.Buttonczc015ticket4)
        Me.Panel1.Controls.Add(Me.Buttonczc015ticket3)
        Me.Panel1.Controls.Add(Me.Buttonczc015ticket2)
        Me.Panel1.Controls.Add(Me.Buttonczc015ticket1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Labelcz015ticket)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(23, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(197, 249)
        Me.Panel1.TabIndex = 0
        '
        'Buttonczc015ticket4
        '
        Me.Buttonczc015ticket4.Location = New System.Drawing.Point(9, 215)
        Me.Buttonczc015ticket4.Name = "Buttonczc015ticket4"
        Me.Buttonczc015ticket4.Size = New System.Drawing.Size(178, 23)
        Me.Buttonczc015ticket4.TabIndex = 7
        Me.Buttonczc015ticket4.TabStop = False
        Me.Buttonczc015ticket4.Text = "100 Tickets für 10 CZ verkaufen"
        Me.Buttonczc015ticket4.UseVisualStyleBackColor = True
        '
        'Buttonczc015ticket3
        '
        Me.Buttonczc015ticket3.Location = New System.Drawing.Point(9, 187)
        Me.Buttonczc015ticket3.Name = "Buttonczc015ticket3"
        Me.Buttonczc015ticket3.Size = New System.Drawing.Size(178, 23)
        Me.Buttonczc015ticket3.TabIndex = 6
        Me.Buttonczc015ticket3.TabStop = False
        Me.Buttonczc015ticket3.Text = "500 Tickets für 100 CZ kaufen"
        Me.Buttonczc015ticket3.UseVisualStyleBackColor = True
        '
        'Buttonczc015ticket2
        '
        Me.Buttonczc015ticket2.Location = New System.Drawing.Point(9, 158)
        Me.Buttonczc015ticket2.Name = "Buttonczc015ticket2"
        Me.Buttonczc015ticket2.Size = New System.Drawing.Size(178, 23)
        Me.Buttonczc015ticket2.TabIndex = 5
        Me.Buttonczc015ticket2.TabStop = False
        Me.Buttonczc015ticket2.Text = "150 Tickets für 50 CZ kaufen"
        Me.Buttonczc015ticket2.UseVisualStyleBackColor = True
        '
        'Buttonczc015ticket1
        '
        Me.Buttonczc015ticket1.Location = New System.Drawing.Point(9, 129)
        Me.Buttonczc015ticket1.Name = "Buttonczc015ticket1"
        Me.Buttonczc015ticket1.Size = New System.Drawing.Size(178, 23)
        Me.Buttonczc015ticket1.TabIndex = 4
        Me.Buttonczc015ticket1.TabStop = False
        Me.Buttonczc015ticket1.Text = "20 Tickets für 10 CZ kaufen"
        Me.Buttonczc015ticket1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 33)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "X"
        '
        'Labelcz015ticket
        '
        Me.Labelcz015ticket.AutoSize = True
        Me.Labelcz015ticket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labelcz015ticket.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelcz015ticket.Location = New System.Drawing.Point(74, 83)
        Me.Labelcz015ticket.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Labelcz015ticket.Name = "Labelcz015ticket"
        Me.Labelcz015ticket.Size = New System.Drawing.Size(90, 33)
        Me.Labelcz015ticket.TabIndex = 2
        Me.Labelcz015ticket.Text = "0"
        Me.Labelcz015ticket.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(58, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Vorhanden"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(166, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CZC015 Tickets"
        '
        'ButtonCZ
        '
        Me.ButtonCZ.Enabled = False
        Me.ButtonCZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCZ.Location = New System.Drawing.Point(52, 29)
        Me.ButtonCZ.Name = "ButtonCZ"
        Me.ButtonCZ.Size = New System.Drawing.Size(75, 37)
        Me.ButtonCZ.TabIndex = 1
        Me.ButtonCZ.TabStop = False
        Me.ButtonCZ.Text = "CZ"
        Me.ButtonCZ.UseVisualStyleBackColor = True
        '
        'ButtonCIV
        '
        Me.ButtonCIV.Enabled = False
        Me.ButtonCIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCIV.Location = New System.Drawing.Point(145, 29)
        Me.ButtonCIV.Name = "ButtonCIV"
        Me.ButtonCIV.Size = New System.Drawing.Size(75, 37)
        Me.ButtonCIV.TabIndex = 2
        Me.ButtonCIV.TabStop = False
        Me.ButtonCIV.Text = "CIV"
        Me.ButtonCIV.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(656, 14)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 21
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(239, 29)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 37)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "MACHT"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ButtonEND
        '
        Me.ButtonEND.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEND.Location = New System.Drawing.Point(333, 29)
        Me.ButtonEND.Name = "ButtonEND"
        Me.ButtonEND.Size = New System.Drawing.Size(75, 37)
        Me.ButtonEND.TabIndex = 5
        Me.ButtonEND.TabStop = False
        Me.ButtonEND.Text = "END"
        Me.ButtonEND.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(428, 29)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 37)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "VIP"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PanelCIV
        '
        Me.PanelCIV.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelCIV.Controls.Add(Me.Panel14)
        Me.PanelCIV.Controls.Add(Me.Panel11)
        Me.PanelCIV.Controls.Add(Me.Panel12)
        Me.PanelCIV.Controls.Add(Me.Panel13)
        Me.PanelCIV.Controls.Add(Me.Label16)
        Me.PanelCIV.Controls.Add(Me.Label17)
        Me.PanelCIV.Controls.Add(Me.PictureBox1)
        Me.PanelCIV.Controls.Add(Me.Label18)
        Me.PanelCIV.Controls.Add(Me.Panel4)
        Me.PanelCIV.Controls.Add(Me.Panel2)
        Me.PanelCIV.Controls.Add(Me.Panel3)
        Me.PanelCIV.Location = New System.Drawing.Point(20, 72)
        Me.PanelCIV.Name = "PanelCIV"
        Me.PanelCIV.Size = New System.Drawing.Size(1279, 534)
        Me.PanelCIV.TabIndex = 1
        Me.PanelCIV.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.HotPink
        Me.Label16.Location = New System.Drawing.Point(248, 13)
        Me.Label16.MinimumSize = New System.Drawing.Size(300, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(300, 39)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "0"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(211, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 37)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "x"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(46, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 37)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Macht"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.ButtonCIVMACHT30)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Location = New System.Drawing.Point(477, 66)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(197, 181)
        Me.Panel4.TabIndex = 5
        '
        'ButtonCIVMACHT30
        '
        Me.ButtonCIVMACHT30.Location = New System.Drawing.Point(9, 129)
        Me.ButtonCIVMACHT30.Name = "ButtonCIVMACHT30"
        Me.ButtonCIVMACHT30.Size = New System.Drawing.Size(178, 40)
        Me.ButtonCIVMACHT30.TabIndex = 4
        Me.ButtonCIVMACHT30.TabStop = False
        Me.ButtonCIVMACHT30.Text = "25 Macht für 30 CZ kaufen"
        Me.ButtonCIVMACHT30.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(33, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 33)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "X"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(74, 83)
        Me.Label13.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 33)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "0"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(58, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 20)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Verfügbar"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(35, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 25)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "MACHT 30%"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.ButtonCIVMACHT50)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Location = New System.Drawing.Point(255, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(197, 181)
        Me.Panel2.TabIndex = 1
        '
        'ButtonCIVMACHT50
        '
        Me.ButtonCIVMACHT50.Location = New System.Drawing.Point(9, 129)
        Me.ButtonCIVMACHT50.Name = "ButtonCIVMACHT50"
        Me.ButtonCIVMACHT50.Size = New System.Drawing.Size(178, 40)
        Me.ButtonCIVMACHT50.TabIndex = 4
        Me.ButtonCIVMACHT50.TabStop = False
        Me.ButtonCIVMACHT50.Text = "25 Macht für 50 CZ kaufen"
        Me.ButtonCIVMACHT50.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(33, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 33)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "X"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(74, 83)
        Me.Label9.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 33)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(58, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 20)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Verfügbar"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(35, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 25)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "MACHT 50%"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.ButtonCIVMACHT60)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(32, 66)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(197, 181)
        Me.Panel3.TabIndex = 0
        '
        'ButtonCIVMACHT60
        '
        Me.ButtonCIVMACHT60.Location = New System.Drawing.Point(9, 129)
        Me.ButtonCIVMACHT60.Name = "ButtonCIVMACHT60"
        Me.ButtonCIVMACHT60.Size = New System.Drawing.Size(178, 40)
        Me.ButtonCIVMACHT60.TabIndex = 4
        Me.ButtonCIVMACHT60.TabStop = False
        Me.ButtonCIVMACHT60.Text = "25 Macht für 60 CZ kaufen"
        Me.ButtonCIVMACHT60.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 33)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "X"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(74, 83)
        Me.Label5.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 33)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(58, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Verfügbar"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 25)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "MACHT 60%"
        '
        'PanelEND
        '
        Me.PanelEND.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelEND.Controls.Add(Me.Panel7)
        Me.PanelEND.Controls.Add(Me.Panel6)
        Me.PanelEND.Controls.Add(Me.PictureBox3)
        Me.PanelEND.Controls.Add(Me.Label36)
        Me.PanelEND.Controls.Add(Me.Label35)
        Me.PanelEND.Controls.Add(Me.Label34)
        Me.PanelEND.Controls.Add(Me.Label19)
        Me.PanelEND.Controls.Add(Me.Label20)
        Me.PanelEND.Controls.Add(Me.PictureBox2)
        Me.PanelEND.Controls.Add(Me.Label21)
        Me.PanelEND.Controls.Add(Me.Panel8)
        Me.PanelEND.Location = New System.Drawing.Point(3, 94)
        Me.PanelEND.Name = "PanelEND"
        Me.PanelEND.Size = New System.Drawing.Size(1279, 534)
        Me.PanelEND.TabIndex = 7
        Me.PanelEND.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.Controls.Add(Me.PictureBox6)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Location = New System.Drawing.Point(465, 121)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(197, 181)
        Me.Panel7.TabIndex = 17
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(9, 129)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(178, 40)
        Me.Button2.TabIndex = 4
        Me.Button2.TabStop = False
        Me.Button2.Text = "10 EURYP für 930 END"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(41, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(115, 25)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "10 EURYP"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Controls.Add(Me.PictureBox5)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Location = New System.Drawing.Point(249, 122)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(197, 181)
        Me.Panel6.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(9, 129)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(178, 40)
        Me.Button1.TabIndex = 4
        Me.Button1.TabStop = False
        Me.Button1.Text = "5 EURYP für 480 END"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(45, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(103, 25)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "5 EURYP"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Khaki
        Me.Label36.Location = New System.Drawing.Point(249, 66)
        Me.Label36.MinimumSize = New System.Drawing.Size(300, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(300, 39)
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "0"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(209, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 37)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "x"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(66, 69)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(108, 31)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "EURYP"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(258, 15)
        Me.Label19.MinimumSize = New System.Drawing.Size(300, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(300, 39)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(221, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 37)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "x"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(56, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 37)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "END"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.Controls.Add(Me.PictureBox4)
        Me.Panel8.Controls.Add(Me.Button7)
        Me.Panel8.Controls.Add(Me.Label33)
        Me.Panel8.Location = New System.Drawing.Point(32, 122)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(197, 181)
        Me.Panel8.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(9, 129)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(178, 40)
        Me.Button7.TabIndex = 4
        Me.Button7.TabStop = False
        Me.Button7.Text = "1 EURYP für 100 END"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(45, 13)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(103, 25)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "1 EURYP"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = Global.ZenviZo._1._8._1.My.Resources.Resources.CZC0152
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(13, 13)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(170, 139)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.ZenviZo._1._8._1.My.Resources.Resources.Might
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(165, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 37)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = Global.ZenviZo._1._8._1.My.Resources.Resources.gs1
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(81, 61)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(34, 41)
        Me.PictureBox6.TabIndex = 16
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = Global.ZenviZo._1._8._1.My.Resources.Resources.gs1
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(81, 61)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(34, 41)
        Me.PictureBox5.TabIndex = 16
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = Global.ZenviZo._1._8._1.My.Resources.Resources.gs1
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(174, 64)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(34, 41)
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.ZenviZo._1._8._1.My.Resources.Resources.Unendlich
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(147, 15)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(68, 37)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = Global.ZenviZo._1._8._1.My.Resources.Resources.gs1
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(81, 61)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(34, 41)
        Me.PictureBox4.TabIndex = 16
        Me.PictureBox4.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(277, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 37)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "x"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(263, 37)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "CZC0152 Tickets"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Silver
        Me.Panel11.Controls.Add(Me.Label46)
        Me.Panel11.Controls.Add(Me.Button16)
        Me.Panel11.Controls.Add(Me.Label39)
        Me.Panel11.Controls.Add(Me.Label40)
        Me.Panel11.Controls.Add(Me.Label41)
        Me.Panel11.Location = New System.Drawing.Point(477, 331)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(197, 181)
        Me.Panel11.TabIndex = 12
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(9, 129)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(178, 40)
        Me.Button16.TabIndex = 4
        Me.Button16.TabStop = False
        Me.Button16.Text = "1000 Tickets für 2000 CZ"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(33, 83)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 33)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "X"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(74, 83)
        Me.Label40.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 33)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "1"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(58, 54)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 20)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Verfügbar"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.Controls.Add(Me.Label42)
        Me.Panel12.Controls.Add(Me.Button17)
        Me.Panel12.Controls.Add(Me.Label43)
        Me.Panel12.Controls.Add(Me.Label44)
        Me.Panel12.Controls.Add(Me.Label45)
        Me.Panel12.Location = New System.Drawing.Point(255, 331)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(197, 181)
        Me.Panel12.TabIndex = 11
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(9, 129)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(178, 40)
        Me.Button17.TabIndex = 4
        Me.Button17.TabStop = False
        Me.Button17.Text = "1000 Tickets für 2500 CZ"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(33, 83)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 33)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "X"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(74, 83)
        Me.Label44.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(90, 33)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "1"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(58, 54)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 20)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Verfügbar"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Controls.Add(Me.Button18)
        Me.Panel13.Controls.Add(Me.Label47)
        Me.Panel13.Controls.Add(Me.Label48)
        Me.Panel13.Controls.Add(Me.Label49)
        Me.Panel13.Controls.Add(Me.Label50)
        Me.Panel13.Location = New System.Drawing.Point(32, 331)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(197, 181)
        Me.Panel13.TabIndex = 10
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(9, 129)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(178, 40)
        Me.Button18.TabIndex = 4
        Me.Button18.TabStop = False
        Me.Button18.Text = "1000 Tickets für 3500 CZ"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(33, 83)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(35, 33)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "X"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(74, 83)
        Me.Label48.MinimumSize = New System.Drawing.Size(90, 2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(90, 33)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "4"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(58, 54)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 20)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Verfügbar"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(22, 13)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(155, 25)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "CZC0152 Tick."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(308, 8)
        Me.Label32.MinimumSize = New System.Drawing.Size(128, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 37)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "0"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gray
        Me.Panel14.Controls.Add(Me.Label32)
        Me.Panel14.Controls.Add(Me.Label37)
        Me.Panel14.Controls.Add(Me.Label38)
        Me.Panel14.Location = New System.Drawing.Point(32, 267)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(450, 50)
        Me.Panel14.TabIndex = 17
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(22, 13)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(155, 25)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "CZC0152 Tick."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(23, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(155, 25)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "CZC0152 Tick."
        '
        'shop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.PanelCIV)
        Me.Controls.Add(Me.PanelCZ)
        Me.Controls.Add(Me.PanelEND)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ButtonEND)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ButtonCIV)
        Me.Controls.Add(Me.ButtonCZ)
        Me.Name = "shop"
        Me.Size = New System.Drawing.Size(1366, 637)
        Me.PanelCZ.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelCIV.ResumeLayout(False)
        Me.PanelCIV.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.PanelEND.ResumeLayout(False)
        Me.PanelEND.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelCZ As System.Windows.Forms.Panel
    Friend WithEvents ButtonCZ As System.Windows.Forms.Button
    Friend WithEvents ButtonCIV As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Labelcz015ticket As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Buttonczc015ticket1 As System.Windows.Forms.Button
    Friend WithEvents Buttonczc015ticket4 As System.Windows.Forms.Button
    Friend WithEvents Buttonczc015ticket3 As System.Windows.Forms.Button
    Friend WithEvents Buttonczc015ticket2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ButtonEND As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PanelCIV As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCIVMACHT60 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCIVMACHT30 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCIVMACHT50 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PanelEND As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label

End Class
