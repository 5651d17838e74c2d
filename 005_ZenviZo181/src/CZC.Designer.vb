<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CZC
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelWahl1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.PanelWahl2 = New System.Windows.Forms.Panel
        Me.PanelWahl3 = New System.Windows.Forms.Panel
        Me.PanelWahlT1 = New System.Windows.Forms.Panel
        Me.PanelWahlT2 = New System.Windows.Forms.Panel
        Me.PanelWahlAA = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Location = New System.Drawing.Point(55, 141)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1259, 4)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Harlow Solid Italic", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label1.Location = New System.Drawing.Point(53, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(489, 81)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Welretro Charger"
        '
        'PanelWahl1
        '
        Me.PanelWahl1.BackColor = System.Drawing.SystemColors.Control
        Me.PanelWahl1.Location = New System.Drawing.Point(67, 210)
        Me.PanelWahl1.Name = "PanelWahl1"
        Me.PanelWahl1.Size = New System.Drawing.Size(174, 361)
        Me.PanelWahl1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(67, 571)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(29, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.TabStop = False
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(96, 571)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(29, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.TabStop = False
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(125, 571)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(29, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.TabStop = False
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(154, 571)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(29, 23)
        Me.Button4.TabIndex = 6
        Me.Button4.TabStop = False
        Me.Button4.Text = "T1"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(183, 571)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(29, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.TabStop = False
        Me.Button5.Text = "T2"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(212, 571)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(29, 23)
        Me.Button6.TabIndex = 8
        Me.Button6.TabStop = False
        Me.Button6.Text = "AA"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PanelWahl2
        '
        Me.PanelWahl2.BackColor = System.Drawing.SystemColors.Control
        Me.PanelWahl2.Location = New System.Drawing.Point(6, 251)
        Me.PanelWahl2.Name = "PanelWahl2"
        Me.PanelWahl2.Size = New System.Drawing.Size(174, 361)
        Me.PanelWahl2.TabIndex = 9
        Me.PanelWahl2.Visible = False
        '
        'PanelWahl3
        '
        Me.PanelWahl3.BackColor = System.Drawing.SystemColors.Control
        Me.PanelWahl3.Location = New System.Drawing.Point(3, 264)
        Me.PanelWahl3.Name = "PanelWahl3"
        Me.PanelWahl3.Size = New System.Drawing.Size(174, 361)
        Me.PanelWahl3.TabIndex = 10
        Me.PanelWahl3.Visible = False
        '
        'PanelWahlT1
        '
        Me.PanelWahlT1.BackColor = System.Drawing.SystemColors.Control
        Me.PanelWahlT1.Location = New System.Drawing.Point(15, 204)
        Me.PanelWahlT1.Name = "PanelWahlT1"
        Me.PanelWahlT1.Size = New System.Drawing.Size(174, 361)
        Me.PanelWahlT1.TabIndex = 11
        Me.PanelWahlT1.Visible = False
        '
        'PanelWahlT2
        '
        Me.PanelWahlT2.BackColor = System.Drawing.SystemColors.Control
        Me.PanelWahlT2.Location = New System.Drawing.Point(12, 213)
        Me.PanelWahlT2.Name = "PanelWahlT2"
        Me.PanelWahlT2.Size = New System.Drawing.Size(174, 361)
        Me.PanelWahlT2.TabIndex = 12
        Me.PanelWahlT2.Visible = False
        '
        'PanelWahlAA
        '
        Me.PanelWahlAA.BackColor = System.Drawing.SystemColors.Control
        Me.PanelWahlAA.Location = New System.Drawing.Point(9, 233)
        Me.PanelWahlAA.Name = "PanelWahlAA"
        Me.PanelWahlAA.Size = New System.Drawing.Size(174, 361)
        Me.PanelWahlAA.TabIndex = 10
        Me.PanelWahlAA.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Location = New System.Drawing.Point(313, 210)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(972, 361)
        Me.Panel2.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.HotPink
        Me.Label12.Location = New System.Drawing.Point(229, 23)
        Me.Label12.MinimumSize = New System.Drawing.Size(300, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 39)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(192, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 37)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "x"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Might
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(146, 23)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 37)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(27, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 37)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Macht"
        '
        'CZC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelWahl1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PanelWahlAA)
        Me.Controls.Add(Me.PanelWahlT2)
        Me.Controls.Add(Me.PanelWahlT1)
        Me.Controls.Add(Me.PanelWahl3)
        Me.Controls.Add(Me.PanelWahl2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "CZC"
        Me.Size = New System.Drawing.Size(1366, 637)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelWahl1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PanelWahl2 As System.Windows.Forms.Panel
    Friend WithEvents PanelWahl3 As System.Windows.Forms.Panel
    Friend WithEvents PanelWahlT1 As System.Windows.Forms.Panel
    Friend WithEvents PanelWahlT2 As System.Windows.Forms.Panel
    Friend WithEvents PanelWahlAA As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
