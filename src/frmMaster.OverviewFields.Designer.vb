<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMaster
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ChartCh2o As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LblCh2oProduct As System.Windows.Forms.Label
    Friend WithEvents TxtCh2oProduct As System.Windows.Forms.TextBox
    Friend WithEvents LblCh2oProdTemp As System.Windows.Forms.Label
    Friend WithEvents LblCh2oTestNr As System.Windows.Forms.Label
    Friend WithEvents LblCh2oTestTime As System.Windows.Forms.Label
    Friend WithEvents TxtCh2oTestNr As System.Windows.Forms.TextBox
    Friend WithEvents GrpCh2oTempHeat As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCh2oAlarm As System.Windows.Forms.RadioButton
    Friend WithEvents LblCh2oAlarm As System.Windows.Forms.Label
    Friend WithEvents TxtCh2otTmax As System.Windows.Forms.TextBox
    Friend WithEvents LblCh2otTmax As System.Windows.Forms.Label
    Friend WithEvents TxtCh2oTmax As System.Windows.Forms.TextBox
    Friend WithEvents LblCh2oTmax As System.Windows.Forms.Label
    Friend WithEvents TxtCh2oStartTemp As System.Windows.Forms.TextBox
    Friend WithEvents LblCh2oStartTemp As System.Windows.Forms.Label
    Friend WithEvents LblCh2oGetHeatSV1 As System.Windows.Forms.Label
    Friend WithEvents TxtCh2oGetHeatSV1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCh2oTestQuant As System.Windows.Forms.TextBox
    Friend WithEvents LblCh2oChargeNr As System.Windows.Forms.Label
    Friend WithEvents LblCh2oGelTime As System.Windows.Forms.Label
    Friend WithEvents LblCh2oStateHeat As System.Windows.Forms.Label
    Friend WithEvents LblCh2oTestQuant As System.Windows.Forms.Label
    Friend WithEvents TxtCh2oChargeNr As System.Windows.Forms.TextBox
    Friend WithEvents TxtCh2oGelTime As System.Windows.Forms.TextBox
    Friend WithEvents LblCh2oStateMeasure As System.Windows.Forms.Label
    Friend WithEvents TxtCh2oMixRatio As System.Windows.Forms.TextBox
    Friend WithEvents LblCh2oTestDate As System.Windows.Forms.Label
    Friend WithEvents LblCh2oMixRatio As System.Windows.Forms.Label
    Friend WithEvents TxtCh2oTestDate As System.Windows.Forms.TextBox
    Friend WithEvents TxtCh2oTestStart As System.Windows.Forms.TextBox
    Friend WithEvents LblCh2oTestStart As System.Windows.Forms.Label
    Friend WithEvents GrpCh3o As System.Windows.Forms.GroupBox
    Friend WithEvents LblCh3oLogFile As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oLogFile As System.Windows.Forms.TextBox
    Friend WithEvents CheckCh3oTemp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCh3oHeat As System.Windows.Forms.CheckBox
    Friend WithEvents ChartCh3o As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LblCh3oProduct As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oProduct As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3oProdTemp As System.Windows.Forms.Label
    Friend WithEvents LblCh3oTestNr As System.Windows.Forms.Label
    Friend WithEvents LblCh3oTestTime As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oTestNr As System.Windows.Forms.TextBox
    Friend WithEvents GrpCh3oTempHeat As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCh3oAlarm As System.Windows.Forms.RadioButton
    Friend WithEvents LblCh3oAlarm As System.Windows.Forms.Label
    Friend WithEvents TxtCh3otTmax As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3otTmax As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oTmax As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3oTmax As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oStartTemp As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3oStartTemp As System.Windows.Forms.Label
    Friend WithEvents LblCh3oGetHeatSV1 As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oGetHeatSV1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCh3oTestQuant As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3oChargeNr As System.Windows.Forms.Label
    Friend WithEvents LblCh3oGelTime As System.Windows.Forms.Label
    Friend WithEvents LblCh3oStateHeat As System.Windows.Forms.Label
    Friend WithEvents LblCh3oTestQuant As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oChargeNr As System.Windows.Forms.TextBox
    Friend WithEvents TxtCh3oGelTime As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3oStateMeasure As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oMixRatio As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3oTestDate As System.Windows.Forms.Label
    Friend WithEvents LblCh3oMixRatio As System.Windows.Forms.Label
    Friend WithEvents TxtCh3oTestDate As System.Windows.Forms.TextBox
    Friend WithEvents TxtCh3oTestStart As System.Windows.Forms.TextBox
    Friend WithEvents LblCh3oTestStart As System.Windows.Forms.Label
    Friend WithEvents BtnCh1StopTest As System.Windows.Forms.Button
    Friend WithEvents BtnCh2StopTest As System.Windows.Forms.Button
    Friend WithEvents BtnCh3StopTest As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Public boolCheckPath As Boolean

End Class
