Imports System.IO

''' <summary>
''' Runs whole calculations through Form4 and Form5 and checks the numbers the result forms show,
''' each within Near's tolerance.
''' </summary>
Public Class ResultTests

    ''' <summary>
    ''' Population 10000, 180 L/hab.d, COD 500, typical scenario, constants of Form6: flow 1800 m³/d.
    ''' Returns Form5 as Form4.Button2 opens it.
    ''' </summary>
    Friend Shared Function PopulationRun(Optional ByVal cod As String = "500", Optional ByVal otherLosses As String = Nothing) As Form5
        ' Population mode, with b from CheckBox13 and the set from Button7. 10000 × 180 L gives
        ' 1800 m³/d, and at 500 mg/L that is a load of 900 kg/d, which bco2 and the report show.
        Dim f4 As Form4 = OpenDetailed()
        f4.a.Text = "10000"
        f4.CheckBox13.Checked = True
        f4.c.Text = cod
        f4.Button9.PerformClick()
        f4.Button7.PerformClick()
        ' In a single-line If, both statements after Then run only when otherLosses is given.
        ' CheckBox9 is unchecked before o is written, so the typed value replaces the one the set
        ' put there.
        If otherLosses IsNot Nothing Then f4.CheckBox9.Checked = False : f4.o.Text = otherLosses
        f4.Button2.PerformClick()
        Return Program(Of Form5)()
    End Function

    ''' <summary>Flow 2400 m³/d, COD 650, worst scenario.</summary>
    Private Shared Function FlowRun() As Form5
        ' Flow mode with Button6's set: 2400 m³/d at 0.65 kg/m³ is 1560 kg/d, the bco2 checked in
        ' the flow test.
        Dim f4 As Form4 = OpenDetailed()
        f4.CheckBox2.Checked = True
        f4.d.Text = "2400"
        f4.c.Text = "650"
        f4.Button9.PerformClick()
        f4.Button6.PerformClick()
        f4.Button2.PerformClick()
        Return Program(Of Form5)()
    End Function

    Friend Shared Sub Near(ByVal expected As Double, ByVal box As TextBox)
        ' Passes when the shown number is within 0.051 of the expected one. For example, 69.169
        ' accepts any display from 69.118 to 69.220, so a value rounded to two decimals in either
        ' direction still passes.
        Assert.True(Math.Abs(expected - Num(box)) <= 0.051, box.Name & " shows " & box.Text & ", expected " & expected)
    End Sub

    <Fact>
    Sub EachResultButtonFillsItsScreenInThePopulationMode()
        Run(Sub()
                Dim f5 As Form5 = PopulationRun()
                ' Each result button of Form5 opens and fills its own form: Button8 opens Form8,
                ' Button4 Form9, Button2 Form10, Button6 Form11 and Button3 Form19.
                f5.Button8.PerformClick()
                Dim f8 As Form8 = Program(Of Form8)()
                Assert.True(f8.Visible)
                Near(69.169, f8.pmb18) : Near(446.888, f8.pmb1) : Near(2.617, f8.pmb2) : Near(104.156, f8.pmb15) : Near(150.582, f8.pmb17)
                f5.Button4.PerformClick()
                Dim f9 As Form9 = Program(Of Form9)()
                Assert.True(f9.Visible)
                Near(144.005, f9.pnm1) : Near(2.857, f9.pnm4) : Near(61.009, f9.pnm8) : Near(608.261, f9.pnm9)
                f5.Button2.PerformClick()
                Dim f10 As Form10 = Program(Of Form10)()
                Assert.True(f10.Visible)
                Near(272.595, f10.pge1) : Near(95.418, f10.pge3) : Near(137.95, f10.pge4) : Near(951.322, f10.pge5) : Near(626.899, f10.pge6)
                f5.Button6.PerformClick()
                Dim f11 As Form11 = Program(Of Form11)()
                Assert.True(f11.Visible)
                Near(9.542, f11.ru1) : Near(0.053, f11.ru2) : Near(13.795, f11.ru4) : Near(6.896, f11.ru9) : Near(0.095, f11.ru10)
                f5.Button3.PerformClick()
                Dim f19 As Form19 = Program(Of Form19)()
                Assert.True(f19.Visible)
                ' bco2 is the 900 kg/d load, and bco5 equals 0.65 × 900 = 585, matching the 65 %
                ' efficiency that Form13 shows in uasb09.
                Near(900, f19.bco2) : Near(585, f19.bco5) : Near(446.888, f19.bco11) : Near(60.998, f19.bco12)
            End Sub)
    End Sub

    <Fact>
    Sub EachResultButtonFillsItsScreenInTheFlowMode()
        Run(Sub()
                Dim f5 As Form5 = FlowRun()
                f5.Button8.PerformClick()
                Dim f8 As Form8 = Program(Of Form8)()
                Near(70.054, f8.pmb18) : Near(25.508, f8.pmb19) : Near(634.181, f8.pmb1) : Near(180.484, f8.pmb17)
                f5.Button4.PerformClick()
                Near(1058.389, Program(Of Form9)().pnm9)
                f5.Button2.PerformClick()
                Near(115.829, Program(Of Form10)().pge3)
                f5.Button6.PerformClick()
                Dim f11 As Form11 = Program(Of Form11)()
                Near(8.687, f11.ru1) : Near(0.048, f11.ru2) : Near(0.087, f11.ru10)
                f5.Button3.PerformClick()
                Dim f19 As Form19 = Program(Of Form19)()
                Near(1560, f19.bco2) : Near(192, f19.bco3) : Near(102.451, f19.bco6) : Near(67.754, f19.bco10)
            End Sub)
    End Sub

    <Fact>
    Sub MethaneShareFollowsTheCubicUpTo400AndTheLineAbove()
        Run(Sub()
                ' COD values of 400 and 401 lie on either side of the switch between the cubic and
                ' the linear formula. The methane share jumps from 60.12 to 68.585 over this
                ' single mg/L.
                Dim f5 As Form5 = PopulationRun("400")
                f5.Button8.PerformClick()
                Near(60.12, Program(Of Form8)().pmb18)
            End Sub)
        Run(Sub()
                Dim f5 As Form5 = PopulationRun("401")
                f5.Button8.PerformClick()
                Near(68.585, Program(Of Form8)().pmb18)
            End Sub)
    End Sub

    <Fact>
    Sub Form19Button3RecomputesAndOpensForm13WhoseSharesAddUp()
        Run(Sub()
                Dim f5 As Form5 = PopulationRun()
                f5.Button3.PerformClick()
                Dim f19 As Form19 = Program(Of Form19)()
                f19.Button3.PerformClick()
                ' bco2 is shown with two decimals after the recomputation. The precision argument
                ' 1 rounds both sides to one decimal, so the three COD shares must reach 100.0
                ' after rounding.
                Assert.Equal("900.00", f19.bco2.Text)
                Assert.Equal(100, Num(f19.bco8) + Num(f19.bco9) + Num(f19.bco10), 1)
                Dim f13 As Form13 = Program(Of Form13)()
                Assert.True(f13.Visible)
                Assert.Equal("100", f13.uasb01.Text)
                Near(65, f13.uasb09) : Near(35, f13.uasb06) : Near(13.845, f13.uasb08) : Near(16.001, f13.uasb05) : Near(30.288, f13.uasb02)
                Dim shares As Double = Num(f13.uasb06) + Num(f13.uasb08) + Num(f13.uasb07) + Num(f13.uasb05) + Num(f13.uasb04) + Num(f13.uasb03) + Num(f13.uasb02)
                ' The seven shares of uasb01's 100 % may miss the total by up to 0.35, which
                ' allows for each share being rounded on its own.
                Assert.True(Math.Abs(shares - 100) <= 0.35, "shares add up to " & shares)
            End Sub)
        Run(Sub()
                ' With other losses of 2 instead of the set's value, the methane lost to the air
                ' becomes 0.673 and the share in the biogas rises from 30.288 to 31.297.
                PopulationRun(otherLosses:="2").Button3.PerformClick()
                Program(Of Form19)().Button3.PerformClick()
                Dim f13 As Form13 = Program(Of Form13)()
                Near(1.683, f13.uasb04) : Near(0.673, f13.uasb03) : Near(31.297, f13.uasb02)
            End Sub)
    End Sub

    <Fact>
    Sub ReportHoldsTheComputedValues()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        Try
            Run(Sub()
                    Dim f5 As Form5 = PopulationRun()
                    ' Button1 writes the report to the path given to Answering and also fills
                    ' Form13, so uasb09 can be checked without clicking anything on Form19.
                    Assert.Equal({"O documento foi impresso com sucesso!"}, Answering(Sub() f5.Button1.PerformClick(), file))
                    Near(65, Program(Of Form13)().uasb09)
                End Sub)
            Dim report As String() = IO.File.ReadAllLines(file)
            ' Each expected entry must match a whole report line: a label, a colon and the value,
            ' with one or two decimals depending on the quantity.
            For Each line As String In {"População (hab):10000", "Vazão (m³/d):1800", "Carga DQO afluente (kgDQO/d):900.0",
                                        "% de metano no biogás (%):69.2", "Perda total normalizada de metano (Nm³/d):61.0",
                                        "Produção normalizada de metano (Nm³/d):95.4", "Volume de metano per capita (NL/hab.d):9.54",
                                        "Eficiência do reator UASB (%):65.0", "DQO convertida em metano presente no biogás (%):30.3"}
                Assert.Contains(line, report)
            Next
            IO.File.Delete(file)
            ' The file is deleted between runs so the second report is read on its own. Its 0.7
            ' and 31.3 are uasb03 (0.673) and uasb02 (31.297) rounded to one decimal.
            Run(Sub() Answering(Sub() PopulationRun(otherLosses:="2").Button1.PerformClick(), file))
            report = IO.File.ReadAllLines(file)
            Assert.Contains("DQO convertida em metano perdida para a atmosfera (%):0.7", report)
            Assert.Contains("DQO convertida em metano presente no biogás (%):31.3", report)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>Each button of Form5 that computes, as the user clicks them in turn.</summary>
    Private Shared Function Clicks(ByVal f5 As Form5) As List(Of String)
        Return Answering(Sub()
                             ' The order in which a user would click: the five result screens
                             ' first, then the report. Each button is expected to answer with the
                             ' message once.
                             For Each button As Button In {f5.Button8, f5.Button4, f5.Button2, f5.Button6, f5.Button3, f5.Button1}
                                 button.PerformClick()
                             Next
                         End Sub)
    End Function

    <Fact>
    Sub AnEmptyOrNonNumericInputShowsTheMessageAndNoScreen()
        Dim message As String = "Todos os campos devem ser preenchidos!"
        Run(Sub()
                Dim f5 As Form5 = PopulationRun()
                ' Unchecking CheckBox7 on Form6 blanks ce4, so every calculation meets an empty
                ' constant and no result form is created.
                Program(Of Form6)().CheckBox7.Checked = False
                Assert.Equal(Enumerable.Repeat(message, 6), Clicks(f5))
                Assert.False(Alive(Of Form8)() Or Alive(Of Form9)() Or Alive(Of Form10)() Or Alive(Of Form11)() Or Alive(Of Form19)() Or Alive(Of Form13)())
            End Sub)
        Run(Sub()
                Dim f5 As Form5 = FlowRun()
                f5.Button3.PerformClick()
                Dim f4 As Form4 = Program(Of Form4)()
                ' Form19 is already open when h is made non-numeric. Form19's own Button3
                ' recomputes from the current inputs and refuses as well, and the screens never
                ' opened in this run stay hidden.
                f4.CheckBox19.Checked = False
                f4.h.Text = "x"
                Assert.Equal({message}, Answering(Sub() Program(Of Form19)().Button3.PerformClick()))
                Assert.Equal(Enumerable.Repeat(message, 6), Clicks(f5))
                Assert.False(Program(Of Form8)().Visible Or Program(Of Form9)().Visible Or Program(Of Form10)().Visible Or Program(Of Form11)().Visible Or Alive(Of Form13)())
            End Sub)
    End Sub

    <Fact>
    Sub Button7ClosesTheResultScreensSoANewRunStartsClean()
        Run(Sub()
                Dim f5 As Form5 = PopulationRun()
                f5.Button8.PerformClick()
                f5.Button3.PerformClick()
                ' Button7 closes Form5 and the result forms it opened, then shows Form4 again. A
                ' new Button2 run gets a fresh Form8 whose pmb1 stays blank until Button8 is
                ' clicked.
                f5.Button7.PerformClick()
                Assert.False(Alive(Of Form8)() Or Alive(Of Form19)() Or Alive(Of Form5)())
                Dim f4 As Form4 = Program(Of Form4)()
                Assert.True(f4.Visible)
                f4.Button2.PerformClick()
                Assert.Equal("", Program(Of Form8)().pmb1.Text)
            End Sub)
    End Sub

End Class
