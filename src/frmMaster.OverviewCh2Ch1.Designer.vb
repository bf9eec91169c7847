Partial Class frmMaster
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'Legend1
        '
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Legend1.IsTextAutoFit = False
        Legend1.MaximumAutoSize = 40.0!
        Legend1.Name = "Legend1"
        Me.ChartCh2o.Legends.Add(Legend1)
        Me.ChartCh2o.Location = New System.Drawing.Point(479, 10)
        Me.ChartCh2o.Name = "ChartCh2o"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.Blue
        Series1.Legend = "Legend1"
        Series1.LegendText = "Measurement"
        Series1.Name = "Series1"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Red
        Series2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Series2.Legend = "Legend1"
        Series2.LegendText = "Gel Pt."
        Series2.Name = "Series2"
        Me.ChartCh2o.Series.Add(Series1)
        Me.ChartCh2o.Series.Add(Series2)
        Me.ChartCh2o.Size = New System.Drawing.Size(387, 172)
        Me.ChartCh2o.TabIndex = 24
        Me.ChartCh2o.TabStop = False
        Me.ChartCh2o.Text = "Chart2"
        '
        'LblCh2oProduct
        '
        Me.LblCh2oProduct.AutoSize = True
        Me.LblCh2oProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oProduct.Location = New System.Drawing.Point(6, 15)
        Me.LblCh2oProduct.Name = "LblCh2oProduct"
        Me.LblCh2oProduct.Size = New System.Drawing.Size(38, 13)
        Me.LblCh2oProduct.TabIndex = 1
        Me.LblCh2oProduct.Text = "Probe:"
        '
        'TxtCh2oProduct
        '
        Me.TxtCh2oProduct.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oProduct.Enabled = False
        Me.TxtCh2oProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oProduct.Location = New System.Drawing.Point(78, 12)
        Me.TxtCh2oProduct.MaximumSize = New System.Drawing.Size(170, 18)
        Me.TxtCh2oProduct.MinimumSize = New System.Drawing.Size(170, 18)
        Me.TxtCh2oProduct.Name = "TxtCh2oProduct"
        Me.TxtCh2oProduct.Size = New System.Drawing.Size(170, 18)
        Me.TxtCh2oProduct.TabIndex = 1
        '
        'LblCh2oProdTemp
        '
        Me.LblCh2oProdTemp.AutoSize = True
        Me.LblCh2oProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oProdTemp.Location = New System.Drawing.Point(300, 149)
        Me.LblCh2oProdTemp.Name = "LblCh2oProdTemp"
        Me.LblCh2oProdTemp.Size = New System.Drawing.Size(69, 13)
        Me.LblCh2oProdTemp.TabIndex = 44
        Me.LblCh2oProdTemp.Text = "Probe Temp.:"
        '
        'LblCh2oTestNr
        '
        Me.LblCh2oTestNr.AutoSize = True
        Me.LblCh2oTestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oTestNr.Location = New System.Drawing.Point(6, 51)
        Me.LblCh2oTestNr.Name = "LblCh2oTestNr"
        Me.LblCh2oTestNr.Size = New System.Drawing.Size(45, 13)
        Me.LblCh2oTestNr.TabIndex = 15
        Me.LblCh2oTestNr.Text = "Test Nr.:"
        '
        'LblCh2oTestTime
        '
        Me.LblCh2oTestTime.AutoSize = True
        Me.LblCh2oTestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oTestTime.Location = New System.Drawing.Point(386, 149)
        Me.LblCh2oTestTime.Name = "LblCh2oTestTime"
        Me.LblCh2oTestTime.Size = New System.Drawing.Size(83, 13)
        Me.LblCh2oTestTime.TabIndex = 42
        Me.LblCh2oTestTime.Text = "Measuring Time:"
        '
        'TxtCh2oTestNr
        '
        Me.TxtCh2oTestNr.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oTestNr.Enabled = False
        Me.TxtCh2oTestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oTestNr.Location = New System.Drawing.Point(78, 50)
        Me.TxtCh2oTestNr.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestNr.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestNr.Name = "TxtCh2oTestNr"
        Me.TxtCh2oTestNr.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestNr.TabIndex = 3
        '
        'GrpCh2oTempHeat
        '
        Me.GrpCh2oTempHeat.Controls.Add(Me.TxtCh2oAlarm)
        Me.GrpCh2oTempHeat.Controls.Add(Me.LblCh2oAlarm)
        Me.GrpCh2oTempHeat.Controls.Add(Me.TxtCh2otTmax)
        Me.GrpCh2oTempHeat.Controls.Add(Me.LblCh2otTmax)
        Me.GrpCh2oTempHeat.Controls.Add(Me.TxtCh2oTmax)
        Me.GrpCh2oTempHeat.Controls.Add(Me.LblCh2oTmax)
        Me.GrpCh2oTempHeat.Controls.Add(Me.TxtCh2oStartTemp)
        Me.GrpCh2oTempHeat.Controls.Add(Me.LblCh2oStartTemp)
        Me.GrpCh2oTempHeat.Controls.Add(Me.LblCh2oGetHeatSV1)
        Me.GrpCh2oTempHeat.Controls.Add(Me.TxtCh2oGetHeatSV1)
        Me.GrpCh2oTempHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpCh2oTempHeat.Location = New System.Drawing.Point(260, 28)
        Me.GrpCh2oTempHeat.Name = "GrpCh2oTempHeat"
        Me.GrpCh2oTempHeat.Size = New System.Drawing.Size(214, 116)
        Me.GrpCh2oTempHeat.TabIndex = 50
        Me.GrpCh2oTempHeat.TabStop = False
        Me.GrpCh2oTempHeat.Text = "Probe Temperature / Heating"
        '
        'TxtCh2oAlarm
        '
        Me.TxtCh2oAlarm.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh2oAlarm.AutoSize = True
        Me.TxtCh2oAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oAlarm.Location = New System.Drawing.Point(133, 52)
        Me.TxtCh2oAlarm.MaximumSize = New System.Drawing.Size(72, 21)
        Me.TxtCh2oAlarm.MinimumSize = New System.Drawing.Size(72, 21)
        Me.TxtCh2oAlarm.Name = "TxtCh2oAlarm"
        Me.TxtCh2oAlarm.Size = New System.Drawing.Size(72, 21)
        Me.TxtCh2oAlarm.TabIndex = 58
        Me.TxtCh2oAlarm.TabStop = True
        Me.TxtCh2oAlarm.UseVisualStyleBackColor = False
        '
        'LblCh2oAlarm
        '
        Me.LblCh2oAlarm.AutoSize = True
        Me.LblCh2oAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oAlarm.Location = New System.Drawing.Point(6, 55)
        Me.LblCh2oAlarm.Name = "LblCh2oAlarm"
        Me.LblCh2oAlarm.Size = New System.Drawing.Size(75, 13)
        Me.LblCh2oAlarm.TabIndex = 39
        Me.LblCh2oAlarm.Text = "Alarm Heating:"
        '
        'TxtCh2otTmax
        '
        Me.TxtCh2otTmax.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2otTmax.Enabled = False
        Me.TxtCh2otTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2otTmax.Location = New System.Drawing.Point(134, 93)
        Me.TxtCh2otTmax.MaximumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh2otTmax.MinimumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh2otTmax.Name = "TxtCh2otTmax"
        Me.TxtCh2otTmax.Size = New System.Drawing.Size(70, 18)
        Me.TxtCh2otTmax.TabIndex = 7
        Me.TxtCh2otTmax.TabStop = False
        '
        'LblCh2otTmax
        '
        Me.LblCh2otTmax.AutoSize = True
        Me.LblCh2otTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2otTmax.Location = New System.Drawing.Point(6, 95)
        Me.LblCh2otTmax.Name = "LblCh2otTmax"
        Me.LblCh2otTmax.Size = New System.Drawing.Size(49, 13)
        Me.LblCh2otTmax.TabIndex = 37
        Me.LblCh2otTmax.Text = "t (T max):"
        '
        'TxtCh2oTmax
        '
        Me.TxtCh2oTmax.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oTmax.Enabled = False
        Me.TxtCh2oTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oTmax.Location = New System.Drawing.Point(134, 74)
        Me.TxtCh2oTmax.MaximumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh2oTmax.MinimumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh2oTmax.Name = "TxtCh2oTmax"
        Me.TxtCh2oTmax.Size = New System.Drawing.Size(70, 18)
        Me.TxtCh2oTmax.TabIndex = 6
        Me.TxtCh2oTmax.TabStop = False
        '
        'LblCh2oTmax
        '
        Me.LblCh2oTmax.AutoSize = True
        Me.LblCh2oTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oTmax.Location = New System.Drawing.Point(6, 76)
        Me.LblCh2oTmax.Name = "LblCh2oTmax"
        Me.LblCh2oTmax.Size = New System.Drawing.Size(60, 13)
        Me.LblCh2oTmax.TabIndex = 33
        Me.LblCh2oTmax.Text = "T max in 'C:"
        '
        'TxtCh2oStartTemp
        '
        Me.TxtCh2oStartTemp.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oStartTemp.Enabled = False
        Me.TxtCh2oStartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oStartTemp.Location = New System.Drawing.Point(134, 34)
        Me.TxtCh2oStartTemp.MaximumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh2oStartTemp.MinimumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh2oStartTemp.Name = "TxtCh2oStartTemp"
        Me.TxtCh2oStartTemp.Size = New System.Drawing.Size(70, 18)
        Me.TxtCh2oStartTemp.TabIndex = 2
        Me.TxtCh2oStartTemp.TabStop = False
        '
        'LblCh2oStartTemp
        '
        Me.LblCh2oStartTemp.AutoSize = True
        Me.LblCh2oStartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oStartTemp.Location = New System.Drawing.Point(6, 36)
        Me.LblCh2oStartTemp.Name = "LblCh2oStartTemp"
        Me.LblCh2oStartTemp.Size = New System.Drawing.Size(81, 13)
        Me.LblCh2oStartTemp.TabIndex = 31
        Me.LblCh2oStartTemp.Text = "Start Temp. ['C]:"
        '
        'LblCh2oGetHeatSV1
        '
        Me.LblCh2oGetHeatSV1.AutoSize = True
        Me.LblCh2oGetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oGetHeatSV1.Location = New System.Drawing.Point(6, 16)
        Me.LblCh2oGetHeatSV1.Name = "LblCh2oGetHeatSV1"
        Me.LblCh2oGetHeatSV1.Size = New System.Drawing.Size(118, 13)
        Me.LblCh2oGetHeatSV1.TabIndex = 27
        Me.LblCh2oGetHeatSV1.Text = "Heating Temp. SV1 ['C]:"
        '
        'TxtCh2oGetHeatSV1
        '
        Me.TxtCh2oGetHeatSV1.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oGetHeatSV1.Enabled = False
        Me.TxtCh2oGetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oGetHeatSV1.Location = New System.Drawing.Point(134, 15)
        Me.TxtCh2oGetHeatSV1.MaximumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh2oGetHeatSV1.MinimumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh2oGetHeatSV1.Name = "TxtCh2oGetHeatSV1"
        Me.TxtCh2oGetHeatSV1.Size = New System.Drawing.Size(70, 18)
        Me.TxtCh2oGetHeatSV1.TabIndex = 1
        Me.TxtCh2oGetHeatSV1.TabStop = False
        '
        'TxtCh2oStateHeat
        '
        Me.TxtCh2oStateHeat.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh2oStateHeat.AutoSize = True
        Me.TxtCh2oStateHeat.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oStateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oStateHeat.Location = New System.Drawing.Point(164, 87)
        Me.TxtCh2oStateHeat.MaximumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh2oStateHeat.MinimumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh2oStateHeat.Name = "TxtCh2oStateHeat"
        Me.TxtCh2oStateHeat.Size = New System.Drawing.Size(84, 21)
        Me.TxtCh2oStateHeat.TabIndex = 57
        Me.TxtCh2oStateHeat.TabStop = True
        Me.TxtCh2oStateHeat.UseVisualStyleBackColor = False
        '
        'TxtCh2oTestQuant
        '
        Me.TxtCh2oTestQuant.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oTestQuant.Enabled = False
        Me.TxtCh2oTestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oTestQuant.Location = New System.Drawing.Point(78, 88)
        Me.TxtCh2oTestQuant.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestQuant.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestQuant.Name = "TxtCh2oTestQuant"
        Me.TxtCh2oTestQuant.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestQuant.TabIndex = 5
        '
        'LblCh2oChargeNr
        '
        Me.LblCh2oChargeNr.AutoSize = True
        Me.LblCh2oChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oChargeNr.Location = New System.Drawing.Point(6, 34)
        Me.LblCh2oChargeNr.Name = "LblCh2oChargeNr"
        Me.LblCh2oChargeNr.Size = New System.Drawing.Size(60, 13)
        Me.LblCh2oChargeNr.TabIndex = 17
        Me.LblCh2oChargeNr.Text = "Charge Nr.:"
        '
        'LblCh2oGelTime
        '
        Me.LblCh2oGelTime.AutoSize = True
        Me.LblCh2oGelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oGelTime.Location = New System.Drawing.Point(6, 148)
        Me.LblCh2oGelTime.Name = "LblCh2oGelTime"
        Me.LblCh2oGelTime.Size = New System.Drawing.Size(50, 13)
        Me.LblCh2oGelTime.TabIndex = 35
        Me.LblCh2oGelTime.Text = "Gel Time:"
        '
        'LblCh2oStateHeat
        '
        Me.LblCh2oStateHeat.AutoSize = True
        Me.LblCh2oStateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oStateHeat.Location = New System.Drawing.Point(161, 73)
        Me.LblCh2oStateHeat.Name = "LblCh2oStateHeat"
        Me.LblCh2oStateHeat.Size = New System.Drawing.Size(74, 13)
        Me.LblCh2oStateHeat.TabIndex = 54
        Me.LblCh2oStateHeat.Text = "Heating State:"
        '
        'LblCh2oTestQuant
        '
        Me.LblCh2oTestQuant.AutoSize = True
        Me.LblCh2oTestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oTestQuant.Location = New System.Drawing.Point(6, 91)
        Me.LblCh2oTestQuant.Name = "LblCh2oTestQuant"
        Me.LblCh2oTestQuant.Size = New System.Drawing.Size(71, 13)
        Me.LblCh2oTestQuant.TabIndex = 29
        Me.LblCh2oTestQuant.Text = "Test Quantity:"
        '
        'TxtCh2oChargeNr
        '
        Me.TxtCh2oChargeNr.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oChargeNr.Enabled = False
        Me.TxtCh2oChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oChargeNr.Location = New System.Drawing.Point(78, 31)
        Me.TxtCh2oChargeNr.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oChargeNr.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oChargeNr.Name = "TxtCh2oChargeNr"
        Me.TxtCh2oChargeNr.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh2oChargeNr.TabIndex = 2
        '
        'TxtCh2oGelTime
        '
        Me.TxtCh2oGelTime.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oGelTime.Enabled = False
        Me.TxtCh2oGelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oGelTime.Location = New System.Drawing.Point(78, 145)
        Me.TxtCh2oGelTime.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oGelTime.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oGelTime.Name = "TxtCh2oGelTime"
        Me.TxtCh2oGelTime.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh2oGelTime.TabIndex = 8
        Me.TxtCh2oGelTime.TabStop = False
        '
        'LblCh2oStateMeasure
        '
        Me.LblCh2oStateMeasure.AutoSize = True
        Me.LblCh2oStateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oStateMeasure.Location = New System.Drawing.Point(161, 111)
        Me.LblCh2oStateMeasure.Name = "LblCh2oStateMeasure"
        Me.LblCh2oStateMeasure.Size = New System.Drawing.Size(87, 13)
        Me.LblCh2oStateMeasure.TabIndex = 53
        Me.LblCh2oStateMeasure.Text = "Measuring State:"
        '
        'TxtCh2oMixRatio
        '
        Me.TxtCh2oMixRatio.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oMixRatio.Enabled = False
        Me.TxtCh2oMixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oMixRatio.Location = New System.Drawing.Point(78, 69)
        Me.TxtCh2oMixRatio.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oMixRatio.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oMixRatio.Name = "TxtCh2oMixRatio"
        Me.TxtCh2oMixRatio.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh2oMixRatio.TabIndex = 4
        '
        'LblCh2oTestDate
        '
        Me.LblCh2oTestDate.AutoSize = True
        Me.LblCh2oTestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oTestDate.Location = New System.Drawing.Point(6, 110)
        Me.LblCh2oTestDate.Name = "LblCh2oTestDate"
        Me.LblCh2oTestDate.Size = New System.Drawing.Size(55, 13)
        Me.LblCh2oTestDate.TabIndex = 19
        Me.LblCh2oTestDate.Text = "Test Date:"
        '
        'LblCh2oMixRatio
        '
        Me.LblCh2oMixRatio.AutoSize = True
        Me.LblCh2oMixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oMixRatio.Location = New System.Drawing.Point(6, 72)
        Me.LblCh2oMixRatio.Name = "LblCh2oMixRatio"
        Me.LblCh2oMixRatio.Size = New System.Drawing.Size(67, 13)
        Me.LblCh2oMixRatio.TabIndex = 25
        Me.LblCh2oMixRatio.Text = "Mixing Ratio:"
        '
        'TxtCh2oTestDate
        '
        Me.TxtCh2oTestDate.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oTestDate.Enabled = False
        Me.TxtCh2oTestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oTestDate.Location = New System.Drawing.Point(78, 107)
        Me.TxtCh2oTestDate.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestDate.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestDate.Name = "TxtCh2oTestDate"
        Me.TxtCh2oTestDate.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestDate.TabIndex = 6
        Me.TxtCh2oTestDate.TabStop = False
        '
        'TxtCh2oTestStart
        '
        Me.TxtCh2oTestStart.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2oTestStart.Enabled = False
        Me.TxtCh2oTestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2oTestStart.Location = New System.Drawing.Point(78, 126)
        Me.TxtCh2oTestStart.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestStart.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestStart.Name = "TxtCh2oTestStart"
        Me.TxtCh2oTestStart.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh2oTestStart.TabIndex = 7
        Me.TxtCh2oTestStart.TabStop = False
        '
        'LblCh2oTestStart
        '
        Me.LblCh2oTestStart.AutoSize = True
        Me.LblCh2oTestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh2oTestStart.Location = New System.Drawing.Point(6, 129)
        Me.LblCh2oTestStart.Name = "LblCh2oTestStart"
        Me.LblCh2oTestStart.Size = New System.Drawing.Size(56, 13)
        Me.LblCh2oTestStart.TabIndex = 23
        Me.LblCh2oTestStart.Text = "Start Time:"
        '
        'GrpCh1o
        '
        Me.GrpCh1o.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oTestTime)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oLogFile)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oProdTemp)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oLogFile)
        Me.GrpCh1o.Controls.Add(Me.CheckCh1oTemp)
        Me.GrpCh1o.Controls.Add(Me.CheckCh1oHeat)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oStateMeasure)
        Me.GrpCh1o.Controls.Add(Me.ChartCh1o)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oProduct)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oProduct)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oProdTemp)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oTestNr)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oTestTime)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oTestNr)
        Me.GrpCh1o.Controls.Add(Me.GrpCh1oTempHeat)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oStateHeat)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oTestQuant)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oChargeNr)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oGelTime)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oStateHeat)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oTestQuant)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oChargeNr)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oGelTime)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oStateMeasure)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oMixRatio)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oTestDate)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oMixRatio)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oTestDate)
        Me.GrpCh1o.Controls.Add(Me.TxtCh1oTestStart)
        Me.GrpCh1o.Controls.Add(Me.LblCh1oTestStart)
        Me.GrpCh1o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpCh1o.Location = New System.Drawing.Point(8, 2)
        Me.GrpCh1o.Name = "GrpCh1o"
        Me.GrpCh1o.Size = New System.Drawing.Size(872, 187)
        Me.GrpCh1o.TabIndex = 2
        Me.GrpCh1o.TabStop = False
        Me.GrpCh1o.Text = "Channel 1"
        '
        'TxtCh1oTestTime
        '
        Me.TxtCh1oTestTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1oTestTime.AutoSize = True
        Me.TxtCh1oTestTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtCh1oTestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oTestTime.Location = New System.Drawing.Point(389, 162)
        Me.TxtCh1oTestTime.MaximumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh1oTestTime.MinimumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh1oTestTime.Name = "TxtCh1oTestTime"
        Me.TxtCh1oTestTime.Size = New System.Drawing.Size(84, 21)
        Me.TxtCh1oTestTime.TabIndex = 60
        Me.TxtCh1oTestTime.TabStop = True
        Me.TxtCh1oTestTime.UseVisualStyleBackColor = False
        '
        'LblCh1oLogFile
        '
        Me.LblCh1oLogFile.AutoSize = True
        Me.LblCh1oLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oLogFile.Location = New System.Drawing.Point(6, 167)
        Me.LblCh1oLogFile.Name = "LblCh1oLogFile"
        Me.LblCh1oLogFile.Size = New System.Drawing.Size(50, 13)
        Me.LblCh1oLogFile.TabIndex = 56
        Me.LblCh1oLogFile.Text = "Log. File:"
        '
        'TxtCh1oProdTemp
        '
        Me.TxtCh1oProdTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1oProdTemp.AutoSize = True
        Me.TxtCh1oProdTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtCh1oProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oProdTemp.Location = New System.Drawing.Point(301, 162)
        Me.TxtCh1oProdTemp.MaximumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh1oProdTemp.MinimumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh1oProdTemp.Name = "TxtCh1oProdTemp"
        Me.TxtCh1oProdTemp.Size = New System.Drawing.Size(84, 21)
        Me.TxtCh1oProdTemp.TabIndex = 59
        Me.TxtCh1oProdTemp.TabStop = True
        Me.TxtCh1oProdTemp.UseVisualStyleBackColor = False
        '
        'TxtCh1oLogFile
        '
        Me.TxtCh1oLogFile.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oLogFile.Enabled = False
        Me.TxtCh1oLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oLogFile.Location = New System.Drawing.Point(78, 164)
        Me.TxtCh1oLogFile.MaximumSize = New System.Drawing.Size(220, 18)
        Me.TxtCh1oLogFile.MinimumSize = New System.Drawing.Size(220, 18)
        Me.TxtCh1oLogFile.Name = "TxtCh1oLogFile"
        Me.TxtCh1oLogFile.Size = New System.Drawing.Size(220, 18)
        Me.TxtCh1oLogFile.TabIndex = 55
        '
        'CheckCh1oTemp
        '
        Me.CheckCh1oTemp.AutoSize = True
        Me.CheckCh1oTemp.Enabled = False
        Me.CheckCh1oTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCh1oTemp.Location = New System.Drawing.Point(261, 11)
        Me.CheckCh1oTemp.Name = "CheckCh1oTemp"
        Me.CheckCh1oTemp.Size = New System.Drawing.Size(108, 17)
        Me.CheckCh1oTemp.TabIndex = 15
        Me.CheckCh1oTemp.Text = "With Probe Temp."
        Me.CheckCh1oTemp.UseVisualStyleBackColor = True
        '
        'CheckCh1oHeat
        '
        Me.CheckCh1oHeat.AutoSize = True
        Me.CheckCh1oHeat.Enabled = False
        Me.CheckCh1oHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCh1oHeat.Location = New System.Drawing.Point(386, 11)
        Me.CheckCh1oHeat.Name = "CheckCh1oHeat"
        Me.CheckCh1oHeat.Size = New System.Drawing.Size(85, 17)
        Me.CheckCh1oHeat.TabIndex = 16
        Me.CheckCh1oHeat.Text = "With Heating"
        Me.CheckCh1oHeat.UseVisualStyleBackColor = True
        '
        'TxtCh1oStateMeasure
        '
        Me.TxtCh1oStateMeasure.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1oStateMeasure.AutoSize = True
        Me.TxtCh1oStateMeasure.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oStateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oStateMeasure.Location = New System.Drawing.Point(164, 125)
        Me.TxtCh1oStateMeasure.MaximumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh1oStateMeasure.MinimumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh1oStateMeasure.Name = "TxtCh1oStateMeasure"
        Me.TxtCh1oStateMeasure.Size = New System.Drawing.Size(84, 21)
        Me.TxtCh1oStateMeasure.TabIndex = 58
        Me.TxtCh1oStateMeasure.TabStop = True
        Me.TxtCh1oStateMeasure.UseVisualStyleBackColor = False
        '
        'ChartCh1o
        '
        Me.ChartCh1o.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartCh1o.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChartCh1o.BorderlineColor = System.Drawing.Color.DarkGray
        Me.ChartCh1o.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.LabelStyle.Angle = 15
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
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
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.IsLabelAutoFit = False
        ChartArea4.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea4.AxisY.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea4.AxisY.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea4.AxisY.ScrollBar.Size = 15.0R
        ChartArea4.AxisY.Title = "Temperature [°C]"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea4.CursorX.Interval = 0R
        ChartArea4.CursorX.IsUserEnabled = True
        ChartArea4.CursorX.IsUserSelectionEnabled = True
        ChartArea4.CursorX.LineColor = System.Drawing.Color.Firebrick
        ChartArea4.CursorX.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea4.CursorY.Interval = 0R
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
        Me.ChartCh1o.ChartAreas.Add(ChartArea4)
        Legend3.BackColor = System.Drawing.Color.Transparent
        Legend3.DockedToChartArea = "ChartArea1"
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Legend3.IsTextAutoFit = False
        Legend3.MaximumAutoSize = 40.0!
        Legend3.Name = "Legend1"
        Me.ChartCh1o.Legends.Add(Legend3)
        Me.ChartCh1o.Location = New System.Drawing.Point(479, 10)
        Me.ChartCh1o.Name = "ChartCh1o"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.Color = System.Drawing.Color.Blue
        Series4.Legend = "Legend1"
        Series4.LegendText = "Measurement"
        Series4.Name = "Series1"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Red
        Series5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Series5.Legend = "Legend1"
        Series5.LegendText = "Gel Pt."
        Series5.Name = "Series2"
        Me.ChartCh1o.Series.Add(Series4)
        Me.ChartCh1o.Series.Add(Series5)
        Me.ChartCh1o.Size = New System.Drawing.Size(387, 172)
        Me.ChartCh1o.TabIndex = 24
        Me.ChartCh1o.TabStop = False
        Me.ChartCh1o.Text = "Chart1"
        '
        'LblCh1oProduct
        '
        Me.LblCh1oProduct.AutoSize = True
        Me.LblCh1oProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oProduct.Location = New System.Drawing.Point(6, 15)
        Me.LblCh1oProduct.Name = "LblCh1oProduct"
        Me.LblCh1oProduct.Size = New System.Drawing.Size(38, 13)
        Me.LblCh1oProduct.TabIndex = 1
        Me.LblCh1oProduct.Text = "Probe:"
        '
        'TxtCh1oProduct
        '
        Me.TxtCh1oProduct.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oProduct.Enabled = False
        Me.TxtCh1oProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oProduct.Location = New System.Drawing.Point(78, 12)
        Me.TxtCh1oProduct.MaximumSize = New System.Drawing.Size(170, 18)
        Me.TxtCh1oProduct.MinimumSize = New System.Drawing.Size(170, 18)
        Me.TxtCh1oProduct.Name = "TxtCh1oProduct"
        Me.TxtCh1oProduct.Size = New System.Drawing.Size(170, 18)
        Me.TxtCh1oProduct.TabIndex = 1
        '
        'LblCh1oProdTemp
        '
        Me.LblCh1oProdTemp.AutoSize = True
        Me.LblCh1oProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oProdTemp.Location = New System.Drawing.Point(300, 149)
        Me.LblCh1oProdTemp.Name = "LblCh1oProdTemp"
        Me.LblCh1oProdTemp.Size = New System.Drawing.Size(69, 13)
        Me.LblCh1oProdTemp.TabIndex = 44
        Me.LblCh1oProdTemp.Text = "Probe Temp.:"
        '
        'LblCh1oTestNr
        '
        Me.LblCh1oTestNr.AutoSize = True
        Me.LblCh1oTestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oTestNr.Location = New System.Drawing.Point(6, 51)
        Me.LblCh1oTestNr.Name = "LblCh1oTestNr"
        Me.LblCh1oTestNr.Size = New System.Drawing.Size(45, 13)
        Me.LblCh1oTestNr.TabIndex = 15
        Me.LblCh1oTestNr.Text = "Test Nr.:"
        '
        'LblCh1oTestTime
        '
        Me.LblCh1oTestTime.AutoSize = True
        Me.LblCh1oTestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oTestTime.Location = New System.Drawing.Point(386, 149)
        Me.LblCh1oTestTime.Name = "LblCh1oTestTime"
        Me.LblCh1oTestTime.Size = New System.Drawing.Size(83, 13)
        Me.LblCh1oTestTime.TabIndex = 42
        Me.LblCh1oTestTime.Text = "Measuring Time:"
        '
        'TxtCh1oTestNr
        '
        Me.TxtCh1oTestNr.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oTestNr.Enabled = False
        Me.TxtCh1oTestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oTestNr.Location = New System.Drawing.Point(78, 50)
        Me.TxtCh1oTestNr.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestNr.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestNr.Name = "TxtCh1oTestNr"
        Me.TxtCh1oTestNr.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestNr.TabIndex = 3
        '
        'GrpCh1oTempHeat
        '
        Me.GrpCh1oTempHeat.Controls.Add(Me.TxtCh1oAlarm)
        Me.GrpCh1oTempHeat.Controls.Add(Me.LblCh1oAlarm)
        Me.GrpCh1oTempHeat.Controls.Add(Me.TxtCh1otTmax)
        Me.GrpCh1oTempHeat.Controls.Add(Me.LblCh1otTmax)
        Me.GrpCh1oTempHeat.Controls.Add(Me.TxtCh1oTmax)
        Me.GrpCh1oTempHeat.Controls.Add(Me.LblCh1oTmax)
        Me.GrpCh1oTempHeat.Controls.Add(Me.TxtCh1oStartTemp)
        Me.GrpCh1oTempHeat.Controls.Add(Me.LblCh1oStartTemp)
        Me.GrpCh1oTempHeat.Controls.Add(Me.LblCh1oGetHeatSV1)
        Me.GrpCh1oTempHeat.Controls.Add(Me.TxtCh1oGetHeatSV1)
        Me.GrpCh1oTempHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpCh1oTempHeat.Location = New System.Drawing.Point(260, 28)
        Me.GrpCh1oTempHeat.Name = "GrpCh1oTempHeat"
        Me.GrpCh1oTempHeat.Size = New System.Drawing.Size(214, 116)
        Me.GrpCh1oTempHeat.TabIndex = 50
        Me.GrpCh1oTempHeat.TabStop = False
        Me.GrpCh1oTempHeat.Text = "Probe Temperature / Heating"
        '
        'TxtCh1oAlarm
        '
        Me.TxtCh1oAlarm.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1oAlarm.AutoSize = True
        Me.TxtCh1oAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oAlarm.Location = New System.Drawing.Point(133, 52)
        Me.TxtCh1oAlarm.MaximumSize = New System.Drawing.Size(72, 21)
        Me.TxtCh1oAlarm.MinimumSize = New System.Drawing.Size(72, 21)
        Me.TxtCh1oAlarm.Name = "TxtCh1oAlarm"
        Me.TxtCh1oAlarm.Size = New System.Drawing.Size(72, 21)
        Me.TxtCh1oAlarm.TabIndex = 58
        Me.TxtCh1oAlarm.TabStop = True
        Me.TxtCh1oAlarm.UseVisualStyleBackColor = False
        '
        'LblCh1oAlarm
        '
        Me.LblCh1oAlarm.AutoSize = True
        Me.LblCh1oAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oAlarm.Location = New System.Drawing.Point(6, 55)
        Me.LblCh1oAlarm.Name = "LblCh1oAlarm"
        Me.LblCh1oAlarm.Size = New System.Drawing.Size(75, 13)
        Me.LblCh1oAlarm.TabIndex = 39
        Me.LblCh1oAlarm.Text = "Alarm Heating:"
        '
        'TxtCh1otTmax
        '
        Me.TxtCh1otTmax.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1otTmax.Enabled = False
        Me.TxtCh1otTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1otTmax.Location = New System.Drawing.Point(134, 93)
        Me.TxtCh1otTmax.MaximumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh1otTmax.MinimumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh1otTmax.Name = "TxtCh1otTmax"
        Me.TxtCh1otTmax.Size = New System.Drawing.Size(70, 18)
        Me.TxtCh1otTmax.TabIndex = 7
        Me.TxtCh1otTmax.TabStop = False
        '
        'LblCh1otTmax
        '
        Me.LblCh1otTmax.AutoSize = True
        Me.LblCh1otTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1otTmax.Location = New System.Drawing.Point(6, 95)
        Me.LblCh1otTmax.Name = "LblCh1otTmax"
        Me.LblCh1otTmax.Size = New System.Drawing.Size(49, 13)
        Me.LblCh1otTmax.TabIndex = 37
        Me.LblCh1otTmax.Text = "t (T max):"
        '
        'TxtCh1oTmax
        '
        Me.TxtCh1oTmax.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oTmax.Enabled = False
        Me.TxtCh1oTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oTmax.Location = New System.Drawing.Point(134, 74)
        Me.TxtCh1oTmax.MaximumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh1oTmax.MinimumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh1oTmax.Name = "TxtCh1oTmax"
        Me.TxtCh1oTmax.Size = New System.Drawing.Size(70, 18)
        Me.TxtCh1oTmax.TabIndex = 6
        Me.TxtCh1oTmax.TabStop = False
        '
        'LblCh1oTmax
        '
        Me.LblCh1oTmax.AutoSize = True
        Me.LblCh1oTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oTmax.Location = New System.Drawing.Point(6, 76)
        Me.LblCh1oTmax.Name = "LblCh1oTmax"
        Me.LblCh1oTmax.Size = New System.Drawing.Size(60, 13)
        Me.LblCh1oTmax.TabIndex = 33
        Me.LblCh1oTmax.Text = "T max in 'C:"
        '
        'TxtCh1oStartTemp
        '
        Me.TxtCh1oStartTemp.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oStartTemp.Enabled = False
        Me.TxtCh1oStartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oStartTemp.Location = New System.Drawing.Point(134, 34)
        Me.TxtCh1oStartTemp.MaximumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh1oStartTemp.MinimumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh1oStartTemp.Name = "TxtCh1oStartTemp"
        Me.TxtCh1oStartTemp.Size = New System.Drawing.Size(70, 18)
        Me.TxtCh1oStartTemp.TabIndex = 2
        Me.TxtCh1oStartTemp.TabStop = False
        '
        'LblCh1oStartTemp
        '
        Me.LblCh1oStartTemp.AutoSize = True
        Me.LblCh1oStartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oStartTemp.Location = New System.Drawing.Point(6, 36)
        Me.LblCh1oStartTemp.Name = "LblCh1oStartTemp"
        Me.LblCh1oStartTemp.Size = New System.Drawing.Size(81, 13)
        Me.LblCh1oStartTemp.TabIndex = 31
        Me.LblCh1oStartTemp.Text = "Start Temp. ['C]:"
        '
        'LblCh1oGetHeatSV1
        '
        Me.LblCh1oGetHeatSV1.AutoSize = True
        Me.LblCh1oGetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oGetHeatSV1.Location = New System.Drawing.Point(6, 16)
        Me.LblCh1oGetHeatSV1.Name = "LblCh1oGetHeatSV1"
        Me.LblCh1oGetHeatSV1.Size = New System.Drawing.Size(118, 13)
        Me.LblCh1oGetHeatSV1.TabIndex = 27
        Me.LblCh1oGetHeatSV1.Text = "Heating Temp. SV1 ['C]:"
        '
        'TxtCh1oGetHeatSV1
        '
        Me.TxtCh1oGetHeatSV1.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oGetHeatSV1.Enabled = False
        Me.TxtCh1oGetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oGetHeatSV1.Location = New System.Drawing.Point(134, 15)
        Me.TxtCh1oGetHeatSV1.MaximumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh1oGetHeatSV1.MinimumSize = New System.Drawing.Size(70, 18)
        Me.TxtCh1oGetHeatSV1.Name = "TxtCh1oGetHeatSV1"
        Me.TxtCh1oGetHeatSV1.Size = New System.Drawing.Size(70, 18)
        Me.TxtCh1oGetHeatSV1.TabIndex = 1
        Me.TxtCh1oGetHeatSV1.TabStop = False
        '
        'TxtCh1oStateHeat
        '
        Me.TxtCh1oStateHeat.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1oStateHeat.AutoSize = True
        Me.TxtCh1oStateHeat.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oStateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oStateHeat.Location = New System.Drawing.Point(164, 87)
        Me.TxtCh1oStateHeat.MaximumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh1oStateHeat.MinimumSize = New System.Drawing.Size(84, 21)
        Me.TxtCh1oStateHeat.Name = "TxtCh1oStateHeat"
        Me.TxtCh1oStateHeat.Size = New System.Drawing.Size(84, 21)
        Me.TxtCh1oStateHeat.TabIndex = 57
        Me.TxtCh1oStateHeat.TabStop = True
        Me.TxtCh1oStateHeat.UseVisualStyleBackColor = False
        '
        'TxtCh1oTestQuant
        '
        Me.TxtCh1oTestQuant.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oTestQuant.Enabled = False
        Me.TxtCh1oTestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oTestQuant.Location = New System.Drawing.Point(78, 88)
    End Sub
End Class
