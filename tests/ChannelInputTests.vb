Imports WindowsApplication_PST

Public Class ChannelInputTests

    <Fact>
    Public Sub SetValueButtonWritesOnlyValuesFrom1To250()
        ' The controller keeps the set value in tenths of a degree, so 85.5 typed into the box is
        ' read back as 855.
        Ui(Sub()
               StartProgram()
               Master.TabControl1.SelectedTab = Master.TabPage4
               Master.TxtCh2SetHeatSV1.Text = "85.5"
               Master.BtnCh2SetHeatSV1.PerformClick()
               Assert.Equal(855, getSV(2))
               ' Each entry fails the range check in its own way: 250.1 is above 250.0, 0 is below
               ' 1.0 and abc is no number. Each must bring the same message and leave the stored
               ' 855 unchanged.
               For Each entry As String In {"250.1", "0", "abc"}
                   Master.TxtCh2SetHeatSV1.Text = entry
                   Assert.Equal({"please enter a value on a scale of 1.0 to 250.0"}, AnswerMessages(DialogResult.OK, Sub() Master.BtnCh2SetHeatSV1.PerformClick()))
                   Assert.Equal(855, getSV(2))
               Next
               ' The Device program keeps written set values, so the start value 210 is put back
               ' for later tests.
               setSV(2, 210)
           End Sub)
    End Sub

    <Fact>
    Public Sub CheckboxesShowOrHideTheFieldsAndMirrorThem()
        Ui(Sub()
               StartProgram()
               Master.TabControl1.SelectedTab = Master.TabPage5
               Assert.True(Master.TxtCh3Tmax.Visible)
               ' Unchecking the temperature box hides only the temperature fields. The heating
               ' state field stays visible until the heating box is unchecked.
               Master.CheckCh3Temp.Checked = False
               Assert.False(Master.TxtCh3Tmax.Visible)
               Assert.True(Master.TxtCh3StateHeat.Visible)
               Master.CheckCh3Heat.Checked = False
               Assert.False(Master.BtnCh3SetHeatSV1.Visible)
               ' The overview tab mirrors both channel-3 boxes and hides the matching overview
               ' fields.
               Master.TabControl1.SelectedTab = Master.TabPage2
               Assert.False(Master.CheckCh3oTemp.Checked)
               Assert.False(Master.CheckCh3oHeat.Checked)
               Assert.False(Master.TxtCh3oProdTemp.Visible)
               Assert.False(Master.TxtCh3oAlarm.Visible)
               Master.TabControl1.SelectedTab = Master.TabPage5
               Master.CheckCh3Heat.Checked = True
               Assert.True(Master.BtnCh3SetHeatSV1.Visible)
               Assert.True(Master.CheckCh3oHeat.Checked)
           End Sub)
    End Sub

    <Fact>
    Public Sub LeavingAChannelTabCopiesItsProductDataToTheOverview()
        Ui(Sub()
               StartProgram()
               Master.TxtCh2Product.Text = "Resin C"
               Master.TxtCh2MixRatio.Text = "100:30"
               Master.TxtCh2TestQuant.Text = "50 g"
               ' The overview fields stay empty until the channel tab raises its Leave event.
               Assert.Equal("", Master.TxtCh2oProduct.Text)
               Raise(Master.TabPage4, "OnLeave")
               Assert.Equal("Resin C", Master.TxtCh2oProduct.Text)
               Assert.Equal("100:30", Master.TxtCh2oMixRatio.Text)
               Assert.Equal("50 g", Master.TxtCh2oTestQuant.Text)
           End Sub)
    End Sub

End Class
