Partial Class frmMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        '
        'LblParaAdjust2Unit
        '
        LblParaAdjust2Unit.Size = New System.Drawing.Size(18, 13)
        LblParaAdjust2Unit.TabIndex = 9
        LblParaAdjust2Unit.Text = "'C"
        '
        'LblParaAdjust1Unit
        '
        LblParaAdjust1Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LblParaAdjust1Unit.AutoSize = True
        LblParaAdjust1Unit.Location = New System.Drawing.Point(311, 20)
        LblParaAdjust1Unit.Name = "LblParaAdjust1Unit"
        LblParaAdjust1Unit.Size = New System.Drawing.Size(18, 13)
        LblParaAdjust1Unit.TabIndex = 8
        LblParaAdjust1Unit.Text = "'C"
        '
        'TxtParaAdjust2
        '
        TxtParaAdjust2.BackColor = System.Drawing.SystemColors.Control
        TxtParaAdjust2.Enabled = False
        TxtParaAdjust2.Location = New System.Drawing.Point(203, 45)
        TxtParaAdjust2.Name = "TxtParaAdjust2"
        TxtParaAdjust2.Size = New System.Drawing.Size(90, 20)
        TxtParaAdjust2.TabIndex = 7
        TxtParaAdjust2.TabStop = False
        '
        'LblParaAdjust2
        '
        LblParaAdjust2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LblParaAdjust2.AutoSize = True
        LblParaAdjust2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblParaAdjust2.Location = New System.Drawing.Point(7, 48)
        LblParaAdjust2.Name = "LblParaAdjust2"
        LblParaAdjust2.Size = New System.Drawing.Size(138, 13)
        LblParaAdjust2.TabIndex = 6
        LblParaAdjust2.Text = "Sensor correction 2 - probe:"
        '
        'TxtParaAdjust1
        '
        TxtParaAdjust1.BackColor = System.Drawing.SystemColors.Control
        TxtParaAdjust1.Enabled = False
        TxtParaAdjust1.Location = New System.Drawing.Point(203, 17)
        TxtParaAdjust1.Name = "TxtParaAdjust1"
        TxtParaAdjust1.Size = New System.Drawing.Size(90, 20)
        TxtParaAdjust1.TabIndex = 5
        TxtParaAdjust1.TabStop = False
        '
        'LblParaAdjust1
        '
        LblParaAdjust1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LblParaAdjust1.AutoSize = True
        LblParaAdjust1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblParaAdjust1.Location = New System.Drawing.Point(7, 20)
        LblParaAdjust1.Name = "LblParaAdjust1"
        LblParaAdjust1.Size = New System.Drawing.Size(146, 13)
        LblParaAdjust1.TabIndex = 2
        LblParaAdjust1.Text = "Sensor correction 1 - heating:"
        '
        'TabPage2
        '
        TabPage2.BackColor = System.Drawing.SystemColors.Control
        TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage2.Controls.Add(GrpCh3o)
        TabPage2.Controls.Add(GrpCh2o)
        TabPage2.Controls.Add(GrpCh1o)
        TabPage2.Location = New System.Drawing.Point(4, 22)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(892, 572)
        TabPage2.TabIndex = 1
        TabPage2.Text = "Overview Channel 1 - 3"
        '
        'GrpCh3o
        '
        GrpCh3o.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GrpCh3o.Controls.Add(TxtCh3oTestTime)
        GrpCh3o.Controls.Add(LblCh3oLogFile)
        GrpCh3o.Controls.Add(TxtCh3oProdTemp)
        GrpCh3o.Controls.Add(TxtCh3oLogFile)
        GrpCh3o.Controls.Add(CheckCh3oTemp)
        GrpCh3o.Controls.Add(CheckCh3oHeat)
        GrpCh3o.Controls.Add(TxtCh3oStateMeasure)
        GrpCh3o.Controls.Add(ChartCh3o)
        GrpCh3o.Controls.Add(LblCh3oProduct)
        GrpCh3o.Controls.Add(TxtCh3oProduct)
        GrpCh3o.Controls.Add(LblCh3oProdTemp)
        GrpCh3o.Controls.Add(LblCh3oTestNr)
        GrpCh3o.Controls.Add(LblCh3oTestTime)
        GrpCh3o.Controls.Add(TxtCh3oTestNr)
        GrpCh3o.Controls.Add(GrpCh3oTempHeat)
        GrpCh3o.Controls.Add(TxtCh3oStateHeat)
        GrpCh3o.Controls.Add(TxtCh3oTestQuant)
        GrpCh3o.Controls.Add(LblCh3oChargeNr)
        GrpCh3o.Controls.Add(LblCh3oGelTime)
        GrpCh3o.Controls.Add(LblCh3oStateHeat)
        GrpCh3o.Controls.Add(LblCh3oTestQuant)
        GrpCh3o.Controls.Add(TxtCh3oChargeNr)
        GrpCh3o.Controls.Add(TxtCh3oGelTime)
        GrpCh3o.Controls.Add(LblCh3oStateMeasure)
        GrpCh3o.Controls.Add(TxtCh3oMixRatio)
        GrpCh3o.Controls.Add(LblCh3oTestDate)
        GrpCh3o.Controls.Add(LblCh3oMixRatio)
        GrpCh3o.Controls.Add(TxtCh3oTestDate)
        GrpCh3o.Controls.Add(TxtCh3oTestStart)
        GrpCh3o.Controls.Add(LblCh3oTestStart)
        GrpCh3o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GrpCh3o.Location = New System.Drawing.Point(8, 382)
        GrpCh3o.Name = "GrpCh3o"
        GrpCh3o.Size = New System.Drawing.Size(872, 187)
        GrpCh3o.TabIndex = 4
        GrpCh3o.TabStop = False
        GrpCh3o.Text = "Channel 3"
        '
        'TxtCh3oTestTime
        '
        TxtCh3oTestTime.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh3oTestTime.AutoSize = True
        TxtCh3oTestTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        TxtCh3oTestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oTestTime.Location = New System.Drawing.Point(389, 162)
        TxtCh3oTestTime.MaximumSize = New System.Drawing.Size(84, 21)
        TxtCh3oTestTime.MinimumSize = New System.Drawing.Size(84, 21)
        TxtCh3oTestTime.Name = "TxtCh3oTestTime"
        TxtCh3oTestTime.Size = New System.Drawing.Size(84, 21)
        TxtCh3oTestTime.TabIndex = 60
        TxtCh3oTestTime.TabStop = True
        TxtCh3oTestTime.UseVisualStyleBackColor = False
        '
        'LblCh3oLogFile
        '
        LblCh3oLogFile.AutoSize = True
        LblCh3oLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oLogFile.Location = New System.Drawing.Point(6, 167)
        LblCh3oLogFile.Name = "LblCh3oLogFile"
        LblCh3oLogFile.Size = New System.Drawing.Size(50, 13)
        LblCh3oLogFile.TabIndex = 56
        LblCh3oLogFile.Text = "Log. File:"
        '
        'TxtCh3oProdTemp
        '
        TxtCh3oProdTemp.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh3oProdTemp.AutoSize = True
        TxtCh3oProdTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        TxtCh3oProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oProdTemp.Location = New System.Drawing.Point(301, 162)
        TxtCh3oProdTemp.MaximumSize = New System.Drawing.Size(84, 21)
        TxtCh3oProdTemp.MinimumSize = New System.Drawing.Size(84, 21)
        TxtCh3oProdTemp.Name = "TxtCh3oProdTemp"
        TxtCh3oProdTemp.Size = New System.Drawing.Size(84, 21)
        TxtCh3oProdTemp.TabIndex = 59
        TxtCh3oProdTemp.TabStop = True
        TxtCh3oProdTemp.UseVisualStyleBackColor = False
        '
        'TxtCh3oLogFile
        '
        TxtCh3oLogFile.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oLogFile.Enabled = False
        TxtCh3oLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oLogFile.Location = New System.Drawing.Point(78, 164)
        TxtCh3oLogFile.MaximumSize = New System.Drawing.Size(220, 18)
        TxtCh3oLogFile.MinimumSize = New System.Drawing.Size(220, 18)
        TxtCh3oLogFile.Name = "TxtCh3oLogFile"
        TxtCh3oLogFile.Size = New System.Drawing.Size(220, 18)
        TxtCh3oLogFile.TabIndex = 55
        '
        'CheckCh3oTemp
        '
        CheckCh3oTemp.AutoSize = True
        CheckCh3oTemp.Enabled = False
        CheckCh3oTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCh3oTemp.Location = New System.Drawing.Point(261, 11)
        CheckCh3oTemp.Name = "CheckCh3oTemp"
        CheckCh3oTemp.Size = New System.Drawing.Size(108, 17)
        CheckCh3oTemp.TabIndex = 15
        CheckCh3oTemp.Text = "With Probe Temp."
        CheckCh3oTemp.UseVisualStyleBackColor = True
        '
        'CheckCh3oHeat
        '
        CheckCh3oHeat.AutoSize = True
        CheckCh3oHeat.Enabled = False
        CheckCh3oHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCh3oHeat.Location = New System.Drawing.Point(386, 11)
        CheckCh3oHeat.Name = "CheckCh3oHeat"
        CheckCh3oHeat.Size = New System.Drawing.Size(85, 17)
        CheckCh3oHeat.TabIndex = 16
        CheckCh3oHeat.Text = "With Heating"
        CheckCh3oHeat.UseVisualStyleBackColor = True
        '
        'TxtCh3oStateMeasure
        '
        TxtCh3oStateMeasure.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh3oStateMeasure.AutoSize = True
        TxtCh3oStateMeasure.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oStateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oStateMeasure.Location = New System.Drawing.Point(164, 125)
        TxtCh3oStateMeasure.MaximumSize = New System.Drawing.Size(84, 21)
        TxtCh3oStateMeasure.MinimumSize = New System.Drawing.Size(84, 21)
        TxtCh3oStateMeasure.Name = "TxtCh3oStateMeasure"
        TxtCh3oStateMeasure.Size = New System.Drawing.Size(84, 21)
        TxtCh3oStateMeasure.TabIndex = 58
        TxtCh3oStateMeasure.TabStop = True
        TxtCh3oStateMeasure.UseVisualStyleBackColor = False
        '
        'ChartCh3o
        '
        ChartCh3o.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartCh3o.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartCh3o.BorderlineColor = System.Drawing.Color.DarkGray
        ChartCh3o.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Angle = 15
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea2.AxisX.MinorGrid.Enabled = True
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea2.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisX.MinorTickMark.Enabled = True
        ChartArea2.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea2.AxisX.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea2.AxisX.ScrollBar.Size = 15.0R
        ChartArea2.AxisX.Title = "Measuring Time [Min.]"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.IsLabelAutoFit = False
        ChartArea2.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.AxisY.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea2.AxisY.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea2.AxisY.ScrollBar.Size = 15.0R
        ChartArea2.AxisY.Title = "Temperature [°C]"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea2.CursorX.Interval = 0.0R
        ChartArea2.CursorX.IsUserEnabled = True
        ChartArea2.CursorX.IsUserSelectionEnabled = True
        ChartArea2.CursorX.LineColor = System.Drawing.Color.Firebrick
        ChartArea2.CursorX.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea2.CursorY.Interval = 0.0R
        ChartArea2.CursorY.LineColor = System.Drawing.Color.Firebrick
        ChartArea2.CursorY.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea2.InnerPlotPosition.Auto = False
        ChartArea2.InnerPlotPosition.Height = 86.0!
        ChartArea2.InnerPlotPosition.Width = 92.0!
        ChartArea2.InnerPlotPosition.X = 5.0!
        ChartArea2.InnerPlotPosition.Y = 2.0!
        ChartArea2.Name = "ChartArea1"
        ChartArea2.Position.Auto = False
        ChartArea2.Position.Height = 90.0!
        ChartArea2.Position.Width = 96.0!
        ChartArea2.Position.X = 4.0!
        ChartArea2.Position.Y = 3.0!
        ChartCh3o.ChartAreas.Add(ChartArea2)
        Legend2.BackColor = System.Drawing.Color.Transparent
        Legend2.DockedToChartArea = "ChartArea1"
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Legend2.IsTextAutoFit = False
        Legend2.MaximumAutoSize = 40.0!
        Legend2.Name = "Legend1"
        ChartCh3o.Legends.Add(Legend2)
        ChartCh3o.Location = New System.Drawing.Point(479, 10)
        ChartCh3o.Name = "ChartCh3o"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.LegendText = "Measurement"
        Series3.Name = "Series1"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Red
        Series4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Series4.Legend = "Legend1"
        Series4.LegendText = "Gel Pt."
        Series4.Name = "Series2"
        ChartCh3o.Series.Add(Series3)
        ChartCh3o.Series.Add(Series4)
        ChartCh3o.Size = New System.Drawing.Size(387, 172)
        ChartCh3o.TabIndex = 24
        ChartCh3o.TabStop = False
        ChartCh3o.Text = "Chart3"
        '
        'LblCh3oProduct
        '
        LblCh3oProduct.AutoSize = True
        LblCh3oProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oProduct.Location = New System.Drawing.Point(6, 15)
        LblCh3oProduct.Name = "LblCh3oProduct"
        LblCh3oProduct.Size = New System.Drawing.Size(38, 13)
        LblCh3oProduct.TabIndex = 1
        LblCh3oProduct.Text = "Probe:"
        '
        'TxtCh3oProduct
        '
        TxtCh3oProduct.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oProduct.Enabled = False
        TxtCh3oProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oProduct.Location = New System.Drawing.Point(78, 12)
        TxtCh3oProduct.MaximumSize = New System.Drawing.Size(170, 18)
        TxtCh3oProduct.MinimumSize = New System.Drawing.Size(170, 18)
        TxtCh3oProduct.Name = "TxtCh3oProduct"
        TxtCh3oProduct.Size = New System.Drawing.Size(170, 18)
        TxtCh3oProduct.TabIndex = 1
        '
        'LblCh3oProdTemp
        '
        LblCh3oProdTemp.AutoSize = True
        LblCh3oProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oProdTemp.Location = New System.Drawing.Point(300, 149)
        LblCh3oProdTemp.Name = "LblCh3oProdTemp"
        LblCh3oProdTemp.Size = New System.Drawing.Size(69, 13)
        LblCh3oProdTemp.TabIndex = 44
        LblCh3oProdTemp.Text = "Probe Temp.:"
        '
        'LblCh3oTestNr
        '
        LblCh3oTestNr.AutoSize = True
        LblCh3oTestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oTestNr.Location = New System.Drawing.Point(6, 51)
        LblCh3oTestNr.Name = "LblCh3oTestNr"
        LblCh3oTestNr.Size = New System.Drawing.Size(45, 13)
        LblCh3oTestNr.TabIndex = 15
        LblCh3oTestNr.Text = "Test Nr.:"
        '
        'LblCh3oTestTime
        '
        LblCh3oTestTime.AutoSize = True
        LblCh3oTestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oTestTime.Location = New System.Drawing.Point(386, 149)
        LblCh3oTestTime.Name = "LblCh3oTestTime"
        LblCh3oTestTime.Size = New System.Drawing.Size(83, 13)
        LblCh3oTestTime.TabIndex = 42
        LblCh3oTestTime.Text = "Measuring Time:"
        '
        'TxtCh3oTestNr
        '
        TxtCh3oTestNr.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oTestNr.Enabled = False
        TxtCh3oTestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oTestNr.Location = New System.Drawing.Point(78, 50)
        TxtCh3oTestNr.MaximumSize = New System.Drawing.Size(80, 18)
        TxtCh3oTestNr.MinimumSize = New System.Drawing.Size(80, 18)
        TxtCh3oTestNr.Name = "TxtCh3oTestNr"
        TxtCh3oTestNr.Size = New System.Drawing.Size(80, 18)
        TxtCh3oTestNr.TabIndex = 3
        '
        'GrpCh3oTempHeat
        '
        GrpCh3oTempHeat.Controls.Add(TxtCh3oAlarm)
        GrpCh3oTempHeat.Controls.Add(LblCh3oAlarm)
        GrpCh3oTempHeat.Controls.Add(TxtCh3otTmax)
        GrpCh3oTempHeat.Controls.Add(LblCh3otTmax)
        GrpCh3oTempHeat.Controls.Add(TxtCh3oTmax)
        GrpCh3oTempHeat.Controls.Add(LblCh3oTmax)
        GrpCh3oTempHeat.Controls.Add(TxtCh3oStartTemp)
        GrpCh3oTempHeat.Controls.Add(LblCh3oStartTemp)
        GrpCh3oTempHeat.Controls.Add(LblCh3oGetHeatSV1)
        GrpCh3oTempHeat.Controls.Add(TxtCh3oGetHeatSV1)
        GrpCh3oTempHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GrpCh3oTempHeat.Location = New System.Drawing.Point(260, 28)
        GrpCh3oTempHeat.Name = "GrpCh3oTempHeat"
        GrpCh3oTempHeat.Size = New System.Drawing.Size(214, 116)
        GrpCh3oTempHeat.TabIndex = 50
        GrpCh3oTempHeat.TabStop = False
        GrpCh3oTempHeat.Text = "Probe Temperature / Heating"
        '
        'TxtCh3oAlarm
        '
        TxtCh3oAlarm.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh3oAlarm.AutoSize = True
        TxtCh3oAlarm.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oAlarm.Location = New System.Drawing.Point(133, 52)
        TxtCh3oAlarm.MaximumSize = New System.Drawing.Size(72, 21)
        TxtCh3oAlarm.MinimumSize = New System.Drawing.Size(72, 21)
        TxtCh3oAlarm.Name = "TxtCh3oAlarm"
        TxtCh3oAlarm.Size = New System.Drawing.Size(72, 21)
        TxtCh3oAlarm.TabIndex = 58
        TxtCh3oAlarm.TabStop = True
        TxtCh3oAlarm.UseVisualStyleBackColor = False
        '
        'LblCh3oAlarm
        '
        LblCh3oAlarm.AutoSize = True
        LblCh3oAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oAlarm.Location = New System.Drawing.Point(6, 55)
        LblCh3oAlarm.Name = "LblCh3oAlarm"
        LblCh3oAlarm.Size = New System.Drawing.Size(75, 13)
        LblCh3oAlarm.TabIndex = 39
        LblCh3oAlarm.Text = "Alarm Heating:"
        '
        'TxtCh3otTmax
        '
        TxtCh3otTmax.BackColor = System.Drawing.SystemColors.Control
        TxtCh3otTmax.Enabled = False
        TxtCh3otTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3otTmax.Location = New System.Drawing.Point(134, 93)
        TxtCh3otTmax.MaximumSize = New System.Drawing.Size(70, 18)
        TxtCh3otTmax.MinimumSize = New System.Drawing.Size(70, 18)
        TxtCh3otTmax.Name = "TxtCh3otTmax"
        TxtCh3otTmax.Size = New System.Drawing.Size(70, 18)
        TxtCh3otTmax.TabIndex = 7
        TxtCh3otTmax.TabStop = False
        '
        'LblCh3otTmax
        '
        LblCh3otTmax.AutoSize = True
        LblCh3otTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3otTmax.Location = New System.Drawing.Point(6, 95)
        LblCh3otTmax.Name = "LblCh3otTmax"
        LblCh3otTmax.Size = New System.Drawing.Size(49, 13)
        LblCh3otTmax.TabIndex = 37
        LblCh3otTmax.Text = "t (T max):"
        '
        'TxtCh3oTmax
        '
        TxtCh3oTmax.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oTmax.Enabled = False
        TxtCh3oTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oTmax.Location = New System.Drawing.Point(134, 74)
        TxtCh3oTmax.MaximumSize = New System.Drawing.Size(70, 18)
        TxtCh3oTmax.MinimumSize = New System.Drawing.Size(70, 18)
        TxtCh3oTmax.Name = "TxtCh3oTmax"
        TxtCh3oTmax.Size = New System.Drawing.Size(70, 18)
        TxtCh3oTmax.TabIndex = 6
        TxtCh3oTmax.TabStop = False
        '
        'LblCh3oTmax
        '
        LblCh3oTmax.AutoSize = True
        LblCh3oTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oTmax.Location = New System.Drawing.Point(6, 76)
        LblCh3oTmax.Name = "LblCh3oTmax"
        LblCh3oTmax.Size = New System.Drawing.Size(60, 13)
        LblCh3oTmax.TabIndex = 33
        LblCh3oTmax.Text = "T max in 'C:"
        '
        'TxtCh3oStartTemp
        '
        TxtCh3oStartTemp.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oStartTemp.Enabled = False
        TxtCh3oStartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oStartTemp.Location = New System.Drawing.Point(134, 34)
        TxtCh3oStartTemp.MaximumSize = New System.Drawing.Size(70, 18)
        TxtCh3oStartTemp.MinimumSize = New System.Drawing.Size(70, 18)
        TxtCh3oStartTemp.Name = "TxtCh3oStartTemp"
        TxtCh3oStartTemp.Size = New System.Drawing.Size(70, 18)
        TxtCh3oStartTemp.TabIndex = 2
        TxtCh3oStartTemp.TabStop = False
        '
        'LblCh3oStartTemp
        '
        LblCh3oStartTemp.AutoSize = True
        LblCh3oStartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oStartTemp.Location = New System.Drawing.Point(6, 36)
        LblCh3oStartTemp.Name = "LblCh3oStartTemp"
        LblCh3oStartTemp.Size = New System.Drawing.Size(81, 13)
        LblCh3oStartTemp.TabIndex = 31
        LblCh3oStartTemp.Text = "Start Temp. ['C]:"
        '
        'LblCh3oGetHeatSV1
        '
        LblCh3oGetHeatSV1.AutoSize = True
        LblCh3oGetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oGetHeatSV1.Location = New System.Drawing.Point(6, 16)
        LblCh3oGetHeatSV1.Name = "LblCh3oGetHeatSV1"
        LblCh3oGetHeatSV1.Size = New System.Drawing.Size(118, 13)
        LblCh3oGetHeatSV1.TabIndex = 27
        LblCh3oGetHeatSV1.Text = "Heating Temp. SV1 ['C]:"
        '
        'TxtCh3oGetHeatSV1
        '
        TxtCh3oGetHeatSV1.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oGetHeatSV1.Enabled = False
        TxtCh3oGetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oGetHeatSV1.Location = New System.Drawing.Point(134, 15)
        TxtCh3oGetHeatSV1.MaximumSize = New System.Drawing.Size(70, 18)
        TxtCh3oGetHeatSV1.MinimumSize = New System.Drawing.Size(70, 18)
        TxtCh3oGetHeatSV1.Name = "TxtCh3oGetHeatSV1"
        TxtCh3oGetHeatSV1.Size = New System.Drawing.Size(70, 18)
        TxtCh3oGetHeatSV1.TabIndex = 1
        TxtCh3oGetHeatSV1.TabStop = False
        '
        'TxtCh3oStateHeat
        '
        TxtCh3oStateHeat.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh3oStateHeat.AutoSize = True
        TxtCh3oStateHeat.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oStateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oStateHeat.Location = New System.Drawing.Point(164, 87)
        TxtCh3oStateHeat.MaximumSize = New System.Drawing.Size(84, 21)
        TxtCh3oStateHeat.MinimumSize = New System.Drawing.Size(84, 21)
        TxtCh3oStateHeat.Name = "TxtCh3oStateHeat"
        TxtCh3oStateHeat.Size = New System.Drawing.Size(84, 21)
        TxtCh3oStateHeat.TabIndex = 57
        TxtCh3oStateHeat.TabStop = True
        TxtCh3oStateHeat.UseVisualStyleBackColor = False
        '
        'TxtCh3oTestQuant
        '
        TxtCh3oTestQuant.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oTestQuant.Enabled = False
        TxtCh3oTestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oTestQuant.Location = New System.Drawing.Point(78, 88)
        TxtCh3oTestQuant.MaximumSize = New System.Drawing.Size(80, 18)
        TxtCh3oTestQuant.MinimumSize = New System.Drawing.Size(80, 18)
        TxtCh3oTestQuant.Name = "TxtCh3oTestQuant"
        TxtCh3oTestQuant.Size = New System.Drawing.Size(80, 18)
        TxtCh3oTestQuant.TabIndex = 5
        '
        'LblCh3oChargeNr
        '
        LblCh3oChargeNr.AutoSize = True
        LblCh3oChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oChargeNr.Location = New System.Drawing.Point(6, 34)
        LblCh3oChargeNr.Name = "LblCh3oChargeNr"
        LblCh3oChargeNr.Size = New System.Drawing.Size(60, 13)
        LblCh3oChargeNr.TabIndex = 17
        LblCh3oChargeNr.Text = "Charge Nr.:"
        '
        'LblCh3oGelTime
        '
        LblCh3oGelTime.AutoSize = True
        LblCh3oGelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oGelTime.Location = New System.Drawing.Point(6, 148)
        LblCh3oGelTime.Name = "LblCh3oGelTime"
        LblCh3oGelTime.Size = New System.Drawing.Size(50, 13)
        LblCh3oGelTime.TabIndex = 35
        LblCh3oGelTime.Text = "Gel Time:"
        '
        'LblCh3oStateHeat
        '
        LblCh3oStateHeat.AutoSize = True
        LblCh3oStateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oStateHeat.Location = New System.Drawing.Point(161, 73)
        LblCh3oStateHeat.Name = "LblCh3oStateHeat"
        LblCh3oStateHeat.Size = New System.Drawing.Size(74, 13)
        LblCh3oStateHeat.TabIndex = 54
        LblCh3oStateHeat.Text = "Heating State:"
        '
        'LblCh3oTestQuant
        '
        LblCh3oTestQuant.AutoSize = True
        LblCh3oTestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oTestQuant.Location = New System.Drawing.Point(6, 91)
        LblCh3oTestQuant.Name = "LblCh3oTestQuant"
        LblCh3oTestQuant.Size = New System.Drawing.Size(71, 13)
        LblCh3oTestQuant.TabIndex = 29
        LblCh3oTestQuant.Text = "Test Quantity:"
        '
        'TxtCh3oChargeNr
        '
        TxtCh3oChargeNr.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oChargeNr.Enabled = False
        TxtCh3oChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oChargeNr.Location = New System.Drawing.Point(78, 31)
        TxtCh3oChargeNr.MaximumSize = New System.Drawing.Size(80, 18)
        TxtCh3oChargeNr.MinimumSize = New System.Drawing.Size(80, 18)
        TxtCh3oChargeNr.Name = "TxtCh3oChargeNr"
        TxtCh3oChargeNr.Size = New System.Drawing.Size(80, 18)
        TxtCh3oChargeNr.TabIndex = 2
        '
        'TxtCh3oGelTime
        '
        TxtCh3oGelTime.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oGelTime.Enabled = False
        TxtCh3oGelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oGelTime.Location = New System.Drawing.Point(78, 145)
        TxtCh3oGelTime.MaximumSize = New System.Drawing.Size(80, 18)
        TxtCh3oGelTime.MinimumSize = New System.Drawing.Size(80, 18)
        TxtCh3oGelTime.Name = "TxtCh3oGelTime"
        TxtCh3oGelTime.Size = New System.Drawing.Size(80, 18)
        TxtCh3oGelTime.TabIndex = 8
        TxtCh3oGelTime.TabStop = False
        '
        'LblCh3oStateMeasure
        '
        LblCh3oStateMeasure.AutoSize = True
        LblCh3oStateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oStateMeasure.Location = New System.Drawing.Point(161, 111)
        LblCh3oStateMeasure.Name = "LblCh3oStateMeasure"
        LblCh3oStateMeasure.Size = New System.Drawing.Size(87, 13)
        LblCh3oStateMeasure.TabIndex = 53
        LblCh3oStateMeasure.Text = "Measuring State:"
        '
        'TxtCh3oMixRatio
        '
        TxtCh3oMixRatio.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oMixRatio.Enabled = False
        TxtCh3oMixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oMixRatio.Location = New System.Drawing.Point(78, 69)
        TxtCh3oMixRatio.MaximumSize = New System.Drawing.Size(80, 18)
        TxtCh3oMixRatio.MinimumSize = New System.Drawing.Size(80, 18)
        TxtCh3oMixRatio.Name = "TxtCh3oMixRatio"
        TxtCh3oMixRatio.Size = New System.Drawing.Size(80, 18)
        TxtCh3oMixRatio.TabIndex = 4
        '
        'LblCh3oTestDate
        '
        LblCh3oTestDate.AutoSize = True
        LblCh3oTestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oTestDate.Location = New System.Drawing.Point(6, 110)
        LblCh3oTestDate.Name = "LblCh3oTestDate"
        LblCh3oTestDate.Size = New System.Drawing.Size(55, 13)
        LblCh3oTestDate.TabIndex = 19
        LblCh3oTestDate.Text = "Test Date:"
        '
        'LblCh3oMixRatio
        '
        LblCh3oMixRatio.AutoSize = True
        LblCh3oMixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oMixRatio.Location = New System.Drawing.Point(6, 72)
        LblCh3oMixRatio.Name = "LblCh3oMixRatio"
        LblCh3oMixRatio.Size = New System.Drawing.Size(67, 13)
        LblCh3oMixRatio.TabIndex = 25
        LblCh3oMixRatio.Text = "Mixing Ratio:"
        '
        'TxtCh3oTestDate
        '
        TxtCh3oTestDate.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oTestDate.Enabled = False
        TxtCh3oTestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oTestDate.Location = New System.Drawing.Point(78, 107)
        TxtCh3oTestDate.MaximumSize = New System.Drawing.Size(80, 18)
        TxtCh3oTestDate.MinimumSize = New System.Drawing.Size(80, 18)
        TxtCh3oTestDate.Name = "TxtCh3oTestDate"
        TxtCh3oTestDate.Size = New System.Drawing.Size(80, 18)
        TxtCh3oTestDate.TabIndex = 6
        TxtCh3oTestDate.TabStop = False
        '
        'TxtCh3oTestStart
        '
        TxtCh3oTestStart.BackColor = System.Drawing.SystemColors.Control
        TxtCh3oTestStart.Enabled = False
        TxtCh3oTestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3oTestStart.Location = New System.Drawing.Point(78, 126)
        TxtCh3oTestStart.MaximumSize = New System.Drawing.Size(80, 18)
        TxtCh3oTestStart.MinimumSize = New System.Drawing.Size(80, 18)
        TxtCh3oTestStart.Name = "TxtCh3oTestStart"
        TxtCh3oTestStart.Size = New System.Drawing.Size(80, 18)
        TxtCh3oTestStart.TabIndex = 7
        TxtCh3oTestStart.TabStop = False
        '
        'LblCh3oTestStart
        '
        LblCh3oTestStart.AutoSize = True
        LblCh3oTestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3oTestStart.Location = New System.Drawing.Point(6, 129)
        LblCh3oTestStart.Name = "LblCh3oTestStart"
        LblCh3oTestStart.Size = New System.Drawing.Size(56, 13)
        LblCh3oTestStart.TabIndex = 23
        LblCh3oTestStart.Text = "Start Time:"
        '
        'GrpCh2o
        '
        GrpCh2o.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GrpCh2o.Controls.Add(TxtCh2oTestTime)
        GrpCh2o.Controls.Add(LblCh2oLogFile)
        GrpCh2o.Controls.Add(TxtCh2oProdTemp)
        GrpCh2o.Controls.Add(TxtCh2oLogFile)
        GrpCh2o.Controls.Add(CheckCh2oTemp)
        GrpCh2o.Controls.Add(CheckCh2oHeat)
        GrpCh2o.Controls.Add(TxtCh2oStateMeasure)
        GrpCh2o.Controls.Add(ChartCh2o)
        GrpCh2o.Controls.Add(LblCh2oProduct)
        GrpCh2o.Controls.Add(TxtCh2oProduct)
        GrpCh2o.Controls.Add(LblCh2oProdTemp)
        GrpCh2o.Controls.Add(LblCh2oTestNr)
        GrpCh2o.Controls.Add(LblCh2oTestTime)
        GrpCh2o.Controls.Add(TxtCh2oTestNr)
        GrpCh2o.Controls.Add(GrpCh2oTempHeat)
        GrpCh2o.Controls.Add(TxtCh2oStateHeat)
        GrpCh2o.Controls.Add(TxtCh2oTestQuant)
        GrpCh2o.Controls.Add(LblCh2oChargeNr)
        GrpCh2o.Controls.Add(LblCh2oGelTime)
        GrpCh2o.Controls.Add(LblCh2oStateHeat)
        GrpCh2o.Controls.Add(LblCh2oTestQuant)
        GrpCh2o.Controls.Add(TxtCh2oChargeNr)
        GrpCh2o.Controls.Add(TxtCh2oGelTime)
        GrpCh2o.Controls.Add(LblCh2oStateMeasure)
        GrpCh2o.Controls.Add(TxtCh2oMixRatio)
        GrpCh2o.Controls.Add(LblCh2oTestDate)
        GrpCh2o.Controls.Add(LblCh2oMixRatio)
        GrpCh2o.Controls.Add(TxtCh2oTestDate)
        GrpCh2o.Controls.Add(TxtCh2oTestStart)
        GrpCh2o.Controls.Add(LblCh2oTestStart)
        GrpCh2o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GrpCh2o.Location = New System.Drawing.Point(8, 192)
        GrpCh2o.Name = "GrpCh2o"
        GrpCh2o.Size = New System.Drawing.Size(872, 187)
        GrpCh2o.TabIndex = 3
        GrpCh2o.TabStop = False
        GrpCh2o.Text = "Channel 2"
        '
        'TxtCh2oTestTime
        '
        TxtCh2oTestTime.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh2oTestTime.AutoSize = True
        TxtCh2oTestTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        TxtCh2oTestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh2oTestTime.Location = New System.Drawing.Point(389, 162)
        TxtCh2oTestTime.MaximumSize = New System.Drawing.Size(84, 21)
        TxtCh2oTestTime.MinimumSize = New System.Drawing.Size(84, 21)
        TxtCh2oTestTime.Name = "TxtCh2oTestTime"
        TxtCh2oTestTime.Size = New System.Drawing.Size(84, 21)
        TxtCh2oTestTime.TabIndex = 60
        TxtCh2oTestTime.TabStop = True
        TxtCh2oTestTime.UseVisualStyleBackColor = False
        '
        'LblCh2oLogFile
        '
        LblCh2oLogFile.AutoSize = True
        LblCh2oLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh2oLogFile.Location = New System.Drawing.Point(6, 167)
        LblCh2oLogFile.Name = "LblCh2oLogFile"
        LblCh2oLogFile.Size = New System.Drawing.Size(50, 13)
        LblCh2oLogFile.TabIndex = 56
        LblCh2oLogFile.Text = "Log. File:"
        '
        'TxtCh2oProdTemp
        '
        TxtCh2oProdTemp.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh2oProdTemp.AutoSize = True
        TxtCh2oProdTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        TxtCh2oProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh2oProdTemp.Location = New System.Drawing.Point(301, 162)
        TxtCh2oProdTemp.MaximumSize = New System.Drawing.Size(84, 21)
        TxtCh2oProdTemp.MinimumSize = New System.Drawing.Size(84, 21)
        TxtCh2oProdTemp.Name = "TxtCh2oProdTemp"
        TxtCh2oProdTemp.Size = New System.Drawing.Size(84, 21)
        TxtCh2oProdTemp.TabIndex = 59
        TxtCh2oProdTemp.TabStop = True
        TxtCh2oProdTemp.UseVisualStyleBackColor = False
        '
        'TxtCh2oLogFile
        '
        TxtCh2oLogFile.BackColor = System.Drawing.SystemColors.Control
        TxtCh2oLogFile.Enabled = False
        TxtCh2oLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh2oLogFile.Location = New System.Drawing.Point(78, 164)
        TxtCh2oLogFile.MaximumSize = New System.Drawing.Size(220, 18)
        TxtCh2oLogFile.MinimumSize = New System.Drawing.Size(220, 18)
        TxtCh2oLogFile.Name = "TxtCh2oLogFile"
        TxtCh2oLogFile.Size = New System.Drawing.Size(220, 18)
        TxtCh2oLogFile.TabIndex = 55
        '
        'CheckCh2oTemp
        '
        CheckCh2oTemp.AutoSize = True
        CheckCh2oTemp.Enabled = False
        CheckCh2oTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCh2oTemp.Location = New System.Drawing.Point(261, 11)
        CheckCh2oTemp.Name = "CheckCh2oTemp"
        CheckCh2oTemp.Size = New System.Drawing.Size(108, 17)
        CheckCh2oTemp.TabIndex = 15
        CheckCh2oTemp.Text = "With Probe Temp."
        CheckCh2oTemp.UseVisualStyleBackColor = True
        '
        'CheckCh2oHeat
        '
        CheckCh2oHeat.AutoSize = True
        CheckCh2oHeat.Enabled = False
        CheckCh2oHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckCh2oHeat.Location = New System.Drawing.Point(386, 11)
        CheckCh2oHeat.Name = "CheckCh2oHeat"
        CheckCh2oHeat.Size = New System.Drawing.Size(85, 17)
        CheckCh2oHeat.TabIndex = 16
        CheckCh2oHeat.Text = "With Heating"
        CheckCh2oHeat.UseVisualStyleBackColor = True
        '
        'TxtCh2oStateMeasure
        '
        TxtCh2oStateMeasure.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh2oStateMeasure.AutoSize = True
        TxtCh2oStateMeasure.BackColor = System.Drawing.SystemColors.Control
        TxtCh2oStateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh2oStateMeasure.Location = New System.Drawing.Point(164, 125)
        TxtCh2oStateMeasure.MaximumSize = New System.Drawing.Size(84, 21)
        TxtCh2oStateMeasure.MinimumSize = New System.Drawing.Size(84, 21)
        TxtCh2oStateMeasure.Name = "TxtCh2oStateMeasure"
        TxtCh2oStateMeasure.Size = New System.Drawing.Size(84, 21)
        TxtCh2oStateMeasure.TabIndex = 58
        TxtCh2oStateMeasure.TabStop = True
        TxtCh2oStateMeasure.UseVisualStyleBackColor = False
        '
        'ChartCh2o
        '
        ChartCh2o.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartCh2o.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartCh2o.BorderlineColor = System.Drawing.Color.DarkGray
        ChartCh2o.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.LabelStyle.Angle = 15
        ChartArea3.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea3.AxisX.MinorGrid.Enabled = True
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea3.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisX.MinorTickMark.Enabled = True
        ChartArea3.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea3.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea3.AxisX.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea3.AxisX.ScrollBar.Size = 15.0R
        ChartArea3.AxisX.Title = "Measuring Time [Min.]"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.IsLabelAutoFit = False
        ChartArea3.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisY.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea3.AxisY.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea3.AxisY.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea3.AxisY.ScrollBar.Size = 15.0R
        ChartArea3.AxisY.Title = "Temperature [°C]"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea3.CursorX.Interval = 0.0R
        ChartArea3.CursorX.IsUserEnabled = True
        ChartArea3.CursorX.IsUserSelectionEnabled = True
        ChartArea3.CursorX.LineColor = System.Drawing.Color.Firebrick
        ChartArea3.CursorX.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea3.CursorY.Interval = 0.0R
        ChartArea3.CursorY.LineColor = System.Drawing.Color.Firebrick
        ChartArea3.CursorY.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea3.InnerPlotPosition.Auto = False
        ChartArea3.InnerPlotPosition.Height = 86.0!
        ChartArea3.InnerPlotPosition.Width = 92.0!
        ChartArea3.InnerPlotPosition.X = 5.0!
        ChartArea3.InnerPlotPosition.Y = 2.0!
        ChartArea3.Name = "ChartArea1"
        ChartArea3.Position.Auto = False
        ChartArea3.Position.Height = 90.0!
        ChartArea3.Position.Width = 96.0!
        ChartArea3.Position.X = 4.0!
        ChartArea3.Position.Y = 3.0!
        ChartCh2o.ChartAreas.Add(ChartArea3)
    End Sub
End Class
