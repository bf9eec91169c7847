Partial Class frmMaster
    Inherits System.Windows.Forms.Form

    Protected Friend WithEvents TxtCh2oStateMeasure As System.Windows.Forms.RadioButton
    Protected Friend WithEvents TxtCh2oStateHeat As System.Windows.Forms.RadioButton
    Protected Friend WithEvents TxtCh3oTestTime As System.Windows.Forms.RadioButton
    Protected Friend WithEvents TxtCh3oProdTemp As System.Windows.Forms.RadioButton
    Protected Friend WithEvents TxtCh3oStateMeasure As System.Windows.Forms.RadioButton
    Protected Friend WithEvents TxtCh3oStateHeat As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Any channel in state 1 or 2 is moved to state 3 before the form closes, while states 0 and 3
    ''' are left as they are. measureMode then runs once if any channel is in state 3, including one
    ''' that was already in state 3. boolStart is cleared first.
    ''' </summary>
    Private Sub frmMaster_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        boolStart = False
        If intMeasureStateCh1 > 0 And intMeasureStateCh1 < 3 Then
            intMeasureStateCh1 = 3
        End If
        If intMeasureStateCh2 > 0 And intMeasureStateCh2 < 3 Then
            intMeasureStateCh2 = 3
        End If
        If intMeasureStateCh3 > 0 And intMeasureStateCh3 < 3 Then
            intMeasureStateCh3 = 3
        End If
        If intMeasureStateCh1 = 3 Or intMeasureStateCh2 = 3 Or intMeasureStateCh3 = 3 Then measureMode()
    End Sub

    Private Sub frmMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        boolCheckPath = True

        'Initialize the measurement channels
        initFormLoad(1)
        initFormLoad(2)
        initFormLoad(3)

        initForm(1)
        initForm(2)
        initForm(3)

        'initiate charts
        initChart(ChartCh1)
        initChart(ChartCh1o)
        initChart(ChartCh2)
        initChart(ChartCh2o)
        initChart(ChartCh3)
        initChart(ChartCh3o)
        initChart(ChartLog)

        'it is possible that via USB only 1 channel is activated, in this case hide the other channel
        If bolHideTab Then
            ' The tab is removed only when bolHideTab is set.
            TabControl1.TabPages.Remove(TabPage8)
        End If

        ' With fewer than two channels, the parameter groups and tabs for channels 2 and 3 are
        ' hidden or removed.
        If intCountChannel < 2 Then
            GrpParaAdjustCh2.Visible = False
            GrpParaAdjustCh3.Visible = False

            TabControl1.TabPages.Remove(TabPage2)
            TabControl1.TabPages.Remove(TabPage4)
            TabControl1.TabPages.Remove(TabPage5)
        End If

        'Check if the output directory exists and can be written 
        While boolCheckPath = True
            Try
                writeTextToFile(TxtParaFilePath.Text & "\" & "Test" & ".csv", "Test")
                Threading.Thread.Sleep(100)
                IO.File.Delete(TxtParaFilePath.Text & "\" & "Test" & ".csv")
                ' This line is reached only when the write and the delete both succeeded.
                boolCheckPath = False
            Catch ex As Exception
                MsgBox("The log file can not be written, please check the Measurement data directory " & TxtParaFilePath.Text)
                If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                    TxtParaFilePath.Text = FolderBrowserDialog1.SelectedPath
                    ' The newly chosen folder is stored under Tab-Settings/MeasurementDataDir
                    ' before the retry, so it is kept for the next start. A cancel keeps the
                    ' folder and asks again.
                    clsAppIni.WertSchreiben("Tab-Settings", "MeasurementDataDir", TxtParaFilePath.Text)
                End If
            End Try
        End While

        'Set measurement interval
        intMeasureIntervall = TxtParaInterval.Text

        'Check interface and prepare for measurement
        If checkInterface() = False Then
            ' This is a single retry, and its result is not checked. The start below tests bolCh1
            ' to bolCh3, not this return value.
            checkInterface()
        End If

        'Show interface
        Me.Show()
        ' Show and Refresh paint the form while still inside Load, before measurement begins.
        Me.Refresh()

        'Start Measurement if one channel is connected
        If bolCh1 Or bolCh2 Or bolCh3 = True Then
            'Set state to measuring state
            Call measureMode()
            Call heatingState()

            ' The port selection is locked once measuring starts, so strPortName cannot change
            ' during a run.
            ComboCOM.Enabled = False

            ' boolStart is set before measureStart and cleared again in FormClosing.
            boolStart = True

            ' The loading form is closed only when at least one channel is connected.
            frmLoad.Close()
            Me.BringToFront()

            measureStart()

        Else
            ' No channel answered: the check button lets the user try the port again.
            BtnParaCheckInterface.Enabled = True
            BtnParaCheckInterface.Visible = True
        End If

    End Sub

    Private Sub TxtParaInterval_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtParaInterval.SelectedIndexChanged
        ' The combo text is converted implicitly to the integer interval, so every entry must be
        ' numeric.
        intMeasureIntervall = TxtParaInterval.Text
    End Sub

    Private Sub ComboCOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCOM.SelectedIndexChanged
        ' This takes effect only while ComboCOM is still enabled, which means before measurement
        ' has started.
        strPortName = ComboCOM.SelectedItem
    End Sub

    Private Sub ComboParaLanguage_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboParaLanguage.DropDownClosed
        ' Only indices 0 and 1 change the language. Any other index leaves it unchanged.
        If ComboParaLanguage.SelectedIndex = 0 Then
            setLanguage(0)
            ComboParaLanguage.SelectedIndex = 0
        ElseIf ComboParaLanguage.SelectedIndex = 1 Then
            setLanguage(1)
            ComboParaLanguage.SelectedIndex = 1
        End If

    End Sub

    Private Sub BtnParaDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnParaDir.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TxtParaFilePath.Text = FolderBrowserDialog1.SelectedPath
            ' The file list is rebuilt for the chosen folder. Unlike the check at load, this choice
            ' is neither test-written nor stored in the ini file. A cancel keeps the folder.
            logFilesList()
        End If
    End Sub

End Class
