Imports WindowsApplication_PST

Public Class StartTests

    <Fact>
    Public Sub StartLoadsTheIniFindsTheDeviceAndClosesTheLoadingWindow()
        Ui(Sub()
               ' Each INI change is read back into its field and variable. With-Heating=False for
               ' channel 2 clears both of its heat check boxes.
               StartProgram("Tab-Channel1/Product-Name=Resin A", "Tab-Settings/Measurement-Interval=5",
                            "Tab-Settings/Stopp-Temp=7", "Tab-Settings/Stopp-Delay=3", "Tab-Channel2/With-Heating=False")
               Assert.Equal("Resin A", Master.TxtCh1Product.Text)
               Assert.Equal("Resin A", Master.TxtCh1oProduct.Text)
               Assert.Equal("5", Master.TxtParaInterval.Text)
               Assert.Equal(5, intMeasureIntervall)
               Assert.Equal("7", Master.TxtParaStopp1.Text)
               Assert.Equal("3", Master.TxtParaStopp2.Text)
               Assert.True(Master.CheckCh1Heat.Checked)
               Assert.False(Master.CheckCh2Heat.Checked)
               Assert.False(Master.CheckCh2oHeat.Checked)
               Assert.Equal(3, intCountChannel)
               Assert.False(Master.TabControl1.TabPages.Contains(Master.TabPage8))
               Assert.True(bolCh1 And bolCh2 And bolCh3)
               Assert.Equal(Color.LimeGreen, Master.TxtParaInterfaceState.BackColor)
               Assert.False(Master.ComboCOM.Enabled)
               Assert.Empty(Application.OpenForms.OfType(Of frmLoad)())
           End Sub)
    End Sub

    <Fact>
    Public Sub CheckButtonStartsMeasuringOnceTheDeviceAnswers()
        Ui(Sub()
               StartWithDevice = False
               StartProgram()
               StartWithDevice = True
               Assert.False(bolCh1 Or bolCh2 Or bolCh3)
               Assert.True(Master.ComboCOM.Enabled)
               Assert.True(Master.BtnParaCheckInterface.Visible)
               Assert.Equal("No Connection / Offline", Master.TxtParaInterfaceState.Text)

               Assert.DoesNotContain("/dev/ttyUSB0", Master.ComboCOM.Items.Cast(Of String)())

               ' The adapter is plugged in after the start; with no port chosen the check scans them.
               Device("1 2 3")
               ' Picking index 3 of the interval list sets an interval of 10. The test then sets 1
               ' before the click starts the measuring loop.
               Master.TxtParaInterval.SelectedIndex = 3
               Assert.Equal(10, intMeasureIntervall)
               intMeasureIntervall = 1
               EndingTheMeasuringLoop(Sub() Master.BtnParaCheckInterface.PerformClick())
               Assert.True(bolCh1 And bolCh2 And bolCh3)
               Assert.False(Master.BtnParaCheckInterface.Visible)
               Assert.False(Master.ComboCOM.Enabled)
               Assert.Equal("Connected: /dev/ttyUSB0", Master.TxtParaInterfaceState.Text)
               Assert.Equal("/dev/ttyUSB0", Master.ComboCOM.SelectedItem)
               Assert.Equal("/dev/ttyUSB0", strPortName)
           End Sub)
    End Sub

End Class
