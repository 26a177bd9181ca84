<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Me.pge1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pge3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pge6 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pge4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pge5 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Carga de CH4 dissolvido para o efluente (kgDQO-CH4/d)"
        '
        'pge1
        '
        Me.pge1.Location = New System.Drawing.Point(440, 15)
        Me.pge1.Name = "pge1"
        Me.pge1.ReadOnly = True
        Me.pge1.Size = New System.Drawing.Size(100, 20)
        Me.pge1.TabIndex = 1
        Me.pge1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Produção normalizada de metano (Nm³/d)"
        '
        'pge3
        '
        Me.pge3.Location = New System.Drawing.Point(440, 43)
        Me.pge3.Name = "pge3"
        Me.pge3.ReadOnly = True
        Me.pge3.Size = New System.Drawing.Size(100, 20)
        Me.pge3.TabIndex = 3
        Me.pge3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(420, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Taxa de emissão de metano (CO2 equivalente)"
        '
        'pge6
        '
        Me.pge6.Location = New System.Drawing.Point(440, 71)
        Me.pge6.Name = "pge6"
        Me.pge6.ReadOnly = True
        Me.pge6.Size = New System.Drawing.Size(100, 20)
        Me.pge6.TabIndex = 5
        Me.pge6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(420, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Produção normalizada de biogás (Nm³/d)"
        '
        'pge4
        '
        Me.pge4.Location = New System.Drawing.Point(440, 99)
        Me.pge4.Name = "pge4"
        Me.pge4.ReadOnly = True
        Me.pge4.Size = New System.Drawing.Size(100, 20)
        Me.pge4.TabIndex = 7
        Me.pge4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(420, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Energia química disponível (kWh/d)"
        '
        'pge5
        '
        Me.pge5.Location = New System.Drawing.Point(440, 127)
        Me.pge5.Name = "pge5"
        Me.pge5.ReadOnly = True
        Me.pge5.Size = New System.Drawing.Size(100, 20)
        Me.pge5.TabIndex = 9
        Me.pge5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(555, 165)
        Me.Controls.Add(Me.pge5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pge4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.pge6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pge3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pge1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Potencial de geração de energia"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pge1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pge3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pge6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pge4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pge5 As System.Windows.Forms.TextBox

End Class
