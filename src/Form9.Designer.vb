<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.pnm1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnm2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnm3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnm4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnm5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnm6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnm7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnm8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnm9 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Perda de DQO metano com o efluente (kgDQO-CH4/d)"
        '
        'pnm1
        '
        Me.pnm1.Location = New System.Drawing.Point(440, 15)
        Me.pnm1.Name = "pnm1"
        Me.pnm1.ReadOnly = True
        Me.pnm1.Size = New System.Drawing.Size(100, 20)
        Me.pnm1.TabIndex = 1
        Me.pnm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Perda de DQO metano com o gás residual (kgCH4/d)"
        '
        'pnm2
        '
        Me.pnm2.Location = New System.Drawing.Point(440, 43)
        Me.pnm2.Name = "pnm2"
        Me.pnm2.ReadOnly = True
        Me.pnm2.Size = New System.Drawing.Size(100, 20)
        Me.pnm2.TabIndex = 3
        Me.pnm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(420, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Outras perdas de DQO metano (kgCH4/d)"
        '
        'pnm3
        '
        Me.pnm3.Location = New System.Drawing.Point(440, 71)
        Me.pnm3.Name = "pnm3"
        Me.pnm3.ReadOnly = True
        Me.pnm3.Size = New System.Drawing.Size(100, 20)
        Me.pnm3.TabIndex = 5
        Me.pnm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(420, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Densidade do CH4 (kg/m³)"
        '
        'pnm4
        '
        Me.pnm4.Location = New System.Drawing.Point(440, 99)
        Me.pnm4.Name = "pnm4"
        Me.pnm4.ReadOnly = True
        Me.pnm4.Size = New System.Drawing.Size(100, 20)
        Me.pnm4.TabIndex = 7
        Me.pnm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(420, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Perda normalizada de metano com o efluente (Nm³/d)"
        '
        'pnm5
        '
        Me.pnm5.Location = New System.Drawing.Point(440, 127)
        Me.pnm5.Name = "pnm5"
        Me.pnm5.ReadOnly = True
        Me.pnm5.Size = New System.Drawing.Size(100, 20)
        Me.pnm5.TabIndex = 9
        Me.pnm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(420, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Perda normalizada de metano com o gás residual (Nm³/d)"
        '
        'pnm6
        '
        Me.pnm6.Location = New System.Drawing.Point(440, 155)
        Me.pnm6.Name = "pnm6"
        Me.pnm6.ReadOnly = True
        Me.pnm6.Size = New System.Drawing.Size(100, 20)
        Me.pnm6.TabIndex = 11
        Me.pnm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(420, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Outras perdas normalizadas de metano (Nm³/d)"
        '
        'pnm7
        '
        Me.pnm7.Location = New System.Drawing.Point(440, 183)
        Me.pnm7.Name = "pnm7"
        Me.pnm7.ReadOnly = True
        Me.pnm7.Size = New System.Drawing.Size(100, 20)
        Me.pnm7.TabIndex = 13
        Me.pnm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(420, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Perda total normalizada de metano (Nm³/d)"
        '
        'pnm8
        '
        Me.pnm8.Location = New System.Drawing.Point(440, 211)
        Me.pnm8.Name = "pnm8"
        Me.pnm8.ReadOnly = True
        Me.pnm8.Size = New System.Drawing.Size(100, 20)
        Me.pnm8.TabIndex = 15
        Me.pnm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(420, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Perda de potencial energético (kWh/d)"
        '
        'pnm9
        '
        Me.pnm9.Location = New System.Drawing.Point(440, 239)
        Me.pnm9.Name = "pnm9"
        Me.pnm9.ReadOnly = True
        Me.pnm9.Size = New System.Drawing.Size(100, 20)
        Me.pnm9.TabIndex = 17
        Me.pnm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(555, 277)
        Me.Controls.Add(Me.pnm9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.pnm8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.pnm7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.pnm6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pnm5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pnm4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.pnm3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pnm2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pnm1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Perdas normalizadas de metano e de energia"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnm1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnm3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnm4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnm5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnm6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pnm7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pnm8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pnm9 As System.Windows.Forms.TextBox

End Class
