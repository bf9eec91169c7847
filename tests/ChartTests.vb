Imports WindowsApplication_PST

Public Class ChartTests

    <Fact>
    Public Sub AxesGrowWithThePointsAndReadingsAbove400AreDropped()
        Ui(Sub()
               StartProgram()
               Dim area = Master.ChartCh1.ChartAreas(0)
               ' A fresh chart starts at 5 on the X axis and 60 on the Y axis.
               initChart(Master.ChartCh1)
               Assert.Equal(5, area.AxisX.Maximum)
               Assert.Equal(60, area.AxisY.Maximum)

               ' 1830 seconds are 30.5 minutes. The expected X maxima of 35, 150 and 425 are each
               ' the first multiple of 5 at or above the elapsed minutes (30.5, 150 and 421.7).
               ' The grid interval widens from 5 to 10 to 60.
               diffSecondsCh1 = 1830
               setMeasuringPt(Master.ChartCh1, Master.ChartCh1o, 1, 64.6)
               Assert.Equal(35, area.AxisX.Maximum)
               Assert.Equal(5, area.AxisX.Interval)
               ' A reading of 64.6 lifts the Y maximum to 70, and 95 lifts it to 100.
               Assert.Equal(70, area.AxisY.Maximum)
               Assert.Equal(5, area.AxisY.Interval)
               Assert.Equal(35, Master.ChartCh1o.ChartAreas(0).AxisX.Maximum)

               diffSecondsCh1 = 9000
               setMeasuringPt(Master.ChartCh1, Master.ChartCh1o, 1, 95)
               Assert.Equal(150, area.AxisX.Maximum)
               Assert.Equal(10, area.AxisX.Interval)
               Assert.Equal(100, area.AxisY.Maximum)
               Assert.Equal(10, area.AxisY.Interval)

               diffSecondsCh1 = 25300
               Dim points As Integer = Master.ChartCh1.Series(0).Points.Count
               ' A reading of 401 adds no point and leaves the axes unchanged. The next valid
               ' reading is what applies the 25300 seconds.
               setMeasuringPt(Master.ChartCh1, Master.ChartCh1o, 1, 401)
               Assert.Equal(150, area.AxisX.Maximum)
               Assert.Equal(points, Master.ChartCh1.Series(0).Points.Count)
               setMeasuringPt(Master.ChartCh1, Master.ChartCh1o, 1, 50)
               Assert.Equal(425, area.AxisX.Maximum)
               Assert.Equal(60, area.AxisX.Interval)

               measureTimeCh1 = "07:01:40"
               ' The gel-point line on the overview chart has two points, and the last is labelled
               ' with the measure time and the temperature.
               setGelPtLine(Master.ChartCh1, Master.ChartCh1o, 1, 50)
               Assert.Equal(2, Master.ChartCh1o.Series(1).Points.Count)
               Assert.Equal("07:01:40  50°C", Master.ChartCh1o.Series(1).Points(1).Label)
           End Sub)
    End Sub

End Class
