' Handles loading a saved project from a text file and filling numeric input boxes with preset
' values. The menu handler clears every preset check box, reads thirteen lines into the input
' boxes, then picks the CheckBox1 or CheckBox2 input mode from which boxes are filled; once that
' mode's inputs are complete, it locks them and shows the next stage. Each preset check box writes
' a fixed value into one box and locks it, unchecks the other check boxes that feed the same box,
' and on uncheck empties and unlocks the box. Button6, Button7 and Button8 each check a whole set
' of presets and disable the other sets, and Button5 undoes them. The KeyPress handlers limit what
' can be typed into the boxes.
Imports System.IO
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub AbrirProjetoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirProjetoToolStripMenuItem.Click
        ' These go to Form6's default instance and run before the dialog opens, so they take
        ' effect even when the user cancels.
        Form6.CheckBox3.Checked = True
        Form6.CheckBox4.Checked = True
        Form6.CheckBox5.Checked = True
        Form6.CheckBox7.Checked = True
        ' The filter shows only .txt files; the part before the bar is the label the dialog
        ' displays.
        Dim openFileDialog = New OpenFileDialog()
        openFileDialog.Filter = "texto|*.txt"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Unchecking must come before the reads. Each preset handler in this class empties and
            ' unlocks its box when its check box goes from checked to unchecked, so doing it
            ' afterwards would blank the loaded values. A box that is already unchecked raises no
            ' event and leaves its text alone.
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            CheckBox9.Checked = False
            CheckBox10.Checked = False
            CheckBox11.Checked = False
            CheckBox12.Checked = False
            CheckBox13.Checked = False
            CheckBox14.Checked = False
            CheckBox15.Checked = False
            CheckBox16.Checked = False
            CheckBox17.Checked = False
            CheckBox18.Checked = False
            CheckBox19.Checked = False
            CheckBox20.Checked = False
            CheckBox22.Checked = False
            CheckBox23.Checked = False
            CheckBox24.Checked = False
            CheckBox27.Checked = False
            CheckBox28.Checked = False
            CheckBox29.Checked = False
            CheckBox30.Checked = False
            CheckBox31.Checked = False
            CheckBox33.Checked = False
            CheckBox34.Checked = False
            CheckBox35.Checked = False

            ' Undoes the disabling done by Button6, Button7 or Button8, so any preset set can be
            ' picked again after loading.
            Button6.Enabled = True
            Button7.Enabled = True
            Button8.Enabled = True
            GroupBox3.Enabled = True
            GroupBox4.Enabled = True
            GroupBox5.Enabled = True
            CheckBox3.Enabled = True
            CheckBox4.Enabled = True
            CheckBox5.Enabled = True
            CheckBox6.Enabled = True
            CheckBox7.Enabled = True
            CheckBox8.Enabled = True
            CheckBox9.Enabled = True
            CheckBox10.Enabled = True
            CheckBox11.Enabled = True
            CheckBox12.Enabled = True
            CheckBox13.Enabled = True
            CheckBox14.Enabled = True
            CheckBox15.Enabled = True
            CheckBox16.Enabled = True
            CheckBox17.Enabled = True
            CheckBox18.Enabled = True
            CheckBox19.Enabled = True
            CheckBox20.Enabled = True
            CheckBox22.Enabled = True
            CheckBox23.Enabled = True
            CheckBox24.Enabled = True
            CheckBox27.Enabled = True
            CheckBox28.Enabled = True
            CheckBox29.Enabled = True
            CheckBox30.Enabled = True
            CheckBox31.Enabled = True
            CheckBox33.Enabled = True
            CheckBox34.Enabled = True
            CheckBox35.Enabled = True

            ' OpenTextFileReader returns a StreamReader on the chosen path; it is closed after the
            ' thirteenth read.
            Dim Fileread As StreamReader = My.Computer.FileSystem.OpenTextFileReader(openFileDialog.FileName)


            ' The file holds one value per line, with no header, in the fixed order a, b, c, d, g,
            ' h, i, j, k, l, p, m, o; p sits between l and m. Once the file runs out, ReadLine
            ' returns Nothing for each remaining box.
            a.Text = Fileread.ReadLine()
            b.Text = Fileread.ReadLine()
            c.Text = Fileread.ReadLine()
            d.Text = Fileread.ReadLine()
            g.Text = Fileread.ReadLine()
            h.Text = Fileread.ReadLine()
            i.Text = Fileread.ReadLine()
            j.Text = Fileread.ReadLine()
            k.Text = Fileread.ReadLine()
            l.Text = Fileread.ReadLine()
            p.Text = Fileread.ReadLine()

            m.Text = Fileread.ReadLine()
            o.Text = Fileread.ReadLine()
            ' Close releases the file before the mode checks below, which only look at the boxes.
            Fileread.Close()
        End If

        ' This and the checks below run whether or not a file was chosen, so a cancelled dialog
        ' still re-evaluates the boxes as they stand. A filled d selects CheckBox2 mode.
        If Not d.Text = "" Then
            CheckBox2.Checked = True
            CheckBox1.Checked = False
        End If
        ' This runs second, so it wins. A file with a, b and d all filled ends in CheckBox1 mode.
        ' When neither condition holds, CheckBox1 and CheckBox2 keep whatever state they had.
        If (Not a.Text = "") And (Not b.Text = "") Then
            CheckBox2.Checked = False
            CheckBox1.Checked = True
        End If
        ' Once a mode holds and all its base inputs are filled, the base inputs and the mode boxes
        ' are locked and the next stage's controls are shown.
        If CheckBox1.Checked = True Then
            ' CheckBox1 mode needs a, b and c. On success it also locks d, although this mode does
            ' not require it.
            If (Not a.Text = "") And (Not b.Text = "") And (Not c.Text = "") Then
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
            Else
                ' On failure nothing is locked or shown, so the user can complete the boxes and
                ' reopen.
                MessageBox.Show("Todos os campos (população, contribuição de esgoto e DQO afluente) devem ser preenchidos.")
            End If
        End If
        ' CheckBox2 mode needs only d and c; the rest of the block matches the CheckBox1 success
        ' path.
        If CheckBox2.Checked = True Then
            If (Not d.Text = "") And (Not c.Text = "") Then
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
            Else
                MessageBox.Show("Todos os campos (Vazão e DQO afluente) devem ser preenchidos.")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills g from c: 20 when c is at most 500, otherwise 80. CheckBox3 and CheckBox27 are the
    ''' other sources for g.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged

        If CheckBox16.Checked = True Then
            ' The siblings are unchecked before g is written. CheckBox27's handler empties g when
            ' it turns off, so reversing the order would wipe the new value.
            CheckBox3.Checked = False
            CheckBox27.Checked = False
            ' The CheckBox1 and CheckBox2 branches are identical. With neither mode checked, g is
            ' left unchanged and unlocked even though the box shows checked.
            If CheckBox1.Checked = True Then
                ' Val reads c as Button9 does, so an empty c counts as 0 and gives 20.
                If Val(c.Text) <= 500 Then
                    g.Text = 20
                    g.Enabled = False
                End If
                ' Val reads only '.' as a decimal point and stops at the first other character.
                ' "600" gives 80, "500" gives 20, and "1,5" reads as 1 and gives 20.
                If Val(c.Text) > 500 Then
                    g.Text = 80
                    g.Enabled = False
                End If
            End If
            If CheckBox2.Checked = True Then
                If Val(c.Text) <= 500 Then
                    g.Text = 20
                    g.Enabled = False
                End If
                If Val(c.Text) > 500 Then
                    g.Text = 80
                    g.Enabled = False
                End If
            End If
        End If
        ' Unchecking, whether by the user, a sibling handler or Button5, always empties g and
        ' unlocks it for manual entry.
        If CheckBox16.Checked = False Then
            g.Text = ""
            g.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fixes h at 60; CheckBox4 and CheckBox30 (70) are the alternatives for h and are turned off
    ''' first.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            CheckBox4.Checked = False
            CheckBox30.Checked = False
            ' The number is turned into text by Visual Basic's implicit conversion before it
            ' reaches Text.
            h.Text = 60
            h.Enabled = False
        End If
        If CheckBox19.Checked = False Then
            h.Text = ""
            h.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Fixes i at 80; CheckBox5 and CheckBox34 (70) are its alternatives.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.Checked = True Then
            CheckBox5.Checked = False
            CheckBox34.Checked = False
            i.Text = 80
            i.Enabled = False
        End If
        If CheckBox23.Checked = False Then
            i.Text = ""
            i.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Fixes j at 0.15; CheckBox7 and CheckBox33 are its alternatives, and CheckBox33 writes the
    ''' same value.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = True Then
            CheckBox7.Checked = False
            CheckBox33.Checked = False
            ' Converting a Double to text uses the current culture, so the box may show "0,15"
            ' under a comma-decimal culture; the KeyPress filter accepts both separators.
            j.Text = 0.15
            j.Enabled = False
        End If
        If CheckBox22.Checked = False Then
            j.Text = ""
            j.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fixes k at 0.213; CheckBox6 and CheckBox29 are its alternatives, and CheckBox29 writes the
    ''' same value.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            CheckBox6.Checked = False
            CheckBox29.Checked = False

            k.Text = 0.213
            k.Enabled = False
        End If
        If CheckBox18.Checked = False Then
            k.Text = ""
            k.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fixes l at 25; CheckBox12 and CheckBox31 (also 25) are its alternatives.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            CheckBox12.Checked = False
            CheckBox31.Checked = False

            l.Text = 25
            l.Enabled = False
        End If
        If CheckBox20.Checked = False Then
            l.Text = ""
            l.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fixes m at 7.5; CheckBox35 gives 2.5 instead, and CheckBox11 is the other alternative.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.Checked = True Then
            CheckBox11.Checked = False
            CheckBox35.Checked = False

            m.Text = 7.5
            m.Enabled = False
        End If
        If CheckBox24.Checked = False Then
            m.Text = ""
            m.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fixes o at 7.5; CheckBox28 gives 2.5 instead, and CheckBox9 is the other alternative.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = True Then
            CheckBox9.Checked = False
            CheckBox28.Checked = False
            o.Text = 7.5
            o.Enabled = False
        End If
        If CheckBox17.Checked = False Then
            o.Text = ""
            o.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fills g from c: 10 when c is at most 500, otherwise 40, or half of CheckBox16's values.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged


        If CheckBox27.Checked = True Then
            CheckBox16.Checked = False
            CheckBox3.Checked = False

            ' Both branches are the same, so unlike CheckBox16 this fills g whatever the mode,
            ' including when neither mode is checked.
            If CheckBox2.Checked = False Then
                ' Val here as well, so an empty c gives 10.
                If Val(c.Text) <= 500 Then
                    g.Text = 10
                    g.Enabled = False
                End If
                If Val(c.Text) > 500 Then
                    g.Text = 40
                    g.Enabled = False
                End If
            End If
            If CheckBox2.Checked = True Then
                If Val(c.Text) <= 500 Then
                    g.Text = 10
                    g.Enabled = False
                End If
                If Val(c.Text) > 500 Then
                    g.Text = 40
                    g.Enabled = False
                End If
            End If
        End If
        ' Like every preset here, turning off empties and unlocks the box, even if a sibling has
        ' just written it.
        If CheckBox27.Checked = False Then

            g.Text = ""
            g.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Fixes h at 70, the alternative to CheckBox19's 60.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            CheckBox4.Checked = False
            CheckBox19.Checked = False
            h.Text = 70
            h.Enabled = False
        End If
        If CheckBox30.Checked = False Then
            h.Text = ""
            h.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fixes i at 70, the alternative to CheckBox23's 80.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked = True Then
            CheckBox5.Checked = False
            CheckBox23.Checked = False
            i.Text = 70
            i.Enabled = False
        End If
        If CheckBox34.Checked = False Then
            i.Text = ""
            i.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same value for j as CheckBox22; only the set it belongs to differs.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If CheckBox33.Checked = True Then
            CheckBox7.Checked = False
            CheckBox22.Checked = False

            j.Text = 0.15
            j.Enabled = False
        End If
        If CheckBox33.Checked = False Then
            j.Text = ""
            j.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same value for k as CheckBox18; only the set it belongs to differs.
    ''' </summary>
    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        If CheckBox29.Checked = True Then
            CheckBox6.Checked = False
            CheckBox18.Checked = False
            k.Text = 0.213
            k.Enabled = False
        End If
        If CheckBox29.Checked = False Then
            k.Text = ""
            k.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same value for l as CheckBox20; only the set it belongs to differs.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.Checked = True Then
            CheckBox12.Checked = False
            CheckBox20.Checked = False
            l.Text = 25
            l.Enabled = False
        End If
        If CheckBox31.Checked = False Then
            l.Text = ""
            l.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fixes m at 2.5, the alternative to CheckBox24's 7.5.
    ''' </summary>
    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If CheckBox35.Checked = True Then
            CheckBox11.Checked = False
            CheckBox24.Checked = False
            m.Text = 2.5
            m.Enabled = False
        End If
        If CheckBox35.Checked = False Then
            m.Text = ""
            m.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fixes o at 2.5, the alternative to CheckBox17's 7.5.
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = True Then
            CheckBox9.Checked = False
            CheckBox17.Checked = False

            o.Text = 2.5
            o.Enabled = False
        End If
        If CheckBox28.Checked = False Then
            o.Text = ""
            o.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears every preset. Each uncheck fires the matching handler, which empties and unlocks its
    ''' box. CheckBox13 and CheckBox15 are left untouched, since the mode checks lock them.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox14.Checked = False
        CheckBox16.Checked = False
        CheckBox17.Checked = False
        CheckBox18.Checked = False
        CheckBox19.Checked = False
        CheckBox20.Checked = False
        CheckBox22.Checked = False
        CheckBox23.Checked = False
        CheckBox24.Checked = False
        CheckBox27.Checked = False
        CheckBox28.Checked = False
        CheckBox29.Checked = False
        CheckBox30.Checked = False
        CheckBox31.Checked = False
        CheckBox33.Checked = False
        CheckBox34.Checked = False
        CheckBox35.Checked = False

        ' Restores all three preset buttons, their group boxes and the individual check boxes, so
        ' any set can be applied again.
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        GroupBox3.Enabled = True
        GroupBox4.Enabled = True
        GroupBox5.Enabled = True
        CheckBox3.Enabled = True
        CheckBox4.Enabled = True
        CheckBox5.Enabled = True
        CheckBox6.Enabled = True
        CheckBox7.Enabled = True
        CheckBox8.Enabled = True
        CheckBox9.Enabled = True
        CheckBox10.Enabled = True
        CheckBox11.Enabled = True
        CheckBox12.Enabled = True
        CheckBox14.Enabled = True
        CheckBox16.Enabled = True
        CheckBox17.Enabled = True
        CheckBox18.Enabled = True
        CheckBox19.Enabled = True
        CheckBox20.Enabled = True
        CheckBox22.Enabled = True
        CheckBox23.Enabled = True
        CheckBox24.Enabled = True
        CheckBox27.Enabled = True
        CheckBox28.Enabled = True
        CheckBox29.Enabled = True
        CheckBox30.Enabled = True
        CheckBox31.Enabled = True
        CheckBox33.Enabled = True
        CheckBox34.Enabled = True
        CheckBox35.Enabled = True

    End Sub

    ''' <summary>
    ''' Applies the CheckBox8 and CheckBox16 to CheckBox24 set. Each check fires its handler, which
    ''' fills and locks one box and turns off that box's siblings. The g value still depends on c
    ''' and the mode, as in CheckBox16's handler.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        CheckBox8.Checked = True
        CheckBox16.Checked = True
        CheckBox17.Checked = True
        CheckBox18.Checked = True
        CheckBox19.Checked = True
        CheckBox20.Checked = True
        CheckBox22.Checked = True
        CheckBox23.Checked = True
        CheckBox24.Checked = True
        ' Only GroupBox4 and Button6 stay enabled, so no other set can be mixed in until Button5
        ' runs.
        Button7.Enabled = False
        GroupBox3.Enabled = False
        Button8.Enabled = False
        GroupBox5.Enabled = False
        CheckBox3.Enabled = False
        CheckBox4.Enabled = False
        CheckBox5.Enabled = False
        CheckBox6.Enabled = False
        CheckBox7.Enabled = False
        CheckBox9.Enabled = False
        CheckBox10.Enabled = False
        CheckBox12.Enabled = False
        CheckBox14.Enabled = False
        CheckBox27.Enabled = False

        CheckBox28.Enabled = False
        CheckBox29.Enabled = False
        CheckBox30.Enabled = False
        CheckBox31.Enabled = False
        CheckBox33.Enabled = False
        CheckBox34.Enabled = False
        CheckBox35.Enabled = False
    End Sub

    ''' <summary>
    ''' Applies the CheckBox3 to CheckBox12 set, skipping CheckBox8, and leaves GroupBox3 as the
    ''' only group enabled.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        CheckBox3.Checked = True
        CheckBox4.Checked = True
        CheckBox5.Checked = True
        CheckBox6.Checked = True
        CheckBox7.Checked = True

        CheckBox9.Checked = True
        CheckBox10.Checked = True
        CheckBox11.Checked = True
        CheckBox12.Checked = True
        ' Disabling rather than unchecking leaves the other sets' boxes in whatever state they
        ' were in.
        Button6.Enabled = False
        GroupBox4.Enabled = False
        Button8.Enabled = False
        GroupBox5.Enabled = False
        CheckBox27.Enabled = False

        CheckBox28.Enabled = False
        CheckBox29.Enabled = False
        CheckBox30.Enabled = False
        CheckBox31.Enabled = False
        CheckBox33.Enabled = False
        CheckBox34.Enabled = False
        CheckBox35.Enabled = False

        CheckBox8.Enabled = False
        CheckBox14.Enabled = False
        CheckBox16.Enabled = False
        CheckBox17.Enabled = False
        CheckBox18.Enabled = False
        CheckBox19.Enabled = False
        CheckBox20.Enabled = False
        CheckBox22.Enabled = False
        CheckBox23.Enabled = False
        CheckBox24.Enabled = False
    End Sub

    ''' <summary>
    ''' Applies CheckBox14 and the CheckBox27 to CheckBox35 set. Through CheckBox27, g becomes 10 or
    ''' 40 from c regardless of mode.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        CheckBox27.Checked = True
        CheckBox28.Checked = True
        CheckBox29.Checked = True
        CheckBox30.Checked = True
        CheckBox31.Checked = True
        CheckBox14.Checked = True
        CheckBox33.Checked = True
        CheckBox34.Checked = True
        CheckBox35.Checked = True
        ' GroupBox5 is the only group left enabled.
        Button6.Enabled = False
        GroupBox3.Enabled = False
        Button7.Enabled = False
        GroupBox4.Enabled = False


        CheckBox3.Enabled = False
        CheckBox4.Enabled = False
        CheckBox5.Enabled = False
        CheckBox6.Enabled = False
        CheckBox7.Enabled = False

        CheckBox9.Enabled = False
        CheckBox11.Enabled = False
        CheckBox12.Enabled = False
        CheckBox8.Enabled = False
        CheckBox10.Enabled = False
        CheckBox16.Enabled = False
        CheckBox17.Enabled = False
        CheckBox18.Enabled = False
        CheckBox19.Enabled = False
        CheckBox20.Enabled = False
        CheckBox22.Enabled = False
        CheckBox23.Enabled = False
        CheckBox24.Enabled = False
    End Sub

    ''' <summary>
    ''' Setting Handled drops the keystroke before it reaches the box. Digits, backspace, '.' and
    ''' ',' pass.
    ''' </summary>
    Private Sub a_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles a.KeyPress
        ' Char.IsNumber also accepts other Unicode numeric characters, and nothing limits
        ' separators to one. "1.2.3" can be typed, and Val would read it as 1.2.
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter as a_KeyPress, applied to b.
    ''' </summary>
    Private Sub b_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles b.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If
    End Sub

    Private Sub c_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter, applied to d, which holds the CheckBox2-mode value.
    ''' </summary>
    Private Sub d_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles d.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    Private Sub f_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter for g, which only matters while no preset has locked the box.
    ''' </summary>
    Private Sub g_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter for h.
    ''' </summary>
    Private Sub h_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles h.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter for i.
    ''' </summary>
    Private Sub i_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles i.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter for j. Both separators pass because values in j may be fractional, such as 0.15.
    ''' </summary>
    Private Sub j_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles j.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter for k.
    ''' </summary>
    Private Sub k_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter for l.
    ''' </summary>
    Private Sub l_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles l.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter for m.
    ''' </summary>
    Private Sub m_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles m.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

    Private Sub n_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "," Then
            e.Handled = True
        End If

    End Sub

End Class
