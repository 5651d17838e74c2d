<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class web4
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
        Me.Panelweb4pwelretro = New System.Windows.Forms.Panel()
        Me.Buttonweb4pwelretrogn2 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Buttonweb4pwelretrogn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panelweb4p1 = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWelretro = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panelweb4pwelretro.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelweb4p1.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxWelretro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panelweb4pwelretro
        '
        Me.Panelweb4pwelretro.BackgroundImage = My.Resources.Resources.web2
        Me.Panelweb4pwelretro.Controls.Add(Me.Buttonweb4pwelretrogn2)
        Me.Panelweb4pwelretro.Controls.Add(Me.PictureBox6)
        Me.Panelweb4pwelretro.Controls.Add(Me.Panel1)
        Me.Panelweb4pwelretro.Controls.Add(Me.PictureBox2)
        Me.Panelweb4pwelretro.Controls.Add(Me.Button2)
        Me.Panelweb4pwelretro.Controls.Add(Me.Button1)
        Me.Panelweb4pwelretro.Location = New System.Drawing.Point(0, 0)
        Me.Panelweb4pwelretro.Name = "Panelweb4pwelretro"
        Me.Panelweb4pwelretro.Size = New System.Drawing.Size(166, 367)
        Me.Panelweb4pwelretro.TabIndex = 1
        Me.Panelweb4pwelretro.Visible = False
        '
        'Buttonweb4pwelretrogn2
        '
        Me.Buttonweb4pwelretrogn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Buttonweb4pwelretrogn2.Location = New System.Drawing.Point(238, 144)
        Me.Buttonweb4pwelretrogn2.Name = "Buttonweb4pwelretrogn2"
        Me.Buttonweb4pwelretrogn2.Size = New System.Drawing.Size(228, 100)
        Me.Buttonweb4pwelretrogn2.TabIndex = 5
        Me.Buttonweb4pwelretrogn2.TabStop = False
        Me.Buttonweb4pwelretrogn2.Text = "+10 CZ"
        Me.Buttonweb4pwelretrogn2.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.czp
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(227, 134)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(245, 120)
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Controls.Add(Me.Buttonweb4pwelretrogn)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(472, 281)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(479, 171)
        Me.Panel1.TabIndex = 3
        '
        'Buttonweb4pwelretrogn
        '
        Me.Buttonweb4pwelretrogn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Buttonweb4pwelretrogn.Location = New System.Drawing.Point(155, 104)
        Me.Buttonweb4pwelretrogn.Name = "Buttonweb4pwelretrogn"
        Me.Buttonweb4pwelretrogn.Size = New System.Drawing.Size(178, 55)
        Me.Buttonweb4pwelretrogn.TabIndex = 2
        Me.Buttonweb4pwelretrogn.TabStop = False
        Me.Buttonweb4pwelretrogn.Text = "GESCHENK nehmen"
        Me.Buttonweb4pwelretrogn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 64)
        Me.Label2.MinimumSize = New System.Drawing.Size(440, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(440, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Du erhälst 80 CZ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(90, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welretro beschenkt dich reich!"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Welretro2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(472, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(479, 251)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(908, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(266, 253)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(207, 88)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "Zurück zum Eingang"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panelweb4p1
        '
        Me.Panelweb4p1.BackgroundImage = My.Resources.Resources.web1
        Me.Panelweb4p1.Controls.Add(Me.PictureBox8)
        Me.Panelweb4p1.Controls.Add(Me.PictureBox7)
        Me.Panelweb4p1.Controls.Add(Me.PictureBox5)
        Me.Panelweb4p1.Controls.Add(Me.PictureBox4)
        Me.Panelweb4p1.Controls.Add(Me.PictureBox3)
        Me.Panelweb4p1.Controls.Add(Me.PictureBoxWelretro)
        Me.Panelweb4p1.Controls.Add(Me.PictureBox1)
        Me.Panelweb4p1.Location = New System.Drawing.Point(0, 0)
        Me.Panelweb4p1.Name = "Panelweb4p1"
        Me.Panelweb4p1.Size = New System.Drawing.Size(1363, 634)
        Me.Panelweb4p1.TabIndex = 0
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.MWD1
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(747, 70)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(282, 158)
        Me.PictureBox8.TabIndex = 6
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.MikroX11
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(583, 330)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(347, 140)
        Me.PictureBox7.TabIndex = 5
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.hoggy
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(648, 134)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(99, 94)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.dpiin1
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(647, 228)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(202, 102)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Pb7
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(384, 330)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(200, 120)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBoxWelretro
        '
        Me.PictureBoxWelretro.BackgroundImage = My.Resources.Resources.CZ21
        Me.PictureBoxWelretro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxWelretro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxWelretro.Location = New System.Drawing.Point(249, 330)
        Me.PictureBoxWelretro.Name = "PictureBoxWelretro"
        Me.PictureBoxWelretro.Size = New System.Drawing.Size(135, 140)
        Me.PictureBoxWelretro.TabIndex = 1
        Me.PictureBoxWelretro.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Dall
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(249, 70)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(399, 260)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'web4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panelweb4pwelretro)
        Me.Controls.Add(Me.Panelweb4p1)
        Me.Name = "web4"
        Me.Size = New System.Drawing.Size(1366, 637)
        Me.Panelweb4pwelretro.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelweb4p1.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWelretro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panelweb4p1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxWelretro As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panelweb4pwelretro As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Buttonweb4pwelretrogn As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Buttonweb4pwelretrogn2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox

End Class
