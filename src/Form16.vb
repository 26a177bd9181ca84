''' <summary>
''' Quick analysis: the first stage of Form4 alone. Button7 carries the three inputs into Form4 in
''' the population mode with Form4's typical preset set and Form6's constants, so Form5 computes
''' from the same forms as the detailed analysis.
''' </summary>
Public Class Form16

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            b.Text = 180
            b.Enabled = False
        End If
        If CheckBox1.Checked = False Then
            b.Text = ""
            b.Enabled = True
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            c.Text = 500
            c.Enabled = False
        End If
        If CheckBox4.Checked = False Then
            c.Text = ""
            c.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The same checks as Form4.Button9 in the population mode.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If a.Text = "" Then
            MessageBox.Show("O campo população deve ser preenchido.")
        End If
        If b.Text = "" Then
            MessageBox.Show("O campo contribuição de esgoto por habitante deve ser preenchido.")
        End If
        If c.Text = "" Then
            MessageBox.Show("O campo DQO afluente deve ser preenchido.")
        End If
        If Val(c.Text) < 180 Then
            MessageBox.Show("A DQO afluente mínima deve ser de 180 mg/L")
        End If
        If a.Text <> "" And b.Text <> "" And c.Text <> "" And Val(c.Text) >= 180 Then
            Button7.Show()
            PictureBox2.Show()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Form6.CheckBox3.Checked = True
        Form6.CheckBox4.Checked = True
        Form6.CheckBox5.Checked = True
        Form6.CheckBox7.Checked = True
        ' Switching the mode there and back runs Form4's reset, so presets left from an earlier
        ' run are unchecked and the g preset is worked out again from the new c.
        Form4.CheckBox2.Checked = True
        Form4.CheckBox1.Checked = True
        Form4.a.Text = a.Text
        Form4.b.Text = b.Text
        Form4.c.Text = c.Text
        ' The boxes Form4.Button7 checks (typical scenario).
        Form4.CheckBox3.Checked = True
        Form4.CheckBox4.Checked = True
        Form4.CheckBox5.Checked = True
        Form4.CheckBox6.Checked = True
        Form4.CheckBox7.Checked = True
        Form4.CheckBox9.Checked = True
        Form4.CheckBox10.Checked = True
        Form4.CheckBox11.Checked = True
        Form4.CheckBox12.Checked = True
        Form5.Show()
        Me.Hide()
    End Sub

End Class
