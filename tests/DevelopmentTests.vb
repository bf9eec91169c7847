Imports WindowsApplication_PST

Public Class DevelopmentTests

    <Fact>
    Public Sub RawWritesAndReadsReachChannel1AndTestPointsGoOnItsCharts()
        Ui(Sub()
               ' With HideEnviroment set to FALSE, the development tab is expected among the tabs.
               StartProgram("General/HideEnviroment=FALSE")
               Assert.True(Master.TabControl1.TabPages.Contains(Master.TabPage8))
               Master.TabControl1.SelectedTab = Master.TabPage8
               ' The lines follow the command format read by Device.ReadCommands: product 33.3
               ' degrees, measure state off and alarm on, all for channel 1.
               Send("pv2 1 33.3", "ev2 1 off", "ev1 1 on")
               Dim click = Function(button As Button) AnswerMessages(DialogResult.OK, Sub() button.PerformClick()).Single()

               Master.TxtValue.Text = "700"
               Assert.Equal("Returnwert Heizung SV: 700", click(Master.btnSV))
               Assert.Equal("IST SollWert SV: 700", click(Master.btnSVval))
               Master.TxtValue.Text = "-5"
               ' -5 goes over the line as the 16-bit pattern 65536 - 5 = 65531. Both the write
               ' echo and the read return that raw value.
               Assert.Equal("Returnwert Sensor Korrektur 1: 65531", click(Master.btnCorr1))
               Assert.Equal("IST Sensor Korrektur 1: 65531", click(Master.btnCorr1val))
               Master.TxtValue.Text = "4"
               Assert.Equal("Returnwert Sensor Korrektur 2: 4", click(Master.btnCorr2))
               Assert.Equal("IST Sensor Korrektur 2: 4", click(Master.btnCorr2val))
               Master.TxtValue.Text = ""
               ' An empty box writes nothing, so the set value read next is still 700.
               Assert.Equal("please enter a number", click(Master.btnSV))
               Assert.Equal("IST SollWert SV: 700", click(Master.btnSVval))
               ' PV2 is the product temperature plus correction 2: 333 + 4 = 337.
               Assert.Equal("Ist-Wert Probe PV2: 337", click(Master.btnPV2))
               ' The heater moves toward the set value 700 by up to 20 tenths each second, so only
               ' the text before the number is fixed.
               Assert.StartsWith("Ist-Wert Heizung PV2: ", click(Master.btnPV1))
               Assert.Equal("Status Alarm Heiz. EV1: ON", click(Master.btnEV1))
               Assert.Equal("Status Messvorgang EV2: OFF", click(Master.btnEV2))
               ' Written registers persist, so the set value and both corrections go back to 210
               ' and 0.
               setSV(1, 210)
               setSensCorr1(1, 0)
               setSensCorr2(1, 0)

               Master.TxtValueHeat.Text = "45"
               Master.btnMeasuringPt.PerformClick()
               Master.btnGelPt.PerformClick()
               Assert.Equal(2, Master.ChartCh1.Series(0).Points.Count)
               Assert.Equal(2, Master.ChartCh1o.Series(0).Points.Count)
               Assert.Equal(2, Master.ChartCh1.Series(1).Points.Count)
               ' A heat value that is no number brings a message and adds no point.
               Master.TxtValueHeat.Text = "abc"
               Assert.Equal("please enter a number", click(Master.btnMeasuringPt))
               Assert.Equal(2, Master.ChartCh1.Series(0).Points.Count)
           End Sub)
    End Sub

End Class
