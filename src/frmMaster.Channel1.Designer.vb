Partial Class frmMaster
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TxtCh1oTestQuant.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestQuant.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestQuant.Name = "TxtCh1oTestQuant"
        Me.TxtCh1oTestQuant.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestQuant.TabIndex = 5
        '
        'LblCh1oChargeNr
        '
        Me.LblCh1oChargeNr.AutoSize = True
        Me.LblCh1oChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oChargeNr.Location = New System.Drawing.Point(6, 34)
        Me.LblCh1oChargeNr.Name = "LblCh1oChargeNr"
        Me.LblCh1oChargeNr.Size = New System.Drawing.Size(60, 13)
        Me.LblCh1oChargeNr.TabIndex = 17
        Me.LblCh1oChargeNr.Text = "Charge Nr.:"
        '
        'LblCh1oGelTime
        '
        Me.LblCh1oGelTime.AutoSize = True
        Me.LblCh1oGelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oGelTime.Location = New System.Drawing.Point(6, 148)
        Me.LblCh1oGelTime.Name = "LblCh1oGelTime"
        Me.LblCh1oGelTime.Size = New System.Drawing.Size(50, 13)
        Me.LblCh1oGelTime.TabIndex = 35
        Me.LblCh1oGelTime.Text = "Gel Time:"
        '
        'LblCh1oStateHeat
        '
        Me.LblCh1oStateHeat.AutoSize = True
        Me.LblCh1oStateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oStateHeat.Location = New System.Drawing.Point(161, 73)
        Me.LblCh1oStateHeat.Name = "LblCh1oStateHeat"
        Me.LblCh1oStateHeat.Size = New System.Drawing.Size(74, 13)
        Me.LblCh1oStateHeat.TabIndex = 54
        Me.LblCh1oStateHeat.Text = "Heating State:"
        '
        'LblCh1oTestQuant
        '
        Me.LblCh1oTestQuant.AutoSize = True
        Me.LblCh1oTestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oTestQuant.Location = New System.Drawing.Point(6, 91)
        Me.LblCh1oTestQuant.Name = "LblCh1oTestQuant"
        Me.LblCh1oTestQuant.Size = New System.Drawing.Size(71, 13)
        Me.LblCh1oTestQuant.TabIndex = 29
        Me.LblCh1oTestQuant.Text = "Test Quantity:"
        '
        'TxtCh1oChargeNr
        '
        Me.TxtCh1oChargeNr.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oChargeNr.Enabled = False
        Me.TxtCh1oChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oChargeNr.Location = New System.Drawing.Point(78, 31)
        Me.TxtCh1oChargeNr.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oChargeNr.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oChargeNr.Name = "TxtCh1oChargeNr"
        Me.TxtCh1oChargeNr.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh1oChargeNr.TabIndex = 2
        '
        'TxtCh1oGelTime
        '
        Me.TxtCh1oGelTime.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oGelTime.Enabled = False
        Me.TxtCh1oGelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oGelTime.Location = New System.Drawing.Point(78, 145)
        Me.TxtCh1oGelTime.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oGelTime.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oGelTime.Name = "TxtCh1oGelTime"
        Me.TxtCh1oGelTime.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh1oGelTime.TabIndex = 8
        Me.TxtCh1oGelTime.TabStop = False
        '
        'LblCh1oStateMeasure
        '
        Me.LblCh1oStateMeasure.AutoSize = True
        Me.LblCh1oStateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oStateMeasure.Location = New System.Drawing.Point(161, 111)
        Me.LblCh1oStateMeasure.Name = "LblCh1oStateMeasure"
        Me.LblCh1oStateMeasure.Size = New System.Drawing.Size(87, 13)
        Me.LblCh1oStateMeasure.TabIndex = 53
        Me.LblCh1oStateMeasure.Text = "Measuring State:"
        '
        'TxtCh1oMixRatio
        '
        Me.TxtCh1oMixRatio.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oMixRatio.Enabled = False
        Me.TxtCh1oMixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oMixRatio.Location = New System.Drawing.Point(78, 69)
        Me.TxtCh1oMixRatio.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oMixRatio.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oMixRatio.Name = "TxtCh1oMixRatio"
        Me.TxtCh1oMixRatio.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh1oMixRatio.TabIndex = 4
        '
        'LblCh1oTestDate
        '
        Me.LblCh1oTestDate.AutoSize = True
        Me.LblCh1oTestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oTestDate.Location = New System.Drawing.Point(6, 110)
        Me.LblCh1oTestDate.Name = "LblCh1oTestDate"
        Me.LblCh1oTestDate.Size = New System.Drawing.Size(55, 13)
        Me.LblCh1oTestDate.TabIndex = 19
        Me.LblCh1oTestDate.Text = "Test Date:"
        '
        'LblCh1oMixRatio
        '
        Me.LblCh1oMixRatio.AutoSize = True
        Me.LblCh1oMixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oMixRatio.Location = New System.Drawing.Point(6, 72)
        Me.LblCh1oMixRatio.Name = "LblCh1oMixRatio"
        Me.LblCh1oMixRatio.Size = New System.Drawing.Size(67, 13)
        Me.LblCh1oMixRatio.TabIndex = 25
        Me.LblCh1oMixRatio.Text = "Mixing Ratio:"
        '
        'TxtCh1oTestDate
        '
        Me.TxtCh1oTestDate.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oTestDate.Enabled = False
        Me.TxtCh1oTestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oTestDate.Location = New System.Drawing.Point(78, 107)
        Me.TxtCh1oTestDate.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestDate.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestDate.Name = "TxtCh1oTestDate"
        Me.TxtCh1oTestDate.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestDate.TabIndex = 6
        Me.TxtCh1oTestDate.TabStop = False
        '
        'TxtCh1oTestStart
        '
        Me.TxtCh1oTestStart.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1oTestStart.Enabled = False
        Me.TxtCh1oTestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1oTestStart.Location = New System.Drawing.Point(78, 126)
        Me.TxtCh1oTestStart.MaximumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestStart.MinimumSize = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestStart.Name = "TxtCh1oTestStart"
        Me.TxtCh1oTestStart.Size = New System.Drawing.Size(80, 18)
        Me.TxtCh1oTestStart.TabIndex = 7
        Me.TxtCh1oTestStart.TabStop = False
        '
        'LblCh1oTestStart
        '
        Me.LblCh1oTestStart.AutoSize = True
        Me.LblCh1oTestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1oTestStart.Location = New System.Drawing.Point(6, 129)
        Me.LblCh1oTestStart.Name = "LblCh1oTestStart"
        Me.LblCh1oTestStart.Size = New System.Drawing.Size(56, 13)
        Me.LblCh1oTestStart.TabIndex = 23
        Me.LblCh1oTestStart.Text = "Start Time:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.GrpCh1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(892, 572)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Channel 1"
        '
        'GrpCh1
        '
        Me.GrpCh1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpCh1.Controls.Add(Me.BtnCh1StopTest)
        Me.GrpCh1.Controls.Add(Me.TxtCh1TestTime)
        Me.GrpCh1.Controls.Add(Me.TxtCh1ProdTemp)
        Me.GrpCh1.Controls.Add(Me.TxtCh1StateMeasure)
        Me.GrpCh1.Controls.Add(Me.TxtCh1StateHeat)
        Me.GrpCh1.Controls.Add(Me.LblCh1LogFile)
        Me.GrpCh1.Controls.Add(Me.TxtCh1LogFile)
        Me.GrpCh1.Controls.Add(Me.LblCh1StateHeat)
        Me.GrpCh1.Controls.Add(Me.LblCh1StateMeasure)
        Me.GrpCh1.Controls.Add(Me.CheckCh1Temp)
        Me.GrpCh1.Controls.Add(Me.CheckCh1Heat)
        Me.GrpCh1.Controls.Add(Me.ChartCh1)
        Me.GrpCh1.Controls.Add(Me.LblCh1ProdTemp)
        Me.GrpCh1.Controls.Add(Me.LblCh1TestTime)
        Me.GrpCh1.Controls.Add(Me.TxtCh1GelTime)
        Me.GrpCh1.Controls.Add(Me.LblCh1GelTime)
        Me.GrpCh1.Controls.Add(Me.TxtCh1TestQuant)
        Me.GrpCh1.Controls.Add(Me.LblCh1TestQuant)
        Me.GrpCh1.Controls.Add(Me.TxtCh1MixRatio)
        Me.GrpCh1.Controls.Add(Me.LblCh1MixRatio)
        Me.GrpCh1.Controls.Add(Me.TxtCh1TestStart)
        Me.GrpCh1.Controls.Add(Me.LblCh1TestStart)
        Me.GrpCh1.Controls.Add(Me.TxtCh1TestDate)
        Me.GrpCh1.Controls.Add(Me.LblCh1TestDate)
        Me.GrpCh1.Controls.Add(Me.TxtCh1ChargeNr)
        Me.GrpCh1.Controls.Add(Me.LblCh1ChargeNr)
        Me.GrpCh1.Controls.Add(Me.TxtCh1TestNr)
        Me.GrpCh1.Controls.Add(Me.LblCh1TestNr)
        Me.GrpCh1.Controls.Add(Me.TxtCh1Product)
        Me.GrpCh1.Controls.Add(Me.LblCh1Product)
        Me.GrpCh1.Controls.Add(Me.GrpCh1TempHeat)
        Me.GrpCh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpCh1.Location = New System.Drawing.Point(8, 6)
        Me.GrpCh1.Name = "GrpCh1"
        Me.GrpCh1.Size = New System.Drawing.Size(872, 550)
        Me.GrpCh1.TabIndex = 1
        Me.GrpCh1.TabStop = False
        Me.GrpCh1.Text = "Channel 1"
        '
        'BtnCh1StopTest
        '
        Me.BtnCh1StopTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCh1StopTest.ForeColor = System.Drawing.Color.Firebrick
        Me.BtnCh1StopTest.Location = New System.Drawing.Point(6, 142)
        Me.BtnCh1StopTest.Name = "BtnCh1StopTest"
        Me.BtnCh1StopTest.Size = New System.Drawing.Size(84, 22)
        Me.BtnCh1StopTest.TabIndex = 61
        Me.BtnCh1StopTest.Tag = ""
        Me.BtnCh1StopTest.Text = "Stop Test Ch1"
        Me.BtnCh1StopTest.UseVisualStyleBackColor = True
        '
        'TxtCh1TestTime
        '
        Me.TxtCh1TestTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtCh1TestTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1TestTime.AutoSize = True
        Me.TxtCh1TestTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtCh1TestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1TestTime.Location = New System.Drawing.Point(6, 523)
        Me.TxtCh1TestTime.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh1TestTime.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh1TestTime.Name = "TxtCh1TestTime"
        Me.TxtCh1TestTime.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh1TestTime.TabIndex = 60
        Me.TxtCh1TestTime.TabStop = True
        Me.TxtCh1TestTime.UseVisualStyleBackColor = False
        '
        'TxtCh1ProdTemp
        '
        Me.TxtCh1ProdTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtCh1ProdTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1ProdTemp.AutoSize = True
        Me.TxtCh1ProdTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtCh1ProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1ProdTemp.Location = New System.Drawing.Point(6, 481)
        Me.TxtCh1ProdTemp.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh1ProdTemp.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh1ProdTemp.Name = "TxtCh1ProdTemp"
        Me.TxtCh1ProdTemp.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh1ProdTemp.TabIndex = 59
        Me.TxtCh1ProdTemp.TabStop = True
        Me.TxtCh1ProdTemp.UseVisualStyleBackColor = False
        '
        'TxtCh1StateMeasure
        '
        Me.TxtCh1StateMeasure.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1StateMeasure.AutoSize = True
        Me.TxtCh1StateMeasure.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1StateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1StateMeasure.Location = New System.Drawing.Point(6, 308)
        Me.TxtCh1StateMeasure.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh1StateMeasure.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh1StateMeasure.Name = "TxtCh1StateMeasure"
        Me.TxtCh1StateMeasure.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh1StateMeasure.TabIndex = 58
        Me.TxtCh1StateMeasure.TabStop = True
        Me.TxtCh1StateMeasure.UseVisualStyleBackColor = False
        '
        'TxtCh1StateHeat
        '
        Me.TxtCh1StateHeat.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1StateHeat.AutoSize = True
        Me.TxtCh1StateHeat.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1StateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1StateHeat.Location = New System.Drawing.Point(6, 264)
        Me.TxtCh1StateHeat.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh1StateHeat.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh1StateHeat.Name = "TxtCh1StateHeat"
        Me.TxtCh1StateHeat.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh1StateHeat.TabIndex = 57
        Me.TxtCh1StateHeat.TabStop = True
        Me.TxtCh1StateHeat.UseVisualStyleBackColor = False
        '
        'LblCh1LogFile
        '
        Me.LblCh1LogFile.AutoSize = True
        Me.LblCh1LogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1LogFile.Location = New System.Drawing.Point(6, 114)
        Me.LblCh1LogFile.Name = "LblCh1LogFile"
        Me.LblCh1LogFile.Size = New System.Drawing.Size(50, 13)
        Me.LblCh1LogFile.TabIndex = 56
        Me.LblCh1LogFile.Text = "Log. File:"
        '
        'TxtCh1LogFile
        '
        Me.TxtCh1LogFile.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1LogFile.Enabled = False
        Me.TxtCh1LogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1LogFile.Location = New System.Drawing.Point(99, 112)
        Me.TxtCh1LogFile.Name = "TxtCh1LogFile"
        Me.TxtCh1LogFile.Size = New System.Drawing.Size(372, 20)
        Me.TxtCh1LogFile.TabIndex = 55
        '
        'LblCh1StateHeat
        '
        Me.LblCh1StateHeat.AutoSize = True
        Me.LblCh1StateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1StateHeat.Location = New System.Drawing.Point(6, 248)
        Me.LblCh1StateHeat.Name = "LblCh1StateHeat"
        Me.LblCh1StateHeat.Size = New System.Drawing.Size(75, 13)
        Me.LblCh1StateHeat.TabIndex = 54
        Me.LblCh1StateHeat.Text = "Heating State:"
        '
        'LblCh1StateMeasure
        '
        Me.LblCh1StateMeasure.AutoSize = True
        Me.LblCh1StateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1StateMeasure.Location = New System.Drawing.Point(6, 292)
        Me.LblCh1StateMeasure.Name = "LblCh1StateMeasure"
        Me.LblCh1StateMeasure.Size = New System.Drawing.Size(87, 13)
        Me.LblCh1StateMeasure.TabIndex = 53
        Me.LblCh1StateMeasure.Text = "Measuring State:"
        '
        'CheckCh1Temp
        '
        Me.CheckCh1Temp.AutoSize = True
        Me.CheckCh1Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCh1Temp.Location = New System.Drawing.Point(492, 15)
        Me.CheckCh1Temp.Name = "CheckCh1Temp"
        Me.CheckCh1Temp.Size = New System.Drawing.Size(142, 17)
        Me.CheckCh1Temp.TabIndex = 15
        Me.CheckCh1Temp.Text = "With Probe Temperature"
        Me.CheckCh1Temp.UseVisualStyleBackColor = True
        '
        'CheckCh1Heat
        '
        Me.CheckCh1Heat.AutoSize = True
        Me.CheckCh1Heat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCh1Heat.Location = New System.Drawing.Point(651, 15)
        Me.CheckCh1Heat.Name = "CheckCh1Heat"
        Me.CheckCh1Heat.Size = New System.Drawing.Size(88, 17)
        Me.CheckCh1Heat.TabIndex = 16
        Me.CheckCh1Heat.Text = "With Heating"
        Me.CheckCh1Heat.UseVisualStyleBackColor = True
        '
        'ChartCh1
        '
        Me.ChartCh1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartCh1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChartCh1.BorderlineColor = System.Drawing.Color.DarkGray
        Me.ChartCh1.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea1.AxisX.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea1.AxisX.ScrollBar.Size = 15.0R
        ChartArea1.AxisX.Title = "Measuring Time [Min.]"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisY.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea1.AxisY.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea1.AxisY.ScrollBar.Size = 15.0R
        ChartArea1.AxisY.Title = "Temperature [°C]"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea1.CursorX.Interval = 0R
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorX.IsUserSelectionEnabled = True
        ChartArea1.CursorX.LineColor = System.Drawing.Color.Firebrick
        ChartArea1.CursorX.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.CursorY.Interval = 0R
        ChartArea1.CursorY.LineColor = System.Drawing.Color.Firebrick
        ChartArea1.CursorY.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.InnerPlotPosition.Auto = False
        ChartArea1.InnerPlotPosition.Height = 86.0!
        ChartArea1.InnerPlotPosition.Width = 92.0!
        ChartArea1.InnerPlotPosition.X = 5.0!
        ChartArea1.InnerPlotPosition.Y = 2.0!
        ChartArea1.Name = "ChartArea1"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 90.0!
        ChartArea1.Position.Width = 96.0!
        ChartArea1.Position.X = 4.0!
        ChartArea1.Position.Y = 3.0!
        Me.ChartCh1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend1.MaximumAutoSize = 40.0!
        Legend1.Name = "Legend1"
        Me.ChartCh1.Legends.Add(Legend1)
        Me.ChartCh1.Location = New System.Drawing.Point(99, 142)
        Me.ChartCh1.Name = "ChartCh1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.Blue
        Series1.Legend = "Legend1"
        Series1.LegendText = "Measurement"
        Series1.Name = "Series1"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Red
        Series2.Legend = "Legend1"
        Series2.LegendText = "Gel Pt."
        Series2.Name = "Series2"
        Me.ChartCh1.Series.Add(Series1)
        Me.ChartCh1.Series.Add(Series2)
        Me.ChartCh1.Size = New System.Drawing.Size(767, 401)
        Me.ChartCh1.TabIndex = 24
        Me.ChartCh1.TabStop = False
        Me.ChartCh1.Text = "Chart1"
        '
        'LblCh1ProdTemp
        '
        Me.LblCh1ProdTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblCh1ProdTemp.AutoSize = True
        Me.LblCh1ProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1ProdTemp.Location = New System.Drawing.Point(6, 465)
        Me.LblCh1ProdTemp.Name = "LblCh1ProdTemp"
        Me.LblCh1ProdTemp.Size = New System.Drawing.Size(71, 13)
        Me.LblCh1ProdTemp.TabIndex = 44
        Me.LblCh1ProdTemp.Text = "Probe Temp.:"
        '
        'LblCh1TestTime
        '
        Me.LblCh1TestTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblCh1TestTime.AutoSize = True
        Me.LblCh1TestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1TestTime.Location = New System.Drawing.Point(6, 508)
        Me.LblCh1TestTime.Name = "LblCh1TestTime"
        Me.LblCh1TestTime.Size = New System.Drawing.Size(85, 13)
        Me.LblCh1TestTime.TabIndex = 42
        Me.LblCh1TestTime.Text = "Measuring Time:"
        '
        'TxtCh1GelTime
        '
        Me.TxtCh1GelTime.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1GelTime.Enabled = False
        Me.TxtCh1GelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1GelTime.Location = New System.Drawing.Point(402, 86)
        Me.TxtCh1GelTime.Name = "TxtCh1GelTime"
        Me.TxtCh1GelTime.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh1GelTime.TabIndex = 8
        Me.TxtCh1GelTime.TabStop = False
        '
        'LblCh1GelTime
        '
        Me.LblCh1GelTime.AutoSize = True
        Me.LblCh1GelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1GelTime.Location = New System.Drawing.Point(316, 89)
        Me.LblCh1GelTime.Name = "LblCh1GelTime"
        Me.LblCh1GelTime.Size = New System.Drawing.Size(52, 13)
        Me.LblCh1GelTime.TabIndex = 35
        Me.LblCh1GelTime.Text = "Gel Time:"
        '
        'TxtCh1TestQuant
        '
        Me.TxtCh1TestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1TestQuant.Location = New System.Drawing.Point(402, 14)
        Me.TxtCh1TestQuant.Name = "TxtCh1TestQuant"
        Me.TxtCh1TestQuant.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh1TestQuant.TabIndex = 5
        '
        'LblCh1TestQuant
        '
        Me.LblCh1TestQuant.AutoSize = True
        Me.LblCh1TestQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1TestQuant.Location = New System.Drawing.Point(316, 17)
        Me.LblCh1TestQuant.Name = "LblCh1TestQuant"
        Me.LblCh1TestQuant.Size = New System.Drawing.Size(73, 13)
        Me.LblCh1TestQuant.TabIndex = 29
        Me.LblCh1TestQuant.Text = "Test Quantity:"
        '
        'TxtCh1MixRatio
        '
        Me.TxtCh1MixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1MixRatio.Location = New System.Drawing.Point(99, 86)
        Me.TxtCh1MixRatio.Name = "TxtCh1MixRatio"
        Me.TxtCh1MixRatio.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh1MixRatio.TabIndex = 4
        '
        'LblCh1MixRatio
        '
        Me.LblCh1MixRatio.AutoSize = True
        Me.LblCh1MixRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1MixRatio.Location = New System.Drawing.Point(6, 89)
        Me.LblCh1MixRatio.Name = "LblCh1MixRatio"
        Me.LblCh1MixRatio.Size = New System.Drawing.Size(68, 13)
        Me.LblCh1MixRatio.TabIndex = 25
        Me.LblCh1MixRatio.Text = "Mixing Ratio:"
        '
        'TxtCh1TestStart
        '
        Me.TxtCh1TestStart.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1TestStart.Enabled = False
        Me.TxtCh1TestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1TestStart.Location = New System.Drawing.Point(402, 61)
        Me.TxtCh1TestStart.Name = "TxtCh1TestStart"
        Me.TxtCh1TestStart.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh1TestStart.TabIndex = 7
        Me.TxtCh1TestStart.TabStop = False
        '
        'LblCh1TestStart
        '
        Me.LblCh1TestStart.AutoSize = True
        Me.LblCh1TestStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1TestStart.Location = New System.Drawing.Point(316, 66)
        Me.LblCh1TestStart.Name = "LblCh1TestStart"
        Me.LblCh1TestStart.Size = New System.Drawing.Size(58, 13)
        Me.LblCh1TestStart.TabIndex = 23
        Me.LblCh1TestStart.Text = "Start Time:"
        '
        'TxtCh1TestDate
        '
        Me.TxtCh1TestDate.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1TestDate.Enabled = False
        Me.TxtCh1TestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1TestDate.Location = New System.Drawing.Point(402, 37)
        Me.TxtCh1TestDate.Name = "TxtCh1TestDate"
        Me.TxtCh1TestDate.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh1TestDate.TabIndex = 6
        Me.TxtCh1TestDate.TabStop = False
        '
        'LblCh1TestDate
        '
        Me.LblCh1TestDate.AutoSize = True
        Me.LblCh1TestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1TestDate.Location = New System.Drawing.Point(316, 42)
        Me.LblCh1TestDate.Name = "LblCh1TestDate"
        Me.LblCh1TestDate.Size = New System.Drawing.Size(57, 13)
        Me.LblCh1TestDate.TabIndex = 19
        Me.LblCh1TestDate.Text = "Test Date:"
        '
        'TxtCh1ChargeNr
        '
        Me.TxtCh1ChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1ChargeNr.Location = New System.Drawing.Point(99, 37)
        Me.TxtCh1ChargeNr.Name = "TxtCh1ChargeNr"
        Me.TxtCh1ChargeNr.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh1ChargeNr.TabIndex = 2
        '
        'LblCh1ChargeNr
        '
        Me.LblCh1ChargeNr.AutoSize = True
        Me.LblCh1ChargeNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1ChargeNr.Location = New System.Drawing.Point(6, 40)
        Me.LblCh1ChargeNr.Name = "LblCh1ChargeNr"
        Me.LblCh1ChargeNr.Size = New System.Drawing.Size(61, 13)
        Me.LblCh1ChargeNr.TabIndex = 17
        Me.LblCh1ChargeNr.Text = "Charge Nr.:"
        '
        'TxtCh1TestNr
        '
        Me.TxtCh1TestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1TestNr.Location = New System.Drawing.Point(99, 61)
        Me.TxtCh1TestNr.Name = "TxtCh1TestNr"
        Me.TxtCh1TestNr.Size = New System.Drawing.Size(107, 20)
        Me.TxtCh1TestNr.TabIndex = 3
        '
        'LblCh1TestNr
        '
        Me.LblCh1TestNr.AutoSize = True
        Me.LblCh1TestNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1TestNr.Location = New System.Drawing.Point(6, 64)
        Me.LblCh1TestNr.Name = "LblCh1TestNr"
        Me.LblCh1TestNr.Size = New System.Drawing.Size(48, 13)
        Me.LblCh1TestNr.TabIndex = 15
        Me.LblCh1TestNr.Text = "Test Nr.:"
        '
        'TxtCh1Product
        '
        Me.TxtCh1Product.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtCh1Product.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1Product.Location = New System.Drawing.Point(99, 14)
        Me.TxtCh1Product.Name = "TxtCh1Product"
        Me.TxtCh1Product.Size = New System.Drawing.Size(205, 20)
        Me.TxtCh1Product.TabIndex = 1
        '
        'LblCh1Product
        '
        Me.LblCh1Product.AutoSize = True
        Me.LblCh1Product.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1Product.Location = New System.Drawing.Point(6, 17)
        Me.LblCh1Product.Name = "LblCh1Product"
        Me.LblCh1Product.Size = New System.Drawing.Size(38, 13)
        Me.LblCh1Product.TabIndex = 1
        Me.LblCh1Product.Text = "Probe:"
        '
        'GrpCh1TempHeat
        '
        Me.GrpCh1TempHeat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpCh1TempHeat.Controls.Add(Me.TxtCh1Alarm)
        Me.GrpCh1TempHeat.Controls.Add(Me.LblCh1Alarm)
        Me.GrpCh1TempHeat.Controls.Add(Me.TxtCh1SetHeatSV1)
        Me.GrpCh1TempHeat.Controls.Add(Me.TxtCh1tTmax)
        Me.GrpCh1TempHeat.Controls.Add(Me.LblCh1tTmax)
        Me.GrpCh1TempHeat.Controls.Add(Me.BtnCh1SetHeatSV1)
        Me.GrpCh1TempHeat.Controls.Add(Me.TxtCh1Tmax)
        Me.GrpCh1TempHeat.Controls.Add(Me.LblCh1Tmax)
        Me.GrpCh1TempHeat.Controls.Add(Me.TxtCh1StartTemp)
        Me.GrpCh1TempHeat.Controls.Add(Me.LblCh1StartTemp)
        Me.GrpCh1TempHeat.Controls.Add(Me.LblCh1GetHeatSV1)
        Me.GrpCh1TempHeat.Controls.Add(Me.TxtCh1GetHeatSV1)
        Me.GrpCh1TempHeat.Location = New System.Drawing.Point(481, 41)
        Me.GrpCh1TempHeat.Name = "GrpCh1TempHeat"
        Me.GrpCh1TempHeat.Size = New System.Drawing.Size(385, 92)
        Me.GrpCh1TempHeat.TabIndex = 50
        Me.GrpCh1TempHeat.TabStop = False
        Me.GrpCh1TempHeat.Text = "Probe Temperature / Heating"
        '
        'TxtCh1Alarm
        '
        Me.TxtCh1Alarm.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh1Alarm.AutoSize = True
        Me.TxtCh1Alarm.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1Alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1Alarm.Location = New System.Drawing.Point(140, 65)
        Me.TxtCh1Alarm.MaximumSize = New System.Drawing.Size(71, 22)
        Me.TxtCh1Alarm.MinimumSize = New System.Drawing.Size(71, 20)
        Me.TxtCh1Alarm.Name = "TxtCh1Alarm"
        Me.TxtCh1Alarm.Size = New System.Drawing.Size(71, 20)
        Me.TxtCh1Alarm.TabIndex = 58
        Me.TxtCh1Alarm.TabStop = True
        Me.TxtCh1Alarm.UseVisualStyleBackColor = False
        '
        'LblCh1Alarm
        '
        Me.LblCh1Alarm.AutoSize = True
        Me.LblCh1Alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1Alarm.Location = New System.Drawing.Point(8, 69)
        Me.LblCh1Alarm.Name = "LblCh1Alarm"
        Me.LblCh1Alarm.Size = New System.Drawing.Size(76, 13)
        Me.LblCh1Alarm.TabIndex = 39
        Me.LblCh1Alarm.Text = "Alarm Heating:"
        '
        'TxtCh1SetHeatSV1
        '
        Me.TxtCh1SetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1SetHeatSV1.Location = New System.Drawing.Point(319, 17)
        Me.TxtCh1SetHeatSV1.MaxLength = 5
        Me.TxtCh1SetHeatSV1.Name = "TxtCh1SetHeatSV1"
        Me.TxtCh1SetHeatSV1.Size = New System.Drawing.Size(57, 20)
        Me.TxtCh1SetHeatSV1.TabIndex = 4
        '
        'TxtCh1tTmax
        '
        Me.TxtCh1tTmax.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1tTmax.Enabled = False
        Me.TxtCh1tTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1tTmax.Location = New System.Drawing.Point(319, 66)
        Me.TxtCh1tTmax.Name = "TxtCh1tTmax"
        Me.TxtCh1tTmax.Size = New System.Drawing.Size(57, 20)
        Me.TxtCh1tTmax.TabIndex = 7
        Me.TxtCh1tTmax.TabStop = False
        '
        'LblCh1tTmax
        '
        Me.LblCh1tTmax.AutoSize = True
        Me.LblCh1tTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1tTmax.Location = New System.Drawing.Point(233, 70)
        Me.LblCh1tTmax.Name = "LblCh1tTmax"
        Me.LblCh1tTmax.Size = New System.Drawing.Size(51, 13)
        Me.LblCh1tTmax.TabIndex = 37
        Me.LblCh1tTmax.Text = "t (T max):"
        '
        'BtnCh1SetHeatSV1
        '
        Me.BtnCh1SetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCh1SetHeatSV1.Location = New System.Drawing.Point(233, 15)
        Me.BtnCh1SetHeatSV1.Name = "BtnCh1SetHeatSV1"
        Me.BtnCh1SetHeatSV1.Size = New System.Drawing.Size(80, 22)
        Me.BtnCh1SetHeatSV1.TabIndex = 5
        Me.BtnCh1SetHeatSV1.Text = "SET SV1 ['C]"
        Me.BtnCh1SetHeatSV1.UseVisualStyleBackColor = True
        '
        'TxtCh1Tmax
        '
        Me.TxtCh1Tmax.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1Tmax.Enabled = False
        Me.TxtCh1Tmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1Tmax.Location = New System.Drawing.Point(319, 41)
        Me.TxtCh1Tmax.Name = "TxtCh1Tmax"
        Me.TxtCh1Tmax.Size = New System.Drawing.Size(57, 20)
        Me.TxtCh1Tmax.TabIndex = 6
        Me.TxtCh1Tmax.TabStop = False
        '
        'LblCh1Tmax
        '
        Me.LblCh1Tmax.AutoSize = True
        Me.LblCh1Tmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1Tmax.Location = New System.Drawing.Point(230, 44)
        Me.LblCh1Tmax.Name = "LblCh1Tmax"
        Me.LblCh1Tmax.Size = New System.Drawing.Size(62, 13)
        Me.LblCh1Tmax.TabIndex = 33
        Me.LblCh1Tmax.Text = "T max in 'C:"
        '
        'TxtCh1StartTemp
        '
        Me.TxtCh1StartTemp.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1StartTemp.Enabled = False
        Me.TxtCh1StartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1StartTemp.Location = New System.Drawing.Point(141, 43)
        Me.TxtCh1StartTemp.Name = "TxtCh1StartTemp"
        Me.TxtCh1StartTemp.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh1StartTemp.TabIndex = 2
        Me.TxtCh1StartTemp.TabStop = False
        '
        'LblCh1StartTemp
        '
        Me.LblCh1StartTemp.AutoSize = True
        Me.LblCh1StartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1StartTemp.Location = New System.Drawing.Point(8, 46)
        Me.LblCh1StartTemp.Name = "LblCh1StartTemp"
        Me.LblCh1StartTemp.Size = New System.Drawing.Size(83, 13)
        Me.LblCh1StartTemp.TabIndex = 31
        Me.LblCh1StartTemp.Text = "Start Temp. ['C]:"
        '
        'LblCh1GetHeatSV1
        '
        Me.LblCh1GetHeatSV1.AutoSize = True
        Me.LblCh1GetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCh1GetHeatSV1.Location = New System.Drawing.Point(8, 22)
        Me.LblCh1GetHeatSV1.Name = "LblCh1GetHeatSV1"
        Me.LblCh1GetHeatSV1.Size = New System.Drawing.Size(121, 13)
        Me.LblCh1GetHeatSV1.TabIndex = 27
        Me.LblCh1GetHeatSV1.Text = "Heating Temp. SV1 ['C]:"
        '
        'TxtCh1GetHeatSV1
        '
        Me.TxtCh1GetHeatSV1.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh1GetHeatSV1.Enabled = False
        Me.TxtCh1GetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh1GetHeatSV1.Location = New System.Drawing.Point(141, 17)
        Me.TxtCh1GetHeatSV1.Name = "TxtCh1GetHeatSV1"
        Me.TxtCh1GetHeatSV1.Size = New System.Drawing.Size(69, 20)
        Me.TxtCh1GetHeatSV1.TabIndex = 1
        Me.TxtCh1GetHeatSV1.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.GrpCh2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(892, 572)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Channel 2"
        '
        'GrpCh2
        '
        Me.GrpCh2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpCh2.Controls.Add(Me.BtnCh2StopTest)
        Me.GrpCh2.Controls.Add(Me.TxtCh2TestTime)
        Me.GrpCh2.Controls.Add(Me.TxtCh2ProdTemp)
        Me.GrpCh2.Controls.Add(Me.TxtCh2StateMeasure)
        Me.GrpCh2.Controls.Add(Me.TxtCh2StateHeat)
        Me.GrpCh2.Controls.Add(Me.LblCh2LogFile)
        Me.GrpCh2.Controls.Add(Me.TxtCh2LogFile)
        Me.GrpCh2.Controls.Add(Me.LblCh2StateHeat)
        Me.GrpCh2.Controls.Add(Me.LblCh2StateMeasure)
        Me.GrpCh2.Controls.Add(Me.CheckCh2Temp)
        Me.GrpCh2.Controls.Add(Me.CheckCh2Heat)
        Me.GrpCh2.Controls.Add(Me.ChartCh2)
        Me.GrpCh2.Controls.Add(Me.LblCh2ProdTemp)
        Me.GrpCh2.Controls.Add(Me.LblCh2TestTime)
        Me.GrpCh2.Controls.Add(Me.TxtCh2GelTime)
        Me.GrpCh2.Controls.Add(Me.LblCh2GelTime)
        Me.GrpCh2.Controls.Add(Me.TxtCh2TestQuant)
        Me.GrpCh2.Controls.Add(Me.LblCh2TestQuant)
        Me.GrpCh2.Controls.Add(Me.TxtCh2MixRatio)
        Me.GrpCh2.Controls.Add(Me.LblCh2MixRatio)
        Me.GrpCh2.Controls.Add(Me.TxtCh2TestStart)
        Me.GrpCh2.Controls.Add(Me.LblCh2TestStart)
        Me.GrpCh2.Controls.Add(Me.TxtCh2TestDate)
        Me.GrpCh2.Controls.Add(Me.LblCh2TestDate)
        Me.GrpCh2.Controls.Add(Me.TxtCh2ChargeNr)
        Me.GrpCh2.Controls.Add(Me.LblCh2ChargeNr)
        Me.GrpCh2.Controls.Add(Me.TxtCh2TestNr)
        Me.GrpCh2.Controls.Add(Me.LblCh2TestNr)
        Me.GrpCh2.Controls.Add(Me.TxtCh2Product)
        Me.GrpCh2.Controls.Add(Me.LblCh2Product)
        Me.GrpCh2.Controls.Add(Me.GrpCh2TempHeat)
        Me.GrpCh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpCh2.Location = New System.Drawing.Point(8, 6)
        Me.GrpCh2.Name = "GrpCh2"
        Me.GrpCh2.Size = New System.Drawing.Size(872, 550)
        Me.GrpCh2.TabIndex = 2
        Me.GrpCh2.TabStop = False
        Me.GrpCh2.Text = "Channel 2"
        '
        'BtnCh2StopTest
        '
        Me.BtnCh2StopTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCh2StopTest.ForeColor = System.Drawing.Color.Firebrick
        Me.BtnCh2StopTest.Location = New System.Drawing.Point(6, 142)
        Me.BtnCh2StopTest.Name = "BtnCh2StopTest"
        Me.BtnCh2StopTest.Size = New System.Drawing.Size(84, 22)
        Me.BtnCh2StopTest.TabIndex = 63
        Me.BtnCh2StopTest.Tag = ""
        Me.BtnCh2StopTest.Text = "Stop Test Ch2"
        Me.BtnCh2StopTest.UseVisualStyleBackColor = True
        '
        'TxtCh2TestTime
        '
        Me.TxtCh2TestTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtCh2TestTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh2TestTime.AutoSize = True
        Me.TxtCh2TestTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtCh2TestTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2TestTime.Location = New System.Drawing.Point(6, 523)
        Me.TxtCh2TestTime.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh2TestTime.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh2TestTime.Name = "TxtCh2TestTime"
        Me.TxtCh2TestTime.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh2TestTime.TabIndex = 62
        Me.TxtCh2TestTime.TabStop = True
        Me.TxtCh2TestTime.UseVisualStyleBackColor = False
        '
        'TxtCh2ProdTemp
        '
        Me.TxtCh2ProdTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtCh2ProdTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh2ProdTemp.AutoSize = True
        Me.TxtCh2ProdTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtCh2ProdTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2ProdTemp.Location = New System.Drawing.Point(6, 481)
        Me.TxtCh2ProdTemp.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh2ProdTemp.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh2ProdTemp.Name = "TxtCh2ProdTemp"
        Me.TxtCh2ProdTemp.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh2ProdTemp.TabIndex = 61
        Me.TxtCh2ProdTemp.TabStop = True
        Me.TxtCh2ProdTemp.UseVisualStyleBackColor = False
        '
        'TxtCh2StateMeasure
        '
        Me.TxtCh2StateMeasure.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh2StateMeasure.AutoSize = True
        Me.TxtCh2StateMeasure.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2StateMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2StateMeasure.Location = New System.Drawing.Point(6, 308)
        Me.TxtCh2StateMeasure.MaximumSize = New System.Drawing.Size(84, 22)
        Me.TxtCh2StateMeasure.MinimumSize = New System.Drawing.Size(84, 20)
        Me.TxtCh2StateMeasure.Name = "TxtCh2StateMeasure"
        Me.TxtCh2StateMeasure.Size = New System.Drawing.Size(84, 20)
        Me.TxtCh2StateMeasure.TabIndex = 59
        Me.TxtCh2StateMeasure.TabStop = True
        Me.TxtCh2StateMeasure.UseVisualStyleBackColor = False
        '
        'TxtCh2StateHeat
        '
        Me.TxtCh2StateHeat.Appearance = System.Windows.Forms.Appearance.Button
        Me.TxtCh2StateHeat.AutoSize = True
        Me.TxtCh2StateHeat.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCh2StateHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCh2StateHeat.Location = New System.Drawing.Point(6, 264)
        Me.TxtCh2StateHeat.MaximumSize = New System.Drawing.Size(84, 22)
    End Sub

End Class
