<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Me.pmb18 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pmb19 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pmb1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pmb2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pmb3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pmb4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pmb5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pmb6 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pmb7 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pmb8 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pmb9 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pmb10 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pmb11 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pmb12 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pmb13 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pmb14 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pmb15 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pmb16 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pmb17 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "% de metano no biogás (%)"
        '
        'pmb18
        '
        Me.pmb18.Location = New System.Drawing.Point(440, 15)
        Me.pmb18.Name = "pmb18"
        Me.pmb18.ReadOnly = True
        Me.pmb18.Size = New System.Drawing.Size(100, 20)
        Me.pmb18.TabIndex = 1
        Me.pmb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Perda de metano dissolvido no efluente (mg/L)"
        '
        'pmb19
        '
        Me.pmb19.Location = New System.Drawing.Point(440, 43)
        Me.pmb19.Name = "pmb19"
        Me.pmb19.ReadOnly = True
        Me.pmb19.Size = New System.Drawing.Size(100, 20)
        Me.pmb19.TabIndex = 3
        Me.pmb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(420, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Carga DQO convertida em metano (kgDQO-CH4/d)"
        '
        'pmb1
        '
        Me.pmb1.Location = New System.Drawing.Point(440, 71)
        Me.pmb1.Name = "pmb1"
        Me.pmb1.ReadOnly = True
        Me.pmb1.Size = New System.Drawing.Size(100, 20)
        Me.pmb1.TabIndex = 5
        Me.pmb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(420, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Fator correção de temperatura (kgDQO/m3)"
        '
        'pmb2
        '
        Me.pmb2.Location = New System.Drawing.Point(440, 99)
        Me.pmb2.Name = "pmb2"
        Me.pmb2.ReadOnly = True
        Me.pmb2.Size = New System.Drawing.Size(100, 20)
        Me.pmb2.TabIndex = 7
        Me.pmb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(420, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Carga convertida em CH4 (kgCH4/d)"
        '
        'pmb3
        '
        Me.pmb3.Location = New System.Drawing.Point(440, 127)
        Me.pmb3.Name = "pmb3"
        Me.pmb3.ReadOnly = True
        Me.pmb3.Size = New System.Drawing.Size(100, 20)
        Me.pmb3.TabIndex = 9
        Me.pmb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(420, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Vazão de CH4 varrido (m³ de CH4/d)"
        '
        'pmb4
        '
        Me.pmb4.Location = New System.Drawing.Point(440, 155)
        Me.pmb4.Name = "pmb4"
        Me.pmb4.ReadOnly = True
        Me.pmb4.Size = New System.Drawing.Size(100, 20)
        Me.pmb4.TabIndex = 11
        Me.pmb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(420, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Carga CH4 varrido (kgCH4/d)"
        '
        'pmb5
        '
        Me.pmb5.Location = New System.Drawing.Point(440, 183)
        Me.pmb5.Name = "pmb5"
        Me.pmb5.ReadOnly = True
        Me.pmb5.Size = New System.Drawing.Size(100, 20)
        Me.pmb5.TabIndex = 13
        Me.pmb5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(420, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Percentual recuperado (%)"
        '
        'pmb6
        '
        Me.pmb6.Location = New System.Drawing.Point(440, 211)
        Me.pmb6.Name = "pmb6"
        Me.pmb6.ReadOnly = True
        Me.pmb6.Size = New System.Drawing.Size(100, 20)
        Me.pmb6.TabIndex = 15
        Me.pmb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(420, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Perda volumétrica de metano com o efluente (m³/d)"
        '
        'pmb7
        '
        Me.pmb7.Location = New System.Drawing.Point(440, 239)
        Me.pmb7.Name = "pmb7"
        Me.pmb7.ReadOnly = True
        Me.pmb7.Size = New System.Drawing.Size(100, 20)
        Me.pmb7.TabIndex = 17
        Me.pmb7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(420, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Carga CH4 dissolvido (kgDQO-CH4/d)"
        '
        'pmb8
        '
        Me.pmb8.Location = New System.Drawing.Point(440, 267)
        Me.pmb8.Name = "pmb8"
        Me.pmb8.ReadOnly = True
        Me.pmb8.Size = New System.Drawing.Size(100, 20)
        Me.pmb8.TabIndex = 19
        Me.pmb8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 298)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(420, 20)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Perda volumétrica de metano com o gás residual (m³/d)"
        '
        'pmb9
        '
        Me.pmb9.Location = New System.Drawing.Point(440, 295)
        Me.pmb9.Name = "pmb9"
        Me.pmb9.ReadOnly = True
        Me.pmb9.Size = New System.Drawing.Size(100, 20)
        Me.pmb9.TabIndex = 21
        Me.pmb9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 326)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(420, 20)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Outras perdas volumétricas de metano (m³/d)"
        '
        'pmb10
        '
        Me.pmb10.Location = New System.Drawing.Point(440, 323)
        Me.pmb10.Name = "pmb10"
        Me.pmb10.ReadOnly = True
        Me.pmb10.Size = New System.Drawing.Size(100, 20)
        Me.pmb10.TabIndex = 23
        Me.pmb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 354)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(420, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "% de perda de metano com o efluente (%)"
        '
        'pmb11
        '
        Me.pmb11.Location = New System.Drawing.Point(440, 351)
        Me.pmb11.Name = "pmb11"
        Me.pmb11.ReadOnly = True
        Me.pmb11.Size = New System.Drawing.Size(100, 20)
        Me.pmb11.TabIndex = 25
        Me.pmb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 382)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(420, 20)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "% de perda de metano com o gás residual (%)"
        '
        'pmb12
        '
        Me.pmb12.Location = New System.Drawing.Point(440, 379)
        Me.pmb12.Name = "pmb12"
        Me.pmb12.ReadOnly = True
        Me.pmb12.Size = New System.Drawing.Size(100, 20)
        Me.pmb12.TabIndex = 27
        Me.pmb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 410)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(420, 20)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Percentual disponível de DQO-CH4 para outras fontes (%)"
        '
        'pmb13
        '
        Me.pmb13.Location = New System.Drawing.Point(440, 407)
        Me.pmb13.Name = "pmb13"
        Me.pmb13.ReadOnly = True
        Me.pmb13.Size = New System.Drawing.Size(100, 20)
        Me.pmb13.TabIndex = 29
        Me.pmb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 438)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(420, 20)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Outras fontes de consumo/perda de CH4 (%)"
        '
        'pmb14
        '
        Me.pmb14.Location = New System.Drawing.Point(440, 435)
        Me.pmb14.Name = "pmb14"
        Me.pmb14.ReadOnly = True
        Me.pmb14.Size = New System.Drawing.Size(100, 20)
        Me.pmb14.TabIndex = 31
        Me.pmb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(12, 466)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(420, 20)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Produção real de metano no biogás (m³/d)"
        '
        'pmb15
        '
        Me.pmb15.Location = New System.Drawing.Point(440, 463)
        Me.pmb15.Name = "pmb15"
        Me.pmb15.ReadOnly = True
        Me.pmb15.Size = New System.Drawing.Size(100, 20)
        Me.pmb15.TabIndex = 33
        Me.pmb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(12, 494)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(420, 20)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Conversão em metano recuperado no biogás (%)"
        '
        'pmb16
        '
        Me.pmb16.Location = New System.Drawing.Point(440, 491)
        Me.pmb16.Name = "pmb16"
        Me.pmb16.ReadOnly = True
        Me.pmb16.Size = New System.Drawing.Size(100, 20)
        Me.pmb16.TabIndex = 35
        Me.pmb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(12, 522)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(420, 20)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Produção real de biogás (m³/d)"
        '
        'pmb17
        '
        Me.pmb17.Location = New System.Drawing.Point(440, 519)
        Me.pmb17.Name = "pmb17"
        Me.pmb17.ReadOnly = True
        Me.pmb17.Size = New System.Drawing.Size(100, 20)
        Me.pmb17.TabIndex = 37
        Me.pmb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(555, 557)
        Me.Controls.Add(Me.pmb17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.pmb16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.pmb15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.pmb14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.pmb13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.pmb12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.pmb11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.pmb10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.pmb9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.pmb8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.pmb7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.pmb6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.pmb5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.pmb4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pmb3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pmb2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.pmb1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pmb19)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pmb18)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Produção de metano e biogás"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pmb18 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pmb19 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pmb1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pmb2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pmb3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pmb4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pmb5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pmb6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pmb7 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pmb8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pmb9 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents pmb10 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pmb11 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pmb12 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pmb13 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pmb14 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pmb15 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents pmb16 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents pmb17 As System.Windows.Forms.TextBox

End Class
