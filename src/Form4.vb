' Form4 collects values in text boxes named by letters and lets check boxes fill some of those
' boxes with fixed values. CheckBox1 and CheckBox2 pick one of two input modes. Each mode switch
' resets every option check box and, through their own CheckedChanged handlers, the boxes they
' locked. The mode handlers set each other's Checked property, so one user click runs both
' handlers in a chain. Button2 checks that the fields the active mode needs are filled, then opens
' Form5. Button3 writes the fields to a text file, and the menu handlers reset the form or open
' other forms.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' b is enabled, disabled and emptied together with a by the mode handlers. Button2 requires it
    ''' only in the CheckBox1 mode, and Button3 writes it as the second line.
    ''' </summary>
    Friend WithEvents b As System.Windows.Forms.TextBox
    ''' <summary>
    ''' d is the field the CheckBox2 mode needs in place of a and b. It is disabled and emptied
    ''' whenever the CheckBox1 mode is entered, and Button3 writes it as the fourth line.
    ''' </summary>
    Friend WithEvents d As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' g is set to 15 or 60 and locked by CheckBox3. When CheckBox3 is unchecked, g is emptied and
    ''' unlocked again.
    ''' </summary>
    Friend WithEvents g As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each of o, m, l, k, j, i and h is paired with one check box that writes a fixed value into
    ''' it and disables it: o with CheckBox9, m with CheckBox11, l with CheckBox12, k with
    ''' CheckBox6, j with CheckBox7, i with CheckBox5 and h with CheckBox4.
    ''' </summary>
    Friend WithEvents o As System.Windows.Forms.TextBox
    Friend WithEvents m As System.Windows.Forms.TextBox
    Friend WithEvents l As System.Windows.Forms.TextBox
    Friend WithEvents k As System.Windows.Forms.TextBox
    Friend WithEvents j As System.Windows.Forms.TextBox
    Friend WithEvents i As System.Windows.Forms.TextBox
    Friend WithEvents h As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button2 and Button3 are hidden by every branch of both mode handlers, together with
    ''' GroupBox2 and PictureBox2.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' a is enabled only in the CheckBox1 mode, and it is emptied whenever the CheckBox2 mode is
    ''' entered.
    ''' </summary>
    Friend WithEvents a As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckBox3 reads c with Val to choose g's value. Both modes require c. Of the mode branches,
    ''' only the checked CheckBox1 branch sets c's Enabled state.
    ''' </summary>
    Friend WithEvents c As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' p has no check box that fills it. Both modes require it, and Button3 writes it as the
    ''' eleventh line, before m and o.
    ''' </summary>
    Friend WithEvents p As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Switches the form between the two input modes. It is raised both by the user and by code
    ''' that assigns CheckBox1.Checked, including CheckBox2's handler and the new-project menu item.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' The two branches are separate Ifs that each test the live value. With the cascade below,
        ' CheckBox1 ends up unchanged, so only one branch runs per event.
        If CheckBox1.Checked = True Then
            a.Enabled = True
            b.Enabled = True
            c.Enabled = True
            CheckBox13.Enabled = True
            CheckBox15.Enabled = True
            ' This raises CheckBox2's handler only if CheckBox2 was checked. That handler's
            ' unchecked branch then empties d, sets CheckBox1 to True (already True, so no new
            ' event) and resets all the options before control returns here.
            CheckBox2.Checked = False
            d.Enabled = False
            d.Text = ""
            GroupBox2.Hide()
            Button2.Hide()
            Button3.Hide()
            ' The unchecks that follow raise each box's own handler only when that box was
            ' checked. For CheckBox3 to CheckBox12, that handler empties and re-enables the paired
            ' text box, so every fixed value is removed on a mode switch.
            PictureBox2.Hide()

            '---------------------------------------desmarcar tudo----------------------------------------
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

            '---------------------------------------------Habilitar----------------------------------------
            Button6.Enabled = True
            Button7.Enabled = True
            Button8.Enabled = True
            ' The option groups and buttons are re-enabled on every switch, so a mode change
            ' always leaves every option available and unchecked.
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
        End If

        ' This branch is reached when the user unchecks CheckBox1, or when CheckBox2's handler
        ' sets it to False.
        If CheckBox1.Checked = False Then
            a.Enabled = False
            b.Enabled = False
            CheckBox13.Enabled = False
            a.Text = ""
            b.Text = ""
            ' Checking CheckBox2 runs its checked branch first. That branch unchecks and disables
            ' CheckBox13, empties a and b, and enables d. Setting CheckBox1 to False inside it
            ' raises nothing, because the value is already False.
            CheckBox2.Checked = True
            d.Enabled = True
            GroupBox2.Hide()
            Button2.Hide()
            Button3.Hide()
            PictureBox2.Hide()

            '---------------------------------------desmarcar tudo----------------------------------------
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


            '---------------------------------------------Habilitar----------------------------------------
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
        End If

    End Sub

    ''' <summary>
    ''' This is the mirror of CheckBox1's handler, and the two keep exactly one of the two boxes
    ''' checked. For example, when the user checks CheckBox2 while CheckBox1 is checked, this
    ''' handler sets CheckBox1 to False. CheckBox1's handler then sets CheckBox2 to True, which is
    ''' already the case, resets the options and returns here, where the same reset runs a second
    ''' time.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then
            ' CheckBox13 is unchecked as well as disabled, so a value it held in the CheckBox1
            ' mode does not survive into this mode.
            CheckBox13.Enabled = False
            CheckBox13.Checked = False
            ' This hands control to CheckBox1's unchecked branch when CheckBox1 was checked. That
            ' branch re-asserts CheckBox2 and resets the options before this handler continues.
            CheckBox1.Checked = False
            a.Enabled = False
            b.Enabled = False
            a.Text = ""
            b.Text = ""
            d.Enabled = True
            GroupBox2.Hide()
            Button2.Hide()
            Button3.Hide()
            PictureBox2.Hide()

            '---------------------------------------desmarcar tudo----------------------------------------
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


            '---------------------------------------------Habilitar----------------------------------------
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

        End If

        ' This branch runs when CheckBox2 is unchecked by the user or by CheckBox1's checked
        ' branch. It forces the CheckBox1 mode so that one of the two modes is always active.
        If CheckBox2.Checked = False Then
            d.Enabled = False
            d.Text = ""
            ' When CheckBox1 was unchecked, this raises its checked branch, which enables a, b and
            ' c and sets CheckBox2 to False again without a new event.
            CheckBox1.Checked = True
            a.Enabled = True
            b.Enabled = True
            CheckBox13.Enabled = True
            GroupBox2.Hide()
            Button2.Hide()
            Button3.Hide()
            PictureBox2.Hide()

            '---------------------------------------desmarcar tudo----------------------------------------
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


            '---------------------------------------------Habilitar----------------------------------------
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
        End If

    End Sub

    ''' <summary>
    ''' This fills and locks g from c's current value at the moment of checking. Editing c
    ''' afterwards does not update g until CheckBox3 is toggled again.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        If CheckBox3.Checked = True Then
            ' CheckBox16 and CheckBox27 are cleared so that neither stays checked alongside
            ' CheckBox3; their own handlers run if they were checked.
            CheckBox16.Checked = False
            CheckBox27.Checked = False
            ' The branches for the two modes assign identical values, so only c decides the
            ' result.
            If CheckBox2.Checked = False Then

                ' Val reads c as Button9 does, so an empty c counts as 0 and gives 15.
                ' Example: c = 500 gives g = 15, and c = 501 gives g = 60.
                If Val(c.Text) <= 500 Then
                    ' The Integer is converted to the string "15" by Visual Basic's implicit
                    ' conversion.
                    g.Text = 15
                    g.Enabled = False
                End If

                ' Val stops at the first character it cannot read and always uses a period as the
                ' decimal point. For example, "600,5" reads as 600 and gives 60, while "5e2" reads
                ' as 500 and gives 15.
                If Val(c.Text) > 500 Then
                    g.Text = 60
                    g.Enabled = False
                End If
            End If

            If CheckBox2.Checked = True Then


                If Val(c.Text) <= 500 Then
                    g.Text = 15
                    g.Enabled = False
                End If

                If Val(c.Text) > 500 Then
                    g.Text = 60
                    g.Enabled = False
                End If
            End If
        End If
        ' Unchecking empties g and unlocks it, whether g was set by this box or typed by hand.
        If CheckBox3.Checked = False Then
            g.Text = ""
            g.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This follows the same pattern as the other option boxes. It clears the two competing boxes
    ''' CheckBox19 and CheckBox30, writes 65 into h and disables h. Unchecking empties and
    ''' re-enables h.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

        If CheckBox4.Checked = True Then
            CheckBox19.Checked = False
            CheckBox30.Checked = False
            h.Text = 65
            h.Enabled = False
        End If
        If CheckBox4.Checked = False Then
            h.Text = ""
            h.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Checking this box clears CheckBox23 and CheckBox34, fixes i at 75 and locks it. Unchecking
    ''' empties i and unlocks it.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged

        If CheckBox5.Checked = True Then
            CheckBox23.Checked = False
            CheckBox34.Checked = False
            i.Text = 75
            i.Enabled = False
        End If
        If CheckBox5.Checked = False Then
            i.Text = ""
            i.Enabled = True

        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

        If CheckBox7.Checked = True Then
            CheckBox22.Checked = False
            CheckBox33.Checked = False
            ' The Double is converted to text with the current culture's decimal separator, so j
            ' shows "0,15" where a comma is the separator.
            j.Text = 0.15
            j.Enabled = False
        End If
        If CheckBox7.Checked = False Then
            j.Text = ""
            j.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Checking this box clears CheckBox18 and CheckBox29 and writes 0.213 into k. That text also
    ''' follows the current culture's decimal separator.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged

        If CheckBox6.Checked = True Then
            CheckBox18.Checked = False
            CheckBox29.Checked = False
            k.Text = 0.213
            k.Enabled = False
        End If
        If CheckBox6.Checked = False Then
            k.Text = ""
            k.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Checking this box clears CheckBox20 and CheckBox31, fixes l at 25 and locks it. Unchecking
    ''' empties l and unlocks it.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged

        If CheckBox12.Checked = True Then
            CheckBox20.Checked = False
            CheckBox31.Checked = False
            l.Text = 25
            l.Enabled = False
        End If
        If CheckBox12.Checked = False Then
            l.Text = ""
            l.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Checking this box clears CheckBox35 and CheckBox24, fixes m at 5 and locks it. Unchecking
    ''' empties m and unlocks it.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged

        If CheckBox11.Checked = True Then
            CheckBox35.Checked = False
            CheckBox24.Checked = False
            m.Text = 5
            m.Enabled = False
        End If
        If CheckBox11.Checked = False Then
            m.Text = ""
            m.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Checking this box clears CheckBox17 and CheckBox28, fixes o at 5 and locks it. Unchecking
    ''' empties o and unlocks it.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged

        If CheckBox9.Checked = True Then
            CheckBox17.Checked = False
            CheckBox28.Checked = False
            o.Text = 5
            o.Enabled = False
        End If
        If CheckBox9.Checked = False Then
            o.Text = ""
            o.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Shows Form1's default instance, then closes this form rather than hiding it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the fields required by the active mode and moves on to Form5 only when all of them
    ''' are filled.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If CheckBox1.Checked = True Then
            ' The second condition is the exact negation of this one, so exactly one of the
            ' message or the navigation happens. A field holding only spaces counts as filled,
            ' because only the empty string is tested.
            If (a.Text = "" Or b.Text = "" Or c.Text = "" Or g.Text = "" Or h.Text = "" Or i.Text = "" Or j.Text = "" Or k.Text = "" Or l.Text = "" Or m.Text = "" Or o.Text = "" Or p.Text = "") Then

                MessageBox.Show("Todos os campos devem ser preenchidos!")
            End If
            If (a.Text <> "" And b.Text <> "" And c.Text <> "" And g.Text <> "" And h.Text <> "" And i.Text <> "" And j.Text <> "" And k.Text <> "" And l.Text <> "" And m.Text <> "" And o.Text <> "" And p.Text <> "") Then
                '------------------------------------Chamada do Form5-----------------------------------------------
                Form5.Show()
                ' Hiding, not closing, keeps this form's default instance and the values in its
                ' fields.
                Me.Hide()
            End If
        End If

        ' This mode swaps a and b for d and otherwise requires the same fields. If neither mode
        ' box is checked, the button does nothing.
        If CheckBox2.Checked = True Then
            If (c.Text = "" Or d.Text = "" Or g.Text = "" Or h.Text = "" Or i.Text = "" Or j.Text = "" Or k.Text = "" Or l.Text = "" Or m.Text = "" Or o.Text = "" Or p.Text = "") Then
                MessageBox.Show("Todos os campos devem ser preenchidos!")
            End If
            If (d.Text <> "" And c.Text <> "" And g.Text <> "" And h.Text <> "" And i.Text <> "" And j.Text <> "" And k.Text <> "" And l.Text <> "" And m.Text <> "" And o.Text <> "" And p.Text <> "") Then
                '------------------------------------Chamada do Form5-----------------------------------------------
                Form5.Show()
                Me.Hide()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens Form6's default instance alongside this form without hiding it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        '------------------------------------Chamada do Form6-----------------------------------------------
        Form6.Show()
    End Sub

    ''' <summary>
    ''' Writes the fields to a text file the user chooses, one value per line. Cancelling the dialog
    ''' writes nothing.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim salvar As New SaveFileDialog
        salvar.Filter = "texto|*.txt"
        ' The name is emptied so that the dialog does not start with a name from an earlier save.
        salvar.FileName = ""
        If salvar.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' This StreamWriter constructor overwrites an existing file of the same name rather
            ' than appending to it.
            Dim objNewStreamWriter As New System.IO.StreamWriter(salvar.FileName)
            ' An empty field still produces an empty line, so the file always has thirteen lines
            ' in this order: a, b, c, d, g, h, i, j, k, l, p, m, o.
            objNewStreamWriter.Write(a.Text & vbNewLine)
            objNewStreamWriter.Write(b.Text & vbNewLine)
            objNewStreamWriter.Write(c.Text & vbNewLine)
            objNewStreamWriter.Write(d.Text & vbNewLine)
            objNewStreamWriter.Write(g.Text & vbNewLine)
            objNewStreamWriter.Write(h.Text & vbNewLine)
            objNewStreamWriter.Write(i.Text & vbNewLine)
            objNewStreamWriter.Write(j.Text & vbNewLine)
            objNewStreamWriter.Write(k.Text & vbNewLine)
            objNewStreamWriter.Write(l.Text & vbNewLine)
            objNewStreamWriter.Write(p.Text & vbNewLine)
            objNewStreamWriter.Write(m.Text & vbNewLine)
            objNewStreamWriter.Write(o.Text & vbNewLine)
            ' Closing flushes the buffered text to disk. The success message appears only after
            ' that.
            objNewStreamWriter.Close()
            MessageBox.Show("Dados salvos com sucesso!")
        End If
    End Sub

    ''' <summary>
    ''' Resets the form to a fresh CheckBox1-mode state with every field empty and every option
    ''' unchecked and enabled. It also checks four boxes on Form6's default instance.
    ''' </summary>
    Private Sub NovoProjetoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovoProjetoToolStripMenuItem.Click
        Form6.CheckBox3.Checked = True
        Form6.CheckBox4.Checked = True
        Form6.CheckBox5.Checked = True
        Form6.CheckBox7.Checked = True


        ' This raises CheckBox1's handler only if the form was in the CheckBox2 mode. That handler
        ' switches modes and resets the options once before the resets below repeat the work.
        CheckBox1.Checked = True
        CheckBox1.Enabled = True
        CheckBox2.Enabled = True
        a.Enabled = True
        b.Enabled = True
        c.Enabled = True
        CheckBox15.Enabled = True
        CheckBox13.Enabled = True

        ' All thirteen fields are emptied directly, which also covers fields that no check box
        ' controls, such as a, b, c, d and p.
        a.Text = ""
        b.Text = ""
        c.Text = ""
        d.Text = ""
        g.Text = ""
        h.Text = ""
        i.Text = ""
        j.Text = ""
        k.Text = ""
        l.Text = ""
        p.Text = ""
        m.Text = ""
        o.Text = ""

        '---------------------------------------desmarcar tudo----------------------------------------
        CheckBox3.Checked = False
        ' Any box still checked raises its handler here, and that handler re-enables its paired
        ' text box after the clearing above.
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

        '---------------------------------------------Habilitar----------------------------------------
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
        ' Only GroupBox2 is hidden here. The mode handlers hide it together with Button2, Button3
        ' and PictureBox2.
        GroupBox2.Hide()
    End Sub

    ''' <summary>
    ''' Shows a fixed message and opens nothing.
    ''' </summary>
    Private Sub FundamentaçãoTeóricaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FundamentaçãoTeóricaToolStripMenuItem.Click
        MessageBox.Show("A 'Fundamentação Teórica' do ProBio 1.0 encontra-se na pasta compactada do programa. Ver arquivo *.zip.")
    End Sub

    ''' <summary>
    ''' Shows a fixed message, the same way as the menu item above.
    ''' </summary>
    Private Sub TutorialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutorialToolStripMenuItem.Click
        MessageBox.Show("O 'Manual do Usuário' do ProBio 1.0 encontra-se na pasta compactada do programa. Ver arquivo *.zip.")
    End Sub

    ''' <summary>
    ''' Shows Form3's default instance without hiding this form.
    ''' </summary>
    Private Sub SobreOProBioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreOProBioToolStripMenuItem.Click
        'Chamar a Form3
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Shows Form2's default instance without hiding this form.
    ''' </summary>
    Private Sub CréditosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CréditosToolStripMenuItem.Click
        'Chamar a Form2
        Form2.Show()

    End Sub

    ''' <summary>
    ''' Closes Form1's default instance first and then this form.
    ''' </summary>
    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Form1.Close()
        Me.Close()
    End Sub

End Class
