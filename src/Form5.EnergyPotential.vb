' Turns the numbers typed on Form4 and Form6 into a chain of derived quantities when Button2 is
' clicked. Each result is written into text boxes on Form19, Form8, Form9, Form10 and Form11, and
' Form10 is then shown. Form4.CheckBox2 selects one of two nearly identical branches: checked, the
' flow vazao is read directly from field d; unchecked, it is computed from fields a and b, and
' field a replaces the derived pop as the per-head divisor. Each branch reads all inputs first and
' then computes in a fixed order, because later results reuse earlier ones held in variables
' declared outside this method, such as b5, c2, c3, e3 and e4.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only one of the two If blocks runs, since the checkbox is either True or False. Both blocks
    ''' write the same set of output boxes, so clicking again after changing mode overwrites every
    ''' displayed value.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        If Form4.CheckBox2.Checked = True Then

            ' Each text box string is converted implicitly on assignment. An empty or non-numeric
            ' box raises InvalidCastException, which shows the all-fields-required message and
            ' exits before any output box changes. Variables assigned before the failing field
            ' keep their new values.
            Try
                a4 = Form4.d.Text
                a5 = Form4.c.Text
                a6 = Form4.g.Text
                a7 = Form4.h.Text
                a8 = Form4.i.Text
                a9 = Form4.j.Text
                a10 = Form4.k.Text
                a11 = Form4.l.Text
                a12 = Form4.m.Text
                a14 = Form4.o.Text
                h1 = Form6.ce1.Text
                h2 = Form6.ce2.Text
                h3 = Form6.ce3.Text
                h4 = Form6.ce4.Text
                fs = Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            ' The two tests cover every a5, so met is always set. The pieces do not share a
            ' formula: for example, a5 = 300 gives 5.4 - 36 + 69.99 + 18 = 57.39 from the cubic,
            ' while a5 = 500 gives 2.95 + 66.219 = 69.169 from the line.
            If a5 <= 400 Then
                met = 0.0000002 * (a5 ^ 3) - 0.0004 * (a5 ^ 2) + 0.2333 * a5 + 18
            End If

            If a5 > 400 Then
                met = 0.0059 * a5 + 66.219
            End If

            ' For example, a11 = 25 gives 6.0625 - 23.5975 + 38.954 = 21.419.
            kh = 0.0097 * (a11 ^ 2) - 0.9439 * a11 + 38.954

            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)

            ' a13 scales kh by met as a fraction and by fs; for example, met 60, fs 1 and kh
            ' 21.419 give 0.6 * 21.419 = 12.85.
            a13 = a15 / 100 * fs * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)

            ' vazao is set here so that the b2 and b3 formulas stay the same in both branches.
            vazao = a4
            'bco2
            b2 = vazao * a5 / 1000
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            'bco3
            b3 = vazao * a6 / 1000
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            'bco4
            b4 = b2 - (a7 / 100) * b2
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            'bco5
            b5 = b2 - b4
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            'bco6
            b6 = b3 * ((a8 / 100) * h3)
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            'bco7
            b7 = b5 * a10
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            'bco8
            b8 = (b7 / b5) * 100
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            'bco9
            b9 = (b6 / b5) * 100
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            'bco11
            c1 = b5 - b6 - b7
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            'bco10
            b10 = (c1 / b5) * 100
            Form19.bco10.Text = String.Format("{0:N1}", b10)

            'pmb1
            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            'pmb2
            c2 = (1 * h2) / (h1 * (273 + a11))
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            'pmb3
            c3 = c1 / c2
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            'pmb4
            c4 = a13 * (a4 / 1000)
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            'pmb5
            c5 = c4 * 4
            Form8.pmb5.Text = String.Format("{0:N1}", c5)
            'pmb6
            c6 = c5 / b5 * 100
            Form8.pmb6.Text = String.Format("{0:N1}", c6)
            'pmb7
            c7 = c5 / c2
            Form8.pmb7.Text = String.Format("{0:N1}", c7)
            'pmb8
            c8 = (c1 - c5) / c2
            Form8.pmb8.Text = String.Format("{0:N1}", c8)
            'pmb9
            c9 = c8 * a12 / 100
            Form8.pmb9.Text = String.Format("{0:N1}", c9)
            'pmb10
            c10 = c8 * a14 / 100
            Form8.pmb10.Text = String.Format("{0:N1}", c10)
            'pmb11
            c11 = (c7 / c3) * 100
            Form8.pmb11.Text = String.Format("{0:N1}", c11)
            'pmb12
            c12 = (c9 / c3) * 100
            Form8.pmb12.Text = String.Format("{0:N1}", c12)
            'pmb13
            c13 = (c10 / c3) * 100
            Form8.pmb13.Text = String.Format("{0:N1}", c13)
            'pmb14
            c14 = c11 + c12 + c13
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            'pmb15
            c15 = c8 - c9 - c10
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            'pmb16
            c16 = (c15 / c3) * 100
            ' c7 + c9 + c10 + c15 = c3, so whenever c3 is nonzero, pmb14 + pmb16 adds up to 100.
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            'pmb17
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N1}", c17)

            '-----
            'pnm1
            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            'pnm2
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            'pnm3
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N1}", d3)
            'pnm4
            d4 = (1 * h2) / (h1 * 273)
            Form9.pnm4.Text = String.Format("{0:N1}", d4)
            'pnm5
            d5 = d1 / d4
            Form9.pnm5.Text = String.Format("{0:N1}", d5)
            'pnm6
            d6 = d2 / d4
            Form9.pnm6.Text = String.Format("{0:N1}", d6)
            'pnm7
            d7 = d3 / d4
            Form9.pnm7.Text = String.Format("{0:N1}", d7)
            'pnm8
            d8 = d5 + d6 + d7
            Form9.pnm8.Text = String.Format("{0:N1}", d8)
            'pnm9
            d9 = d8 * h4
            Form9.pnm9.Text = String.Format("{0:N1}", d9)

            '---
            'pge1
            e1 = c15 * c2
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            'pge2
            e2 = d4
            'pge3
            e3 = e1 / e2
            Form10.pge3.Text = String.Format("{0:N1}", e3)


            'pge6
            ' The three constants multiply to 6.57, so pge6 is e3 * 6.57.
            Form10.pge6.Text = String.Format("{0:N1}", e3 * 0.72 * 0.365 * 25)


            'pge4
            e4 = e3 / (a15 / 100)
            ' e4 divides e3 by met as a fraction, in the same way c17 does for c15.
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            'pge5
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N1}", e5)


            'ru1
            pop = vazao / 0.18
            f1 = e3 * 1000 / pop
            ' The ru boxes use two decimals, except ru7 and ru10, which use one.
            Form11.ru1.Text = String.Format("{0:N2}", f1)

            'ru2
            f2 = e3 / a4
            Form11.ru2.Text = String.Format("{0:N2}", f2)

            'ru3
            f3 = e3 / b5
            Form11.ru3.Text = String.Format("{0:N2}", f3)

            'ru4
            f4 = e4 * 1000 / pop
            Form11.ru4.Text = String.Format("{0:N2}", f4)

            'ru5
            f5 = e4 / a4
            Form11.ru5.Text = String.Format("{0:N2}", f5)

            'ru6
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)

            'ru7
            f7 = e5 / a4
            Form11.ru7.Text = String.Format("{0:N1}", f7)

            'ru8
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)

            'ru9
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)

            'ru10
            f10 = e5 / pop
            Form11.ru10.Text = String.Format("{0:N1}", f10)

            'bco12
            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)

            'bco14
            g3 = c7 / c3 * 100
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            'bco13
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)

        End If

        If Form4.CheckBox2.Checked = False Then

            ' a4 is not read in this branch; the flow comes from a and b instead.
            Try
                a1 = Form4.a.Text
                a2 = Form4.b.Text
                a5 = Form4.c.Text
                a6 = Form4.g.Text
                a7 = Form4.h.Text
                a8 = Form4.i.Text
                a9 = Form4.j.Text
                a10 = Form4.k.Text
                a11 = Form4.l.Text
                a12 = Form4.m.Text
                a14 = Form4.o.Text
                h1 = Form6.ce1.Text
                h2 = Form6.ce2.Text
                h3 = Form6.ce3.Text
                h4 = Form6.ce4.Text


                ' vazao is computed inside the Try block, so a bad field exits before this line
                ' runs and vazao keeps its previous value. For example, a1 = 10000 and a2 = 150
                ' give 1500.
                vazao = a1 * a2 / 1000
                fs = Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try
            ' This is the same met and kh calculation as the checked branch, applied to the values
            ' read here.
            If a5 <= 400 Then
                met = 0.0000002 * (a5 ^ 3) - 0.0004 * (a5 ^ 2) + 0.2333 * a5 + 18
            End If

            If a5 > 400 Then
                met = 0.0059 * a5 + 66.219
            End If

            kh = 0.0097 * (a11 ^ 2) - 0.9439 * a11 + 38.954

            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)

            a13 = a15 / 100 * fs * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)
            'bco2
            b2 = vazao * a5 / 1000
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            'bco3
            b3 = vazao * a6 / 1000
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            'bco4
            b4 = b2 - (a7 / 100) * b2
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            'bco5
            b5 = b2 - b4
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            'bco6
            b6 = b3 * ((a8 / 100) * h3)
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            'bco7
            b7 = b5 * a10
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            'bco8
            b8 = (b7 / b5) * 100
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            'bco9
            b9 = (b6 / b5) * 100
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            'bco11
            c1 = b5 - b6 - b7
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            'bco10
            b10 = (c1 / b5) * 100
            Form19.bco10.Text = String.Format("{0:N1}", b10)

            'pmb1
            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            'pmb2
            c2 = (1 * h2) / (h1 * (273 + a11))
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            'pmb3
            c3 = c1 / c2
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            'pmb4
            c4 = a13 * (vazao / 1000)
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            'pmb5
            c5 = c4 * 4
            Form8.pmb5.Text = String.Format("{0:N1}", c5)
            'pmb6
            c6 = c5 / b5 * 100
            Form8.pmb6.Text = String.Format("{0:N1}", c6)
            'pmb7
            c7 = c5 / c2
            Form8.pmb7.Text = String.Format("{0:N1}", c7)
            'pmb8
            c8 = (c1 - c5) / c2
            Form8.pmb8.Text = String.Format("{0:N1}", c8)
            'pmb9
            c9 = c8 * a12 / 100
            Form8.pmb9.Text = String.Format("{0:N1}", c9)
            'pmb10
            c10 = c8 * a14 / 100
            Form8.pmb10.Text = String.Format("{0:N1}", c10)
            'pmb11
            c11 = (c7 / c3) * 100
            Form8.pmb11.Text = String.Format("{0:N1}", c11)
            'pmb12
            c12 = (c9 / c3) * 100
            Form8.pmb12.Text = String.Format("{0:N1}", c12)
            'pmb13
            c13 = (c10 / c3) * 100
            Form8.pmb13.Text = String.Format("{0:N1}", c13)
            'pmb14
            c14 = c11 + c12 + c13
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            'pmb15
            c15 = c8 - c9 - c10
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            'pmb16
            c16 = (c15 / c3) * 100
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            'pmb17
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N1}", c17)

            '-----
            'pnm1
            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            'pnm2
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            'pnm3
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N1}", d3)
            'pnm4
            d4 = (1 * h2) / (h1 * 273)
            Form9.pnm4.Text = String.Format("{0:N1}", d4)
            'pnm5
            d5 = d1 / d4
            Form9.pnm5.Text = String.Format("{0:N1}", d5)
            'pnm6
            d6 = d2 / d4
            Form9.pnm6.Text = String.Format("{0:N1}", d6)
            'pnm7
            d7 = d3 / d4
            Form9.pnm7.Text = String.Format("{0:N1}", d7)
            'pnm8
            d8 = d5 + d6 + d7
            Form9.pnm8.Text = String.Format("{0:N1}", d8)
            'pnm9
            d9 = d8 * h4
            Form9.pnm9.Text = String.Format("{0:N1}", d9)

            '---
            'pge1
            e1 = c15 * c2
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            'pge2
            e2 = d4
            'pge3
            e3 = e1 / e2
            Form10.pge3.Text = String.Format("{0:N1}", e3)


            'pge6
            Form10.pge6.Text = String.Format("{0:N1}", e3 * 0.72 * 0.365 * 25)


            'pge4
            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            'pge5
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N1}", e5)


            'ru1
            f1 = e3 * 1000 / a1
            Form11.ru1.Text = String.Format("{0:N2}", f1)

            'ru2
            f2 = e3 / vazao
            Form11.ru2.Text = String.Format("{0:N2}", f2)

            'ru3
            f3 = e3 / b5
            Form11.ru3.Text = String.Format("{0:N2}", f3)

            'ru4
            f4 = e4 * 1000 / a1
            Form11.ru4.Text = String.Format("{0:N2}", f4)

            'ru5
            f5 = e4 / vazao
            Form11.ru5.Text = String.Format("{0:N2}", f5)

            'ru6
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)

            'ru7
            f7 = e5 / vazao
            Form11.ru7.Text = String.Format("{0:N1}", f7)

            'ru8
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)

            'ru9
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)

            'ru10
            f10 = e5 / a1
            Form11.ru10.Text = String.Format("{0:N1}", f10)

            'bco12
            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)

            'bco14
            g3 = c7 / c3 * 100
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            'bco13
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)

        End If

        ' Form10 is shown after either branch. The Exit Sub in either Catch skips this line, so a
        ' bad field leaves Form10 unshown by this click.
        Form10.Show()

    End Sub
End Class
