<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArquivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NovoProjetoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirProjetoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FundamentaçãoTeóricaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SobreOProBioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CréditosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LegendaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Aqua
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(559, 439)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 32)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Análise detalhada"
        Me.ToolTip1.SetToolTip(Me.Button1, "Clique aqui para realizar uma análise mais detalhada")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Aqua
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(559, 397)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(145, 33)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "&Análise rápida"
        Me.ToolTip1.SetToolTip(Me.Button2, "Clique aqui para realizar uma análise rápida")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(718, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArquivoToolStripMenuItem
        '
        Me.ArquivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovoProjetoToolStripMenuItem, Me.AbrirProjetoToolStripMenuItem, Me.SairToolStripMenuItem})
        Me.ArquivoToolStripMenuItem.Name = "ArquivoToolStripMenuItem"
        Me.ArquivoToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ArquivoToolStripMenuItem.Text = "&Análises"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FundamentaçãoTeóricaToolStripMenuItem, Me.TutorialToolStripMenuItem, Me.SobreOProBioToolStripMenuItem, Me.CréditosToolStripMenuItem, Me.LegendaToolStripMenuItem})
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.AjudaToolStripMenuItem.Text = "&Ajuda"
        '
        'NovoProjetoToolStripMenuItem
        '
        Me.NovoProjetoToolStripMenuItem.Image = My.Resources.Resources.chama
        Me.NovoProjetoToolStripMenuItem.Name = "NovoProjetoToolStripMenuItem"
        Me.NovoProjetoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.NovoProjetoToolStripMenuItem.Text = "&Análise rápida"
        '
        'AbrirProjetoToolStripMenuItem
        '
        Me.AbrirProjetoToolStripMenuItem.Image = My.Resources.Resources.chama_v
        Me.AbrirProjetoToolStripMenuItem.Name = "AbrirProjetoToolStripMenuItem"
        Me.AbrirProjetoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AbrirProjetoToolStripMenuItem.Text = "&Análise detalhada"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Image = CType(resources.GetObject("SairToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SairToolStripMenuItem.Text = "&Sair"
        '
        'FundamentaçãoTeóricaToolStripMenuItem
        '
        Me.FundamentaçãoTeóricaToolStripMenuItem.Image = CType(resources.GetObject("FundamentaçãoTeóricaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FundamentaçãoTeóricaToolStripMenuItem.Name = "FundamentaçãoTeóricaToolStripMenuItem"
        Me.FundamentaçãoTeóricaToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FundamentaçãoTeóricaToolStripMenuItem.Text = "&Fundamentação teórica"
        '
        'TutorialToolStripMenuItem
        '
        Me.TutorialToolStripMenuItem.Image = CType(resources.GetObject("TutorialToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TutorialToolStripMenuItem.Name = "TutorialToolStripMenuItem"
        Me.TutorialToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.TutorialToolStripMenuItem.Text = "&Manual"
        '
        'SobreOProBioToolStripMenuItem
        '
        Me.SobreOProBioToolStripMenuItem.Image = CType(resources.GetObject("SobreOProBioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SobreOProBioToolStripMenuItem.Name = "SobreOProBioToolStripMenuItem"
        Me.SobreOProBioToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SobreOProBioToolStripMenuItem.Text = "&Sobre o ProBio"
        '
        'CréditosToolStripMenuItem
        '
        Me.CréditosToolStripMenuItem.Image = My.Resources.Resources.creitos
        Me.CréditosToolStripMenuItem.Name = "CréditosToolStripMenuItem"
        Me.CréditosToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CréditosToolStripMenuItem.Text = "&Créditos"
        '
        'LegendaToolStripMenuItem
        '
        Me.LegendaToolStripMenuItem.Image = My.Resources.Resources._6513_128x128
        Me.LegendaToolStripMenuItem.Name = "LegendaToolStripMenuItem"
        Me.LegendaToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.LegendaToolStripMenuItem.Text = "&Legenda"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.layout_probio
        Me.PictureBox1.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(720, 519)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 541)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProBio 1.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArquivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NovoProjetoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirProjetoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FundamentaçãoTeóricaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SobreOProBioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CréditosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LegendaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
