<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OPZXCKS0021
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button6x3 = New System.Windows.Forms.Button()
        Me.Button6x2 = New System.Windows.Forms.Button()
        Me.Button6x1 = New System.Windows.Forms.Button()
        Me.Button5x3 = New System.Windows.Forms.Button()
        Me.Button5x2 = New System.Windows.Forms.Button()
        Me.Button5x1 = New System.Windows.Forms.Button()
        Me.Button4x3 = New System.Windows.Forms.Button()
        Me.Button4x2 = New System.Windows.Forms.Button()
        Me.Button4x1 = New System.Windows.Forms.Button()
        Me.Button3x3 = New System.Windows.Forms.Button()
        Me.Button3x2 = New System.Windows.Forms.Button()
        Me.Button3x1 = New System.Windows.Forms.Button()
        Me.Button2x3 = New System.Windows.Forms.Button()
        Me.Button2x2 = New System.Windows.Forms.Button()
        Me.Button2x1 = New System.Windows.Forms.Button()
        Me.Button1x3 = New System.Windows.Forms.Button()
        Me.Button1x2 = New System.Windows.Forms.Button()
        Me.Button1x1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.SeaGreen
        Me.Label1.Font = New System.Drawing.Font("Modern No. 20", 47.99999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(199, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(919, 65)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Operation ZEX-COM Kulti Score"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(923, 645)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 81)
        Me.Button1.TabIndex = 1
        Me.Button1.TabStop = False
        Me.Button1.Text = "GEWINN Nehmen und zurück zum Client"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(637, 645)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(186, 81)
        Me.Button2.TabIndex = 2
        Me.Button2.TabStop = False
        Me.Button2.Text = "GEWINN Nehmen und nochmal Spielen 8 x CZC0152 Tickets"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(82, 191)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 411)
        Me.Panel1.TabIndex = 5
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gray
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Location = New System.Drawing.Point(15, 219)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(169, 171)
        Me.Panel5.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.HotPink
        Me.Label7.Location = New System.Drawing.Point(85, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 39)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.HotPink
        Me.Label8.Location = New System.Drawing.Point(36, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 39)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "X"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(15, 98)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(169, 102)
        Me.Panel4.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(82, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 39)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 39)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "MULTIPLIKATOR"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Location = New System.Drawing.Point(15, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(169, 67)
        Me.Panel3.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 16)
        Me.Label2.MinimumSize = New System.Drawing.Size(79, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 33)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "100"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Controls.Add(Me.Button6x3)
        Me.Panel2.Controls.Add(Me.Button6x2)
        Me.Panel2.Controls.Add(Me.Button6x1)
        Me.Panel2.Controls.Add(Me.Button5x3)
        Me.Panel2.Controls.Add(Me.Button5x2)
        Me.Panel2.Controls.Add(Me.Button5x1)
        Me.Panel2.Controls.Add(Me.Button4x3)
        Me.Panel2.Controls.Add(Me.Button4x2)
        Me.Panel2.Controls.Add(Me.Button4x1)
        Me.Panel2.Controls.Add(Me.Button3x3)
        Me.Panel2.Controls.Add(Me.Button3x2)
        Me.Panel2.Controls.Add(Me.Button3x1)
        Me.Panel2.Controls.Add(Me.Button2x3)
        Me.Panel2.Controls.Add(Me.Button2x2)
        Me.Panel2.Controls.Add(Me.Button2x1)
        Me.Panel2.Controls.Add(Me.Button1x3)
        Me.Panel2.Controls.Add(Me.Button1x2)
        Me.Panel2.Controls.Add(Me.Button1x1)
        Me.Panel2.Location = New System.Drawing.Point(430, 191)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(808, 411)
        Me.Panel2.TabIndex = 6
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(296, 551)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(92, 703)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(376, 42)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "CZC01512 Tickets x"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(467, 703)
        Me.Label9.MinimumSize = New System.Drawing.Size(126, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 42)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.HotPink
        Me.Label12.Location = New System.Drawing.Point(219, 11)
        Me.Label12.MinimumSize = New System.Drawing.Size(300, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 39)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(182, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 37)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "x"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(17, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 37)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Macht"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Location = New System.Drawing.Point(69, 623)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(536, 62)
        Me.Panel6.TabIndex = 14
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Might
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(136, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(40, 37)
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
        '
        'Button6x3
        '
        Me.Button6x3.BackgroundImage = My.Resources.Resources.bop20
        Me.Button6x3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6x3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6x3.Location = New System.Drawing.Point(669, 271)
        Me.Button6x3.Name = "Button6x3"
        Me.Button6x3.Size = New System.Drawing.Size(104, 105)
        Me.Button6x3.TabIndex = 17
        Me.Button6x3.TabStop = False
        Me.Button6x3.UseVisualStyleBackColor = True
        '
        'Button6x2
        '
        Me.Button6x2.BackgroundImage = My.Resources.Resources.exo100
        Me.Button6x2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6x2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6x2.Location = New System.Drawing.Point(669, 149)
        Me.Button6x2.Name = "Button6x2"
        Me.Button6x2.Size = New System.Drawing.Size(104, 105)
        Me.Button6x2.TabIndex = 16
        Me.Button6x2.TabStop = False
        Me.Button6x2.UseVisualStyleBackColor = True
        '
        'Button6x1
        '
        Me.Button6x1.BackgroundImage = My.Resources.Resources.pok20
        Me.Button6x1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6x1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6x1.Location = New System.Drawing.Point(669, 28)
        Me.Button6x1.Name = "Button6x1"
        Me.Button6x1.Size = New System.Drawing.Size(104, 105)
        Me.Button6x1.TabIndex = 15
        Me.Button6x1.TabStop = False
        Me.Button6x1.UseVisualStyleBackColor = True
        '
        'Button5x3
        '
        Me.Button5x3.BackgroundImage = My.Resources.Resources.bop20
        Me.Button5x3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5x3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5x3.Location = New System.Drawing.Point(542, 271)
        Me.Button5x3.Name = "Button5x3"
        Me.Button5x3.Size = New System.Drawing.Size(104, 105)
        Me.Button5x3.TabIndex = 14
        Me.Button5x3.TabStop = False
        Me.Button5x3.UseVisualStyleBackColor = True
        '
        'Button5x2
        '
        Me.Button5x2.BackgroundImage = My.Resources.Resources.borg100
        Me.Button5x2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5x2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5x2.Location = New System.Drawing.Point(542, 149)
        Me.Button5x2.Name = "Button5x2"
        Me.Button5x2.Size = New System.Drawing.Size(104, 105)
        Me.Button5x2.TabIndex = 13
        Me.Button5x2.TabStop = False
        Me.Button5x2.UseVisualStyleBackColor = True
        '
        'Button5x1
        '
        Me.Button5x1.BackgroundImage = My.Resources.Resources.mox50
        Me.Button5x1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5x1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5x1.Location = New System.Drawing.Point(542, 28)
        Me.Button5x1.Name = "Button5x1"
        Me.Button5x1.Size = New System.Drawing.Size(104, 105)
        Me.Button5x1.TabIndex = 12
        Me.Button5x1.TabStop = False
        Me.Button5x1.UseVisualStyleBackColor = True
        '
        'Button4x3
        '
        Me.Button4x3.BackgroundImage = My.Resources.Resources.bop20
        Me.Button4x3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4x3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4x3.Location = New System.Drawing.Point(415, 271)
        Me.Button4x3.Name = "Button4x3"
        Me.Button4x3.Size = New System.Drawing.Size(104, 105)
        Me.Button4x3.TabIndex = 11
        Me.Button4x3.TabStop = False
        Me.Button4x3.UseVisualStyleBackColor = True
        '
        'Button4x2
        '
        Me.Button4x2.BackgroundImage = My.Resources.Resources.rob80
        Me.Button4x2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4x2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4x2.Location = New System.Drawing.Point(415, 149)
        Me.Button4x2.Name = "Button4x2"
        Me.Button4x2.Size = New System.Drawing.Size(104, 105)
        Me.Button4x2.TabIndex = 10
        Me.Button4x2.TabStop = False
        Me.Button4x2.UseVisualStyleBackColor = True
        '
        'Button4x1
        '
        Me.Button4x1.BackgroundImage = My.Resources.Resources.mouse20
        Me.Button4x1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4x1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4x1.Location = New System.Drawing.Point(415, 28)
        Me.Button4x1.Name = "Button4x1"
        Me.Button4x1.Size = New System.Drawing.Size(104, 105)
        Me.Button4x1.TabIndex = 9
        Me.Button4x1.TabStop = False
        Me.Button4x1.UseVisualStyleBackColor = True
        '
        'Button3x3
        '
        Me.Button3x3.BackgroundImage = My.Resources.Resources.bop20
        Me.Button3x3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3x3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3x3.Location = New System.Drawing.Point(288, 271)
        Me.Button3x3.Name = "Button3x3"
        Me.Button3x3.Size = New System.Drawing.Size(104, 105)
        Me.Button3x3.TabIndex = 8
        Me.Button3x3.TabStop = False
        Me.Button3x3.UseVisualStyleBackColor = True
        '
        'Button3x2
        '
        Me.Button3x2.BackgroundImage = My.Resources.Resources.brug80
        Me.Button3x2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3x2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3x2.Location = New System.Drawing.Point(288, 149)
        Me.Button3x2.Name = "Button3x2"
        Me.Button3x2.Size = New System.Drawing.Size(104, 105)
        Me.Button3x2.TabIndex = 7
        Me.Button3x2.TabStop = False
        Me.Button3x2.UseVisualStyleBackColor = True
        '
        'Button3x1
        '
        Me.Button3x1.BackgroundImage = My.Resources.Resources.clusti20
        Me.Button3x1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3x1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3x1.Location = New System.Drawing.Point(288, 28)
        Me.Button3x1.Name = "Button3x1"
        Me.Button3x1.Size = New System.Drawing.Size(104, 105)
        Me.Button3x1.TabIndex = 6
        Me.Button3x1.TabStop = False
        Me.Button3x1.UseVisualStyleBackColor = True
        '
        'Button2x3
        '
        Me.Button2x3.BackgroundImage = My.Resources.Resources.bop20
        Me.Button2x3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2x3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2x3.Location = New System.Drawing.Point(162, 271)
        Me.Button2x3.Name = "Button2x3"
        Me.Button2x3.Size = New System.Drawing.Size(104, 105)
        Me.Button2x3.TabIndex = 5
        Me.Button2x3.TabStop = False
        Me.Button2x3.UseVisualStyleBackColor = True
        '
        'Button2x2
        '
        Me.Button2x2.BackgroundImage = My.Resources.Resources.sub50
        Me.Button2x2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2x2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2x2.Location = New System.Drawing.Point(162, 149)
        Me.Button2x2.Name = "Button2x2"
        Me.Button2x2.Size = New System.Drawing.Size(104, 105)
        Me.Button2x2.TabIndex = 4
        Me.Button2x2.TabStop = False
        Me.Button2x2.UseVisualStyleBackColor = True
        '
        'Button2x1
        '
        Me.Button2x1.BackgroundImage = My.Resources.Resources.flutch20
        Me.Button2x1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2x1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2x1.Location = New System.Drawing.Point(162, 28)
        Me.Button2x1.Name = "Button2x1"
        Me.Button2x1.Size = New System.Drawing.Size(104, 105)
        Me.Button2x1.TabIndex = 3
        Me.Button2x1.TabStop = False
        Me.Button2x1.UseVisualStyleBackColor = True
        '
        'Button1x3
        '
        Me.Button1x3.BackgroundImage = My.Resources.Resources.bop20
        Me.Button1x3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1x3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1x3.Location = New System.Drawing.Point(35, 271)
        Me.Button1x3.Name = "Button1x3"
        Me.Button1x3.Size = New System.Drawing.Size(104, 105)
        Me.Button1x3.TabIndex = 2
        Me.Button1x3.TabStop = False
        Me.Button1x3.UseVisualStyleBackColor = True
        '
        'Button1x2
        '
        Me.Button1x2.BackgroundImage = My.Resources.Resources.spob50
        Me.Button1x2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1x2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1x2.Location = New System.Drawing.Point(35, 149)
        Me.Button1x2.Name = "Button1x2"
        Me.Button1x2.Size = New System.Drawing.Size(104, 105)
        Me.Button1x2.TabIndex = 1
        Me.Button1x2.TabStop = False
        Me.Button1x2.UseVisualStyleBackColor = True
        '
        'Button1x1
        '
        Me.Button1x1.BackgroundImage = My.Resources.Resources.bop20
        Me.Button1x1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1x1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1x1.Location = New System.Drawing.Point(35, 28)
        Me.Button1x1.Name = "Button1x1"
        Me.Button1x1.Size = New System.Drawing.Size(104, 105)
        Me.Button1x1.TabIndex = 0
        Me.Button1x1.TabStop = False
        Me.Button1x1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Might
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(13, 15)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(143, 104)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.ccredit
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(54, 50)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.Minimize
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Location = New System.Drawing.Point(1319, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.Kreuz
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(1342, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'OPZXCKS0021
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "OPZXCKS0021"
        Me.Size = New System.Drawing.Size(1366, 768)
        Me.Panel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1x1 As System.Windows.Forms.Button
    Friend WithEvents Button6x3 As System.Windows.Forms.Button
    Friend WithEvents Button6x2 As System.Windows.Forms.Button
    Friend WithEvents Button6x1 As System.Windows.Forms.Button
    Friend WithEvents Button5x3 As System.Windows.Forms.Button
    Friend WithEvents Button5x2 As System.Windows.Forms.Button
    Friend WithEvents Button5x1 As System.Windows.Forms.Button
    Friend WithEvents Button4x3 As System.Windows.Forms.Button
    Friend WithEvents Button4x2 As System.Windows.Forms.Button
    Friend WithEvents Button4x1 As System.Windows.Forms.Button
    Friend WithEvents Button3x3 As System.Windows.Forms.Button
    Friend WithEvents Button3x2 As System.Windows.Forms.Button
    Friend WithEvents Button3x1 As System.Windows.Forms.Button
    Friend WithEvents Button2x3 As System.Windows.Forms.Button
    Friend WithEvents Button2x2 As System.Windows.Forms.Button
    Friend WithEvents Button2x1 As System.Windows.Forms.Button
    Friend WithEvents Button1x3 As System.Windows.Forms.Button
    Friend WithEvents Button1x2 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel

End Class
