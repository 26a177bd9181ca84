' Turns the numeric entries typed on Form4 and Form6 into a chain of derived quantities and writes
' each one, formatted, onto result forms Form8, Form9, Form10, Form11 and Form19. Form4.CheckBox2
' picks how the base flow vazao is found: read straight from Form4.d, or computed as a1 * a2 /
' 1000. Apart from that and the per-head divisor (pop or a1), the two branches run the same steps.
' Each step reads shared variables set by earlier steps: met, then b-values, then c, d, e, f and
' g. So the order of the assignments matters. The handler ends by showing Form11.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Both branches are independent Ifs on the same checkbox state. Only one runs, because
        ' nothing in between changes CheckBox2.
        If Form4.CheckBox2.Checked = True Then
            ' Text is converted to Double implicitly. Empty or non-numeric text shows the message,
            ' and no result screen is filled.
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

            ' met is a piecewise fit on a5, and exactly 400 takes the cubic. For example, a5 = 400
            ' gives 12.8 - 64 + 93.32 + 18 = 60.12. a5 = 500 takes the linear piece, giving 2.95 +
            ' 66.219 = 69.169.
            If a5 <= 400 Then
                met = (0.0000002 * a5 ^ 3) - (0.0004 * a5 ^ 2) + (0.2333 * a5) + 18
            End If
            If a5 > 400 Then
                met = (0.0059 * a5) + 66.219
            End If

            ' kh is a quadratic in a11. For example, a11 = 20 gives 3.88 - 18.878 + 38.954 =
            ' 23.956.
            kh = (0.0097 * a11 ^ 2) - (0.9439 * a11) + 38.954

            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)
            ' a13 scales fs by met as a fraction (a15 / 100) and then by kh. c4 later multiplies
            ' it by flow, so a15 must be set first.
            a13 = ((a15 / 100) * fs) * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)

            ' In this branch the flow is taken directly from Form4.d. pop, further down, is then
            ' estimated from it.
            vazao = a4
            b2 = (vazao * a5) / 1000
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = (vazao * a6) / 1000
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            ' b4 equals b2 * (1 - a7 / 100), so b5 equals b2 * a7 / 100. For example, b2 = 100 and
            ' a7 = 80 give b4 = 20 and b5 = 80.
            b4 = (b2 - ((a7 / 100) * b2))
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = (b2 - b4)
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            b6 = (b3 * ((a8 / 100) * h3))
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            b7 = (b5 * a10)
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            ' b8, b9 and b10 are the shares of b5 taken by b7, b6 and the remainder c1, so
            ' together they sum to 100. With Double division, a zero b5 gives NaN or Infinity text
            ' instead of an exception.
            b8 = ((b7 / b5) * 100)
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = ((b6 / b5) * 100)
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            c1 = (b5 - b6 - b7)
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = ((c1 / b5) * 100)
            Form19.bco10.Text = String.Format("{0:N1}", b10)

            ' This assigns c1 the same value it got for bco11. The Form8 chain below builds on it.
            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            ' c2 and d4 (further down) have the same form, h2 / (h1 * T). c2 uses T = 273 + a11
            ' and d4 uses T = 273. That makes d4 / c2 = (273 + a11) / 273.
            c2 = (1 * h2) / (h1 * (273 + a11))
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = (c1) / c2
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            ' a4 / 1000 here equals vazao / 1000, matching c4 in the other branch.
            c4 = a13 * (a4 / 1000)
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            c5 = (c4 * 4)
            Form8.pmb5.Text = String.Format("{0:N1}", c5)
            c6 = (c5 / b5) * 100
            Form8.pmb6.Text = String.Format("{0:N1}", c6)
            c7 = c5 / c2
            Form8.pmb7.Text = String.Format("{0:N1}", c7)
            ' c8 removes c5 from c1 before dividing by c2. c9, c10 and c15 then split c8 by the
            ' percentages a12 and a14.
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
            c14 = (c11 + c12 + c13)
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            ' c15 equals c8 * (1 - (a12 + a14) / 100). For example, c8 = 200, a12 = 10 and a14 = 5
            ' give c9 = 20, c10 = 10 and c15 = 170.
            c15 = (c8 - c9 - c10)
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            ' Dividing by a15 / 100 rescales c15 by met as a fraction. e4 applies the same scaling
            ' to e3.
            c17 = (c15 / (a15 / 100))
            Form8.pmb17.Text = String.Format("{0:N1}", c17)

            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            d2 = (c9 * c2)
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = (c10 * c2)
            Form9.pnm3.Text = String.Format("{0:N1}", d3)
            ' d4 drops the a11 term from c2's denominator. It is reused as e2 for Form10.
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
            ' h4 is a plain multiplier here. e5 also uses it, and f9 = e5 / e4 depends on it.
            d9 = d8 * h4
            Form9.pnm9.Text = String.Format("{0:N1}", d9)

            e1 = (c15 * c2)
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4
            ' Since e1 = c15 * c2 and e2 = d4, e3 reduces to c15 * 273 / (273 + a11). For example,
            ' a11 = 27 gives e3 = 0.91 * c15.
            e3 = (e1) / (e2)
            Form10.pge3.Text = String.Format("{0:N1}", e3)
            ' The three constants multiply to 6.57, so pge6 shows 6.57 * e3.
            Form10.pge6.Text = String.Format("{0:N1}", e3 * 0.72 * 0.365 * 25)
            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N1}", e5)

            ' pop exists only in this branch. It replaces a1 as the divisor for the per-head
            ' ratios f1, f4 and f10.
            pop = vazao / 0.18
            f1 = (e3 * 1000) / pop
            ' Form11 values use two decimals (N2), while the other result forms use one (N1).
            Form11.ru1.Text = String.Format("{0:N2}", f1)
            f2 = (e3 / a4)
            Form11.ru2.Text = String.Format("{0:N2}", f2)
            f3 = (e3 / b5)
            Form11.ru3.Text = String.Format("{0:N2}", f3)
            f4 = (e4 * 1000) / pop
            Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / a4
            Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / a4
            Form11.ru7.Text = String.Format("{0:N2}", f7)
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / pop
            Form11.ru10.Text = String.Format("{0:N2}", f10)

            ' These repeat Form8 results on Form19. g1 is c16, g3 is computed exactly like c11,
            ' and g2 is c12 + c13. This keeps Form19 consistent with Form8 as long as the formulas
            ' stay identical.
            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = (c7 / c3) * 100
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)
        End If

        ' This branch reads a1 and a2 instead of Form4.d and derives the flow from them. Every
        ' other input is read the same way as above.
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


                ' vazao is computed inside the Try, so an empty a1 or a2 is caught before the
                ' formula runs. For example, a1 = 1000 and a2 = 150 give vazao = 150.
                vazao = (a1 * a2) / 1000
                fs = Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            If a5 <= 400 Then
                met = (0.0000002 * a5 ^ 3) - (0.0004 * a5 ^ 2) + (0.2333 * a5) + 18
            End If
            If a5 > 400 Then
                met = (0.0059 * a5) + 66.219
            End If

            kh = (0.0097 * a11 ^ 2) - (0.9439 * a11) + 38.954

            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)
            a13 = ((a15 / 100) * fs) * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)


            b2 = (vazao * a5) / 1000
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = (vazao * a6) / 1000
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            b4 = (b2 - ((a7 / 100) * b2))
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = (b2 - b4)
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            b6 = (b3 * ((a8 / 100) * h3))
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            b7 = (b5 * a10)
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            b8 = ((b7 / b5) * 100)
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = ((b6 / b5) * 100)
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            c1 = (b5 - b6 - b7)
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = ((c1 / b5) * 100)
            Form19.bco10.Text = String.Format("{0:N1}", b10)

            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            c2 = (1 * h2) / (h1 * (273 + a11))
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = (c1) / c2
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            ' Uses the computed vazao where the checked branch uses a4. Both then divide by 1000
            ' the same way.
            c4 = a13 * (vazao / 1000)
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            c5 = (c4 * 4)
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
            c14 = (c11 + c12 + c13)
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = (c8 - c9 - c10)
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            c17 = (c15 / (a15 / 100))
            Form8.pmb17.Text = String.Format("{0:N1}", c17)

            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            d2 = (c9 * c2)
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = (c10 * c2)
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

            e1 = (c15 * c2)
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4
            e3 = (e1) / (e2)
            Form10.pge3.Text = String.Format("{0:N1}", e3)
            Form10.pge6.Text = String.Format("{0:N1}", e3 * 0.72 * 0.365 * 25)
            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N1}", e5)

            ' a1 is the per-head divisor here, in place of the pop estimate used in the checked
            ' branch.
            f1 = (e3 * 1000) / a1
            Form11.ru1.Text = String.Format("{0:N2}", f1)
            f2 = (e3 / vazao)
            Form11.ru2.Text = String.Format("{0:N2}", f2)
            f3 = (e3 / b5)
            Form11.ru3.Text = String.Format("{0:N2}", f3)
            f4 = (e4 * 1000) / a1
            Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / vazao
            Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / vazao
            Form11.ru7.Text = String.Format("{0:N2}", f7)
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / a1
            Form11.ru10.Text = String.Format("{0:N2}", f10)

            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = (c7 / c3) * 100
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)
        End If

        ' Reached only when neither Try hit a cast failure. Form8, Form9, Form10 and Form19 are
        ' filled but not shown by this handler.
        Form11.Show()


    End Sub
End Class
