Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads inputs from the default instances of Form4 and Form6 and writes results to Form8,
    ''' Form9, Form10, Form11 and Form19. Exactly one branch runs, chosen by Form4.CheckBox2, and
    ''' Form8 is shown afterwards either way.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        'PAREMETROS DOS DADOS PARA ESTUDO
        '-----------------------------------------------------------------------------------------'
        If Form4.CheckBox2.Checked = True Then


            ' Text-to-Double conversion follows the current culture, and one empty or non-numeric
            ' box stops the click with the message before any result screen is updated.
            Try
                a4 = Form4.d.Text 'vazao EsgExp, m3/d
                a5 = Form4.c.Text 'DBO Acerv, mgO2/L
                a6 = Form4.g.Text 'DQO Acerv, mgO2/L
                a7 = Form4.h.Text 'eficiencia da remoçao de DBO
                a8 = Form4.i.Text 'eficiencia da remoçao de coliformes
                a9 = Form4.j.Text 'eficiencia remoçao de solidos suspensos
                a10 = Form4.k.Text 'Brt Lodo, %
                a11 = Form4.l.Text 'Temperatura efluente
                a12 = Form4.m.Text 'Fração cel sistema UASB
                a14 = Form4.o.Text 'Fração cel linha sozinha

                h1 = Form6.ce1.Text 'Volume molar em 1 atm e 20oc (24 - (I.S.)t/P)
                h2 = Form6.ce2.Text 'peso molecular do metano
                h3 = Form6.ce3.Text 'Sólidos volatéis no total de sólidos
                h4 = Form6.ce4.Text 'calor da combustão
                fs = Form4.p.Text 'fator de segurança (print geral)
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            'determinacao de producao de metano
            If a5 <= 400 Then
                ' Piecewise fit on a5. For a5 = 300 this gives 5.4 - 36 + 69.99 + 18 = 57.39.
                met = 0.0000002 * (a5 ^ 3) - 0.0004 * (a5 ^ 2) + (0.2333 * a5) + 18
            End If
            If a5 > 400 Then
                met = 0.0059 * a5 + 66.219
            End If

            'determinacao do Kh
            kh = 0.0097 * (a11 ^ 2) - 0.9439 * a11 + 38.954

            a15 = met 'metano TOTAL produzido, m3
            Form8.pmb18.Text = String.Format("{0:N1}", a15)

            ' With a15 = 57.39, fs = 1 and kh = 21.42, this gives 0.5739 * 21.42 = 12.29.
            a13 = (a15 / 100) * fs * kh 'metano recuperado, m3
            Form8.pmb19.Text = String.Format("{0:N1}", a13)


            'Geracao de lodo&sobrenadante do sistema UASB
            vazao = a4 'vazao entrada sistema
            ' m3/d times mg/L divided by 1000 gives kg/d, so 1000 m3/d at 300 mg/L gives 300.
            b2 = vazao * a5 / 1000 'DBO Acerv, kgO2/d
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = vazao * a6 / 1000 'DQO Acerv, kgO2/d
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            ' Equals b2 * (1 - a7/100). With b2 = 300 and a7 = 70, b4 = 90 and b5 = 210.
            b4 = b2 - (a7 / 100) * b2 'DBO efluente, kgO2/d
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = b2 - b4 'DBO removida, kgO2/d
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            b6 = b3 * ((a8 / 100) * h3) 'eficiencia remoção DQO em termos de DBO, kgO2/d
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            ' a10 multiplies b5 as it stands, with no division by 100.
            b7 = b5 * a10 'SS removidos, kg/d
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            ' Double division never throws here. If b5 is 0 (zero flow, a5 = 0 or a7 = 0), this
            ' and every later ratio over b5 shows NaN or infinity instead of failing.
            b8 = (b7 / b5) * 100
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = (b6 / b5) * 100
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            c1 = b5 - b6 - b7
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = (c1 / b5) * 100
            Form19.bco10.Text = String.Format("{0:N1}", b10)


            ' Same value as the c1 just above; it is shown on both Form19 and Form8.
            c1 = b5 - b6 - b7 'Quantidade de DBO convertida, kgO2/d
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            ' Uses 273 + a11, so this volume follows the effluent temperature, while d4 below uses
            ' 273 alone; the two agree only when a11 = 0.
            c2 = (1 * h2) / (h1 * (273 + a11)) 'volume molar, m3
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = c1 / c2 'DBO em mols, kmol/dia
            Form8.pmb3.Text = String.Format("{0:N1}", c3)
            'DBO total 28/02
            c4 = a13 * (a4 / 1000) 'metano total, m3CH4/d
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            c5 = c4 * 4  'equiv. DBO, kgO2/d
            ' Shown with two decimals here but with one in the unchecked branch.
            Form8.pmb5.Text = String.Format("{0:N2}", c5)

            c6 = (c5 / b5) * 100 'porcentagem recuperado UASB [DBO rec/DBO removida]
            Form8.pmb6.Text = String.Format("{0:N1}", c6)
            c7 = c5 / c2 'metano recuperado, kmol/d
            Form8.pmb7.Text = String.Format("{0:N1}", c7)
            c8 = (c1 - c5) / c2 'fração convertida a CO2, kmol/d
            Form8.pmb8.Text = String.Format("{0:N1}", c8)
            c9 = c8 * a12 / 100 'fração usada para a sintese celular, kmol/d 
            Form8.pmb9.Text = String.Format("{0:N1}", c9)
            c10 = c8 * a14 / 100 'fração usada para a sintese celular, kmol/d 
            Form8.pmb10.Text = String.Format("{0:N1}", c10)
            c11 = (c7 / c3) * 100 'FLUXOS EM PORCENTAGENS; MÉTANO: Calculo com base no total de dbo convertida transformado em porcentagem.
            Form8.pmb11.Text = String.Format("{0:N1}", c11)
            c12 = (c9 / c3) * 100
            Form8.pmb12.Text = String.Format("{0:N1}", c12)
            c13 = (c10 / c3) * 100
            Form8.pmb13.Text = String.Format("{0:N1}", c13)
            ' c3 equals c7 + c8 and c8 equals c9 + c10 + c15, so whenever c3 is not 0 this sum
            ' plus c16 is exactly 100.
            c14 = c11 + c12 + c13 'somatoria dos fluxos em porcentagem 
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = c8 - c9 - c10 ' quantidade de DBO convertida a C02
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100 'fração convertida a CO2 em porcentagem
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N1}", c17)
            'FLUXO UASB EM MOLS-----------------------------------------------------------------------------------------'
            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N1}", d3)
            d4 = (1 * h2) / (h1 * 273) 'Volume molar, m3
            Form9.pnm4.Text = String.Format("{0:N1}", d4)
            d5 = d1 / d4 'metano entra, kmol/dia
            Form9.pnm5.Text = String.Format("{0:N1}", d5)
            d6 = d2 / d4 'massa celular, kmol/dia
            Form9.pnm6.Text = String.Format("{0:N1}", d6)
            d7 = d3 / d4 'metanpara celular (sintese celular), kmol/dia
            Form9.pnm7.Text = String.Format("{0:N1}", d7)
            d8 = d5 + d6 + d7  ' relacao DBO-metano UASB, kmol/dia
            Form9.pnm8.Text = String.Format("{0:N1}", d8)
            ' Scales the kmol/d total by h4 from Form6.
            d9 = d8 * h4 'relacao DBO-metano UASB, MMJ/d
            Form9.pnm9.Text = String.Format("{0:N1}", d9)


            'Producao de lodo lagoa de aeração
            e1 = c15 * c2  '  DBO adicional em termos de massa, kgO2/d
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4 '  Volume molar corrigido, m3 CH4/kgO2
            e3 = e1 / e2 'Massa celular lagoa, kg/d
            Form10.pge3.Text = String.Format("{0:N1}", e3)

            ' For e3 = 10 this gives 10 * 0.72 * 0.365 * 25 = 65.7.
            Form10.pge6.Text = String.Format("{0:N1}", e3 * 0.72 * 0.365 * 25)
            ' Divides by a15 / 100 as c17 does; if a15 is 0, both show infinity or NaN.
            e4 = e3 / (a15 / 100) 'Producao celular, kg/m3metano
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4 'gerando do metano nas celulas, MMJ/d
            Form10.pge5.Text = String.Format("{0:N1}", e5)

            'razoes UASB
            pop = vazao / 0.18 'população em m3/d
            f1 = e3 * 1000 / pop  'massa celular em g/hab/dia
            Form11.ru1.Text = String.Format("{0:N2}", f1)
            f2 = e3 / a4 'massa celular em kg/m3
            Form11.ru2.Text = String.Format("{0:N2}", f2)
            f3 = e3 / b5 'producao celular em gCelulas/gDBO convertida
            Form11.ru3.Text = String.Format("{0:N2}", f3)

            f4 = e4 * 1000 / pop  'massa celular em g/hab/dia
            Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / a4 'massa celular em kg/m3
            Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5 'producao celular em gCelulas/gDBO convertida
            Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / a4 'relacao DBO-CH4
            Form11.ru7.Text = String.Format("{0:N1}", f7)
            f8 = e5 / b5 'relacao DBO-biogas
            Form11.ru8.Text = String.Format("{0:N2}", f8)
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / pop
            Form11.ru10.Text = String.Format("{0:N1}", f10)

            'Producao anual de metano
            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = ((c7 / c3) * 100)
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)
            '-----------------------------------------------------'
            If CDbl(Form8.pmb1.Text) < 0 Then
                ' Assigning the number 0 shows "0", not the "0.0" that String.Format produces
                ' elsewhere.
                Form8.pmb1.Text = 0
            End If
            If CDbl(Form8.pmb2.Text) < 0 Then
                Form8.pmb2.Text = 0
            End If
            If CDbl(Form8.pmb3.Text) < 0 Then
                Form8.pmb3.Text = 0
            End If
            If CDbl(Form8.pmb4.Text) < 0 Then
                Form8.pmb4.Text = 0
            End If
            If CDbl(Form8.pmb5.Text) < 0 Then
                Form8.pmb5.Text = 0
            End If
        End If
        If Form4.CheckBox2.Checked = False Then
            Try
                a1 = Form4.a.Text
                a2 = Form4.b.Text
                a5 = Form4.c.Text 'DBO Acerv, mgO2/L
                a6 = Form4.g.Text 'DQO Acerv, mgO2/L
                a7 = Form4.h.Text 'eficiencia da remoçao de DBO
                a8 = Form4.i.Text 'eficiencia da remoçao de coliformes
                a9 = Form4.j.Text 'eficiencia remoçao de solidos suspensos
                a10 = Form4.k.Text 'Brt Lodo, %
                a11 = Form4.l.Text 'Temperatura efluente
                a12 = Form4.m.Text 'Fração cel sistema UASB
                a14 = Form4.o.Text 'Fração cel linha sozinha

                h1 = Form6.ce1.Text 'Volume molar em 1 atm e 20oc (24 - (I.S.)t/P)
                h2 = Form6.ce2.Text 'peso molecular do metano
                h3 = Form6.ce3.Text 'Sólidos volatéis no total de sólidos
                h4 = Form6.ce4.Text 'calor da combustão

                ' Flow is a1 * a2 / 1000 in this branch; for example, a1 = 5000 and a2 = 200 give 1000
                ' m3/d.
                vazao = a1 * a2 / 1000
                fs = Form4.p.Text
            Catch ex As InvalidCastException
                MessageBox.Show("Todos os campos devem ser preenchidos!")
                Exit Sub
            End Try

            If a5 <= 400 Then
                met = 0.0000002 * (a5 ^ 3) - 0.0004 * (a5 ^ 2) + (0.2333 * a5) + 18
            End If
            If a5 > 400 Then
                met = 0.0059 * a5 + 66.219
            End If

            'determinacao do Kh
            kh = 0.0097 * (a11 ^ 2) - 0.9439 * a11 + 38.954
            a15 = met
            Form8.pmb18.Text = String.Format("{0:N1}", a15)
            a13 = (a15 / 100) * fs * kh
            Form8.pmb19.Text = String.Format("{0:N1}", a13)

            'Geracao de lodo&sobrenandante do sistema UASB

            b2 = vazao * a5 / 1000 'DBO Acerv, kgO2/d
            Form19.bco2.Text = String.Format("{0:N1}", b2)
            b3 = vazao * a6 / 1000 'DQO Acerv, kgO2/d
            Form19.bco3.Text = String.Format("{0:N1}", b3)
            b4 = b2 - (a7 / 100) * b2 'DBO efluente, kgO2/d
            Form19.bco4.Text = String.Format("{0:N1}", b4)
            b5 = b2 - b4 'DBO removida, kgO2/d
            Form19.bco5.Text = String.Format("{0:N1}", b5)
            b6 = b3 * ((a8 / 100) * h3) 'eficiencia remoção DQO em termos de DBO, kgO2/d
            Form19.bco6.Text = String.Format("{0:N1}", b6)
            b7 = b5 * a10 'SS removidos, kg/d
            Form19.bco7.Text = String.Format("{0:N1}", b7)
            b8 = (b7 / b5) * 100
            Form19.bco8.Text = String.Format("{0:N1}", b8)
            b9 = (b6 / b5) * 100
            Form19.bco9.Text = String.Format("{0:N1}", b9)
            c1 = b5 - b6 - b7
            Form19.bco11.Text = String.Format("{0:N1}", c1)
            b10 = (c1 / b5) * 100
            Form19.bco10.Text = String.Format("{0:N1}", b10)

            c1 = b5 - b6 - b7 'Quantidade de DBO convertida, kgO2/d
            Form8.pmb1.Text = String.Format("{0:N1}", c1)
            c2 = (1 * h2) / (h1 * (273 + a11)) 'volume molar, m3
            Form8.pmb2.Text = String.Format("{0:N1}", c2)
            c3 = c1 / c2 'DBO em mols, kmol/dia
            Form8.pmb3.Text = String.Format("{0:N1}", c3)

            'DBO TOTAL 28/02
            c4 = a13 * (vazao / 1000) 'metano total, m3CH4/d
            Form8.pmb4.Text = String.Format("{0:N1}", c4)
            c5 = c4 * 4  'equiv. DBO, kgO2/d
            Form8.pmb5.Text = String.Format("{0:N1}", c5)

            c6 = (c5 / b5) * 100 'porcentagem recuperado UASB [DBO rec/DBO removida]
            Form8.pmb6.Text = String.Format("{0:N1}", c6)
            c7 = c5 / c2 'metano recuperado, kmol/d
            Form8.pmb7.Text = String.Format("{0:N1}", c7)
            c8 = (c1 - c5) / c2 'fração convertida a CO2, kmol/d
            Form8.pmb8.Text = String.Format("{0:N1}", c8)
            c9 = c8 * a12 / 100 'fração usada para a sintese celular, kmol/d 
            Form8.pmb9.Text = String.Format("{0:N1}", c9)
            c10 = c8 * a14 / 100 'fração usada para a sintese celular, kmol/d 
            Form8.pmb10.Text = String.Format("{0:N1}", c10)
            c11 = (c7 / c3) * 100 'FLUXOS EM PORCENTAGENS; MÉTANO
            Form8.pmb11.Text = String.Format("{0:N1}", c11)
            c12 = (c9 / c3) * 100
            Form8.pmb12.Text = String.Format("{0:N1}", c12)
            c13 = (c10 / c3) * 100
            Form8.pmb13.Text = String.Format("{0:N1}", c13)
            c14 = c11 + c12 + c13 'somatoria dos fluxos em porcentagem 
            Form8.pmb14.Text = String.Format("{0:N1}", c14)
            c15 = c8 - c9 - c10 ' quantidade de DBO convertida a C02
            Form8.pmb15.Text = String.Format("{0:N1}", c15)
            c16 = (c15 / c3) * 100 'fração convertida a CO2 em porcentagem
            Form8.pmb16.Text = String.Format("{0:N1}", c16)
            c17 = c15 / (a15 / 100)
            Form8.pmb17.Text = String.Format("{0:N1}", c17)
            'FLUXO UASB EM MOLS-----------------------------------------------------------------------------------------'
            d1 = c5
            Form9.pnm1.Text = String.Format("{0:N1}", d1)
            d2 = c9 * c2
            Form9.pnm2.Text = String.Format("{0:N1}", d2)
            d3 = c10 * c2
            Form9.pnm3.Text = String.Format("{0:N1}", d3)
            d4 = (1 * h2) / (h1 * 273) 'Volume molar, m3
            Form9.pnm4.Text = String.Format("{0:N1}", d4)
            d5 = d1 / d4 'metano entra, kmol/dia
            Form9.pnm5.Text = String.Format("{0:N1}", d5)
            d6 = d2 / d4 'massa celular, kmol/dia
            Form9.pnm6.Text = String.Format("{0:N1}", d6)
            d7 = d3 / d4 'metanpara celular, kmol/dia
            Form9.pnm7.Text = String.Format("{0:N1}", d7)
            d8 = d5 + d6 + d7  ' relacao DBO-metano UASB, kmol/dia
            Form9.pnm8.Text = String.Format("{0:N1}", d8)
            d9 = d8 * h4 'relacao DBO-metano UASB, MMJ/d
            Form9.pnm9.Text = String.Format("{0:N1}", d9)


            'Producao de lodo lagoa de aeração
            e1 = c15 * c2  '  DBO adicional em termos de massa, kgO2/d
            Form10.pge1.Text = String.Format("{0:N1}", e1)
            e2 = d4 '  Volume molar corrigido, m3 CH4/kgO2
            e3 = e1 / e2 'Massa celular lagoa, kg/d
            Form10.pge3.Text = String.Format("{0:N1}", e3)

            Form10.pge6.Text = String.Format("{0:N1}", e3 * 0.72 * 0.365 * 25)
            e4 = e3 / (a15 / 100) 'Producao celular, kg/m3metano
            Form10.pge4.Text = String.Format("{0:N1}", e4)
            e5 = e3 * h4 'gerando do metano nas celulas, MMJ/d
            Form10.pge5.Text = String.Format("{0:N1}", e5)

            'razoes UASB
            f1 = e3 * 1000 / a1  'massa celular em g/hab/dia
            Form11.ru1.Text = String.Format("{0:N2}", f1)
            f2 = e3 / vazao 'massa celular em kg/m3
            Form11.ru2.Text = String.Format("{0:N2}", f2)
            f3 = e3 / b5 'producao celular em gCelulas/gDBO convertida
            Form11.ru3.Text = String.Format("{0:N2}", f3)

            f4 = e4 * 1000 / a1  'massa celular em g/hab/dia
            Form11.ru4.Text = String.Format("{0:N2}", f4)
            f5 = e4 / vazao 'massa celular em kg/m3
            Form11.ru5.Text = String.Format("{0:N2}", f5)
            f6 = e4 / b5 'producao celular em gCelulas/gDBO convertida
            Form11.ru6.Text = String.Format("{0:N2}", f6)
            f7 = e5 / vazao 'relacao DBO-CH4
            Form11.ru7.Text = String.Format("{0:N1}", f7)
            f8 = e5 / b5 'relacao DBO-biogas
            Form11.ru8.Text = String.Format("{0:N2}", f8)
            f9 = e5 / e4
            Form11.ru9.Text = String.Format("{0:N2}", f9)
            f10 = e5 / a1
            Form11.ru10.Text = String.Format("{0:N1}", f10)

            'Producao anual de metano
            g1 = c16
            Form19.bco12.Text = String.Format("{0:N1}", g1)
            g3 = ((c7 / c3) * 100)
            Form19.bco14.Text = String.Format("{0:N1}", g3)
            g2 = c12 + c13
            Form19.bco13.Text = String.Format("{0:N1}", g2)

        End If
        Form8.Show()

    End Sub
End Class
