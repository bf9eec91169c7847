Imports WindowsApplication_PST

Public Class StartTests

    <Fact>
    Public Sub StartLoadsTheIniFindsTheDeviceAndClosesTheLoadingWindow()
        Ui(Sub()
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

End Class
