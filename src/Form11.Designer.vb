<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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
        Me.ru1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ru2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ru3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ru4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ru5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ru6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ru7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ru8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ru9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ru10 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Volume de metano per capita (NL/hab.d)"
        '
        'ru1
        '
        Me.ru1.Location = New System.Drawing.Point(440, 15)
        Me.ru1.Name = "ru1"
        Me.ru1.ReadOnly = True
        Me.ru1.Size = New System.Drawing.Size(100, 20)
        Me.ru1.TabIndex = 1
        Me.ru1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Volume de metano por vazão de esgoto (Nm³/m³ esgoto tratado)"
        '
        'ru2
        '
        Me.ru2.Location = New System.Drawing.Point(440, 43)
        Me.ru2.Name = "ru2"
        Me.ru2.ReadOnly = True
        Me.ru2.Size = New System.Drawing.Size(100, 20)
        Me.ru2.TabIndex = 3
        Me.ru2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(420, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Volume de metano por DQO removida (Nm³/kgDQO remov.)"
        '
        'ru3
        '
        Me.ru3.Location = New System.Drawing.Point(440, 71)
        Me.ru3.Name = "ru3"
        Me.ru3.ReadOnly = True
        Me.ru3.Size = New System.Drawing.Size(100, 20)
        Me.ru3.TabIndex = 5
        Me.ru3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(420, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Volume de biogás per capita (NL/hab.d)"
        '
        'ru4
        '
        Me.ru4.Location = New System.Drawing.Point(440, 99)
        Me.ru4.Name = "ru4"
        Me.ru4.ReadOnly = True
        Me.ru4.Size = New System.Drawing.Size(100, 20)
        Me.ru4.TabIndex = 7
        Me.ru4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(420, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Volume de biogás por vazão de esgoto (Nm³/m³ esgoto tratado)"
        '
        'ru5
        '
        Me.ru5.Location = New System.Drawing.Point(440, 127)
        Me.ru5.Name = "ru5"
        Me.ru5.ReadOnly = True
        Me.ru5.Size = New System.Drawing.Size(100, 20)
        Me.ru5.TabIndex = 9
        Me.ru5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(420, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Volume de biogás por DQO removida (Nm³/kgDQO remov.)"
        '
        'ru6
        '
        Me.ru6.Location = New System.Drawing.Point(440, 155)
        Me.ru6.Name = "ru6"
        Me.ru6.ReadOnly = True
        Me.ru6.Size = New System.Drawing.Size(100, 20)
        Me.ru6.TabIndex = 11
        Me.ru6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(420, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Energia produzida por volume de esgoto tratado (kWh/m³ esgoto tratado)"
        '
        'ru7
        '
        Me.ru7.Location = New System.Drawing.Point(440, 183)
        Me.ru7.Name = "ru7"
        Me.ru7.ReadOnly = True
        Me.ru7.Size = New System.Drawing.Size(100, 20)
        Me.ru7.TabIndex = 13
        Me.ru7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(420, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Energia produzida por massa de DQO removida (kWh/kgDQO removida)"
        '
        'ru8
        '
        Me.ru8.Location = New System.Drawing.Point(440, 211)
        Me.ru8.Name = "ru8"
        Me.ru8.ReadOnly = True
        Me.ru8.Size = New System.Drawing.Size(100, 20)
        Me.ru8.TabIndex = 15
        Me.ru8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(420, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Energia por volume de biogás produzido (kWh/Nm³ biogás)"
        '
        'ru9
        '
        Me.ru9.Location = New System.Drawing.Point(440, 239)
        Me.ru9.Name = "ru9"
        Me.ru9.ReadOnly = True
        Me.ru9.Size = New System.Drawing.Size(100, 20)
        Me.ru9.TabIndex = 17
        Me.ru9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(420, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Energia produzida per capita tratado (kWh/hab.d)"
        '
        'ru10
        '
        Me.ru10.Location = New System.Drawing.Point(440, 267)
        Me.ru10.Name = "ru10"
        Me.ru10.ReadOnly = True
        Me.ru10.Size = New System.Drawing.Size(100, 20)
        Me.ru10.TabIndex = 19
        Me.ru10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(555, 305)
        Me.Controls.Add(Me.ru10)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ru9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ru8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ru7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ru6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ru5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ru4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ru3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ru2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ru1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relações volumétricas e energéticas unitárias"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ru1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ru2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ru3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ru4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ru5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ru6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ru7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ru8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ru9 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ru10 As System.Windows.Forms.TextBox

End Class
