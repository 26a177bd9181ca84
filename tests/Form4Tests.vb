Imports System.IO

Public Class Form4Tests

    ''' <summary>Form1.Button1 as the user clicks it: Form4 in the population mode.</summary>
    Private Shared Function OpenDetailed() As Form4
        Dim start As Form1 = Program(Of Form1)()
        start.Show()
        start.Button1.PerformClick()
        Return Program(Of Form4)()
    End Function

    ''' <summary>Population mode, base inputs confirmed.</summary>
    Private Shared Function Confirmed(ByVal population As String, ByVal cod As String) As Form4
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
                Dim f6 As Form6 = Program(Of Form6)()
                Assert.Equal({0.08206, 64, 0.667, 9.97}, {CDbl(f6.ce1.Text), CDbl(f6.ce2.Text), CDbl(f6.ce3.Text), CDbl(f6.ce4.Text)})
            End Sub)
        Run(Sub()
                Dim start As Form1 = Program(Of Form1)()
                start.Show()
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
                Assert.Equal({"O campo população deve ser preenchido."}, Answering(Sub() f4.Button9.PerformClick()))
                Assert.False(f4.GroupBox2.Visible)
                f4.a.Text = "10000"
                Assert.Empty(Answering(Sub() f4.Button9.PerformClick()))
                Assert.True(f4.GroupBox2.Visible And f4.Button2.Visible And f4.Button3.Visible And f4.Button10.Visible)
                Assert.False(f4.Button9.Visible)
                Assert.False(f4.a.Enabled Or f4.b.Enabled Or f4.c.Enabled Or f4.CheckBox1.Enabled Or f4.CheckBox2.Enabled)
                f4.Button10.PerformClick()
                Assert.False(f4.GroupBox2.Visible)
                Assert.True(f4.a.Enabled And f4.b.Enabled And f4.c.Enabled And f4.CheckBox2.Enabled And f4.Button9.Visible)
            End Sub)
    End Sub

End Class
