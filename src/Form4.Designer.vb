<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArquivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NovoProjetoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirProjetoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FundamentaçãoTeóricaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SobreOProBioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CréditosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LegendaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.a = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.b = New System.Windows.Forms.TextBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.c = New System.Windows.Forms.TextBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.d = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.g = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.h = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.i = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.j = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.k = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.l = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.m = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.p = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.o = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(845, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArquivoToolStripMenuItem
        '
        Me.ArquivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovoProjetoToolStripMenuItem, Me.AbrirProjetoToolStripMenuItem, Me.SairToolStripMenuItem})
        Me.ArquivoToolStripMenuItem.Name = "ArquivoToolStripMenuItem"
        Me.ArquivoToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ArquivoToolStripMenuItem.Text = "&Arquivo"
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
        Me.NovoProjetoToolStripMenuItem.Name = "NovoProjetoToolStripMenuItem"
        Me.NovoProjetoToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.NovoProjetoToolStripMenuItem.Text = "&Novo projeto"
        '
        'AbrirProjetoToolStripMenuItem
        '
        Me.AbrirProjetoToolStripMenuItem.Name = "AbrirProjetoToolStripMenuItem"
        Me.AbrirProjetoToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AbrirProjetoToolStripMenuItem.Text = "&Abrir projeto"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SairToolStripMenuItem.Text = "&Sair"
        '
        'FundamentaçãoTeóricaToolStripMenuItem
        '
        Me.FundamentaçãoTeóricaToolStripMenuItem.Name = "FundamentaçãoTeóricaToolStripMenuItem"
        Me.FundamentaçãoTeóricaToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FundamentaçãoTeóricaToolStripMenuItem.Text = "&Fundamentação teórica"
        '
        'TutorialToolStripMenuItem
        '
        Me.TutorialToolStripMenuItem.Name = "TutorialToolStripMenuItem"
        Me.TutorialToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.TutorialToolStripMenuItem.Text = "&Manual"
        '
        'SobreOProBioToolStripMenuItem
        '
        Me.SobreOProBioToolStripMenuItem.Name = "SobreOProBioToolStripMenuItem"
        Me.SobreOProBioToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SobreOProBioToolStripMenuItem.Text = "&Sobre o ProBio"
        '
        'CréditosToolStripMenuItem
        '
        Me.CréditosToolStripMenuItem.Name = "CréditosToolStripMenuItem"
        Me.CréditosToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CréditosToolStripMenuItem.Text = "&Créditos"
        '
        'LegendaToolStripMenuItem
        '
        Me.LegendaToolStripMenuItem.Name = "LegendaToolStripMenuItem"
        Me.LegendaToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.LegendaToolStripMenuItem.Text = "&Legenda"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dados de entrada"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(20, 58)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(140, 17)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Entrada por população"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(200, 58)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "Entrada por vazão"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(330, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "População (hab)"
        '
        'a
        '
        Me.a.Location = New System.Drawing.Point(355, 85)
        Me.a.Name = "a"
        Me.a.Size = New System.Drawing.Size(80, 20)
        Me.a.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Contribuição de esgoto por habitante (L/hab.d)"
        '
        'b
        '
        Me.b.Location = New System.Drawing.Point(355, 112)
        Me.b.Name = "b"
        Me.b.Size = New System.Drawing.Size(80, 20)
        Me.b.TabIndex = 7
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(445, 114)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox13.TabIndex = 8
        Me.CheckBox13.Text = "180"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(330, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "DQO afluente (mg/L)"
        '
        'c
        '
        Me.c.Location = New System.Drawing.Point(355, 139)
        Me.c.Name = "c"
        Me.c.Size = New System.Drawing.Size(80, 20)
        Me.c.TabIndex = 10
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(445, 141)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox15.TabIndex = 11
        Me.CheckBox15.Text = "500"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(330, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Vazão (m³/d)"
        '
        'd
        '
        Me.d.Location = New System.Drawing.Point(355, 166)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(80, 20)
        Me.d.TabIndex = 13
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(560, 98)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(140, 28)
        Me.Button9.TabIndex = 14
        Me.Button9.Text = "Confirmar"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(560, 133)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(140, 28)
        Me.Button10.TabIndex = 15
        Me.Button10.Text = "Alterar dados"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'Label15
        '
        Me.Label15.Enabled = False
        Me.Label15.Location = New System.Drawing.Point(20, 198)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(600, 20)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Parâmetros operacionais: preencha cada campo ou aplique um cenário"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.g)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.h)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.i)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.j)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.k)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.l)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.m)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.p)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.o)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 218)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(820, 335)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parâmetros"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox16)
        Me.GroupBox4.Controls.Add(Me.CheckBox19)
        Me.GroupBox4.Controls.Add(Me.CheckBox23)
        Me.GroupBox4.Controls.Add(Me.CheckBox22)
        Me.GroupBox4.Controls.Add(Me.CheckBox18)
        Me.GroupBox4.Controls.Add(Me.CheckBox20)
        Me.GroupBox4.Controls.Add(Me.CheckBox24)
        Me.GroupBox4.Controls.Add(Me.CheckBox8)
        Me.GroupBox4.Controls.Add(Me.CheckBox17)
        Me.GroupBox4.Location = New System.Drawing.Point(425, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(120, 275)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pior cenário"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(15, 32)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox16.TabIndex = 0
        Me.CheckBox16.Text = "20 ou 80"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(15, 59)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox19.TabIndex = 1
        Me.CheckBox19.Text = "60"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(15, 86)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox23.TabIndex = 2
        Me.CheckBox23.Text = "80"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(15, 113)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox22.TabIndex = 3
        Me.CheckBox22.Text = "0.15"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(15, 140)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox18.TabIndex = 4
        Me.CheckBox18.Text = "0.213"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(15, 167)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox20.TabIndex = 5
        Me.CheckBox20.Text = "25"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(15, 194)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox24.TabIndex = 6
        Me.CheckBox24.Text = "7.5"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(15, 221)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox8.TabIndex = 7
        Me.CheckBox8.Text = "1.7"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(15, 248)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox17.TabIndex = 8
        Me.CheckBox17.Text = "7.5"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.CheckBox12)
        Me.GroupBox3.Controls.Add(Me.CheckBox11)
        Me.GroupBox3.Controls.Add(Me.CheckBox10)
        Me.GroupBox3.Controls.Add(Me.CheckBox9)
        Me.GroupBox3.Location = New System.Drawing.Point(555, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(120, 275)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cenário típico"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(15, 32)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "15 ou 60"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(15, 59)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox4.TabIndex = 1
        Me.CheckBox4.Text = "65"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(15, 86)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox5.TabIndex = 2
        Me.CheckBox5.Text = "75"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(15, 113)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox7.TabIndex = 3
        Me.CheckBox7.Text = "0.15"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(15, 140)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox6.TabIndex = 4
        Me.CheckBox6.Text = "0.213"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(15, 167)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox12.TabIndex = 5
        Me.CheckBox12.Text = "25"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(15, 194)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox11.TabIndex = 6
        Me.CheckBox11.Text = "5"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(15, 221)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox10.TabIndex = 7
        Me.CheckBox10.Text = "1.35"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(15, 248)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox9.TabIndex = 8
        Me.CheckBox9.Text = "5"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox27)
        Me.GroupBox5.Controls.Add(Me.CheckBox30)
        Me.GroupBox5.Controls.Add(Me.CheckBox34)
        Me.GroupBox5.Controls.Add(Me.CheckBox33)
        Me.GroupBox5.Controls.Add(Me.CheckBox29)
        Me.GroupBox5.Controls.Add(Me.CheckBox31)
        Me.GroupBox5.Controls.Add(Me.CheckBox35)
        Me.GroupBox5.Controls.Add(Me.CheckBox14)
        Me.GroupBox5.Controls.Add(Me.CheckBox28)
        Me.GroupBox5.Location = New System.Drawing.Point(685, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(120, 275)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Melhor cenário"
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(15, 32)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox27.TabIndex = 0
        Me.CheckBox27.Text = "10 ou 40"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(15, 59)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox30.TabIndex = 1
        Me.CheckBox30.Text = "70"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(15, 86)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox34.TabIndex = 2
        Me.CheckBox34.Text = "70"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(15, 113)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox33.TabIndex = 3
        Me.CheckBox33.Text = "0.15"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(15, 140)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox29.TabIndex = 4
        Me.CheckBox29.Text = "0.213"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(15, 167)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox31.TabIndex = 5
        Me.CheckBox31.Text = "25"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(15, 194)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox35.TabIndex = 6
        Me.CheckBox35.Text = "2.5"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(15, 221)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox14.TabIndex = 7
        Me.CheckBox14.Text = "1"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(15, 248)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox28.TabIndex = 8
        Me.CheckBox28.Text = "2.5"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(330, 20)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Concentração de SO4 no afluente (mg/L)"
        '
        'g
        '
        Me.g.Location = New System.Drawing.Point(345, 45)
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(70, 20)
        Me.g.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(330, 20)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Eficiência remoção DQO (%)"
        '
        'h
        '
        Me.h.Location = New System.Drawing.Point(345, 72)
        Me.h.Name = "h"
        Me.h.Size = New System.Drawing.Size(70, 20)
        Me.h.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(330, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Eficiência redução SO4 (%)"
        '
        'i
        '
        Me.i.Location = New System.Drawing.Point(345, 99)
        Me.i.Name = "i"
        Me.i.Size = New System.Drawing.Size(70, 20)
        Me.i.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(330, 20)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Coef. produção de lodo (kgSV/kgDQOrem)"
        '
        'j
        '
        Me.j.Location = New System.Drawing.Point(345, 126)
        Me.j.Name = "j"
        Me.j.Size = New System.Drawing.Size(70, 20)
        Me.j.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 156)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(330, 20)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Coef. produção DQO-lodo (kgDQO-lodo/kgDQOrem)"
        '
        'k
        '
        Me.k.Location = New System.Drawing.Point(345, 153)
        Me.k.Name = "k"
        Me.k.Size = New System.Drawing.Size(70, 20)
        Me.k.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(330, 20)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Temperatura operacional do reator (°C)"
        '
        'l
        '
        Me.l.Location = New System.Drawing.Point(345, 180)
        Me.l.Name = "l"
        Me.l.Size = New System.Drawing.Size(70, 20)
        Me.l.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 210)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(330, 20)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Perda de metano na fase gasosa com o gás residual (%)"
        '
        'm
        '
        Me.m.Location = New System.Drawing.Point(345, 207)
        Me.m.Name = "m"
        Me.m.Size = New System.Drawing.Size(70, 20)
        Me.m.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 237)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(330, 20)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Fator de Supersaturação de CH4 na fase líquida"
        '
        'p
        '
        Me.p.Location = New System.Drawing.Point(345, 234)
        Me.p.Name = "p"
        Me.p.Size = New System.Drawing.Size(70, 20)
        Me.p.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 264)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(330, 20)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Outras perdas de metano (%)"
        '
        'o
        '
        Me.o.Location = New System.Drawing.Point(345, 261)
        Me.o.Name = "o"
        Me.o.Size = New System.Drawing.Size(70, 20)
        Me.o.TabIndex = 20
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(425, 297)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 28)
        Me.Button6.TabIndex = 21
        Me.Button6.Text = "Aplicar"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(555, 297)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 28)
        Me.Button7.TabIndex = 22
        Me.Button7.Text = "Aplicar"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(685, 297)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 28)
        Me.Button8.TabIndex = 23
        Me.Button8.Text = "Aplicar"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(10, 297)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 28)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "Limpar cenários"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(170, 297)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 28)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Constantes"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(20, 565)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 28)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Voltar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(480, 565)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 28)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Salvar projeto"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(636, 562)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(680, 565)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 28)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Resultados"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(845, 605)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.d)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.c)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.b)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.a)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProBio 1.0 - Análise detalhada"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArquivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NovoProjetoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirProjetoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FundamentaçãoTeóricaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SobreOProBioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CréditosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LegendaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
