' Computes a long chain of derived quantities when Button4 is clicked. It reads numeric entries
' from controls on Form4 and Form6, and writes each formatted result into controls on Form8,
' Form9, Form10, Form11 and Form19. CheckBox2 on Form4 decides how the flow value vazao is
' obtained: either typed into Form4.d, or computed from Form4.a and Form4.b. Both branches then
' run the same formula sequence. Results go into variables that are not local to the method, and
' each stage reads the stage before it, so the steps must keep their written order.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two If tests are complementary, so one branch runs per click. The branches differ in
    ''' where vazao comes from, in the divisor used for ru1, ru4 and ru10, and in one display
    ''' format.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Form4.a and Form4.b are not read in this branch, so a1 and a2 keep whatever values they
        ' held before.
        If Form4.CheckBox2.Checked = True Then

            ' Assigning Text to Double converts implicitly using the current culture. Text that is
            ' not a number shows the message and leaves the later results unchanged.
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

                ' A failed conversion partway through leaves the variables before it already
                ' overwritten, while the later ones keep their old values, and nothing is written
                ' to the result forms.
                fs = Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            ' For a5 = 200 the cubic gives 1.6 − 16 + 46.66 + 18 = 50.26. For a5 = 500 the linear
            ' line gives 2.95 + 66.219 = 69.169.
            If a5 <= 400 Then met = (0.0000002 * (a5 ^ 3)) - (0.0004 * (a5 ^ 2)) + (0.2333 * a5) + 18

            If a5 > 400 Then met = (0.0059 * a5) + 66.219

            ' For a11 = 20, kh is 3.88 − 18.878 + 38.954 = 23.956.
            kh = (0.0097 * (a11 ^ 2)) - (0.9439 * a11) + 38.954

            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)
            ' a13 scales fs by met as a fraction and by kh. For example, met 50, fs 2 and kh 24
            ' give 0.5 × 2 × 24 = 24.
            a13 = ((a15 / 100) * fs) * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)

            ' Copying a4 into vazao lets the shared formulas below use the same variable in both
            ' branches.
            vazao = a4
            ' Example: vazao 1000 and a5 500 give b2 = 500. With a7 = 70, b4 = 500 − 350 = 150, so
            ' b5 = 350, which equals b2 × a7 / 100.
            b2 = (vazao * a5) / 1000
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = (vazao * a6) / 1000
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            b4 = b2 - ((a7 / 100) * b2)
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = b2 - b4
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            ' b6 multiplies b3 by a8 as a fraction and by h3 from Form6.
            b6 = b3 * ((a8 / 100) * h3)
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            b7 = b5 * a10
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            ' b8 reduces to a10 × 100 whenever b5 is nonzero. If b5 is 0, Double division yields
            ' NaN or infinity rather than throwing, and that text is what gets displayed.
            b8 = (b7 / b5) * 100
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = (b6 / b5) * 100
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            ' c1 is what remains of b5 after b6 and b7 are taken off, and b10 expresses it as a
            ' percentage of b5.
            c1 = b5 - b6 - b7
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = (c1 / b5) * 100
            Form19.bco10.Text = String.Format("{0:N1}", b10)

            ' Recomputes the same c1 from unchanged b5, b6 and b7, so pmb1 shows the same figure
            ' as bco11.
            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            ' c2 is h2 divided by h1 × (273 + a11). The c-series divides by it (c3, c7, c8), and
            ' d2, d3 and e1 multiply it back in.
            c2 = (1 * h2) / (h1 * (273 + a11))
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = c1 / c2
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            ' a4 and vazao hold the same value in this branch, so c4 matches the vazao-based
            ' formula in the other branch.
            c4 = a13 * (a4 / 1000)
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            ' c5 is four times c4, and c6 gives it as a percentage of b5.
            c5 = c4 * 4
            Form8.pmb5.Text = String.Format("{0:N1}", c5)
            c6 = (c5 / b5) * 100
            Form8.pmb6.Text = String.Format("{0:N1}", c6)
            c7 = c5 / c2
            Form8.pmb7.Text = String.Format("{0:N1}", c7)
            ' c8 takes c5 off c1 before dividing by c2. c9 and c10 are then the a12 and a14
            ' percentages of c8, and c15 is what is left after both.
            c8 = (c1 - c5) / c2
            Form8.pmb8.Text = String.Format("{0:N1}", c8)
            c9 = (c8 * a12) / 100
            ' Shown with two decimals here, while the matching line in the unchecked branch uses
            ' one.
            Form8.pmb9.Text = String.Format("{0:N2}", c9)
            c10 = (c8 * a14) / 100
            Form8.pmb10.Text = String.Format("{0:N1}", c10)
            ' c11, c12 and c13 are c7, c9 and c10 as percentages of c3, and c14 is their sum.
            c11 = (c7 / c3) * 100
            Form8.pmb11.Text = String.Format("{0:N1}", c11)
            c12 = (c9 / c3) * 100
            Form8.pmb12.Text = String.Format("{0:N1}", c12)
            c13 = (c10 / c3) * 100
            Form8.pmb13.Text = String.Format("{0:N1}", c13)
            c14 = c11 + c12 + c13
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = (c8 - c9 - c10)
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            ' c17, and e4 later, divide by met as a fraction, so a met of 0 makes them infinite or
            ' NaN.
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N1}", c17)

            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            ' Multiplying c9 by c2 cancels the division in c8, so d2 equals (c1 − c5) × a12 / 100.
            ' d3 works the same way with a14.
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N1}", d3)
            ' d4 is the c2 formula with a11 taken as 0, so d5 to d7 rescale d1 to d3 by h1 × 273 /
            ' h2.
            d4 = (1 * h2) / (h1 * 273)
            Form9.pnm4.Text = String.Format("{0:N1}", d4)
            d5 = d1 / d4
            Form9.pnm5.Text = String.Format("{0:N1}", d5)
            d6 = d2 / d4
            Form9.pnm6.Text = String.Format("{0:N1}", d6)
            d7 = d3 / d4
            Form9.pnm7.Text = String.Format("{0:N1}", d7)
            d8 = d5 + d6 + d7
            Form9.pnm8.Text = String.Format("{0:N1}", d8)
            ' d9 scales the total d8 by h4 from Form6, and e5 applies the same factor to e3.
            d9 = d8 * h4
            Form9.pnm9.Text = String.Format("{0:N1}", d9)

            ' e1 = c15 × c2 cancels the division by c2 inside c8. Dividing by e2, a copy of d4,
            ' then puts e3 on the same footing as d5 to d7.
            e1 = c15 * c2
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4
            e3 = e1 / e2
            Form10.pge3.Text = String.Format("{0:N1}", e3)
            ' pge6 is derived from e3 with fixed factors and is not kept in any variable.
            Form10.pge6.Text = String.Format("{0:N1}", e3 * 0.72 * 0.365 * 25)
            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N1}", e5)

            ' pop is vazao divided by 0.18. For vazao 1000, pop ≈ 5555.6, so an e3 of 90 gives f1
            ' ≈ 16.20.
            pop = vazao / 0.18
            f1 = (e3 * 1000) / pop
            Form11.ru1.Text = String.Format("{0:N2}", f1)
            f2 = e3 / a4
            Form11.ru2.Text = String.Format("{0:N2}", f2)
            f3 = e3 / b5
            Form11.ru3.Text = String.Format("{0:N2}", f3)
            f4 = (e4 * 1000) / pop
            Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / a4
            Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / a4
            Form11.ru7.Text = String.Format("{0:N1}", f7)
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)
            ' f9 simplifies to h4 × met / 100, because e5 = e3 × h4 and e4 = e3 / (met / 100).
            ' With h4 = 2 and met = 50 it is 1.00.
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / pop
            Form11.ru10.Text = String.Format("{0:N1}", f10)

            ' g3 repeats the c11 formula, so bco14 shows the same value as pmb11. g2 is c12 + c13.
            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = (c7 / c3) * 100
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)
        End If

        ' Form4.d is not read in this branch, so a4 keeps its previous value.
        If Form4.CheckBox2.Checked = False Then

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

                ' Example: a1 = 2000 and a2 = 150 give vazao = 300.
                vazao = (a1 * a2) / 1000

                fs = Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            ' From here on, the met, kh, b-series and c-series formulas match the checked branch,
            ' starting from the computed vazao.
            If a5 <= 400 Then met = (0.0000002 * (a5 ^ 3)) - (0.0004 * (a5 ^ 2)) + (0.2333 * a5) + 18

            If a5 > 400 Then met = (0.0059 * a5) + 66.219

            kh = (0.0097 * (a11 ^ 2)) - (0.9439 * a11) + 38.954

            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)
            a13 = ((a15 / 100) * fs) * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)

            b2 = (vazao * a5) / 1000
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = (vazao * a6) / 1000
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            b4 = b2 - ((a7 / 100) * b2)
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = b2 - b4
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            b6 = b3 * ((a8 / 100) * h3)
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            b7 = b5 * a10
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            b8 = (b7 / b5) * 100
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = (b6 / b5) * 100
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            c1 = b5 - b6 - b7
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = (c1 / b5) * 100
            Form19.bco10.Text = String.Format("{0:N1}", b10)

            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            c2 = (1 * h2) / (h1 * (273 + a11))
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = c1 / c2
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            ' Uses vazao where the checked branch uses a4. Both hold the same value in their own
            ' branch, so the results agree.
            c4 = a13 * (vazao / 1000)
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            c5 = c4 * 4
            Form8.pmb5.Text = String.Format("{0:N1}", c5)
            c6 = (c5 / b5) * 100
            Form8.pmb6.Text = String.Format("{0:N1}", c6)
            c7 = c5 / c2
            Form8.pmb7.Text = String.Format("{0:N1}", c7)
            c8 = (c1 - c5) / c2
            Form8.pmb8.Text = String.Format("{0:N1}", c8)
            c9 = (c8 * a12) / 100
            Form8.pmb9.Text = String.Format("{0:N1}", c9)
            c10 = (c8 * a14) / 100
            Form8.pmb10.Text = String.Format("{0:N1}", c10)
            c11 = (c7 / c3) * 100
            Form8.pmb11.Text = String.Format("{0:N1}", c11)
            c12 = (c9 / c3) * 100
            Form8.pmb12.Text = String.Format("{0:N1}", c12)
            c13 = (c10 / c3) * 100
            Form8.pmb13.Text = String.Format("{0:N1}", c13)
            c14 = c11 + c12 + c13
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = (c8 - c9 - c10)
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N1}", c17)

            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N1}", d3)
            d4 = (1 * h2) / (h1 * 273)
            Form9.pnm4.Text = String.Format("{0:N1}", d4)
            d5 = d1 / d4
            Form9.pnm5.Text = String.Format("{0:N1}", d5)
            d6 = d2 / d4
            Form9.pnm6.Text = String.Format("{0:N1}", d6)
            d7 = d3 / d4
            Form9.pnm7.Text = String.Format("{0:N1}", d7)
            d8 = d5 + d6 + d7
            Form9.pnm8.Text = String.Format("{0:N1}", d8)
            d9 = d8 * h4
            Form9.pnm9.Text = String.Format("{0:N1}", d9)

            e1 = c15 * c2
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4
            e3 = e1 / e2
            Form10.pge3.Text = String.Format("{0:N1}", e3)
            Form10.pge6.Text = String.Format("{0:N1}", e3 * 0.72 * 0.365 * 25)
            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N1}", e5)

            ' The checked branch divides ru1, ru4 and ru10 by pop = vazao / 0.18, while this
            ' branch divides them by a1. It also divides ru2, ru5 and ru7 by vazao rather than a4.
            f1 = (e3 * 1000) / a1
            Form11.ru1.Text = String.Format("{0:N2}", f1)
            f2 = e3 / vazao
            Form11.ru2.Text = String.Format("{0:N2}", f2)
            f3 = e3 / b5
            Form11.ru3.Text = String.Format("{0:N2}", f3)
            f4 = (e4 * 1000) / a1
            Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / vazao
            Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / vazao
            Form11.ru7.Text = String.Format("{0:N1}", f7)
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / a1
            Form11.ru10.Text = String.Format("{0:N1}", f10)

            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = (c7 / c3) * 100
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)

        End If
        ' Reached only when no conversion error exited the handler. Form9 is brought up, while the
        ' other result forms only have their text updated.
        Form9.Show()
    End Sub

End Class
