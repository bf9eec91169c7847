Imports WindowsApplication_PST

Public Class MeasurementTests

    Private Shared Function LogLines(ByVal logFile As String) As String()
        Return File.ReadAllLines(logFile.Replace("\", "/"))
    End Function

    <Fact>
    Public Sub Channel1RunsFromEv2OnThroughTheGelPointToTheStopDelay()
        Ui(Sub()
               StartProgram("Tab-Settings/Stopp-Delay=2", "Tab-Settings/Stopp-Temp=50")
               Master.TxtCh1Product.Text = "Epoxy"
               ' A probe value of 40 and event 2 switching on start channel 1, so one pass moves
               ' it from state 0 to 1 with 40 as the start temperature.
               Send("pv2 1 40", "ev2 1 on")
               measureMode()
               Assert.Equal(1, intMeasureStateCh1)
               Assert.Equal("In progress", Master.TxtCh1StateMeasure.Text)
               Assert.Equal("40", Master.TxtCh1StartTemp.Text)
               Assert.False(Master.TxtCh1Product.Enabled)
               Assert.False(Master.BtnCh1SetHeatSV1.Enabled)
               Assert.Equal("Epoxy", New clsIniDatei With {.Pfad = IniPath}.WertLesen("Tab-Channel1", "Product-Name", "", 1024))
               Dim logFile As String = Master.TxtCh1LogFile.Text
               Assert.Equal({"Probe;Epoxy", "Charge-Nr.;"}, LogLines(logFile).Take(2))

               ' Each pass adds a point; Tmax and its time follow the highest reading.
               Send("pv2 1 55")
               ' Moving the start back 60 seconds stands for one minute of measuring without
               ' waiting, so the 55 reading is stamped 00:01:00, which becomes tTmax.
               startDateCh1 = startDateCh1.AddSeconds(-60)
               measureMode()
               Assert.Equal("55", Master.TxtCh1Tmax.Text)
               Assert.Equal("00:01:00", Master.TxtCh1otTmax.Text)
               Assert.Equal(2, Master.ChartCh1.Series(0).Points.Count)

               ' OFF after ON is the gel point.
               Send("ev2 1 off")
               ' No time is added since the last pass, so the gel point is stamped 00:01:00 with
               ' the current 55°C, giving the label "00:01:00  55°C".
               measureMode()
               Assert.Equal(2, intMeasureStateCh1)
               Assert.Equal("00:01:00", Master.TxtCh1GelTime.Text)
               Assert.Equal("Follow-up time", Master.TxtCh1oStateMeasure.Text)
               Assert.Equal(2, Master.ChartCh1o.Series(1).Points.Count)
               Assert.Equal("00:01:00  55°C", Master.ChartCh1.Series(1).Points(1).Label)

               ' A stop field being edited neither stops the follow-up nor breaks the pass.
               Master.TxtParaStopp1.Text = ""
               Master.TxtParaStopp2.Text = ""
               measureMode()
               Assert.Equal(2, intMeasureStateCh1)
               Master.TxtParaStopp1.Text = "50"
               Master.TxtParaStopp2.Text = "2"

               ' The follow-up ends Stopp-Delay minutes after the gel point.
               startDateCh1 = startDateCh1.AddSeconds(-60)
               measureMode()
               Assert.Equal(2, intMeasureStateCh1)
               startDateCh1 = startDateCh1.AddSeconds(-61)
               measureMode()
               Assert.Equal(0, intMeasureStateCh1)
               Assert.Equal("completed", Master.TxtCh1StateMeasure.Text)
               Assert.True(Master.TxtCh1Product.Enabled)

               ' Row 14 is the first reading at 00:00:00. Row 16 is the gel pass, still at
               ' 00:01:00 because no time was added before it. The last row is the stopping pass
               ' at 00:03:01.
               Dim lines As String() = LogLines(logFile)
               Assert.Equal({"Gel-Time;00:01:00", "Start-Temp.;40", "Tmax;55", "tTmax;00:01:00", "Heat-Temp (Set);21", "-----;-----", "Measurement-Time;Probe-Temp.;Heat-Temp;Gel-Pt."}, lines.Skip(7).Take(7))
               Assert.Equal("00:00:00;40;21", lines(14))
               Assert.Equal("00:01:00;55;21;Gel-Pt.;", lines(16))
               Assert.Equal("00:03:01;55;21;", lines.Last())
               Assert.False(File.Exists(logFile.Replace("\", "/").Replace("_Ch1.csv", "_Ch1_Temp.csv")))
               Assert.Equal(1, Master.DataGridView1.Rows.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub Channel2StopsWhenTheProductFallsStoppTempBelowTmax()
        Ui(Sub()
               ' Stopp-Delay 60 is long enough that only the temperature rule can end the
               ' follow-up within this test.
               StartProgram("Tab-Settings/Stopp-Temp=5", "Tab-Settings/Stopp-Delay=60")
               Send("pv2 2 60", "ev2 2 on")
               measureMode()
               Send("pv2 2 80")
               measureMode()
               Send("ev2 2 off")
               measureMode()
               Assert.Equal(2, intMeasureStateCh2)
               ' Tmax is 80, so with Stopp-Temp 5 the limit is 75. A reading of exactly 75 keeps
               ' the follow-up, and 74.9, strictly below it, ends it.
               Send("pv2 2 75")
               measureMode()
               Assert.Equal(2, intMeasureStateCh2)
               Send("pv2 2 74.9")
               measureMode()
               Assert.Equal(0, intMeasureStateCh2)
               Assert.Equal("completed", Master.TxtCh2oStateMeasure.Text)
               Assert.Contains("Tmax;80", LogLines(Master.TxtCh2LogFile.Text))
               Assert.Equal(0, intMeasureStateCh1)
           End Sub)
    End Sub

    <Fact>
    Public Sub CancelClosesTheLogAndTheChannelWaitsForEv2Off()
        Ui(Sub()
               ' Channel 3 runs without a product sensor and gets no pv2 value, yet its product
               ' temperature field reads 21.
               StartProgram("Tab-Channel3/With-Product-Temp=False")
               Send("ev2 3 on")
               measureMode()
               Assert.Equal("21", Master.TxtCh3ProdTemp.Text)
               ' PerformClick only clicks a button that can be selected, which needs its tab page
               ' shown, so the channel 3 page is selected first.
               Master.TabControl1.SelectedTab = Master.TabPage5
               Dim asked As List(Of String) = AnswerMessages(DialogResult.OK, Sub() Master.BtnCh3StopTest.PerformClick())
               Assert.Equal({"Stop Measurement Ch3: are you shure?"}, asked)
               ' Confirming only marks the cancel. The next pass sets state 99 and writes the
               ' results, with "no" for values never measured.
               measureMode()
               Assert.Equal("canceled", Master.TxtCh3StateMeasure.Text)
               Assert.Equal(99, intMeasureStateCh3)
               Dim lines As String() = LogLines(Master.TxtCh3LogFile.Text)
               Assert.Equal({"Start-Temp.;no", "Tmax;no", "tTmax;no"}, lines.Skip(8).Take(3))
               Assert.Contains("-----;-----", lines)

               ' In state 99 the channel ignores a new ev2 on. Only ev2 off brings it back to 0,
               ' ready for a new run.
               Send("ev2 3 on")
               measureMode()
               Assert.Equal(99, intMeasureStateCh3)
               Send("ev2 3 off")
               measureMode()
               Assert.Equal(0, intMeasureStateCh3)
           End Sub)
    End Sub

    <Fact>
    Public Sub BreakCancelsEveryRunningChannel()
        Ui(Sub()
               StartProgram()
               ' The designer keeps BtnParaBreak hidden; its Click is raised as a click would.
               Raise(Master.BtnParaBreak, "OnClick")
               ' With no channel running, the break sets all three cancel flags without a
               ' question, and the next pass clears them.
               Assert.True(bolAbbrechenCh1 And bolAbbrechenCh2 And bolAbbrechenCh3)
               measureMode()
               Assert.False(bolAbbrechenCh1 Or bolAbbrechenCh2 Or bolAbbrechenCh3)

               Send("ev2 1 on", "ev2 2 on")
               measureMode()
               ' Answering Cancel leaves the flags unset. OK cancels channels 1 and 2, while
               ' channel 3, never started, stays waiting.
               Assert.Equal({"Stop Measurement Ch1-3: are you shure?"}, AnswerMessages(DialogResult.Cancel, Sub() Raise(Master.BtnParaBreak, "OnClick")))
               Assert.False(bolAbbrechenCh1)
               AnswerMessages(DialogResult.OK, Sub() Raise(Master.BtnParaBreak, "OnClick"))
               measureMode()
               Assert.Equal("canceled", Master.TxtCh1StateMeasure.Text)
               Assert.Equal("canceled", Master.TxtCh2StateMeasure.Text)
               Assert.Equal("waiting ...", Master.TxtCh3StateMeasure.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowWritesTheResultsOfARunningTest()
        Ui(Sub()
               StartProgram()
               Send("pv2 1 30", "ev2 1 on")
               measureMode()
               Dim logFile As String = Master.TxtCh1LogFile.Text
               ' Closing the window ends the running test as a cancel (state 99) and writes its
               ' results, with Tmax 30 from the only reading.
               Master.Close()
               Assert.Equal(99, intMeasureStateCh1)
               Assert.Contains("Tmax;30", LogLines(logFile))
               Assert.Contains("-----;-----", LogLines(logFile))
           End Sub)
    End Sub

    <Fact>
    Public Sub HeatingStateFollowsTheToleranceAndTheAlarmItsColour()
        Ui(Sub()
               Device("1 2 3", fresh:=True)
               StartProgram()
               ' The heater stands at its set value; correction 1 moves PV1 away from it.
               For Each check In {Tuple.Create(20, "Ready"), Tuple.Create(21, "To hot"), Tuple.Create(-21, "Heat up"), Tuple.Create(-20, "Ready")}
                   setSensCorr1(1, check.Item1)
                   heatingState()
                   Assert.Equal(check.Item2, Master.TxtCh1StateHeat.Text)
               Next
               Assert.Equal(Color.LimeGreen, Master.TxtCh1oStateHeat.BackColor)
               ' After the last correction of -20 the actual heater value is 19. Correction 0
               ' afterwards restores the plain reading for the alarm checks.
               Assert.Equal(19.0, heatingIstCh1)
               setSensCorr1(1, 0)

               ' Event 1 drives the alarm: on shows ON on coral, and off turns the field back to
               ' lime green.
               Send("ev1 1 on")
               measureMode()
               Assert.Equal("ON", Master.TxtCh1Alarm.Text)
               Assert.Equal(Color.Coral, Master.TxtCh1oAlarm.BackColor)
               Send("ev1 1 off")
               measureMode()
               Assert.Equal(Color.LimeGreen, Master.TxtCh1Alarm.BackColor)
           End Sub)
    End Sub

End Class
