''' <summary>
''' Form for the organic-load balance of the reactor. All computation happens in Button3_Click, and
''' the two chart buttons only plot values that click has already shown.
''' </summary>
Public Class Form19

    ''' <summary>
    ''' These are class fields, so results persist between clicks. The Form13 block at the end of
    ''' Button3 reads whatever the branch that just ran left in them.
    ''' </summary>
    Dim a1, a2, a3, a4, a5, a6, a7, a8, a9, a10, a11, a12, a13, a14, a15 As Double
    Dim b2, b3, b4, b5, b6, b7, b8, b9, b10, vazao As Double
    Dim dqop, fs, kh, met, pop As Double
    Dim c1, c2, c3, c4, c5, c6, c7, c8, c9, c10, c11, c12, c13, c14, c15, c16, c17 As Double
    Dim d1, d2, d3, d4, d5, d6, d7, d8, d9 As Double
    Dim e1, e2, e3, e4, e5 As Double
    Dim f1, f2, f3, f4, f5, f6, f7, f8, f9, f10 As Double
    Dim g1, g2, g3, g4 As Double
    Dim h1, h2, h3, h4 As Double

    ''' <summary>
    ''' Button3 reads every input from the Form4 and Form6 text boxes before writing anything, so
    ''' text that is not a number ends the click with the message and leaves all result boxes as
    ''' they were. It then fills this form and Form8 to Form11, and finally Form13, which it shows.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' CheckBox2 only chooses where the flow comes from. When checked, the flow is read from
        ' Form4.d as a4; when unchecked, it is derived from a1 and a2. Both branches then run the
        ' same chain of formulas.
        If Form4.CheckBox2.Checked = True Then
            Try
                a4 = Form4.d.Text 'ção
                a5 = Form4.c.Text 'tampo
                a6 = Form4.g.Text  'MSt
                a7 = Form4.h.Text  'GB
                a8 = Form4.i.Text  'DSO
                a9 = Form4.j.Text 'Y
                a10 = Form4.k.Text  'remoção
                a11 = Form4.l.Text 'tq
                a12 = Form4.m.Text  'FS
                a14 = Form4.o.Text 'metabolismo
                h1 = Form6.ce1.Text  'P
                h2 = Form6.ce2.Text  'R
                h3 = Form6.ce3.Text 'W
                h4 = Form6.ce4.Text 'v
                fs = Form4.p.Text 'fs
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            ''Em relação ao metano produzido
            ''Metano gerado no reator (DQO-metano/dia)
            ''Estimativa do percentual de metano no biogás
            If a5 <= 400 Then met = 2 * (10 ^ -7) * (a5 ^ 3) - 4 * (10 ^ -4) * a5 ^ 2 + 0.2333 * a5 + 18.0 'Knandel & Mass (1984)
            ' At a5 exactly 400 the cubic above applies: 12.8 - 64 + 93.32 + 18 = 60.12. At 401
            ' this linear form gives 68.58, so the estimate jumps by about 8.5 points across the
            ' boundary.
            If a5 > 400 Then met = 5.9 * (10 ^ -3) * a5 + 66.219
            ' kh is a quadratic in a11. For a11 = 25 it gives 6.0625 - 23.5975 + 38.954 = 21.419.
            kh = 0.0097 * (a11 ^ 2) - 0.9439 * a11 + 38.954

            ' a15 is later used as a divisor through a15 / 100 in c17 and e4. A zero estimate
            ' therefore yields infinity there rather than an error.
            a15 = met
            Form8.pmb18.Text = String.Format("{0:N2}", a15)

            ''Vazão de metano (m³ de biogás varrido/dia)
            a13 = (a15 / 100) * fs * kh
            Form8.pmb19.Text = String.Format("{0:N2}", a13)

            ''Em relação as cargas
            vazao = (a4)

            ''Carga afluente (kg DQO/dia)
            b2 = (vazao * a5) / 1000
            bco2.Text = String.Format("{0:N2}", b2)

            ''Carga SO  afluente (kg SO  /dia)
            b3 = (vazao * a6) / 1000
            bco3.Text = String.Format("{0:N2}", b3)

            ''Carga efluente DQO (kg DQO/dia) e  Carga convertida em lodo (kg DQO/dia)
            b4 = b2 - (a7 / 100) * b2
            ' b4 above is b2 times (1 - a7 / 100), and b5 below is the rest, b2 times a7 / 100.
            ' With b2 = 600 and a7 = 70, b4 = 180 and b5 = 420.
            bco4.Text = String.Format("{0:N2}", b4)

            ''Carga efluente no sistema de decantação (kg DQO/dia)
            b5 = b2 - b4
            bco5.Text = String.Format("{0:N2}", b5)

            ''Carga DQO usada na redução de SO   (kg DQO/dia)
            b6 = (b3 * ((a8 / 100) * h3))
            bco6.Text = String.Format("{0:N2}", b6)

            ''Carga removida (kg DQO/dia)
            b7 = b5 * (a10)
            ' a10 is applied as a fraction, not as a percent like a7 and a8. a10 = 0.2 with b5 =
            ' 420 gives b7 = 84.
            bco7.Text = String.Format("{0:N2}", b7)

            ''Percentual removido (%)
            b8 = (b7 / b5) * 100
            ' b8, b9 and b10 all divide by b5. When a7 or the flow is zero, b5 is zero, and Double
            ' division gives NaN or infinity, which is shown as text instead of raising an error.
            bco8.Text = String.Format("{0:N2}", b8)

            ''Percentual utilizado na redução de SO   (%)
            b9 = (b6 / b5) * 100
            bco9.Text = String.Format("{0:N2}", b9)

            ''Carga convertida em CH   (kg DQO/dia)
            c1 = b5 - b6 - b7
            bco11.Text = String.Format("{0:N2}", c1)

            ''Percentual convertido em CH   (%)
            b10 = (c1 / b5) * 100
            ' Because c1 is b5 minus b6 and b7, b8 + b9 + b10 always adds up to 100.
            bco10.Text = String.Format("{0:N2}", b10)

            ''___________________________________________________________________________________________
            ''Em relação a carga convertida em CH  
            ''Carga convertida em CH   ( kg DQO-CH /dia)
            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N2}", c1)

            ''Massa molar de CH
            c2 = ((1 * h2) / (h1 * (273 + a11)))
            ' Adding 273 to a11 treats a11 as degrees Celsius. d4 further down uses 273 alone, so
            ' c2 and d4 differ unless a11 is 0.
            Form8.pmb2.Text = String.Format("{0:N2}", c2)

            ''Carga convertida em CH   (kg CH /dia)
            c3 = c1 / c2
            Form8.pmb3.Text = String.Format("{0:N2}", c3)

            ''Vazão de CH   varrido (m³ de CH  /dia)
            c4 = a13 * ((a4) / 1000)
            ' In this branch vazao was set to a4, so this gives the same result as the unchecked
            ' branch's use of vazao.
            Form8.pmb4.Text = String.Format("{0:N2}", c4)

            ''Carga CH  varrido (kg CH /dia)
            c5 = c4 * 4 '(massa molar de metano 4 kg/kmol)
            Form8.pmb5.Text = String.Format("{0:N2}", c5)

            ''Percentual recuperado (%)
            c6 = (c5 / b5) * 100
            Form8.pmb6.Text = String.Format("{0:N2}", c6)

            ''Carga CH  varrido (kg DQO-CH /dia)
            c7 = c5 / c2
            Form8.pmb7.Text = String.Format("{0:N2}", c7)

            ''Carga CH  dissolvido (kg DQO-CH /dia)
            c8 = (c1 - c5) / c2
            Form8.pmb8.Text = String.Format("{0:N2}", c8)

            ''Em relação ao CH  dissolvido
            'Perda de CH  por difusão (kg DQO-CH /dia)
            c9 = c8 * a12 / 100
            ' c9 above and c10 below are a12 and a14 percent of c8. For example, c8 = 50 with a12
            ' = 10 gives c9 = 5.
            Form8.pmb9.Text = String.Format("{0:N2}", c9)
            'Perda de CH  por concentração (kg DQO-CH /dia)
            c10 = c8 * a14 / 100
            Form8.pmb10.Text = String.Format("{0:N2}", c10)

            ''Balanço de carga orgânica (percentual) relativo ao CH  convertido do substrato (%)
            'Percentual de recuperação como CH  (%)
            c11 = c7 / c3 * 100
            Form8.pmb11.Text = String.Format("{0:N2}", c11)

            'Percentual de DQO-CH  pela difusão de CH  (%)
            c12 = c9 / c3 * 100
            Form8.pmb12.Text = String.Format("{0:N2}", c12)

            'Percentual disponível de DQO-CH  para outras fontes (%)
            c13 = c10 / c3 * 100
            Form8.pmb13.Text = String.Format("{0:N2}", c13)

            'Outras fontes de consumo/perda de CH   (%)
            c14 = c11 + c12 + c13
            ' c14 sums c11, c12 and c13, which are all percentages of the same c3.
            Form8.pmb14.Text = String.Format("{0:N2}", c14)

            ''Em relação ao balanço de carga orgânica
            'Percentual de DQO-CH  pela perda por concentração de CH  (%)
            c15 = c8 - c9 - c10
            Form8.pmb15.Text = String.Format("{0:N2}", c15)
            c16 = c15 / c3 * 100
            Form8.pmb16.Text = String.Format("{0:N2}", c16)

            'Área de membrana necessária (m²)
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N2}", c17)
            ''______________________________________________________________________________________

            ''Parte III dissolvido perdido por difusão
            '1 Carga de CH - varrido 	kg DQO/dia
            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N2}", d1)

            '2 Carga de CH - dissolvido para o efluente (difusão)	kg DQO/dia
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N2}", d2)

            '3	Carga de CH - dissolvido transferido pela fase líquida para a fase gasosa e não liberado para atmosfera	kg DQO/dia
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N2}", d3)

            '4	Densidade do CH  	kg/m³
            d4 = ((1 * h2) / (h1 * 273))
            Form9.pnm4.Text = String.Format("{0:N2}", d4)

            '5	Carga de CH - varrido 	kg/dia
            d5 = d1 / d4
            Form9.pnm5.Text = String.Format("{0:N2}", d5)

            '6	Carga de CH - dissolvido para o efluente (difusão)	kg/dia
            d6 = d2 / d4
            Form9.pnm6.Text = String.Format("{0:N2}", d6)

            '7	Carga de CH - dissolvido transferido pela fase líquida para a fase gasosa e não liberado para atmosfera	kg/dia
            d7 = d3 / d4
            Form9.pnm7.Text = String.Format("{0:N2}", d7)

            '8   Carga total de CH  perdido pela fase gasosa	kg/dia
            d8 = d5 + d6 + d7
            Form9.pnm8.Text = String.Format("{0:N2}", d8)

            '9	Volume diário capturado	m³/dia
            d9 = d8 * h4
            Form9.pnm9.Text = String.Format("{0:N2}", d9)

            'PARTE IV    Consumo de dissolvido
            '1	Carga de CH - dissolvido para o efluente	kg DQO-CH 4 /dia
            e1 = c15 * c2
            Form10.pge1.Text = String.Format("{0:N2}", e1)

            '2	Densidade do CH  	kg/m³
            e2 = d4

            '3	Carga de CH - dissolvido para o efluente	kgCH 4 /dia
            e3 = e1 / e2
            Form10.pge3.Text = String.Format("{0:N2}", e3)

            '9	Potencial de produção de bioenergia (MWh/dia)
            ' Worked number: e3 = 100 gives 100 × 0.72 × 0.365 = 26.28, shown in Form10.pge6.
            Form10.pge6.Text = String.Format("{0:N2}", e3 * 0.72 * 0.365)

            ''Consumo de membrana
            '4	Área de membrana necessária para dissolvido presente no efluente 	m²
            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N2}", e4)

            '5	Volume diário capturado relativo ao CH  dissolvido	m³/dia
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N2}", e5)

            ''________________________________________________________________
            '6	População servida equivalente
            pop = vazao / 0.18
            'PARTE V Rendimento útil de metano 
            '1	Por pessoa	NL CH4 /pessoa.dia	L/hab.dia
            f1 = ((e3 * 1000) / pop)
            ' pop, set just above as vazao / 0.18, turns the flow into an equivalent population,
            ' e.g. 180 / 0.18 = 1000. The unchecked branch divides these per-person rates by a1
            ' instead of pop.
            Form11.ru1.Text = String.Format("{0:N2}", f1)

            '2	Por volume de esgoto	NL CH /m³	L/m³
            f2 = e3 / (a4)
            Form11.ru2.Text = String.Format("{0:N2}", f2)

            '3	Por carga afluente convertida	NL CH4 /kg DQOap	L/kg DQO
            f3 = e3 / b5
            Form11.ru3.Text = String.Format("{0:N2}", f3)

            '4	Por pessoa	NL CH4 /pessoa.dia	L/hab.dia
            f4 = ((e4 * 1000) / pop)
            Form11.ru4.Text = String.Format("{0:N2}", f4)

            '5	Por volume de esgoto	NL CH /m³	L/m³
            f5 = e4 / (a4)
            Form11.ru5.Text = String.Format("{0:N2}", f5)

            '6	Por carga afluente convertida	NL CH /kg DQOap	L/kg DQO
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)

            '7	Por pessoa	NL CH4 /pessoa.dia	L/hab.dia
            f7 = e5 / (a4)
            Form11.ru7.Text = String.Format("{0:N2}", f7)

            '8	Por volume de esgoto	NL CH /m³	L/m³
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)

            '9	Por membrana	NL CH /m² 	L/m²
            f9 = e5 / e4
            ' f9 divides by e4, which is zero whenever e3 is zero, so it then shows NaN.
            Form11.ru9.Text = String.Format("{0:N2}", f9)

            '10 Por pessoa	NL CH4 /pessoa.dia	L/hab.dia
            f10 = e5 / pop
            Form11.ru10.Text = String.Format("{0:N2}", f10)

            '************************************EM RELAÇÃO AO CH4 CONVERTIDO **************
            g1 = c16
            bco12.Text = String.Format("{0:N2}", g1)
            g3 = (c7 / c3) * 100
            bco14.Text = String.Format("{0:N2}", g3)
            g2 = c12 + c13
            bco13.Text = String.Format("{0:N2}", g2)
        End If

        If Form4.CheckBox2.Checked = False Then


            Try
                a1 = Form4.a.Text  'vazao do reator
                a2 = Form4.b.Text  'cbto
                a5 = Form4.c.Text 'tampo
                a6 = Form4.g.Text  'MSt
                a7 = Form4.h.Text  'GB
                a8 = Form4.i.Text  'DSO
                a9 = Form4.j.Text 'Y
                a10 = Form4.k.Text  'remoção
                a11 = Form4.l.Text 'tq
                a12 = Form4.m.Text  'FS
                a14 = Form4.o.Text 'metabolismo
                h1 = Form6.ce1.Text  'P
                h2 = Form6.ce2.Text  'R
                h3 = Form6.ce3.Text 'W
                h4 = Form6.ce4.Text 'v

                ' Here the flow is a1 times a2 divided by 1000, for example 5000 × 200 / 1000 = 1000.
                ' The same flow then feeds every load, so a1 and a2 must both be non-zero for the
                ' divisions further down.
                vazao = a1 * a2 / 1000
                fs = Form4.p.Text 'fs
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            ''Em relação ao metano produzido
            ''Metano gerado no reator (DQO-metano/dia)
            ''Estimativa do percentual de metano no biogás
            If a5 <= 400 Then met = 2 * (10 ^ -7) * (a5 ^ 3) - 4 * (10 ^ -4) * a5 ^ 2 + 0.2333 * a5 + 18.0 'Knandel & Mass (1984)
            If a5 > 400 Then met = 5.9 * (10 ^ -3) * a5 + 66.219
            kh = 0.0097 * (a11 ^ 2) - 0.9439 * a11 + 38.954

            a15 = met
            Form8.pmb18.Text = String.Format("{0:N2}", a15)

            ''Vazão de metano (m³ de biogás varrido/dia)
            a13 = (a15 / 100) * fs * kh
            Form8.pmb19.Text = String.Format("{0:N2}", a13)

            ''Em relação as cargas

            ''Carga afluente (kg DQO/dia)
            b2 = (vazao * a5) / 1000
            bco2.Text = String.Format("{0:N2}", b2)

            ''Carga SO  afluente (kg SO  /dia)
            b3 = (vazao * a6) / 1000
            bco3.Text = String.Format("{0:N2}", b3)

            ''Carga efluente DQO (kg DQO/dia) e  Carga convertida em lodo (kg DQO/dia)
            b4 = b2 - (a7 / 100) * b2
            bco4.Text = String.Format("{0:N2}", b4)

            ''Carga efluente no sistema de decantação (kg DQO/dia)
            b5 = b2 - b4
            bco5.Text = String.Format("{0:N2}", b5)

            ''Carga DQO usada na redução de SO   (kg DQO/dia)
            b6 = (b3 * ((a8 / 100) * h3))
            bco6.Text = String.Format("{0:N2}", b6)

            ''Carga removida (kg DQO/dia)
            b7 = b5 * (a10)
            bco7.Text = String.Format("{0:N2}", b7)

            ''Percentual removido (%)
            b8 = (b7 / b5) * 100
            bco8.Text = String.Format("{0:N2}", b8)

            ''Percentual utilizado na redução de SO   (%)
            b9 = (b6 / b5) * 100
            bco9.Text = String.Format("{0:N2}", b9)

            ''Carga convertida em CH   (kg DQO/dia)
            c1 = b5 - b6 - b7
            bco11.Text = String.Format("{0:N2}", c1)

            ''Percentual convertido em CH   (%)
            b10 = (c1 / b5) * 100
            bco10.Text = String.Format("{0:N2}", b10)

            ''___________________________________________________________________________________________
            ''Em relação a carga convertida em CH  
            ''Carga convertida em CH   ( kg DQO-CH /dia)
            c1 = b5 - b6 - b7
            Form8.pmb1.Text = String.Format("{0:N2}", c1)

            ''Massa molar de CH
            c2 = ((1 * h2) / (h1 * (273 + a11)))
            Form8.pmb2.Text = String.Format("{0:N2}", c2)

            ''Carga convertida em CH   (kg CH /dia)
            c3 = c1 / c2
            Form8.pmb3.Text = String.Format("{0:N2}", c3)

            ''Vazão de CH   varrido (m³ de CH  /dia)
            c4 = a13 * ((vazao) / 1000)
            Form8.pmb4.Text = String.Format("{0:N2}", c4)

            ''Carga CH  varrido (kg CH /dia)
            c5 = c4 * 4 '(massa molar de metano 4 kg/kmol)
            Form8.pmb5.Text = String.Format("{0:N2}", c5)

            ''Percentual recuperado (%)
            c6 = (c5 / b5) * 100
            Form8.pmb6.Text = String.Format("{0:N2}", c6)

            ''Carga CH  varrido (kg DQO-CH /dia)
            c7 = c5 / c2
            Form8.pmb7.Text = String.Format("{0:N2}", c7)

            ''Carga CH  dissolvido (kg DQO-CH /dia)
            c8 = (c1 - c5) / c2
            Form8.pmb8.Text = String.Format("{0:N2}", c8)

            ''Em relação ao CH  dissolvido
            'Perda de CH  por difusão (kg DQO-CH /dia)
            c9 = c8 * a12 / 100
            Form8.pmb9.Text = String.Format("{0:N2}", c9)
            'Perda de CH  por concentração (kg DQO-CH /dia)
            c10 = c8 * a14 / 100
            Form8.pmb10.Text = String.Format("{0:N2}", c10)

            ''Balanço de carga orgânica (percentual) relativo ao CH  convertido do substrato (%)
            'Percentual de recuperação como CH  (%)
            c11 = c7 / c3 * 100
            Form8.pmb11.Text = String.Format("{0:N2}", c11)

            'Percentual de DQO-CH  pela difusão de CH  (%)
            c12 = c9 / c3 * 100
            Form8.pmb12.Text = String.Format("{0:N2}", c12)

            'Percentual disponível de DQO-CH  para outras fontes (%)
            c13 = c10 / c3 * 100
            Form8.pmb13.Text = String.Format("{0:N2}", c13)

            'Outras fontes de consumo/perda de CH   (%)
            c14 = c11 + c12 + c13
            Form8.pmb14.Text = String.Format("{0:N2}", c14)

            ''Em relação ao balanço de carga orgânica
            'Percentual de DQO-CH  pela perda por concentração de CH  (%)
            c15 = c8 - c9 - c10
            Form8.pmb15.Text = String.Format("{0:N2}", c15)
            c16 = c15 / c3 * 100
            Form8.pmb16.Text = String.Format("{0:N2}", c16)

            'Área de membrana necessária (m²)
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N2}", c17)

            '_____________________________________________________________
            ''Parte III dissolvido perdido por difusão

            '1 Carga de CH - varrido 	kg DQO/dia
            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N2}", d1)

            '2 Carga de CH - dissolvido para o efluente (difusão)	kg DQO/dia
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N2}", d2)

            '3	Carga de CH - dissolvido transferido pela fase líquida para a fase gasosa e não liberado para atmosfera	kg DQO/dia
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N2}", d3)

            '4	Densidade do CH  	kg/m³
            d4 = ((1 * h2) / (h1 * 273))
            Form9.pnm4.Text = String.Format("{0:N2}", d4)

            '5	Carga de CH - varrido 	kg/dia
            d5 = d1 / d4
            Form9.pnm5.Text = String.Format("{0:N2}", d5)

            '6	Carga de CH - dissolvido para o efluente (difusão)	kg/dia
            d6 = d2 / d4
            Form9.pnm6.Text = String.Format("{0:N2}", d6)

            '7	Carga de CH - dissolvido transferido pela fase líquida para a fase gasosa e não liberado para atmosfera	kg/dia
            d7 = d3 / d4
            Form9.pnm7.Text = String.Format("{0:N2}", d7)

            '8   Carga total de CH  perdido pela fase gasosa	kg/dia
            d8 = d5 + d6 + d7
            Form9.pnm8.Text = String.Format("{0:N2}", d8)

            '9	Volume diário capturado	m³/dia
            d9 = d8 * h4
            Form9.pnm9.Text = String.Format("{0:N2}", d9)

            'PARTE IV    Consumo de dissolvido
            '1	Carga de CH - dissolvido para o efluente	kg DQO-CH4/dia
            e1 = c15 * c2
            Form10.pge1.Text = String.Format("{0:N2}", e1)

            '2	Densidade do CH  	kg/m³
            e2 = d4

            '3	Carga de CH - dissolvido para o efluente	kgCH4/dia
            e3 = e1 / e2
            Form10.pge3.Text = String.Format("{0:N2}", e3)

            '9	Potencial de produção de bioenergia (MWh/dia)
            Form10.pge6.Text = String.Format("{0:N2}", e3 * 0.72 * 0.365)


            ''Consumo de membrana
            '4	Área de membrana necessária para dissolvido presente no efluente 	m²
            e4 = e3 / (a15 / 100)
            Form10.pge4.Text = String.Format("{0:N2}", e4)


            '5	Volume diário capturado relativo ao CH  dissolvido	m³/dia
            e5 = e3 * h4
            Form10.pge5.Text = String.Format("{0:N2}", e5)

            ''________________________________________________________________
            'PARTE V Rendimento de metano
            '1	Por pessoa	NL CH4 /pessoa.dia	L/hab.dia
            f1 = ((e3 * 1000) / a1)
            Form11.ru1.Text = String.Format("{0:N2}", f1)

            '2	Por volume de esgoto	NL CH4/m³	L/m³
            f2 = e3 / vazao
            Form11.ru2.Text = String.Format("{0:N2}", f2)

            '3	Por carga afluente convertida	NL CH4 /kg DQOap	L/kg DQO
            f3 = e3 / b5
            Form11.ru3.Text = String.Format("{0:N2}", f3)

            '4	Por pessoa	NL CH4 /pessoa.dia	L/hab.dia
            f4 = ((e4 * 1000) / a1)
            Form11.ru4.Text = String.Format("{0:N2}", f4)

            '5	Por volume de esgoto	NL CH4/m³	L/m³
            f5 = e4 / vazao
            Form11.ru5.Text = String.Format("{0:N2}", f5)

            '6	Por carga afluente convertida	NL CH4 /kg DQOap	L/kg DQO
            f6 = e4 / b5
            Form11.ru6.Text = String.Format("{0:N2}", f6)

            '7	Por pessoa	NL CH4 /pessoa.dia	L/hab.dia
            f7 = e5 / vazao
            Form11.ru7.Text = String.Format("{0:N2}", f7)

            '8	Por volume de esgoto	NL CH4/m³	L/m³
            f8 = e5 / b5
            Form11.ru8.Text = String.Format("{0:N2}", f8)

            '9	Por membrana	NL CH4/m² 	L/m²
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)

            '10 Por pessoa	NL CH4 /pessoa.dia	L/hab.dia
            f10 = e5 / a1
            Form11.ru10.Text = String.Format("{0:N2}", f10)

            '************************************EM RELAÇÃO AO CH4 CONVERTIDO **************
            g1 = c16
            bco12.Text = String.Format("{0:N2}", g1)
            g3 = (c7 / c3) * 100
            bco14.Text = String.Format("{0:N2}", g3)
            g2 = c12 + c13
            bco13.Text = String.Format("{0:N2}", g2)

        End If

        ' Every uasb value below is a share of an influent load set to 100. The integer 100
        ' reaches the Text property through implicit conversion to the text "100".
        Form13.uasb01.Text = 100
        Dim uasb9, uasb6, uasb8, uasb7, uasb5, uasb4, uasb3, uasb2 As Double
        ' uasb9 is b5 as a percentage of b2, which comes out equal to a7. For example, 420 × 100 /
        ' 600 = 70, and uasb06 is then the remaining 30.
        uasb9 = ((b5 * 100) / b2)
        Form13.uasb09.Text = String.Format("{0:N1}", uasb9)

        uasb6 = (100 - uasb9)
        Form13.uasb06.Text = String.Format("{0:N1}", uasb6)

        ' b8 is a percent of b5, so scaling by uasb9 / 100 restates it as a percent of the
        ' influent. b8 = 20 with uasb9 = 70 gives 14.
        uasb8 = (b8 * uasb9) / 100
        Form13.uasb08.Text = String.Format("{0:N1}", uasb8)

        uasb7 = (b9 * uasb9) / 100
        Form13.uasb07.Text = String.Format("{0:N1}", uasb7)

        Dim uasb10 As Double
        ' uasb10 is the methane-converted share of the influent. uasb5, uasb4 and uasb3 split
        ' it further by c11, c12 and c13.
        uasb10 = (b10 * uasb9) / 100
        uasb5 = (c11 * uasb10) / 100
        Form13.uasb05.Text = String.Format("{0:N1}", uasb5)

        uasb4 = (c12 * uasb10) / 100
        Form13.uasb04.Text = String.Format("{0:N1}", uasb4)
        uasb3 = (c13 * uasb10) / 100
        Form13.uasb03.Text = String.Format("{0:N1}", uasb3)

        ' uasb2 takes whatever is left, so uasb5 + uasb4 + uasb3 + uasb2 always equals
        ' uasb10.
        uasb2 = uasb10 - (uasb5 + uasb4 + uasb3)
        Form13.uasb02.Text = String.Format("{0:N1}", uasb2)


        Form13.Show()
    End Sub

    ''' <summary>
    ''' Dividing the box text by 1 converts it to Double with the current culture, so bco8, bco9 and
    ''' bco10 must already hold the numbers Button3 wrote. "Balanço" must match a series name on
    ''' Form15.Chart1. Disabling the button after the first click stops a second click from
    ''' appending another three points to the same series.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btdqo1.Click
        Form15.Chart1.Series("Balanço").Points.AddXY("DQO convertida em biomassa", Me.bco8.Text / 1)
        Form15.Chart1.Series("Balanço").Points.AddXY("DQO utilizada na redução do sulfato", Me.bco9.Text / 1)
        Form15.Chart1.Series("Balanço").Points.AddXY("DQO convertida em metano", Me.bco10.Text / 1)
        Form15.Show()
        btdqo1.Enabled = False
    End Sub

    ''' <summary>
    ''' The same rules apply here. bco12, bco13 and bco14 must hold numbers from Button3, and
    ''' "DQOconvert" must match a series name on Form12.Chart33. Disabling btdqo2 keeps the three
    ''' points from being added twice.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btdqo2.Click
        Form12.Chart33.Series("DQOconvert").Points.AddXY("Conversão em metano recuperado no biogás", Me.bco12.Text / 1)
        Form12.Chart33.Series("DQOconvert").Points.AddXY("Perda como metano na fase gasosa", Me.bco13.Text / 1)
        Form12.Chart33.Series("DQOconvert").Points.AddXY("Perda como metano dissolvido", Me.bco14.Text / 1)
        Form12.Show()
        btdqo2.Enabled = False
    End Sub

    Private Sub Form19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
