' Handles the main form's button, checkbox and tab events for three measuring and heating
' channels, passing each user action to helpers and flags held elsewhere in the class. The
' interface check runs checkInterface and, if any of bolCh1 to bolCh3 is then set, locks the port
' choice and starts measuring. Stop buttons only set the bolAbbrechen flags, asking for
' confirmation only while the matching bolIsStarted flag is set. Per-channel set-point buttons
' scale the entered degrees to tenths before calling setSV, while the test buttons near the end
' send raw numbers to channel 1.
Partial Public Class frmMaster
    Inherits System.Windows.Forms.Form

    Private Sub BtnParaCheckInterface_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnParaCheckInterface.Click
        'Färbung ändern um zu wissen ob aktuell
        TxtParaInterfaceState.BackColor = System.Drawing.Color.Orange
        TxtParaInterfaceState.Text = "...Checking Interface..."
        ' Forces an immediate repaint, so the orange "checking" state is visible while
        ' checkInterface runs synchronously on the UI thread; without it the change would only
        ' paint after the handler returns.
        Me.Refresh()
        checkInterface()
        ' The channel flags are read only after checkInterface returns. If none is set, this
        ' handler leaves the button enabled and does not restore the orange text itself, so the
        ' user can try again.
        If (bolCh1 Or bolCh2 Or bolCh3) Then
            ' Hiding the button and disabling the port combo stop a second check or a port change
            ' once measuring has begun. boolStart is set before measureStart is called, so that
            ' order should be kept.
            BtnParaCheckInterface.Enabled = False
            BtnParaCheckInterface.Visible = False
            ComboCOM.Enabled = False
            measureMode()
            heatingState()
            boolStart = True
            measureStart()
        End If
    End Sub

    Private Sub BtnParaMeasure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnParaMeasure.Click
    End Sub

    ''' <summary>
    ''' Aborts all three channels at once.
    ''' </summary>
    Private Sub BtnParaBreak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnParaBreak.Click
        ' A confirmation is asked for when at least one channel is running, and then all three
        ' abort flags are set together. When no channel is running, the flags are set without
        ' asking.
        If (bolIsStartedCh1 Or bolIsStartedCh2 Or bolIsStartedCh3) Then
            If (MsgBox("Stop Measurement Ch1-3: are you shure?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                bolAbbrechenCh1 = True
                bolAbbrechenCh2 = True
                bolAbbrechenCh3 = True
            End If
        Else
            bolAbbrechenCh1 = True
            bolAbbrechenCh2 = True
            bolAbbrechenCh3 = True
        End If
    End Sub

    ''' <summary>
    ''' Both checkboxes of a channel route to the same measuringFieldsLogic call with that channel's
    ''' number, so the two boxes share one handler path.
    ''' </summary>
    Private Sub CheckCh1Temp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCh1Temp.CheckedChanged
        'Channel Aktivieren oder Deaktivieren
        measuringFieldsLogic(1)
    End Sub

    Private Sub CheckCh1Heat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCh1Heat.CheckedChanged
        'Channel Aktivieren oder Deaktivieren
        measuringFieldsLogic(1)
    End Sub

    Private Sub BtnCh1SetHeatSV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCh1SetHeatSV1.Click
        If bolCh1 Then
            Try
                ' CDbl follows the current culture's decimal separator. Empty or non-numeric text
                ' throws and lands in the Catch, which shows the same message as an out-of-range
                ' value. Example: "85.5" becomes 855.0, passes the check, and setSV(1, 855) is
                ' called.
                Dim buf As Double = Math.Round(CDbl(TxtCh1SetHeatSV1.Text) * 10)
                ' Any fraction that remains after the scaling is rounded before the check, so
                ' only 1 to 2500 tenths pass, which is 0.1 to 250.0 degrees.
                If ((buf > 0) And (buf < 2501)) Then
                    setSV(1, CInt(buf))
                Else
                    MsgBox("please enter a value on a scale of 1.0 to 250.0")
                End If
            Catch ex As Exception
                MsgBox("please enter a value on a scale of 1.0 to 250.0")
            End Try
        End If
    End Sub

    Private Sub TabPage3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Leave
        ' Runs when the user leaves the tab, copying channel 1's test details into the matching
        ' "o" fields. The copy is one way only, so edits in the "o" fields are overwritten the
        ' next time this tab is left.
        TxtCh1oProduct.Text = TxtCh1Product.Text
        TxtCh1oChargeNr.Text = TxtCh1ChargeNr.Text
        TxtCh1oTestNr.Text = TxtCh1TestNr.Text
        TxtCh1oMixRatio.Text = TxtCh1MixRatio.Text
        TxtCh1oTestQuant.Text = TxtCh1TestQuant.Text
    End Sub

    Private Sub BtnCh1StopTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCh1StopTest.Click
        If bolIsStartedCh1 Then
            If (MsgBox("Stop Measurement Ch1: are you shure?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                bolAbbrechenCh1 = True
            End If
        Else
            bolAbbrechenCh1 = True
        End If
    End Sub

    Private Sub CheckCh2Temp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCh2Temp.CheckedChanged
        'Channel Aktivieren oder Deaktivieren
        measuringFieldsLogic(2)
    End Sub
    Private Sub CheckCh2Heat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCh2Heat.CheckedChanged
        'Channel Aktivieren oder Deaktivieren
        measuringFieldsLogic(2)
    End Sub
    Private Sub BtnCh2SetHeatSV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCh2SetHeatSV1.Click
        If bolCh2 Then
            Try
                ' Math.Round rounds halves to even, so "0.25" gives 2.5, which rounds to 2 tenths
                ' rather than 3. "0.04" gives 0 and is rejected by the lower bound.
                Dim buf As Double = Math.Round(CDbl(TxtCh2SetHeatSV1.Text) * 10)
                If ((buf > 0) And (buf < 2501)) Then
                    setSV(2, CInt(buf))
                Else
                    MsgBox("please enter a value on a scale of 1.0 to 250.0")
                End If
            Catch ex As Exception
                MsgBox("please enter a value on a scale of 1.0 to 250.0")
            End Try
        End If
    End Sub

    Private Sub TabPage4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Leave
        ' This is the same one-way copy as for channel 1, here from TabPage4 into channel 2's "o"
        ' fields.
        TxtCh2oProduct.Text = TxtCh2Product.Text
        TxtCh2oChargeNr.Text = TxtCh2ChargeNr.Text
        TxtCh2oTestNr.Text = TxtCh2TestNr.Text
        TxtCh2oMixRatio.Text = TxtCh2MixRatio.Text
        TxtCh2oTestQuant.Text = TxtCh2TestQuant.Text
    End Sub

    Private Sub BtnCh2StopTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCh2StopTest.Click
        ' This is the single-channel form of the break handler. It asks only while channel 2 is
        ' started and sets only its own abort flag.
        If bolIsStartedCh2 Then
            If (MsgBox("Stop Measurement Ch2: are you shure?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                bolAbbrechenCh2 = True
            End If
        Else
            bolAbbrechenCh2 = True
        End If
    End Sub

    Private Sub CheckCh3Temp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCh3Temp.CheckedChanged
        'Channel Aktivieren oder Deaktivieren
        measuringFieldsLogic(3)
    End Sub
    Private Sub CheckCh3Heat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckCh3Heat.CheckedChanged
        'Channel Aktivieren oder Deaktivieren
        measuringFieldsLogic(3)
    End Sub
    Private Sub BtnCh3SetHeatSV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCh3SetHeatSV1.Click
        If bolCh3 Then
            Try
                Dim buf As Double = Math.Round(CDbl(TxtCh3SetHeatSV1.Text) * 10)
                If ((buf > 0) And (buf < 2501)) Then
                    setSV(3, CInt(buf))
                Else
                    MsgBox("please enter a value on a scale of 1.0 to 250.0")
                End If
            Catch ex As Exception
                MsgBox("please enter a value on a scale of 1.0 to 250.0")
            End Try
        End If
    End Sub

    Private Sub TabPage5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Leave
        ' TabPage5 feeds channel 3's "o" fields the same way the other two tabs feed theirs.
        TxtCh3oProduct.Text = TxtCh3Product.Text
        TxtCh3oChargeNr.Text = TxtCh3ChargeNr.Text
        TxtCh3oTestNr.Text = TxtCh3TestNr.Text
        TxtCh3oMixRatio.Text = TxtCh3MixRatio.Text
        TxtCh3oTestQuant.Text = TxtCh3TestQuant.Text
    End Sub

    Private Sub BtnCh3StopTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCh3StopTest.Click

        If bolIsStartedCh3 Then
            If (MsgBox("Stop Measurement Ch3: are you shure?", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
                bolAbbrechenCh3 = True
            End If
        Else
            bolAbbrechenCh3 = True
        End If

    End Sub

    Private Sub BtnProtShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProtShow.Click
        ' The chart is reset before the selected log files are drawn, so each click starts from an
        ' empty ChartLog.
        initChart(ChartLog)
        logFilesToGraph()
    End Sub

    Private Sub BtnProtDeSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProtDeSelect.Click
        logFilesDeSelect()
    End Sub

    Private Sub BtnProtDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProtDel.Click
        logFilesDelete()
    End Sub

    Private Sub btnSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSV.Click
        Try
            ' Unlike the per-channel buttons, this sends the entry to channel 1 without the ×10
            ' scaling or the 1 to 2500 check. CInt rounds a fraction to even, so "12.5" is sent as
            ' 12. The result of setSV is shown in the message.
            MsgBox("Returnwert Heizung SV: " & setSV(1, CInt(TxtValue.Text)))
        Catch ex As Exception
            MsgBox("please enter a number")
        End Try
    End Sub

    Private Sub btnCorr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorr1.Click
        Try
            ' The entry goes to channel 1 unchecked. A parse failure or an exception from
            ' setSensCorr1 both show "please enter a number".
            MsgBox("Returnwert Sensor Korrektur 1: " & setSensCorr1(1, CInt(TxtValue.Text)))
        Catch ex As Exception
            MsgBox("please enter a number")
        End Try
    End Sub

    Private Sub btnCorr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorr2.Click
        Try
            MsgBox("Returnwert Sensor Korrektur 2: " & setSensCorr2(1, CInt(TxtValue.Text)))
        Catch ex As Exception
            MsgBox("please enter a number")
        End Try
    End Sub

    Private Sub btnPV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPV1.Click
        ' These read-only test buttons each query channel 1 and show the returned value as text.
        ' They have no exception handling, so a failing getter is not caught here.
        MsgBox("Ist-Wert Heizung PV2: " & getPV1(1))
    End Sub

    Private Sub btnPV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPV2.Click
        MsgBox("Ist-Wert Probe PV2: " & getPV2(1))
    End Sub

    Private Sub btnEV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEV1.Click
        MsgBox("Status Alarm Heiz. EV1: " & getEV1(1))
    End Sub

    Private Sub btnEV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEV2.Click
        MsgBox("Status Messvorgang EV2: " & getEV2(1))
    End Sub

    Private Sub btnSVval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSVval.Click
        MsgBox("IST SollWert SV: " & getSV(1))
    End Sub

    Private Sub btnCorr1val_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorr1val.Click
        MsgBox("IST Sensor Korrektur 1: " & getSensCorr1(1))
    End Sub

    Private Sub btnCorr2val_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorr2val.Click
        MsgBox("IST Sensor Korrektur 2: " & getSensCorr2(1))
    End Sub

    Private Sub btnMeasuringPt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeasuringPt.Click
        Try
            ' Both channel 1 charts are passed together, so the point is set on both. The entry is
            ' taken as a plain Double with no range check.
            setMeasuringPt(ChartCh1, ChartCh1o, 1, CDbl(TxtValueHeat.Text))
        Catch ex As Exception
            MsgBox("please enter a number")
        End Try
    End Sub

    Private Sub btnGelPt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGelPt.Click
        Try
            ' This uses the same value box and chart pair as the measuring-point button, so both
            ' act on channel 1's charts.
            setGelPtLine(ChartCh1, ChartCh1o, 1, CDbl(TxtValueHeat.Text))
        Catch ex As Exception
            MsgBox("please enter a number")
        End Try
    End Sub

End Class
