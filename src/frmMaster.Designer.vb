Partial Class frmMaster
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TxtParaPrgVersion = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GrpPara = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GrpParaSettingGeneral = New System.Windows.Forms.GroupBox()
        Me.GrpParaAdjustCh3 = New System.Windows.Forms.GroupBox()
        Me.LblParaAdjust2Ch3Unit = New System.Windows.Forms.Label()
        Me.LblParaAdjust1Ch3Unit = New System.Windows.Forms.Label()
        Me.TxtParaAdjust2Ch3 = New System.Windows.Forms.TextBox()
        Me.LblParaAdjust2Ch3 = New System.Windows.Forms.Label()
        Me.TxtParaAdjust1Ch3 = New System.Windows.Forms.TextBox()
        Me.LblParaAdjust1Ch3 = New System.Windows.Forms.Label()
        Me.GrpParaAdjustCh2 = New System.Windows.Forms.GroupBox()
        Me.LblParaAdjust2Ch2Unit = New System.Windows.Forms.Label()
        Me.LblParaAdjust1Ch2Unit = New System.Windows.Forms.Label()
        Me.TxtParaAdjust2Ch2 = New System.Windows.Forms.TextBox()
        Me.LblParaAdjust2Ch2 = New System.Windows.Forms.Label()
        Me.TxtParaAdjust1Ch2 = New System.Windows.Forms.TextBox()
        Me.LblParaAdjust1Ch2 = New System.Windows.Forms.Label()
        Me.GrpParaFileSetting = New System.Windows.Forms.GroupBox()
        Me.TxtParaFileNr = New System.Windows.Forms.TextBox()
        Me.LblParaFileNr = New System.Windows.Forms.Label()
        Me.LblParaFilePath = New System.Windows.Forms.Label()
        Me.BtnParaDir = New System.Windows.Forms.Button()
        Me.TxtParaFilePath = New System.Windows.Forms.TextBox()
        Me.LblParaFileInfo = New System.Windows.Forms.Label()
        Me.GrpParaSettingMeasure = New System.Windows.Forms.GroupBox()
        Me.LblParaInterface = New System.Windows.Forms.Label()
        Me.LblParaStopp3 = New System.Windows.Forms.Label()
        Me.ComboParaLanguage = New System.Windows.Forms.ComboBox()
        Me.ComboCOM = New System.Windows.Forms.ComboBox()
        Me.TxtParaInterval = New System.Windows.Forms.ComboBox()
        Me.LblParaStopp3Unit = New System.Windows.Forms.Label()
        Me.LblParaIntervalUnit = New System.Windows.Forms.Label()
        Me.LblParaStopp1Unit = New System.Windows.Forms.Label()
        Me.LblParaInterval = New System.Windows.Forms.Label()
        Me.TxtParaStopp2 = New System.Windows.Forms.TextBox()
        Me.TxtParaStopp1 = New System.Windows.Forms.TextBox()
        Me.LblParaLanguage = New System.Windows.Forms.Label()
        Me.LblParaStopp2 = New System.Windows.Forms.Label()
        Me.LblParaStopp1 = New System.Windows.Forms.Label()
        Me.GrpParaAdjust = New System.Windows.Forms.GroupBox()
        Me.LblParaAdjust2Unit = New System.Windows.Forms.Label()
        Me.LblParaAdjust1Unit = New System.Windows.Forms.Label()
        Me.TxtParaAdjust2 = New System.Windows.Forms.TextBox()
        Me.LblParaAdjust2 = New System.Windows.Forms.Label()
        Me.TxtParaAdjust1 = New System.Windows.Forms.TextBox()
        Me.LblParaAdjust1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GrpCh3o = New System.Windows.Forms.GroupBox()
        Me.TxtCh3oTestTime = New System.Windows.Forms.RadioButton()
        Me.LblCh3oLogFile = New System.Windows.Forms.Label()
        Me.TxtCh3oProdTemp = New System.Windows.Forms.RadioButton()
        Me.TxtCh3oLogFile = New System.Windows.Forms.TextBox()
        Me.CheckCh3oTemp = New System.Windows.Forms.CheckBox()
        Me.CheckCh3oHeat = New System.Windows.Forms.CheckBox()
        Me.TxtCh3oStateMeasure = New System.Windows.Forms.RadioButton()
        Me.ChartCh3o = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LblCh3oProduct = New System.Windows.Forms.Label()
        Me.TxtCh3oProduct = New System.Windows.Forms.TextBox()
        Me.LblCh3oProdTemp = New System.Windows.Forms.Label()
        Me.LblCh3oTestNr = New System.Windows.Forms.Label()
        Me.LblCh3oTestTime = New System.Windows.Forms.Label()
        Me.TxtCh3oTestNr = New System.Windows.Forms.TextBox()
        Me.GrpCh3oTempHeat = New System.Windows.Forms.GroupBox()
        Me.TxtCh3oAlarm = New System.Windows.Forms.RadioButton()
        Me.LblCh3oAlarm = New System.Windows.Forms.Label()
        Me.TxtCh3otTmax = New System.Windows.Forms.TextBox()
        Me.LblCh3otTmax = New System.Windows.Forms.Label()
        Me.TxtCh3oTmax = New System.Windows.Forms.TextBox()
        Me.LblCh3oTmax = New System.Windows.Forms.Label()
        Me.TxtCh3oStartTemp = New System.Windows.Forms.TextBox()
        Me.LblCh3oStartTemp = New System.Windows.Forms.Label()
        Me.LblCh3oGetHeatSV1 = New System.Windows.Forms.Label()
        Me.TxtCh3oGetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TxtCh3oStateHeat = New System.Windows.Forms.RadioButton()
        Me.TxtCh3oTestQuant = New System.Windows.Forms.TextBox()
        Me.LblCh3oChargeNr = New System.Windows.Forms.Label()
        Me.LblCh3oGelTime = New System.Windows.Forms.Label()
        Me.LblCh3oStateHeat = New System.Windows.Forms.Label()
        Me.LblCh3oTestQuant = New System.Windows.Forms.Label()
        Me.TxtCh3oChargeNr = New System.Windows.Forms.TextBox()
        Me.TxtCh3oGelTime = New System.Windows.Forms.TextBox()
        Me.LblCh3oStateMeasure = New System.Windows.Forms.Label()
        Me.TxtCh3oMixRatio = New System.Windows.Forms.TextBox()
        Me.LblCh3oTestDate = New System.Windows.Forms.Label()
        Me.LblCh3oMixRatio = New System.Windows.Forms.Label()
        Me.TxtCh3oTestDate = New System.Windows.Forms.TextBox()
        Me.TxtCh3oTestStart = New System.Windows.Forms.TextBox()
        Me.LblCh3oTestStart = New System.Windows.Forms.Label()
        Me.GrpCh2o = New System.Windows.Forms.GroupBox()
        Me.TxtCh2oTestTime = New System.Windows.Forms.RadioButton()
        Me.LblCh2oLogFile = New System.Windows.Forms.Label()
        Me.TxtCh2oProdTemp = New System.Windows.Forms.RadioButton()
        Me.TxtCh2oLogFile = New System.Windows.Forms.TextBox()
        Me.CheckCh2oTemp = New System.Windows.Forms.CheckBox()
        Me.CheckCh2oHeat = New System.Windows.Forms.CheckBox()
        Me.TxtCh2oStateMeasure = New System.Windows.Forms.RadioButton()
        Me.ChartCh2o = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LblCh2oProduct = New System.Windows.Forms.Label()
        Me.TxtCh2oProduct = New System.Windows.Forms.TextBox()
        Me.LblCh2oProdTemp = New System.Windows.Forms.Label()
        Me.LblCh2oTestNr = New System.Windows.Forms.Label()
        Me.LblCh2oTestTime = New System.Windows.Forms.Label()
        Me.TxtCh2oTestNr = New System.Windows.Forms.TextBox()
        Me.GrpCh2oTempHeat = New System.Windows.Forms.GroupBox()
        Me.TxtCh2oAlarm = New System.Windows.Forms.RadioButton()
        Me.LblCh2oAlarm = New System.Windows.Forms.Label()
        Me.TxtCh2otTmax = New System.Windows.Forms.TextBox()
        Me.LblCh2otTmax = New System.Windows.Forms.Label()
        Me.TxtCh2oTmax = New System.Windows.Forms.TextBox()
        Me.LblCh2oTmax = New System.Windows.Forms.Label()
        Me.TxtCh2oStartTemp = New System.Windows.Forms.TextBox()
        Me.LblCh2oStartTemp = New System.Windows.Forms.Label()
        Me.LblCh2oGetHeatSV1 = New System.Windows.Forms.Label()
        Me.TxtCh2oGetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TxtCh2oStateHeat = New System.Windows.Forms.RadioButton()
        Me.TxtCh2oTestQuant = New System.Windows.Forms.TextBox()
        Me.LblCh2oChargeNr = New System.Windows.Forms.Label()
        Me.LblCh2oGelTime = New System.Windows.Forms.Label()
        Me.LblCh2oStateHeat = New System.Windows.Forms.Label()
        Me.LblCh2oTestQuant = New System.Windows.Forms.Label()
        Me.TxtCh2oChargeNr = New System.Windows.Forms.TextBox()
        Me.TxtCh2oGelTime = New System.Windows.Forms.TextBox()
        Me.LblCh2oStateMeasure = New System.Windows.Forms.Label()
        Me.TxtCh2oMixRatio = New System.Windows.Forms.TextBox()
        Me.LblCh2oTestDate = New System.Windows.Forms.Label()
        Me.LblCh2oMixRatio = New System.Windows.Forms.Label()
        Me.TxtCh2oTestDate = New System.Windows.Forms.TextBox()
        Me.TxtCh2oTestStart = New System.Windows.Forms.TextBox()
        Me.LblCh2oTestStart = New System.Windows.Forms.Label()
        Me.GrpCh1o = New System.Windows.Forms.GroupBox()
        Me.TxtCh1oTestTime = New System.Windows.Forms.RadioButton()
        Me.LblCh1oLogFile = New System.Windows.Forms.Label()
        Me.TxtCh1oProdTemp = New System.Windows.Forms.RadioButton()
        Me.TxtCh1oLogFile = New System.Windows.Forms.TextBox()
        Me.CheckCh1oTemp = New System.Windows.Forms.CheckBox()
        Me.CheckCh1oHeat = New System.Windows.Forms.CheckBox()
        Me.TxtCh1oStateMeasure = New System.Windows.Forms.RadioButton()
        Me.ChartCh1o = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LblCh1oProduct = New System.Windows.Forms.Label()
        Me.TxtCh1oProduct = New System.Windows.Forms.TextBox()
        Me.LblCh1oProdTemp = New System.Windows.Forms.Label()
        Me.LblCh1oTestNr = New System.Windows.Forms.Label()
        Me.LblCh1oTestTime = New System.Windows.Forms.Label()
        Me.TxtCh1oTestNr = New System.Windows.Forms.TextBox()
        Me.GrpCh1oTempHeat = New System.Windows.Forms.GroupBox()
        Me.TxtCh1oAlarm = New System.Windows.Forms.RadioButton()
        Me.LblCh1oAlarm = New System.Windows.Forms.Label()
        Me.TxtCh1otTmax = New System.Windows.Forms.TextBox()
        Me.LblCh1otTmax = New System.Windows.Forms.Label()
        Me.TxtCh1oTmax = New System.Windows.Forms.TextBox()
        Me.LblCh1oTmax = New System.Windows.Forms.Label()
        Me.TxtCh1oStartTemp = New System.Windows.Forms.TextBox()
        Me.LblCh1oStartTemp = New System.Windows.Forms.Label()
        Me.LblCh1oGetHeatSV1 = New System.Windows.Forms.Label()
        Me.TxtCh1oGetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TxtCh1oStateHeat = New System.Windows.Forms.RadioButton()
        Me.TxtCh1oTestQuant = New System.Windows.Forms.TextBox()
        Me.LblCh1oChargeNr = New System.Windows.Forms.Label()
        Me.LblCh1oGelTime = New System.Windows.Forms.Label()
        Me.LblCh1oStateHeat = New System.Windows.Forms.Label()
        Me.LblCh1oTestQuant = New System.Windows.Forms.Label()
        Me.TxtCh1oChargeNr = New System.Windows.Forms.TextBox()
        Me.TxtCh1oGelTime = New System.Windows.Forms.TextBox()
        Me.LblCh1oStateMeasure = New System.Windows.Forms.Label()
        Me.TxtCh1oMixRatio = New System.Windows.Forms.TextBox()
        Me.LblCh1oTestDate = New System.Windows.Forms.Label()
        Me.LblCh1oMixRatio = New System.Windows.Forms.Label()
        Me.TxtCh1oTestDate = New System.Windows.Forms.TextBox()
        Me.TxtCh1oTestStart = New System.Windows.Forms.TextBox()
        Me.LblCh1oTestStart = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GrpCh1 = New System.Windows.Forms.GroupBox()
        Me.BtnCh1StopTest = New System.Windows.Forms.Button()
        Me.TxtCh1TestTime = New System.Windows.Forms.RadioButton()
        Me.TxtCh1ProdTemp = New System.Windows.Forms.RadioButton()
        Me.TxtCh1StateMeasure = New System.Windows.Forms.RadioButton()
        Me.TxtCh1StateHeat = New System.Windows.Forms.RadioButton()
        Me.LblCh1LogFile = New System.Windows.Forms.Label()
        Me.TxtCh1LogFile = New System.Windows.Forms.TextBox()
        Me.LblCh1StateHeat = New System.Windows.Forms.Label()
        Me.LblCh1StateMeasure = New System.Windows.Forms.Label()
        Me.CheckCh1Temp = New System.Windows.Forms.CheckBox()
        Me.CheckCh1Heat = New System.Windows.Forms.CheckBox()
        Me.ChartCh1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LblCh1ProdTemp = New System.Windows.Forms.Label()
        Me.LblCh1TestTime = New System.Windows.Forms.Label()
        Me.TxtCh1GelTime = New System.Windows.Forms.TextBox()
        Me.LblCh1GelTime = New System.Windows.Forms.Label()
        Me.TxtCh1TestQuant = New System.Windows.Forms.TextBox()
        Me.LblCh1TestQuant = New System.Windows.Forms.Label()
        Me.TxtCh1MixRatio = New System.Windows.Forms.TextBox()
        Me.LblCh1MixRatio = New System.Windows.Forms.Label()
        Me.TxtCh1TestStart = New System.Windows.Forms.TextBox()
        Me.LblCh1TestStart = New System.Windows.Forms.Label()
        Me.TxtCh1TestDate = New System.Windows.Forms.TextBox()
        Me.LblCh1TestDate = New System.Windows.Forms.Label()
        Me.TxtCh1ChargeNr = New System.Windows.Forms.TextBox()
        Me.LblCh1ChargeNr = New System.Windows.Forms.Label()
        Me.TxtCh1TestNr = New System.Windows.Forms.TextBox()
        Me.LblCh1TestNr = New System.Windows.Forms.Label()
        Me.TxtCh1Product = New System.Windows.Forms.TextBox()
        Me.LblCh1Product = New System.Windows.Forms.Label()
        Me.GrpCh1TempHeat = New System.Windows.Forms.GroupBox()
        Me.TxtCh1Alarm = New System.Windows.Forms.RadioButton()
        Me.LblCh1Alarm = New System.Windows.Forms.Label()
        Me.TxtCh1SetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TxtCh1tTmax = New System.Windows.Forms.TextBox()
        Me.LblCh1tTmax = New System.Windows.Forms.Label()
        Me.BtnCh1SetHeatSV1 = New System.Windows.Forms.Button()
        Me.TxtCh1Tmax = New System.Windows.Forms.TextBox()
        Me.LblCh1Tmax = New System.Windows.Forms.Label()
        Me.TxtCh1StartTemp = New System.Windows.Forms.TextBox()
        Me.LblCh1StartTemp = New System.Windows.Forms.Label()
        Me.LblCh1GetHeatSV1 = New System.Windows.Forms.Label()
        Me.TxtCh1GetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GrpCh2 = New System.Windows.Forms.GroupBox()
        Me.BtnCh2StopTest = New System.Windows.Forms.Button()
        Me.TxtCh2TestTime = New System.Windows.Forms.RadioButton()
        Me.TxtCh2ProdTemp = New System.Windows.Forms.RadioButton()
        Me.TxtCh2StateMeasure = New System.Windows.Forms.RadioButton()
        Me.TxtCh2StateHeat = New System.Windows.Forms.RadioButton()
        Me.LblCh2LogFile = New System.Windows.Forms.Label()
        Me.TxtCh2LogFile = New System.Windows.Forms.TextBox()
        Me.LblCh2StateHeat = New System.Windows.Forms.Label()
        Me.LblCh2StateMeasure = New System.Windows.Forms.Label()
        Me.CheckCh2Temp = New System.Windows.Forms.CheckBox()
        Me.CheckCh2Heat = New System.Windows.Forms.CheckBox()
        Me.ChartCh2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LblCh2ProdTemp = New System.Windows.Forms.Label()
        Me.LblCh2TestTime = New System.Windows.Forms.Label()
        Me.TxtCh2GelTime = New System.Windows.Forms.TextBox()
        Me.LblCh2GelTime = New System.Windows.Forms.Label()
        Me.TxtCh2TestQuant = New System.Windows.Forms.TextBox()
        Me.LblCh2TestQuant = New System.Windows.Forms.Label()
        Me.TxtCh2MixRatio = New System.Windows.Forms.TextBox()
        Me.LblCh2MixRatio = New System.Windows.Forms.Label()
        Me.TxtCh2TestStart = New System.Windows.Forms.TextBox()
        Me.LblCh2TestStart = New System.Windows.Forms.Label()
        Me.TxtCh2TestDate = New System.Windows.Forms.TextBox()
        Me.LblCh2TestDate = New System.Windows.Forms.Label()
        Me.TxtCh2ChargeNr = New System.Windows.Forms.TextBox()
        Me.LblCh2ChargeNr = New System.Windows.Forms.Label()
        Me.TxtCh2TestNr = New System.Windows.Forms.TextBox()
        Me.LblCh2TestNr = New System.Windows.Forms.Label()
        Me.TxtCh2Product = New System.Windows.Forms.TextBox()
        Me.LblCh2Product = New System.Windows.Forms.Label()
        Me.GrpCh2TempHeat = New System.Windows.Forms.GroupBox()
        Me.TxtCh2Alarm = New System.Windows.Forms.RadioButton()
        Me.LblCh2Alarm = New System.Windows.Forms.Label()
        Me.TxtCh2SetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TxtCh2tTmax = New System.Windows.Forms.TextBox()
        Me.LblCh2tTmax = New System.Windows.Forms.Label()
        Me.BtnCh2SetHeatSV1 = New System.Windows.Forms.Button()
        Me.TxtCh2Tmax = New System.Windows.Forms.TextBox()
        Me.LblCh2Tmax = New System.Windows.Forms.Label()
        Me.TxtCh2StartTemp = New System.Windows.Forms.TextBox()
        Me.LblCh2StartTemp = New System.Windows.Forms.Label()
        Me.LblCh2GetHeatSV1 = New System.Windows.Forms.Label()
        Me.TxtCh2GetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GrpCh3 = New System.Windows.Forms.GroupBox()
        Me.BtnCh3StopTest = New System.Windows.Forms.Button()
        Me.TxtCh3TestTime = New System.Windows.Forms.RadioButton()
        Me.TxtCh3ProdTemp = New System.Windows.Forms.RadioButton()
        Me.TxtCh3StateMeasure = New System.Windows.Forms.RadioButton()
        Me.TxtCh3StateHeat = New System.Windows.Forms.RadioButton()
        Me.LblCh3LogFile = New System.Windows.Forms.Label()
        Me.TxtCh3LogFile = New System.Windows.Forms.TextBox()
        Me.LblCh3StateHeat = New System.Windows.Forms.Label()
        Me.LblCh3StateMeasure = New System.Windows.Forms.Label()
        Me.CheckCh3Temp = New System.Windows.Forms.CheckBox()
        Me.CheckCh3Heat = New System.Windows.Forms.CheckBox()
        Me.ChartCh3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LblCh3ProdTemp = New System.Windows.Forms.Label()
        Me.LblCh3TestTime = New System.Windows.Forms.Label()
        Me.TxtCh3GelTime = New System.Windows.Forms.TextBox()
        Me.LblCh3GelTime = New System.Windows.Forms.Label()
        Me.TxtCh3TestQuant = New System.Windows.Forms.TextBox()
        Me.LblCh3TestQuant = New System.Windows.Forms.Label()
        Me.TxtCh3MixRatio = New System.Windows.Forms.TextBox()
        Me.LblCh3MixRatio = New System.Windows.Forms.Label()
        Me.TxtCh3TestStart = New System.Windows.Forms.TextBox()
        Me.LblCh3TestStart = New System.Windows.Forms.Label()
        Me.TxtCh3TestDate = New System.Windows.Forms.TextBox()
        Me.LblCh3TestDate = New System.Windows.Forms.Label()
        Me.TxtCh3ChargeNr = New System.Windows.Forms.TextBox()
        Me.LblCh3ChargeNr = New System.Windows.Forms.Label()
        Me.TxtCh3TestNr = New System.Windows.Forms.TextBox()
        Me.LblCh3TestNr = New System.Windows.Forms.Label()
        Me.TxtCh3Product = New System.Windows.Forms.TextBox()
        Me.LblCh3Product = New System.Windows.Forms.Label()
        Me.GrpCh3TempHeat = New System.Windows.Forms.GroupBox()
        Me.TxtCh3Alarm = New System.Windows.Forms.RadioButton()
        Me.LblCh3Alarm = New System.Windows.Forms.Label()
        Me.TxtCh3SetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TxtCh3tTmax = New System.Windows.Forms.TextBox()
        Me.LblCh3tTmax = New System.Windows.Forms.Label()
        Me.BtnCh3SetHeatSV1 = New System.Windows.Forms.Button()
        Me.TxtCh3Tmax = New System.Windows.Forms.TextBox()
        Me.LblCh3Tmax = New System.Windows.Forms.Label()
        Me.TxtCh3StartTemp = New System.Windows.Forms.TextBox()
        Me.LblCh3StartTemp = New System.Windows.Forms.Label()
        Me.LblCh3GetHeatSV1 = New System.Windows.Forms.Label()
        Me.TxtCh3GetHeatSV1 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ChartLog = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GrpProtokoll = New System.Windows.Forms.GroupBox()
        Me.BtnProtDel = New System.Windows.Forms.Button()
        Me.BtnProtDeSelect = New System.Windows.Forms.Button()
        Me.BtnProtShow = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GrpBoxChart = New System.Windows.Forms.GroupBox()
        Me.btnGelPt = New System.Windows.Forms.Button()
        Me.btnMeasuringPt = New System.Windows.Forms.Button()
        Me.TxtValueHeat = New System.Windows.Forms.TextBox()
        Me.GrpBoxInterface = New System.Windows.Forms.GroupBox()
        Me.GrpBoxGetValue = New System.Windows.Forms.GroupBox()
        Me.btnEV2 = New System.Windows.Forms.Button()
        Me.btnCorr2val = New System.Windows.Forms.Button()
        Me.btnEV1 = New System.Windows.Forms.Button()
        Me.btnCorr1val = New System.Windows.Forms.Button()
        Me.btnPV2 = New System.Windows.Forms.Button()
        Me.btnSVval = New System.Windows.Forms.Button()
        Me.btnPV1 = New System.Windows.Forms.Button()
        Me.GrpBoxSetValue = New System.Windows.Forms.GroupBox()
        Me.TxtValue = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.btnSV = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.btnCorr2 = New System.Windows.Forms.Button()
        Me.btnCorr1 = New System.Windows.Forms.Button()
        Me.BtnParaBreak = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.BtnParaCheckInterface = New System.Windows.Forms.Button()
        Me.BtnParaMeasure = New System.Windows.Forms.Button()
        Me.TxtParaInterfaceState = New System.Windows.Forms.RadioButton()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GrpPara.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpParaSettingGeneral.SuspendLayout()
        Me.GrpParaAdjustCh3.SuspendLayout()
        Me.GrpParaAdjustCh2.SuspendLayout()
        Me.GrpParaFileSetting.SuspendLayout()
        Me.GrpParaSettingMeasure.SuspendLayout()
        Me.GrpParaAdjust.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GrpCh3o.SuspendLayout()
        CType(Me.ChartCh3o, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCh3oTempHeat.SuspendLayout()
        Me.GrpCh2o.SuspendLayout()
        CType(Me.ChartCh2o, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCh2oTempHeat.SuspendLayout()
        Me.GrpCh1o.SuspendLayout()
        CType(Me.ChartCh1o, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCh1oTempHeat.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GrpCh1.SuspendLayout()
        CType(Me.ChartCh1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCh1TempHeat.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GrpCh2.SuspendLayout()
        CType(Me.ChartCh2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCh2TempHeat.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GrpCh3.SuspendLayout()
        CType(Me.ChartCh3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCh3TempHeat.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ChartLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GrpProtokoll.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GrpBoxChart.SuspendLayout()
        Me.GrpBoxInterface.SuspendLayout()
        Me.GrpBoxGetValue.SuspendLayout()
        Me.GrpBoxSetValue.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtParaPrgVersion
        '
        Me.TxtParaPrgVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtParaPrgVersion.BackColor = System.Drawing.SystemColors.Control
        Me.TxtParaPrgVersion.Enabled = False
        Me.TxtParaPrgVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParaPrgVersion.Location = New System.Drawing.Point(774, 610)
        Me.TxtParaPrgVersion.Name = "TxtParaPrgVersion"
        Me.TxtParaPrgVersion.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtParaPrgVersion.Size = New System.Drawing.Size(135, 20)
        Me.TxtParaPrgVersion.TabIndex = 0
        Me.TxtParaPrgVersion.Text = "Version: 2020.01.26"
        Me.TxtParaPrgVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(900, 598)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GrpPara)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(892, 572)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Settings / Parameters"
        '
        'GrpPara
        '
        Me.GrpPara.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpPara.Controls.Add(Me.PictureBox1)
        Me.GrpPara.Controls.Add(Me.GrpParaSettingGeneral)
        Me.GrpPara.Location = New System.Drawing.Point(7, 6)
        Me.GrpPara.Name = "GrpPara"
        Me.GrpPara.Size = New System.Drawing.Size(880, 556)
        Me.GrpPara.TabIndex = 1
        Me.GrpPara.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.ValdeNia_Logo_wp3
        Me.PictureBox1.Location = New System.Drawing.Point(357, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(517, 115)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'GrpParaSettingGeneral
        '
        Me.GrpParaSettingGeneral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpParaSettingGeneral.Controls.Add(Me.GrpParaAdjustCh3)
        Me.GrpParaSettingGeneral.Controls.Add(Me.GrpParaAdjustCh2)
        Me.GrpParaSettingGeneral.Controls.Add(Me.GrpParaFileSetting)
        Me.GrpParaSettingGeneral.Controls.Add(Me.GrpParaSettingMeasure)
        Me.GrpParaSettingGeneral.Controls.Add(Me.GrpParaAdjust)
        Me.GrpParaSettingGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpParaSettingGeneral.Location = New System.Drawing.Point(9, 141)
        Me.GrpParaSettingGeneral.Name = "GrpParaSettingGeneral"
        Me.GrpParaSettingGeneral.Size = New System.Drawing.Size(865, 395)
        Me.GrpParaSettingGeneral.TabIndex = 0
        Me.GrpParaSettingGeneral.TabStop = False
        Me.GrpParaSettingGeneral.Text = "General Device Settings"
        '
        'GrpParaAdjustCh3
        '
        Me.GrpParaAdjustCh3.Controls.Add(Me.LblParaAdjust2Ch3Unit)
        Me.GrpParaAdjustCh3.Controls.Add(Me.LblParaAdjust1Ch3Unit)
        Me.GrpParaAdjustCh3.Controls.Add(Me.TxtParaAdjust2Ch3)
        Me.GrpParaAdjustCh3.Controls.Add(Me.LblParaAdjust2Ch3)
        Me.GrpParaAdjustCh3.Controls.Add(Me.TxtParaAdjust1Ch3)
        Me.GrpParaAdjustCh3.Controls.Add(Me.LblParaAdjust1Ch3)
        Me.GrpParaAdjustCh3.Location = New System.Drawing.Point(7, 193)
        Me.GrpParaAdjustCh3.Name = "GrpParaAdjustCh3"
        Me.GrpParaAdjustCh3.Size = New System.Drawing.Size(335, 72)
        Me.GrpParaAdjustCh3.TabIndex = 11
        Me.GrpParaAdjustCh3.TabStop = False
        Me.GrpParaAdjustCh3.Text = "Sensor correction Ch3"
        '
        'LblParaAdjust2Ch3Unit
        '
        Me.LblParaAdjust2Ch3Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust2Ch3Unit.AutoSize = True
        Me.LblParaAdjust2Ch3Unit.Location = New System.Drawing.Point(311, 48)
        Me.LblParaAdjust2Ch3Unit.Name = "LblParaAdjust2Ch3Unit"
        Me.LblParaAdjust2Ch3Unit.Size = New System.Drawing.Size(18, 13)
        Me.LblParaAdjust2Ch3Unit.TabIndex = 9
        Me.LblParaAdjust2Ch3Unit.Text = "'C"
        '
        'LblParaAdjust1Ch3Unit
        '
        Me.LblParaAdjust1Ch3Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust1Ch3Unit.AutoSize = True
        Me.LblParaAdjust1Ch3Unit.Location = New System.Drawing.Point(311, 20)
        Me.LblParaAdjust1Ch3Unit.Name = "LblParaAdjust1Ch3Unit"
        Me.LblParaAdjust1Ch3Unit.Size = New System.Drawing.Size(18, 13)
        Me.LblParaAdjust1Ch3Unit.TabIndex = 8
        Me.LblParaAdjust1Ch3Unit.Text = "'C"
        '
        'TxtParaAdjust2Ch3
        '
        Me.TxtParaAdjust2Ch3.BackColor = System.Drawing.SystemColors.Control
        Me.TxtParaAdjust2Ch3.Enabled = False
        Me.TxtParaAdjust2Ch3.Location = New System.Drawing.Point(203, 45)
        Me.TxtParaAdjust2Ch3.Name = "TxtParaAdjust2Ch3"
        Me.TxtParaAdjust2Ch3.Size = New System.Drawing.Size(90, 20)
        Me.TxtParaAdjust2Ch3.TabIndex = 7
        Me.TxtParaAdjust2Ch3.TabStop = False
        '
        'LblParaAdjust2Ch3
        '
        Me.LblParaAdjust2Ch3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust2Ch3.AutoSize = True
        Me.LblParaAdjust2Ch3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaAdjust2Ch3.Location = New System.Drawing.Point(7, 48)
        Me.LblParaAdjust2Ch3.Name = "LblParaAdjust2Ch3"
        Me.LblParaAdjust2Ch3.Size = New System.Drawing.Size(138, 13)
        Me.LblParaAdjust2Ch3.TabIndex = 6
        Me.LblParaAdjust2Ch3.Text = "Sensor correction 2 - probe:"
        '
        'TxtParaAdjust1Ch3
        '
        Me.TxtParaAdjust1Ch3.BackColor = System.Drawing.SystemColors.Control
        Me.TxtParaAdjust1Ch3.Enabled = False
        Me.TxtParaAdjust1Ch3.Location = New System.Drawing.Point(203, 17)
        Me.TxtParaAdjust1Ch3.Name = "TxtParaAdjust1Ch3"
        Me.TxtParaAdjust1Ch3.Size = New System.Drawing.Size(90, 20)
        Me.TxtParaAdjust1Ch3.TabIndex = 5
        Me.TxtParaAdjust1Ch3.TabStop = False
        '
        'LblParaAdjust1Ch3
        '
        Me.LblParaAdjust1Ch3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust1Ch3.AutoSize = True
        Me.LblParaAdjust1Ch3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaAdjust1Ch3.Location = New System.Drawing.Point(7, 20)
        Me.LblParaAdjust1Ch3.Name = "LblParaAdjust1Ch3"
        Me.LblParaAdjust1Ch3.Size = New System.Drawing.Size(146, 13)
        Me.LblParaAdjust1Ch3.TabIndex = 2
        Me.LblParaAdjust1Ch3.Text = "Sensor correction 1 - heating:"
        '
        'GrpParaAdjustCh2
        '
        Me.GrpParaAdjustCh2.Controls.Add(Me.LblParaAdjust2Ch2Unit)
        Me.GrpParaAdjustCh2.Controls.Add(Me.LblParaAdjust1Ch2Unit)
        Me.GrpParaAdjustCh2.Controls.Add(Me.TxtParaAdjust2Ch2)
        Me.GrpParaAdjustCh2.Controls.Add(Me.LblParaAdjust2Ch2)
        Me.GrpParaAdjustCh2.Controls.Add(Me.TxtParaAdjust1Ch2)
        Me.GrpParaAdjustCh2.Controls.Add(Me.LblParaAdjust1Ch2)
        Me.GrpParaAdjustCh2.Location = New System.Drawing.Point(7, 115)
        Me.GrpParaAdjustCh2.Name = "GrpParaAdjustCh2"
        Me.GrpParaAdjustCh2.Size = New System.Drawing.Size(335, 72)
        Me.GrpParaAdjustCh2.TabIndex = 10
        Me.GrpParaAdjustCh2.TabStop = False
        Me.GrpParaAdjustCh2.Text = "Sensor correction Ch2"
        '
        'LblParaAdjust2Ch2Unit
        '
        Me.LblParaAdjust2Ch2Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust2Ch2Unit.AutoSize = True
        Me.LblParaAdjust2Ch2Unit.Location = New System.Drawing.Point(311, 48)
        Me.LblParaAdjust2Ch2Unit.Name = "LblParaAdjust2Ch2Unit"
        Me.LblParaAdjust2Ch2Unit.Size = New System.Drawing.Size(18, 13)
        Me.LblParaAdjust2Ch2Unit.TabIndex = 9
        Me.LblParaAdjust2Ch2Unit.Text = "'C"
        '
        'LblParaAdjust1Ch2Unit
        '
        Me.LblParaAdjust1Ch2Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust1Ch2Unit.AutoSize = True
        Me.LblParaAdjust1Ch2Unit.Location = New System.Drawing.Point(311, 20)
        Me.LblParaAdjust1Ch2Unit.Name = "LblParaAdjust1Ch2Unit"
        Me.LblParaAdjust1Ch2Unit.Size = New System.Drawing.Size(18, 13)
        Me.LblParaAdjust1Ch2Unit.TabIndex = 8
        Me.LblParaAdjust1Ch2Unit.Text = "'C"
        '
        'TxtParaAdjust2Ch2
        '
        Me.TxtParaAdjust2Ch2.BackColor = System.Drawing.SystemColors.Control
        Me.TxtParaAdjust2Ch2.Enabled = False
        Me.TxtParaAdjust2Ch2.Location = New System.Drawing.Point(203, 45)
        Me.TxtParaAdjust2Ch2.Name = "TxtParaAdjust2Ch2"
        Me.TxtParaAdjust2Ch2.Size = New System.Drawing.Size(90, 20)
        Me.TxtParaAdjust2Ch2.TabIndex = 7
        Me.TxtParaAdjust2Ch2.TabStop = False
        '
        'LblParaAdjust2Ch2
        '
        Me.LblParaAdjust2Ch2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust2Ch2.AutoSize = True
        Me.LblParaAdjust2Ch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaAdjust2Ch2.Location = New System.Drawing.Point(7, 48)
        Me.LblParaAdjust2Ch2.Name = "LblParaAdjust2Ch2"
        Me.LblParaAdjust2Ch2.Size = New System.Drawing.Size(138, 13)
        Me.LblParaAdjust2Ch2.TabIndex = 6
        Me.LblParaAdjust2Ch2.Text = "Sensor correction 2 - probe:"
        '
        'TxtParaAdjust1Ch2
        '
        Me.TxtParaAdjust1Ch2.BackColor = System.Drawing.SystemColors.Control
        Me.TxtParaAdjust1Ch2.Enabled = False
        Me.TxtParaAdjust1Ch2.Location = New System.Drawing.Point(203, 17)
        Me.TxtParaAdjust1Ch2.Name = "TxtParaAdjust1Ch2"
        Me.TxtParaAdjust1Ch2.Size = New System.Drawing.Size(90, 20)
        Me.TxtParaAdjust1Ch2.TabIndex = 5
        Me.TxtParaAdjust1Ch2.TabStop = False
        '
        'LblParaAdjust1Ch2
        '
        Me.LblParaAdjust1Ch2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust1Ch2.AutoSize = True
        Me.LblParaAdjust1Ch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaAdjust1Ch2.Location = New System.Drawing.Point(7, 20)
        Me.LblParaAdjust1Ch2.Name = "LblParaAdjust1Ch2"
        Me.LblParaAdjust1Ch2.Size = New System.Drawing.Size(146, 13)
        Me.LblParaAdjust1Ch2.TabIndex = 2
        Me.LblParaAdjust1Ch2.Text = "Sensor correction 1 - heating:"
        '
        'GrpParaFileSetting
        '
        Me.GrpParaFileSetting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpParaFileSetting.Controls.Add(Me.TxtParaFileNr)
        Me.GrpParaFileSetting.Controls.Add(Me.LblParaFileNr)
        Me.GrpParaFileSetting.Controls.Add(Me.LblParaFilePath)
        Me.GrpParaFileSetting.Controls.Add(Me.BtnParaDir)
        Me.GrpParaFileSetting.Controls.Add(Me.TxtParaFilePath)
        Me.GrpParaFileSetting.Controls.Add(Me.LblParaFileInfo)
        Me.GrpParaFileSetting.Location = New System.Drawing.Point(7, 271)
        Me.GrpParaFileSetting.Name = "GrpParaFileSetting"
        Me.GrpParaFileSetting.Size = New System.Drawing.Size(846, 116)
        Me.GrpParaFileSetting.TabIndex = 4
        Me.GrpParaFileSetting.TabStop = False
        Me.GrpParaFileSetting.Text = "Log File Locations"
        '
        'TxtParaFileNr
        '
        Me.TxtParaFileNr.Enabled = False
        Me.TxtParaFileNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParaFileNr.Location = New System.Drawing.Point(519, 50)
        Me.TxtParaFileNr.Name = "TxtParaFileNr"
        Me.TxtParaFileNr.Size = New System.Drawing.Size(114, 20)
        Me.TxtParaFileNr.TabIndex = 6
        Me.TxtParaFileNr.Visible = False
        '
        'LblParaFileNr
        '
        Me.LblParaFileNr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaFileNr.AutoSize = True
        Me.LblParaFileNr.Enabled = False
        Me.LblParaFileNr.Location = New System.Drawing.Point(349, 53)
        Me.LblParaFileNr.Name = "LblParaFileNr"
        Me.LblParaFileNr.Size = New System.Drawing.Size(124, 13)
        Me.LblParaFileNr.TabIndex = 11
        Me.LblParaFileNr.Text = "Ongoing test number"
        Me.LblParaFileNr.Visible = False
        '
        'LblParaFilePath
        '
        Me.LblParaFilePath.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaFilePath.AutoSize = True
        Me.LblParaFilePath.Location = New System.Drawing.Point(349, 26)
        Me.LblParaFilePath.Name = "LblParaFilePath"
        Me.LblParaFilePath.Size = New System.Drawing.Size(168, 13)
        Me.LblParaFilePath.TabIndex = 10
        Me.LblParaFilePath.Text = "Measurement data directory:"
        '
        'BtnParaDir
        '
        Me.BtnParaDir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnParaDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnParaDir.Location = New System.Drawing.Point(755, 49)
        Me.BtnParaDir.Name = "BtnParaDir"
        Me.BtnParaDir.Size = New System.Drawing.Size(80, 22)
        Me.BtnParaDir.TabIndex = 7
        Me.BtnParaDir.Text = "Directory"
        Me.BtnParaDir.UseVisualStyleBackColor = True
        '
        'TxtParaFilePath
        '
        Me.TxtParaFilePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtParaFilePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParaFilePath.Location = New System.Drawing.Point(519, 23)
        Me.TxtParaFilePath.Name = "TxtParaFilePath"
        Me.TxtParaFilePath.Size = New System.Drawing.Size(316, 20)
        Me.TxtParaFilePath.TabIndex = 5
        Me.TxtParaFilePath.Text = "C:\"
        '
        'LblParaFileInfo
        '
        Me.LblParaFileInfo.AutoSize = True
        Me.LblParaFileInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaFileInfo.Location = New System.Drawing.Point(8, 26)
        Me.LblParaFileInfo.Name = "LblParaFileInfo"
        Me.LblParaFileInfo.Size = New System.Drawing.Size(314, 39)
        Me.LblParaFileInfo.TabIndex = 1
        Me.LblParaFileInfo.Text = "The measured / computed data for each measurement will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be s" & _
            "aved in the log file. For example, this File can view with Excel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "an" & _
            "d print."
        '
        'GrpParaSettingMeasure
        '
        Me.GrpParaSettingMeasure.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaInterface)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaStopp3)
        Me.GrpParaSettingMeasure.Controls.Add(Me.ComboParaLanguage)
        Me.GrpParaSettingMeasure.Controls.Add(Me.ComboCOM)
        Me.GrpParaSettingMeasure.Controls.Add(Me.TxtParaInterval)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaStopp3Unit)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaIntervalUnit)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaStopp1Unit)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaInterval)
        Me.GrpParaSettingMeasure.Controls.Add(Me.TxtParaStopp2)
        Me.GrpParaSettingMeasure.Controls.Add(Me.TxtParaStopp1)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaLanguage)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaStopp2)
        Me.GrpParaSettingMeasure.Controls.Add(Me.LblParaStopp1)
        Me.GrpParaSettingMeasure.Location = New System.Drawing.Point(348, 37)
        Me.GrpParaSettingMeasure.Name = "GrpParaSettingMeasure"
        Me.GrpParaSettingMeasure.Size = New System.Drawing.Size(505, 228)
        Me.GrpParaSettingMeasure.TabIndex = 3
        Me.GrpParaSettingMeasure.TabStop = False
        Me.GrpParaSettingMeasure.Text = "Settings"
        '
        'LblParaInterface
        '
        Me.LblParaInterface.AutoSize = True
        Me.LblParaInterface.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaInterface.Location = New System.Drawing.Point(8, 49)
        Me.LblParaInterface.Name = "LblParaInterface"
        Me.LblParaInterface.Size = New System.Drawing.Size(49, 13)
        Me.LblParaInterface.TabIndex = 9
        Me.LblParaInterface.Text = "Interface"
        '
        'LblParaStopp3
        '
        Me.LblParaStopp3.AutoSize = True
        Me.LblParaStopp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaStopp3.Location = New System.Drawing.Point(8, 158)
        Me.LblParaStopp3.Name = "LblParaStopp3"
        Me.LblParaStopp3.Size = New System.Drawing.Size(124, 13)
        Me.LblParaStopp3.TabIndex = 8
        Me.LblParaStopp3.Text = "In minutes after Gel-Time"
        '
        'ComboParaLanguage
        '
        Me.ComboParaLanguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboParaLanguage.Enabled = False
        Me.ComboParaLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboParaLanguage.FormattingEnabled = True
        Me.ComboParaLanguage.Items.AddRange(New Object() {"English / Englisch", "Deutsch / German"})
        Me.ComboParaLanguage.Location = New System.Drawing.Point(181, 200)
        Me.ComboParaLanguage.Name = "ComboParaLanguage"
        Me.ComboParaLanguage.Size = New System.Drawing.Size(313, 21)
        Me.ComboParaLanguage.TabIndex = 4
        Me.ComboParaLanguage.Visible = False
        '
        'ComboCOM
        '
        Me.ComboCOM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboCOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCOM.FormattingEnabled = True
        Me.ComboCOM.Location = New System.Drawing.Point(370, 46)
        Me.ComboCOM.Name = "ComboCOM"
        Me.ComboCOM.Size = New System.Drawing.Size(92, 21)
        Me.ComboCOM.TabIndex = 8
        '
        'TxtParaInterval
        '
        Me.TxtParaInterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtParaInterval.BackColor = System.Drawing.SystemColors.Window
        Me.TxtParaInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParaInterval.FormattingEnabled = True
        Me.TxtParaInterval.Items.AddRange(New Object() {"1", "3", "5", "10"})
        Me.TxtParaInterval.Location = New System.Drawing.Point(370, 17)
        Me.TxtParaInterval.Name = "TxtParaInterval"
        Me.TxtParaInterval.Size = New System.Drawing.Size(92, 21)
        Me.TxtParaInterval.TabIndex = 1
        '
        'LblParaStopp3Unit
        '
        Me.LblParaStopp3Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaStopp3Unit.AutoSize = True
        Me.LblParaStopp3Unit.Location = New System.Drawing.Point(469, 158)
        Me.LblParaStopp3Unit.Name = "LblParaStopp3Unit"
        Me.LblParaStopp3Unit.Size = New System.Drawing.Size(31, 13)
        Me.LblParaStopp3Unit.TabIndex = 6
        Me.LblParaStopp3Unit.Text = "Min."
        '
        'LblParaIntervalUnit
        '
        Me.LblParaIntervalUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaIntervalUnit.AutoSize = True
        Me.LblParaIntervalUnit.Location = New System.Drawing.Point(464, 20)
        Me.LblParaIntervalUnit.Name = "LblParaIntervalUnit"
        Me.LblParaIntervalUnit.Size = New System.Drawing.Size(33, 13)
        Me.LblParaIntervalUnit.TabIndex = 7
        Me.LblParaIntervalUnit.Text = "Sec."
        '
        'LblParaStopp1Unit
        '
        Me.LblParaStopp1Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaStopp1Unit.AutoSize = True
        Me.LblParaStopp1Unit.Location = New System.Drawing.Point(476, 95)
        Me.LblParaStopp1Unit.Name = "LblParaStopp1Unit"
        Me.LblParaStopp1Unit.Size = New System.Drawing.Size(20, 13)
        Me.LblParaStopp1Unit.TabIndex = 5
        Me.LblParaStopp1Unit.Text = "°C"
        '
        'LblParaInterval
        '
        Me.LblParaInterval.AutoSize = True
        Me.LblParaInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaInterval.Location = New System.Drawing.Point(8, 20)
        Me.LblParaInterval.Name = "LblParaInterval"
        Me.LblParaInterval.Size = New System.Drawing.Size(93, 13)
        Me.LblParaInterval.TabIndex = 4
        Me.LblParaInterval.Text = "Measuring interval"
        '
        'TxtParaStopp2
        '
        Me.TxtParaStopp2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtParaStopp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParaStopp2.Location = New System.Drawing.Point(370, 151)
        Me.TxtParaStopp2.Name = "TxtParaStopp2"
        Me.TxtParaStopp2.Size = New System.Drawing.Size(92, 20)
        Me.TxtParaStopp2.TabIndex = 3
        Me.TxtParaStopp2.Text = "2"
        '
        'TxtParaStopp1
        '
        Me.TxtParaStopp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtParaStopp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParaStopp1.Location = New System.Drawing.Point(370, 92)
        Me.TxtParaStopp1.Name = "TxtParaStopp1"
        Me.TxtParaStopp1.Size = New System.Drawing.Size(92, 20)
        Me.TxtParaStopp1.TabIndex = 2
        Me.TxtParaStopp1.Text = "10"
        '
        'LblParaLanguage
        '
        Me.LblParaLanguage.AutoSize = True
        Me.LblParaLanguage.Enabled = False
        Me.LblParaLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaLanguage.Location = New System.Drawing.Point(8, 203)
        Me.LblParaLanguage.Name = "LblParaLanguage"
        Me.LblParaLanguage.Size = New System.Drawing.Size(63, 13)
        Me.LblParaLanguage.TabIndex = 2
        Me.LblParaLanguage.Text = "Language"
        Me.LblParaLanguage.Visible = False
        '
        'LblParaStopp2
        '
        Me.LblParaStopp2.AutoSize = True
        Me.LblParaStopp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaStopp2.Location = New System.Drawing.Point(8, 135)
        Me.LblParaStopp2.Name = "LblParaStopp2"
        Me.LblParaStopp2.Size = New System.Drawing.Size(20, 13)
        Me.LblParaStopp2.TabIndex = 1
        Me.LblParaStopp2.Text = "Or"
        '
        'LblParaStopp1
        '
        Me.LblParaStopp1.AutoSize = True
        Me.LblParaStopp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblParaStopp1.Location = New System.Drawing.Point(8, 89)
        Me.LblParaStopp1.Name = "LblParaStopp1"
        Me.LblParaStopp1.Size = New System.Drawing.Size(323, 39)
        Me.LblParaStopp1.TabIndex = 0
        Me.LblParaStopp1.Text = "The measuring process is automatically completed with decreasing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from the " & _
            "Probe temperature. Specify the difference of temperature " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tmax to stop" & _
            " measuring."
        '
        'GrpParaAdjust
        '
        Me.GrpParaAdjust.Controls.Add(Me.LblParaAdjust2Unit)
        Me.GrpParaAdjust.Controls.Add(Me.LblParaAdjust1Unit)
        Me.GrpParaAdjust.Controls.Add(Me.TxtParaAdjust2)
        Me.GrpParaAdjust.Controls.Add(Me.LblParaAdjust2)
        Me.GrpParaAdjust.Controls.Add(Me.TxtParaAdjust1)
        Me.GrpParaAdjust.Controls.Add(Me.LblParaAdjust1)
        Me.GrpParaAdjust.Location = New System.Drawing.Point(7, 37)
        Me.GrpParaAdjust.Name = "GrpParaAdjust"
        Me.GrpParaAdjust.Size = New System.Drawing.Size(335, 72)
        Me.GrpParaAdjust.TabIndex = 2
        Me.GrpParaAdjust.TabStop = False
        Me.GrpParaAdjust.Text = "Sensor correction Ch1"
        '
        'LblParaAdjust2Unit
        '
        Me.LblParaAdjust2Unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblParaAdjust2Unit.AutoSize = True
        Me.LblParaAdjust2Unit.Location = New System.Drawing.Point(311, 48)
        Me.LblParaAdjust2Unit.Name = "LblParaAdjust2Unit"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
