Imports System.Windows.Forms.DataVisualization.Charting

Partial Class frmMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend11 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaster))

        TxtCh3Product.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3Product.Location = New System.Drawing.Point(99, 14)
        TxtCh3Product.Name = "TxtCh3Product"
        TxtCh3Product.Size = New System.Drawing.Size(205, 20)
        TxtCh3Product.TabIndex = 1
        LblCh3Product.AutoSize = True

        LblCh3Product.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3Product.Location = New System.Drawing.Point(6, 17)
        LblCh3Product.Name = "LblCh3Product"
        LblCh3Product.Size = New System.Drawing.Size(38, 13)
        LblCh3Product.TabIndex = 1
        LblCh3Product.Text = "Probe:"

        GrpCh3TempHeat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)

        GrpCh3TempHeat.Controls.Add(Me.TxtCh3Alarm)
        GrpCh3TempHeat.Controls.Add(Me.LblCh3Alarm)
        GrpCh3TempHeat.Controls.Add(Me.TxtCh3SetHeatSV1)
        GrpCh3TempHeat.Controls.Add(Me.TxtCh3tTmax)
        GrpCh3TempHeat.Controls.Add(Me.LblCh3tTmax)
        GrpCh3TempHeat.Controls.Add(Me.BtnCh3SetHeatSV1)
        GrpCh3TempHeat.Controls.Add(Me.TxtCh3Tmax)
        GrpCh3TempHeat.Controls.Add(Me.LblCh3Tmax)
        GrpCh3TempHeat.Controls.Add(Me.TxtCh3StartTemp)
        GrpCh3TempHeat.Controls.Add(Me.LblCh3StartTemp)
        GrpCh3TempHeat.Controls.Add(Me.LblCh3GetHeatSV1)
        GrpCh3TempHeat.Controls.Add(Me.TxtCh3GetHeatSV1)

        GrpCh3TempHeat.Location = New System.Drawing.Point(481, 41)
        GrpCh3TempHeat.Name = "GrpCh3TempHeat"
        GrpCh3TempHeat.Size = New System.Drawing.Size(385, 92)
        GrpCh3TempHeat.TabIndex = 50
        GrpCh3TempHeat.TabStop = False
        GrpCh3TempHeat.Text = "Probe Temperature / Heating"

        TxtCh3Alarm.Appearance = System.Windows.Forms.Appearance.Button
        TxtCh3Alarm.AutoSize = True
        TxtCh3Alarm.BackColor = System.Drawing.SystemColors.Control
        TxtCh3Alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3Alarm.Location = New System.Drawing.Point(140, 65)
        TxtCh3Alarm.MaximumSize = New System.Drawing.Size(71, 22)
        TxtCh3Alarm.MinimumSize = New System.Drawing.Size(71, 20)
        TxtCh3Alarm.Name = "TxtCh3Alarm"
        TxtCh3Alarm.Size = New System.Drawing.Size(71, 20)
        TxtCh3Alarm.TabIndex = 59
        TxtCh3Alarm.TabStop = True
        TxtCh3Alarm.UseVisualStyleBackColor = False

        LblCh3Alarm.AutoSize = True
        LblCh3Alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3Alarm.Location = New System.Drawing.Point(8, 69)
        LblCh3Alarm.Name = "LblCh3Alarm"
        LblCh3Alarm.Size = New System.Drawing.Size(76, 13)
        LblCh3Alarm.TabIndex = 39
        LblCh3Alarm.Text = "Alarm Heating:"

        TxtCh3SetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3SetHeatSV1.Location = New System.Drawing.Point(319, 17)
        TxtCh3SetHeatSV1.MaxLength = 5
        TxtCh3SetHeatSV1.Name = "TxtCh3SetHeatSV1"
        TxtCh3SetHeatSV1.Size = New System.Drawing.Size(57, 20)
        TxtCh3SetHeatSV1.TabIndex = 4

        TxtCh3tTmax.BackColor = System.Drawing.SystemColors.Control
        TxtCh3tTmax.Enabled = False
        TxtCh3tTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3tTmax.Location = New System.Drawing.Point(319, 66)
        TxtCh3tTmax.Name = "TxtCh3tTmax"
        TxtCh3tTmax.Size = New System.Drawing.Size(57, 20)
        TxtCh3tTmax.TabIndex = 7
        TxtCh3tTmax.TabStop = False

        LblCh3tTmax.AutoSize = True
        LblCh3tTmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3tTmax.Location = New System.Drawing.Point(233, 70)
        LblCh3tTmax.Name = "LblCh3tTmax"
        LblCh3tTmax.Size = New System.Drawing.Size(51, 13)
        LblCh3tTmax.TabIndex = 37
        LblCh3tTmax.Text = "t (T max):"

        BtnCh3SetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnCh3SetHeatSV1.Location = New System.Drawing.Point(233, 15)
        BtnCh3SetHeatSV1.Name = "BtnCh3SetHeatSV1"
        BtnCh3SetHeatSV1.Size = New System.Drawing.Size(80, 22)
        BtnCh3SetHeatSV1.TabIndex = 5
        BtnCh3SetHeatSV1.Text = "SET SV1 ['C]"
        BtnCh3SetHeatSV1.UseVisualStyleBackColor = True

        TxtCh3Tmax.BackColor = System.Drawing.SystemColors.Control
        TxtCh3Tmax.Enabled = False
        TxtCh3Tmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3Tmax.Location = New System.Drawing.Point(319, 41)
        TxtCh3Tmax.Name = "TxtCh3Tmax"
        TxtCh3Tmax.Size = New System.Drawing.Size(57, 20)
        TxtCh3Tmax.TabIndex = 6
        TxtCh3Tmax.TabStop = False

        LblCh3Tmax.AutoSize = True
        LblCh3Tmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3Tmax.Location = New System.Drawing.Point(230, 44)
        LblCh3Tmax.Name = "LblCh3Tmax"
        LblCh3Tmax.Size = New System.Drawing.Size(62, 13)
        LblCh3Tmax.TabIndex = 33
        LblCh3Tmax.Text = "T max in 'C:"

        TxtCh3StartTemp.BackColor = System.Drawing.SystemColors.Control
        TxtCh3StartTemp.Enabled = False
        TxtCh3StartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3StartTemp.Location = New System.Drawing.Point(141, 43)
        TxtCh3StartTemp.Name = "TxtCh3StartTemp"
        TxtCh3StartTemp.Size = New System.Drawing.Size(69, 20)
        TxtCh3StartTemp.TabIndex = 2
        TxtCh3StartTemp.TabStop = False

        LblCh3StartTemp.AutoSize = True
        LblCh3StartTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3StartTemp.Location = New System.Drawing.Point(8, 46)
        LblCh3StartTemp.Name = "LblCh3StartTemp"
        LblCh3StartTemp.Size = New System.Drawing.Size(83, 13)
        LblCh3StartTemp.TabIndex = 31
        LblCh3StartTemp.Text = "Start Temp. ['C]:"

        LblCh3GetHeatSV1.AutoSize = True
        LblCh3GetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LblCh3GetHeatSV1.Location = New System.Drawing.Point(8, 22)
        LblCh3GetHeatSV1.Name = "LblCh3GetHeatSV1"
        LblCh3GetHeatSV1.Size = New System.Drawing.Size(121, 13)
        LblCh3GetHeatSV1.TabIndex = 27
        LblCh3GetHeatSV1.Text = "Heating Temp. SV1 ['C]:"

        TxtCh3GetHeatSV1.BackColor = System.Drawing.SystemColors.Control
        TxtCh3GetHeatSV1.Enabled = False
        TxtCh3GetHeatSV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtCh3GetHeatSV1.Location = New System.Drawing.Point(141, 17)
        TxtCh3GetHeatSV1.Name = "TxtCh3GetHeatSV1"
        TxtCh3GetHeatSV1.Size = New System.Drawing.Size(69, 20)
        TxtCh3GetHeatSV1.TabIndex = 1
        TxtCh3GetHeatSV1.TabStop = False

        
        TabPage6.BackColor = System.Drawing.SystemColors.Control
        TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage6.Controls.Add(Me.GroupBox6)
        TabPage6.Location = New System.Drawing.Point(4, 22)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New System.Drawing.Size(892, 572)
        TabPage6.TabIndex = 5
        TabPage6.Text = "Selected Measurements"
        

        GroupBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox6.Controls.Add(Me.ChartLog)
        GroupBox6.Location = New System.Drawing.Point(7, 6)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(979, 550)
        GroupBox6.TabIndex = 1
        GroupBox6.TabStop = False
        GroupBox6.Text = "All Measurements"
        

        ChartLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartLog.BorderlineColor = System.Drawing.Color.DarkGray
        ChartLog.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea11.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea11.AxisX.MinorGrid.Enabled = True
        ChartArea11.AxisX.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea11.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea11.AxisX.MinorTickMark.Enabled = True
        ChartArea11.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea11.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea11.AxisX.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea11.AxisX.ScrollBar.Size = 15.0R
        ChartArea11.AxisX.Title = "Measuring Time [Min.]"
        ChartArea11.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea11.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea11.AxisY.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea11.AxisY.ScrollBar.ButtonColor = System.Drawing.SystemColors.ScrollBar
        ChartArea11.AxisY.ScrollBar.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea11.AxisY.ScrollBar.Size = 15.0R
        ChartArea11.AxisY.Title = "Temperature [°C]"
        ChartArea11.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea11.CursorX.Interval = 0.0R
        ChartArea11.CursorX.IsUserEnabled = True
        ChartArea11.CursorX.IsUserSelectionEnabled = True
        ChartArea11.CursorX.LineColor = System.Drawing.Color.Firebrick
        ChartArea11.CursorX.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea11.CursorY.Interval = 0.0R
        ChartArea11.CursorY.LineColor = System.Drawing.Color.Firebrick
        ChartArea11.CursorY.SelectionColor = System.Drawing.Color.LightSteelBlue
        ChartArea11.InnerPlotPosition.Auto = False
        ChartArea11.InnerPlotPosition.Height = 73.0!
        ChartArea11.InnerPlotPosition.Width = 92.0!
        ChartArea11.InnerPlotPosition.X = 5.0!
        ChartArea11.InnerPlotPosition.Y = 22.0!
        ChartArea11.Name = "ChartArea1"
        ChartArea11.Position.Auto = False
        ChartArea11.Position.Height = 90.0!
        ChartArea11.Position.Width = 96.0!
        ChartArea11.Position.X = 4.0!
        ChartArea11.Position.Y = 3.0!
        ChartLog.ChartAreas.Add(ChartArea11)
        Legend11.BackColor = System.Drawing.Color.Transparent
        Legend11.BorderColor = System.Drawing.Color.Transparent
        Legend11.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend11.IsDockedInsideChartArea = False
        Legend11.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend11.MaximumAutoSize = 20.0!
        Legend11.Name = "Legend1"
        Legend11.Position.Auto = False
        Legend11.Position.Height = 24.05345!
        Legend11.Position.Width = 40.0!
        Legend11.ShadowColor = System.Drawing.SystemColors.Control
        Legend11.TextWrapThreshold = 150
        Legend11.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartLog.Legends.Add(Legend11)
        ChartLog.Location = New System.Drawing.Point(6, 19)
        ChartLog.Name = "ChartLog"
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series11.Color = System.Drawing.Color.Blue
        Series11.Legend = "Legend1"
        Series11.LegendText = "Legende Serie 1"
        Series11.Name = "Series1"
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series12.Color = System.Drawing.Color.Red
        Series12.Legend = "Legend1"
        Series12.LegendText = "Legende Serie 2"
        Series12.Name = "Series2"
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series13.Color = System.Drawing.Color.Green
        Series13.Legend = "Legend1"
        Series13.LegendText = "Legende Serie 3"
        Series13.Name = "Series3"
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series14.Color = System.Drawing.Color.Maroon
        Series14.Legend = "Legend1"
        Series14.LegendText = "Legende Serie 4"
        Series14.Name = "Series4"
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series15.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series15.Legend = "Legend1"
        Series15.LegendText = "Legende Serie 5"
        Series15.Name = "Series5"
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series16.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series16.Legend = "Legend1"
        Series16.LegendText = "Legende Serie 6"
        Series16.Name = "Series6"
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series17.Color = System.Drawing.Color.Lime
        Series17.Legend = "Legend1"
        Series17.LegendText = "Legende Serie 7"
        Series17.Name = "Series7"
        ChartLog.Series.Add(Series11)
        ChartLog.Series.Add(Series12)
        ChartLog.Series.Add(Series13)
        ChartLog.Series.Add(Series14)
        ChartLog.Series.Add(Series15)
        ChartLog.Series.Add(Series16)
        ChartLog.Series.Add(Series17)
        ChartLog.Size = New System.Drawing.Size(872, 525)
        ChartLog.TabIndex = 25
        ChartLog.TabStop = False
        ChartLog.Text = "Chart1"

        TabPage7.BackColor = System.Drawing.SystemColors.Control
        TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage7.Controls.Add(Me.GrpProtokoll)
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Size = New System.Drawing.Size(892, 572)
        TabPage7.TabIndex = 6
        TabPage7.Text = "Log Data"
 
        GrpProtokoll.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GrpProtokoll.Controls.Add(Me.BtnProtDel)
        GrpProtokoll.Controls.Add(Me.BtnProtDeSelect)
        GrpProtokoll.Controls.Add(Me.BtnProtShow)
        GrpProtokoll.Controls.Add(Me.DataGridView1)
        GrpProtokoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GrpProtokoll.Location = New System.Drawing.Point(7, 6)
        GrpProtokoll.Name = "GrpProtokoll"
        GrpProtokoll.Size = New System.Drawing.Size(872, 550)
        GrpProtokoll.TabIndex = 1
        GrpProtokoll.TabStop = False
        GrpProtokoll.Text = "Log Data"
        
        BtnProtDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnProtDel.ForeColor = System.Drawing.Color.Firebrick
        BtnProtDel.Location = New System.Drawing.Point(92, 20)
        BtnProtDel.Name = "BtnProtDel"
        BtnProtDel.Size = New System.Drawing.Size(80, 22)
        BtnProtDel.TabIndex = 10
        BtnProtDel.Text = "Delete"
        BtnProtDel.UseVisualStyleBackColor = True

        BtnProtDeSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnProtDeSelect.Location = New System.Drawing.Point(6, 20)
        BtnProtDeSelect.Name = "BtnProtDeSelect"
        BtnProtDeSelect.Size = New System.Drawing.Size(80, 22)
        BtnProtDeSelect.TabIndex = 9
        BtnProtDeSelect.Text = "Deselect"
        BtnProtDeSelect.UseVisualStyleBackColor = True

        BtnProtShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnProtShow.Location = New System.Drawing.Point(178, 20)
        BtnProtShow.Name = "BtnProtShow"
        BtnProtShow.Size = New System.Drawing.Size(80, 22)
        BtnProtShow.TabIndex = 8
        BtnProtShow.Text = "Show"
        BtnProtShow.UseVisualStyleBackColor = True

        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridView1.BackgroundColor = System.Drawing.Color.LightGray
        DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.GridColor = System.Drawing.SystemColors.Control
        DataGridView1.Location = New System.Drawing.Point(6, 48)
        DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle14
        DataGridView1.Size = New System.Drawing.Size(860, 496)
        DataGridView1.TabIndex = 1
 
        TabPage8.BackColor = System.Drawing.SystemColors.Control
        TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage8.Controls.Add(Me.GroupBox8)
        TabPage8.Location = New System.Drawing.Point(4, 22)
        TabPage8.Name = "TabPage8"
        TabPage8.Size = New System.Drawing.Size(892, 572)
        TabPage8.TabIndex = 7
        TabPage8.Text = "Entwicklungstests"

        GroupBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox8.Controls.Add(Me.GrpBoxChart)
        GroupBox8.Controls.Add(Me.GrpBoxInterface)
        GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox8.Location = New System.Drawing.Point(7, 6)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(872, 550)
        GroupBox8.TabIndex = 2
        GroupBox8.TabStop = False
        GroupBox8.Text = "Entwicklungstests"

        GrpBoxChart.Controls.Add(Me.btnGelPt)
        GrpBoxChart.Controls.Add(Me.btnMeasuringPt)
        GrpBoxChart.Controls.Add(Me.TxtValueHeat)
        GrpBoxChart.Location = New System.Drawing.Point(483, 19)
        GrpBoxChart.Name = "GrpBoxChart"
        GrpBoxChart.Size = New System.Drawing.Size(378, 175)
        GrpBoxChart.TabIndex = 12
        GrpBoxChart.TabStop = False
        GrpBoxChart.Text = "Charttest"

        btnGelPt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnGelPt.Location = New System.Drawing.Point(236, 41)
        btnGelPt.Name = "btnGelPt"
        btnGelPt.Size = New System.Drawing.Size(99, 22)
        btnGelPt.TabIndex = 13
        btnGelPt.Text = "Set Gel Punkt"
        btnGelPt.UseVisualStyleBackColor = True

        btnMeasuringPt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnMeasuringPt.Location = New System.Drawing.Point(131, 41)
        btnMeasuringPt.Name = "btnMeasuringPt"
        btnMeasuringPt.Size = New System.Drawing.Size(99, 22)
        btnMeasuringPt.TabIndex = 12
        btnMeasuringPt.Text = "Set Messpunkt"
        btnMeasuringPt.UseVisualStyleBackColor = True

        TxtValueHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtValueHeat.Location = New System.Drawing.Point(15, 43)
        TxtValueHeat.Name = "TxtValueHeat"
        TxtValueHeat.Size = New System.Drawing.Size(98, 20)
        TxtValueHeat.TabIndex = 11
 
        GrpBoxInterface.Controls.Add(Me.GrpBoxGetValue)
        GrpBoxInterface.Controls.Add(Me.GrpBoxSetValue)
        GrpBoxInterface.Location = New System.Drawing.Point(7, 19)
        GrpBoxInterface.Name = "GrpBoxInterface"
        GrpBoxInterface.Size = New System.Drawing.Size(460, 176)
        GrpBoxInterface.TabIndex = 11
        GrpBoxInterface.TabStop = False
        GrpBoxInterface.Text = "Interface-Test"

        GrpBoxGetValue.Controls.Add(Me.btnEV2)
        GrpBoxGetValue.Controls.Add(Me.btnCorr2val)
        GrpBoxGetValue.Controls.Add(Me.btnEV1)
        GrpBoxGetValue.Controls.Add(Me.btnCorr1val)
        GrpBoxGetValue.Controls.Add(Me.btnPV2)
        GrpBoxGetValue.Controls.Add(Me.btnSVval)
        GrpBoxGetValue.Controls.Add(Me.btnPV1)
        GrpBoxGetValue.Location = New System.Drawing.Point(7, 85)
        GrpBoxGetValue.Name = "GrpBoxGetValue"
        GrpBoxGetValue.Size = New System.Drawing.Size(443, 82)
        GrpBoxGetValue.TabIndex = 12
        GrpBoxGetValue.TabStop = False
        GrpBoxGetValue.Text = "Wert lesen"

        btnEV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnEV2.Location = New System.Drawing.Point(330, 51)
        btnEV2.Name = "btnEV2"
        btnEV2.Size = New System.Drawing.Size(99, 22)
        btnEV2.TabIndex = 2
        btnEV2.Text = "EV2: Start?"
        btnEV2.UseVisualStyleBackColor = True

        btnCorr2val.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCorr2val.Location = New System.Drawing.Point(330, 23)
        btnCorr2val.Name = "btnCorr2val"
        btnCorr2val.Size = New System.Drawing.Size(99, 22)
        btnCorr2val.TabIndex = 9
        btnCorr2val.Text = "Sensor Korr.2?"
        btnCorr2val.UseVisualStyleBackColor = True

        btnEV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnEV1.Location = New System.Drawing.Point(224, 51)
        btnEV1.Name = "btnEV1"
        btnEV1.Size = New System.Drawing.Size(99, 22)
        btnEV1.TabIndex = 3
        btnEV1.Text = "EV1: Al. Heiz?"
        btnEV1.UseVisualStyleBackColor = True

        btnCorr1val.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCorr1val.Location = New System.Drawing.Point(224, 23)
        btnCorr1val.Name = "btnCorr1val"
        btnCorr1val.Size = New System.Drawing.Size(99, 22)
        btnCorr1val.TabIndex = 8
        btnCorr1val.Text = "Sensor Korr.1?"
        btnCorr1val.UseVisualStyleBackColor = True

        btnPV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnPV2.Location = New System.Drawing.Point(12, 51)
        btnPV2.Name = "btnPV2"
        btnPV2.Size = New System.Drawing.Size(99, 22)
        btnPV2.TabIndex = 4
        btnPV2.Text = "PV2: Ist-Probe"
        btnPV2.UseVisualStyleBackColor = True

        btnSVval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSVval.Location = New System.Drawing.Point(118, 23)
        btnSVval.Name = "btnSVval"
        btnSVval.Size = New System.Drawing.Size(99, 22)
        btnSVval.TabIndex = 7
        btnSVval.Text = "SV1 Soll-Heiz?"
        btnSVval.UseVisualStyleBackColor = True

        btnPV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnPV1.Location = New System.Drawing.Point(118, 51)
        btnPV1.Name = "btnPV1"
        btnPV1.Size = New System.Drawing.Size(99, 22)
        btnPV1.TabIndex = 5
        btnPV1.Text = "PV1: Ist-Heiz"
        btnPV1.UseVisualStyleBackColor = True

        GrpBoxSetValue.Controls.Add(Me.TxtValue)
        GrpBoxSetValue.Controls.Add(Me.Button1)
        GrpBoxSetValue.Controls.Add(Me.Button2)
        GrpBoxSetValue.Controls.Add(Me.Button3)
        GrpBoxSetValue.Controls.Add(Me.Button5)
        GrpBoxSetValue.Controls.Add(Me.btnSV)
        GrpBoxSetValue.Controls.Add(Me.Button6)
        GrpBoxSetValue.Controls.Add(Me.Button7)
        GrpBoxSetValue.Controls.Add(Me.Button8)
        GrpBoxSetValue.Controls.Add(Me.btnCorr2)
        GrpBoxSetValue.Controls.Add(Me.btnCorr1)
        GrpBoxSetValue.Location = New System.Drawing.Point(7, 19)
        GrpBoxSetValue.Name = "GrpBoxSetValue"
        GrpBoxSetValue.Size = New System.Drawing.Size(443, 58)
        GrpBoxSetValue.TabIndex = 12
        GrpBoxSetValue.TabStop = False
        GrpBoxSetValue.Text = "Wert setzen"

        TxtValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtValue.Location = New System.Drawing.Point(12, 24)
        TxtValue.Name = "TxtValue"
        TxtValue.Size = New System.Drawing.Size(98, 20)
        TxtValue.TabIndex = 10
        '
        'Button1
        '
        Button1.Location = New System.Drawing.Point(338, 119)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(99, 22)
        Button1.TabIndex = 9
        Button1.Text = "Sensor Korr.2?"
        Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Button2.Location = New System.Drawing.Point(232, 119)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(99, 22)
        Button2.TabIndex = 8
        Button2.Text = "Sensor Korr.1?"
        Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Button3.Location = New System.Drawing.Point(126, 119)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(99, 22)
        Button3.TabIndex = 7
        Button3.Text = "SV1 Soll-Heiz?"
        Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Button5.Location = New System.Drawing.Point(126, 147)
        Button5.Name = "Button5"
        Button5.Size = New System.Drawing.Size(99, 22)
        Button5.TabIndex = 5
        Button5.Text = "PV1: Ist-Heiz"
        Button5.UseVisualStyleBackColor = True
        '
        'btnSV
        '
        btnSV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSV.Location = New System.Drawing.Point(118, 23)
        btnSV.Name = "btnSV"
        btnSV.Size = New System.Drawing.Size(99, 22)
        btnSV.TabIndex = 6
        btnSV.Text = "SV1 Soll-Heiz"
        btnSV.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Button6.Location = New System.Drawing.Point(126, 175)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(99, 22)
        Button6.TabIndex = 4
        Button6.Text = "PV2: Ist-Probe"
        Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Button7.Location = New System.Drawing.Point(232, 147)
        Button7.Name = "Button7"
        Button7.Size = New System.Drawing.Size(99, 22)
        Button7.TabIndex = 3
        Button7.Text = "EV1: Al. Heiz?"
        Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Button8.Location = New System.Drawing.Point(338, 147)
        Button8.Name = "Button8"
        Button8.Size = New System.Drawing.Size(99, 22)
        Button8.TabIndex = 2
        Button8.Text = "EV2: Start?"
        Button8.UseVisualStyleBackColor = True
        '
        'btnCorr2
        '
        btnCorr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCorr2.Location = New System.Drawing.Point(330, 23)
        btnCorr2.Name = "btnCorr2"
        btnCorr2.Size = New System.Drawing.Size(99, 22)
        btnCorr2.TabIndex = 1
        btnCorr2.Text = "Sensor Korr.2"
        btnCorr2.UseVisualStyleBackColor = True
        '
        'btnCorr1
        '
        btnCorr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCorr1.Location = New System.Drawing.Point(224, 23)
        btnCorr1.Name = "btnCorr1"
        btnCorr1.Size = New System.Drawing.Size(99, 22)
        btnCorr1.TabIndex = 0
        btnCorr1.Text = "Sensor Korr.1"
        btnCorr1.UseVisualStyleBackColor = True

       

        BtnParaBreak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        BtnParaBreak.Enabled = False
        BtnParaBreak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnParaBreak.ForeColor = System.Drawing.Color.Firebrick
        BtnParaBreak.Location = New System.Drawing.Point(130, 609)
        BtnParaBreak.Name = "BtnParaBreak"
        BtnParaBreak.Size = New System.Drawing.Size(110, 22)
        BtnParaBreak.TabIndex = 10
        BtnParaBreak.Text = "Cancel Measure"
        BtnParaBreak.UseVisualStyleBackColor = True
        BtnParaBreak.Visible = False

        FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer

        BtnParaCheckInterface.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BtnParaCheckInterface.Enabled = False
        BtnParaCheckInterface.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnParaCheckInterface.ForeColor = System.Drawing.Color.Black
        BtnParaCheckInterface.Location = New System.Drawing.Point(435, 609)
        BtnParaCheckInterface.Name = "BtnParaCheckInterface"
        BtnParaCheckInterface.Size = New System.Drawing.Size(120, 22)
        BtnParaCheckInterface.TabIndex = 8
        BtnParaCheckInterface.Text = "Check Connection"
        BtnParaCheckInterface.UseVisualStyleBackColor = True
        BtnParaCheckInterface.Visible = False

        BtnParaMeasure.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        BtnParaMeasure.BackColor = System.Drawing.SystemColors.Control
        BtnParaMeasure.Enabled = False
        BtnParaMeasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnParaMeasure.ForeColor = System.Drawing.Color.ForestGreen
        BtnParaMeasure.Location = New System.Drawing.Point(16, 609)
        BtnParaMeasure.Name = "BtnParaMeasure"
        BtnParaMeasure.Size = New System.Drawing.Size(110, 22)
        BtnParaMeasure.TabIndex = 9
        BtnParaMeasure.Text = "Start Measure"
        BtnParaMeasure.UseVisualStyleBackColor = False
        BtnParaMeasure.Visible = False

        TxtParaInterfaceState.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TxtParaInterfaceState.Appearance = System.Windows.Forms.Appearance.Button
        TxtParaInterfaceState.AutoSize = True
        TxtParaInterfaceState.BackColor = System.Drawing.Color.Coral
        TxtParaInterfaceState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TxtParaInterfaceState.Location = New System.Drawing.Point(560, 609)
        TxtParaInterfaceState.MaximumSize = New System.Drawing.Size(0, 22)
        TxtParaInterfaceState.MinimumSize = New System.Drawing.Size(206, 20)
        TxtParaInterfaceState.Name = "TxtParaInterfaceState"
        TxtParaInterfaceState.Size = New System.Drawing.Size(206, 22)
        TxtParaInterfaceState.TabIndex = 11
        TxtParaInterfaceState.TabStop = True
        TxtParaInterfaceState.Text = "No Connection / Offline"
        TxtParaInterfaceState.UseVisualStyleBackColor = False

        '
        'frmMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 637)
        Me.Controls.Add(Me.TxtParaInterfaceState)
        Me.Controls.Add(Me.BtnParaMeasure)
        Me.Controls.Add(Me.BtnParaCheckInterface)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TxtParaPrgVersion)
        Me.Controls.Add(Me.BtnParaBreak)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(940, 675)
        Me.Name = "frmMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acme Labs"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GrpPara.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpParaSettingGeneral.ResumeLayout(False)
        Me.GrpParaAdjustCh3.ResumeLayout(False)
        Me.GrpParaAdjustCh3.PerformLayout()
        Me.GrpParaAdjustCh2.ResumeLayout(False)
        Me.GrpParaAdjustCh2.PerformLayout()
        Me.GrpParaFileSetting.ResumeLayout(False)
        Me.GrpParaFileSetting.PerformLayout()
        Me.GrpParaSettingMeasure.ResumeLayout(False)
        Me.GrpParaSettingMeasure.PerformLayout()
        Me.GrpParaAdjust.ResumeLayout(False)
        Me.GrpParaAdjust.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GrpCh3o.ResumeLayout(False)
        Me.GrpCh3o.PerformLayout()
        CType(Me.ChartCh3o, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCh3oTempHeat.ResumeLayout(False)
        Me.GrpCh3oTempHeat.PerformLayout()
        Me.GrpCh2o.ResumeLayout(False)
        Me.GrpCh2o.PerformLayout()
        CType(Me.ChartCh2o, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCh2oTempHeat.ResumeLayout(False)
        Me.GrpCh2oTempHeat.PerformLayout()
        Me.GrpCh1o.ResumeLayout(False)
        Me.GrpCh1o.PerformLayout()
        CType(Me.ChartCh1o, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCh1oTempHeat.ResumeLayout(False)
        Me.GrpCh1oTempHeat.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GrpCh1.ResumeLayout(False)
        Me.GrpCh1.PerformLayout()
        CType(Me.ChartCh1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCh1TempHeat.ResumeLayout(False)
        Me.GrpCh1TempHeat.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GrpCh2.ResumeLayout(False)
        Me.GrpCh2.PerformLayout()
        CType(Me.ChartCh2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCh2TempHeat.ResumeLayout(False)
        Me.GrpCh2TempHeat.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GrpCh3.ResumeLayout(False)
        Me.GrpCh3.PerformLayout()
        CType(Me.ChartCh3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCh3TempHeat.ResumeLayout(False)
        Me.GrpCh3TempHeat.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.ChartLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.GrpProtokoll.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GrpBoxChart.ResumeLayout(False)
        Me.GrpBoxChart.PerformLayout()
        Me.GrpBoxInterface.ResumeLayout(False)
        Me.GrpBoxGetValue.ResumeLayout(False)
        Me.GrpBoxSetValue.ResumeLayout(False)
        Me.GrpBoxSetValue.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
