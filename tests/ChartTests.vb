Imports System.Windows.Forms.DataVisualization.Charting

Public Class ChartTests

    <Fact>
    Sub ChartButtonsPutForm19sThreeValuesOnTheirChartsOnce()
        Run(Sub()
                ' Form5.Button3 opens Form19 for the typical population run; btdqo1 then shows
                ' Form15 with the three-point series named Balanço.
                ResultTests.PopulationRun().Button3.PerformClick()
                Dim f19 As Form19 = Program(Of Form19)()
                f19.btdqo1.PerformClick()
                Assert.True(Program(Of Form15)().Visible)
                Assert.False(f19.btdqo1.Enabled)
                Dim balance As Series = Program(Of Form15)().Chart1.Series("Balanço")
                Assert.Equal({"DQO convertida em biomassa", "DQO utilizada na redução do sulfato", "DQO convertida em metano"}, balance.Points.Select(Function(point) point.AxisLabel).ToArray())
                ' The bars carry bco8 to bco10, the three COD shares that ResultTests checks add
                ' up to 100, read back through Num.
                Assert.Equal({Num(f19.bco8), Num(f19.bco9), Num(f19.bco10)}, balance.Points.Select(Function(point) point.YValues(0)).ToArray())
                f19.btdqo2.PerformClick()
                Assert.True(Program(Of Form12)().Visible)
                Assert.False(f19.btdqo2.Enabled)
                Dim converted As Series = Program(Of Form12)().Chart33.Series("DQOconvert")
                Assert.Equal({Num(f19.bco12), Num(f19.bco13), Num(f19.bco14)}, converted.Points.Select(Function(point) point.YValues(0)).ToArray())
                ' PerformClick raises no Click on a disabled button, so this second click shows
                ' that btdqo2 stays disabled and the series keeps three points rather than six.
                f19.btdqo2.PerformClick()
                Assert.Equal(3, converted.Points.Count)
            End Sub)
    End Sub

End Class
