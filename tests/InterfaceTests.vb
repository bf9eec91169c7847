Imports WindowsApplication_PST

Public Class InterfaceTests

    <Fact>
    Public Sub CheckInterfaceFlagsExactlyTheChannelsThatAnswer()
        Ui(Sub()
               StartProgram()
               ' The expectations below treat channels 1 and 3 as answering and channel 2 as
               ' silent.
               Device("1 3")
               ' With no port name set, checkInterface is expected to find /dev/ttyUSB0 and mark
               ' the state green.
               strPortName = ""
               Assert.True(checkInterface())
               Assert.True(bolCh1)
               Assert.False(bolCh2)
               Assert.True(bolCh3)
               Assert.Equal("/dev/ttyUSB0", Master.ComboCOM.SelectedItem)
               Assert.Equal(Color.LimeGreen, Master.TxtParaInterfaceState.BackColor)

               ' A channel that does not answer.
               Assert.Equal(65535, getPV1(2))
               ' A silent channel reads as 65535 and "no answer", and its heating state shows
               ' "waiting ...".
               Assert.Equal("no answer", getEV2(2))
               bolCh2 = True
               heatingState()
               Assert.Equal("waiting ...", Master.TxtCh2StateHeat.Text)

               ' With no channel answering, every flag is cleared and the state field turns coral
               ' with the offline text.
               Device("")
               Assert.False(checkInterface())
               Assert.False(bolCh1 Or bolCh2 Or bolCh3)
               Assert.Equal("No Connection / Offline", Master.TxtParaInterfaceState.Text)
               Assert.Equal(Color.Coral, Master.TxtParaInterfaceState.BackColor)
           End Sub)
    End Sub

    <Fact>
    Public Sub ReadsAndWritesReachTheControllerOfTheChannel()
        Ui(Sub()
               StartProgram()
               Send("pv2 2 65.3", "ev1 2 on", "ev2 2 on")
               ' 65.3 degrees are held in tenths, so PV2 reads 653. After correction 2 is set to
               ' 15, it reads 668.
               Assert.Equal(653, getPV2(2))
               Assert.Equal("ON", getEV1(2))
               Assert.Equal("ON", getEV2(2))
               Assert.Equal("OFF", getEV2(1))
               Assert.Equal(700, setSV(2, 700))
               Assert.Equal(700, getSV(2))
               Assert.Equal(15, setSensCorr2(2, 15))
               Assert.Equal(668, getPV2(2))
               ' -15 is sent as the 16-bit pattern 65536 - 15 = 65521, which the settings tab
               ' shows as -1.5.
               Assert.Equal(65521, setSensCorr1(2, -15))
               Assert.Equal(65521, getSensCorr1(2))
               Send("ev2 2 off")
               measureMode()
               Assert.Equal("-1.5", Master.TxtParaAdjust1Ch2.Text)
               Assert.Equal("1.5", Master.TxtParaAdjust2Ch2.Text)
               ' The set value of 700 tenths appears as 70, and alarm EV1 on colours the alarm
               ' field coral.
               Assert.Equal("70", Master.TxtCh2GetHeatSV1.Text)
               Assert.Equal(Color.Coral, Master.TxtCh2Alarm.BackColor)

               ' The controller keeps written values, so the defaults 210 and 0 are restored.
               setSV(2, 210)
               setSensCorr1(2, 0)
               setSensCorr2(2, 0)
           End Sub)
    End Sub

End Class
