''' <summary>
''' Covers the quick analysis, which Form1.Button2 or Form1's Novo projeto item opens as Form16,
''' with b and c already at 180 and 500 and Form1 hidden. In the main test the user types a
''' population of 12000, unchecks CheckBox4 and types 600 in c. Button9 then accepts the inputs and
''' reveals Button7, which hides Form16 and shows Form5, the same results form that the detailed
''' path reaches. The load follows from these inputs: 12000 × 180 L gives 2160 m³/d, and at 0.6
''' kg/m³ that is 1296 kg/d, the value in Form19.bco2. An empty population gives only its message
''' and keeps Button7 hidden, and unchecking CheckBox1 on Form16 blanks b and unlocks it.
''' </summary>
Public Class QuickTests

    <Fact>
    Sub QuickAnalysisFromForm1ReachesTheResultScreens()
        Run(Sub()
                Dim start As Form1 = Program(Of Form1)()
                start.Show()
                start.Button2.PerformClick()
                Dim f16 As Form16 = Program(Of Form16)()
                Assert.True(f16.Visible)
                Assert.False(start.Visible)
                Assert.False(f16.Button7.Visible)
                Assert.Equal({"180", "500"}, {f16.b.Text, f16.c.Text})
                f16.a.Text = "12000"
                f16.CheckBox4.Checked = False
                f16.c.Text = "600"
                Assert.Empty(Answering(Sub() f16.Button9.PerformClick()))
                Assert.True(f16.Button7.Visible)
                f16.Button7.PerformClick()
                Dim f5 As Form5 = Program(Of Form5)()
                Assert.True(f5.Visible)
                Assert.False(f16.Visible)
                f5.Button8.PerformClick()
                ResultTests.Near(69.759, Program(Of Form8)().pmb18)
                ResultTests.Near(208.944, Program(Of Form8)().pmb17)
                f5.Button3.PerformClick()
                ResultTests.Near(1296, Program(Of Form19)().bco2)
                ResultTests.Near(71.004, Program(Of Form19)().bco10)
                f5.Button6.PerformClick()
                ResultTests.Near(11.127, Program(Of Form11)().ru1)
            End Sub)
        Run(Sub()
                Dim start As Form1 = Program(Of Form1)()
                start.Show()
                start.NovoProjetoToolStripMenuItem.PerformClick()
                Dim f16 As Form16 = Program(Of Form16)()
                Assert.True(f16.Visible)
                Assert.Equal({"180", "500"}, {f16.b.Text, f16.c.Text})
            End Sub)
    End Sub

    <Fact>
    Sub EmptyPopulationGivesItsMessageAndKeepsButton7Hidden()
        Run(Sub()
                Dim start As Form1 = Program(Of Form1)()
                start.Show()
                start.Button2.PerformClick()
                Dim f16 As Form16 = Program(Of Form16)()
                Assert.Equal({"O campo população deve ser preenchido."}, Answering(Sub() f16.Button9.PerformClick()))
                Assert.False(f16.Button7.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub UncheckingCheckBox1BlanksAndUnlocksB()
        Run(Sub()
                Dim f16 As Form16 = Program(Of Form16)()
                f16.CheckBox1.Checked = True
                Assert.False(f16.b.Enabled)
                f16.CheckBox1.Checked = False
                Assert.Equal("", f16.b.Text)
                Assert.True(f16.b.Enabled)
            End Sub)
    End Sub

End Class
