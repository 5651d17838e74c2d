<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Map1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.goldlabel = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lebenpicbox = New System.Windows.Forms.PictureBox()
        Me.angriffelabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Button36 = New System.Windows.Forms.Button()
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
        CType(Me.lebenpicbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(1336, -9)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'lebenpicbox
        '
        Me.lebenpicbox.BackColor = System.Drawing.Color.Lime
        Me.lebenpicbox.Location = New System.Drawing.Point(100, 650)
        Me.lebenpicbox.Name = "lebenpicbox"
        Me.lebenpicbox.Size = New System.Drawing.Size(240, 28)
        Me.lebenpicbox.TabIndex = 1
        Me.lebenpicbox.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(100, 690)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "LEBEN 60/60"
        '
        'goldlabel
        '
        Me.goldlabel.AutoSize = True
        Me.goldlabel.BackColor = System.Drawing.Color.Transparent
        Me.goldlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.goldlabel.ForeColor = System.Drawing.Color.Gold
        Me.goldlabel.Location = New System.Drawing.Point(420, 660)
        Me.goldlabel.Name = "goldlabel"
        Me.goldlabel.TabIndex = 3
        Me.goldlabel.Text = "0"
        '
        'angriffelabel
        '
        Me.angriffelabel.AutoSize = True
        Me.angriffelabel.BackColor = System.Drawing.Color.Transparent
        Me.angriffelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.angriffelabel.Location = New System.Drawing.Point(640, 660)
        Me.angriffelabel.Name = "angriffelabel"
        Me.angriffelabel.TabIndex = 4
        Me.angriffelabel.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(900, 660)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "SCORE 0"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Gold
        Me.Label51.Location = New System.Drawing.Point(150, 153)
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 6
        Me.Label51.Text = "Gold +10"
        Me.Label51.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(144, 179)
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 7
        Me.Label52.Text = "16/16 Ang. 8"
        '
        'Button30
        '
        Me.Button30.BackgroundImage = My.Resources.Resources.mon
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.Location = New System.Drawing.Point(150, 110)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(65, 65)
        Me.Button30.TabIndex = 8
        Me.Button30.TabStop = False
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Gold
        Me.Label53.Location = New System.Drawing.Point(430, 123)
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 9
        Me.Label53.Text = "Gold +10"
        Me.Label53.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(424, 149)
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "14/14 Ang. 6"
        '
        'Button31
        '
        Me.Button31.BackgroundImage = My.Resources.Resources.mon
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.Location = New System.Drawing.Point(430, 80)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(65, 65)
        Me.Button31.TabIndex = 11
        Me.Button31.TabStop = False
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gold
        Me.Label16.Location = New System.Drawing.Point(720, 173)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Gold +10"
        Me.Label16.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(714, 199)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "11/11 Ang. 11"
        '
        'Button14
        '
        Me.Button14.BackgroundImage = My.Resources.Resources.mon
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Location = New System.Drawing.Point(720, 130)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(65, 65)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gold
        Me.Label21.Location = New System.Drawing.Point(990, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Gold +10"
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(984, 159)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "12/12 Ang. 9"
        '
        'Button15
        '
        Me.Button15.BackgroundImage = My.Resources.Resources.mon
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Location = New System.Drawing.Point(990, 90)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(65, 65)
        Me.Button15.TabIndex = 17
        Me.Button15.TabStop = False
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gold
        Me.Label33.Location = New System.Drawing.Point(1180, 253)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Gold +10"
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(1174, 279)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 19
        Me.Label34.Text = "12/12 Ang. 11"
        '
        'Button21
        '
        Me.Button21.BackgroundImage = My.Resources.Resources.mon
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Location = New System.Drawing.Point(1180, 210)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(65, 65)
        Me.Button21.TabIndex = 20
        Me.Button21.TabStop = False
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gold
        Me.Label31.Location = New System.Drawing.Point(120, 363)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Gold +10"
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(114, 389)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "12/12 Ang. 10"
        '
        'Button20
        '
        Me.Button20.BackgroundImage = My.Resources.Resources.mon
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.Location = New System.Drawing.Point(120, 320)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(65, 65)
        Me.Button20.TabIndex = 23
        Me.Button20.TabStop = False
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Gold
        Me.Label43.Location = New System.Drawing.Point(620, 378)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 24
        Me.Label43.Text = "Gold +10"
        Me.Label43.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(614, 404)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 25
        Me.Label44.Text = "46/46 Ang. 16"
        '
        'Button26
        '
        Me.Button26.BackgroundImage = My.Resources.Resources.mon
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.Location = New System.Drawing.Point(620, 290)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(110, 110)
        Me.Button26.TabIndex = 26
        Me.Button26.TabStop = False
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Gold
        Me.Label55.Location = New System.Drawing.Point(390, 413)
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 27
        Me.Label55.Text = "Gold +10"
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(384, 439)
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 28
        Me.Label56.Text = "10/10 Ang. 9"
        '
        'Button32
        '
        Me.Button32.BackgroundImage = My.Resources.Resources.mon
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.Location = New System.Drawing.Point(390, 370)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(65, 65)
        Me.Button32.TabIndex = 29
        Me.Button32.TabStop = False
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Gold
        Me.Label57.Location = New System.Drawing.Point(930, 393)
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 30
        Me.Label57.Text = "Gold +10"
        Me.Label57.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(924, 419)
        Me.Label58.Name = "Label58"
        Me.Label58.TabIndex = 31
        Me.Label58.Text = "9/9 Ang. 9"
        '
        'Button33
        '
        Me.Button33.BackgroundImage = My.Resources.Resources.mon
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.Location = New System.Drawing.Point(930, 350)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(65, 65)
        Me.Button33.TabIndex = 32
        Me.Button33.TabStop = False
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Gold
        Me.Label59.Location = New System.Drawing.Point(230, 543)
        Me.Label59.Name = "Label59"
        Me.Label59.TabIndex = 33
        Me.Label59.Text = "Gold +10"
        Me.Label59.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(224, 569)
        Me.Label60.Name = "Label60"
        Me.Label60.TabIndex = 34
        Me.Label60.Text = "12/12 Ang. 8"
        '
        'Button34
        '
        Me.Button34.BackgroundImage = My.Resources.Resources.mon
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.Location = New System.Drawing.Point(230, 500)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(65, 65)
        Me.Button34.TabIndex = 35
        Me.Button34.TabStop = False
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Gold
        Me.Label61.Location = New System.Drawing.Point(760, 543)
        Me.Label61.Name = "Label61"
        Me.Label61.TabIndex = 36
        Me.Label61.Text = "Gold +10"
        Me.Label61.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(754, 569)
        Me.Label62.Name = "Label62"
        Me.Label62.TabIndex = 37
        Me.Label62.Text = "9/9 Ang. 10"
        '
        'Button35
        '
        Me.Button35.BackgroundImage = My.Resources.Resources.mon
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.Location = New System.Drawing.Point(760, 500)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(65, 65)
        Me.Button35.TabIndex = 38
        Me.Button35.TabStop = False
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Gold
        Me.Label63.Location = New System.Drawing.Point(1110, 523)
        Me.Label63.Name = "Label63"
        Me.Label63.TabIndex = 39
        Me.Label63.Text = "Gold +10"
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(1104, 549)
        Me.Label64.Name = "Label64"
        Me.Label64.TabIndex = 40
        Me.Label64.Text = "11/11 Ang. 7"
        '
        'Button36
        '
        Me.Button36.BackgroundImage = My.Resources.Resources.mon
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.Location = New System.Drawing.Point(1110, 480)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(65, 65)
        Me.Button36.TabIndex = 41
        Me.Button36.TabStop = False
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Timer13
        '
        Me.Timer13.Interval = 42
        '
        'Timer14
        '
        Me.Timer14.Interval = 42
        '
        'Timer15
        '
        Me.Timer15.Interval = 42
        '
        'Timer16
        '
        Me.Timer16.Interval = 42
        '
        'Timer17
        '
        Me.Timer17.Interval = 42
        '
        'Timer18
        '
        Me.Timer18.Interval = 42
        '
        'Timer19
        '
        Me.Timer19.Interval = 42
        '
        'Timer20
        '
        Me.Timer20.Interval = 42
        '
        'Timer21
        '
        Me.Timer21.Interval = 42
        '
        'Timer22
        '
        Me.Timer22.Interval = 42
        '
        'Timer23
        '
        Me.Timer23.Interval = 42
        '
        'Timer24
        '
        Me.Timer24.Interval = 42
        '
        'Map1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImage = My.Resources.Resources.uf1
        Me.ClientSize = New System.Drawing.Size(1366, 768)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.angriffelabel)
        Me.Controls.Add(Me.goldlabel)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lebenpicbox)
        Me.Controls.Add(Me.Button9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Map1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Probogrounds"
        CType(Me.lebenpicbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
