' Drives the main form for up to three measuring channels. It loads channel settings from an INI
' file in the program folder, resets each channel's displays and run state, and plots live
' temperature points and gel-point marker lines onto paired charts. Axis limits are kept per
' channel in module fields and are copied into the shared intAxisXMax and intAxisYMax scratch
' fields while a point is plotted, so those two fields hold only one channel's limits at a time.
' The log-file part lists the CSV files of the data folder in a grid, one row per file built from
' its leading lines. It lets the user check up to seven rows to show, delete or draw into the
' seven series of ChartLog.
Option Strict Off
Option Explicit On

Imports System
Imports System.IO
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting


''' <summary>
''' Every method writes directly into frmMaster controls, so these routines need that form to be
''' loaded.
''' </summary>
Module modFrmCtrl

    ''' <summary>
    ''' Full path of the INI file, set by initFormLoad to the program's startup folder; clsAppIni is
    ''' pointed at the same path.
    ''' </summary>
    Public strIniPath As String
    ''' <summary>
    ''' Starts True and becomes False only when the INI's General/HideEnviroment value reads FALSE
    ''' in any letter case.
    ''' </summary>
    Public bolHideTab As Boolean = True
    ''' <summary>
    ''' Starts at 1; initFormLoad raises it to 3 when General/Channel is "3" and never lowers it
    ''' again.
    ''' </summary>
    Public intCountChannel As Integer = 1
    ''' <summary>
    ''' Index into ComboParaLanguage; initFormLoad resets it to 0 before reading the INI, and it
    ''' must stay within the combo's item range.
    ''' </summary>
    Public intLanguage As Integer = 0
    ''' <summary>
    ''' Kept as text and copied straight into TxtParaInterval; "1" is the value used when no INI
    ''' exists.
    ''' </summary>
    Public strMeasureInterval As String = "1"
    Public clsAppIni As New clsIniDatei


    ''' <summary>
    ''' X limits are in minutes. intAxisXMax is scratch shared by all channels and by the log chart,
    ''' while the Ch1 to Ch3 fields hold each live channel's limit between points.
    ''' </summary>
    Public intAxisXMaxStart As Integer = 5
    Public intAxisXMax As Integer = intAxisXMaxStart
    Public intAxisXMaxCh1 As Integer = intAxisXMaxStart
    Public intAxisXMaxCh2 As Integer = intAxisXMaxStart
    Public intAxisXMaxCh3 As Integer = intAxisXMaxStart
    Public intAxisXInterval As Integer = 1
    Public dblOffSetTemp As Double = 21 'tOffSet Machine on Chart

    ''' <summary>
    ''' Y limits are in °C, with the same scratch and per-channel split as the X limits. Interval1
    ''' (5) is used up to 80 °C and Interval2 (10) above that.
    ''' </summary>
    Public intAxisYMaxStart As Integer = 60
    Public intAxisYMax As Integer = intAxisYMaxStart
    Public intAxisYMaxCh1 As Integer = intAxisYMaxStart
    Public intAxisYMaxCh2 As Integer = intAxisYMaxStart
    Public intAxisYMaxCh3 As Integer = intAxisYMaxStart
    Public intAxisYInterval1 As Integer = 5
    Public intAxisYInterval2 As Integer = 10

    ''' <summary>
    ''' Elapsed seconds of the channel being plotted, copied in by setMeasuringPt only to drive the
    ''' X-axis growth loop.
    ''' </summary>
    Public diffSecondsTemp As Long
    ''' <summary>
    ''' Used by logFilesList as the index of the next grid column to fill while reading one file's
    ''' leading lines, not as a count of grid rows.
    ''' </summary>
    Public intRowCount As Integer

    ''' <summary>
    ''' Loads the INI settings for one channel (1 to 3) into frmMaster and, when the file exists,
    ''' rebuilds the log-file list. With no INI it only sets defaults for that channel; other
    ''' channel numbers change only the shared fields.
    ''' </summary>
    Sub initFormLoad(ByVal intChannel As Integer)

        ' Reset before reading so that a missing INI leaves language 0 and interval "1" rather
        ' than values from an earlier call.
        intLanguage = 0
        strMeasureInterval = "1"

        ' The INI lives beside the executable, and Pfad must be set before any WertLesen call so
        ' that every read uses this path.
        strIniPath = Application.StartupPath & "\ValdeNia.ini"
        clsAppIni.Pfad = strIniPath

        If File.Exists(strIniPath) Then

            'tracing INI values
            If Trim$(clsAppIni.WertLesen("General", "Channel", "", 1024)) = "3" Then
                intCountChannel = 3
            End If

            If UCase$(Trim$(clsAppIni.WertLesen("General", "HideEnviroment", "", 1024))) = "FALSE" Then
                bolHideTab = False
            End If

            ' Option Strict Off lets the returned text convert implicitly to Integer here, so this
            ' key has to hold a number.
            intLanguage = clsAppIni.WertLesen("Tab-Settings", "Language", "", 1024) 'master
            strMeasureInterval = clsAppIni.WertLesen("Tab-Settings", "Measurement-Interval", "", 1024) 'masteruse
            frmMaster.TxtParaStopp1.Text = clsAppIni.WertLesen("Tab-Settings", "Stopp-Temp", "", 1024) 'master
            frmMaster.TxtParaStopp2.Text = clsAppIni.WertLesen("Tab-Settings", "Stopp-Delay", "", 1024) 'master
            ' The data folder must be filled in before logFilesList runs at the end of this
            ' branch, because that method enumerates this text box's path.
            frmMaster.TxtParaFilePath.Text = clsAppIni.WertLesen("Tab-Settings", "MeasurementDataDir", "", 1024) 'masteruse
            frmMaster.TxtParaFileNr.Text = "" 'master

            ' Each channel block fills two sets of text boxes with the same INI values: the plain
            ' ones and the ones with an extra "o" in the name.
            If intChannel = 1 Then
                frmMaster.TxtParaAdjust1.Text = "waiting ..."
                frmMaster.TxtParaAdjust2.Text = "waiting ..."
                frmMaster.TxtCh1Product.Text = clsAppIni.WertLesen("Tab-Channel1", "Product-Name", "", 1024) 'save-ini
                frmMaster.TxtCh1ChargeNr.Text = clsAppIni.WertLesen("Tab-Channel1", "Charge-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh1TestNr.Text = clsAppIni.WertLesen("Tab-Channel1", "Test-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh1MixRatio.Text = clsAppIni.WertLesen("Tab-Channel1", "Mixture-Ratio", "", 1024)  'save-ini
                frmMaster.TxtCh1TestQuant.Text = clsAppIni.WertLesen("Tab-Channel1", "Product-Quantity", "", 1024)  'save-ini
                frmMaster.TxtCh1oProduct.Text = clsAppIni.WertLesen("Tab-Channel1", "Product-Name", "", 1024) 'save-ini
                frmMaster.TxtCh1oChargeNr.Text = clsAppIni.WertLesen("Tab-Channel1", "Charge-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh1oTestNr.Text = clsAppIni.WertLesen("Tab-Channel1", "Test-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh1oMixRatio.Text = clsAppIni.WertLesen("Tab-Channel1", "Mixture-Ratio", "", 1024)  'save-ini
                frmMaster.TxtCh1oTestQuant.Text = clsAppIni.WertLesen("Tab-Channel1", "Product-Quantity", "", 1024)  'save-ini
                ' Checked is assigned from text through implicit conversion, so With-Product-Temp
                ' and With-Heating must hold True or False.
                frmMaster.CheckCh1Temp.Checked = clsAppIni.WertLesen("Tab-Channel1", "With-Product-Temp", "", 1024)
                frmMaster.CheckCh1Heat.Checked = clsAppIni.WertLesen("Tab-Channel1", "With-Heating", "", 1024)
                frmMaster.TxtCh1SetHeatSV1.Text = clsAppIni.WertLesen("Tab-Channel1", "Heating-Temp", "", 1024) 'save-ini
            End If

            If intChannel = 2 Then
                frmMaster.TxtParaAdjust1Ch2.Text = "waiting ..."
                frmMaster.TxtParaAdjust2Ch2.Text = "waiting ..."
                frmMaster.TxtCh2Product.Text = clsAppIni.WertLesen("Tab-Channel2", "Product-Name", "", 1024) 'save-ini
                frmMaster.TxtCh2ChargeNr.Text = clsAppIni.WertLesen("Tab-Channel2", "Charge-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh2TestNr.Text = clsAppIni.WertLesen("Tab-Channel2", "Test-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh2MixRatio.Text = clsAppIni.WertLesen("Tab-Channel2", "Mixture-Ratio", "", 1024)  'save-ini
                frmMaster.TxtCh2TestQuant.Text = clsAppIni.WertLesen("Tab-Channel2", "Product-Quantity", "", 1024)  'save-ini
                frmMaster.TxtCh2oProduct.Text = clsAppIni.WertLesen("Tab-Channel2", "Product-Name", "", 1024) 'save-ini
                frmMaster.TxtCh2oChargeNr.Text = clsAppIni.WertLesen("Tab-Channel2", "Charge-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh2oTestNr.Text = clsAppIni.WertLesen("Tab-Channel2", "Test-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh2oMixRatio.Text = clsAppIni.WertLesen("Tab-Channel2", "Mixture-Ratio", "", 1024)  'save-ini
                frmMaster.TxtCh2oTestQuant.Text = clsAppIni.WertLesen("Tab-Channel2", "Product-Quantity", "", 1024)  'save-ini
                frmMaster.CheckCh2Temp.Checked = clsAppIni.WertLesen("Tab-Channel2", "With-Product-Temp", "", 1024)
                frmMaster.CheckCh2Heat.Checked = clsAppIni.WertLesen("Tab-Channel2", "With-Heating", "", 1024)
                frmMaster.TxtCh2SetHeatSV1.Text = clsAppIni.WertLesen("Tab-Channel2", "Heating-Temp", "", 1024) 'save-ini
            End If

            If intChannel = 3 Then
                frmMaster.TxtParaAdjust1Ch3.Text = "waiting ..."
                frmMaster.TxtParaAdjust2Ch3.Text = "waiting ..."
                frmMaster.TxtCh3Product.Text = clsAppIni.WertLesen("Tab-Channel3", "Product-Name", "", 1024) 'save-ini
                frmMaster.TxtCh3ChargeNr.Text = clsAppIni.WertLesen("Tab-Channel3", "Charge-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh3TestNr.Text = clsAppIni.WertLesen("Tab-Channel3", "Test-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh3MixRatio.Text = clsAppIni.WertLesen("Tab-Channel3", "Mixture-Ratio", "", 1024)  'save-ini
                frmMaster.TxtCh3TestQuant.Text = clsAppIni.WertLesen("Tab-Channel3", "Product-Quantity", "", 1024)  'save-ini

                frmMaster.TxtCh3oProduct.Text = clsAppIni.WertLesen("Tab-Channel3", "Product-Name", "", 1024) 'save-ini
                frmMaster.TxtCh3oChargeNr.Text = clsAppIni.WertLesen("Tab-Channel3", "Charge-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh3oTestNr.Text = clsAppIni.WertLesen("Tab-Channel3", "Test-Nr", "", 1024)  'save-ini
                frmMaster.TxtCh3oMixRatio.Text = clsAppIni.WertLesen("Tab-Channel3", "Mixture-Ratio", "", 1024)  'save-ini
                frmMaster.TxtCh3oTestQuant.Text = clsAppIni.WertLesen("Tab-Channel3", "Product-Quantity", "", 1024)  'save-ini

                frmMaster.CheckCh3Temp.Checked = clsAppIni.WertLesen("Tab-Channel3", "With-Product-Temp", "", 1024)
                frmMaster.CheckCh3Heat.Checked = clsAppIni.WertLesen("Tab-Channel3", "With-Heating", "", 1024)
                frmMaster.TxtCh3SetHeatSV1.Text = clsAppIni.WertLesen("Tab-Channel3", "Heating-Temp", "", 1024) 'save-ini
            End If

            ' Reached only when the INI exists; without it the data folder is not read and the
            ' grid stays as it is.
            logFilesList()

        Else 'no initfile exists
            'Neustart
            frmMaster.TxtParaFileNr.Text = "" 'master
            ' No INI: both option boxes default to checked, and the heating setpoint is left blank
            ' for the user to enter.
            If intChannel = 1 Then
                frmMaster.TxtParaAdjust1.Text = "waiting ..."
                frmMaster.TxtParaAdjust2.Text = "waiting ..."
                frmMaster.CheckCh1Temp.Checked = True
                frmMaster.CheckCh1Heat.Checked = True
                frmMaster.TxtCh1SetHeatSV1.Text = ""
            End If

            If intChannel = 2 Then
                frmMaster.TxtParaAdjust1Ch2.Text = "waiting ..."
                frmMaster.TxtParaAdjust2Ch2.Text = "waiting ..."
                frmMaster.CheckCh2Temp.Checked = True
                frmMaster.CheckCh2Heat.Checked = True
                frmMaster.TxtCh2SetHeatSV1.Text = ""
            End If
            If intChannel = 3 Then
                frmMaster.TxtParaAdjust1Ch3.Text = "waiting ..."
                frmMaster.TxtParaAdjust2Ch3.Text = "waiting ..."
                frmMaster.CheckCh3Temp.Checked = True
                frmMaster.CheckCh3Heat.Checked = True
                frmMaster.TxtCh3SetHeatSV1.Text = ""
            End If

        End If

        ' Runs in both branches, so these two controls always show the values chosen above, either
        ' from the INI or from the reset defaults.
        frmMaster.TxtParaInterval.Text = strMeasureInterval
        frmMaster.ComboParaLanguage.SelectedIndex = intLanguage

        ' Called last, after every field for the channel has been filled.
        measuringFieldsLogic(intChannel)

    End Sub

    ''' <summary>
    ''' Puts one channel back to its idle state before a run. All result and status boxes show
    ''' "waiting ...", status colours return to the system control colour, the test date becomes
    ''' today, and the channel's run counters and flags are zeroed.
    ''' </summary>
    Sub initForm(ByVal intChannel As Integer)

        If intChannel = 1 Then

            frmMaster.TxtCh1StateHeat.Text = "waiting ..."
            frmMaster.TxtCh1StateHeat.BackColor = SystemColors.Control
            frmMaster.TxtCh1StateMeasure.Text = "waiting ..."
            frmMaster.TxtCh1StateMeasure.BackColor = SystemColors.Control
            frmMaster.TxtCh1Alarm.Text = "waiting ..."
            frmMaster.TxtCh1Alarm.BackColor = SystemColors.Control
            frmMaster.TxtCh1TestStart.Text = "waiting ..."
            frmMaster.TxtCh1GelTime.Text = "waiting ..."
            frmMaster.TxtCh1StartTemp.Text = "waiting ..."
            frmMaster.TxtCh1TestTime.Text = "waiting ..."
            frmMaster.TxtCh1Tmax.Text = "waiting ..."
            frmMaster.TxtCh1tTmax.Text = "waiting ..."
            frmMaster.TxtCh1LogFile.Text = "waiting ..."
            ' ToShortDateString uses the current culture's short date pattern.
            frmMaster.TxtCh1TestDate.Text = DateTime.Now.ToShortDateString

            frmMaster.TxtCh1oStateHeat.Text = "waiting ..."
            frmMaster.TxtCh1oStateHeat.BackColor = SystemColors.Control
            frmMaster.TxtCh1oStateMeasure.Text = "waiting ..."
            frmMaster.TxtCh1oStateMeasure.BackColor = SystemColors.Control
            frmMaster.TxtCh1oAlarm.Text = "waiting ..."
            frmMaster.TxtCh1oAlarm.BackColor = SystemColors.Control
            frmMaster.TxtCh1oTestStart.Text = "waiting ..."
            frmMaster.TxtCh1oGelTime.Text = "waiting ..."
            frmMaster.TxtCh1oStartTemp.Text = "waiting ..."
            frmMaster.TxtCh1oTestTime.Text = "waiting ..."
            frmMaster.TxtCh1oTmax.Text = "waiting ..."
            frmMaster.TxtCh1otTmax.Text = "waiting ..."
            frmMaster.TxtCh1oLogFile.Text = "waiting ..."
            frmMaster.TxtCh1oTestDate.Text = DateTime.Now.ToShortDateString

            ' The product temperature and heating setpoint readouts are cleared only while bolCh1
            ' is False; otherwise their current values stay on screen.
            If bolCh1 = False Then
                frmMaster.TxtCh1ProdTemp.Text = "waiting ..."
                frmMaster.TxtCh1oProdTemp.Text = "waiting ..."
                frmMaster.TxtCh1GetHeatSV1.Text = "waiting ..."
                frmMaster.TxtCh1oGetHeatSV1.Text = "waiting ..."
            End If

            ' Clears the channel's run state so that a new run starts with no elapsed seconds, no
            ' gel point and Tmax at 0.
            bolIsStartedCh1 = False
            bolAbbrechenCh1 = False
            intMeasureStateCh1 = 0
            lngmeasureSecCh1 = 0
            lngGelTimeCh1 = 0
            lngGelTempCh1 = 0
            dblTmaxCh1 = 0

        End If

        ' Same steps as channel 1, using the Ch2 controls, bolCh2 and the Ch2 run fields.
        If intChannel = 2 Then

            frmMaster.TxtCh2StateHeat.Text = "waiting ..."
            frmMaster.TxtCh2StateHeat.BackColor = SystemColors.Control
            frmMaster.TxtCh2StateMeasure.Text = "waiting ..."
            frmMaster.TxtCh2StateMeasure.BackColor = SystemColors.Control
            frmMaster.TxtCh2Alarm.Text = "waiting ..."
            frmMaster.TxtCh2Alarm.BackColor = SystemColors.Control
            frmMaster.TxtCh2TestStart.Text = "waiting ..."
            frmMaster.TxtCh2GelTime.Text = "waiting ..."
            frmMaster.TxtCh2StartTemp.Text = "waiting ..."
            frmMaster.TxtCh2TestTime.Text = "waiting ..."
            frmMaster.TxtCh2Tmax.Text = "waiting ..."
            frmMaster.TxtCh2tTmax.Text = "waiting ..."
            frmMaster.TxtCh2LogFile.Text = "waiting ..."
            frmMaster.TxtCh2TestDate.Text = DateTime.Now.ToShortDateString

            frmMaster.TxtCh2oStateHeat.Text = "waiting ..."
            frmMaster.TxtCh2oStateHeat.BackColor = SystemColors.Control
            frmMaster.TxtCh2oStateMeasure.Text = "waiting ..."
            frmMaster.TxtCh2oStateMeasure.BackColor = SystemColors.Control
            frmMaster.TxtCh2oAlarm.Text = "waiting ..."
            frmMaster.TxtCh2oAlarm.BackColor = SystemColors.Control
            frmMaster.TxtCh2oTestStart.Text = "waiting ..."
            frmMaster.TxtCh2oGelTime.Text = "waiting ..."
            frmMaster.TxtCh2oStartTemp.Text = "waiting ..."
            frmMaster.TxtCh2oTestTime.Text = "waiting ..."
            frmMaster.TxtCh2oTmax.Text = "waiting ..."
            frmMaster.TxtCh2otTmax.Text = "waiting ..."
            frmMaster.TxtCh2oLogFile.Text = "waiting ..."
            frmMaster.TxtCh2oTestDate.Text = DateTime.Now.ToShortDateString

            If bolCh2 = False Then
                frmMaster.TxtCh2ProdTemp.Text = "waiting ..."
                frmMaster.TxtCh2oProdTemp.Text = "waiting ..."
                frmMaster.TxtCh2GetHeatSV1.Text = "waiting ..."
                frmMaster.TxtCh2oGetHeatSV1.Text = "waiting ..."
            End If

            bolIsStartedCh2 = False
            bolAbbrechenCh2 = False
            intMeasureStateCh2 = 0
            lngmeasureSecCh2 = 0
            lngGelTimeCh2 = 0
            lngGelTempCh2 = 0
            dblTmaxCh2 = 0

        End If

        ' Same steps as channel 1, using the Ch3 controls, bolCh3 and the Ch3 run fields.
        If intChannel = 3 Then

            frmMaster.TxtCh3StateHeat.Text = "waiting ..."
            frmMaster.TxtCh3StateHeat.BackColor = SystemColors.Control
            frmMaster.TxtCh3StateMeasure.Text = "waiting ..."
            frmMaster.TxtCh3StateMeasure.BackColor = SystemColors.Control
            frmMaster.TxtCh3Alarm.Text = "waiting ..."
            frmMaster.TxtCh3Alarm.BackColor = SystemColors.Control
            frmMaster.TxtCh3TestStart.Text = "waiting ..."
            frmMaster.TxtCh3GelTime.Text = "waiting ..."
            frmMaster.TxtCh3StartTemp.Text = "waiting ..."
            frmMaster.TxtCh3TestTime.Text = "waiting ..."
            frmMaster.TxtCh3Tmax.Text = "waiting ..."
            frmMaster.TxtCh3tTmax.Text = "waiting ..."
            frmMaster.TxtCh3LogFile.Text = "waiting ..."
            frmMaster.TxtCh3TestDate.Text = DateTime.Now.ToShortDateString

            frmMaster.TxtCh3oStateHeat.Text = "waiting ..."
            frmMaster.TxtCh3oStateHeat.BackColor = SystemColors.Control
            frmMaster.TxtCh3oStateMeasure.Text = "waiting ..."
            frmMaster.TxtCh3oStateMeasure.BackColor = SystemColors.Control
            frmMaster.TxtCh3oAlarm.Text = "waiting ..."
            frmMaster.TxtCh3oAlarm.BackColor = SystemColors.Control
            frmMaster.TxtCh3oTestStart.Text = "waiting ..."
            frmMaster.TxtCh3oGelTime.Text = "waiting ..."
            frmMaster.TxtCh3oStartTemp.Text = "waiting ..."
            frmMaster.TxtCh3oTestTime.Text = "waiting ..."
            frmMaster.TxtCh3oTmax.Text = "waiting ..."
            frmMaster.TxtCh3otTmax.Text = "waiting ..."
            frmMaster.TxtCh3oLogFile.Text = "waiting ..."
            frmMaster.TxtCh3oTestDate.Text = DateTime.Now.ToShortDateString

            If bolCh3 = False Then
                frmMaster.TxtCh3ProdTemp.Text = "waiting ..."
                frmMaster.TxtCh3oProdTemp.Text = "waiting ..."
                frmMaster.TxtCh3GetHeatSV1.Text = "waiting ..."
                frmMaster.TxtCh3oGetHeatSV1.Text = "waiting ..."
            End If

            bolIsStartedCh3 = False
            bolAbbrechenCh3 = False
            intMeasureStateCh3 = 0
            lngmeasureSecCh3 = 0
            lngGelTimeCh3 = 0
            lngGelTempCh3 = 0
            dblTmaxCh3 = 0

        End If

    End Sub

    ''' <summary>
    ''' Sets a chart to the starting view: X runs from 0 to intAxisXMaxStart minutes in steps of
    ''' intAxisXInterval, Y runs from 0 to intAxisYMaxStart °C in steps of intAxisYInterval1, and
    ''' cursor selection is allowed only along X.
    ''' </summary>
    Sub initChart(ByVal chartName As Chart)

        chartName.ChartAreas(0).AxisX.Minimum = 0
        chartName.ChartAreas(0).AxisX.Maximum = intAxisXMaxStart
        chartName.ChartAreas(0).AxisX.Interval = intAxisXInterval
        chartName.ChartAreas(0).CursorX.IsUserEnabled = True
        chartName.ChartAreas(0).CursorX.IsUserSelectionEnabled = True

        chartName.ChartAreas(0).AxisY.Minimum = 0
        chartName.ChartAreas(0).AxisY.Maximum = intAxisYMaxStart
        chartName.ChartAreas(0).AxisY.Interval = intAxisYInterval1
        chartName.ChartAreas(0).CursorY.IsUserEnabled = False
        chartName.ChartAreas(0).CursorY.IsUserSelectionEnabled = False

        ' Seeds series 0 with an origin point so that the curve starts at (0, 0).
        chartName.Series(0).Points.AddXY(0, 0)

        ' Matched by control name. For the log chart only the first of its seven series stays
        ' visible until logFilesToGraph enables the ones it fills.
        If chartName.Name = "ChartLog" Then

            frmMaster.ChartLog.Series(0).Enabled = True
            frmMaster.ChartLog.Series(1).Enabled = False
            frmMaster.ChartLog.Series(2).Enabled = False
            frmMaster.ChartLog.Series(3).Enabled = False
            frmMaster.ChartLog.Series(4).Enabled = False
            frmMaster.ChartLog.Series(5).Enabled = False
            frmMaster.ChartLog.Series(6).Enabled = False

        End If

        ' Every stored limit is reset, not only the one for this chart's channel, so initialising
        ' one channel's chart also returns the other channels' saved limits to the start values.
        intAxisXMax = intAxisXMaxStart
        intAxisXMaxCh1 = intAxisXMaxStart
        intAxisXMaxCh2 = intAxisXMaxStart
        intAxisXMaxCh3 = intAxisXMaxStart
        intAxisYMax = intAxisYMaxStart
        intAxisYMaxCh1 = intAxisYMaxStart
        intAxisYMaxCh2 = intAxisYMaxStart
        intAxisYMaxCh3 = intAxisYMaxStart

    End Sub

    ''' <summary>
    ''' Adds one temperature reading at the channel's elapsed time to both charts passed in, first
    ''' widening the axes so that the point fits.
    ''' </summary>
    Sub setMeasuringPt(ByRef chartChNrX As Chart, ByRef chartChNrXo As Chart, ByVal intChannel As Integer, ByVal dblTempChNrX As Double)

        ' Readings above 400 °C are dropped entirely: no point is added and no axis changes.
        If dblTempChNrX > 400 Then
            Exit Sub
        End If

        ' Loads the channel's saved limits into the shared scratch fields; the loops below work on
        ' those, and the results are written back at the end.
        If intChannel = 1 Then
            diffSecondsTemp = diffSecondsCh1
            intAxisXMax = intAxisXMaxCh1
            intAxisYMax = intAxisYMaxCh1
        End If

        If intChannel = 2 Then
            diffSecondsTemp = diffSecondsCh2
            intAxisXMax = intAxisXMaxCh2
            intAxisYMax = intAxisYMaxCh2
        End If

        If intChannel = 3 Then
            diffSecondsTemp = diffSecondsCh3
            intAxisXMax = intAxisXMaxCh3
            intAxisYMax = intAxisYMaxCh3
        End If


        ' Grows X in 5-minute steps until the elapsed minutes fit. For 1900 s (31.67 min),
        ' starting from 5, the limit goes 10, 15, 20, 25, 30, 35 and stops at 35, which gives an
        ' interval of 5.
        While (diffSecondsTemp / 60) > intAxisXMax

            intAxisXMax = intAxisXMax + 5
            chartChNrX.ChartAreas(0).AxisX.Maximum = intAxisXMax
            chartChNrXo.ChartAreas(0).AxisX.Maximum = intAxisXMax

            ' Tick interval by new limit: above 420 gives 60, above 150 gives 30, above 90 gives
            ' 10, above 30 gives 5, above 20 gives 2, otherwise 1. Both charts always get the same
            ' values.
            If intAxisXMax > 420 Then
                chartChNrX.ChartAreas(0).AxisX.Interval = 60
                chartChNrXo.ChartAreas(0).AxisX.Interval = 60
            ElseIf intAxisXMax > 150 Then
                chartChNrX.ChartAreas(0).AxisX.Interval = 30
                chartChNrXo.ChartAreas(0).AxisX.Interval = 30
            ElseIf intAxisXMax > 90 Then
                chartChNrX.ChartAreas(0).AxisX.Interval = 10
                chartChNrXo.ChartAreas(0).AxisX.Interval = 10
            ElseIf intAxisXMax > 30 Then
                chartChNrX.ChartAreas(0).AxisX.Interval = 5
                chartChNrXo.ChartAreas(0).AxisX.Interval = 5
            ElseIf intAxisXMax > 20 Then
                chartChNrX.ChartAreas(0).AxisX.Interval = 2
                chartChNrXo.ChartAreas(0).AxisX.Interval = 2
            Else
                chartChNrX.ChartAreas(0).AxisX.Interval = 1
                chartChNrXo.ChartAreas(0).AxisX.Interval = 1
            End If

        End While

        ' Grows Y in 10 °C steps until the rounded reading plus 1 fits. For 85 °C, CInt(86) = 86,
        ' so 60 becomes 70, then 80, then 90.
        While CInt(dblTempChNrX + 1) > intAxisYMax

            intAxisYMax = intAxisYMax + 10
            chartChNrX.ChartAreas(0).AxisY.Maximum = intAxisYMax
            chartChNrXo.ChartAreas(0).AxisY.Maximum = intAxisYMax

            ' Once the limit passes 80 °C the interval switches to 10; this method never sets it
            ' back to 5, only initChart does.
            If intAxisYMax > 80 Then
                chartChNrX.ChartAreas(0).AxisY.Interval = intAxisYInterval2
                chartChNrXo.ChartAreas(0).AxisY.Interval = intAxisYInterval2
            End If

        End While

        ' X is elapsed minutes as a Double, so 750 s is plotted at 12.5.
        If intChannel = 1 Then
            chartChNrX.Series(0).Points.AddXY(diffSecondsCh1 / 60, dblTempChNrX)
            chartChNrXo.Series(0).Points.AddXY(diffSecondsCh1 / 60, dblTempChNrX)
            ' Saving back keeps each channel's limits separate even though all three channels
            ' share the scratch fields.
            intAxisXMaxCh1 = intAxisXMax
            intAxisYMaxCh1 = intAxisYMax
        End If

        If intChannel = 2 Then
            chartChNrX.Series(0).Points.AddXY(diffSecondsCh2 / 60, dblTempChNrX)
            chartChNrXo.Series(0).Points.AddXY(diffSecondsCh2 / 60, dblTempChNrX)
            intAxisXMaxCh2 = intAxisXMax
            intAxisYMaxCh2 = intAxisYMax
        End If

        If intChannel = 3 Then
            chartChNrX.Series(0).Points.AddXY(diffSecondsCh3 / 60, dblTempChNrX)
            chartChNrXo.Series(0).Points.AddXY(diffSecondsCh3 / 60, dblTempChNrX)
            intAxisXMaxCh3 = intAxisXMax
            intAxisYMaxCh3 = intAxisYMax
        End If

    End Sub

    ''' <summary>
    ''' Marks the gel point on both charts with a vertical line in series 1 at the channel's current
    ''' elapsed minutes, labelled with the channel's measureTime value and the temperature.
    ''' </summary>
    Sub setGelPtLine(ByRef chartChNrX As Chart, ByRef chartChNrXo As Chart, ByVal intChannel As Integer, ByVal dblTempChNrX As Double)

        ' A reading above 400 is drawn 5 below intAxisYMax, which holds the limit left by the most
        ' recent setMeasuringPt or logFilesToGraph call, not necessarily this channel's limit.
        If dblTempChNrX > 400 Then
            dblTempChNrX = intAxisYMax - 5
        End If

        If intChannel = 1 Then
            ' Two points at the same X, from 0 up to the reading plus 1, form the line. For
            ' example, 750 s and 48.3 °C give (12.5, 0) and (12.5, 49.3).
            chartChNrX.Series(1).Points.AddXY(diffSecondsCh1 / 60, 0)
            chartChNrX.Series(1).Points.AddXY(diffSecondsCh1 / 60, dblTempChNrX + 1)
            ' Points(1) is the second point of the series, so the label lands on the top of this
            ' line only when series 1 was empty before the call.
            chartChNrX.Series(1).Points(1).Label = measureTimeCh1 & "  " & dblTempChNrX & "°C"

            chartChNrXo.Series(1).Points.AddXY(diffSecondsCh1 / 60, 0)
            chartChNrXo.Series(1).Points.AddXY(diffSecondsCh1 / 60, dblTempChNrX + 1)
            chartChNrXo.Series(1).Points(1).Label = measureTimeCh1 & "  " & dblTempChNrX & "°C"
        End If

        If intChannel = 2 Then
            chartChNrX.Series(1).Points.AddXY(diffSecondsCh2 / 60, 0)
            chartChNrX.Series(1).Points.AddXY(diffSecondsCh2 / 60, dblTempChNrX + 1)
            chartChNrX.Series(1).Points(1).Label = measureTimeCh2 & "  " & dblTempChNrX & "°C"

            chartChNrXo.Series(1).Points.AddXY(diffSecondsCh2 / 60, 0)
            chartChNrXo.Series(1).Points.AddXY(diffSecondsCh2 / 60, dblTempChNrX + 1)
            chartChNrXo.Series(1).Points(1).Label = measureTimeCh2 & "  " & dblTempChNrX & "°C"
        End If

        If intChannel = 3 Then
            chartChNrX.Series(1).Points.AddXY(diffSecondsCh3 / 60, 0)
            chartChNrX.Series(1).Points.AddXY(diffSecondsCh3 / 60, dblTempChNrX + 1)
            chartChNrX.Series(1).Points(1).Label = measureTimeCh3 & "  " & dblTempChNrX & "°C"

            chartChNrXo.Series(1).Points.AddXY(diffSecondsCh3 / 60, 0)
            chartChNrXo.Series(1).Points.AddXY(diffSecondsCh3 / 60, dblTempChNrX + 1)
            chartChNrXo.Series(1).Points(1).Label = measureTimeCh3 & "  " & dblTempChNrX & "°C"
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 with one row per CSV file in the top level of the data folder. Each
    ''' row holds a checkbox, twelve values taken from the file's leading lines, and the file path
    ''' in the last column; the rows are then sorted by path.
    ''' </summary>
    Sub logFilesList()

        Dim chk As System.Windows.Forms.DataGridViewCheckBoxColumn
        Dim chkStream As StreamReader
        Dim strFileAdd As String
        Dim strFields() As String

        Dim intExtractIn As Integer       'position in log files
        Dim strFilter As String = ""

        ' Any exception outside the per-file Try, such as one from an empty or missing folder
        ' path, is swallowed, and the grid is left as far as it got.
        Try

            ' Deferred LINQ over the folder; only top-level *.csv files are listed.
            Dim files = From chkFile In Directory.EnumerateFiles(frmMaster.TxtParaFilePath.Text, "*.csv", SearchOption.TopDirectoryOnly) _
                        Select chkFile

            intRowCount = 0
            ' Old rows are removed, but the existing columns are kept.
            frmMaster.DataGridView1.Rows.Clear()

            'create the checkbox column 
            chk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
            ReDim strFields(13)

            'add checkbox as first column
            frmMaster.DataGridView1.Columns.Add(chk)
            chk.HeaderText = "Choice"
            chk.Name = "chk"

            ' Setting ColumnCount to 14 adds plain text columns after the checkbox, so indexes 1
            ' to 13 line up with strFields(1) to strFields(13).
            frmMaster.DataGridView1.ColumnCount = 14
            frmMaster.DataGridView1.Columns(1).Name = "Probe"
            frmMaster.DataGridView1.Columns(2).Name = "Charge-Nr."
            frmMaster.DataGridView1.Columns(3).Name = "Test-Nr."
            frmMaster.DataGridView1.Columns(4).Name = "Mix-Ratio"
            frmMaster.DataGridView1.Columns(5).Name = "Test-Quant."
            frmMaster.DataGridView1.Columns(6).Name = "Test-Date"
            frmMaster.DataGridView1.Columns(7).Name = "Start-Time"
            frmMaster.DataGridView1.Columns(8).Name = "Gel-Time"
            frmMaster.DataGridView1.Columns(9).Name = "Start-Temp."
            frmMaster.DataGridView1.Columns(10).Name = "Tmax"
            frmMaster.DataGridView1.Columns(11).Name = "tTmax"
            frmMaster.DataGridView1.Columns(12).Name = "Heiz-Temp."
            frmMaster.DataGridView1.Columns(13).Name = "Log-File"

            frmMaster.DataGridView1.Columns(7).DefaultCellStyle.BackColor = Color.LightSteelBlue
            frmMaster.DataGridView1.Columns(8).DefaultCellStyle.BackColor = Color.LightSteelBlue
            frmMaster.DataGridView1.Columns(9).DefaultCellStyle.BackColor = Color.LightSteelBlue
            frmMaster.DataGridView1.Columns(10).DefaultCellStyle.BackColor = Color.LightSteelBlue
            frmMaster.DataGridView1.Columns(11).DefaultCellStyle.BackColor = Color.LightSteelBlue
            frmMaster.DataGridView1.Columns(12).DefaultCellStyle.BackColor = Color.LightSteelBlue
            frmMaster.DataGridView1.Columns(13).DefaultCellStyle.BackColor = Color.LightSteelBlue

            For Each strFileAdd In files

                ' The field index restarts at 1 for each file, because slot 0 belongs to the
                ' checkbox and slot 13 to the path.
                intRowCount = 1
                '13 Columns for the data-file (1-2-3-4-5-6-7 etc.), looping till no data

                Try

                    chkStream = File.OpenText(strFileAdd)

                    Using chkStream
                        ' Slot 0 feeds the checkbox column with the text of False, and slot 13
                        ' keeps the full path that later deleting and plotting read back.
                        strFields(0) = CStr(False)
                        strFields(13) = strFileAdd
                        ' Reads at most 12 lines. strFields is reused across files, so if a file
                        ' ends early without a "---" line, the unread slots keep the previous
                        ' file's values.
                        While chkStream.Peek >= 0 And intRowCount < 13

                            strFilter = chkStream.ReadLine

                            ' A line containing "---" ends the leading block: the remaining slots
                            ' up to 12 are filled with a placeholder and reading stops.
                            If InStr(strFilter, "---") > 0 Then 'Columns-Header
                                While intRowCount < 13
                                    strFields(intRowCount) = "- - - -"
                                    intRowCount = intRowCount + 1
                                End While
                                Exit While
                            End If

                            ' Takes everything after the first semicolon. For "Product;Resin A"
                            ' (15 characters, ';' at position 8) the length is 7 and Right returns
                            ' "Resin A". A line with no semicolon is kept whole, because InStr
                            ' returns 0.
                            intExtractIn = Len(strFilter) - InStr(strFilter, ";")
                            strFields(intRowCount) = Right(strFilter, intExtractIn)

                            intRowCount = intRowCount + 1
                        End While
                    End Using

                    ' Rows.Add takes the string array as the cell values, in column order.
                    frmMaster.DataGridView1.Rows.Add(strFields)

                Catch ex As Exception
                    ' An unreadable file is reported and skipped, and the loop goes on with the
                    ' next file.
                    MsgBox(strFileAdd & ": konnte nicht geöffnet werden, bitte alle Log-Files schliessen")
                End Try

            Next

            ' Sorts descending on the path text, which needs the column named "Log-File" to exist.
            frmMaster.DataGridView1.Sort(frmMaster.DataGridView1.Columns("Log-File"), ListSortDirection.Descending)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Shows the product, charge and test number of each checked row in its own message box,
    ''' provided no more than seven rows are checked. With none checked, nothing is shown.
    ''' </summary>
    Sub logFilesSelected()

        Dim intI As Integer
        Dim intMesureLimit As Integer = 7
        Dim intSelected As Integer = 0
        Dim intRow As Integer = frmMaster.DataGridView1.Rows.Count

        For intI = 0 To intRow - 1
            If frmMaster.DataGridView1.Rows(intI).Cells(0).Value = True Then
                intSelected = intSelected + 1
            End If
        Next
        ' Uses the same limit of 7 as logFilesDelete and logFilesToGraph.
        If intSelected <= intMesureLimit Then
            For intI = 0 To intRow - 1
                If frmMaster.DataGridView1.Rows(intI).Cells(0).Value = True Then
                    ' With Option Strict Off, + joins the cell values as text.
                    MsgBox(frmMaster.DataGridView1.Rows(intI).Cells(1).Value + " - " + frmMaster.DataGridView1.Rows(intI).Cells(2).Value + " - " + frmMaster.DataGridView1.Rows(intI).Cells(3).Value)
                End If
            Next
        Else
            MsgBox("Es können max. " & intMesureLimit & " selektiert werden")
        End If

    End Sub

    ''' <summary>
    ''' Unchecks every row by writing False into column 0.
    ''' </summary>
    Sub logFilesDeSelect()

        Dim intRow As Integer
        For intRow = 0 To frmMaster.DataGridView1.RowCount - 1
            frmMaster.DataGridView1.Rows(intRow).Cells(0).Value = False
        Next

    End Sub

    ''' <summary>
    ''' After a confirmation, deletes the files of all checked rows from disk, again capped at
    ''' seven, then rebuilds the list.
    ''' </summary>
    Sub logFilesDelete()

        Dim intI As Integer
        Dim intDeleteLimit As Integer = 7
        Dim intSelected As Integer = 0
        Dim intRow As Integer = frmMaster.DataGridView1.Rows.Count

        ' Cancel skips the deletion but still reaches the grid rebuild below.
        If MsgBox("Delete selected Log-File(s): are you shure?", vbOKCancel) = vbOK Then
            For intI = 0 To intRow - 1
                If frmMaster.DataGridView1.Rows(intI).Cells(0).Value = True Then
                    intSelected = intSelected + 1
                End If
            Next
            ' If more than seven rows are checked, nothing is deleted.
            If intSelected <= intDeleteLimit Then
                For intI = 0 To intRow - 1
                    If frmMaster.DataGridView1.Rows(intI).Cells(0).Value = True Then
                        ' Column 13 holds the full path set by logFilesList. No Try surrounds this
                        ' call, so an exception leaves the method before the list is rebuilt.
                        IO.File.Delete(frmMaster.DataGridView1.Rows(intI).Cells(13).Value)
                    End If
                Next
            Else
                MsgBox("Es können max. " & intDeleteLimit & " selektiert werden")
            End If
        End If

        ' Rebuilding reads the folder again, so deleted files drop out of the grid and all
        ' checkmarks are cleared.
        logFilesList()
        frmMaster.Refresh()

    End Sub

    ''' <summary>
    ''' Draws each checked log file as one series of ChartLog, up to seven files. It then sizes both
    ''' axes to the largest time and temperature read and switches to TabPage6.
    ''' </summary>
    Sub logFilesToGraph()

        Dim intI As Integer
        Dim intY As Integer
        Dim intResult As Integer
        Dim intMesureLimit As Integer = 7
        Dim intSelected As Integer = 0
        Dim intRow As Integer = frmMaster.DataGridView1.Rows.Count
        ' Holds the legend texts; entries 0 to 6 are used, one per series.
        Dim strFilename(intMesureLimit) As String
        Dim strFileTime() As String
        Dim strFileValue() As String

        Dim chkStream As StreamReader

        Dim strFileAdd As String
        Dim strFilter As String
        Dim lngValueTime As Long


        For intI = 0 To intRow - 1
            If frmMaster.DataGridView1.Rows(intI).Cells(0).Value = True Then
                intSelected = intSelected + 1
            End If
        Next
        ' The cap of seven matches ChartLog series 0 to 6, which are all cleared below before any
        ' file is read.
        If intSelected <= intMesureLimit Then

            intResult = 0
            For intI = 0 To intMesureLimit - 1
                frmMaster.ChartLog.Series(intI).Points.Clear()
            Next

            ' These are provisional limits while points are added; they are replaced by the
            ' computed limits after the loop.
            frmMaster.ChartLog.ChartAreas(0).AxisX.Maximum = 1440
            frmMaster.ChartLog.ChartAreas(0).AxisX.Interval = 50
            frmMaster.ChartLog.ChartAreas(0).AxisY.Maximum = 400
            frmMaster.ChartLog.ChartAreas(0).AxisY.Interval = 20
            ' The scratch limits start again from the start values, so the final axes depend only
            ' on the files drawn in this call.
            intAxisXMax = intAxisXMaxStart
            intAxisYMax = intAxisYMaxStart

            For intI = 0 To intRow - 1
                If frmMaster.DataGridView1.Rows(intI).Cells(0).Value = True Then

                    ' The legend text joins the Probe, Charge-Nr. and Test-Nr. cells with slashes.
                    strFilename(intResult) = frmMaster.DataGridView1.Rows(intI).Cells(1).Value + " / " + frmMaster.DataGridView1.Rows(intI).Cells(2).Value + " / " + frmMaster.DataGridView1.Rows(intI).Cells(3).Value

                    Try

                        strFileAdd = frmMaster.DataGridView1.Rows(intI).Cells(13).Value
                        chkStream = File.OpenText(strFileAdd)

                        Using chkStream

                            ' Skips the leading block: reads until a line containing "---", then
                            ' discards one more line, so the data starts on the line after that.
                            While chkStream.Peek >= 0

                                strFilter = chkStream.ReadLine

                                If InStr(strFilter, "---") > 0 Then 'Columns-Header
                                    chkStream.ReadLine()
                                    Exit While
                                End If

                            End While

                            While chkStream.Peek >= 0
                                strFilter = chkStream.ReadLine()
                                ' Data lines are semicolon-separated: the time as hh:mm:ss, then
                                ' the temperature, with a fourth field that may carry the
                                ' gel-point marker.
                                strFileValue = strFilter.Split(New Char() {";"c})
                                strFileTime = strFileValue(0).Split(New Char() {":"c})

                                ' Converts the time to seconds: "00:12:30" gives 0 + 720 + 30 =
                                ' 750 s, plotted at 12.5 min. With Option Strict Off the text
                                ' parts convert to numbers implicitly.
                                lngValueTime = CLng(strFileTime(0) * 3600) + CLng(strFileTime(1) * 60) + CLng(strFileTime(2))

                                If intAxisXMax < (lngValueTime / 60 + 1) Then
                                    ' intAxisXMax is an Integer, so the Double result is rounded.
                                    ' For example, 62.05 + 1 = 63.05 is stored as 63. The value
                                    ' starts from intAxisXMaxStart on each call.
                                    intAxisXMax = lngValueTime / 60 + 1
                                End If

                                ' The Y limit tracks the highest reading up to 400, plus 1. CInt
                                ' rounds the text value, so "148.6" gives 149 and a limit of 150.
                                If intAxisYMax < CInt(strFileValue(1)) + 1 And CInt(strFileValue(1)) <= 400 Then
                                    intAxisYMax = CInt(strFileValue(1)) + 1
                                End If

                                ' Readings above 400 add no curve point and do not raise the
                                ' limit.
                                If CInt(strFileValue(1)) <= 400 Then
                                    frmMaster.ChartLog.Series(intResult).Points.AddXY(lngValueTime / 60, CDbl(strFileValue(1)))
                                End If

                                ' For a gel-point line the series already has the point at the
                                ' reading. Adding (x, reading − 2) and then (x, reading) draws a
                                ' short downward tick at that time, and the label goes on the last
                                ' point added.
                                If strFileValue.Count >= 4 Then
                                    If strFileValue(3) = "Gel-Pt." Then
                                        frmMaster.ChartLog.Series(intResult).Points.AddXY(lngValueTime / 60, CDbl(strFileValue(1)) - 2)
                                        frmMaster.ChartLog.Series(intResult).Points.AddXY(lngValueTime / 60, CDbl(strFileValue(1)))

                                        intY = frmMaster.ChartLog.Series(intResult).Points.Count

                                        frmMaster.ChartLog.Series(intResult).Points(intY - 1).Label = strFileValue(0) & " / " & strFileValue(1) & " °C"
                                    End If
                                End If

                            End While
                        End Using

                        ' Only a file read to the end gets its series enabled and moves on to the
                        ' next series index.
                        frmMaster.ChartLog.Series(intResult).Enabled = True
                        frmMaster.ChartLog.Series(intResult).LegendText = strFilename(intResult)
                        intResult = intResult + 1

                    Catch ex As Exception

                        ' A file that fails part way leaves no points for the next file's series.
                        frmMaster.ChartLog.Series(intResult).Points.Clear()
                        MsgBox(frmMaster.DataGridView1.Rows(intI).Cells(13).Value + ": could not be opened, please close all Log-Files")

                    End Try

                End If
            Next intI

            ' The margin is added only when the files pushed the limit past the start value. For
            ' example, a last time of 02:10:00 gives 7800 s, which is 130 min; the limit becomes
            ' 131, plus 2 gives 133, and the interval is 10.
            If intAxisXMax > intAxisXMaxStart Then
                intAxisXMax = intAxisXMax + 2
            End If
            frmMaster.ChartLog.ChartAreas(0).AxisX.Maximum = intAxisXMax

            ' Uses the same interval steps as setMeasuringPt.
            If intAxisXMax > 420 Then
                frmMaster.ChartLog.ChartAreas(0).AxisX.Interval = 60
            ElseIf intAxisXMax > 150 Then
                frmMaster.ChartLog.ChartAreas(0).AxisX.Interval = 30
            ElseIf intAxisXMax > 90 Then
                frmMaster.ChartLog.ChartAreas(0).AxisX.Interval = 10
            ElseIf intAxisXMax > 30 Then
                frmMaster.ChartLog.ChartAreas(0).AxisX.Interval = 5
            ElseIf intAxisXMax > 20 Then
                frmMaster.ChartLog.ChartAreas(0).AxisX.Interval = 2
            Else
                frmMaster.ChartLog.ChartAreas(0).AxisX.Interval = 1
            End If

            ' Example: a highest reading of 148.6 gives a limit of 150, plus 5 makes 155, so the
            ' interval is 10. If no reading rounds above 59, the limit stays 60 and the interval
            ' 5.
            If intAxisYMax > intAxisYMaxStart Then
                intAxisYMax = intAxisYMax + 5
            End If
            frmMaster.ChartLog.ChartAreas(0).AxisY.Maximum = intAxisYMax

            If intAxisYMax <= 80 Then
                frmMaster.ChartLog.ChartAreas(0).AxisY.Interval = intAxisYInterval1
            Else
                frmMaster.ChartLog.ChartAreas(0).AxisY.Interval = intAxisYInterval2
            End If

            ' The log chart tab is shown even when no row was checked; in that case all series are
            ' empty and the axes show the start limits.
            frmMaster.TabControl1.SelectedTab = frmMaster.TabPage6

        Else

            ' Nothing is cleared or drawn when more than seven rows are checked.
            MsgBox("Es können max. " & intMesureLimit & " selektiert werden")

        End If

    End Sub

End Module
