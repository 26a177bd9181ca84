''' <summary>
''' Serves as the start menu: the two buttons and the new/open project menu items set checkboxes,
''' and sometimes hide controls, on other forms through their default instances, then show that form
''' and hide this one. Because those instances are shared, the settings made here stay on the target
''' forms. Credits, about and legend items open a form while this one stays visible. The help items
''' only show a message, and Sair closes this form.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Checks Form6's four checkboxes before showing Form4. After showing Form4, it checks Form4's
    ''' CheckBox1 and hides five of its controls (Button10 was already hidden earlier).
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form4.Button10.Hide()
        Form6.CheckBox3.Checked = True
        Form6.CheckBox4.Checked = True
        Form6.CheckBox5.Checked = True
        Form6.CheckBox7.Checked = True
        Form4.Show()
        Me.Hide()
        Form4.CheckBox1.Checked = True
        Form4.GroupBox2.Hide()
        Form4.Button2.Hide()
        Form4.Button3.Hide()
        Form4.PictureBox2.Hide()
    End Sub


    ''' <summary>
    ''' Same Form16 checkbox setup as NovoProjeto, but it also hides Form16's Button7 and
    ''' PictureBox2 before showing the form.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form16.CheckBox1.Checked = True
        Form16.CheckBox4.Checked = True
        Form16.Button7.Hide()
        Form16.PictureBox2.Hide()
        Form16.Show()
        Me.Hide()
    End Sub

    Private Sub CréditosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CréditosToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub FundamentaçãoTeóricaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FundamentaçãoTeóricaToolStripMenuItem.Click
        MessageBox.Show("A 'Fundamentação Teórica' do ProBio 1.0 encontra-se na pasta compactada do programa. Ver arquivo *.zip.")
    End Sub

    Private Sub TutorialToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TutorialToolStripMenuItem.Click
        MessageBox.Show("O 'Manual do Usuário' do ProBio 1.0 encontra-se na pasta compactada do programa. Ver arquivo *.zip.")
    End Sub

    Private Sub NovoProjetoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NovoProjetoToolStripMenuItem.Click
        Form16.CheckBox1.Checked = True
        Form16.CheckBox4.Checked = True
        Form16.Show()
        Me.Hide()
        Form16.Show()
        Me.Hide()
    End Sub

    Private Sub AbrirProjetoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AbrirProjetoToolStripMenuItem.Click
        ' Same Form6 and Form4 setup as Button1, but Form4's buttons, group box and picture stay
        ' visible.
        Form6.CheckBox3.Checked = True
        Form6.CheckBox4.Checked = True
        Form6.CheckBox5.Checked = True
        Form6.CheckBox7.Checked = True
        Form4.Show()
        Me.Hide()
        Form4.CheckBox1.Checked = True
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SobreOProBioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SobreOProBioToolStripMenuItem.Click
        Form3.Show()
    End Sub

    Private Sub LegendaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LegendaToolStripMenuItem.Click
        Form20.Show()
    End Sub
End Class
