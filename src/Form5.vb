' Turns numbers typed on Form4 and Form6 into a chain of derived results, writes them as formatted
' text into boxes on Form8, Form9, Form10, Form11 and Form19, and then shows Form19. The other
' button closes those forms and this one and returns to Form4. Form4.CheckBox2 picks one of two
' branches that run the same formulas in the same order. When it is checked, vazao comes straight
' from box d and pop is derived from it. When it is unchecked, vazao is computed from boxes a and
' b, and box a takes pop's place as a divisor.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' a13 and a15 are derived values, while the other a fields and fs hold Form4 boxes and h1 to
    ''' h4 hold Form6 boxes. The b through g fields hold successive results, each computed from
    ''' earlier ones during a click, so the order of the steps matters.
    ''' </summary>
    Dim a1, a2, a4, a5, a6, a7, a8, a9, a10, a11, a12, a13, a14, a15 As Double
    Dim b2, b3, b4, b5, b6, b7, b8, b9, b10 As Double
    Dim vazao, fs, kh, met, pop As Double
    Dim c1, c2, c3, c4, c5, c6, c7, c8, c9, c10, c11, c12, c13, c14, c15, c16, c17 As Double
    Dim d1, d2, d3, d4, d5, d6, d7, d8, d9 As Double
    Dim e1, e2, e3, e4, e5 As Double
    Dim f1, f2, f3, f4, f5, f6, f7, f8, f9, f10 As Double
    Dim g1, g2, g3 As Double
    Dim h1, h2, h3, h4 As Double

    ''' <summary>
    ''' Closes each result form that Button3_Click fills, then this form, and shows Form4 again. A
    ''' closed form that had been shown is disposed, so the next My.Forms access creates a new
    ''' default instance for the next calculation to write into.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        My.Forms.Form8.Close()
        My.Forms.Form9.Close()
        My.Forms.Form10.Close()
        My.Forms.Form11.Close()
        My.Forms.Form12.Close()
        My.Forms.Form13.Close()
        My.Forms.Form15.Close()
        My.Forms.Form19.Close()
        Me.Close()
        My.Forms.Form4.Show()
    End Sub

    ''' <summary>
    ''' Every result is recomputed from the current text of Form4 and Form6 on each click. The
    ''' fields keep old values between clicks, but each branch reads every input it uses. Text is
    ''' converted to Double implicitly using the current culture, so an empty or non-numeric box
    ''' ends the click with the message before any result screen is written.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Checked and unchecked are tested in two separate Ifs, so exactly one branch runs per
        ' click. Form19 is shown after it unless the Catch exited.
        If My.Forms.Form4.CheckBox2.Checked = True Then
            Try
                ' Box d goes straight into a4 and later becomes vazao; boxes a and b are not read
                ' in this branch.
                a4 = My.Forms.Form4.d.Text
                a5 = My.Forms.Form4.c.Text
                a6 = My.Forms.Form4.g.Text
                a7 = My.Forms.Form4.h.Text
                a8 = My.Forms.Form4.i.Text
                a9 = My.Forms.Form4.j.Text
                a10 = My.Forms.Form4.k.Text
                a11 = My.Forms.Form4.l.Text
                a12 = My.Forms.Form4.m.Text
                a14 = My.Forms.Form4.o.Text
                h1 = My.Forms.Form6.ce1.Text
                h2 = My.Forms.Form6.ce2.Text
                h3 = My.Forms.Form6.ce3.Text
                h4 = My.Forms.Form6.ce4.Text
                ' The assignments overwrite their fields in order. When a later box fails, the
                ' earlier fields already hold the new values while the rest keep the previous
                ' click's values, and no result box is written.
                fs = My.Forms.Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            '' dados dos reflexos das condições de operação
            If a5 <= 400 Then
                met = ((0.0000002) * (a5 ^ 3) - (0.0004 * (a5 ^ 2)) + (0.2333 * a5) + 18)
            End If

            If a5 > 400 Then
                met = ((0.0059 * a5) + 66.219)
            End If

            ' kh is a quadratic in a11: for a11 = 20 it is 3.88 − 18.878 + 38.954 ≈ 23.96.
            kh = ((0.0097 * (a11 ^ 2)) - (0.9439 * a11) + 38.954)

            a15 = met

            ' a15 and a13 use two decimals here but one in the other branch. Every N format groups
            ' digits and uses the current culture's separators.
            My.Forms.Form8.pmb18.Text = String.Format("{0:N2}", a15)
            ' a13 takes a15 as a percentage and scales it by fs and kh, so a15 = 60, fs = 1 and kh
            ' = 24 give 0.6 × 1 × 24 = 14.4.
            a13 = (a15 / 100) * fs * kh
            My.Forms.Form8.pmb19.Text = String.Format("{0:N2}", a13)

            '' balanço
            vazao = a4
            ' b5 works out to b2 × a7 / 100. For example, vazao = 1000, a5 = 500 and a7 = 70 give
            ' b2 = 500, b4 = 150 and b5 = 350.
            b2 = (vazao * a5) / 1000

            My.Forms.Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = (vazao * a6) / 1000
            My.Forms.Form19.bco3.Text = String.Format("{0:N1}", b3)
            b4 = (b2 - (a7 / 100) * b2)
            My.Forms.Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = (b2 - b4)
            My.Forms.Form19.bco5.Text = String.Format("{0:N1}", b5)
            ' b6 scales b3 by a8 taken as a percentage and by the Form6 value h3.
            b6 = b3 * ((a8 / 100) * h3)
            My.Forms.Form19.bco6.Text = String.Format("{0:N1}", b6)
            b7 = b5 * a10
            My.Forms.Form19.bco7.Text = String.Format("{0:N1}", b7)
            ' b8, b9 and b10 express b7, b6 and their remainder c1 as shares of b5, so they add up
            ' to 100. With b5 = 0, Double division yields NaN or Infinity instead of throwing, and
            ' those values are formatted as text.
            b8 = (b7 / b5) * 100
            My.Forms.Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = (b6 / b5) * 100
            My.Forms.Form19.bco9.Text = String.Format("{0:N1}", b9)
            c1 = b5 - b6 - b7
            My.Forms.Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = (c1 / b5) * 100
            My.Forms.Form19.bco10.Text = String.Format("{0:N1}", b10)

            c1 = b5 - b6 - b7
            My.Forms.Form8.pmb1.Text = String.Format("{0:N1}", c1)
            ' c2 is h2 / (h1 × (273 + a11)), and d4 further down is the same expression with a11 =
            ' 0. Their ratio c2 / d4 is therefore 273 / (273 + a11), for example 0.91 when a11 =
            ' 27.
            c2 = (1 * h2) / (h1 * (273 + a11))
            My.Forms.Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = c1 / c2
            My.Forms.Form8.pmb3.Text = String.Format("{0:N1}", c3)

            ' c4 uses a4, which equals vazao in this branch; c5 is four times c4.
            c4 = a13 * (a4 / 1000)
            My.Forms.Form8.pmb4.Text = String.Format("{0:N1}", c4)
            c5 = c4 * 4
            My.Forms.Form8.pmb5.Text = String.Format("{0:N1}", c5)
            c6 = (c5 / b5) * 100
            My.Forms.Form8.pmb6.Text = String.Format("{0:N1}", c6)
            c7 = c5 / c2
            My.Forms.Form8.pmb7.Text = String.Format("{0:N1}", c7)
            ' c7 and c8 split c3 in two, because c5 / c2 + (c1 − c5) / c2 = c1 / c2. c9 and c10
            ' then take the a12 and a14 percentages of c8, and c15 is what remains.
            c8 = (c1 - c5) / c2
            My.Forms.Form8.pmb8.Text = String.Format("{0:N1}", c8)
            c9 = c8 * a12 / 100
            My.Forms.Form8.pmb9.Text = String.Format("{0:N1}", c9)
            c10 = c8 * a14 / 100
            My.Forms.Form8.pmb10.Text = String.Format("{0:N1}", c10)
            c11 = (c7 / c3) * 100
            My.Forms.Form8.pmb11.Text = String.Format("{0:N1}", c11)
            c12 = (c9 / c3) * 100
            My.Forms.Form8.pmb12.Text = String.Format("{0:N1}", c12)
            c13 = (c10 / c3) * 100
            My.Forms.Form8.pmb13.Text = String.Format("{0:N1}", c13)
            ' Because c7 + c9 + c10 + c15 equals c3, c14 and c16 add up to 100 whenever c3 is
            ' non-zero.
            c14 = c11 + c12 + c13
            My.Forms.Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = c8 - c9 - c10
            My.Forms.Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100
            My.Forms.Form8.pmb16.Text = String.Format("{0:N1}", c16)
            ' c17 and e4 both divide by a15 / 100, so an a15 of zero makes them Infinity or NaN.
            c17 = c15 / (a15 / 100)
            My.Forms.Form8.pmb17.Text = String.Format("{0:N1}", c17)

            d1 = c5
            My.Forms.Form9.pnm1.Text = String.Format("{0:N1}", d1)
            d2 = c9 * c2
            My.Forms.Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = c10 * c2
            My.Forms.Form9.pnm3.Text = String.Format("{0:N1}", d3)

            d4 = (1 * (h2)) / (h1 * 273)
            My.Forms.Form9.pnm4.Text = String.Format("{0:N1}", d4)

            ' d5, d6 and d7 divide c5, c9 × c2 and c10 × c2 by d4, and d9 scales their sum by h4.
            d5 = d1 / d4
            My.Forms.Form9.pnm5.Text = String.Format("{0:N1}", d5)
            d6 = d2 / d4
            My.Forms.Form9.pnm6.Text = String.Format("{0:N1}", d6)
            d7 = d3 / d4
            My.Forms.Form9.pnm7.Text = String.Format("{0:N1}", d7)
            d8 = d5 + d6 + d7
            My.Forms.Form9.pnm8.Text = String.Format("{0:N1}", d8)
            d9 = d8 * h4
            My.Forms.Form9.pnm9.Text = String.Format("{0:N1}", d9)

            ' e3 = c15 × c2 / d4 reduces to c15 × 273 / (273 + a11); with c15 = 100 and a11 = 27
            ' it is 91.
            e1 = c15 * c2
            My.Forms.Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4
            e3 = e1 / e2
            My.Forms.Form10.pge3.Text = String.Format("{0:N1}", e3)
            ' This value is written straight to the box and kept in no field, so nothing else in
            ' the class reads it.
            My.Forms.Form10.pge6.Text = String.Format("{0:N1}", (e3 * 0.72 * 0.365) * 25)
            e4 = e3 / (a15 / 100)
            My.Forms.Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4
            My.Forms.Form10.pge5.Text = String.Format("{0:N1}", e5)

            '' variáveis resultantes

            pop = vazao / 0.18


            ' pop was set to vazao / 0.18 just above, so vazao = 180 gives pop = 1000 and f1 = e3.
            ' The other branch divides by box a instead.
            f1 = e3 * 1000 / pop
            My.Forms.Form11.ru1.Text = String.Format("{0:N2}", f1)
            ' f2, f5 and f7 divide by a4, which equals vazao in this branch.
            f2 = e3 / a4
            My.Forms.Form11.ru2.Text = String.Format("{0:N2}", f2)
            f3 = e3 / b5
            My.Forms.Form11.ru3.Text = String.Format("{0:N2}", f3)
            f4 = e4 * 1000 / pop
            My.Forms.Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / a4
            My.Forms.Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5
            My.Forms.Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / a4
            ' f7 and f10 use one decimal and the other f values two, in both branches.
            My.Forms.Form11.ru7.Text = String.Format("{0:N1}", f7)
            f8 = e5 / b5
            My.Forms.Form11.ru8.Text = String.Format("{0:N2}", f8)
            f9 = e5 / e4
            My.Forms.Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / pop
            My.Forms.Form11.ru10.Text = String.Format("{0:N1}", f10)

            ' g3 recomputes c11 and g2 sums c12 and c13, so g1 + g2 + g3 adds up to 100 just as
            ' c14 + c16 does.
            g1 = c16
            My.Forms.Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = (c7 / c3) * 100
            My.Forms.Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            My.Forms.Form19.bco13.Text = String.Format("{0:N1}", g2)

        End If
        ' In this branch vazao is computed inside the Try from boxes a and b, before fs is read,
        ' and box d is not read.
        If My.Forms.Form4.CheckBox2.Checked = False Then

            Try
                a1 = My.Forms.Form4.a.Text
                a2 = My.Forms.Form4.b.Text
                a5 = My.Forms.Form4.c.Text

                a6 = My.Forms.Form4.g.Text
                a7 = My.Forms.Form4.h.Text
                a8 = My.Forms.Form4.i.Text
                a9 = My.Forms.Form4.j.Text
                a10 = My.Forms.Form4.k.Text
                a11 = My.Forms.Form4.l.Text
                a12 = My.Forms.Form4.m.Text
                a14 = My.Forms.Form4.o.Text
                h1 = My.Forms.Form6.ce1.Text
                h2 = My.Forms.Form6.ce2.Text
                h3 = My.Forms.Form6.ce3.Text
                h4 = My.Forms.Form6.ce4.Text


                ' For example, a1 = 1000 and a2 = 150 give vazao = 150.
                vazao = (a1 * a2) / 1000
                fs = My.Forms.Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            '' dados dos reflexos das condições de operação
            If a5 <= 400 Then
                met = ((0.0000002) * (a5 ^ 3) - (0.0004 * (a5 ^ 2)) + (0.2333 * a5) + 18)
            End If

            If a5 > 400 Then
                met = ((0.0059 * a5) + 66.219)
            End If

            kh = ((0.0097 * (a11 ^ 2)) - (0.9439 * a11) + 38.954)

            a15 = met

            ' Unlike the checked branch, a15 and a13 are shown with one decimal.
            My.Forms.Form8.pmb18.Text = String.Format("{0:N1}", a15)
            a13 = (a15 / 100) * fs * kh
            My.Forms.Form8.pmb19.Text = String.Format("{0:N1}", a13)

            '' balanço
            b2 = (vazao * a5) / 1000

            My.Forms.Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = (vazao * a6) / 1000
            My.Forms.Form19.bco3.Text = String.Format("{0:N1}", b3)
            b4 = (b2 - (a7 / 100) * b2)
            My.Forms.Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = (b2 - b4)
            My.Forms.Form19.bco5.Text = String.Format("{0:N1}", b5)
            b6 = b3 * ((a8 / 100) * h3)
            My.Forms.Form19.bco6.Text = String.Format("{0:N1}", b6)
            b7 = b5 * a10
            My.Forms.Form19.bco7.Text = String.Format("{0:N1}", b7)
            b8 = (b7 / b5) * 100
            My.Forms.Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = (b6 / b5) * 100
            My.Forms.Form19.bco9.Text = String.Format("{0:N1}", b9)
            c1 = b5 - b6 - b7
            My.Forms.Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = (c1 / b5) * 100
            My.Forms.Form19.bco10.Text = String.Format("{0:N1}", b10)

            c1 = b5 - b6 - b7
            My.Forms.Form8.pmb1.Text = String.Format("{0:N1}", c1)
            c2 = (1 * h2) / (h1 * (273 + a11))
            My.Forms.Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = c1 / c2
            My.Forms.Form8.pmb3.Text = String.Format("{0:N1}", c3)

            ' c4 uses vazao where the checked branch uses a4. From here down to g2 the formulas
            ' repeat the checked branch step for step.
            c4 = a13 * (vazao / 1000)
            My.Forms.Form8.pmb4.Text = String.Format("{0:N1}", c4)
            c5 = c4 * 4
            My.Forms.Form8.pmb5.Text = String.Format("{0:N1}", c5)
            c6 = (c5 / b5) * 100
            My.Forms.Form8.pmb6.Text = String.Format("{0:N1}", c6)
            c7 = c5 / c2
            My.Forms.Form8.pmb7.Text = String.Format("{0:N1}", c7)
            c8 = (c1 - c5) / c2
            My.Forms.Form8.pmb8.Text = String.Format("{0:N1}", c8)
            c9 = c8 * a12 / 100
            My.Forms.Form8.pmb9.Text = String.Format("{0:N1}", c9)
            c10 = c8 * a14 / 100
            My.Forms.Form8.pmb10.Text = String.Format("{0:N1}", c10)
            c11 = (c7 / c3) * 100
            My.Forms.Form8.pmb11.Text = String.Format("{0:N1}", c11)
            c12 = (c9 / c3) * 100
            My.Forms.Form8.pmb12.Text = String.Format("{0:N1}", c12)
            c13 = (c10 / c3) * 100
            My.Forms.Form8.pmb13.Text = String.Format("{0:N1}", c13)
            c14 = c11 + c12 + c13
            My.Forms.Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = c8 - c9 - c10
            My.Forms.Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100
            My.Forms.Form8.pmb16.Text = String.Format("{0:N1}", c16)
            c17 = c15 / (a15 / 100)
            My.Forms.Form8.pmb17.Text = String.Format("{0:N1}", c17)

            d1 = c5
            My.Forms.Form9.pnm1.Text = String.Format("{0:N1}", d1)
            d2 = c9 * c2
            My.Forms.Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = c10 * c2
            My.Forms.Form9.pnm3.Text = String.Format("{0:N1}", d3)

            d4 = (1 * (h2)) / (h1 * 273)
            My.Forms.Form9.pnm4.Text = String.Format("{0:N1}", d4)

            d5 = d1 / d4
            My.Forms.Form9.pnm5.Text = String.Format("{0:N1}", d5)
            d6 = d2 / d4
            My.Forms.Form9.pnm6.Text = String.Format("{0:N1}", d6)
            d7 = d3 / d4
            My.Forms.Form9.pnm7.Text = String.Format("{0:N1}", d7)
            d8 = d5 + d6 + d7
            My.Forms.Form9.pnm8.Text = String.Format("{0:N1}", d8)
            d9 = d8 * h4
            My.Forms.Form9.pnm9.Text = String.Format("{0:N1}", d9)

            e1 = c15 * c2
            My.Forms.Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4
            e3 = e1 / e2
            My.Forms.Form10.pge3.Text = String.Format("{0:N1}", e3)
            My.Forms.Form10.pge6.Text = String.Format("{0:N1}", (e3 * 0.72 * 0.365) * 25)
            e4 = e3 / (a15 / 100)
            My.Forms.Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4
            My.Forms.Form10.pge5.Text = String.Format("{0:N1}", e5)

            '' variáveis resultantes


            f1 = e3 * 1000 / a1
            My.Forms.Form11.ru1.Text = String.Format("{0:N2}", f1)
            ' a1 takes the place of pop in f1, f4 and f10, and vazao takes the place of a4 in f2,
            ' f5 and f7. An a1 of zero makes the first three Infinity or NaN.
            f2 = e3 / vazao
            My.Forms.Form11.ru2.Text = String.Format("{0:N2}", f2)
            f3 = e3 / b5
            My.Forms.Form11.ru3.Text = String.Format("{0:N2}", f3)
            f4 = e4 * 1000 / a1
            My.Forms.Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / vazao
            My.Forms.Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5
            My.Forms.Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / vazao
            My.Forms.Form11.ru7.Text = String.Format("{0:N1}", f7)
            f8 = e5 / b5
            My.Forms.Form11.ru8.Text = String.Format("{0:N2}", f8)
            f9 = e5 / e4
            My.Forms.Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / a1
            My.Forms.Form11.ru10.Text = String.Format("{0:N1}", f10)

            g1 = c16
            My.Forms.Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = (c7 / c3) * 100
            My.Forms.Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            My.Forms.Form19.bco13.Text = String.Format("{0:N1}", g2)


        End If
        ' Form19 is shown after either branch, but Form8 to Form11 only receive text here and are
        ' not shown by this method.
        My.Forms.Form19.Show()

    End Sub

End Class
