Partial Class frmMaster
    Inherits System.Windows.Forms.Form

    Friend WithEvents LblCh3TestNr As System.Windows.Forms.Label
    Friend WithEvents TxtCh3Product As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3Product As System.Windows.Forms.Label
    Friend WithEvents GrpCh3TempHeat As System.Windows.Forms.GroupBox
    Friend WithEvents LblCh3Alarm As System.Windows.Forms.Label
    Friend WithEvents TxtCh3SetHeatSV1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCh3tTmax As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3tTmax As System.Windows.Forms.Label
    Friend WithEvents BtnCh3SetHeatSV1 As System.Windows.Forms.Button
    Friend WithEvents TxtCh3Tmax As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3Tmax As System.Windows.Forms.Label
    Friend WithEvents TxtCh3StartTemp As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3StartTemp As System.Windows.Forms.Label
    Friend WithEvents LblCh3GetHeatSV1 As System.Windows.Forms.Label
    Friend WithEvents TxtCh3GetHeatSV1 As System.Windows.Forms.TextBox
    Friend WithEvents GrpParaAdjustCh3 As System.Windows.Forms.GroupBox
    Friend WithEvents LblParaAdjust2Ch3Unit As System.Windows.Forms.Label
    Friend WithEvents LblParaAdjust1Ch3Unit As System.Windows.Forms.Label
    Friend WithEvents TxtParaAdjust2Ch3 As System.Windows.Forms.TextBox
    Friend WithEvents LblParaAdjust2Ch3 As System.Windows.Forms.Label
    Friend WithEvents TxtParaAdjust1Ch3 As System.Windows.Forms.TextBox
    Friend WithEvents LblParaAdjust1Ch3 As System.Windows.Forms.Label
    Friend WithEvents GrpParaAdjustCh2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblParaAdjust2Ch2Unit As System.Windows.Forms.Label
    Friend WithEvents LblParaAdjust1Ch2Unit As System.Windows.Forms.Label
    Friend WithEvents TxtParaAdjust2Ch2 As System.Windows.Forms.TextBox
    Friend WithEvents LblParaAdjust2Ch2 As System.Windows.Forms.Label
    Friend WithEvents TxtParaAdjust1Ch2 As System.Windows.Forms.TextBox
    Friend WithEvents LblParaAdjust1Ch2 As System.Windows.Forms.Label
    Friend WithEvents TxtParaInterfaceState As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh1StateHeat As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh2StateHeat As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh3StateHeat As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh1TestTime As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh1ProdTemp As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh1StateMeasure As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh2TestTime As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh2ProdTemp As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh2StateMeasure As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh3TestTime As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh3ProdTemp As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh3StateMeasure As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh1Alarm As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh2Alarm As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh3Alarm As System.Windows.Forms.RadioButton
    Friend WithEvents LblParaInterface As System.Windows.Forms.Label
    Friend WithEvents ComboCOM As System.Windows.Forms.ComboBox
    Friend WithEvents GrpCh1o As System.Windows.Forms.GroupBox
    Friend WithEvents LblCh1oLogFile As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oLogFile As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oStateHeat As System.Windows.Forms.Label
    Friend WithEvents LblCh1oStateMeasure As System.Windows.Forms.Label
    Friend WithEvents CheckCh1oTemp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCh1oHeat As System.Windows.Forms.CheckBox
    Friend WithEvents ChartCh1o As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LblCh1oProdTemp As System.Windows.Forms.Label
    Friend WithEvents LblCh1oTestTime As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oGelTime As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oGelTime As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oTestQuant As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oTestQuant As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oMixRatio As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oMixRatio As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oTestStart As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oTestStart As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oTestDate As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oTestDate As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oChargeNr As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oChargeNr As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oTestNr As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oTestNr As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oProduct As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oProduct As System.Windows.Forms.Label
    Friend WithEvents GrpCh1oTempHeat As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCh1oAlarm As System.Windows.Forms.RadioButton
    Friend WithEvents LblCh1oAlarm As System.Windows.Forms.Label
    Friend WithEvents TxtCh1otTmax As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1otTmax As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oTmax As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oTmax As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oStartTemp As System.Windows.Forms.TextBox
    Friend WithEvents LblCh1oStartTemp As System.Windows.Forms.Label
    Friend WithEvents LblCh1oGetHeatSV1 As System.Windows.Forms.Label
    Friend WithEvents TxtCh1oGetHeatSV1 As System.Windows.Forms.TextBox
    Protected Friend WithEvents TxtCh1oTestTime As System.Windows.Forms.RadioButton
    Protected Friend WithEvents TxtCh1oProdTemp As System.Windows.Forms.RadioButton
    Protected Friend WithEvents TxtCh1oStateMeasure As System.Windows.Forms.RadioButton
    Protected Friend WithEvents TxtCh1oStateHeat As System.Windows.Forms.RadioButton
    Friend WithEvents GrpCh2o As System.Windows.Forms.GroupBox
    Protected Friend WithEvents TxtCh2oTestTime As System.Windows.Forms.RadioButton
    Friend WithEvents LblCh2oLogFile As System.Windows.Forms.Label
    Protected Friend WithEvents TxtCh2oProdTemp As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCh2oLogFile As System.Windows.Forms.TextBox
    Friend WithEvents CheckCh2oTemp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCh2oHeat As System.Windows.Forms.CheckBox
End Class
