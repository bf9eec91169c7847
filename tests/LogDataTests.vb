Imports WindowsApplication_PST

Public Class LogDataTests

    ''' <summary>
    ''' Writes a log in the form the list reads: twelve name;value header lines, a separator line,
    ''' the column titles, then one line per point.
    ''' </summary>
    Private Shared Sub WriteLog(ByVal name As String, ByVal product As String, ByVal points() As String)
        File.WriteAllLines(Path.Combine(DataDir, name), {"Probe;" & product, "Charge-Nr.;C1", "Test-Nr.;7", "Mix-Ratio;2:1", "Test-Quant.;10 g",
                                                      "Test-Date;15.12.2026", "Start-Time;10:00:00", "Gel-Time;00:05:00", "Start-Temp.;25",
                                                      "Tmax;120", "tTmax;00:08:00", "Heat-Temp (Set);80", "-----;-----",
                                                      "Measurement-Time;Probe-Temp.;Heat-Temp;Gel-Pt."}.Concat(points))
    End Sub

    ''' <summary>
    ''' Finds the grid row by the product name in column 1. First throws when no row has it, which
    ''' fails the test.
    ''' </summary>
    Private Shared Function Row(ByVal product As String) As DataGridViewRow
        Return Master.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = product)
    End Function

    <Fact>
    Public Sub ListShowsTheHeaderFieldsOfEachLog()
        Ui(Sub()
               StartProgram()
               WriteLog("a_Ch1.csv", "Resin A", {"00:00:00;25;80"})
               File.WriteAllLines(Path.Combine(DataDir, "b_Ch1.csv"), {"Probe;Short", "-----;-----"})
               logFilesList()
               ' Column 0 holds the check box, and columns 1 to 12 hold the header values in file
               ' order.
               Assert.Equal(2, Master.DataGridView1.Rows.Count)
               Assert.Equal(14, Master.DataGridView1.ColumnCount)
               Assert.Equal({"Resin A", "C1", "7", "2:1", "10 g", "15.12.2026", "10:00:00", "00:05:00", "25", "120", "00:08:00", "80"},
                            Row("Resin A").Cells.Cast(Of DataGridViewCell)().Skip(1).Take(12).Select(Function(c) CStr(c.Value)))
               ' A log that stops after the separator shows - - - - for each missing header field.
               Assert.Equal("- - - -", Row("Short").Cells(2).Value)
               Assert.Equal("- - - -", Row("Short").Cells(12).Value)

               ' A cancelled folder choice keeps the folder and its list.
               Master.TabControl1.SelectedTab = Master.TabPage1
               AnswerMessages(DialogResult.Cancel, Sub() Master.BtnParaDir.PerformClick())
               Assert.Equal(DataDir, Master.TxtParaFilePath.Text)
               Assert.Equal(2, Master.DataGridView1.Rows.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheCheckedLogs()
        Ui(Sub()
               StartProgram()
               WriteLog("a_Ch1.csv", "Resin A", {})
               WriteLog("b_Ch1.csv", "Resin B", {})
               logFilesList()
               Row("Resin B").Cells(0).Value = True
               Master.TabControl1.SelectedTab = Master.TabPage7
               ' The confirmation text is matched exactly. OK deletes the checked file and
               ' rebuilds the list.
               Assert.Equal({"Delete selected Log-File(s): are you shure?"}, AnswerMessages(DialogResult.OK, Sub() Master.BtnProtDel.PerformClick()))
               Assert.Equal({"a_Ch1.csv"}, Directory.GetFiles(DataDir).Select(Function(f) Path.GetFileName(f)))
               Assert.Equal(1, Master.DataGridView1.Rows.Count)

               Row("Resin A").Cells(0).Value = True
               ' Cancel leaves the file in place, and the deselect button clears the check again.
               AnswerMessages(DialogResult.Cancel, Sub() Master.BtnProtDel.PerformClick())
               Assert.Single(Directory.GetFiles(DataDir))
               Row("Resin A").Cells(0).Value = True
               Master.BtnProtDeSelect.PerformClick()
               Assert.Equal(False, Row("Resin A").Cells(0).Value)
           End Sub)
    End Sub

    <Fact>
    Public Sub ShowDrawsTheCheckedLogsWithTheirGelPoints()
        Ui(Sub()
               StartProgram()
               ' The second data line carries the Gel-Pt. mark, whose label joins its time and
               ' probe temperature.
               WriteLog("a_Ch1.csv", "Resin A", {"00:00:00;25;80;", "00:05:00;80;80;Gel-Pt.;", "00:10:00;120;80;"})
               WriteLog("b_Ch1.csv", "Resin B", {"00:00:00;30;80;"})
               WriteLog("c_Ch1.csv", "Resin C", {"00:00:00;30;80;"})
               logFilesList()
               Row("Resin A").Cells(0).Value = True
               Row("Resin B").Cells(0).Value = True
               Master.TabControl1.SelectedTab = Master.TabPage7
               ' Only the checked logs A and B become enabled series, so C stays undrawn.
               Master.BtnProtShow.PerformClick()

               Dim drawn = Master.ChartLog.Series.Where(Function(s) s.Enabled).ToList()
               Assert.Equal(2, drawn.Count)
               Dim a = drawn.First(Function(s) s.LegendText = "Resin A / C1 / 7")
               ' Five points are expected from three data lines, with the gel-point label on index
               ' 3.
               Assert.Equal(5, a.Points.Count)
               Assert.Equal("00:05:00 / 80 °C", a.Points(3).Label)
               ' The axes follow the longest log and the highest reading. 10 minutes give an X
               ' maximum of 13 with interval 1, and 120 degrees give a Y maximum of 126 with
               ' interval 10.
               Assert.Equal(13, Master.ChartLog.ChartAreas(0).AxisX.Maximum)
               Assert.Equal(1, Master.ChartLog.ChartAreas(0).AxisX.Interval)
               Assert.Equal(126, Master.ChartLog.ChartAreas(0).AxisY.Maximum)
               Assert.Equal(10, Master.ChartLog.ChartAreas(0).AxisY.Interval)
               ' Showing the logs switches the tab control to TabPage6.
               Assert.Same(Master.TabPage6, Master.TabControl1.SelectedTab)
           End Sub)
    End Sub

    <Fact>
    Public Sub MoreThanSevenCheckedLogsAreNotDrawn()
        Ui(Sub()
               StartProgram()
               For i As Integer = 1 To 8
                   WriteLog(i & "_Ch1.csv", "Resin " & i, {"00:00:00;25;80;"})
               Next
               logFilesList()
               For Each r As DataGridViewRow In Master.DataGridView1.Rows
                   r.Cells(0).Value = True
               Next
               Dim points As Integer = Master.ChartLog.Series(0).Points.Count
               ' Eight checked logs exceed the limit of seven, so the message appears and both
               ' series keep their points.
               Assert.Equal({"Es können max. 7 selektiert werden"}, AnswerMessages(DialogResult.OK, AddressOf logFilesToGraph))
               Assert.Equal(points, Master.ChartLog.Series(0).Points.Count)
               Assert.Empty(Master.ChartLog.Series(1).Points)
           End Sub)
    End Sub

End Class
