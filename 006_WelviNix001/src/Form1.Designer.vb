<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelMainMenu = New System.Windows.Forms.Panel
        Me.ButtonCydato = New System.Windows.Forms.Button
        Me.ButtonSpiele = New System.Windows.Forms.Button
        Me.ButtonUpdate = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PanelMiddleScreen = New System.Windows.Forms.Panel
        Me.PanelMainMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelMainMenu
        '
        Me.PanelMainMenu.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelMainMenu.Controls.Add(Me.ButtonCydato)
        Me.PanelMainMenu.Controls.Add(Me.ButtonSpiele)
        Me.PanelMainMenu.Controls.Add(Me.ButtonUpdate)
        Me.PanelMainMenu.Controls.Add(Me.Label1)
        Me.PanelMainMenu.Controls.Add(Me.Label3)
        Me.PanelMainMenu.Controls.Add(Me.Label10)
        Me.PanelMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.PanelMainMenu.Name = "PanelMainMenu"
        Me.PanelMainMenu.Size = New System.Drawing.Size(861, 53)
        Me.PanelMainMenu.TabIndex = 0
        '
        'ButtonCydato
        '
        Me.ButtonCydato.Enabled = False
        Me.ButtonCydato.Location = New System.Drawing.Point(2, 2)
        Me.ButtonCydato.Name = "ButtonCydato"
        Me.ButtonCydato.Size = New System.Drawing.Size(90, 49)
        Me.ButtonCydato.TabIndex = 0
        Me.ButtonCydato.TabStop = False
        Me.ButtonCydato.Text = "CYDATO"
        Me.ButtonCydato.UseVisualStyleBackColor = True
        '
        'ButtonSpiele
        '
        Me.ButtonSpiele.Location = New System.Drawing.Point(94, 2)
        Me.ButtonSpiele.Name = "ButtonSpiele"
        Me.ButtonSpiele.Size = New System.Drawing.Size(90, 49)
        Me.ButtonSpiele.TabIndex = 1
        Me.ButtonSpiele.TabStop = False
        Me.ButtonSpiele.Text = "SPIELE"
        Me.ButtonSpiele.UseVisualStyleBackColor = True
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.Location = New System.Drawing.Point(186, 2)
        Me.ButtonUpdate.Name = "ButtonUpdate"
        Me.ButtonUpdate.Size = New System.Drawing.Size(90, 49)
        Me.ButtonUpdate.TabIndex = 2
        Me.ButtonUpdate.TabStop = False
        Me.ButtonUpdate.Text = "UPDATE"
        Me.ButtonUpdate.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(812, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 25)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "CZ"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(632, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 27)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "100"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(290, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "0"
        Me.Label10.Visible = False
        '
        'PanelMiddleScreen
        '
        Me.PanelMiddleScreen.Location = New System.Drawing.Point(0, 53)
        Me.PanelMiddleScreen.Name = "PanelMiddleScreen"
        Me.PanelMiddleScreen.Size = New System.Drawing.Size(861, 386)
        Me.PanelMiddleScreen.TabIndex = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(861, 439)
        Me.Controls.Add(Me.PanelMiddleScreen)
        Me.Controls.Add(Me.PanelMainMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welretro Client"
        Me.PanelMainMenu.ResumeLayout(False)
        Me.PanelMainMenu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelMainMenu As System.Windows.Forms.Panel
    Friend WithEvents ButtonCydato As System.Windows.Forms.Button
    Friend WithEvents ButtonSpiele As System.Windows.Forms.Button
    Friend WithEvents ButtonUpdate As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PanelMiddleScreen As System.Windows.Forms.Panel

End Class
