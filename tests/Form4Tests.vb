Imports System.IO

Public Class Form4Tests

    ''' <summary>Population mode, base inputs confirmed.</summary>
    Private Shared Function Confirmed(ByVal population As String, ByVal cod As String) As Form4
        ' Population mode in which CheckBox13 supplies b, so only a and c are typed. Button9 must
        ' accept these inputs, because the callers use controls that appear only in the second
        ' stage.
        Dim f4 As Form4 = OpenDetailed()
        f4.a.Text = population
        f4.CheckBox13.Checked = True
        f4.c.Text = cod
        f4.Button9.PerformClick()
        Return f4
    End Function

    <Fact>
    Sub DetailedAnalysisOpensForm4WithItsPresetsFromButtonAndMenu()
        Run(Sub()
                Dim f4 As Form4 = OpenDetailed()
                Assert.True(f4.Visible)
                Assert.False(Program(Of Form1)().Visible)
                Assert.True(f4.CheckBox1.Checked)
                Assert.False(f4.CheckBox2.Checked)
                Assert.False(f4.d.Enabled)
                Assert.False(f4.GroupBox2.Visible)
                Assert.False(f4.Button2.Visible)
                Assert.False(f4.Button10.Visible)
                ' Form6 has not been shown yet, but its four fields already hold the constants.
                ' CDbl turns each text back into a number, so the check does not depend on how
                ' Form6 formatted the Double.
                Dim f6 As Form6 = Program(Of Form6)()
                Assert.Equal({0.08206, 64, 0.667, 9.97}, {CDbl(f6.ce1.Text), CDbl(f6.ce2.Text), CDbl(f6.ce3.Text), CDbl(f6.ce4.Text)})
            End Sub)
        Run(Sub()
                Dim start As Form1 = Program(Of Form1)()
                start.Show()
                ' Form1's Abrir projeto item also lands on Form4 in population mode, with Form6's
                ' constants already in place.
                start.AbrirProjetoToolStripMenuItem.PerformClick()
                Dim f4 As Form4 = Program(Of Form4)()
                Assert.True(f4.Visible)
                Assert.True(f4.CheckBox1.Checked)
                Assert.False(f4.GroupBox2.Visible)
                Assert.Equal("64", Program(Of Form6)().ce2.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Button9ChecksTheBaseInputsAndShowsTheSecondStage()
        Run(Sub()
                Dim f4 As Form4 = OpenDetailed()
                f4.CheckBox13.Checked = True
                f4.CheckBox15.Checked = True
                ' CheckBox13 and CheckBox15 supply b and c, so the empty population is the only
                ' message and the second stage stays hidden.
                Assert.Equal({"O campo população deve ser preenchido."}, Answering(Sub() f4.Button9.PerformClick()))
                Assert.False(f4.GroupBox2.Visible)
                f4.a.Text = "10000"
                Assert.Empty(Answering(Sub() f4.Button9.PerformClick()))
                Assert.True(f4.GroupBox2.Visible And f4.Button2.Visible And f4.Button3.Visible And f4.Button10.Visible)
                Assert.False(f4.Button9.Visible)
                ' Confirming locks the base inputs and both mode boxes, so they cannot change
                ' while the second stage is in use.
                Assert.False(f4.a.Enabled Or f4.b.Enabled Or f4.c.Enabled Or f4.CheckBox1.Enabled Or f4.CheckBox2.Enabled)
                f4.Button10.PerformClick()
                Assert.False(f4.GroupBox2.Visible Or f4.Button10.Visible)
                Assert.True(f4.a.Enabled And f4.CheckBox13.Enabled And f4.CheckBox2.Enabled And f4.Button9.Visible)
                ' Button10 returns to the first stage: a, CheckBox13 and the mode boxes unlock. b
                ' and c stay locked because their preset boxes CheckBox13 and CheckBox15 are still
                ' checked.
                Assert.False(f4.b.Enabled Or f4.c.Enabled)
            End Sub)
        Run(Sub()
                Dim f4 As Form4 = OpenDetailed()
                f4.CheckBox2.Checked = True
                f4.d.Text = "2400"
                f4.c.Text = "650"
                f4.Button9.PerformClick()
                f4.Button10.PerformClick()
                ' In flow mode, no preset box covers d or c, so going back unlocks both, together
                ' with CheckBox15.
                Assert.True(f4.d.Enabled And f4.c.Enabled And f4.CheckBox15.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub ModesStayOpposite()
        Run(Sub()
                Dim f4 As Form4 = Confirmed("10000", "500")
                f4.Button10.PerformClick()
                ' CheckBox1 and CheckBox2 always exclude each other. Checking flow mode unchecks
                ' population mode, blanks and locks a and b, clears CheckBox13 and unlocks d.
                ' Unchecking either box checks the other, so exactly one mode is active.
                f4.CheckBox2.Checked = True
                Assert.False(f4.CheckBox1.Checked)
                Assert.Equal("", f4.a.Text & f4.b.Text)
                Assert.False(f4.a.Enabled Or f4.b.Enabled Or f4.CheckBox13.Checked)
                Assert.True(f4.d.Enabled)
                f4.CheckBox2.Checked = False
                Assert.True(f4.CheckBox1.Checked)
                Assert.False(f4.d.Enabled)
                f4.CheckBox1.Checked = False
                Assert.True(f4.CheckBox2.Checked)
            End Sub)
    End Sub

    <Fact>
    Sub Button9RejectsCodBelow180AndAnEmptyFlow()
        Run(Sub()
                Dim f4 As Form4 = OpenDetailed()
                f4.a.Text = "10000"
                f4.b.Text = "180"
                ' 180 mg/L is an inclusive minimum: 150 is rejected with the second stage hidden,
                ' and 180 is accepted.
                f4.c.Text = "150"
                Assert.Equal({"A DQO afluente mínima deve ser de 180 mg/L"}, Answering(Sub() f4.Button9.PerformClick()))
                Assert.False(f4.GroupBox2.Visible)
                f4.c.Text = "180"
                Assert.Empty(Answering(Sub() f4.Button9.PerformClick()))
                Assert.True(f4.GroupBox2.Visible)
            End Sub)
        Run(Sub()
                Dim f4 As Form4 = OpenDetailed()
                f4.CheckBox2.Checked = True
                f4.c.Text = "600"
                Assert.Equal({"O campo vazão deve ser preenchido."}, Answering(Sub() f4.Button9.PerformClick()))
                Assert.False(f4.GroupBox2.Visible)
                f4.d.Text = "2400"
                ' An empty COD gives both the empty-field message and the minimum message, in that
                ' order, so an empty c also counts as below 180.
                f4.c.Text = ""
                Assert.Equal({"O campo DQO afluente deve ser preenchido.", "A DQO afluente mínima deve ser de 180 mg/L"}, Answering(Sub() f4.Button9.PerformClick()))
            End Sub)
    End Sub

    <Fact>
    Sub PresetBoxesFillAndLockTheirFieldsAndGDependsOnCod()
        Run(Sub()
                ' The preset values for g depend on the COD in c. At 500, CheckBox3 gives 15 and
                ' CheckBox16 gives 20; at 501, CheckBox3 gives 60 and CheckBox27 gives 40. The
                ' switch therefore lies between 500 and 501.
                Dim f4 As Form4 = Confirmed("10000", "500")
                f4.CheckBox3.Checked = True
                Assert.Equal("15", f4.g.Text)
                Assert.False(f4.g.Enabled)
                ' The presets for g exclude each other: checking CheckBox16 unchecks CheckBox3 and
                ' overwrites g. Unchecking the active preset blanks g and unlocks it again.
                f4.CheckBox16.Checked = True
                Assert.False(f4.CheckBox3.Checked)
                Assert.Equal("20", f4.g.Text)
                f4.CheckBox16.Checked = False
                Assert.Equal("", f4.g.Text)
                Assert.True(f4.g.Enabled)
                f4.CheckBox4.Checked = True
                ' h has its own group of presets that behaves the same way: CheckBox19 replaces
                ' CheckBox4 and writes 60.
                f4.CheckBox19.Checked = True
                Assert.Equal("60", f4.h.Text)
                Assert.False(f4.CheckBox4.Checked)
            End Sub)
        Run(Sub()
                Dim f4 As Form4 = Confirmed("10000", "501")
                f4.CheckBox3.Checked = True
                Assert.Equal("60", f4.g.Text)
                f4.CheckBox27.Checked = True
                Assert.Equal("40", f4.g.Text)
            End Sub)
    End Sub

    <Fact>
    Sub EachPresetSetFillsItsFieldsAndLocksTheOtherTwoUntilButton5()
        Run(Sub()
                Dim f4 As Form4 = Confirmed("10000", "500")
                ' The fields follow the textbox names g to m but put p before o, and all three
                ' expected arrays below use this same order.
                Dim fields As Func(Of String()) = Function() {f4.g.Text, f4.h.Text, f4.i.Text, f4.j.Text, f4.k.Text, f4.l.Text, f4.m.Text, f4.p.Text, f4.o.Text}
                f4.Button6.PerformClick()
                ' This is Button6's set. Only g, h, i, m, p and o differ between the three sets;
                ' j, k and l read 0.15, 0.213 and 25 in each. Applying a set disables the other
                ' two set buttons and two of GroupBox3 to GroupBox5, and locks the filled fields.
                Assert.Equal({"20", "60", "80", "0.15", "0.213", "25", "7.5", "1.7", "7.5"}, fields())
                Assert.False(f4.Button7.Enabled Or f4.Button8.Enabled Or f4.GroupBox3.Enabled Or f4.GroupBox5.Enabled)
                Assert.False(f4.g.Enabled Or f4.p.Enabled Or f4.o.Enabled)
                ' Button5 undoes a set: all nine fields are blanked and everything is re-enabled.
                ' That is why Button5 is clicked before Button8 below.
                f4.Button5.PerformClick()
                Assert.Equal(New String(8) {"", "", "", "", "", "", "", "", ""}, fields())
                Assert.True(f4.g.Enabled And f4.p.Enabled And f4.Button7.Enabled And f4.GroupBox5.Enabled)
                f4.Button7.PerformClick()
                Assert.Equal({"15", "65", "75", "0.15", "0.213", "25", "5", "1.35", "5"}, fields())
                Assert.False(f4.Button6.Enabled Or f4.Button8.Enabled Or f4.GroupBox4.Enabled Or f4.GroupBox5.Enabled)
                f4.Button5.PerformClick()
                f4.Button8.PerformClick()
                Assert.Equal({"10", "70", "70", "0.15", "0.213", "25", "2.5", "1", "2.5"}, fields())
                Assert.False(f4.Button6.Enabled Or f4.Button7.Enabled Or f4.GroupBox3.Enabled Or f4.GroupBox4.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub SaveWritesThirteenLinesAndOpenReadsThemBackInANewRun()
        ' A uniquely named file in the temp folder; the Finally block deletes it even when an
        ' assertion fails.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        Try
            Run(Sub()
                    Dim f4 As Form4 = OpenDetailed()
                    f4.CheckBox2.Checked = True
                    f4.d.Text = "2400"
                    f4.c.Text = "650"
                    f4.Button9.PerformClick()
                    f4.g.Text = "20" : f4.h.Text = "61" : f4.i.Text = "71" : f4.j.Text = "0.16" : f4.k.Text = "0.2"
                    f4.l.Text = "24" : f4.m.Text = "6" : f4.p.Text = "1.4" : f4.o.Text = "3"
                    ' Button3 writes to the path handed to Answering, and its success message is
                    ' the only one shown.
                    Assert.Equal({"Dados salvos com sucesso!"}, Answering(Sub() f4.Button3.PerformClick(), file))
                End Sub)
            ' Thirteen lines in the order a, b, c, d, g, h, i, j, k, l, p, m, o, so p is written
            ' before m. a and b are blank because this run is in flow mode.
            Assert.Equal({"", "", "650", "2400", "20", "61", "71", "0.16", "0.2", "24", "1.4", "6", "3"}, IO.File.ReadAllLines(file))
            Run(Sub()
                    Dim f4 As Form4 = OpenDetailed()
                    Answering(Sub() f4.AbrirProjetoToolStripMenuItem.PerformClick(), file)
                    ' Opening the file in a fresh run selects flow mode, since a and b are blank
                    ' and d is filled. Each value returns to its own field, with m and p swapped
                    ' back. The form ends in the second stage with d and c locked, as after
                    ' Button9.
                    Assert.True(f4.CheckBox2.Checked)
                    Assert.False(f4.CheckBox1.Checked)
                    Assert.Equal({"650", "2400", "20", "61", "71", "0.16", "0.2", "24", "6", "1.4", "3"}, {f4.c.Text, f4.d.Text, f4.g.Text, f4.h.Text, f4.i.Text, f4.j.Text, f4.k.Text, f4.l.Text, f4.m.Text, f4.p.Text, f4.o.Text})
                    Assert.True(f4.GroupBox2.Visible And f4.Button2.Visible And f4.Button10.Visible)
                    Assert.False(f4.d.Enabled Or f4.c.Enabled)
                End Sub)
            For Each mode As String() In {New String() {"10000", "180", "", "", "(população, contribuição de esgoto e DQO afluente)"},
                                          New String() {"", "", "", "2400", "(Vazão e DQO afluente)"}}
                ' Each file keeps the nine second-stage values but leaves c empty. The first row,
                ' which has a population, is read in population mode; the second, which has only
                ' d, is read in flow mode. Each gives the message that names its own mode's
                ' fields.
                IO.File.WriteAllLines(file, mode.Take(4).Concat({"20", "61", "71", "0.16", "0.2", "24", "1.4", "6", "3"}))
                Run(Sub()
                        Dim f4 As Form4 = OpenDetailed()
                        Assert.Equal({"Todos os campos " & mode(4) & " devem ser preenchidos."}, Answering(Sub() f4.AbrirProjetoToolStripMenuItem.PerformClick(), file))
                        ' A rejected file leaves the form in the first stage.
                        Assert.False(f4.GroupBox2.Visible Or f4.Button10.Visible)
                    End Sub)
            Next
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Sub NewProjectBlanksAndUnlocksEveryField()
        Run(Sub()
                Dim f4 As Form4 = Confirmed("10000", "500")
                f4.Button6.PerformClick()
                f4.NovoProjetoToolStripMenuItem.PerformClick()
                ' All thirteen boxes are blank, and every one except d unlocks. Population mode
                ' comes back with CheckBox1 checked, and d belongs to flow mode.
                Dim boxes As TextBox() = {f4.a, f4.b, f4.c, f4.d, f4.g, f4.h, f4.i, f4.j, f4.k, f4.l, f4.m, f4.o, f4.p}
                Assert.All(boxes, Sub(box) Assert.Equal("", box.Text))
                Assert.All(boxes.Where(Function(box) box IsNot f4.d), Sub(box) Assert.True(box.Enabled, box.Name))
                Assert.True(f4.CheckBox1.Checked And f4.CheckBox1.Enabled And f4.CheckBox2.Enabled And f4.Button7.Enabled And f4.GroupBox3.Enabled)
                Assert.False(f4.CheckBox8.Checked Or f4.CheckBox16.Checked)
                Assert.False(f4.GroupBox2.Visible)
                ' With c now empty, the presets for g give 15, 20 and 10, so an empty COD takes
                ' the values used at 500.
                f4.CheckBox3.Checked = True
                Assert.Equal("15", f4.g.Text)
                f4.CheckBox16.Checked = True
                Assert.Equal("20", f4.g.Text)
                f4.CheckBox27.Checked = True
                Assert.Equal("10", f4.g.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Button2NeedsEveryFieldThenOpensForm5()
        Run(Sub()
                Dim f4 As Form4 = Confirmed("10000", "500")
                f4.Button7.PerformClick()
                ' Unchecking CheckBox11 leaves m as the only empty field, so Button2 refuses and
                ' no Form5 is created. Typing m is enough for Button2 to open Form5 and hide
                ' Form4.
                f4.CheckBox11.Checked = False
                Assert.Equal({"Todos os campos devem ser preenchidos!"}, Answering(Sub() f4.Button2.PerformClick()))
                Assert.False(Alive(Of Form5)())
                f4.m.Text = "5"
                Assert.Empty(Answering(Sub() f4.Button2.PerformClick()))
                Assert.True(Program(Of Form5)().Visible)
                Assert.False(f4.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub Button4ShowsForm6WhosePresetBoxesFillItsFields()
        Run(Sub()
                Dim f4 As Form4 = Confirmed("10000", "500")
                f4.Button4.PerformClick()
                Dim f6 As Form6 = Program(Of Form6)()
                Assert.True(f6.Visible)
                ' Form6's preset boxes are checked at this point, so unchecking CheckBox5 blanks
                ' ce3 and unlocks it, and rechecking writes the constant back.
                f6.CheckBox5.Checked = False
                Assert.Equal("", f6.ce3.Text)
                Assert.True(f6.ce3.Enabled)
                f6.CheckBox5.Checked = True
                ' The expected "0.667" holds only under a culture whose decimal separator is a
                ' point, because Form6 assigns the Double to Text directly.
                Assert.Equal("0.667", f6.ce3.Text)
                Assert.False(f6.ce3.Enabled)
                f6.Close()
                Assert.Same(f6, Program(Of Form6)())
                Assert.Equal("0.08206", f6.ce1.Text)
            End Sub)
    End Sub

End Class
