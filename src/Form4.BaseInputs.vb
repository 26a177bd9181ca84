' Collects the base inputs for a sewage calculation in one of two modes, then locks them before
' the next step. CheckBox1 uses population, per-capita sewage contribution and influent COD (a, b,
' c). CheckBox2 uses flow and influent COD (d, c). Preset boxes fill a field with a fixed value
' and lock it. Button9 validates the checked mode and then locks every input and shows the
' next-step controls. Button10 undoes that lock, so the two buttons must alternate.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button

    Private Sub o_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles o.KeyPress
        ' Setting Handled discards the key, so only digits, backspace, '.' and ',' reach the box.
        ' Several separators can still be typed, so the text may not be a valid number.
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "." And e.KeyChar <> "," Then e.Handled = True
    End Sub

    Private Sub p_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "." And e.KeyChar <> "," Then e.Handled = True
    End Sub
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            ' The integer is turned into the text "180" and the box is locked. Unchecking clears
            ' the box instead of restoring what the user had typed.
            b.Text = 180
            b.Enabled = False
        End If
        If CheckBox13.Checked = False Then
            b.Text = ""
            b.Enabled = True
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            c.Text = 500
            c.Enabled = False
        End If
        If CheckBox15.Checked = False Then
            c.Text = ""
            c.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each check shows its own message, so one click can raise several. For example, with
    ''' CheckBox1 checked, a="5000", b="" and c="" there are three messages: contribution empty, COD
    ''' empty, and COD below 180, because Val("") is 0. Nothing is locked in that case.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If CheckBox1.Checked = True Then
            If a.Text = "" Then
                MessageBox.Show("O campo população deve ser preenchido.")
            End If
        End If
        If CheckBox1.Checked = True Then
            If b.Text = "" Then
                MessageBox.Show("O campo contribuição de esgoto por habitante deve ser preenchido.")
            End If
        End If
        If CheckBox1.Checked = True Then
            If c.Text = "" Then
                MessageBox.Show("O campo DQO afluente deve ser preenchido.")
            End If
        End If
        If CheckBox1.Checked = True Then
            If Val(c.Text) < 180 Then
                MessageBox.Show("A DQO afluente mínima deve ser de 180 mg/L")
            End If
        End If
        If CheckBox1.Checked = True Then
            ' This runs only when every check above passes. It disables both mode boxes, both
            ' preset boxes and all four fields, then swaps Button9 for Button10.
            If a.Text <> "" And b.Text <> "" And c.Text <> "" And Val(c.Text) >= 180 Then
                GroupBox2.Show()
                Button2.Show()
                Button3.Show()
                PictureBox2.Show()
                CheckBox1.Enabled = False
                CheckBox2.Enabled = False
                CheckBox13.Enabled = False
                CheckBox15.Enabled = False
                Label15.Enabled = True
                a.Enabled = False
                b.Enabled = False
                c.Enabled = False
                d.Enabled = False
                Button10.Show()
                Button9.Hide()
            End If
        End If

        ' The CheckBox2 block runs separately from the CheckBox1 block. If both boxes are checked,
        ' the COD messages can appear twice.
        If CheckBox2.Checked = True Then
            If d.Text = "" Then
                MessageBox.Show("O campo vazão deve ser preenchido.")
            End If
        End If
        If CheckBox2.Checked = True Then
            If c.Text = "" Then
                MessageBox.Show("O campo DQO afluente deve ser preenchido.")
            End If
        End If
        If CheckBox2.Checked = True Then
            If Val(c.Text) < 180 Then
                MessageBox.Show("A DQO afluente mínima deve ser de 180 mg/L")
            End If
        End If

        If CheckBox2.Checked = True Then
            ' This mode locks without needing a or b to be filled.
            If d.Text <> "" And c.Text <> "" And Val(c.Text) >= 180 Then
                GroupBox2.Show()
                Button2.Show()
                Button3.Show()
                PictureBox2.Show()
                CheckBox1.Enabled = False
                CheckBox2.Enabled = False
                CheckBox13.Enabled = False
                CheckBox15.Enabled = False
                Label15.Enabled = True
                a.Enabled = False
                b.Enabled = False
                c.Enabled = False
                d.Enabled = False
                Button10.Show()
                Button9.Hide()
            End If
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            CheckBox14.Checked = False
            CheckBox10.Checked = False
            ' The Double becomes text using the current culture's decimal separator.
            p.Text = 1.7
            p.Enabled = False
        End If
        If CheckBox8.Checked = False Then
            p.Text = ""
            p.Enabled = True
        End If
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            CheckBox14.Checked = False
            ' Unchecking CheckBox8 here runs its handler, which clears p and re-enables it. The
            ' value must be set after these lines, or it would be wiped. For example, with
            ' CheckBox8 on, checking CheckBox10 first clears p and then sets it to 1.35.
            CheckBox8.Checked = False
            p.Text = 1.35
            p.Enabled = False
        End If
        If CheckBox10.Checked = False Then
            p.Text = ""
            p.Enabled = True
        End If
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            CheckBox8.Checked = False
            CheckBox10.Checked = False
            ' CheckBox8 and CheckBox10 were unchecked just above, and their handlers cleared p, so
            ' this value must come after them.
            p.Text = 1
            p.Enabled = False
        End If
        If CheckBox14.Checked = False Then
            p.Text = ""
            p.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same key filter as field o, applied to field p.
    ''' </summary>
    Private Sub p_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles p.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "." And e.KeyChar <> "," Then e.Handled = True
    End Sub

    ''' <summary>
    ''' This reverses the lock set by Button9, but only for the controls of the input mode that is
    ''' checked, and a field whose preset box is checked stays locked. It then hides the next-step
    ''' controls and itself.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        GroupBox2.Hide()

        If CheckBox1.Checked = True Then
            CheckBox1.Enabled = True
            CheckBox2.Enabled = True
            a.Enabled = True
            ' A preset field stays locked after unlocking. For example, if CheckBox13 is checked,
            ' b keeps "180" and stays disabled.
            b.Enabled = Not CheckBox13.Checked
            c.Enabled = Not CheckBox15.Checked
            CheckBox13.Enabled = True
            CheckBox15.Enabled = True
        End If

        If CheckBox2.Checked = True Then
            CheckBox1.Enabled = True
            CheckBox2.Enabled = True
            ' Field a is not re-enabled in this mode, and neither are b and CheckBox13.
            d.Enabled = True
            c.Enabled = Not CheckBox15.Checked
            CheckBox15.Enabled = True
        End If
        Button2.Hide()
        Button3.Hide()
        PictureBox2.Hide()
        Button9.Show()
        Button10.Hide()
    End Sub

    Private Sub LegendaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LegendaToolStripMenuItem.Click
        ' Shows Form20's default instance.
        Form20.Show()
    End Sub

    ''' <summary>
    ''' Uses the same key filter for the COD field.
    ''' </summary>
    Private Sub c_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles c.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "." And e.KeyChar <> "," Then e.Handled = True
    End Sub
End Class
