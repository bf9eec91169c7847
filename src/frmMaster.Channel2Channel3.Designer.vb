Partial Class frmMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TxtCh2StateHeat.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh2StateHeat.Name = "TxtCh2StateHeat"
        Me.TxtCh2StateHeat.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh2StateHeat.TabIndex = 58
        Me.TxtCh2StateHeat.TabStop = True
        Me.TxtCh2StateHeat.UseVisualStyleBackColor = False
        '
        'LblCh2LogFile
        '
        Me.LblCh2LogFile.AutoSize = True
        Me.LblCh2LogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2LogFile.Location = New System.Drawing.Point(6, 114)
        Me.LblCh2LogFile.Name = "LblCh2LogFile"
        Me.LblCh2LogFile.Size = New System.Drawing.Size(50, 13)
        Me.LblCh2LogFile.TabIndex = 56
        Me.LblCh2LogFile.Text = "Log. File:"
        '
        'TxtCh2LogFile
        '
        Me.TxtCh2LogFile.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2LogFile.Enabled = False
        Me.TxtCh2LogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2LogFile.Location = New System.Drawing.Point(99, 112)
        Me.TxtCh2LogFile.Name = "TxtCh2LogFile"
        Me.TxtCh2LogFile.Size = New System.Drawing.Size(372, 20)
        Me.TxtCh2LogFile.TabIndex = 55
        '
        'LblCh2StateHeat
        '
        Me.LblCh2StateHeat.AutoSize = True
        Me.LblCh2StateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2StateHeat.Location = New System.Drawing.Point(6, 248)
        Me.LblCh2StateHeat.Name = "LblCh2StateHeat"
        Me.LblCh2StateHeat.Size = New System.Drawing.Size(75, 13)
        Me.LblCh2StateHeat.TabIndex = 54
        Me.LblCh2StateHeat.Text = "Heating State:"
        '
        'LblCh2StateMeasure
        '
        Me.LblCh2StateMeasure.AutoSize = True
        Me.LblCh2StateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2StateMeasure.Location = New System.Drawing.Point(6, 292)
        Me.LblCh2StateMeasure.Name = "LblCh2StateMeasure"
        Me.LblCh2StateMeasure.Size = New System.Drawing.Size(87, 13)
        Me.LblCh2StateMeasure.TabIndex = 53
        Me.LblCh2StateMeasure.Text = "Measuring State:"
        '
        'CheckCh2Temp
        '
        Me.CheckCh2Temp.AutoSize = True
        Me.CheckCh2Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCh2Temp.Location = New System.Drawing.Point(492, 15)
        Me.CheckCh2Temp.Name = "CheckCh2Temp"
        Me.CheckCh2Temp.Size = New System.Drawing.Size(142, 17)
        Me.CheckCh2Temp.TabIndex = 15
        Me.CheckCh2Temp.Text = "With Probe Temperature"
        Me.CheckCh2Temp.UseVisualStyleBackColor = True
        '
        'CheckCh2Heat
        '
        Me.CheckCh2Heat.AutoSize = True
        Me.CheckCh2Heat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCh2Heat.Location = New System.Drawing.Point(651, 15)
        Me.CheckCh2Heat.Name = "CheckCh2Heat"
        Me.CheckCh2Heat.Size = New System.Drawing.Size(88, 17)
        Me.CheckCh2Heat.TabIndex = 16
        Me.CheckCh2Heat.Text = "With Heating"
        Me.CheckCh2Heat.UseVisualStyleBackColor = True
        '
        'ChartCh2
        '
        Me.ChartCh2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartCh2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChartCh2.BorderlineColor = System.Drawing.Color.DarkGray
        Me.ChartCh2.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MinorGrid.Enabled = True
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea4.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea4.AxisX.MinorTickMark.Enabled = True
        ChartArea4.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea4.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea4.AxisX.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea4.AxisX.ScrollBar.Size = 15.0R
        ChartArea4.AxisX.Title = "Measuring Time [Min.]"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea4.AxisY.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea4.AxisY.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea4.AxisY.ScrollBar.Size = 15.0R
        ChartArea4.AxisY.Title = "Temperature [°C]"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea4.CursorX.Interval = 0.0R
        ChartArea4.CursorX.IsUserEnabled = True
        ChartArea4.CursorX.IsUserSelectionEnabled = True
        ChartArea4.CursorX.LineColor = System.Drawing.Color.Firebrick
        ChartArea4.CursorX.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea4.CursorY.Interval = 0.0R
        ChartArea4.CursorY.LineColor = System.Drawing.Color.Firebrick
        ChartArea4.CursorY.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea4.InnerPlotPosition.Auto = False
        ChartArea4.InnerPlotPosition.Height = 86.0!
        ChartArea4.InnerPlotPosition.Width = 92.0!
        ChartArea4.InnerPlotPosition.X = 5.0!
        ChartArea4.InnerPlotPosition.Y = 2.0!
        ChartArea4.Name = "ChartArea1"
        ChartArea4.Position.Auto = False
        ChartArea4.Position.Height = 90.0!
        ChartArea4.Position.Width = 96.0!
        ChartArea4.Position.X = 4.0!
        ChartArea4.Position.Y = 3.0!
        Me.ChartCh2.ChartAreas.Add(ChartArea4)
        Legend4.BackColor = System.Drawing.Color.Transparent
        Legend4.DockedToChartArea = "ChartArea1"
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend4.MaximumAutoSize = 40.0!
        Legend4.Name = "Legend1"
        Me.ChartCh2.Legends.Add(Legend4)
        Me.ChartCh2.Location = New System.Drawing.Point(99, 142)
        Me.ChartCh2.Name = "ChartCh2"
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Color = System.Drawing.Color.Blue
        Series7.Legend = "Legend1"
        Series7.LegendText = "Measurement"
        Series7.Name = "Series1"
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series8.Color = System.Drawing.Color.Red
        Series8.Legend = "Legend1"
        Series8.LegendText = "Gel Pt."
        Series8.Name = "Series2"
        Me.ChartCh2.Series.Add(Series7)
        Me.ChartCh2.Series.Add(Series8)
        Me.ChartCh2.Size = New System.Drawing.Size(767, 401)
        Me.ChartCh2.TabIndex = 24
        Me.ChartCh2.TabStop = False
        Me.ChartCh2.Text = "Chart1"
        '
        'LblCh2ProdTemp
        '
        Me.LblCh2ProdTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblCh2ProdTemp.AutoSize = True
        Me.LblCh2ProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2ProdTemp.Location = New System.Drawing.Point(6, 465)
        Me.LblCh2ProdTemp.Name = "LblCh2ProdTemp"
        Me.LblCh2ProdTemp.Size = New System.Drawing.Size(71, 13)
        Me.LblCh2ProdTemp.TabIndex = 44
        Me.LblCh2ProdTemp.Text = "Probe Temp.:"
        '
        'LblCh2TestTime
        '
        Me.LblCh2TestTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblCh2TestTime.AutoSize = True
        Me.LblCh2TestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2TestTime.Location = New System.Drawing.Point(6, 508)
        Me.LblCh2TestTime.Name = "LblCh2TestTime"
        Me.LblCh2TestTime.Size = New System.Drawing.Size(85, 13)
        Me.LblCh2TestTime.TabIndex = 42
        Me.LblCh2TestTime.Text = "Measuring Time:"
        '
        'TxtCh2GelTime
        '
        Me.TxtCh2GelTime.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2GelTime.Enabled = False
        Me.TxtCh2GelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2GelTime.Location = New System.Drawing.Point(402, 86)
        Me.TxtCh2GelTime.Name = "TxtCh2GelTime"
        Me.TxtCh2GelTime.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh2GelTime.TabIndex = 8
        Me.TxtCh2GelTime.TabStop = False
        '
        'LblCh2GelTime
        '
        Me.LblCh2GelTime.AutoSize = True
        Me.LblCh2GelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2GelTime.Location = New System.Drawing.Point(316, 89)
        Me.LblCh2GelTime.Name = "LblCh2GelTime"
        Me.LblCh2GelTime.Size = New System.Drawing.Size(52, 13)
        Me.LblCh2GelTime.TabIndex = 35
        Me.LblCh2GelTime.Text = "Gel Time:"
        '
        'TxtCh2TestQuant
        '
        Me.TxtCh2TestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2TestQuant.Location = New System.Drawing.Point(402, 14)
        Me.TxtCh2TestQuant.Name = "TxtCh2TestQuant"
        Me.TxtCh2TestQuant.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh2TestQuant.TabIndex = 5
        '
        'LblCh2TestQuant
        '
        Me.LblCh2TestQuant.AutoSize = True
        Me.LblCh2TestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2TestQuant.Location = New System.Drawing.Point(316, 17)
        Me.LblCh2TestQuant.Name = "LblCh2TestQuant"
        Me.LblCh2TestQuant.Size = New System.Drawing.Size(73, 13)
        Me.LblCh2TestQuant.TabIndex = 29
        Me.LblCh2TestQuant.Text = "Test Quantity:"
        '
        'TxtCh2MixRatio
        '
        Me.TxtCh2MixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2MixRatio.Location = New System.Drawing.Point(99, 86)
        Me.TxtCh2MixRatio.Name = "TxtCh2MixRatio"
        Me.TxtCh2MixRatio.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh2MixRatio.TabIndex = 4
        '
        'LblCh2MixRatio
        '
        Me.LblCh2MixRatio.AutoSize = True
        Me.LblCh2MixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2MixRatio.Location = New System.Drawing.Point(6, 89)
        Me.LblCh2MixRatio.Name = "LblCh2MixRatio"
        Me.LblCh2MixRatio.Size = New System.Drawing.Size(68, 13)
        Me.LblCh2MixRatio.TabIndex = 25
        Me.LblCh2MixRatio.Text = "Mixing Ratio:"
        '
        'TxtCh2TestStart
        '
        Me.TxtCh2TestStart.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2TestStart.Enabled = False
        Me.TxtCh2TestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2TestStart.Location = New System.Drawing.Point(402, 61)
        Me.TxtCh2TestStart.Name = "TxtCh2TestStart"
        Me.TxtCh2TestStart.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh2TestStart.TabIndex = 7
        Me.TxtCh2TestStart.TabStop = False
        '
        'LblCh2TestStart
        '
        Me.LblCh2TestStart.AutoSize = True
        Me.LblCh2TestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2TestStart.Location = New System.Drawing.Point(316, 66)
        Me.LblCh2TestStart.Name = "LblCh2TestStart"
        Me.LblCh2TestStart.Size = New System.Drawing.Size(58, 13)
        Me.LblCh2TestStart.TabIndex = 23
        Me.LblCh2TestStart.Text = "Start Time:"
        '
        'TxtCh2TestDate
        '
        Me.TxtCh2TestDate.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2TestDate.Enabled = False
        Me.TxtCh2TestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2TestDate.Location = New System.Drawing.Point(402, 37)
        Me.TxtCh2TestDate.Name = "TxtCh2TestDate"
        Me.TxtCh2TestDate.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh2TestDate.TabIndex = 6
        Me.TxtCh2TestDate.TabStop = False
        '
        'LblCh2TestDate
        '
        Me.LblCh2TestDate.AutoSize = True
        Me.LblCh2TestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2TestDate.Location = New System.Drawing.Point(316, 42)
        Me.LblCh2TestDate.Name = "LblCh2TestDate"
        Me.LblCh2TestDate.Size = New System.Drawing.Size(57, 13)
        Me.LblCh2TestDate.TabIndex = 19
        Me.LblCh2TestDate.Text = "Test Date:"
        '
        'TxtCh2ChargeNr
        '
        Me.TxtCh2ChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2ChargeNr.Location = New System.Drawing.Point(99, 37)
        Me.TxtCh2ChargeNr.Name = "TxtCh2ChargeNr"
        Me.TxtCh2ChargeNr.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh2ChargeNr.TabIndex = 2
        '
        'LblCh2ChargeNr
        '
        Me.LblCh2ChargeNr.AutoSize = True
        Me.LblCh2ChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2ChargeNr.Location = New System.Drawing.Point(6, 40)
        Me.LblCh2ChargeNr.Name = "LblCh2ChargeNr"
        Me.LblCh2ChargeNr.Size = New System.Drawing.Size(61, 13)
        Me.LblCh2ChargeNr.TabIndex = 17
        Me.LblCh2ChargeNr.Text = "Charge Nr.:"
        '
        'TxtCh2TestNr
        '
        Me.TxtCh2TestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2TestNr.Location = New System.Drawing.Point(99, 61)
        Me.TxtCh2TestNr.Name = "TxtCh2TestNr"
        Me.TxtCh2TestNr.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh2TestNr.TabIndex = 3
        '
        'LblCh2TestNr
        '
        Me.LblCh2TestNr.AutoSize = True
        Me.LblCh2TestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2TestNr.Location = New System.Drawing.Point(6, 64)
        Me.LblCh2TestNr.Name = "LblCh2TestNr"
        Me.LblCh2TestNr.Size = New System.Drawing.Size(48, 13)
        Me.LblCh2TestNr.TabIndex = 15
        Me.LblCh2TestNr.Text = "Test Nr.:"
        '
        'TxtCh2Product
        '
        Me.TxtCh2Product.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtCh2Product.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2Product.Location = New System.Drawing.Point(99, 14)
        Me.TxtCh2Product.Name = "TxtCh2Product"
        Me.TxtCh2Product.Size = New System.Drawing.Size(205, 20)
        Me.TxtCh2Product.TabIndex = 1
        '
        'LblCh2Product
        '
        Me.LblCh2Product.AutoSize = True
        Me.LblCh2Product.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2Product.Location = New System.Drawing.Point(6, 17)
        Me.LblCh2Product.Name = "LblCh2Product"
        Me.LblCh2Product.Size = New System.Drawing.Size(38, 13)
        Me.LblCh2Product.TabIndex = 1
        Me.LblCh2Product.Text = "Probe:"
        '
        'GrpCh2TempHeat
        '
        Me.GrpCh2TempHeat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpCh2TempHeat.Controls.Add(Me.TxtCh2Alarm)
        Me.GrpCh2TempHeat.Controls.Add(Me.LblCh2Alarm)
        Me.GrpCh2TempHeat.Controls.Add(Me.TxtCh2SetHeatSV1)
        Me.GrpCh2TempHeat.Controls.Add(Me.TxtCh2tTmax)
        Me.GrpCh2TempHeat.Controls.Add(Me.LblCh2tTmax)
        Me.GrpCh2TempHeat.Controls.Add(Me.BtnCh2SetHeatSV1)
        Me.GrpCh2TempHeat.Controls.Add(Me.TxtCh2Tmax)
        Me.GrpCh2TempHeat.Controls.Add(Me.LblCh2Tmax)
        Me.GrpCh2TempHeat.Controls.Add(Me.TxtCh2StartTemp)
        Me.GrpCh2TempHeat.Controls.Add(Me.LblCh2StartTemp)
        Me.GrpCh2TempHeat.Controls.Add(Me.LblCh2GetHeatSV1)
        Me.GrpCh2TempHeat.Controls.Add(Me.TxtCh2GetHeatSV1)
        Me.GrpCh2TempHeat.Location = New System.Drawing.Point(481, 41)
        Me.GrpCh2TempHeat.Name = "GrpCh2TempHeat"
        Me.GrpCh2TempHeat.Size = New System.Drawing.Size(385, 92)
        Me.GrpCh2TempHeat.TabIndex = 50
        Me.GrpCh2TempHeat.TabStop = False
        Me.GrpCh2TempHeat.Text = "Probe Temperature / Heating"
        '
        'TxtCh2Alarm
        '
        Me.TxtCh2Alarm.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh2Alarm.AutoSize = True
        Me.TxtCh2Alarm.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2Alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2Alarm.Location = New System.Drawing.Point(140, 65)
        Me.TxtCh2Alarm.MaximumSize = New System.Drawing.Size(71, 22)
        Me.TxtCh2Alarm.MinimumSize = New System.Drawing.Size(71, 20)
        Me.TxtCh2Alarm.Name = "TxtCh2Alarm"
        Me.TxtCh2Alarm.Size = New System.Drawing.Size(71, 20)
        Me.TxtCh2Alarm.TabIndex = 60
        Me.TxtCh2Alarm.TabStop = True
        Me.TxtCh2Alarm.UseVisualStyleBackColor = False
        '
        'LblCh2Alarm
        '
        Me.LblCh2Alarm.AutoSize = True
        Me.LblCh2Alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2Alarm.Location = New System.Drawing.Point(8, 69)
        Me.LblCh2Alarm.Name = "LblCh2Alarm"
        Me.LblCh2Alarm.Size = New System.Drawing.Size(76, 13)
        Me.LblCh2Alarm.TabIndex = 39
        Me.LblCh2Alarm.Text = "Alarm Heating:"
        '
        'TxtCh2SetHeatSV1
        '
        Me.TxtCh2SetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2SetHeatSV1.Location = New System.Drawing.Point(319, 17)
        Me.TxtCh2SetHeatSV1.MaxLength = 5
        Me.TxtCh2SetHeatSV1.Name = "TxtCh2SetHeatSV1"
        Me.TxtCh2SetHeatSV1.Size = New System.Drawing.Size(57, 20)
        Me.TxtCh2SetHeatSV1.TabIndex = 4
        '
        'TxtCh2tTmax
        '
        Me.TxtCh2tTmax.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2tTmax.Enabled = False
        Me.TxtCh2tTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2tTmax.Location = New System.Drawing.Point(319, 66)
        Me.TxtCh2tTmax.Name = "TxtCh2tTmax"
        Me.TxtCh2tTmax.Size = New System.Drawing.Size(57, 20)
        Me.TxtCh2tTmax.TabIndex = 7
        Me.TxtCh2tTmax.TabStop = False
        '
        'LblCh2tTmax
        '
        Me.LblCh2tTmax.AutoSize = True
        Me.LblCh2tTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2tTmax.Location = New System.Drawing.Point(233, 70)
        Me.LblCh2tTmax.Name = "LblCh2tTmax"
        Me.LblCh2tTmax.Size = New System.Drawing.Size(51, 13)
        Me.LblCh2tTmax.TabIndex = 37
        Me.LblCh2tTmax.Text = "t (T max):"
        '
        'BtnCh2SetHeatSV1
        '
        Me.BtnCh2SetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCh2SetHeatSV1.Location = New System.Drawing.Point(233, 15)
        Me.BtnCh2SetHeatSV1.Name = "BtnCh2SetHeatSV1"
        Me.BtnCh2SetHeatSV1.Size = New System.Drawing.Size(80, 22)
        Me.BtnCh2SetHeatSV1.TabIndex = 5
        Me.BtnCh2SetHeatSV1.Text = "SET SV1 ['C]"
        Me.BtnCh2SetHeatSV1.UseVisualStyleBackColor = True
        '
        'TxtCh2Tmax
        '
        Me.TxtCh2Tmax.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2Tmax.Enabled = False
        Me.TxtCh2Tmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2Tmax.Location = New System.Drawing.Point(319, 41)
        Me.TxtCh2Tmax.Name = "TxtCh2Tmax"
        Me.TxtCh2Tmax.Size = New System.Drawing.Size(57, 20)
        Me.TxtCh2Tmax.TabIndex = 6
        Me.TxtCh2Tmax.TabStop = False
        '
        'LblCh2Tmax
        '
        Me.LblCh2Tmax.AutoSize = True
        Me.LblCh2Tmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2Tmax.Location = New System.Drawing.Point(230, 44)
        Me.LblCh2Tmax.Name = "LblCh2Tmax"
        Me.LblCh2Tmax.Size = New System.Drawing.Size(62, 13)
        Me.LblCh2Tmax.TabIndex = 33
        Me.LblCh2Tmax.Text = "T max in 'C:"
        '
        'TxtCh2StartTemp
        '
        Me.TxtCh2StartTemp.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2StartTemp.Enabled = False
        Me.TxtCh2StartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2StartTemp.Location = New System.Drawing.Point(141, 43)
        Me.TxtCh2StartTemp.Name = "TxtCh2StartTemp"
        Me.TxtCh2StartTemp.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh2StartTemp.TabIndex = 2
        Me.TxtCh2StartTemp.TabStop = False
        '
        'LblCh2StartTemp
        '
        Me.LblCh2StartTemp.AutoSize = True
        Me.LblCh2StartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2StartTemp.Location = New System.Drawing.Point(8, 46)
        Me.LblCh2StartTemp.Name = "LblCh2StartTemp"
        Me.LblCh2StartTemp.Size = New System.Drawing.Size(83, 13)
        Me.LblCh2StartTemp.TabIndex = 31
        Me.LblCh2StartTemp.Text = "Start Temp. ['C]:"
        '
        'LblCh2GetHeatSV1
        '
        Me.LblCh2GetHeatSV1.AutoSize = True
        Me.LblCh2GetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2GetHeatSV1.Location = New System.Drawing.Point(8, 22)
        Me.LblCh2GetHeatSV1.Name = "LblCh2GetHeatSV1"
        Me.LblCh2GetHeatSV1.Size = New System.Drawing.Size(121, 13)
        Me.LblCh2GetHeatSV1.TabIndex = 27
        Me.LblCh2GetHeatSV1.Text = "Heating Temp. SV1 ['C]:"
        '
        'TxtCh2GetHeatSV1
        '
        Me.TxtCh2GetHeatSV1.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2GetHeatSV1.Enabled = False
        Me.TxtCh2GetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2GetHeatSV1.Location = New System.Drawing.Point(141, 17)
        Me.TxtCh2GetHeatSV1.Name = "TxtCh2GetHeatSV1"
        Me.TxtCh2GetHeatSV1.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh2GetHeatSV1.TabIndex = 1
        Me.TxtCh2GetHeatSV1.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.GrpCh3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(892, 572)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Channel 3"
        '
        'GrpCh3
        '
        Me.GrpCh3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpCh3.Controls.Add(Me.BtnCh3StopTest)
        Me.GrpCh3.Controls.Add(Me.TxtCh3TestTime)
        Me.GrpCh3.Controls.Add(Me.TxtCh3ProdTemp)
        Me.GrpCh3.Controls.Add(Me.TxtCh3StateMeasure)
        Me.GrpCh3.Controls.Add(Me.TxtCh3StateHeat)
        Me.GrpCh3.Controls.Add(Me.LblCh3LogFile)
        Me.GrpCh3.Controls.Add(Me.TxtCh3LogFile)
        Me.GrpCh3.Controls.Add(Me.LblCh3StateHeat)
        Me.GrpCh3.Controls.Add(Me.LblCh3StateMeasure)
        Me.GrpCh3.Controls.Add(Me.CheckCh3Temp)
        Me.GrpCh3.Controls.Add(Me.CheckCh3Heat)
        Me.GrpCh3.Controls.Add(Me.ChartCh3)
        Me.GrpCh3.Controls.Add(Me.LblCh3ProdTemp)
        Me.GrpCh3.Controls.Add(Me.LblCh3TestTime)
        Me.GrpCh3.Controls.Add(Me.TxtCh3GelTime)
        Me.GrpCh3.Controls.Add(Me.LblCh3GelTime)
        Me.GrpCh3.Controls.Add(Me.TxtCh3TestQuant)
        Me.GrpCh3.Controls.Add(Me.LblCh3TestQuant)
        Me.GrpCh3.Controls.Add(Me.TxtCh3MixRatio)
        Me.GrpCh3.Controls.Add(Me.LblCh3MixRatio)
        Me.GrpCh3.Controls.Add(Me.TxtCh3TestStart)
        Me.GrpCh3.Controls.Add(Me.LblCh3TestStart)
        Me.GrpCh3.Controls.Add(Me.TxtCh3TestDate)
        Me.GrpCh3.Controls.Add(Me.LblCh3TestDate)
        Me.GrpCh3.Controls.Add(Me.TxtCh3ChargeNr)
        Me.GrpCh3.Controls.Add(Me.LblCh3ChargeNr)
        Me.GrpCh3.Controls.Add(Me.TxtCh3TestNr)
        Me.GrpCh3.Controls.Add(Me.LblCh3TestNr)
        Me.GrpCh3.Controls.Add(Me.TxtCh3Product)
        Me.GrpCh3.Controls.Add(Me.LblCh3Product)
        Me.GrpCh3.Controls.Add(Me.GrpCh3TempHeat)
        Me.GrpCh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpCh3.Location = New System.Drawing.Point(8, 6)
        Me.GrpCh3.Name = "GrpCh3"
        Me.GrpCh3.Size = New System.Drawing.Size(872, 550)
        Me.GrpCh3.TabIndex = 2
        Me.GrpCh3.TabStop = False
        Me.GrpCh3.Text = "Channel 3"
        '
        'BtnCh3StopTest
        '
        Me.BtnCh3StopTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCh3StopTest.ForeColor = System.Drawing.Color.Firebrick
        Me.BtnCh3StopTest.Location = New System.Drawing.Point(6, 142)
        Me.BtnCh3StopTest.Name = "BtnCh3StopTest"
        Me.BtnCh3StopTest.Size = New System.Drawing.Size(84, 22)
        Me.BtnCh3StopTest.TabIndex = 66
        Me.BtnCh3StopTest.Tag = ""
        Me.BtnCh3StopTest.Text = "Stop Test Ch3"
        Me.BtnCh3StopTest.UseVisualStyleBackColor = True
        '
        'TxtCh3TestTime
        '
        Me.TxtCh3TestTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtCh3TestTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh3TestTime.AutoSize = True
        Me.TxtCh3TestTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtCh3TestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3TestTime.Location = New System.Drawing.Point(6, 523)
        Me.TxtCh3TestTime.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh3TestTime.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh3TestTime.Name = "TxtCh3TestTime"
        Me.TxtCh3TestTime.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh3TestTime.TabIndex = 65
        Me.TxtCh3TestTime.TabStop = True
        Me.TxtCh3TestTime.UseVisualStyleBackColor = False
        '
        'TxtCh3ProdTemp
        '
        Me.TxtCh3ProdTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtCh3ProdTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh3ProdTemp.AutoSize = True
        Me.TxtCh3ProdTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtCh3ProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3ProdTemp.Location = New System.Drawing.Point(6, 481)
        Me.TxtCh3ProdTemp.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh3ProdTemp.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh3ProdTemp.Name = "TxtCh3ProdTemp"
        Me.TxtCh3ProdTemp.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh3ProdTemp.TabIndex = 64
        Me.TxtCh3ProdTemp.TabStop = True
        Me.TxtCh3ProdTemp.UseVisualStyleBackColor = False
        '
        'TxtCh3StateMeasure
        '
        Me.TxtCh3StateMeasure.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh3StateMeasure.AutoSize = True
        Me.TxtCh3StateMeasure.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh3StateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3StateMeasure.Location = New System.Drawing.Point(6, 308)
        Me.TxtCh3StateMeasure.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh3StateMeasure.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh3StateMeasure.Name = "TxtCh3StateMeasure"
        Me.TxtCh3StateMeasure.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh3StateMeasure.TabIndex = 63
        Me.TxtCh3StateMeasure.TabStop = True
        Me.TxtCh3StateMeasure.UseVisualStyleBackColor = False
        '
        'TxtCh3StateHeat
        '
        Me.TxtCh3StateHeat.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh3StateHeat.AutoSize = True
        Me.TxtCh3StateHeat.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh3StateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3StateHeat.Location = New System.Drawing.Point(6, 264)
        Me.TxtCh3StateHeat.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh3StateHeat.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh3StateHeat.Name = "TxtCh3StateHeat"
        Me.TxtCh3StateHeat.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh3StateHeat.TabIndex = 59
        Me.TxtCh3StateHeat.TabStop = True
        Me.TxtCh3StateHeat.UseVisualStyleBackColor = False
        '
        'LblCh3LogFile
        '
        Me.LblCh3LogFile.AutoSize = True
        Me.LblCh3LogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3LogFile.Location = New System.Drawing.Point(6, 114)
        Me.LblCh3LogFile.Name = "LblCh3LogFile"
        Me.LblCh3LogFile.Size = New System.Drawing.Size(50, 13)
        Me.LblCh3LogFile.TabIndex = 56
        Me.LblCh3LogFile.Text = "Log. File:"
        '
        'TxtCh3LogFile
        '
        Me.TxtCh3LogFile.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh3LogFile.Enabled = False
        Me.TxtCh3LogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3LogFile.Location = New System.Drawing.Point(99, 112)
        Me.TxtCh3LogFile.Name = "TxtCh3LogFile"
        Me.TxtCh3LogFile.Size = New System.Drawing.Size(372, 20)
        Me.TxtCh3LogFile.TabIndex = 55
        '
        'LblCh3StateHeat
        '
        Me.LblCh3StateHeat.AutoSize = True
        Me.LblCh3StateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3StateHeat.Location = New System.Drawing.Point(6, 248)
        Me.LblCh3StateHeat.Name = "LblCh3StateHeat"
        Me.LblCh3StateHeat.Size = New System.Drawing.Size(75, 13)
        Me.LblCh3StateHeat.TabIndex = 54
        Me.LblCh3StateHeat.Text = "Heating State:"
        '
        'LblCh3StateMeasure
        '
        Me.LblCh3StateMeasure.AutoSize = True
        Me.LblCh3StateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3StateMeasure.Location = New System.Drawing.Point(6, 292)
        Me.LblCh3StateMeasure.Name = "LblCh3StateMeasure"
        Me.LblCh3StateMeasure.Size = New System.Drawing.Size(87, 13)
        Me.LblCh3StateMeasure.TabIndex = 53
        Me.LblCh3StateMeasure.Text = "Measuring State:"
        '
        'CheckCh3Temp
        '
        Me.CheckCh3Temp.AutoSize = True
        Me.CheckCh3Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCh3Temp.Location = New System.Drawing.Point(492, 15)
        Me.CheckCh3Temp.Name = "CheckCh3Temp"
        Me.CheckCh3Temp.Size = New System.Drawing.Size(142, 17)
        Me.CheckCh3Temp.TabIndex = 15
        Me.CheckCh3Temp.Text = "With Probe Temperature"
        Me.CheckCh3Temp.UseVisualStyleBackColor = True
        '
        'CheckCh3Heat
        '
        Me.CheckCh3Heat.AutoSize = True
        Me.CheckCh3Heat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCh3Heat.Location = New System.Drawing.Point(651, 15)
        Me.CheckCh3Heat.Name = "CheckCh3Heat"
        Me.CheckCh3Heat.Size = New System.Drawing.Size(88, 17)
        Me.CheckCh3Heat.TabIndex = 16
        Me.CheckCh3Heat.Text = "With Heating"
        Me.CheckCh3Heat.UseVisualStyleBackColor = True
        '
        'ChartCh3
        '
        Me.ChartCh3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartCh3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChartCh3.BorderlineColor = System.Drawing.Color.DarkGray
        Me.ChartCh3.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea5.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea5.AxisX.MinorGrid.Enabled = True
        ChartArea5.AxisX.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea5.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea5.AxisX.MinorTickMark.Enabled = True
        ChartArea5.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea5.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea5.AxisX.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea5.AxisX.ScrollBar.Size = 15.0R
        ChartArea5.AxisX.Title = "Measuring Time [Min.]"
        ChartArea5.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea5.AxisY.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea5.AxisY.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea5.AxisY.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea5.AxisY.ScrollBar.Size = 15.0R
        ChartArea5.AxisY.Title = "Temperature [°C]"
        ChartArea5.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea5.CursorX.Interval = 0.0R
        ChartArea5.CursorX.IsUserEnabled = True
        ChartArea5.CursorX.IsUserSelectionEnabled = True
        ChartArea5.CursorX.LineColor = System.Drawing.Color.Firebrick
        ChartArea5.CursorX.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea5.CursorY.Interval = 0.0R
        ChartArea5.CursorY.LineColor = System.Drawing.Color.Firebrick
        ChartArea5.CursorY.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea5.InnerPlotPosition.Auto = False
        ChartArea5.InnerPlotPosition.Height = 86.0!
        ChartArea5.InnerPlotPosition.Width = 92.0!
        ChartArea5.InnerPlotPosition.X = 5.0!
        ChartArea5.InnerPlotPosition.Y = 2.0!
        ChartArea5.Name = "ChartArea1"
        ChartArea5.Position.Auto = False
        ChartArea5.Position.Height = 90.0!
        ChartArea5.Position.Width = 96.0!
        ChartArea5.Position.X = 4.0!
        ChartArea5.Position.Y = 3.0!
        Me.ChartCh3.ChartAreas.Add(ChartArea5)
        Legend5.BackColor = System.Drawing.Color.Transparent
        Legend5.DockedToChartArea = "ChartArea1"
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend5.MaximumAutoSize = 40.0!
        Legend5.Name = "Legend1"
        Me.ChartCh3.Legends.Add(Legend5)
        Me.ChartCh3.Location = New System.Drawing.Point(99, 142)
        Me.ChartCh3.Name = "ChartCh3"
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series9.Color = System.Drawing.Color.Blue
        Series9.Legend = "Legend1"
        Series9.LegendText = "Measurement"
        Series9.Name = "Series1"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series10.Color = System.Drawing.Color.Red
        Series10.Legend = "Legend1"
        Series10.LegendText = "Gel Pt."
        Series10.Name = "Series2"
        Me.ChartCh3.Series.Add(Series9)
        Me.ChartCh3.Series.Add(Series10)
        Me.ChartCh3.Size = New System.Drawing.Size(767, 401)
        Me.ChartCh3.TabIndex = 24
        Me.ChartCh3.TabStop = False
        Me.ChartCh3.Text = "Chart1"
        '
        'LblCh3ProdTemp
        '
        Me.LblCh3ProdTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblCh3ProdTemp.AutoSize = True
        Me.LblCh3ProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3ProdTemp.Location = New System.Drawing.Point(6, 465)
        Me.LblCh3ProdTemp.Name = "LblCh3ProdTemp"
        Me.LblCh3ProdTemp.Size = New System.Drawing.Size(71, 13)
        Me.LblCh3ProdTemp.TabIndex = 44
        Me.LblCh3ProdTemp.Text = "Probe Temp.:"
        '
        'LblCh3TestTime
        '
        Me.LblCh3TestTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblCh3TestTime.AutoSize = True
        Me.LblCh3TestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3TestTime.Location = New System.Drawing.Point(6, 508)
        Me.LblCh3TestTime.Name = "LblCh3TestTime"
        Me.LblCh3TestTime.Size = New System.Drawing.Size(85, 13)
        Me.LblCh3TestTime.TabIndex = 42
        Me.LblCh3TestTime.Text = "Measuring Time:"
        '
        'TxtCh3GelTime
        '
        Me.TxtCh3GelTime.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh3GelTime.Enabled = False
        Me.TxtCh3GelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3GelTime.Location = New System.Drawing.Point(402, 86)
        Me.TxtCh3GelTime.Name = "TxtCh3GelTime"
        Me.TxtCh3GelTime.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh3GelTime.TabIndex = 8
        Me.TxtCh3GelTime.TabStop = False
        '
        'LblCh3GelTime
        '
        Me.LblCh3GelTime.AutoSize = True
        Me.LblCh3GelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3GelTime.Location = New System.Drawing.Point(316, 89)
        Me.LblCh3GelTime.Name = "LblCh3GelTime"
        Me.LblCh3GelTime.Size = New System.Drawing.Size(52, 13)
        Me.LblCh3GelTime.TabIndex = 35
        Me.LblCh3GelTime.Text = "Gel Time:"
        '
        'TxtCh3TestQuant
        '
        Me.TxtCh3TestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3TestQuant.Location = New System.Drawing.Point(402, 14)
        Me.TxtCh3TestQuant.Name = "TxtCh3TestQuant"
        Me.TxtCh3TestQuant.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh3TestQuant.TabIndex = 5
        '
        'LblCh3TestQuant
        '
        Me.LblCh3TestQuant.AutoSize = True
        Me.LblCh3TestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3TestQuant.Location = New System.Drawing.Point(316, 17)
        Me.LblCh3TestQuant.Name = "LblCh3TestQuant"
        Me.LblCh3TestQuant.Size = New System.Drawing.Size(73, 13)
        Me.LblCh3TestQuant.TabIndex = 29
        Me.LblCh3TestQuant.Text = "Test Quantity:"
        '
        'TxtCh3MixRatio
        '
        Me.TxtCh3MixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3MixRatio.Location = New System.Drawing.Point(99, 86)
        Me.TxtCh3MixRatio.Name = "TxtCh3MixRatio"
        Me.TxtCh3MixRatio.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh3MixRatio.TabIndex = 4
        '
        'LblCh3MixRatio
        '
        Me.LblCh3MixRatio.AutoSize = True
        Me.LblCh3MixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3MixRatio.Location = New System.Drawing.Point(6, 89)
        Me.LblCh3MixRatio.Name = "LblCh3MixRatio"
        Me.LblCh3MixRatio.Size = New System.Drawing.Size(68, 13)
        Me.LblCh3MixRatio.TabIndex = 25
        Me.LblCh3MixRatio.Text = "Mixing Ratio:"
        '
        'TxtCh3TestStart
        '
        Me.TxtCh3TestStart.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh3TestStart.Enabled = False
        Me.TxtCh3TestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3TestStart.Location = New System.Drawing.Point(402, 61)
        Me.TxtCh3TestStart.Name = "TxtCh3TestStart"
        Me.TxtCh3TestStart.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh3TestStart.TabIndex = 7
        Me.TxtCh3TestStart.TabStop = False
        '
        'LblCh3TestStart
        '
        Me.LblCh3TestStart.AutoSize = True
        Me.LblCh3TestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3TestStart.Location = New System.Drawing.Point(316, 66)
        Me.LblCh3TestStart.Name = "LblCh3TestStart"
        Me.LblCh3TestStart.Size = New System.Drawing.Size(58, 13)
        Me.LblCh3TestStart.TabIndex = 23
        Me.LblCh3TestStart.Text = "Start Time:"
        '
        'TxtCh3TestDate
        '
        Me.TxtCh3TestDate.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh3TestDate.Enabled = False
        Me.TxtCh3TestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3TestDate.Location = New System.Drawing.Point(402, 37)
        Me.TxtCh3TestDate.Name = "TxtCh3TestDate"
        Me.TxtCh3TestDate.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh3TestDate.TabIndex = 6
        Me.TxtCh3TestDate.TabStop = False
        '
        'LblCh3TestDate
        '
        Me.LblCh3TestDate.AutoSize = True
        Me.LblCh3TestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3TestDate.Location = New System.Drawing.Point(316, 42)
        Me.LblCh3TestDate.Name = "LblCh3TestDate"
        Me.LblCh3TestDate.Size = New System.Drawing.Size(57, 13)
        Me.LblCh3TestDate.TabIndex = 19
        Me.LblCh3TestDate.Text = "Test Date:"
        '
        'TxtCh3ChargeNr
        '
        Me.TxtCh3ChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3ChargeNr.Location = New System.Drawing.Point(99, 37)
        Me.TxtCh3ChargeNr.Name = "TxtCh3ChargeNr"
        Me.TxtCh3ChargeNr.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh3ChargeNr.TabIndex = 2
        '
        'LblCh3ChargeNr
        '
        Me.LblCh3ChargeNr.AutoSize = True
        Me.LblCh3ChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3ChargeNr.Location = New System.Drawing.Point(6, 40)
        Me.LblCh3ChargeNr.Name = "LblCh3ChargeNr"
        Me.LblCh3ChargeNr.Size = New System.Drawing.Size(61, 13)
        Me.LblCh3ChargeNr.TabIndex = 17
        Me.LblCh3ChargeNr.Text = "Charge Nr.:"
        '
        'TxtCh3TestNr
        '
        Me.TxtCh3TestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh3TestNr.Location = New System.Drawing.Point(99, 61)
        Me.TxtCh3TestNr.Name = "TxtCh3TestNr"
        Me.TxtCh3TestNr.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh3TestNr.TabIndex = 3
        '
        'LblCh3TestNr
        '
        Me.LblCh3TestNr.AutoSize = True
        Me.LblCh3TestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh3TestNr.Location = New System.Drawing.Point(6, 64)
        Me.LblCh3TestNr.Name = "LblCh3TestNr"
        Me.LblCh3TestNr.Size = New System.Drawing.Size(48, 13)
        Me.LblCh3TestNr.TabIndex = 15
        Me.LblCh3TestNr.Text = "Test Nr.:"
        '
        'TxtCh3Product
        '
        Me.TxtCh3Product.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
