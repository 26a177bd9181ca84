' Turns the numbers typed on Form4 and Form6 into a chain of loads, volumes, percentages and
' energy figures, shows each one as formatted text on Form8, Form9, Form10, Form11, Form13 and
' Form19, and can then save a plain-text report. The Button1 click handler picks one of two nearly
' identical blocks by Form4.CheckBox2. Checked takes the flow straight from Form4.d and derives a
' head count from it. Unchecked derives the flow from Form4.a and Form4.b and uses Form4.a as the
' head count. Steps run in a fixed order because later ones reuse b5, c2, c3, d4 and e3, and the
' tail then builds the Form13 balance from whichever block ran and writes the displayed strings to
' the chosen file.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the full calculation on every click and then offers to save a report; a failed input
    ''' read ends the click before any result control is written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Used only by the tail after both branches, as shares of the influent load; uasb10 is
        ' never shown and serves only as the base for uasb05, uasb04, uasb03 and uasb02.
        Dim uasb09, uasb06, uasb08, uasb07, uasb03, uasb04, uasb05, uasb02, uasb10 As Double

        ' Checked means the flow is typed directly into Form4.d; the population and per-capita
        ' boxes a and b are not read in this branch, though the report still prints their text.
        If Form4.CheckBox2.Checked = True Then

            ' Assigning Text to these variables converts it to a number, so each box must hold a
            ' number in the current culture's format, or the click ends with the message.
            Try
                ' a4 is the flow in this branch and a1, a2 are not assigned here; the Try catches
                ' only InvalidCastException, so any other exception raised while reading leaves
                ' the handler.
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

                ' h1 and h2 build the gas factors c2 and d4, h3 scales the sulfate demand b6, and
                ' h4 turns normalized volumes into energy in d9 and e5.
                h1 = Form6.ce1.Text
                h2 = Form6.ce2.Text
                h3 = Form6.ce3.Text
                h4 = Form6.ce4.Text

                fs = Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try


            ' met depends only on a5, as a cubic up to 400 and a line above; the two tests are
            ' complementary, so one of them sets met. For a5 = 300: 5.4 − 36 + 69.99 + 18 = 57.39.
            If a5 <= 400 Then
                met = (2 * 10 ^ -7 * a5 ^ 3) - (0.0004 * (a5 ^ 2)) + (0.2333 * a5) + 18
            End If

            ' Example: a5 = 600 gives 0.0059 × 600 + 66.219 = 69.759.
            If a5 > 400 Then
                met = (0.0059 * a5) + 66.219
            End If

            ' kh is a quadratic in the temperature a11; a11 = 25 gives 6.0625 − 23.5975 + 38.954 =
            ' 21.419.
            kh = (0.0097 * a11 ^ 2) - (0.9439 * a11) + 38.954

            ' a15 keeps met as a percentage; c17 and e4 later divide by a15 / 100, so met = 0
            ' would make them Infinity or NaN.
            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)
            ' a13 = (met / 100) × fs × kh; met 57.39, fs 1 and kh 21.419 give about 12.29.
            a13 = (a15 / 100) * fs * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)

            vazao = a4
            ' Loads are flow × concentration / 1000: flow 1000 with a5 = 300 gives b2 = 300.
            b2 = vazao * a5 / 1000
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = vazao * a6 / 1000
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            ' b4 keeps (100 − a7)% of b2, so b5 = b2 × a7 / 100; with b2 = 300 and a7 = 70, b4 =
            ' 90 and b5 = 210.
            b4 = b2 - ((a7 / 100) * b2)
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = b2 - b4
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            ' The sulfate share b3 × (a8 / 100) × h3 is subtracted from b5 in c1, so it must be in
            ' the same units as b5.
            b6 = b3 * ((a8 / 100) * h3)
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            b7 = b5 * a10
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            ' These percentages divide by b5; with a7 = 0, b5 is 0 and Double division yields NaN
            ' or Infinity, which is shown as text rather than raising an error.
            b8 = (b7 / b5) * 100
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = (b6 / b5) * 100
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            ' c1 is what is left of b5 after sulfate and sludge, so b8 + b9 + b10 = 100 whenever
            ' b5 is not zero.
            c1 = b5 - b6 - b7
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = (c1 / b5) * 100
            Form19.bco10.Text = String.Format("{0:N1}", b10)

            'BALANÇO DE METANO NO REATOR UASB/TECNOLOGICO
            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            ' c2 = h2 / (h1 × (273 + a11)); dividing a load by c2 gives a volume and multiplying
            ' back restores the load, and a higher a11 makes c2 smaller and the volumes larger.
            c2 = (1 * h2) / (h1 * (273 + a11))
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            ' c3 is the volume for all of c1 and is the base of the percentages c11 to c16.
            c3 = c1 / c2
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            ' a4 equals vazao in this branch, so this matches the vazao form used in the other
            ' branch.
            c4 = a13 * (a4 / 1000)
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            ' c5 stays a load, so c6 compares it with b5 and c7 turns it into a volume through c2.
            c5 = c4 * 4
            Form8.pmb5.Text = String.Format("{0:N1}", c5)
            c6 = (c5 / b5) * 100
            Form8.pmb6.Text = String.Format("{0:N1}", c6)
            c7 = c5 / c2
            Form8.pmb7.Text = String.Format("{0:N1}", c7)
            ' c8 = c3 − c7; c9 and c10 take a12% and a14% of c8, not of c3.
            c8 = (c1 - c5) / c2
            Form8.pmb8.Text = String.Format("{0:N1}", c8)
            c9 = c8 * a12 / 100
            Form8.pmb9.Text = String.Format("{0:N1}", c9)
            c10 = c8 * a14 / 100
            Form8.pmb10.Text = String.Format("{0:N1}", c10)
            ' c11, c12 and c13 are shares of c3 and c14 sums them; since c15 = c8 − c9 − c10, c14
            ' + c16 = 100 when c3 is not zero.
            c11 = (c7 / c3) * 100
            Form8.pmb11.Text = String.Format("{0:N1}", c11)
            c12 = (c9 / c3) * 100
            Form8.pmb12.Text = String.Format("{0:N1}", c12)
            c13 = (c10 / c3) * 100
            Form8.pmb13.Text = String.Format("{0:N1}", c13)
            c14 = c11 + c12 + c13
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = c8 - c9 - c10
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            ' c17 divides the methane volume by met / 100: c15 = 60 with met 57.39 gives about
            ' 104.5.
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N1}", c17)

            'NORMALIZACAO DAS PERDAS DE CH4
            d1 = c5
            ' d1 reuses the load c5 as is, while d2 and d3 multiply the c9 and c10 volumes by c2
            ' to turn them back into loads.
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N1}", d3)
            ' d4 is c2 with the temperature term fixed at 273, the a11 = 0 case; every normalized
            ' volume here and e3 divides a load by d4.
            d4 = (1 * h2) / (h1 * 273)
            Form9.pnm4.Text = String.Format("{0:N1}", d4)
            d5 = d1 / d4
            Form9.pnm5.Text = String.Format("{0:N1}", d5)
            d6 = d2 / d4
            Form9.pnm6.Text = String.Format("{0:N1}", d6)
            d7 = d3 / d4
            Form9.pnm7.Text = String.Format("{0:N1}", d7)
            ' d8 totals the three normalized volumes and d9 scales that total by h4.
            d8 = d5 + d6 + d7
            Form9.pnm8.Text = String.Format("{0:N1}", d8)
            d9 = d8 * h4
            Form9.pnm9.Text = String.Format("{0:N1}", d9)

            'PRODUCAO DE ENERGIA 
            e1 = c15 * c2
            ' e1 turns the volume c15 back into a load, so e3 = c15 × c2 / d4; at a11 = 0, c2
            ' equals d4 and e3 equals c15.
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4
            e3 = e1 / e2
            Form10.pge3.Text = String.Format("{0:N1}", e3)

            ' Computed inline from e3 and kept in no variable, so nothing later reuses it; e3 =
            ' 100 shows 657.0.
            Form10.pge6.Text = String.Format("{0:N1}", (e3 * 0.72) * 0.365 * 25)

            ' e4 and e5 follow the pattern of c17 and d9: divide by met / 100, or multiply by h4.
            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N1}", e5)

            'CONTABILIZACAO RELACOES UNITARIAS
            pop = vazao / 0.18
            ' pop is vazao / 0.18 here, so vazao = 180 gives pop = 1000; f1 and f4 multiply by
            ' 1000 before dividing by pop, f10 does not.
            f1 = (e3 * 1000) / pop
            Form11.ru1.Text = String.Format("{0:N2}", f1)
            f2 = e3 / a4
            Form11.ru2.Text = String.Format("{0:N2}", f2)
            ' Ratios per removed load divide by b5 and share its zero case when a7 is 0.
            f3 = e3 / b5
            Form11.ru3.Text = String.Format("{0:N2}", f3)
            f4 = (e4 * 1000) / pop
            Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / a4
            Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / a4
            ' ru7 and ru10 are formatted with one decimal, the rest of this block with two.
            Form11.ru7.Text = String.Format("{0:N1}", f7)
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)
            ' Since e5 = e3 × h4 and e4 = e3 / (met / 100), f9 reduces to h4 × met / 100 whenever
            ' e3 is not zero.
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / pop
            Form11.ru10.Text = String.Format("{0:N1}", f10)

            'RECUPERAÇÃO DO METANO NO REATOR UASB/TECNOLOGICO
            g1 = c16
            ' g1 repeats c16, g3 recomputes the same value as c11, and g2 adds c12 and c13.
            Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = (c7 / c3) * 100
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)

        End If

        ' The flow here comes from Form4.a and Form4.b instead of Form4.d, and Form4.a also serves
        ' as the head count for the per-capita ratios.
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

                ' vazao = a1 × a2 / 1000, so 1000 people at 150 give 150; it is set before fs is
                ' read, so a failed fs read leaves it already changed.
                vazao = a1 * a2 / 1000

                fs = Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            ' From here the steps mirror the checked branch; only the flow source and the
            ' per-capita divisor differ, so a formula change must be made in both blocks.
            If a5 <= 400 Then
                met = (2 * 10 ^ -7 * a5 ^ 3) - (0.0004 * (a5 ^ 2)) + (0.2333 * a5) + 18
            End If

            If a5 > 400 Then
                met = (0.0059 * a5) + 66.219
            End If

            kh = (0.0097 * a11 ^ 2) - (0.9439 * a11) + 38.954

            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)
            a13 = (a15 / 100) * fs * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)

            b2 = vazao * a5 / 1000
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = vazao * a6 / 1000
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

            'BALANÇO DE METANO NO REATOR UASB/TECNOLOGICO
            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            c2 = (1 * h2) / (h1 * (273 + a11))
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = c1 / c2
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            ' Uses vazao where the other branch uses a4; the two agree because that branch sets
            ' vazao = a4.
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
            c9 = c8 * a12 / 100
            Form8.pmb9.Text = String.Format("{0:N1}", c9)
            c10 = c8 * a14 / 100
            Form8.pmb10.Text = String.Format("{0:N1}", c10)
            c11 = (c7 / c3) * 100
            Form8.pmb11.Text = String.Format("{0:N1}", c11)
            c12 = (c9 / c3) * 100
            Form8.pmb12.Text = String.Format("{0:N1}", c12)
            c13 = (c10 / c3) * 100
            Form8.pmb13.Text = String.Format("{0:N1}", c13)
            c14 = c11 + c12 + c13
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = c8 - c9 - c10
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N1}", c17)

            'NORMALIZACAO DAS PERDAS DE CH4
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

            'PRODUCAO DE ENERGIA 
            e1 = c15 * c2
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4
            e3 = e1 / e2
            Form10.pge3.Text = String.Format("{0:N1}", e3)

            Form10.pge6.Text = String.Format("{0:N1}", (e3 * 0.72) * 0.365 * 25)

            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N1}", e5)

            'CONTABILIZACAO RELACOES UNITARIAS
            f1 = (e3 * 1000) / a1
            ' In this branch f1, f4 and f10 divide by a1 itself, so a zero population gives
            ' Infinity or NaN, while f2, f5 and f7 divide by the computed vazao.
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

            'RECUPERAÇÃO DO METANO NO REATOR UASB/TECNOLOGICO
            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = (c7 / c3) * 100
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)

        End If

        'EFICIENCIA GLOBAL DO REATOR UASB/TECNOLÓGICO EM RELAÇÃO AO DBO/DQO
        Form13.uasb01.Text = 100
        ' Uses the values of whichever branch ran; uasb09 reduces to a7 when b2 is not zero, e.g.
        ' 210 × 100 / 300 = 70.
        uasb09 = ((b5 * 100) / b2)
        Form13.uasb09.Text = String.Format("{0:N1}", uasb09)
        ' The part of the influent load not removed: 100 − 70 = 30.
        uasb06 = 100 - uasb09
        Form13.uasb06.Text = String.Format("{0:N1}", uasb06)
        ' b8, b9 and b10 are shares of the removed load; multiplying by uasb09 / 100 rescales them
        ' to the influent, so b10 = 60 with uasb09 = 70 gives uasb10 = 42.
        uasb08 = (b8 * uasb09) / 100
        Form13.uasb08.Text = String.Format("{0:N1}", uasb08)
        uasb07 = (b9 * uasb09) / 100
        Form13.uasb07.Text = String.Format("{0:N1}", uasb07)
        uasb10 = (b10 * uasb09) / 100
        ' c11, c12 and c13 are shares of the methane volume c3, applied here to the uasb10 share
        ' of the influent.
        uasb05 = (c11 * uasb10) / 100
        Form13.uasb05.Text = String.Format("{0:N1}", uasb05)
        uasb04 = (c12 * uasb10) / 100
        Form13.uasb04.Text = String.Format("{0:N1}", uasb04)
        uasb03 = (c13 * uasb10) / 100
        Form13.uasb03.Text = String.Format("{0:N1}", uasb03)
        ' uasb02 is the rest of uasb10 after the three losses, so with uasb06, uasb07 and uasb08
        ' the shown shares add up to 100 when b5 and b2 are not zero.
        uasb02 = uasb10 - (uasb05 + uasb04 + uasb03)
        Form13.uasb02.Text = String.Format("{0:N1}", uasb02)

        ' The results above stay on the forms whether or not the user confirms; only the file
        ' depends on the dialog.
        Dim dialogo As New SaveFileDialog
        dialogo.Filter = "texto|*.txt"
        dialogo.FileName = ""
        If dialogo.ShowDialog() = DialogResult.OK Then

            ' StreamWriter with a path creates the file or overwrites an existing one.
            Dim escreva As New IO.StreamWriter(dialogo.FileName)

            escreva.Write("ProBio 1.0 - Programa de estimativa de produção de biogás em reatores UASB" & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Dados de Entrada" & vbNewLine)
            escreva.Write(vbNewLine)
            ' Input lines copy raw box text, so the checked branch prints whatever the population
            ' boxes hold, while a5 and vazao are written from the numbers.
            escreva.Write("População (hab):" & Form4.a.Text & vbNewLine)
            escreva.Write("Contribuição de esgoto por habitante (L/hab.d):" & Form4.b.Text & vbNewLine)
            escreva.Write("DQO afluente (mg/L):" & a5 & vbNewLine)
            escreva.Write("Vazão (m³/d):" & vazao & vbNewLine)
            escreva.Write("Concentração de SO4 no afluente (mg/L):" & Form4.g.Text & vbNewLine)
            escreva.Write("Eficiência remoção DQO (%):" & Form4.h.Text & vbNewLine)
            escreva.Write("Eficiência redução SO4 (%):" & Form4.i.Text & vbNewLine)
            escreva.Write("Coef. produção de lodo (kgSV/kgDQOrem):" & Form4.j.Text & vbNewLine)
            escreva.Write("Coef. produção DQO-lodo (kgDQO-lodo/kgDQOrem):" & Form4.k.Text & vbNewLine)
            escreva.Write("Temperatura operacional do reator (°C):" & Form4.l.Text & vbNewLine)
            escreva.Write("Perda de metano na fase gasosa com o gás residual (%):" & Form4.m.Text & vbNewLine)
            escreva.Write("Fator de Supersaturação de CH4 na fase líquida:" & Form4.p.Text & vbNewLine)
            escreva.Write("Outras perdas de metano (%):" & Form4.o.Text & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Parâmetros analisados" & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Balanço de cargas orgânicas" & vbNewLine)
            ' Results are read back from the display controls, so the file holds the N1 or N2
            ' rounded strings in the current culture format, not full precision.
            escreva.Write("Carga DQO afluente (kgDQO/d):" & Form19.bco2.Text & vbNewLine)
            escreva.Write("Carga SO4 afluente (kgSO4/d):" & Form19.bco3.Text & vbNewLine)
            escreva.Write("Carga DQO efluente (kgDQO/d):" & Form19.bco4.Text & vbNewLine)
            escreva.Write("Carga DQO removida (kgDQO/d):" & Form19.bco5.Text & vbNewLine)
            escreva.Write("Carga DQO utilizada na redução do SO4 (kgDQO/d):" & Form19.bco6.Text & vbNewLine)
            escreva.Write("Carga DQO convertida em lodo (kgDQO-lodo/d):" & Form19.bco7.Text & vbNewLine)
            escreva.Write("Carga DQO convertida em CH4 (kgDQO-CH4/d):" & Form19.bco11.Text & vbNewLine)
            escreva.Write("% DQO convertida em biomassa (%):" & Form19.bco8.Text & vbNewLine)
            escreva.Write("% DQO utilizada na redução do SO4 (%):" & Form19.bco9.Text & vbNewLine)
            escreva.Write("% DQO convertida em metano (%):" & Form19.bco10.Text & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Em relação a DQO convertida em CH4" & vbNewLine)
            escreva.Write("Conversão em metano recuperado no biogás (%):" & Form19.bco12.Text & vbNewLine)
            escreva.Write("Perda como metano dissolvido (%):" & Form19.bco14.Text & vbNewLine)
            escreva.Write("Perda como metano na fase gasosa (%):" & Form19.bco13.Text & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Balanço DQO no reator UASB" & vbNewLine)
            escreva.Write("Carga DQO afluente no reator (%):" & Form13.uasb01.Text & vbNewLine)
            escreva.Write("DQO convertida em biomassa (%):" & Form13.uasb08.Text & vbNewLine)
            escreva.Write("Utilizada pelas bactérias na redução do SO4 (%):" & Form13.uasb07.Text & vbNewLine)
            escreva.Write("DQO não convertida em metano e perdida com o efluente (%):" & Form13.uasb06.Text & vbNewLine)
            escreva.Write("DQO convertida metano e perdida dissolvida com o efluente (%):" & Form13.uasb05.Text & vbNewLine)
            escreva.Write("DQO convertida em metano perdida com o gás residual (%):" & Form13.uasb04.Text & vbNewLine)
            escreva.Write("DQO convertida em metano perdida para a atmosfera (%):" & Form13.uasb03.Text & vbNewLine)
            escreva.Write("DQO convertida em metano presente no biogás (%):" & Form13.uasb02.Text & vbNewLine)
            escreva.Write("Eficiência do reator UASB (%):" & Form13.uasb09.Text & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Produção de metano e biogás" & vbNewLine)
            ' Only part of the displayed values reach the file; pmb3, pmb4 and pnm4, for example,
            ' are shown on their forms but not written.
            escreva.Write("% de metano no biogás (%):" & Form8.pmb18.Text & vbNewLine)
            escreva.Write("Perda de metano dissolvido no efluente (mg/L):" & Form8.pmb19.Text & vbNewLine)
            escreva.Write("Carga DQO convertida em metano (kgDQO-CH4/d):" & Form8.pmb1.Text & vbNewLine)
            escreva.Write("Fator correção de temperatura (kgDQO/m3):" & Form8.pmb2.Text & vbNewLine)
            escreva.Write("Perda volumétrica de metano com o efluente (m³/d):" & Form8.pmb7.Text & vbNewLine)
            escreva.Write("Perda volumétrica de metano com o gás residual (m³/d):" & Form8.pmb9.Text & vbNewLine)
            escreva.Write("Outras perdas volumétricas de metano (m³/d):" & Form8.pmb10.Text & vbNewLine)
            escreva.Write("% de perda de metano com o efluente (%):" & Form8.pmb11.Text & vbNewLine)
            escreva.Write("% de perda de metano com o gás residual (%):" & Form8.pmb12.Text & vbNewLine)
            escreva.Write("Produção real de metano no biogás (m³/d):" & Form8.pmb15.Text & vbNewLine)
            escreva.Write("Produção real de biogás (m³/d):" & Form8.pmb17.Text & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Perdas normalizadas de metano e de energia" & vbNewLine)
            escreva.Write("Perda de DQO metano com o efluente (kgDQO-CH4/d):" & Form9.pnm1.Text & vbNewLine)
            escreva.Write("Perda de DQO metano com o gás residual (kgCH4/d):" & Form9.pnm2.Text & vbNewLine)
            escreva.Write("Outras perdas de DQO metano (kgCH4/d):" & Form9.pnm3.Text & vbNewLine)
            escreva.Write("Perda normalizada de metano com o efluente (Nm³/d):" & Form9.pnm5.Text & vbNewLine)
            escreva.Write("Perda normalizada de metano com o gás residual (Nm³/d):" & Form9.pnm6.Text & vbNewLine)
            escreva.Write("Outras perdas normalizadas de metano (Nm³/d):" & Form9.pnm7.Text & vbNewLine)
            escreva.Write("Perda total normalizada de metano (Nm³/d):" & Form9.pnm8.Text & vbNewLine)
            escreva.Write("Perda de potencial energético (kWh/d):" & Form9.pnm9.Text & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Potencial de geração de energia" & vbNewLine)
            escreva.Write("Produção normalizada de metano (Nm³/d):" & Form10.pge3.Text & vbNewLine)
            ' pge6 exists only as displayed text, so the file can take it only from Form10.
            escreva.Write("Taxa de emissão de metano (CO2 equivalente):" & Form10.pge6.Text & vbNewLine)
            escreva.Write("Produção normalizada de biogás (Nm³/d):" & Form10.pge4.Text & vbNewLine)
            escreva.Write("Energia química disponível (kWh/d):" & Form10.pge5.Text & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("Relações volumétricas e energéticas unitárias" & vbNewLine)
            escreva.Write("Volume de metano per capita (NL/hab.d):" & Form11.ru1.Text & vbNewLine)
            escreva.Write("Volume de metano por vazão de esgoto (Nm³/m³ esgoto tratado):" & Form11.ru2.Text & vbNewLine)
            escreva.Write("Volume de metano por DQO removida (Nm³/kgDQO remov.):" & Form11.ru3.Text & vbNewLine)
            escreva.Write("Volume de biogás per capita (NL/hab.d):" & Form11.ru4.Text & vbNewLine)
            escreva.Write("Volume de biogás por vazão de esgoto (Nm³/m³ esgoto tratado):" & Form11.ru5.Text & vbNewLine)
            escreva.Write("Volume de biogás por DQO removida (Nm³/kgDQO remov.):" & Form11.ru6.Text & vbNewLine)
            escreva.Write("Energia produzida por volume de esgoto tratado (kWh/m³ esgoto tratado) :" & Form11.ru7.Text & vbNewLine)
            escreva.Write("Energia produzida por massa de DQO removida (kWh/kgDQO removida):" & Form11.ru8.Text & vbNewLine)
            escreva.Write("Energia por volume de biogás produzido (kWh/Nm³ biogás):" & Form11.ru9.Text & vbNewLine)
            escreva.Write("Energia produzida per capita tratado (kWh/hab.d):" & Form11.ru10.Text & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write("O ProBio é um programa de estimativa de produção de biogás em reatores UASB,sendo seu uso livre e seus direitos reservados a equipe técnica de desenvolvimento.Os elaboradores do programa não se responsabilizam sobre seu uso" & vbNewLine)
            escreva.Write("Contatos: autor1@empresa.example / autor2@correio.example" & vbNewLine)
            escreva.Write(vbNewLine)
            escreva.Write(vbNewLine)
            ' Close flushes and releases the file before the confirmation message is shown.
            escreva.Close()
            MessageBox.Show("O documento foi impresso com sucesso!")

        End If

    End Sub

End Class
