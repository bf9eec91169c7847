''' <summary>
''' Drives up to three measuring channels from a polling loop. Each pass first reads every active
''' channel's heating setpoint and actual value and colours a heater status box, then reads the
''' product temperature and the device's measure state and moves a per-channel state machine
''' forward. A run goes from idle to recording, takes a gel point when the measure state turns OFF,
''' records through a follow-up phase, and ends with a finishing step that writes a summary CSV and
''' merges the temperature rows into it. All per-channel progress is kept in the public module
''' fields, which the form shares, and most readings are shown in two mirrored sets of controls.
''' </summary>
Module modMeasureLogic
    '###############################################################################################################################################
    '# Description:
    '#   Measure logic
    '###############################################################################################################################################

#Region "Deklaration"

#Region "Setup"

#End Region

#Region "Variablen"

    ''' <summary>
    ''' Run state of channel 1: 0 idle, 1 recording, 2 follow-up after the gel point, 3 stop
    ''' reached, 4 finishing done, 99 finished while the device still reports ON. State 99 blocks a
    ''' new start until the device reports OFF, so one long ON phase cannot open a second run
    ''' straight after the first.
    ''' </summary>
    Public intMeasureStateCh1 As Integer = 0
    ''' <summary>
    ''' Base path of the current run without suffix: the main file is this plus "_Ch1.csv" and the
    ''' temporary temperature list is this plus "_Ch1_Temp.csv". It is set at run start and kept
    ''' unchanged until the finishing step, which needs both names.
    ''' </summary>
    Public strLogPath1 As String
    ''' <summary>
    ''' Cancel request for channel 1. It is set outside this module and only read and cleared here.
    ''' In states 1 to 9 it sends the run to the finishing step marked canceled, in state 0 the
    ''' reset step just clears it, and in state 99 it stays set until the state is back at 0.
    ''' </summary>
    Public bolAbbrechenCh1 As Boolean = False
    ''' <summary>
    ''' Moment the run started. Every elapsed-time figure is Now minus this value, so the time spent
    ''' in the loop's pauses counts as well.
    ''' </summary>
    Public startDateCh1 As Date
    Public diffDateCh1 As TimeSpan
    ''' <summary>
    ''' Whole seconds since the start, rounded from the tick count. It feeds the hh:mm:ss string and
    ''' lngmeasureSecCh1.
    ''' </summary>
    Public diffSecondsCh1 As Long
    ''' <summary>
    ''' Elapsed time as hh:mm:ss. It goes into the test time boxes, the Tmax time box, the gel time
    ''' box and every temperature row.
    ''' </summary>
    Public measureTimeCh1 As String
    ''' <summary>
    ''' True from run start until the reset step. While it is False, the correction values and the
    ''' heating setpoint are read again on each pass and the state box is painted orange. While it
    ''' is True, those reads are skipped.
    ''' </summary>
    Public bolIsStartedCh1 As Boolean
    ''' <summary>
    ''' Elapsed seconds of the current pass. The follow-up time stop compares this value with
    ''' lngGelTimeCh1.
    ''' </summary>
    Public lngmeasureSecCh1 As Long
    ''' <summary>
    ''' Actual heating temperature in degrees, the raw reading divided by 10, set by heatingState.
    ''' It is 0 while the channel or its heating is off, and it keeps its previous value when all
    ''' three reads fail. measureMode writes it into each temperature row.
    ''' </summary>
    Public heatingIstCh1 As Double
    ''' <summary>
    ''' Product temperature of the current pass in degrees. When product temperature is switched
    ''' off, recording and the gel point put dblOffSetTemp here instead of a reading.
    ''' </summary>
    Public dblProdTempCh1 As Double
    ''' <summary>
    ''' Highest product temperature seen so far. Only readings up to 400 count. It drives the
    ''' temperature stop in follow-up and the Tmax summary line.
    ''' </summary>
    Public dblTmaxCh1 As Double
    ''' <summary>
    ''' Elapsed seconds at the gel point. It stays 0 until a gel point is taken, and the time stop
    ''' does not fire while it is 0.
    ''' </summary>
    Public lngGelTimeCh1 As Long
    ''' <summary>
    ''' Product temperature at the gel point. The Double is converted to Long, so the fraction is
    ''' rounded away, for example 87.6 becomes 88.
    ''' </summary>
    Public lngGelTempCh1 As Long
    ''' <summary>
    ''' Last measure state text read from the device. Only "ON" and "OFF" move the recording steps;
    ''' any other text starts, records and stops nothing.
    ''' </summary>
    Public strMeasureStateCh1 As String = ""
    ''' <summary>
    ''' Last heating alarm text read from the device. "OFF" paints the alarm boxes green, "ON"
    ''' paints them coral, and any other text keeps the old colour.
    ''' </summary>
    Public strAlarmStateCh1 As String = ""

    ''' <summary>
    ''' Channel 2 fields, with the same meaning and life cycle as the channel 1 set above.
    ''' measureMode and heatingState touch each set only inside that channel's own block.
    ''' </summary>
    Public intMeasureStateCh2 As Integer = 0
    Public strLogPath2 As String
    Public bolAbbrechenCh2 As Boolean = False
    Public startDateCh2 As Date
    Public diffDateCh2 As TimeSpan
    Public diffSecondsCh2 As Long
    Public measureTimeCh2 As String
    Public bolIsStartedCh2 As Boolean
    Public lngmeasureSecCh2 As Long
    Public heatingIstCh2 As Double
    Public dblProdTempCh2 As Double
    Public dblTmaxCh2 As Double
    Public lngGelTimeCh2 As Long
    Public lngGelTempCh2 As Long
    Public strMeasureStateCh2 As String = ""
    Public strAlarmStateCh2 As String = ""

    ''' <summary>
    ''' Channel 3 fields, used exactly like the channel 1 and channel 2 sets.
    ''' </summary>
    Public intMeasureStateCh3 As Integer = 0
    Public strLogPath3 As String
    Public bolAbbrechenCh3 As Boolean = False
    Public startDateCh3 As Date
    Public diffDateCh3 As TimeSpan
    Public diffSecondsCh3 As Long
    Public measureTimeCh3 As String
    Public bolIsStartedCh3 As Boolean
    Public lngmeasureSecCh3 As Long
    Public heatingIstCh3 As Double
    Public dblProdTempCh3 As Double
    Public dblTmaxCh3 As Double
    Public lngGelTimeCh3 As Long
    Public lngGelTempCh3 As Long
    Public strMeasureStateCh3 As String = ""
    Public strAlarmStateCh3 As String = ""

    ''' <summary>
    ''' Keeps measureStart looping. This module only reads it, so whatever sets it False ends
    ''' polling after the pass that is running.
    ''' </summary>
    Public boolStart As Boolean

#End Region

#End Region

#Region "Subs"

    '########################################################################
    '# if New measurement is preparing, lock fields and save values
    '# Called by:  event: TimerMeasure_Tick
    '# Calls:      -
    '########################################################################
    Public Sub lockFields(ByRef intChannel As Integer, ByVal bolEnable As Boolean)

        ' Enables or disables one channel's run inputs: the product data, both feature checkboxes,
        ' the setpoint box and button, and the mirrored checkboxes. measureMode passes False when
        ' a run starts and True when it finishes, so these settings cannot change while a run is
        ' open. A channel number other than 1, 2 or 3 changes nothing.
        If intChannel = 1 Then

            ' The text of these boxes goes into the INI file and the log header at run start.
            ' Locking them keeps the header matching the run.
            frmMaster.TxtCh1Product.Enabled = bolEnable
            frmMaster.TxtCh1ChargeNr.Enabled = bolEnable
            frmMaster.TxtCh1TestNr.Enabled = bolEnable
            frmMaster.TxtCh1MixRatio.Enabled = bolEnable
            frmMaster.TxtCh1TestQuant.Enabled = bolEnable

            ' The two checkboxes are locked too, because measureMode reads them on every pass to
            ' decide which values to read and what the summary says.
            frmMaster.CheckCh1Temp.Enabled = bolEnable
            frmMaster.CheckCh1Heat.Enabled = bolEnable
            frmMaster.BtnCh1SetHeatSV1.Enabled = bolEnable
            frmMaster.TxtCh1SetHeatSV1.Enabled = bolEnable

            frmMaster.CheckCh1oTemp.Enabled = bolEnable
            frmMaster.CheckCh1oHeat.Enabled = bolEnable

        End If

        ' Same control set as channel 1, for channel 2.
        If intChannel = 2 Then

            frmMaster.TxtCh2Product.Enabled = bolEnable
            frmMaster.TxtCh2ChargeNr.Enabled = bolEnable
            frmMaster.TxtCh2TestNr.Enabled = bolEnable
            frmMaster.TxtCh2MixRatio.Enabled = bolEnable
            frmMaster.TxtCh2TestQuant.Enabled = bolEnable

            frmMaster.CheckCh2Temp.Enabled = bolEnable
            frmMaster.CheckCh2Heat.Enabled = bolEnable
            frmMaster.BtnCh2SetHeatSV1.Enabled = bolEnable
            frmMaster.TxtCh2SetHeatSV1.Enabled = bolEnable

            frmMaster.CheckCh2oTemp.Enabled = bolEnable
            frmMaster.CheckCh2oHeat.Enabled = bolEnable

        End If

        ' Same control set as channel 1, for channel 3.
        If intChannel = 3 Then

            frmMaster.TxtCh3Product.Enabled = bolEnable
            frmMaster.TxtCh3ChargeNr.Enabled = bolEnable
            frmMaster.TxtCh3TestNr.Enabled = bolEnable
            frmMaster.TxtCh3MixRatio.Enabled = bolEnable
            frmMaster.TxtCh3TestQuant.Enabled = bolEnable

            frmMaster.CheckCh3Temp.Enabled = bolEnable
            frmMaster.CheckCh3Heat.Enabled = bolEnable
            frmMaster.BtnCh3SetHeatSV1.Enabled = bolEnable
            frmMaster.TxtCh3SetHeatSV1.Enabled = bolEnable

            frmMaster.CheckCh3oTemp.Enabled = bolEnable
            frmMaster.CheckCh3oHeat.Enabled = bolEnable

        End If

    End Sub

    '########################################################################
    '# show all needed measuring field
    '# Called by:  Event: TimerMeasure_Tick
    '#             Event: initForm
    '# Calls:      -
    '########################################################################
    Public Sub measuringFieldsLogic(ByRef intChannel As Integer)

        ' Shows or hides one channel's temperature and heating display fields according to its two
        ' checkboxes, and copies each checkbox state onto its mirrored twin. Each group is
        ' switched as a whole in both views, so a label is never visible without its box. Channels
        ' other than 1 to 3 are ignored.
        If intChannel = 1 Then

            ' Product temperature group: start temperature, Tmax, time of Tmax and current
            ' temperature, in both views.
            If frmMaster.CheckCh1Temp.Checked = True Then

                frmMaster.LblCh1StartTemp.Visible = True
                frmMaster.TxtCh1StartTemp.Visible = True
                frmMaster.LblCh1Tmax.Visible = True
                frmMaster.TxtCh1Tmax.Visible = True
                frmMaster.LblCh1tTmax.Visible = True
                frmMaster.TxtCh1tTmax.Visible = True
                frmMaster.LblCh1ProdTemp.Visible = True
                frmMaster.TxtCh1ProdTemp.Visible = True

                frmMaster.LblCh1oStartTemp.Visible = True
                frmMaster.TxtCh1oStartTemp.Visible = True
                frmMaster.LblCh1oTmax.Visible = True
                frmMaster.TxtCh1oTmax.Visible = True
                frmMaster.LblCh1otTmax.Visible = True
                frmMaster.TxtCh1otTmax.Visible = True
                frmMaster.LblCh1oProdTemp.Visible = True
                frmMaster.TxtCh1oProdTemp.Visible = True

                ' The mirrored checkbox is assigned the main box's state, not toggled, so repeated
                ' calls give the same result.
                frmMaster.CheckCh1oTemp.Checked = True

            Else

                frmMaster.LblCh1StartTemp.Visible = False
                frmMaster.TxtCh1StartTemp.Visible = False
                frmMaster.LblCh1Tmax.Visible = False
                frmMaster.TxtCh1Tmax.Visible = False
                frmMaster.LblCh1tTmax.Visible = False
                frmMaster.TxtCh1tTmax.Visible = False
                frmMaster.LblCh1ProdTemp.Visible = False
                frmMaster.TxtCh1ProdTemp.Visible = False

                frmMaster.LblCh1oStartTemp.Visible = False
                frmMaster.TxtCh1oStartTemp.Visible = False
                frmMaster.LblCh1oTmax.Visible = False
                frmMaster.TxtCh1oTmax.Visible = False
                frmMaster.LblCh1otTmax.Visible = False
                frmMaster.TxtCh1otTmax.Visible = False
                frmMaster.LblCh1oProdTemp.Visible = False
                frmMaster.TxtCh1oProdTemp.Visible = False

                frmMaster.CheckCh1oTemp.Checked = False

            End If

            ' Heating group: heater state, setpoint read back, alarm, and the setpoint entry pair.
            ' The entry button and box exist only in the main view, so the mirrored view switches
            ' six controls here, not eight.
            If frmMaster.CheckCh1Heat.Checked = True Then

                frmMaster.LblCh1StateHeat.Visible = True
                frmMaster.TxtCh1StateHeat.Visible = True
                frmMaster.LblCh1GetHeatSV1.Visible = True
                frmMaster.TxtCh1GetHeatSV1.Visible = True
                frmMaster.LblCh1Alarm.Visible = True
                frmMaster.TxtCh1Alarm.Visible = True
                frmMaster.BtnCh1SetHeatSV1.Visible = True
                frmMaster.TxtCh1SetHeatSV1.Visible = True

                frmMaster.LblCh1oStateHeat.Visible = True
                frmMaster.TxtCh1oStateHeat.Visible = True
                frmMaster.LblCh1oGetHeatSV1.Visible = True
                frmMaster.TxtCh1oGetHeatSV1.Visible = True
                frmMaster.LblCh1oAlarm.Visible = True
                frmMaster.TxtCh1oAlarm.Visible = True

                frmMaster.CheckCh1oHeat.Checked = True

            Else

                frmMaster.LblCh1StateHeat.Visible = False
                frmMaster.TxtCh1StateHeat.Visible = False
                frmMaster.LblCh1GetHeatSV1.Visible = False
                frmMaster.TxtCh1GetHeatSV1.Visible = False
                frmMaster.LblCh1Alarm.Visible = False
                frmMaster.TxtCh1Alarm.Visible = False
                frmMaster.BtnCh1SetHeatSV1.Visible = False
                frmMaster.TxtCh1SetHeatSV1.Visible = False

                frmMaster.LblCh1oStateHeat.Visible = False
                frmMaster.TxtCh1oStateHeat.Visible = False
                frmMaster.LblCh1oGetHeatSV1.Visible = False
                frmMaster.TxtCh1oGetHeatSV1.Visible = False
                frmMaster.LblCh1oAlarm.Visible = False
                frmMaster.TxtCh1oAlarm.Visible = False

                frmMaster.CheckCh1oHeat.Checked = False

            End If

        End If

        ' Channel 2 follows the same two groups and mirroring as channel 1.
        If intChannel = 2 Then

            If frmMaster.CheckCh2Temp.Checked = True Then

                frmMaster.LblCh2StartTemp.Visible = True
                frmMaster.TxtCh2StartTemp.Visible = True
                frmMaster.LblCh2Tmax.Visible = True
                frmMaster.TxtCh2Tmax.Visible = True
                frmMaster.LblCh2tTmax.Visible = True
                frmMaster.TxtCh2tTmax.Visible = True
                frmMaster.LblCh2ProdTemp.Visible = True
                frmMaster.TxtCh2ProdTemp.Visible = True

                frmMaster.LblCh2oStartTemp.Visible = True
                frmMaster.TxtCh2oStartTemp.Visible = True
                frmMaster.LblCh2oTmax.Visible = True
                frmMaster.TxtCh2oTmax.Visible = True
                frmMaster.LblCh2otTmax.Visible = True
                frmMaster.TxtCh2otTmax.Visible = True
                frmMaster.LblCh2oProdTemp.Visible = True
                frmMaster.TxtCh2oProdTemp.Visible = True

                frmMaster.CheckCh2oTemp.Checked = True

            Else

                frmMaster.LblCh2StartTemp.Visible = False
                frmMaster.TxtCh2StartTemp.Visible = False
                frmMaster.LblCh2Tmax.Visible = False
                frmMaster.TxtCh2Tmax.Visible = False
                frmMaster.LblCh2tTmax.Visible = False
                frmMaster.TxtCh2tTmax.Visible = False
                frmMaster.LblCh2ProdTemp.Visible = False
                frmMaster.TxtCh2ProdTemp.Visible = False

                frmMaster.LblCh2oStartTemp.Visible = False
                frmMaster.TxtCh2oStartTemp.Visible = False
                frmMaster.LblCh2oTmax.Visible = False
                frmMaster.TxtCh2oTmax.Visible = False
                frmMaster.LblCh2otTmax.Visible = False
                frmMaster.TxtCh2otTmax.Visible = False
                frmMaster.LblCh2oProdTemp.Visible = False
                frmMaster.TxtCh2oProdTemp.Visible = False

                frmMaster.CheckCh2oTemp.Checked = False

            End If

            If frmMaster.CheckCh2Heat.Checked = True Then

                frmMaster.LblCh2StateHeat.Visible = True
                frmMaster.TxtCh2StateHeat.Visible = True
                frmMaster.LblCh2GetHeatSV1.Visible = True
                frmMaster.TxtCh2GetHeatSV1.Visible = True
                frmMaster.LblCh2Alarm.Visible = True
                frmMaster.TxtCh2Alarm.Visible = True
                frmMaster.BtnCh2SetHeatSV1.Visible = True
                frmMaster.TxtCh2SetHeatSV1.Visible = True

                frmMaster.LblCh2oStateHeat.Visible = True
                frmMaster.TxtCh2oStateHeat.Visible = True
                frmMaster.LblCh2oGetHeatSV1.Visible = True
                frmMaster.TxtCh2oGetHeatSV1.Visible = True
                frmMaster.LblCh2oAlarm.Visible = True
                frmMaster.TxtCh2oAlarm.Visible = True

                frmMaster.CheckCh2oHeat.Checked = True

            Else

                frmMaster.LblCh2StateHeat.Visible = False
                frmMaster.TxtCh2StateHeat.Visible = False
                frmMaster.LblCh2GetHeatSV1.Visible = False
                frmMaster.TxtCh2GetHeatSV1.Visible = False
                frmMaster.LblCh2Alarm.Visible = False
                frmMaster.TxtCh2Alarm.Visible = False
                frmMaster.BtnCh2SetHeatSV1.Visible = False
                frmMaster.TxtCh2SetHeatSV1.Visible = False

                frmMaster.LblCh2oStateHeat.Visible = False
                frmMaster.TxtCh2oStateHeat.Visible = False
                frmMaster.LblCh2oGetHeatSV1.Visible = False
                frmMaster.TxtCh2oGetHeatSV1.Visible = False
                frmMaster.LblCh2oAlarm.Visible = False
                frmMaster.TxtCh2oAlarm.Visible = False

                frmMaster.CheckCh2oHeat.Checked = False

            End If

        End If

        ' Channel 3 follows the same two groups and mirroring as channel 1.
        If intChannel = 3 Then

            If frmMaster.CheckCh3Temp.Checked = True Then

                frmMaster.LblCh3StartTemp.Visible = True
                frmMaster.TxtCh3StartTemp.Visible = True
                frmMaster.LblCh3Tmax.Visible = True
                frmMaster.TxtCh3Tmax.Visible = True
                frmMaster.LblCh3tTmax.Visible = True
                frmMaster.TxtCh3tTmax.Visible = True
                frmMaster.LblCh3ProdTemp.Visible = True
                frmMaster.TxtCh3ProdTemp.Visible = True

                frmMaster.LblCh3oStartTemp.Visible = True
                frmMaster.TxtCh3oStartTemp.Visible = True
                frmMaster.LblCh3oTmax.Visible = True
                frmMaster.TxtCh3oTmax.Visible = True
                frmMaster.LblCh3otTmax.Visible = True
                frmMaster.TxtCh3otTmax.Visible = True
                frmMaster.LblCh3oProdTemp.Visible = True
                frmMaster.TxtCh3oProdTemp.Visible = True

                frmMaster.CheckCh3oTemp.Checked = True

            Else

                frmMaster.LblCh3StartTemp.Visible = False
                frmMaster.TxtCh3StartTemp.Visible = False
                frmMaster.LblCh3Tmax.Visible = False
                frmMaster.TxtCh3Tmax.Visible = False
                frmMaster.LblCh3tTmax.Visible = False
                frmMaster.TxtCh3tTmax.Visible = False
                frmMaster.LblCh3ProdTemp.Visible = False
                frmMaster.TxtCh3ProdTemp.Visible = False

                frmMaster.LblCh3oStartTemp.Visible = False
                frmMaster.TxtCh3oStartTemp.Visible = False
                frmMaster.LblCh3oTmax.Visible = False
                frmMaster.TxtCh3oTmax.Visible = False
                frmMaster.LblCh3otTmax.Visible = False
                frmMaster.TxtCh3otTmax.Visible = False
                frmMaster.LblCh3oProdTemp.Visible = False
                frmMaster.TxtCh3oProdTemp.Visible = False

                frmMaster.CheckCh3oTemp.Checked = False

            End If

            If frmMaster.CheckCh3Heat.Checked = True Then

                frmMaster.LblCh3StateHeat.Visible = True
                frmMaster.TxtCh3StateHeat.Visible = True
                frmMaster.LblCh3GetHeatSV1.Visible = True
                frmMaster.TxtCh3GetHeatSV1.Visible = True
                frmMaster.LblCh3Alarm.Visible = True
                frmMaster.TxtCh3Alarm.Visible = True
                frmMaster.BtnCh3SetHeatSV1.Visible = True
                frmMaster.TxtCh3SetHeatSV1.Visible = True

                frmMaster.LblCh3oStateHeat.Visible = True
                frmMaster.TxtCh3oStateHeat.Visible = True
                frmMaster.LblCh3oGetHeatSV1.Visible = True
                frmMaster.TxtCh3oGetHeatSV1.Visible = True
                frmMaster.LblCh3oAlarm.Visible = True
                frmMaster.TxtCh3oAlarm.Visible = True

                frmMaster.CheckCh3oHeat.Checked = True

            Else

                frmMaster.LblCh3StateHeat.Visible = False
                frmMaster.TxtCh3StateHeat.Visible = False
                frmMaster.LblCh3GetHeatSV1.Visible = False
                frmMaster.TxtCh3GetHeatSV1.Visible = False
                frmMaster.LblCh3Alarm.Visible = False
                frmMaster.TxtCh3Alarm.Visible = False
                frmMaster.BtnCh3SetHeatSV1.Visible = False
                frmMaster.TxtCh3SetHeatSV1.Visible = False

                frmMaster.LblCh3oStateHeat.Visible = False
                frmMaster.TxtCh3oStateHeat.Visible = False
                frmMaster.LblCh3oGetHeatSV1.Visible = False
                frmMaster.TxtCh3oGetHeatSV1.Visible = False
                frmMaster.LblCh3oAlarm.Visible = False
                frmMaster.TxtCh3oAlarm.Visible = False

                frmMaster.CheckCh3oHeat.Checked = False

            End If

        End If

    End Sub

    #Region "Measuring"

    '########################################################################
    '# Start Measuring
    '# Called by:  Event: TimerMeasure_Tick
    '# Calls:      -
    '########################################################################
    Public Sub measureStart()

        ' Polling loop. Each pass runs heatingState before measureMode, so the heating value that
        ' measureMode logs comes from the same pass. boolStart is checked only at the top, so a
        ' pass that has begun runs to its end first.
        Do While boolStart = True

            heatingState()

            measureMode()
            Application.DoEvents()

            ' The wait is cut into 500 ms slices with DoEvents between them, so the form keeps
            ' handling input during the pause. An interval of 5 gives 10 slices, about 5 seconds
            ' plus the time of the pass itself. An interval of 1 or less gives one 500 ms sleep
            ' with no DoEvents inside it.
            If intMeasureIntervall > 1 Then

                For i As Integer = 1 To intMeasureIntervall * 2

                    Threading.Thread.Sleep(500)
                    Application.DoEvents()

                Next

            Else

                Threading.Thread.Sleep(500)

            End If

            ' Handles input that arrived during the last slice before the next pass reads the
            ' devices again.
            Application.DoEvents()

        Loop

    End Sub

    ''' <summary>
    ''' Runs one pass of measuring logic for each active channel in the order 1, 2, 3. While idle it
    ''' reads the correction values and the setpoint. It reads the product temperature whenever that
    ''' is enabled, then reads the device measure state and moves the run state forward: start and
    ''' header writing, recording, gel point, follow-up with two stop tests, finishing and reset.
    ''' All progress lives in the module fields, so this method depends on being called again on
    ''' every polling pass.
    ''' </summary>
    Public Sub measureMode()

        ' Raw correction readings. They are locals, so nothing carries over between passes.
        Dim dblSensCH1d As Double
        Dim dblSensCH2d As Double
        Dim dblSensCH3d As Double
        ' Raw setpoint readings in tenths of a degree.
        Dim intTempCh1 As Integer
        Dim intTempCh2 As Integer
        Dim intTempCh3 As Integer

        '# Check Channel 1 *************************************************************************************************************************
        If bolCh1 = True Then

            'Heating ON
            If frmMaster.CheckCh1Heat.Checked = True Then

                'Get Temp Adjust
                If bolIsStartedCh1 = False Then

                    'Heating-Sensful value
                    dblSensCH1d = getSensCorr1(1)

                    ' A raw correction below intSensInvalid is shown as value/10, for example 15
                    ' as 1.5. A value that passes neither this test nor the next leaves the box
                    ' unchanged.
                    If dblSensCH1d < intSensInvalid Then
                        frmMaster.TxtParaAdjust1.Text = CStr(dblSensCH1d / 10)
                    End If

                    ' Values above 61535 are read as negative 16-bit numbers: 65526 gives -(65536
                    ' - 65526)/10 = -1.0. The smallest value accepted, 61536, gives -400.0.
                    If dblSensCH1d > 61535 Then
                        frmMaster.TxtParaAdjust1.Text = CStr((-(65536 - dblSensCH1d)) / 10)
                    End If

                    '# Get Temp off Product *********************************************************************
                    For i = 1 To 3

                        ' Up to three tries. The first reading that is not VALUE_FAILED is shown
                        ' in degrees, for example 1500 as 150. If all three fail, both boxes keep
                        ' their old text.
                        intTempCh1 = getSV(1)

                        If intTempCh1 <> VALUE_FAILED Then
                            frmMaster.TxtCh1GetHeatSV1.Text = CStr(intTempCh1 / 10)
                            frmMaster.TxtCh1oGetHeatSV1.Text = CStr(intTempCh1 / 10)
                            Exit For
                        End If

                    Next i

                End If

                '# Get Heating Status *********************************************************************
                strAlarmStateCh1 = getEV1(1)
                ' The alarm is read on every pass while heating is on, unlike the setpoint above,
                ' which is read only while no run is open.
                frmMaster.TxtCh1Alarm.Text = strAlarmStateCh1
                frmMaster.TxtCh1oAlarm.Text = strAlarmStateCh1

                ' Only the exact texts OFF and ON change the colour.
                If strAlarmStateCh1 = "OFF" Then
                    frmMaster.TxtCh1Alarm.BackColor = Color.LimeGreen
                    frmMaster.TxtCh1oAlarm.BackColor = Color.LimeGreen
                ElseIf strAlarmStateCh1 = "ON" Then
                    frmMaster.TxtCh1Alarm.BackColor = Color.Coral
                    frmMaster.TxtCh1oAlarm.BackColor = Color.Coral
                End If

            End If

            'Temp ON
            If frmMaster.CheckCh1Temp.Checked = True Then

                'Get Temp Adjust
                If bolIsStartedCh1 = False Then

                    'Product-Sensful value 
                    dblSensCH1d = getSensCorr2(1)

                    ' Same decoding as the heating correction, here for the product sensor, shown
                    ' in the second adjust box.
                    If dblSensCH1d < intSensInvalid Then
                        frmMaster.TxtParaAdjust2.Text = CStr(dblSensCH1d / 10)
                    End If

                    If dblSensCH1d > 61535 Then
                        frmMaster.TxtParaAdjust2.Text = CStr((-(65536 - dblSensCH1d)) / 10)
                    End If

                End If

                '# Get Temp off Product ********************************************************************
                For i = 1 To 3

                    ' The raw reading is in tenths, so 253 gives 25.3. Readings of 401 degrees or
                    ' more are treated as invalid and shown as ****. After three such reads the
                    ' last one stays in dblProdTempCh1, and the range checks further down keep it
                    ' out of the log rows and out of Tmax.
                    dblProdTempCh1 = (getPV2(1) / 10)

                    If dblProdTempCh1 < 401 Then
                        frmMaster.TxtCh1ProdTemp.Text = CStr(dblProdTempCh1)
                        frmMaster.TxtCh1oProdTemp.Text = CStr(dblProdTempCh1)
                        Exit For
                    Else
                        frmMaster.TxtCh1ProdTemp.Text = "****"
                        frmMaster.TxtCh1oProdTemp.Text = "****"
                    End If

                Next i

            End If

            '# Get measure status *************************************************************************
            strMeasureStateCh1 = getEV2(1)

            ' While no run is open, the state box is painted orange on every pass. This runs
            ' before the state machine, so the colour set when a run ends lasts only until the
            ' next pass.
            If bolIsStartedCh1 = False Then
                frmMaster.TxtCh1StateMeasure.BackColor = Color.Orange
                frmMaster.TxtCh1oStateMeasure.BackColor = Color.Orange
            End If

            '# Collect measure values  ********************************************************************
            If strMeasureStateCh1 = "ON" Then

                'First start of Measuring
                If intMeasureStateCh1 = 0 Then

                    'Init charts
                    initChart(frmMaster.ChartCh1)
                    ' Chart and form setup run only when the state moves from 0 to a device
                    ' reporting ON, before any point of the new run is drawn.
                    initChart(frmMaster.ChartCh1o)
                    initForm(1)

                    'Clear old Measure data
                    frmMaster.ChartCh1.Series(0).Points.Clear()
                    ' Series 0 and 1 of both charts are emptied, so the new run starts with empty
                    ' curves.
                    frmMaster.ChartCh1.Series(1).Points.Clear()

                    frmMaster.ChartCh1o.Series(0).Points.Clear()
                    frmMaster.ChartCh1o.Series(1).Points.Clear()

                    'Lock Fields
                    lockFields(intChannel:=1, bolEnable:=False)

                    'Measure Date / Time
                    bolIsStartedCh1 = True
                    ' Time base of the run. It is set before the state becomes 1 because the
                    ' recording step below runs in this same pass and computes its elapsed time
                    ' from this value, which gives 00:00:00 for the first point.
                    startDateCh1 = Now
                    diffSecondsCh1 = 0
                    lngmeasureSecCh1 = 0
                    measureTimeCh1 = "00:00:00"

                    ' Setting state 1 here lets the recording step further down run in the same
                    ' pass, so the first row and chart point are taken at the start.
                    intMeasureStateCh1 = 1

                    ' Both views show the same state text and colour; the orange repaint while
                    ' idle stops once bolIsStartedCh1 is True.
                    frmMaster.TxtCh1StateMeasure.Text = "In progress"
                    frmMaster.TxtCh1StateMeasure.BackColor = Color.LimeGreen
                    frmMaster.TxtCh1oStateMeasure.Text = "In progress"
                    frmMaster.TxtCh1oStateMeasure.BackColor = Color.LimeGreen

                    'Save parameter to INI file
                    If frmMaster.ComboParaLanguage.SelectedIndex >= 0 Then clsAppIni.WertSchreiben("Tab-Settings", "Language", CStr(frmMaster.ComboParaLanguage.SelectedIndex))
                    ' Only a channel 1 start writes the shared Tab-Settings section; starting
                    ' channel 2 or 3 saves only that channel's section. The values are written as
                    ' the raw box text, without any checks.
                    clsAppIni.WertSchreiben("Tab-Settings", "Measurement-Interval", frmMaster.TxtParaInterval.Text)
                    clsAppIni.WertSchreiben("Tab-Settings", "Stopp-Temp", frmMaster.TxtParaStopp1.Text)
                    clsAppIni.WertSchreiben("Tab-Settings", "Stopp-Delay", frmMaster.TxtParaStopp2.Text)

                    clsAppIni.WertSchreiben("Tab-Settings", "MeasurementDataDir", frmMaster.TxtParaFilePath.Text)

                    ' The run inputs go under Tab-Channel1, and the checkbox states are stored as
                    ' the text CStr makes of a Boolean.
                    clsAppIni.WertSchreiben("Tab-Channel1", "Product-Name", frmMaster.TxtCh1Product.Text)
                    clsAppIni.WertSchreiben("Tab-Channel1", "Charge-Nr", frmMaster.TxtCh1ChargeNr.Text)
                    clsAppIni.WertSchreiben("Tab-Channel1", "Test-Nr", frmMaster.TxtCh1TestNr.Text)
                    clsAppIni.WertSchreiben("Tab-Channel1", "Mixture-Ratio", frmMaster.TxtCh1MixRatio.Text)
                    clsAppIni.WertSchreiben("Tab-Channel1", "Product-Quantity", frmMaster.TxtCh1TestQuant.Text)

                    clsAppIni.WertSchreiben("Tab-Channel1", "With-Product-Temp", CStr(frmMaster.CheckCh1Temp.Checked))
                    clsAppIni.WertSchreiben("Tab-Channel1", "With-Heating", CStr(frmMaster.CheckCh1Heat.Checked))
                    ' This saves the entered setpoint text, not the value read back from the
                    ' device.
                    clsAppIni.WertSchreiben("Tab-Channel1", "Heating-Temp", frmMaster.TxtCh1SetHeatSV1.Text)

                    'Save Starttime
                    frmMaster.TxtCh1TestStart.Text = DateTime.Now.ToString("HH:mm:ss")
                    ' Start time as HH:mm:ss text. The Start-Time header line below copies this
                    ' box's text.
                    frmMaster.TxtCh1oTestStart.Text = DateTime.Now.ToString("HH:mm:ss")

                    ' The start temperature is the product reading taken earlier in this pass.
                    ' Without product temperature, the boxes keep their text.
                    If frmMaster.CheckCh1Temp.Checked = True Then
                        frmMaster.TxtCh1StartTemp.Text = CStr(dblProdTempCh1)
                        frmMaster.TxtCh1oStartTemp.Text = CStr(dblProdTempCh1)
                    End If

                    'Log Filename Create
                    strLogPath1 = frmMaster.TxtParaFilePath.Text & "\" & frmMaster.TxtCh1Product.Text & "_" & DateTime.Now.ToString("yyyyMMdd-HHmmss")
                    ' The base path joins the data directory, a backslash, the product text and a
                    ' yyyyMMdd-HHmmss stamp. The channel suffix keeps the files apart, so runs on
                    ' two channels started in the same second with the same product still get
                    ' separate files.
                    frmMaster.TxtCh1LogFile.Text = strLogPath1 & "_Ch1.csv"
                    frmMaster.TxtCh1oLogFile.Text = strLogPath1 & "_Ch1.csv"

                    'Create Files and Write to Logfile
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Probe;" & frmMaster.TxtCh1Product.Text)
                    ' Header of the main file as key;value lines, one writeTextToFile call per
                    ' line, in the order the lines appear in the file.
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Charge-Nr.;" & frmMaster.TxtCh1ChargeNr.Text)
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Test-Nr.;" & frmMaster.TxtCh1TestNr.Text)
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Mix-Ratio;" & frmMaster.TxtCh1MixRatio.Text)
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Test-Quant.;" & frmMaster.TxtCh1TestQuant.Text)
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Test-Date;" & frmMaster.TxtCh1TestDate.Text)
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Start-Time;" & frmMaster.TxtCh1TestStart.Text)

                    ' Temperature rows go to a separate _Temp file with a four-column header. The
                    ' finishing step appends that file to the main file after the summary and then
                    ' deletes it.
                    writeTextToFile(strLogPath1 & "_Ch1_Temp.csv", "Measurement-Time;Probe-Temp.;Heat-Temp;Gel-Pt.")

                End If

                'stuff during measure
                If intMeasureStateCh1 = 1 Then

                    'Messzeit
                    diffDateCh1 = Now - startDateCh1
                    ' A tick is 100 ns, so dividing by 10,000,000 gives seconds. The Double result
                    ' is rounded when it is stored in the Long, so 65.6 s becomes 66.
                    diffSecondsCh1 = diffDateCh1.Ticks / 10000000
                    ' Formats as hh:mm:ss with integer division and Mod, so 3725 s gives 01:02:05.
                    ' Each field keeps the two rightmost characters, which gives a single digit
                    ' its leading zero.
                    measureTimeCh1 = Right("0" & (diffSecondsCh1 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh1 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh1 Mod 60), 2)
                    ' Kept separately from diffSecondsCh1 for the follow-up time stop and the gel
                    ' time.
                    lngmeasureSecCh1 = diffSecondsCh1

                    'used why without Temp enabled
                    If frmMaster.CheckCh1Temp.Checked = False Then
                        ' Without product temperature, dblOffSetTemp stands in for the reading, so
                        ' the chart call and the log row still get a value on every pass.
                        dblProdTempCh1 = dblOffSetTemp
                        frmMaster.TxtCh1ProdTemp.Text = CStr(dblOffSetTemp)
                        frmMaster.TxtCh1oProdTemp.Text = CStr(dblOffSetTemp)
                    End If

                    'Temp Chart
                    setMeasuringPt(frmMaster.ChartCh1, frmMaster.ChartCh1o, 1, dblProdTempCh1)

                    ' Both views show the elapsed time after the chart point is added.
                    frmMaster.TxtCh1TestTime.Text = measureTimeCh1
                    frmMaster.TxtCh1oTestTime.Text = measureTimeCh1

                    ' A row is logged only when both temperatures are below 401, so a product
                    ' reading of 450 is skipped. With heating off, heatingIstCh1 is 0 and passes.
                    ' Rows in this phase have three fields and no gel mark.
                    If dblProdTempCh1 < 401 And heatingIstCh1 < 401 Then
                        writeTextToFile(strLogPath1 & "_Ch1_Temp.csv", measureTimeCh1 & ";" & frmMaster.TxtCh1ProdTemp.Text & ";" & CStr(heatingIstCh1))
                    End If

                    'Set Tmax value
                    If dblProdTempCh1 <= 400 And dblProdTempCh1 > dblTmaxCh1 Then
                        ' Tmax only rises and only takes readings up to 400. Its time box gets the
                        ' elapsed time at which the new maximum was seen, for example 182.4 at
                        ' 00:12:30.
                        dblTmaxCh1 = dblProdTempCh1
                        frmMaster.TxtCh1Tmax.Text = CStr(dblTmaxCh1)
                        frmMaster.TxtCh1oTmax.Text = CStr(dblTmaxCh1)
                        frmMaster.TxtCh1tTmax.Text = measureTimeCh1
                        frmMaster.TxtCh1otTmax.Text = measureTimeCh1
                    End If

                End If

                'Gel-Time Gerät einleiten
            ElseIf strMeasureStateCh1 = "OFF" And intMeasureStateCh1 = 1 Then

                'Messzeit
                diffDateCh1 = Now - startDateCh1
                ' The same elapsed-time calculation as in recording. Each branch repeats it
                ' because only one branch runs in a pass.
                diffSecondsCh1 = diffDateCh1.Ticks / 10000000
                measureTimeCh1 = Right("0" & (diffSecondsCh1 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh1 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh1 Mod 60), 2)
                lngmeasureSecCh1 = diffSecondsCh1

                'Create Gel Point
                lngGelTimeCh1 = lngmeasureSecCh1
                ' The gel point is taken on the first pass that sees OFF while recording, so its
                ' time can trail the device change by up to one polling interval. The temperature
                ' is stored before the offset substitution below.
                lngGelTempCh1 = dblProdTempCh1

                ' With state 2 this branch runs once per run; later OFF passes go to the follow-up
                ' branch.
                intMeasureStateCh1 = 2

                ' Both views change to the follow-up text in orange.
                frmMaster.TxtCh1StateMeasure.Text = "Follow-up time"
                frmMaster.TxtCh1StateMeasure.BackColor = Color.Orange
                frmMaster.TxtCh1oStateMeasure.Text = "Follow-up time"
                frmMaster.TxtCh1oStateMeasure.BackColor = Color.Orange

                'used why without Temp enabled
                If frmMaster.CheckCh1Temp.Checked = False Then
                    ' Same offset substitution as in recording, done after the gel temperature was
                    ' stored. In follow-up nothing changes dblProdTempCh1 when product temperature
                    ' is off, so this offset value stays for the rest of the run.
                    dblProdTempCh1 = dblOffSetTemp
                    frmMaster.TxtCh1ProdTemp.Text = CStr(dblOffSetTemp)
                    frmMaster.TxtCh1oProdTemp.Text = CStr(dblOffSetTemp)
                End If

                'Set Last Temp Point
                setMeasuringPt(frmMaster.ChartCh1, frmMaster.ChartCh1o, 1, dblProdTempCh1)

                ' The last recording point and the gel line are both drawn with this pass's
                ' temperature.
                frmMaster.TxtCh1TestTime.Text = measureTimeCh1
                frmMaster.TxtCh1oTestTime.Text = measureTimeCh1

                'Set Gel Point
                setGelPtLine(frmMaster.ChartCh1, frmMaster.ChartCh1o, 1, dblProdTempCh1)
                ' The gel time box gets the hh:mm:ss text, and the finishing step copies that text
                ' into the summary.
                frmMaster.TxtCh1GelTime.Text = measureTimeCh1
                frmMaster.TxtCh1oGelTime.Text = measureTimeCh1

                'Create Gel Point in Logfile
                writeTextToFile(strLogPath1 & "_Ch1_Temp.csv", measureTimeCh1 & ";" & frmMaster.TxtCh1ProdTemp.Text & ";" & CStr(heatingIstCh1) & ";Gel-Pt.;")

            ElseIf strMeasureStateCh1 = "OFF" And intMeasureStateCh1 = 2 Then

                'Messzeit
                diffDateCh1 = Now - startDateCh1
                ' Follow-up elapsed time. The time stop below relies on lngmeasureSecCh1, so it
                ' has to be updated before those tests.
                diffSecondsCh1 = diffDateCh1.Ticks / 10000000
                measureTimeCh1 = Right("0" & (diffSecondsCh1 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh1 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh1 Mod 60), 2)
                lngmeasureSecCh1 = diffSecondsCh1

                'Temp Chart
                setMeasuringPt(frmMaster.ChartCh1, frmMaster.ChartCh1o, 1, dblProdTempCh1)

                ' Time boxes keep running during follow-up.
                frmMaster.TxtCh1TestTime.Text = measureTimeCh1
                frmMaster.TxtCh1oTestTime.Text = measureTimeCh1

                ' Follow-up rows end with an empty fourth field, which matches the four-column
                ' header.
                If dblProdTempCh1 < 401 And heatingIstCh1 < 401 Then
                    writeTextToFile(strLogPath1 & "_Ch1_Temp.csv", measureTimeCh1 & ";" & frmMaster.TxtCh1ProdTemp.Text & ";" & CStr(heatingIstCh1) & ";")
                End If

                'Tmax find
                If dblProdTempCh1 <= 400 And dblProdTempCh1 > dblTmaxCh1 Then
                    ' Tmax keeps rising in follow-up as well, so a peak after the gel point is
                    ' still caught and then sets the reference for the temperature stop.
                    dblTmaxCh1 = dblProdTempCh1
                    frmMaster.TxtCh1Tmax.Text = CStr(dblTmaxCh1)
                    frmMaster.TxtCh1oTmax.Text = CStr(dblTmaxCh1)
                    frmMaster.TxtCh1tTmax.Text = measureTimeCh1
                    frmMaster.TxtCh1otTmax.Text = measureTimeCh1
                End If

                'Stop Messung in Follow-Up
                'Folgezeit Erreicht
                If lngGelTimeCh1 > 0 And IsNumeric(frmMaster.TxtParaStopp2.Text) AndAlso lngmeasureSecCh1 > lngGelTimeCh1 + (CDbl(frmMaster.TxtParaStopp2.Text) * 60) Then
                    ' Time stop: fires once the measure time is more than TxtParaStopp2 minutes
                    ' past the gel point. For example, with the gel point at 600 s and a setting
                    ' of 5, it stops once the time passes 900 s. A gel time of 0 never triggers
                    ' it, nor does a text that is not a number, such as a field being edited.
                    intMeasureStateCh1 = 3
                End If

                'Temp Erreichet
                If frmMaster.CheckCh1Temp.Checked = True And dblProdTempCh1 <= 400 And IsNumeric(frmMaster.TxtParaStopp1.Text) AndAlso dblTmaxCh1 > (dblProdTempCh1 + CDbl(frmMaster.TxtParaStopp1.Text)) Then
                    ' Temperature stop: it fires once the reading has fallen more than
                    ' TxtParaStopp1 below Tmax, for example Tmax 180, a setting of 20 and a
                    ' reading of 159.5. It needs product temperature on and a reading up to 400.
                    ' If both stops hold in one pass, the state is simply 3.
                    intMeasureStateCh1 = 3
                End If

            End If

            ' Finishing starts from state 3, or from states 1 to 9 when cancel is set, which
            ' covers cancel during recording and during follow-up. State 99 is excluded. A cancel
            ' already set when the device turns ON is seen in the same pass after the start block,
            ' so that run is opened and closed as canceled at once.
            If intMeasureStateCh1 = 3 Or (intMeasureStateCh1 > 0 And intMeasureStateCh1 < 10 And bolAbbrechenCh1 = True) Then

                ' State 4 is set first, so the reset step below runs in this same pass.
                intMeasureStateCh1 = 4

                ' The summary lines follow the header in the main file. A run canceled before its
                ' gel point writes whatever the gel time box holds at that moment.
                writeTextToFile(strLogPath1 & "_Ch1.csv", "Gel-Time;" & frmMaster.TxtCh1GelTime.Text)

                ' Without product temperature, the three temperature lines read no.
                If frmMaster.CheckCh1Temp.Checked = True Then
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Start-Temp.;" & frmMaster.TxtCh1StartTemp.Text)
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Tmax;" & CStr(dblTmaxCh1))
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "tTmax;" & frmMaster.TxtCh1tTmax.Text)
                Else
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Start-Temp.;no")
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Tmax;no")
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "tTmax;no")
                End If

                If frmMaster.CheckCh1Heat.Checked = True Then
                    ' The heating line takes the setpoint read back from the device while idle,
                    ' not the entered text.
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Heat-Temp (Set);" & frmMaster.TxtCh1GetHeatSV1.Text)
                Else
                    writeTextToFile(strLogPath1 & "_Ch1.csv", "Heat-Temp (Set);no")
                End If

                'Write Points to Main Log
                writeTextToFile(strLogPath1 & "_Ch1.csv", "-----;-----")

                'Move Temp List
                If System.IO.File.Exists(strLogPath1 & "_Ch1_Temp.csv") Then
                    ' Appends the whole temporary list after the separator line, then deletes it.
                    ' If the list is missing, this is skipped and the main file keeps only the
                    ' header and summary.
                    System.IO.File.AppendAllText(strLogPath1 & "_Ch1.csv", System.IO.File.ReadAllText(strLogPath1 & "_Ch1_Temp.csv"), System.Text.Encoding.Default)
                    System.IO.File.Delete(strLogPath1 & "_Ch1_Temp.csv")
                End If

                ' The cancel flag alone decides the label, so a run that hit a stop in the same
                ' pass that cancel was set is labelled canceled.
                If bolAbbrechenCh1 = True Then
                    frmMaster.TxtCh1StateMeasure.Text = "canceled"
                    frmMaster.TxtCh1StateMeasure.BackColor = Color.Orange
                    frmMaster.TxtCh1oStateMeasure.Text = "canceled"
                    frmMaster.TxtCh1oStateMeasure.BackColor = Color.Orange
                Else
                    frmMaster.TxtCh1StateMeasure.Text = "completed"
                    frmMaster.TxtCh1StateMeasure.BackColor = Color.Silver
                    frmMaster.TxtCh1oStateMeasure.Text = "completed"
                    frmMaster.TxtCh1oStateMeasure.BackColor = Color.Silver
                End If

                ' Inputs are unlocked and the file list is refreshed only after the merge and
                ' delete, when the main file is complete.
                lockFields(intChannel:=1, bolEnable:=True)
                logFilesList()

            End If

            ' Reset after finishing, or for a cancel while idle. It clears both flags, then
            ' returns to 0 if the device already reports OFF, otherwise to 99.
            If intMeasureStateCh1 = 4 Or (intMeasureStateCh1 = 0 And bolAbbrechenCh1 = True) Then
                bolAbbrechenCh1 = False
                bolIsStartedCh1 = False

                If strMeasureStateCh1 = "OFF" Then
                    intMeasureStateCh1 = 0
                Else
                    ' Since the start block requires state 0, 99 keeps a device that is still ON
                    ' from starting a new run right away.
                    intMeasureStateCh1 = 99
                End If

            ElseIf strMeasureStateCh1 = "OFF" And intMeasureStateCh1 = 99 Then
                ' Leaves 99 on the first OFF; the next ON then starts a new run.
                intMeasureStateCh1 = 0
            End If

            ' Lets the form handle input before the next channel's device reads.
            Application.DoEvents()

        End If

        '# Check Channel 2 ************************************************************************************************************************
        If bolCh2 = True Then

            'Heating ON
            If frmMaster.CheckCh2Heat.Checked = True Then

                'Get Temp Adjust
                If bolIsStartedCh2 = False Then

                    'Heating-Sensful value
                    dblSensCH2d = getSensCorr1(2)

                    ' Channel 2 repeats channel 1's steps with its own fields, boxes and chart
                    ' pair. The correction values go to the Ch2 adjust boxes.
                    If dblSensCH2d < intSensInvalid Then
                        frmMaster.TxtParaAdjust1Ch2.Text = CStr(dblSensCH2d / 10)
                    End If

                    If dblSensCH2d > 61535 Then
                        frmMaster.TxtParaAdjust1Ch2.Text = CStr((-(65536 - dblSensCH2d)) / 10)
                    End If

                    '# Get Temp off Product *********************************************************************
                    For i = 1 To 3

                        ' Same three-try setpoint read as channel 1.
                        intTempCh2 = getSV(2)

                        If intTempCh2 <> VALUE_FAILED Then
                            frmMaster.TxtCh2GetHeatSV1.Text = CStr(intTempCh2 / 10)
                            frmMaster.TxtCh2oGetHeatSV1.Text = CStr(intTempCh2 / 10)
                            Exit For
                        End If

                    Next i

                End If

                '# Get Heating Status *********************************************************************
                strAlarmStateCh2 = getEV1(2)
                ' Alarm read on every pass, as for channel 1.
                frmMaster.TxtCh2Alarm.Text = strAlarmStateCh2
                frmMaster.TxtCh2oAlarm.Text = strAlarmStateCh2

                If strAlarmStateCh2 = "OFF" Then
                    frmMaster.TxtCh2Alarm.BackColor = Color.LimeGreen
                    frmMaster.TxtCh2oAlarm.BackColor = Color.LimeGreen
                ElseIf strAlarmStateCh2 = "ON" Then
                    frmMaster.TxtCh2Alarm.BackColor = Color.Coral
                    frmMaster.TxtCh2oAlarm.BackColor = Color.Coral
                End If

            End If

            'Temp ON
            If frmMaster.CheckCh2Temp.Checked = True Then

                'Get Temp Adjust
                If bolIsStartedCh2 = False Then

                    'Product-Sensful value 
                    dblSensCH2d = getSensCorr2(2)

                    If dblSensCH2d < intSensInvalid Then
                        frmMaster.TxtParaAdjust2Ch2.Text = CStr(dblSensCH2d / 10)
                    End If

                    If dblSensCH2d > 61535 Then
                        frmMaster.TxtParaAdjust2Ch2.Text = CStr((-(65536 - dblSensCH2d)) / 10)
                    End If

                End If

                '# Get Temp off Product ********************************************************************
                For i = 1 To 3

                    ' Same tenths conversion and 401 limit as channel 1.
                    dblProdTempCh2 = (getPV2(2) / 10)

                    If dblProdTempCh2 < 401 Then
                        frmMaster.TxtCh2ProdTemp.Text = CStr(dblProdTempCh2)
                        frmMaster.TxtCh2oProdTemp.Text = CStr(dblProdTempCh2)
                        Exit For
                    Else
                        frmMaster.TxtCh2ProdTemp.Text = "****"
                        frmMaster.TxtCh2oProdTemp.Text = "****"
                    End If

                Next i

            End If

            '# Get measure status *************************************************************************
            strMeasureStateCh2 = getEV2(2)

            ' Orange repaint while idle, as for channel 1.
            If bolIsStartedCh2 = False Then
                frmMaster.TxtCh2StateMeasure.BackColor = Color.Orange
                frmMaster.TxtCh2oStateMeasure.BackColor = Color.Orange
            End If

            '# Collect measure values  ********************************************************************
            If strMeasureStateCh2 = "ON" Then

                'First start of Measuring
                If intMeasureStateCh2 = 0 Then

                    'Init charts
                    initChart(frmMaster.ChartCh2)
                    ' Setup for a new channel 2 run, only when leaving state 0.
                    initChart(frmMaster.ChartCh2o)
                    initForm(2)

                    'Clear old Measure data
                    frmMaster.ChartCh2.Series(0).Points.Clear()
                    frmMaster.ChartCh2.Series(1).Points.Clear()

                    frmMaster.ChartCh2o.Series(0).Points.Clear()
                    frmMaster.ChartCh2o.Series(1).Points.Clear()

                    'Lock Fields
                    lockFields(intChannel:=2, bolEnable:=False)

                    'Measure Date / Time
                    bolIsStartedCh2 = True
                    ' Time base set before state 1, so the first point in this pass reads
                    ' 00:00:00.
                    startDateCh2 = Now
                    diffSecondsCh2 = 0
                    lngmeasureSecCh2 = 0
                    measureTimeCh2 = "00:00:00"

                    intMeasureStateCh2 = 1

                    frmMaster.TxtCh2StateMeasure.Text = "In progress"
                    frmMaster.TxtCh2StateMeasure.BackColor = Color.LimeGreen
                    frmMaster.TxtCh2oStateMeasure.Text = "In progress"
                    frmMaster.TxtCh2oStateMeasure.BackColor = Color.LimeGreen

                    'Save parameter to INI file
                    clsAppIni.WertSchreiben("Tab-Channel2", "Product-Name", frmMaster.TxtCh2Product.Text)
                    clsAppIni.WertSchreiben("Tab-Channel2", "Charge-Nr", frmMaster.TxtCh2ChargeNr.Text)
                    clsAppIni.WertSchreiben("Tab-Channel2", "Test-Nr", frmMaster.TxtCh2TestNr.Text)
                    clsAppIni.WertSchreiben("Tab-Channel2", "Mixture-Ratio", frmMaster.TxtCh2MixRatio.Text)
                    clsAppIni.WertSchreiben("Tab-Channel2", "Product-Quantity", frmMaster.TxtCh2TestQuant.Text)

                    clsAppIni.WertSchreiben("Tab-Channel2", "With-Product-Temp", CStr(frmMaster.CheckCh2Temp.Checked))
                    clsAppIni.WertSchreiben("Tab-Channel2", "With-Heating", CStr(frmMaster.CheckCh2Heat.Checked))
                    clsAppIni.WertSchreiben("Tab-Channel2", "Heating-Temp", frmMaster.TxtCh2SetHeatSV1.Text)

                    'Save Starttime
                    frmMaster.TxtCh2TestStart.Text = DateTime.Now.ToString("HH:mm:ss")
                    frmMaster.TxtCh2oTestStart.Text = DateTime.Now.ToString("HH:mm:ss")

                    If frmMaster.CheckCh2Temp.Checked = True Then
                        frmMaster.TxtCh2StartTemp.Text = CStr(dblProdTempCh2)
                        frmMaster.TxtCh2oStartTemp.Text = CStr(dblProdTempCh2)
                    End If

                    'Log Filename Create
                    strLogPath2 = frmMaster.TxtParaFilePath.Text & "\" & frmMaster.TxtCh2Product.Text & "_" & DateTime.Now.ToString("yyyyMMdd-HHmmss")
                    ' Same base-path pattern as channel 1, with the _Ch2 suffix.
                    frmMaster.TxtCh2LogFile.Text = strLogPath2 & "_Ch2.csv"
                    frmMaster.TxtCh2oLogFile.Text = strLogPath2 & "_Ch2.csv"

                    'Create Files and Write to Logfile
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Probe;" & frmMaster.TxtCh2Product.Text)
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Charge-Nr.;" & frmMaster.TxtCh2ChargeNr.Text)
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Test-Nr.;" & frmMaster.TxtCh2TestNr.Text)
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Mix-Ratio;" & frmMaster.TxtCh2MixRatio.Text)
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Test-Quant.;" & frmMaster.TxtCh2TestQuant.Text)
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Test-Date;" & frmMaster.TxtCh2TestDate.Text)
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Start-Time;" & frmMaster.TxtCh2TestStart.Text)

                    ' Separate temperature list, merged at finishing.
                    writeTextToFile(strLogPath2 & "_Ch2_Temp.csv", "Measurement-Time;Probe-Temp.;Heat-Temp;Gel-Pt.")

                End If

                'stuff during measure
                If intMeasureStateCh2 = 1 Then

                    'Messzeit
                    diffDateCh2 = Now - startDateCh2
                    ' Ticks to rounded whole seconds, then hh:mm:ss.
                    diffSecondsCh2 = diffDateCh2.Ticks / 10000000
                    measureTimeCh2 = Right("0" & (diffSecondsCh2 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh2 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh2 Mod 60), 2)
                    lngmeasureSecCh2 = diffSecondsCh2

                    'used why without Temp enabled
                    If frmMaster.CheckCh2Temp.Checked = False Then
                        dblProdTempCh2 = dblOffSetTemp
                        frmMaster.TxtCh2ProdTemp.Text = CStr(dblOffSetTemp)
                        frmMaster.TxtCh2oProdTemp.Text = CStr(dblOffSetTemp)
                    End If

                    'Temp Chart
                    setMeasuringPt(frmMaster.ChartCh2, frmMaster.ChartCh2o, 2, dblProdTempCh2)

                    frmMaster.TxtCh2TestTime.Text = measureTimeCh2
                    frmMaster.TxtCh2oTestTime.Text = measureTimeCh2

                    ' Both temperatures must be below 401 for a row to be written.
                    If dblProdTempCh2 < 401 And heatingIstCh2 < 401 Then
                        writeTextToFile(strLogPath2 & "_Ch2_Temp.csv", measureTimeCh2 & ";" & frmMaster.TxtCh2ProdTemp.Text & ";" & CStr(heatingIstCh2))
                    End If

                    'Set Tmax value
                    If dblProdTempCh2 <= 400 And dblProdTempCh2 > dblTmaxCh2 Then
                        dblTmaxCh2 = dblProdTempCh2
                        frmMaster.TxtCh2Tmax.Text = CStr(dblTmaxCh2)
                        frmMaster.TxtCh2oTmax.Text = CStr(dblTmaxCh2)
                        frmMaster.TxtCh2tTmax.Text = measureTimeCh2
                        frmMaster.TxtCh2otTmax.Text = measureTimeCh2
                    End If

                End If

                'Gel-Time Gerät einleiten
            ElseIf strMeasureStateCh2 = "OFF" And intMeasureStateCh2 = 1 Then

                'Messzeit
                diffDateCh2 = Now - startDateCh2
                diffSecondsCh2 = diffDateCh2.Ticks / 10000000
                measureTimeCh2 = Right("0" & (diffSecondsCh2 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh2 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh2 Mod 60), 2)
                lngmeasureSecCh2 = diffSecondsCh2

                'Create Gel Point
                lngGelTimeCh2 = lngmeasureSecCh2
                ' Gel temperature is stored before the offset substitution and rounded to Long.
                lngGelTempCh2 = dblProdTempCh2

                ' State 2 keeps this gel branch to a single pass.
                intMeasureStateCh2 = 2

                frmMaster.TxtCh2StateMeasure.Text = "Follow-up time"
                frmMaster.TxtCh2StateMeasure.BackColor = Color.Orange
                frmMaster.TxtCh2oStateMeasure.Text = "Follow-up time"
                frmMaster.TxtCh2oStateMeasure.BackColor = Color.Orange

                'used why without Temp enabled
                If frmMaster.CheckCh2Temp.Checked = False Then
                    dblProdTempCh2 = dblOffSetTemp
                    frmMaster.TxtCh2ProdTemp.Text = CStr(dblOffSetTemp)
                    frmMaster.TxtCh2oProdTemp.Text = CStr(dblOffSetTemp)
                End If

                'Set Last Temp Point
                setMeasuringPt(frmMaster.ChartCh2, frmMaster.ChartCh2o, 2, dblProdTempCh2)

                frmMaster.TxtCh2TestTime.Text = measureTimeCh2
                frmMaster.TxtCh2oTestTime.Text = measureTimeCh2

                'Set Gel Point
                setGelPtLine(frmMaster.ChartCh2, frmMaster.ChartCh2o, 2, dblProdTempCh2)

                frmMaster.TxtCh2GelTime.Text = measureTimeCh2
                frmMaster.TxtCh2oGelTime.Text = measureTimeCh2

                'Create Gel Point in Logfile
                writeTextToFile(strLogPath2 & "_Ch2_Temp.csv", measureTimeCh2 & ";" & frmMaster.TxtCh2ProdTemp.Text & ";" & CStr(heatingIstCh2) & ";Gel-Pt.;")

            ElseIf strMeasureStateCh2 = "OFF" And intMeasureStateCh2 = 2 Then

                'Messzeit
                diffDateCh2 = Now - startDateCh2
                diffSecondsCh2 = diffDateCh2.Ticks / 10000000
                measureTimeCh2 = Right("0" & (diffSecondsCh2 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh2 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh2 Mod 60), 2)
                lngmeasureSecCh2 = diffSecondsCh2

                'Temp Chart
                setMeasuringPt(frmMaster.ChartCh2, frmMaster.ChartCh2o, 2, dblProdTempCh2)

                frmMaster.TxtCh2TestTime.Text = measureTimeCh2
                frmMaster.TxtCh2oTestTime.Text = measureTimeCh2

                ' Follow-up row with an empty fourth field.
                If dblProdTempCh2 < 401 And heatingIstCh2 < 401 Then
                    writeTextToFile(strLogPath2 & "_Ch2_Temp.csv", measureTimeCh2 & ";" & frmMaster.TxtCh2ProdTemp.Text & ";" & CStr(heatingIstCh2) & ";")
                End If

                'Tmax find
                If dblProdTempCh2 <= 400 And dblProdTempCh2 > dblTmaxCh2 Then
                    dblTmaxCh2 = dblProdTempCh2
                    frmMaster.TxtCh2Tmax.Text = CStr(dblTmaxCh2)
                    frmMaster.TxtCh2oTmax.Text = CStr(dblTmaxCh2)
                    frmMaster.TxtCh2tTmax.Text = measureTimeCh2
                    frmMaster.TxtCh2otTmax.Text = measureTimeCh2
                End If

                'Stop Messung in Follow-Up
                'Folgezeit Erreicht
                If lngGelTimeCh2 > 0 And IsNumeric(frmMaster.TxtParaStopp2.Text) AndAlso lngmeasureSecCh2 > lngGelTimeCh2 + (CDbl(frmMaster.TxtParaStopp2.Text) * 60) Then
                    ' Time stop, with the same rule and guards as channel 1.
                    intMeasureStateCh2 = 3
                End If

                'Temp Erreichet
                If frmMaster.CheckCh2Temp.Checked = True And dblProdTempCh2 <= 400 And IsNumeric(frmMaster.TxtParaStopp1.Text) AndAlso dblTmaxCh2 > (dblProdTempCh2 + CDbl(frmMaster.TxtParaStopp1.Text)) Then
                    ' Temperature stop, with the same rule as channel 1.
                    intMeasureStateCh2 = 3
                End If

            End If

            ' Finishing condition as for channel 1, with channel 2's cancel flag.
            If intMeasureStateCh2 = 3 Or (intMeasureStateCh2 > 0 And intMeasureStateCh2 < 10 And bolAbbrechenCh2 = True) Then

                intMeasureStateCh2 = 4

                writeTextToFile(strLogPath2 & "_Ch2.csv", "Gel-Time;" & frmMaster.TxtCh2GelTime.Text)

                If frmMaster.CheckCh2Temp.Checked = True Then
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Start-Temp.;" & frmMaster.TxtCh2StartTemp.Text)
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Tmax;" & CStr(dblTmaxCh2))
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "tTmax;" & frmMaster.TxtCh2tTmax.Text)
                Else
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Start-Temp.;no")
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Tmax;no")
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "tTmax;no")
                End If

                If frmMaster.CheckCh2Heat.Checked = True Then
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Heat-Temp (Set);" & frmMaster.TxtCh2GetHeatSV1.Text)
                Else
                    writeTextToFile(strLogPath2 & "_Ch2.csv", "Heat-Temp (Set);no")
                End If

                'Write Points to Main Log
                writeTextToFile(strLogPath2 & "_Ch2.csv", "-----;-----")

                'Move Temp List
                If System.IO.File.Exists(strLogPath2 & "_Ch2_Temp.csv") Then
                    ' Merges and deletes the temporary list, as for channel 1.
                    System.IO.File.AppendAllText(strLogPath2 & "_Ch2.csv", System.IO.File.ReadAllText(strLogPath2 & "_Ch2_Temp.csv"), System.Text.Encoding.Default)
                    System.IO.File.Delete(strLogPath2 & "_Ch2_Temp.csv")
                End If

                If bolAbbrechenCh2 = True Then
                    frmMaster.TxtCh2StateMeasure.Text = "canceled"
                    frmMaster.TxtCh2StateMeasure.BackColor = Color.Orange
                    frmMaster.TxtCh2oStateMeasure.Text = "canceled"
                    frmMaster.TxtCh2oStateMeasure.BackColor = Color.Orange
                Else
                    frmMaster.TxtCh2StateMeasure.Text = "completed"
                    frmMaster.TxtCh2StateMeasure.BackColor = Color.Silver
                    frmMaster.TxtCh2oStateMeasure.Text = "completed"
                    frmMaster.TxtCh2oStateMeasure.BackColor = Color.Silver
                End If

                ' Unlocking and the list refresh come after the files are complete.
                lockFields(intChannel:=2, bolEnable:=True)
                logFilesList()

            End If

            ' Reset as for channel 1: 0 if already OFF, else 99.
            If intMeasureStateCh2 = 4 Or (intMeasureStateCh2 = 0 And bolAbbrechenCh2 = True) Then
                bolAbbrechenCh2 = False
                bolIsStartedCh2 = False

                If strMeasureStateCh2 = "OFF" Then
                    intMeasureStateCh2 = 0
                Else
                    intMeasureStateCh2 = 99
                End If

            ElseIf strMeasureStateCh2 = "OFF" And intMeasureStateCh2 = 99 Then
                ' Re-arms channel 2 on the first OFF.
                intMeasureStateCh2 = 0
            End If

            Application.DoEvents()

        End If

        '# Check Channel 3 ************************************************************************************************************************
        If bolCh3 = True Then

            'Heating ON
            If frmMaster.CheckCh3Heat.Checked = True Then

                'Get Temp Adjust
                If bolIsStartedCh3 = False Then

                    'Heating-Sensful value
                    dblSensCH3d = getSensCorr1(3)

                    ' Channel 3 uses the same correction decoding, into the Ch3 adjust boxes.
                    If dblSensCH3d < intSensInvalid Then
                        frmMaster.TxtParaAdjust1Ch3.Text = CStr(dblSensCH3d / 10)
                    End If

                    If dblSensCH3d > 61535 Then
                        frmMaster.TxtParaAdjust1Ch3.Text = CStr((-(65536 - dblSensCH3d)) / 10)
                    End If

                    '# Get Temp off Product *********************************************************************
                    For i = 1 To 3

                        ' Same three-try setpoint read.
                        intTempCh3 = getSV(3)

                        If intTempCh3 <> VALUE_FAILED Then
                            frmMaster.TxtCh3GetHeatSV1.Text = CStr(intTempCh3 / 10)
                            frmMaster.TxtCh3oGetHeatSV1.Text = CStr(intTempCh3 / 10)
                            Exit For
                        End If

                    Next i

                End If

                '# Get Heating Status *********************************************************************
                strAlarmStateCh3 = getEV1(3)
                frmMaster.TxtCh3Alarm.Text = strAlarmStateCh3
                frmMaster.TxtCh3oAlarm.Text = strAlarmStateCh3

                If strAlarmStateCh3 = "OFF" Then
                    frmMaster.TxtCh3Alarm.BackColor = Color.LimeGreen
                    frmMaster.TxtCh3oAlarm.BackColor = Color.LimeGreen
                ElseIf strAlarmStateCh3 = "ON" Then
                    frmMaster.TxtCh3Alarm.BackColor = Color.Coral
                    frmMaster.TxtCh3oAlarm.BackColor = Color.Coral
                End If

            End If

            'Temp ON
            If frmMaster.CheckCh3Temp.Checked = True Then

                'Get Temp Adjust
                If bolIsStartedCh3 = False Then

                    'Product-Sensful value 
                    dblSensCH3d = getSensCorr2(3)

                    If dblSensCH3d < intSensInvalid Then
                        frmMaster.TxtParaAdjust2Ch3.Text = CStr(dblSensCH3d / 10)
                    End If

                    If dblSensCH3d > 61535 Then
                        frmMaster.TxtParaAdjust2Ch3.Text = CStr((-(65536 - dblSensCH3d)) / 10)
                    End If

                End If

                '# Get Temp off Product ********************************************************************
                For i = 1 To 3

                    ' Same tenths conversion and 401 limit.
                    dblProdTempCh3 = (getPV2(3) / 10)

                    If dblProdTempCh3 < 401 Then
                        frmMaster.TxtCh3ProdTemp.Text = CStr(dblProdTempCh3)
                        frmMaster.TxtCh3oProdTemp.Text = CStr(dblProdTempCh3)
                        Exit For
                    Else
                        frmMaster.TxtCh3ProdTemp.Text = "****"
                        frmMaster.TxtCh3oProdTemp.Text = "****"
                    End If

                Next i

            End If

            '# Get measure status *************************************************************************
            strMeasureStateCh3 = getEV2(3)

            If bolIsStartedCh3 = False Then
                frmMaster.TxtCh3StateMeasure.BackColor = Color.Orange
                frmMaster.TxtCh3oStateMeasure.BackColor = Color.Orange
            End If

            '# Collect measure values  ********************************************************************
            If strMeasureStateCh3 = "ON" Then

                'First start of Measuring
                If intMeasureStateCh3 = 0 Then

                    'Init charts
                    initChart(frmMaster.ChartCh3)
                    initChart(frmMaster.ChartCh3o)
                    ' Setup for a new channel 3 run, only when leaving state 0.
                    initForm(3)

                    'Clear old Measure data
                    frmMaster.ChartCh3.Series(0).Points.Clear()
                    frmMaster.ChartCh3.Series(1).Points.Clear()

                    frmMaster.ChartCh3o.Series(0).Points.Clear()
                    frmMaster.ChartCh3o.Series(1).Points.Clear()

                    'Lock Fields
                    lockFields(intChannel:=3, bolEnable:=False)

                    'Measure Date / Time
                    bolIsStartedCh3 = True
                    startDateCh3 = Now
                    diffSecondsCh3 = 0
                    lngmeasureSecCh3 = 0
                    measureTimeCh3 = "00:00:00"

                    ' State 1 lets the first point be recorded in this same pass.
                    intMeasureStateCh3 = 1

                    frmMaster.TxtCh3StateMeasure.Text = "In progress"
                    frmMaster.TxtCh3StateMeasure.BackColor = Color.LimeGreen
                    frmMaster.TxtCh3oStateMeasure.Text = "In progress"
                    frmMaster.TxtCh3oStateMeasure.BackColor = Color.LimeGreen

                    'Save parameter to INI file
                    clsAppIni.WertSchreiben("Tab-Channel3", "Product-Name", frmMaster.TxtCh3Product.Text)
                    clsAppIni.WertSchreiben("Tab-Channel3", "Charge-Nr", frmMaster.TxtCh3ChargeNr.Text)
                    clsAppIni.WertSchreiben("Tab-Channel3", "Test-Nr", frmMaster.TxtCh3TestNr.Text)
                    clsAppIni.WertSchreiben("Tab-Channel3", "Mixture-Ratio", frmMaster.TxtCh3MixRatio.Text)
                    clsAppIni.WertSchreiben("Tab-Channel3", "Product-Quantity", frmMaster.TxtCh3TestQuant.Text)

                    clsAppIni.WertSchreiben("Tab-Channel3", "With-Product-Temp", CStr(frmMaster.CheckCh3Temp.Checked))
                    clsAppIni.WertSchreiben("Tab-Channel3", "With-Heating", CStr(frmMaster.CheckCh3Heat.Checked))
                    clsAppIni.WertSchreiben("Tab-Channel3", "Heating-Temp", frmMaster.TxtCh3SetHeatSV1.Text)

                    'Save Starttime
                    frmMaster.TxtCh3TestStart.Text = DateTime.Now.ToString("HH:mm:ss")
                    frmMaster.TxtCh3oTestStart.Text = DateTime.Now.ToString("HH:mm:ss")

                    If frmMaster.CheckCh3Temp.Checked = True Then
                        frmMaster.TxtCh3StartTemp.Text = CStr(dblProdTempCh3)
                        frmMaster.TxtCh3oStartTemp.Text = CStr(dblProdTempCh3)
                    End If

                    'Log Filename Create
                    strLogPath3 = frmMaster.TxtParaFilePath.Text & "\" & frmMaster.TxtCh3Product.Text & "_" & DateTime.Now.ToString("yyyyMMdd-HHmmss")
                    ' The file name shown is the main file, built from the base path plus the
                    ' _Ch3.csv suffix.
                    frmMaster.TxtCh3LogFile.Text = strLogPath3 & "_Ch3.csv"
                    frmMaster.TxtCh3oLogFile.Text = strLogPath3 & "_Ch3.csv"

                    'Create Files and Write to Logfile
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Probe;" & frmMaster.TxtCh3Product.Text)
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Charge-Nr.;" & frmMaster.TxtCh3ChargeNr.Text)
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Test-Nr.;" & frmMaster.TxtCh3TestNr.Text)
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Mix-Ratio;" & frmMaster.TxtCh3MixRatio.Text)
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Test-Quant.;" & frmMaster.TxtCh3TestQuant.Text)
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Test-Date;" & frmMaster.TxtCh3TestDate.Text)
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Start-Time;" & frmMaster.TxtCh3TestStart.Text)

                    writeTextToFile(strLogPath3 & "_Ch3_Temp.csv", "Measurement-Time;Probe-Temp.;Heat-Temp;Gel-Pt.")

                End If

                'stuff during measure
                If intMeasureStateCh3 = 1 Then

                    'Messzeit
                    diffDateCh3 = Now - startDateCh3
                    ' Ticks to rounded whole seconds, then hh:mm:ss.
                    diffSecondsCh3 = diffDateCh3.Ticks / 10000000
                    measureTimeCh3 = Right("0" & (diffSecondsCh3 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh3 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh3 Mod 60), 2)
                    lngmeasureSecCh3 = diffSecondsCh3

                    'used why without Temp enabled
                    If frmMaster.CheckCh3Temp.Checked = False Then
                        dblProdTempCh3 = dblOffSetTemp
                        frmMaster.TxtCh3ProdTemp.Text = CStr(dblOffSetTemp)
                        frmMaster.TxtCh3oProdTemp.Text = CStr(dblOffSetTemp)
                    End If

                    'Temp Chart
                    setMeasuringPt(frmMaster.ChartCh3, frmMaster.ChartCh3o, 3, dblProdTempCh3)

                    frmMaster.TxtCh3TestTime.Text = measureTimeCh3
                    frmMaster.TxtCh3oTestTime.Text = measureTimeCh3

                    If dblProdTempCh3 < 401 And heatingIstCh3 < 401 Then
                        writeTextToFile(strLogPath3 & "_Ch3_Temp.csv", measureTimeCh3 & ";" & frmMaster.TxtCh3ProdTemp.Text & ";" & CStr(heatingIstCh3))
                    End If

                    'Set Tmax value
                    If dblProdTempCh3 <= 400 And dblProdTempCh3 > dblTmaxCh3 Then
                        dblTmaxCh3 = dblProdTempCh3
                        frmMaster.TxtCh3Tmax.Text = CStr(dblTmaxCh3)
                        frmMaster.TxtCh3oTmax.Text = CStr(dblTmaxCh3)
                        frmMaster.TxtCh3tTmax.Text = measureTimeCh3
                        frmMaster.TxtCh3otTmax.Text = measureTimeCh3
                    End If

                End If

                'Gel-Time Gerät einleiten
            ElseIf strMeasureStateCh3 = "OFF" And intMeasureStateCh3 = 1 Then

                'Messzeit
                diffDateCh3 = Now - startDateCh3
                diffSecondsCh3 = diffDateCh3.Ticks / 10000000
                measureTimeCh3 = Right("0" & (diffSecondsCh3 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh3 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh3 Mod 60), 2)
                lngmeasureSecCh3 = diffSecondsCh3

                'Create Gel Point
                lngGelTimeCh3 = lngmeasureSecCh3
                ' Gel temperature is stored before the offset substitution.
                lngGelTempCh3 = dblProdTempCh3

                intMeasureStateCh3 = 2

                frmMaster.TxtCh3StateMeasure.Text = "Follow-up time"
                frmMaster.TxtCh3StateMeasure.BackColor = Color.Orange
                frmMaster.TxtCh3oStateMeasure.Text = "Follow-up time"
                frmMaster.TxtCh3oStateMeasure.BackColor = Color.Orange

                'used why without Temp enabled
                If frmMaster.CheckCh3Temp.Checked = False Then
                    dblProdTempCh3 = dblOffSetTemp
                    frmMaster.TxtCh3ProdTemp.Text = CStr(dblOffSetTemp)
                    frmMaster.TxtCh3oProdTemp.Text = CStr(dblOffSetTemp)
                End If

                'Set Last Temp Point
                setMeasuringPt(frmMaster.ChartCh3, frmMaster.ChartCh3o, 3, dblProdTempCh3)

                frmMaster.TxtCh3TestTime.Text = measureTimeCh3
                frmMaster.TxtCh3oTestTime.Text = measureTimeCh3

                'Set Gel Point
                setGelPtLine(frmMaster.ChartCh3, frmMaster.ChartCh3o, 3, dblProdTempCh3)

                frmMaster.TxtCh3GelTime.Text = measureTimeCh3
                frmMaster.TxtCh3oGelTime.Text = measureTimeCh3

                'Create Gel Point in Logfile
                writeTextToFile(strLogPath3 & "_Ch3_Temp.csv", measureTimeCh3 & ";" & frmMaster.TxtCh3ProdTemp.Text & ";" & CStr(heatingIstCh3) & ";Gel-Pt.;")

            ElseIf strMeasureStateCh3 = "OFF" And intMeasureStateCh3 = 2 Then

                'Messzeit
                diffDateCh3 = Now - startDateCh3
                diffSecondsCh3 = diffDateCh3.Ticks / 10000000
                measureTimeCh3 = Right("0" & (diffSecondsCh3 \ 3600), 2) & ":" & Right("0" & ((diffSecondsCh3 \ 60) Mod 60), 2) & ":" & Right("0" & (diffSecondsCh3 Mod 60), 2)
                lngmeasureSecCh3 = diffSecondsCh3

                'Temp Chart
                setMeasuringPt(frmMaster.ChartCh3, frmMaster.ChartCh3o, 3, dblProdTempCh3)

                frmMaster.TxtCh3TestTime.Text = measureTimeCh3
                frmMaster.TxtCh3oTestTime.Text = measureTimeCh3

                If dblProdTempCh3 < 401 And heatingIstCh3 < 401 Then
                    writeTextToFile(strLogPath3 & "_Ch3_Temp.csv", measureTimeCh3 & ";" & frmMaster.TxtCh3ProdTemp.Text & ";" & CStr(heatingIstCh3) & ";")
                End If

                'Tmax find
                If dblProdTempCh3 <= 400 And dblProdTempCh3 > dblTmaxCh3 Then
                    dblTmaxCh3 = dblProdTempCh3
                    frmMaster.TxtCh3Tmax.Text = CStr(dblTmaxCh3)
                    frmMaster.TxtCh3oTmax.Text = CStr(dblTmaxCh3)
                    frmMaster.TxtCh3tTmax.Text = measureTimeCh3
                    frmMaster.TxtCh3otTmax.Text = measureTimeCh3
                End If

                'Stop Messung in Follow-Up
                'Folgezeit Erreicht
                If lngGelTimeCh3 > 0 And IsNumeric(frmMaster.TxtParaStopp2.Text) AndAlso lngmeasureSecCh3 > lngGelTimeCh3 + (CDbl(frmMaster.TxtParaStopp2.Text) * 60) Then
                    ' Time stop, same rule as channel 1.
                    intMeasureStateCh3 = 3
                End If

                'Temp Erreichet
                If frmMaster.CheckCh3Temp.Checked = True And dblProdTempCh3 <= 400 And IsNumeric(frmMaster.TxtParaStopp1.Text) AndAlso dblTmaxCh3 > (dblProdTempCh3 + CDbl(frmMaster.TxtParaStopp1.Text)) Then
                    ' Temperature stop, same rule as channel 1.
                    intMeasureStateCh3 = 3
                End If

            End If

            ' Finishing condition as for channel 1, with channel 3's cancel flag.
            If intMeasureStateCh3 = 3 Or (intMeasureStateCh3 > 0 And intMeasureStateCh3 < 10 And bolAbbrechenCh3 = True) Then

                intMeasureStateCh3 = 4

                writeTextToFile(strLogPath3 & "_Ch3.csv", "Gel-Time;" & frmMaster.TxtCh3GelTime.Text)

                If frmMaster.CheckCh3Temp.Checked = True Then
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Start-Temp.;" & frmMaster.TxtCh3StartTemp.Text)
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Tmax;" & CStr(dblTmaxCh3))
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "tTmax;" & frmMaster.TxtCh3tTmax.Text)
                Else
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Start-Temp.;no")
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Tmax;no")
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "tTmax;no")
                End If

                If frmMaster.CheckCh3Heat.Checked = True Then
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Heat-Temp (Set);" & frmMaster.TxtCh3GetHeatSV1.Text)
                Else
                    writeTextToFile(strLogPath3 & "_Ch3.csv", "Heat-Temp (Set);no")
                End If

                'Write Points to Main Log
                writeTextToFile(strLogPath3 & "_Ch3.csv", "-----;-----")

                'Move Temp List
                If System.IO.File.Exists(strLogPath3 & "_Ch3_Temp.csv") Then
                    ' Merges and deletes the temporary list.
                    System.IO.File.AppendAllText(strLogPath3 & "_Ch3.csv", System.IO.File.ReadAllText(strLogPath3 & "_Ch3_Temp.csv"), System.Text.Encoding.Default)
                    System.IO.File.Delete(strLogPath3 & "_Ch3_Temp.csv")
                End If

                If bolAbbrechenCh3 = True Then
                    frmMaster.TxtCh3StateMeasure.Text = "canceled"
                    frmMaster.TxtCh3StateMeasure.BackColor = Color.Orange
                    frmMaster.TxtCh3oStateMeasure.Text = "canceled"
                    frmMaster.TxtCh3oStateMeasure.BackColor = Color.Orange
                Else
                    frmMaster.TxtCh3StateMeasure.Text = "completed"
                    frmMaster.TxtCh3StateMeasure.BackColor = Color.Silver
                    frmMaster.TxtCh3oStateMeasure.Text = "completed"
                    frmMaster.TxtCh3oStateMeasure.BackColor = Color.Silver
                End If

                lockFields(intChannel:=3, bolEnable:=True)
                logFilesList()

            End If

            ' Reset to 0 or 99 depending on the device state.
            If intMeasureStateCh3 = 4 Or (intMeasureStateCh3 = 0 And bolAbbrechenCh3 = True) Then
                bolAbbrechenCh3 = False
                bolIsStartedCh3 = False

                If strMeasureStateCh3 = "OFF" Then
                    intMeasureStateCh3 = 0
                Else
                    intMeasureStateCh3 = 99
                End If

            ElseIf strMeasureStateCh3 = "OFF" And intMeasureStateCh3 = 99 Then
                ' Re-arms channel 3 on the first OFF.
                intMeasureStateCh3 = 0
            End If

            Application.DoEvents()

        End If

        ' Forces an immediate repaint of the three channel groups and the second tab page at the
        ' end of the pass, because the loop holds the thread between DoEvents calls.
        frmMaster.GrpCh1.Refresh()
        frmMaster.GrpCh2.Refresh()
        frmMaster.GrpCh3.Refresh()

        frmMaster.TabPage2.Refresh()

    End Sub

#End Region

#Region "Heating Logic"

    ''' <summary>
    ''' For each channel whose heating is on, reads the setpoint and the actual heating value,
    ''' stores the actual value in degrees for logging, and shows a heater state from their
    ''' difference. It runs before measureMode in each pass. A channel that is off, or whose heating
    ''' is off, gets an actual value of 0 and its state boxes are left as they were.
    ''' </summary>
    Public Sub heatingState()

        ' delta and both readings are in raw tenths of a degree.
        Dim delta, deltaAbweichung As Integer
        Dim intHeatPV, intHeatSV As Integer

        ' Tolerance in raw tenths, so 20 means 2.0 degrees. All three channels share it.
        deltaAbweichung = 20

        'heating ON
        If bolCh1 = True And frmMaster.CheckCh1Heat.Checked = True Then

            '# Get Actuall Temp of Heating ******************************************************************
            For i = 1 To 3

                ' intHeatSV holds the getSV reading and intHeatPV the getPV1 reading. Both are
                ' shared by all three channels. Each retry loop runs at least once per channel, so
                ' no value carries over from the previous channel.
                intHeatSV = getSV(1)

                ' Stops at the first valid setpoint. After three failures intHeatSV holds
                ' VALUE_FAILED and the state shows waiting.
                If intHeatSV <> VALUE_FAILED Then
                    Exit For
                End If

            Next i

            '# Get Temp off Product *************************************************************************
            For i = 1 To 3

                ' Up to three tries at the actual heating value.
                intHeatPV = getPV1(1)

                If intHeatPV <> VALUE_FAILED Then

                    ' Converted through a Double, so 1472 becomes 147.2. A failed read leaves
                    ' heatingIstCh1 at its previous value.
                    heatingIstCh1 = intHeatPV
                    heatingIstCh1 = heatingIstCh1 / 10

                    Exit For

                End If

            Next i

            '# Heating State Logic **************************************************************************
            If intHeatSV <> VALUE_FAILED And intHeatPV <> VALUE_FAILED Then

                ' Berechnung der Differenz, vorzeichenbehafttet
                delta = intHeatSV - intHeatPV

                ' Positive delta means the heating is below its setpoint.
                Select Case delta

                    ' SV 1500 and PV 1470 give delta 30, which is above 20, so Heat up.
                    Case Is > deltaAbweichung
                        frmMaster.TxtCh1StateHeat.Text = "Heat up"
                        frmMaster.TxtCh1StateHeat.BackColor = Color.Orange
                        frmMaster.TxtCh1oStateHeat.Text = "Heat up"
                        frmMaster.TxtCh1oStateHeat.BackColor = Color.Orange
                    ' SV 1500 and PV 1525 give delta -25, which is below -20, so To hot.
                    Case Is < 0 - deltaAbweichung
                        frmMaster.TxtCh1StateHeat.Text = "To hot"
                        frmMaster.TxtCh1StateHeat.BackColor = Color.Coral
                        frmMaster.TxtCh1oStateHeat.Text = "To hot"
                        frmMaster.TxtCh1oStateHeat.BackColor = Color.Coral
                    ' Covers -20 to 20 inclusive, so a delta of exactly 20 is still Ready.
                    Case Else
                        frmMaster.TxtCh1StateHeat.Text = "Ready"
                        frmMaster.TxtCh1StateHeat.BackColor = Color.LimeGreen
                        frmMaster.TxtCh1oStateHeat.Text = "Ready"
                        frmMaster.TxtCh1oStateHeat.BackColor = Color.LimeGreen
                End Select

            Else
                ' At least one read failed all three tries, so the state boxes are set to a
                ' neutral waiting state instead of a computed one.
                frmMaster.TxtCh1StateHeat.Text = "waiting ..."
                frmMaster.TxtCh1StateHeat.BackColor = SystemColors.Control
                frmMaster.TxtCh1oStateHeat.Text = "waiting ..."
                frmMaster.TxtCh1oStateHeat.BackColor = SystemColors.Control
            End If


            ' Lets the form update between channels.
            Application.DoEvents()

        Else
            ' With heating off, the actual value is 0. This passes measureMode's below-401 filter,
            ' so rows are still logged with 0 as the heating value.
            heatingIstCh1 = 0
        End If


        'heating ON
        If bolCh2 = True And frmMaster.CheckCh2Heat.Checked = True Then

            '# Get Actuall Temp of Heating ******************************************************************
            For i = 1 To 3

                ' Channel 2 uses the same setpoint, actual value and tolerance logic as channel 1.
                intHeatSV = getSV(2)

                If intHeatSV <> VALUE_FAILED Then
                    Exit For
                End If

            Next i

            '# Get Temp off Product *************************************************************************
            For i = 1 To 3

                intHeatPV = getPV1(2)

                If intHeatPV <> VALUE_FAILED Then

                    ' Tenths to degrees; a failed read leaves the old value.
                    heatingIstCh2 = intHeatPV
                    heatingIstCh2 = heatingIstCh2 / 10

                    Exit For

                End If

            Next i

            '# Heating State Logic **************************************************************************
            If intHeatSV <> VALUE_FAILED And intHeatPV <> VALUE_FAILED Then

                ' Berechnung der Differenz, vorzeichenbehafttet
                delta = intHeatSV - intHeatPV

                ' Same three bands as channel 1: above 20, below -20, otherwise Ready.
                Select Case delta

                    Case Is > deltaAbweichung
                        frmMaster.TxtCh2StateHeat.Text = "Heat up"
                        frmMaster.TxtCh2StateHeat.BackColor = Color.Orange
                        frmMaster.TxtCh2oStateHeat.Text = "Heat up"
                        frmMaster.TxtCh2oStateHeat.BackColor = Color.Orange
                    Case Is < 0 - deltaAbweichung
                        frmMaster.TxtCh2StateHeat.Text = "To hot"
                        frmMaster.TxtCh2StateHeat.BackColor = Color.Coral
                        frmMaster.TxtCh2oStateHeat.Text = "To hot"
                        frmMaster.TxtCh2oStateHeat.BackColor = Color.Coral
                    Case Else
                        frmMaster.TxtCh2StateHeat.Text = "Ready"
                        frmMaster.TxtCh2StateHeat.BackColor = Color.LimeGreen
                        frmMaster.TxtCh2oStateHeat.Text = "Ready"
                        frmMaster.TxtCh2oStateHeat.BackColor = Color.LimeGreen
                End Select

            Else
                frmMaster.TxtCh2StateHeat.Text = "waiting ..."
                frmMaster.TxtCh2StateHeat.BackColor = SystemColors.Control
                frmMaster.TxtCh2oStateHeat.Text = "waiting ..."
                frmMaster.TxtCh2oStateHeat.BackColor = SystemColors.Control
            End If

            Application.DoEvents()

        Else
            ' Heating off gives 0 for channel 2 rows.
            heatingIstCh2 = 0
        End If


        'heating ON
        If bolCh3 = True And frmMaster.CheckCh3Heat.Checked = True Then

            '# Get Actuall Temp of Heating ******************************************************************
            For i = 1 To 3

                ' Channel 3 uses the same setpoint, actual value and tolerance logic as channel 1.
                intHeatSV = getSV(3)

                If intHeatSV <> VALUE_FAILED Then
                    Exit For
                End If

            Next i

            '# Get Temp off Product *************************************************************************
            For i = 1 To 3

                intHeatPV = getPV1(3)

                If intHeatPV <> VALUE_FAILED Then

                    ' Tenths to degrees; a failed read leaves the old value.
                    heatingIstCh3 = intHeatPV
                    heatingIstCh3 = heatingIstCh3 / 10

                    Exit For

                End If

            Next i

            '# Heating State Logic **************************************************************************
            If intHeatSV <> VALUE_FAILED And intHeatPV <> VALUE_FAILED Then

                ' Berechnung der Differenz, vorzeichenbehafttet
                delta = intHeatSV - intHeatPV

                ' Same three bands as channel 1.
                Select Case delta

                    Case Is > deltaAbweichung
                        frmMaster.TxtCh3StateHeat.Text = "Heat up"
                        frmMaster.TxtCh3StateHeat.BackColor = Color.Orange
                        frmMaster.TxtCh3oStateHeat.Text = "Heat up"
                        frmMaster.TxtCh3oStateHeat.BackColor = Color.Orange
                    Case Is < 0 - deltaAbweichung
                        frmMaster.TxtCh3StateHeat.Text = "To hot"
                        frmMaster.TxtCh3StateHeat.BackColor = Color.Coral
                        frmMaster.TxtCh3oStateHeat.Text = "To hot"
                        frmMaster.TxtCh3oStateHeat.BackColor = Color.Coral
                    Case Else
                        frmMaster.TxtCh3StateHeat.Text = "Ready"
                        frmMaster.TxtCh3StateHeat.BackColor = Color.LimeGreen
                        frmMaster.TxtCh3oStateHeat.Text = "Ready"
                        frmMaster.TxtCh3oStateHeat.BackColor = Color.LimeGreen
                End Select

            Else
                frmMaster.TxtCh3StateHeat.Text = "waiting ..."
                frmMaster.TxtCh3StateHeat.BackColor = SystemColors.Control
                frmMaster.TxtCh3oStateHeat.Text = "waiting ..."
                frmMaster.TxtCh3oStateHeat.BackColor = SystemColors.Control
            End If

            Application.DoEvents()

        Else
            ' Heating off gives 0 for channel 3 rows.
            heatingIstCh3 = 0
        End If


    End Sub

#End Region

#End Region

End Module
