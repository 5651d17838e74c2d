<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class news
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonNews3 = New System.Windows.Forms.Button()
        Me.Buttonnews2 = New System.Windows.Forms.Button()
        Me.Buttonnews1 = New System.Windows.Forms.Button()
        Me.Panelnews1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panelnews2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panelnews3 = New System.Windows.Forms.Panel()
        Me.ButtonCIVSHOP = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panelnews1.SuspendLayout()
        Me.Panelnews2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelnews3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.ButtonNews3)
        Me.Panel1.Controls.Add(Me.Buttonnews2)
        Me.Panel1.Controls.Add(Me.Buttonnews1)
        Me.Panel1.Location = New System.Drawing.Point(38, 470)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1287, 136)
        Me.Panel1.TabIndex = 0
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(1157, 16)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(106, 105)
        Me.Button9.TabIndex = 9
        Me.Button9.TabStop = False
        Me.Button9.Text = "KEINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEWS"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(1030, 16)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(106, 105)
        Me.Button8.TabIndex = 8
        Me.Button8.TabStop = False
        Me.Button8.Text = "KEINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEWS"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(900, 16)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(106, 105)
        Me.Button7.TabIndex = 7
        Me.Button7.TabStop = False
        Me.Button7.Text = "KEINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEWS"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(770, 16)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(106, 105)
        Me.Button6.TabIndex = 6
        Me.Button6.TabStop = False
        Me.Button6.Text = "KEINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEWS"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(640, 16)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(106, 105)
        Me.Button5.TabIndex = 5
        Me.Button5.TabStop = False
        Me.Button5.Text = "KEINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEWS"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(512, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 105)
        Me.Button4.TabIndex = 4
        Me.Button4.TabStop = False
        Me.Button4.Text = "KEINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEWS"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(385, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 105)
        Me.Button3.TabIndex = 3
        Me.Button3.TabStop = False
        Me.Button3.Text = "KEINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEWS"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ButtonNews3
        '
        Me.ButtonNews3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ButtonNews3.Enabled = False
        Me.ButtonNews3.Location = New System.Drawing.Point(261, 16)
        Me.ButtonNews3.Name = "ButtonNews3"
        Me.ButtonNews3.Size = New System.Drawing.Size(106, 105)
        Me.ButtonNews3.TabIndex = 2
        Me.ButtonNews3.TabStop = False
        Me.ButtonNews3.Text = "KEINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEWS"
        Me.ButtonNews3.UseVisualStyleBackColor = False
        '
        'Buttonnews2
        '
        Me.Buttonnews2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Buttonnews2.Location = New System.Drawing.Point(139, 16)
        Me.Buttonnews2.Name = "Buttonnews2"
        Me.Buttonnews2.Size = New System.Drawing.Size(106, 105)
        Me.Buttonnews2.TabIndex = 1
        Me.Buttonnews2.TabStop = False
        Me.Buttonnews2.Text = "NEWS 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CZ ist billiger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "als jemals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zuvor"
        Me.Buttonnews2.UseVisualStyleBackColor = False
        '
        'Buttonnews1
        '
        Me.Buttonnews1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Buttonnews1.Enabled = False
        Me.Buttonnews1.Location = New System.Drawing.Point(17, 16)
        Me.Buttonnews1.Name = "Buttonnews1"
        Me.Buttonnews1.Size = New System.Drawing.Size(106, 105)
        Me.Buttonnews1.TabIndex = 0
        Me.Buttonnews1.TabStop = False
        Me.Buttonnews1.Text = "NEWS 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Welretro Client" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "feiert die ersten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "News"
        Me.Buttonnews1.UseVisualStyleBackColor = False
        '
        'Panelnews1
        '
        Me.Panelnews1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panelnews1.Controls.Add(Me.Button1)
        Me.Panelnews1.Controls.Add(Me.Label6)
        Me.Panelnews1.Controls.Add(Me.Label5)
        Me.Panelnews1.Controls.Add(Me.Label4)
        Me.Panelnews1.Controls.Add(Me.Label3)
        Me.Panelnews1.Controls.Add(Me.Label1)
        Me.Panelnews1.Location = New System.Drawing.Point(403, 125)
        Me.Panelnews1.Name = "Panelnews1"
        Me.Panelnews1.Size = New System.Drawing.Size(688, 326)
        Me.Panelnews1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(333, 260)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 31)
        Me.Button1.TabIndex = 4
        Me.Button1.TabStop = False
        Me.Button1.Text = "GEWINN nehmen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(244, 264)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(294, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Du hast deinen GEWINN eingesammelt!"
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(199, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(390, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Welretro feiert die ersten News und schenkt dir 20 CZ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(162, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(467, 40)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Neuere Versionen von Welretro Client Software sollen in Zukunft" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "auch Live mit einem S" & _
    "erver über das Internet verbunden werden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(209, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(383, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Nova Q will das Welretro Projekt ins Internet bringen!"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(265, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(277, 73)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "NEWS 1"
        '
        'Panelnews2
        '
        Me.Panelnews2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panelnews2.Controls.Add(Me.Label8)
        Me.Panelnews2.Controls.Add(Me.Label7)
        Me.Panelnews2.Controls.Add(Me.Label2)
        Me.Panelnews2.Location = New System.Drawing.Point(283, 51)
        Me.Panelnews2.Name = "Panelnews2"
        Me.Panelnews2.Size = New System.Drawing.Size(191, 68)
        Me.Panelnews2.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(207, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(390, 25)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Es gibt Preisnachlässe von bis zu 80%!"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(231, 132)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(344, 25)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Der CZ ist billiger als jemals zuvor."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(265, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(277, 73)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "NEWS 2"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(81, 428)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.sidwer1
        Me.PictureBox1.Location = New System.Drawing.Point(28, 69)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(222, 342)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Panelnews3
        '
        Me.Panelnews3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panelnews3.Controls.Add(Me.ButtonCIVSHOP)
        Me.Panelnews3.Controls.Add(Me.Label10)
        Me.Panelnews3.Controls.Add(Me.Label9)
        Me.Panelnews3.Location = New System.Drawing.Point(283, 142)
        Me.Panelnews3.Name = "Panelnews3"
        Me.Panelnews3.Size = New System.Drawing.Size(471, 293)
        Me.Panelnews3.TabIndex = 4
        Me.Panelnews3.Visible = False
        '
        'ButtonCIVSHOP
        '
        Me.ButtonCIVSHOP.Location = New System.Drawing.Point(348, 242)
        Me.ButtonCIVSHOP.Name = "ButtonCIVSHOP"
        Me.ButtonCIVSHOP.Size = New System.Drawing.Size(106, 45)
        Me.ButtonCIVSHOP.TabIndex = 3
        Me.ButtonCIVSHOP.TabStop = False
        Me.ButtonCIVSHOP.Text = "Zum Shop"
        Me.ButtonCIVSHOP.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(242, 146)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(320, 75)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Neue Lieferung an CIV Paketen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kaufe jetzt Macht in CIV!"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(265, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(277, 73)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "NEWS 3"
        '
        'news
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Controls.Add(Me.Panelnews3)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Panelnews2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panelnews1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "news"
        Me.Size = New System.Drawing.Size(1366, 637)
        Me.Panel1.ResumeLayout(False)
        Me.Panelnews1.ResumeLayout(False)
        Me.Panelnews1.PerformLayout()
        Me.Panelnews2.ResumeLayout(False)
        Me.Panelnews2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelnews3.ResumeLayout(False)
        Me.Panelnews3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Buttonnews1 As System.Windows.Forms.Button
    Friend WithEvents Panelnews1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ButtonNews3 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panelnews2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panelnews3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCIVSHOP As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
