Partial Class frmMainUI
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainUI))
        Dim scaleRangeFill1 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim scaleRangeFill5 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim scaleRangeFill6 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim scaleRangeFill2 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim scaleRangeFill3 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim scaleRangeFill4 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim scaleRangeFill7 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim scaleRangeFill8 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Me.lblControlSetpoint = New System.Windows.Forms.Label
        Me.GaugeControlSetpoint = New NationalInstruments.UI.WindowsForms.Gauge
        Me.lblValvePosition = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblMeasurement = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.nimAirflow = New NationalInstruments.UI.WindowsForms.Meter
        Me.cmsMainGaugeColors = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CFMAlarmBandColor = New System.Windows.Forms.ToolStripMenuItem
        Me.CFMAlarmBandColorSelect = New System.Windows.Forms.ToolStripMenuItem
        Me.CFMAlarmBandColorDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.SetpointDeviationAlarmBandColor = New System.Windows.Forms.ToolStripMenuItem
        Me.SetpointDeviationBandColorSelect = New System.Windows.Forms.ToolStripMenuItem
        Me.SetpointDeviationBandColorDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.SetpointMarkerColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetpointMarkerBandColorSelect = New System.Windows.Forms.ToolStripMenuItem
        Me.SetpointMarkerBandColorDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.DefaultBandColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OverRangeColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeedleColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DigitalFlowColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DefaultToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Graph1 = New NationalInstruments.UI.WindowsForms.WaveformGraph
        Me.WaveformPlot1 = New NationalInstruments.UI.WaveformPlot
        Me.XAxis1 = New NationalInstruments.UI.XAxis
        Me.YAxis1 = New NationalInstruments.UI.YAxis
        Me.WaveformPlot2 = New NationalInstruments.UI.WaveformPlot
        Me.tmrUpdateData = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblCfmAlarmStatus = New System.Windows.Forms.Label
        Me.switchAlarm = New NationalInstruments.UI.WindowsForms.Switch
        Me.lblAlarmSelect = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblSetpointInput = New System.Windows.Forms.Label
        Me.lblSetpoint = New System.Windows.Forms.Label
        Me.lblError = New System.Windows.Forms.Label
        Me.lblCtrlOutput = New System.Windows.Forms.Label
        Me.lblMeasured = New System.Windows.Forms.Label
        Me.txtSetpointOffset = New System.Windows.Forms.TextBox
        Me.txtControlDeadband = New System.Windows.Forms.TextBox
        Me.txtPidP = New System.Windows.Forms.TextBox
        Me.txtPidI = New System.Windows.Forms.TextBox
        Me.txtUpperLimit = New System.Windows.Forms.TextBox
        Me.txtLowerLimit = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblDtuneActiveP = New System.Windows.Forms.Label
        Me.lblDtuneActiveI = New System.Windows.Forms.Label
        Me.lblDtuneActive = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtPidD = New System.Windows.Forms.TextBox
        Me.lblPriorityLevelRelinquished = New System.Windows.Forms.Label
        Me.btnDisplayDtune = New System.Windows.Forms.Button
        Me.CloseControlLogicPanel = New System.Windows.Forms.PictureBox
        Me.MoveControlLogicPanel = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelAlarmControl = New System.Windows.Forms.Panel
        Me.pnlFumehoodAlarms = New System.Windows.Forms.Panel
        Me.pnlSashModeAlarmsActive = New System.Windows.Forms.Panel
        Me.pbVelAlarmRed = New System.Windows.Forms.PictureBox
        Me.pbSashAlarmRed = New System.Windows.Forms.PictureBox
        Me.lblSashAlarmCondition = New System.Windows.Forms.Label
        Me.pbSashAlarmGreen = New System.Windows.Forms.PictureBox
        Me.lblFVAlarmCondition = New System.Windows.Forms.Label
        Me.pbSashAlarmBlack = New System.Windows.Forms.PictureBox
        Me.pbVelAlarmBlack = New System.Windows.Forms.PictureBox
        Me.pbVelAlarmGreen = New System.Windows.Forms.PictureBox
        Me.pbVolAlarmRed = New System.Windows.Forms.PictureBox
        Me.pbVolAlarmGreen = New System.Windows.Forms.PictureBox
        Me.pbVolAlarmBlack = New System.Windows.Forms.PictureBox
        Me.lblCfmAlarmCondition = New System.Windows.Forms.Label
        Me.pnlSetpointModeAlarms = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.pbCfmLEDred = New System.Windows.Forms.PictureBox
        Me.lblDevAlarmStatus = New System.Windows.Forms.Label
        Me.pbCfmLEDgreen = New System.Windows.Forms.PictureBox
        Me.pbDevLEDred = New System.Windows.Forms.PictureBox
        Me.pbDevLEDblack = New System.Windows.Forms.PictureBox
        Me.pbCfmLEDblack = New System.Windows.Forms.PictureBox
        Me.pbDevLEDgreen = New System.Windows.Forms.PictureBox
        Me.MoveAlarmCondition = New System.Windows.Forms.PictureBox
        Me.cmdConfigAlarms = New System.Windows.Forms.Button
        Me.pbAlarmRelayStateCo = New System.Windows.Forms.PictureBox
        Me.pbAlarmRelayStateOc = New System.Windows.Forms.PictureBox
        Me.CloseAlarmCondition = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelAirflowSedtpoint = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblSetpointSource = New System.Windows.Forms.Label
        Me.cmdAirflowSetpointSource = New System.Windows.Forms.Button
        Me.MoveAirflowSetpointGauge = New System.Windows.Forms.PictureBox
        Me.CloseAirflowSetpointGauge = New System.Windows.Forms.PictureBox
        Me.GaugeValvePosition = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PanelValvePosition = New System.Windows.Forms.Panel
        Me.MoveValvePositionGauge = New System.Windows.Forms.PictureBox
        Me.CloseValvePositionGauge = New System.Windows.Forms.PictureBox
        Me.PanelAirflowVolume = New System.Windows.Forms.Panel
        Me.lblHibernateModeActiveWarning = New System.Windows.Forms.Label
        Me.lblMandatory = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblDebugModeActive = New System.Windows.Forms.Label
        Me.chkUseCfmAvg = New System.Windows.Forms.CheckBox
        Me.lblCfmAvgNotActive = New System.Windows.Forms.Label
        Me.ClosenimAirflowGauge = New System.Windows.Forms.PictureBox
        Me.MovenimAirflowGauge = New System.Windows.Forms.PictureBox
        Me.lblDisplaySetpoint = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.rbStripChartVel = New System.Windows.Forms.RadioButton
        Me.rbStripChartVol = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rbStripChartRun = New System.Windows.Forms.RadioButton
        Me.rbStripChartStop = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkAutoYaxisScale = New System.Windows.Forms.CheckBox
        Me.lblYaxisScaleMax = New System.Windows.Forms.Label
        Me.lblYaxisScaleMin = New System.Windows.Forms.Label
        Me.lblStripChartSeconds = New System.Windows.Forms.Label
        Me.MoveStripChartPanel = New System.Windows.Forms.PictureBox
        Me.CloseStripChartPanel = New System.Windows.Forms.PictureBox
        Me.PanelAirflowOutput = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmdAirflowOutputConfig = New System.Windows.Forms.Button
        Me.CloseAirflowOutputGauge = New System.Windows.Forms.PictureBox
        Me.MoveAirflowOutputGauge = New System.Windows.Forms.PictureBox
        Me.lblAirflowOutputMode = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblAirflowOutput = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GaugeAirflowOutput = New NationalInstruments.UI.WindowsForms.Gauge
        Me.PanelControlOutput = New System.Windows.Forms.Panel
        Me.MoveControlOutputGauge = New System.Windows.Forms.PictureBox
        Me.CloseControlOutputGauge = New System.Windows.Forms.PictureBox
        Me.cmdControlOutputOverride = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblControlOutput = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GaugeControlOutput = New NationalInstruments.UI.WindowsForms.Gauge
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip
        Me.tsbComStatus = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tscbCommPortSelect = New System.Windows.Forms.ToolStripComboBox
        Me.tsbConnect = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tslAvcAddress = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AirflowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VolumeControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnalogInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnalogOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CFMCalibrationAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControllerIdentificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetDashboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControllerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeepOnPollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommunicatonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GaugesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetGaugePositionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupressMessagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AirflowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AurflowUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BACnetCommunicationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddressSwitchSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RunInDemoModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CalibrationAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VelocityMeasurementAdjToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActuatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayValueFiltersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DigitalInputConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecalGauges = New System.Windows.Forms.PictureBox
        Me.ClosedGaugeSelection = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tmrUpdateStripChart = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.pnlFvSashPos = New System.Windows.Forms.Panel
        Me.lblMeasuredSashPos = New System.Windows.Forms.Label
        Me.lblMeasuredFv = New System.Windows.Forms.Label
        Me.PanelAnalogOut1 = New System.Windows.Forms.Panel
        Me.txtAnalogOut1Source = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmdAnalogOutput1Config = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lblAnalogOutput1Mode = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblAnalogOut1Value = New System.Windows.Forms.Label
        Me.GaugeAnalogOut1 = New NationalInstruments.UI.WindowsForms.Gauge
        Me.cmsAnalogOut1Gauge = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ConfigureSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdjustOutputFiltersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelAnalogOut2 = New System.Windows.Forms.Panel
        Me.txtAnalogOut2Source = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmdAnalogOutput2Config = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.lblAnalogOutput2Mode = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblAnalogOut2Value = New System.Windows.Forms.Label
        Me.GaugeAnalogOut2 = New NationalInstruments.UI.WindowsForms.Gauge
        Me.cmsAnalogOut2Gauge = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ConfigureSourceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureOutputToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AdjustOutputFiltersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelAirVelocity = New System.Windows.Forms.Panel
        Me.txtFilterPercent = New System.Windows.Forms.TextBox
        Me.lblActVel = New System.Windows.Forms.Label
        Me.lblVelError = New System.Windows.Forms.Label
        Me.lblVelAvgActive = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblAvgVel = New System.Windows.Forms.Label
        Me.lblDisplayFVSetpoint = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.GaugeAirVelocity = New NationalInstruments.UI.WindowsForms.Meter
        Me.cmsVelocityGauge = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ConfigureFumehoodTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalibrateSashInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureDigitalInputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureControlSetpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigurePurgeModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureAlarmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FaceVelocityAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblDemoMode = New System.Windows.Forms.Label
        CType(Me.GaugeControlSetpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nimAirflow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsMainGaugeColors.SuspendLayout()
        CType(Me.Graph1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.switchAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CloseControlLogicPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveControlLogicPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAlarmControl.SuspendLayout()
        Me.pnlFumehoodAlarms.SuspendLayout()
        Me.pnlSashModeAlarmsActive.SuspendLayout()
        CType(Me.pbVelAlarmRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSashAlarmRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSashAlarmGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSashAlarmBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbVelAlarmBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbVelAlarmGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbVolAlarmRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbVolAlarmGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbVolAlarmBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSetpointModeAlarms.SuspendLayout()
        CType(Me.pbCfmLEDred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCfmLEDgreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDevLEDred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDevLEDblack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCfmLEDblack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDevLEDgreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveAlarmCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAlarmRelayStateCo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAlarmRelayStateOc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseAlarmCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.PanelAirflowSedtpoint.SuspendLayout()
        CType(Me.MoveAirflowSetpointGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseAirflowSetpointGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GaugeValvePosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelValvePosition.SuspendLayout()
        CType(Me.MoveValvePositionGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseValvePositionGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAirflowVolume.SuspendLayout()
        CType(Me.ClosenimAirflowGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovenimAirflowGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.MoveStripChartPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseStripChartPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAirflowOutput.SuspendLayout()
        CType(Me.CloseAirflowOutputGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveAirflowOutputGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GaugeAirflowOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControlOutput.SuspendLayout()
        CType(Me.MoveControlOutputGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseControlOutputGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GaugeControlOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.RecalGauges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFvSashPos.SuspendLayout()
        Me.PanelAnalogOut1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GaugeAnalogOut1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsAnalogOut1Gauge.SuspendLayout()
        Me.PanelAnalogOut2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GaugeAnalogOut2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsAnalogOut2Gauge.SuspendLayout()
        Me.PanelAirVelocity.SuspendLayout()
        CType(Me.GaugeAirVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsVelocityGauge.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblControlSetpoint
        '
        Me.lblControlSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControlSetpoint.Location = New System.Drawing.Point(44, 144)
        Me.lblControlSetpoint.Name = "lblControlSetpoint"
        Me.lblControlSetpoint.Size = New System.Drawing.Size(92, 20)
        Me.lblControlSetpoint.TabIndex = 18
        Me.lblControlSetpoint.Text = "370"
        Me.lblControlSetpoint.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GaugeControlSetpoint
        '
        Me.GaugeControlSetpoint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GaugeControlSetpoint.DialColor = System.Drawing.Color.White
        Me.GaugeControlSetpoint.Location = New System.Drawing.Point(4, 4)
        Me.GaugeControlSetpoint.Name = "GaugeControlSetpoint"
        Me.GaugeControlSetpoint.Range = New NationalInstruments.UI.Range(0, 1000)
        Me.GaugeControlSetpoint.ScaleArc = New NationalInstruments.UI.Arc(200.0!, -220.0!)
        Me.GaugeControlSetpoint.Size = New System.Drawing.Size(164, 164)
        Me.GaugeControlSetpoint.TabIndex = 16
        '
        'lblValvePosition
        '
        Me.lblValvePosition.BackColor = System.Drawing.SystemColors.Control
        Me.lblValvePosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValvePosition.Location = New System.Drawing.Point(44, 144)
        Me.lblValvePosition.Name = "lblValvePosition"
        Me.lblValvePosition.Size = New System.Drawing.Size(92, 20)
        Me.lblValvePosition.TabIndex = 27
        Me.lblValvePosition.Text = "100"
        Me.lblValvePosition.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(288, 316)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(169, 20)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "AIRFLOW VOLUME"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMeasurement
        '
        Me.lblMeasurement.BackColor = System.Drawing.Color.DimGray
        Me.lblMeasurement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMeasurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeasurement.ForeColor = System.Drawing.Color.Lime
        Me.lblMeasurement.Location = New System.Drawing.Point(312, 240)
        Me.lblMeasurement.Name = "lblMeasurement"
        Me.lblMeasurement.Size = New System.Drawing.Size(104, 24)
        Me.lblMeasurement.TabIndex = 58
        Me.lblMeasurement.Text = "123456"
        Me.lblMeasurement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMeasurement.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.DimGray
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.Location = New System.Drawing.Point(328, 284)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 24)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "CFM"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'nimAirflow
        '
        Me.nimAirflow.CaptionVisible = False
        Me.nimAirflow.ContextMenuStrip = Me.cmsMainGaugeColors
        Me.nimAirflow.DialColor = System.Drawing.Color.Black
        Me.nimAirflow.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 17.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nimAirflow.Location = New System.Drawing.Point(8, 4)
        Me.nimAirflow.MajorDivisions.LineWidth = 2.0!
        Me.nimAirflow.MajorDivisions.TickLength = 15.0!
        Me.nimAirflow.MinorDivisions.TickLength = 10.0!
        Me.nimAirflow.Name = "nimAirflow"
        Me.nimAirflow.PointerColor = System.Drawing.Color.Lime
        Me.nimAirflow.Range = New NationalInstruments.UI.Range(0, 850)
        scaleRangeFill1.Range = New NationalInstruments.UI.Range(325, 425)
        scaleRangeFill1.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Purple)
        scaleRangeFill1.Width = 10.0!
        scaleRangeFill5.Range = New NationalInstruments.UI.Range(0, 250)
        scaleRangeFill5.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Red)
        scaleRangeFill5.Width = 5.0!
        scaleRangeFill6.Range = New NationalInstruments.UI.Range(500, 850)
        scaleRangeFill6.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Red)
        scaleRangeFill6.Width = 5.0!
        scaleRangeFill2.Range = New NationalInstruments.UI.Range(365, 385)
        scaleRangeFill2.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.VerticalGradient, System.Drawing.Color.Aqua)
        scaleRangeFill2.Width = 15.0!
        Me.nimAirflow.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {scaleRangeFill1, scaleRangeFill5, scaleRangeFill6, scaleRangeFill2})
        Me.nimAirflow.ScaleLogBase = 5
        Me.nimAirflow.Size = New System.Drawing.Size(708, 308)
        Me.nimAirflow.SpindleColor = System.Drawing.Color.DimGray
        Me.nimAirflow.TabIndex = 57
        Me.nimAirflow.TabStop = False
        '
        'cmsMainGaugeColors
        '
        Me.cmsMainGaugeColors.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CFMAlarmBandColor, Me.SetpointDeviationAlarmBandColor, Me.SetpointMarkerColorToolStripMenuItem, Me.DefaultBandColorsToolStripMenuItem, Me.OverRangeColorToolStripMenuItem})
        Me.cmsMainGaugeColors.Name = "cmsMainGaugeColors"
        Me.cmsMainGaugeColors.Size = New System.Drawing.Size(229, 114)
        '
        'CFMAlarmBandColor
        '
        Me.CFMAlarmBandColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CFMAlarmBandColorSelect, Me.CFMAlarmBandColorDefault})
        Me.CFMAlarmBandColor.Name = "CFMAlarmBandColor"
        Me.CFMAlarmBandColor.Size = New System.Drawing.Size(228, 22)
        Me.CFMAlarmBandColor.Text = "Alarm Band Color"
        '
        'CFMAlarmBandColorSelect
        '
        Me.CFMAlarmBandColorSelect.Name = "CFMAlarmBandColorSelect"
        Me.CFMAlarmBandColorSelect.Size = New System.Drawing.Size(120, 22)
        Me.CFMAlarmBandColorSelect.Text = "Select"
        '
        'CFMAlarmBandColorDefault
        '
        Me.CFMAlarmBandColorDefault.Name = "CFMAlarmBandColorDefault"
        Me.CFMAlarmBandColorDefault.Size = New System.Drawing.Size(120, 22)
        Me.CFMAlarmBandColorDefault.Text = "Default"
        '
        'SetpointDeviationAlarmBandColor
        '
        Me.SetpointDeviationAlarmBandColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetpointDeviationBandColorSelect, Me.SetpointDeviationBandColorDefault})
        Me.SetpointDeviationAlarmBandColor.Name = "SetpointDeviationAlarmBandColor"
        Me.SetpointDeviationAlarmBandColor.Size = New System.Drawing.Size(228, 22)
        Me.SetpointDeviationAlarmBandColor.Text = "Setpoint Deviation Band Color"
        '
        'SetpointDeviationBandColorSelect
        '
        Me.SetpointDeviationBandColorSelect.Name = "SetpointDeviationBandColorSelect"
        Me.SetpointDeviationBandColorSelect.Size = New System.Drawing.Size(120, 22)
        Me.SetpointDeviationBandColorSelect.Text = "Select"
        '
        'SetpointDeviationBandColorDefault
        '
        Me.SetpointDeviationBandColorDefault.Name = "SetpointDeviationBandColorDefault"
        Me.SetpointDeviationBandColorDefault.Size = New System.Drawing.Size(120, 22)
        Me.SetpointDeviationBandColorDefault.Text = "Default"
        '
        'SetpointMarkerColorToolStripMenuItem
        '
        Me.SetpointMarkerColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetpointMarkerBandColorSelect, Me.SetpointMarkerBandColorDefault})
        Me.SetpointMarkerColorToolStripMenuItem.Name = "SetpointMarkerColorToolStripMenuItem"
        Me.SetpointMarkerColorToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.SetpointMarkerColorToolStripMenuItem.Text = "Setpoint Marker Band Color"
        '
        'SetpointMarkerBandColorSelect
        '
        Me.SetpointMarkerBandColorSelect.Name = "SetpointMarkerBandColorSelect"
        Me.SetpointMarkerBandColorSelect.Size = New System.Drawing.Size(120, 22)
        Me.SetpointMarkerBandColorSelect.Text = "Select"
        '
        'SetpointMarkerBandColorDefault
        '
        Me.SetpointMarkerBandColorDefault.Name = "SetpointMarkerBandColorDefault"
        Me.SetpointMarkerBandColorDefault.Size = New System.Drawing.Size(120, 22)
        Me.SetpointMarkerBandColorDefault.Text = "Default"
        '
        'DefaultBandColorsToolStripMenuItem
        '
        Me.DefaultBandColorsToolStripMenuItem.Name = "DefaultBandColorsToolStripMenuItem"
        Me.DefaultBandColorsToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.DefaultBandColorsToolStripMenuItem.Text = "Reset To Default Colors"
        '
        'OverRangeColorToolStripMenuItem
        '
        Me.OverRangeColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeedleColorToolStripMenuItem, Me.DigitalFlowColorToolStripMenuItem})
        Me.OverRangeColorToolStripMenuItem.Name = "OverRangeColorToolStripMenuItem"
        Me.OverRangeColorToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.OverRangeColorToolStripMenuItem.Text = "OverRange Color"
        '
        'NeedleColorToolStripMenuItem
        '
        Me.NeedleColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem, Me.DefaultToolStripMenuItem})
        Me.NeedleColorToolStripMenuItem.Name = "NeedleColorToolStripMenuItem"
        Me.NeedleColorToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.NeedleColorToolStripMenuItem.Text = "Gauge Needle Color"
        '
        'SelectToolStripMenuItem
        '
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        Me.SelectToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.SelectToolStripMenuItem.Text = "Select"
        '
        'DefaultToolStripMenuItem
        '
        Me.DefaultToolStripMenuItem.Name = "DefaultToolStripMenuItem"
        Me.DefaultToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.DefaultToolStripMenuItem.Text = "Default"
        '
        'DigitalFlowColorToolStripMenuItem
        '
        Me.DigitalFlowColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem1, Me.DefaultToolStripMenuItem1})
        Me.DigitalFlowColorToolStripMenuItem.Name = "DigitalFlowColorToolStripMenuItem"
        Me.DigitalFlowColorToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DigitalFlowColorToolStripMenuItem.Text = "Digital Indicator Color"
        '
        'SelectToolStripMenuItem1
        '
        Me.SelectToolStripMenuItem1.Name = "SelectToolStripMenuItem1"
        Me.SelectToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.SelectToolStripMenuItem1.Text = "Select"
        '
        'DefaultToolStripMenuItem1
        '
        Me.DefaultToolStripMenuItem1.Name = "DefaultToolStripMenuItem1"
        Me.DefaultToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.DefaultToolStripMenuItem1.Text = "Default"
        '
        'Graph1
        '
        Me.Graph1.InteractionMode = CType((NationalInstruments.UI.GraphInteractionModes.ZoomX Or NationalInstruments.UI.GraphInteractionModes.ZoomY), NationalInstruments.UI.GraphInteractionModes)
        Me.Graph1.Location = New System.Drawing.Point(12, 4)
        Me.Graph1.Name = "Graph1"
        Me.Graph1.Plots.AddRange(New NationalInstruments.UI.WaveformPlot() {Me.WaveformPlot1, Me.WaveformPlot2})
        Me.Graph1.Size = New System.Drawing.Size(712, 160)
        Me.Graph1.TabIndex = 62
        Me.Graph1.UseColorGenerator = True
        Me.Graph1.XAxes.AddRange(New NationalInstruments.UI.XAxis() {Me.XAxis1})
        Me.Graph1.YAxes.AddRange(New NationalInstruments.UI.YAxis() {Me.YAxis1})
        '
        'WaveformPlot1
        '
        Me.WaveformPlot1.HistoryCapacity = 310
        Me.WaveformPlot1.LineColor = System.Drawing.Color.Aqua
        Me.WaveformPlot1.LineColorPrecedence = CType(1, NationalInstruments.UI.ColorPrecedence)
        Me.WaveformPlot1.Tag = "Setpoint"
        Me.WaveformPlot1.XAxis = Me.XAxis1
        Me.WaveformPlot1.YAxis = Me.YAxis1
        '
        'XAxis1
        '
        Me.XAxis1.Caption = "Seconds"
        Me.XAxis1.EditRangeNumericFormatMode = NationalInstruments.UI.NumericFormatMode.CreateGenericMode("F0")
        Me.XAxis1.MajorDivisions.LabelFormat = New NationalInstruments.UI.FormatString(NationalInstruments.UI.FormatStringMode.Numeric, "F0")
        Me.XAxis1.Mode = CType(4, NationalInstruments.UI.AxisMode)
        Me.XAxis1.Range = New NationalInstruments.UI.Range(0.0R, 60.0R)
        '
        'YAxis1
        '
        Me.YAxis1.Caption = "- - - - "
        Me.YAxis1.InteractionMode = CType(0, NationalInstruments.UI.ScaleInteractionMode)
        Me.YAxis1.Mode = CType(4, NationalInstruments.UI.AxisMode)
        Me.YAxis1.Range = New NationalInstruments.UI.Range(0.0R, 2000.0R)
        '
        'WaveformPlot2
        '
        Me.WaveformPlot2.HistoryCapacity = 310
        Me.WaveformPlot2.LineColor = System.Drawing.Color.Lime
        Me.WaveformPlot2.LineColorPrecedence = CType(1, NationalInstruments.UI.ColorPrecedence)
        Me.WaveformPlot2.Tag = "CFM"
        Me.WaveformPlot2.XAxis = Me.XAxis1
        Me.WaveformPlot2.YAxis = Me.YAxis1
        '
        'tmrUpdateData
        '
        Me.tmrUpdateData.Enabled = True
        Me.tmrUpdateData.Interval = 500
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(4, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 17)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "ALARMS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCfmAlarmStatus
        '
        Me.lblCfmAlarmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfmAlarmStatus.ForeColor = System.Drawing.Color.Black
        Me.lblCfmAlarmStatus.Location = New System.Drawing.Point(2, 53)
        Me.lblCfmAlarmStatus.Name = "lblCfmAlarmStatus"
        Me.lblCfmAlarmStatus.Size = New System.Drawing.Size(52, 16)
        Me.lblCfmAlarmStatus.TabIndex = 66
        Me.lblCfmAlarmStatus.Text = "Norm"
        Me.lblCfmAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'switchAlarm
        '
        Me.switchAlarm.InteractionMode = CType(2, NationalInstruments.UI.BooleanInteractionMode)
        Me.switchAlarm.Location = New System.Drawing.Point(8, 0)
        Me.switchAlarm.Name = "switchAlarm"
        Me.switchAlarm.Size = New System.Drawing.Size(32, 58)
        Me.switchAlarm.SwitchStyle = NationalInstruments.UI.SwitchStyle.VerticalSlide
        Me.switchAlarm.TabIndex = 68
        '
        'lblAlarmSelect
        '
        Me.lblAlarmSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarmSelect.ForeColor = System.Drawing.Color.Blue
        Me.lblAlarmSelect.Location = New System.Drawing.Point(156, 120)
        Me.lblAlarmSelect.Name = "lblAlarmSelect"
        Me.lblAlarmSelect.Size = New System.Drawing.Size(64, 16)
        Me.lblAlarmSelect.TabIndex = 69
        Me.lblAlarmSelect.Text = "Disabled"
        Me.lblAlarmSelect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 17)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "CFM"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSetpointInput
        '
        Me.lblSetpointInput.BackColor = System.Drawing.Color.LightGray
        Me.lblSetpointInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointInput.Location = New System.Drawing.Point(11, 73)
        Me.lblSetpointInput.Name = "lblSetpointInput"
        Me.lblSetpointInput.Size = New System.Drawing.Size(66, 23)
        Me.lblSetpointInput.TabIndex = 0
        Me.lblSetpointInput.Text = "000000"
        Me.lblSetpointInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSetpoint
        '
        Me.lblSetpoint.BackColor = System.Drawing.Color.LightGray
        Me.lblSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpoint.Location = New System.Drawing.Point(157, 73)
        Me.lblSetpoint.Name = "lblSetpoint"
        Me.lblSetpoint.Size = New System.Drawing.Size(66, 23)
        Me.lblSetpoint.TabIndex = 0
        Me.lblSetpoint.Text = "000000"
        Me.lblSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblError
        '
        Me.lblError.BackColor = System.Drawing.Color.LightGray
        Me.lblError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblError.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.Location = New System.Drawing.Point(303, 73)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(66, 23)
        Me.lblError.TabIndex = 0
        Me.lblError.Text = "000000"
        Me.lblError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCtrlOutput
        '
        Me.lblCtrlOutput.BackColor = System.Drawing.Color.LightGray
        Me.lblCtrlOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCtrlOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCtrlOutput.Location = New System.Drawing.Point(652, 73)
        Me.lblCtrlOutput.Name = "lblCtrlOutput"
        Me.lblCtrlOutput.Size = New System.Drawing.Size(66, 23)
        Me.lblCtrlOutput.TabIndex = 0
        Me.lblCtrlOutput.Text = "000000"
        Me.lblCtrlOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMeasured
        '
        Me.lblMeasured.BackColor = System.Drawing.Color.LightGray
        Me.lblMeasured.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMeasured.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeasured.Location = New System.Drawing.Point(157, 124)
        Me.lblMeasured.Name = "lblMeasured"
        Me.lblMeasured.Size = New System.Drawing.Size(66, 23)
        Me.lblMeasured.TabIndex = 0
        Me.lblMeasured.Text = "000000"
        Me.lblMeasured.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSetpointOffset
        '
        Me.txtSetpointOffset.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSetpointOffset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtSetpointOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetpointOffset.Location = New System.Drawing.Point(11, 124)
        Me.txtSetpointOffset.Name = "txtSetpointOffset"
        Me.txtSetpointOffset.ReadOnly = True
        Me.txtSetpointOffset.Size = New System.Drawing.Size(68, 23)
        Me.txtSetpointOffset.TabIndex = 1
        Me.txtSetpointOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtControlDeadband
        '
        Me.txtControlDeadband.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtControlDeadband.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtControlDeadband.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtControlDeadband.Location = New System.Drawing.Point(155, 22)
        Me.txtControlDeadband.Name = "txtControlDeadband"
        Me.txtControlDeadband.ReadOnly = True
        Me.txtControlDeadband.Size = New System.Drawing.Size(68, 23)
        Me.txtControlDeadband.TabIndex = 2
        Me.txtControlDeadband.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPidP
        '
        Me.txtPidP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPidP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtPidP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPidP.Location = New System.Drawing.Point(398, 21)
        Me.txtPidP.Name = "txtPidP"
        Me.txtPidP.ReadOnly = True
        Me.txtPidP.Size = New System.Drawing.Size(68, 23)
        Me.txtPidP.TabIndex = 3
        Me.txtPidP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPidI
        '
        Me.txtPidI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPidI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtPidI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPidI.Location = New System.Drawing.Point(398, 72)
        Me.txtPidI.Name = "txtPidI"
        Me.txtPidI.ReadOnly = True
        Me.txtPidI.Size = New System.Drawing.Size(68, 23)
        Me.txtPidI.TabIndex = 4
        Me.txtPidI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUpperLimit
        '
        Me.txtUpperLimit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUpperLimit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtUpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpperLimit.Location = New System.Drawing.Point(547, 52)
        Me.txtUpperLimit.Name = "txtUpperLimit"
        Me.txtUpperLimit.ReadOnly = True
        Me.txtUpperLimit.Size = New System.Drawing.Size(68, 23)
        Me.txtUpperLimit.TabIndex = 5
        Me.txtUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLowerLimit
        '
        Me.txtLowerLimit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtLowerLimit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtLowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowerLimit.Location = New System.Drawing.Point(547, 81)
        Me.txtLowerLimit.Name = "txtLowerLimit"
        Me.txtLowerLimit.ReadOnly = True
        Me.txtLowerLimit.Size = New System.Drawing.Size(68, 23)
        Me.txtLowerLimit.TabIndex = 6
        Me.txtLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblDtuneActiveP)
        Me.Panel1.Controls.Add(Me.lblDtuneActiveI)
        Me.Panel1.Controls.Add(Me.lblDtuneActive)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtPidD)
        Me.Panel1.Controls.Add(Me.txtLowerLimit)
        Me.Panel1.Controls.Add(Me.lblPriorityLevelRelinquished)
        Me.Panel1.Controls.Add(Me.lblSetpointInput)
        Me.Panel1.Controls.Add(Me.txtUpperLimit)
        Me.Panel1.Controls.Add(Me.btnDisplayDtune)
        Me.Panel1.Controls.Add(Me.CloseControlLogicPanel)
        Me.Panel1.Controls.Add(Me.MoveControlLogicPanel)
        Me.Panel1.Controls.Add(Me.lblSetpoint)
        Me.Panel1.Controls.Add(Me.txtPidI)
        Me.Panel1.Controls.Add(Me.lblError)
        Me.Panel1.Controls.Add(Me.txtPidP)
        Me.Panel1.Controls.Add(Me.txtControlDeadband)
        Me.Panel1.Controls.Add(Me.lblCtrlOutput)
        Me.Panel1.Controls.Add(Me.txtSetpointOffset)
        Me.Panel1.Controls.Add(Me.lblMeasured)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 516)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(732, 164)
        Me.Panel1.TabIndex = 87
        '
        'lblDtuneActiveP
        '
        Me.lblDtuneActiveP.AutoSize = True
        Me.lblDtuneActiveP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDtuneActiveP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneActiveP.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDtuneActiveP.Location = New System.Drawing.Point(404, 44)
        Me.lblDtuneActiveP.Name = "lblDtuneActiveP"
        Me.lblDtuneActiveP.Size = New System.Drawing.Size(55, 13)
        Me.lblDtuneActiveP.TabIndex = 119
        Me.lblDtuneActiveP.Text = "Dynamic"
        Me.lblDtuneActiveP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblDtuneActiveP, "Dynamic Tuning Active")
        Me.lblDtuneActiveP.Visible = False
        '
        'lblDtuneActiveI
        '
        Me.lblDtuneActiveI.AutoSize = True
        Me.lblDtuneActiveI.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDtuneActiveI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneActiveI.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDtuneActiveI.Location = New System.Drawing.Point(404, 96)
        Me.lblDtuneActiveI.Name = "lblDtuneActiveI"
        Me.lblDtuneActiveI.Size = New System.Drawing.Size(55, 13)
        Me.lblDtuneActiveI.TabIndex = 119
        Me.lblDtuneActiveI.Text = "Dynamic"
        Me.lblDtuneActiveI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblDtuneActiveI, "Dynamic Tuning Active")
        Me.lblDtuneActiveI.Visible = False
        '
        'lblDtuneActive
        '
        Me.lblDtuneActive.AutoSize = True
        Me.lblDtuneActive.BackColor = System.Drawing.Color.Transparent
        Me.lblDtuneActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneActive.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDtuneActive.Location = New System.Drawing.Point(372, 116)
        Me.lblDtuneActive.Name = "lblDtuneActive"
        Me.lblDtuneActive.Size = New System.Drawing.Size(139, 13)
        Me.lblDtuneActive.TabIndex = 118
        Me.lblDtuneActive.Text = "Dynamic Tune Running"
        Me.lblDtuneActive.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDtuneActive.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(284, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(127, 13)
        Me.Label10.TabIndex = 117
        Me.Label10.Text = "CONTROL DIAGRAM"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPidD
        '
        Me.txtPidD.BackColor = System.Drawing.Color.Silver
        Me.txtPidD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPidD.Location = New System.Drawing.Point(300, 120)
        Me.txtPidD.Name = "txtPidD"
        Me.txtPidD.ReadOnly = True
        Me.txtPidD.Size = New System.Drawing.Size(68, 23)
        Me.txtPidD.TabIndex = 0
        Me.txtPidD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPidD.Visible = False
        '
        'lblPriorityLevelRelinquished
        '
        Me.lblPriorityLevelRelinquished.AutoSize = True
        Me.lblPriorityLevelRelinquished.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriorityLevelRelinquished.ForeColor = System.Drawing.Color.Red
        Me.lblPriorityLevelRelinquished.Location = New System.Drawing.Point(640, 108)
        Me.lblPriorityLevelRelinquished.Name = "lblPriorityLevelRelinquished"
        Me.lblPriorityLevelRelinquished.Size = New System.Drawing.Size(84, 39)
        Me.lblPriorityLevelRelinquished.TabIndex = 111
        Me.lblPriorityLevelRelinquished.Text = "BACnet AO-1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "priority level" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relinquished."
        Me.lblPriorityLevelRelinquished.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblPriorityLevelRelinquished, "Double Click to access settings.")
        '
        'btnDisplayDtune
        '
        Me.btnDisplayDtune.Location = New System.Drawing.Point(412, 132)
        Me.btnDisplayDtune.Name = "btnDisplayDtune"
        Me.btnDisplayDtune.Size = New System.Drawing.Size(140, 20)
        Me.btnDisplayDtune.TabIndex = 109
        Me.btnDisplayDtune.Text = "Display Dynamic Tune"
        Me.btnDisplayDtune.UseVisualStyleBackColor = True
        Me.btnDisplayDtune.Visible = False
        '
        'CloseControlLogicPanel
        '
        Me.CloseControlLogicPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseControlLogicPanel.Image = My.Resources.Resources.Close
        Me.CloseControlLogicPanel.Location = New System.Drawing.Point(720, -1)
        Me.CloseControlLogicPanel.Name = "CloseControlLogicPanel"
        Me.CloseControlLogicPanel.Size = New System.Drawing.Size(10, 10)
        Me.CloseControlLogicPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseControlLogicPanel.TabIndex = 115
        Me.CloseControlLogicPanel.TabStop = False
        Me.CloseControlLogicPanel.Visible = False
        '
        'MoveControlLogicPanel
        '
        Me.MoveControlLogicPanel.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MoveControlLogicPanel.Image = My.Resources.Resources.Move
        Me.MoveControlLogicPanel.Location = New System.Drawing.Point(0, 152)
        Me.MoveControlLogicPanel.Name = "MoveControlLogicPanel"
        Me.MoveControlLogicPanel.Size = New System.Drawing.Size(10, 10)
        Me.MoveControlLogicPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveControlLogicPanel.TabIndex = 116
        Me.MoveControlLogicPanel.TabStop = False
        Me.MoveControlLogicPanel.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.CONTROL_LOGIC_2
        Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(720, 156)
        Me.PictureBox1.TabIndex = 73
        Me.PictureBox1.TabStop = False
        '
        'PanelAlarmControl
        '
        Me.PanelAlarmControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAlarmControl.Controls.Add(Me.pnlFumehoodAlarms)
        Me.PanelAlarmControl.Controls.Add(Me.pnlSetpointModeAlarms)
        Me.PanelAlarmControl.Controls.Add(Me.MoveAlarmCondition)
        Me.PanelAlarmControl.Controls.Add(Me.cmdConfigAlarms)
        Me.PanelAlarmControl.Controls.Add(Me.pbAlarmRelayStateCo)
        Me.PanelAlarmControl.Controls.Add(Me.lblAlarmSelect)
        Me.PanelAlarmControl.Controls.Add(Me.Label4)
        Me.PanelAlarmControl.Controls.Add(Me.pbAlarmRelayStateOc)
        Me.PanelAlarmControl.Controls.Add(Me.CloseAlarmCondition)
        Me.PanelAlarmControl.Location = New System.Drawing.Point(736, 440)
        Me.PanelAlarmControl.Name = "PanelAlarmControl"
        Me.PanelAlarmControl.Size = New System.Drawing.Size(348, 72)
        Me.PanelAlarmControl.TabIndex = 88
        '
        'pnlFumehoodAlarms
        '
        Me.pnlFumehoodAlarms.Controls.Add(Me.pnlSashModeAlarmsActive)
        Me.pnlFumehoodAlarms.Controls.Add(Me.pbVolAlarmRed)
        Me.pnlFumehoodAlarms.Controls.Add(Me.pbVolAlarmGreen)
        Me.pnlFumehoodAlarms.Controls.Add(Me.pbVolAlarmBlack)
        Me.pnlFumehoodAlarms.Controls.Add(Me.lblCfmAlarmCondition)
        Me.pnlFumehoodAlarms.Location = New System.Drawing.Point(204, 1)
        Me.pnlFumehoodAlarms.Name = "pnlFumehoodAlarms"
        Me.pnlFumehoodAlarms.Size = New System.Drawing.Size(128, 68)
        Me.pnlFumehoodAlarms.TabIndex = 114
        '
        'pnlSashModeAlarmsActive
        '
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbVelAlarmRed)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbSashAlarmRed)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.lblSashAlarmCondition)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbSashAlarmGreen)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.lblFVAlarmCondition)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbSashAlarmBlack)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbVelAlarmBlack)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbVelAlarmGreen)
        Me.pnlSashModeAlarmsActive.Location = New System.Drawing.Point(12, 24)
        Me.pnlSashModeAlarmsActive.Name = "pnlSashModeAlarmsActive"
        Me.pnlSashModeAlarmsActive.Size = New System.Drawing.Size(116, 40)
        Me.pnlSashModeAlarmsActive.TabIndex = 137
        Me.pnlSashModeAlarmsActive.Visible = False
        '
        'pbVelAlarmRed
        '
        Me.pbVelAlarmRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVelAlarmRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVelAlarmRed.Image = My.Resources.Resources.LEDred
        Me.pbVelAlarmRed.Location = New System.Drawing.Point(4, 0)
        Me.pbVelAlarmRed.Name = "pbVelAlarmRed"
        Me.pbVelAlarmRed.Size = New System.Drawing.Size(20, 20)
        Me.pbVelAlarmRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVelAlarmRed.TabIndex = 132
        Me.pbVelAlarmRed.TabStop = False
        '
        'pbSashAlarmRed
        '
        Me.pbSashAlarmRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSashAlarmRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbSashAlarmRed.Image = My.Resources.Resources.LEDred
        Me.pbSashAlarmRed.Location = New System.Drawing.Point(4, 20)
        Me.pbSashAlarmRed.Name = "pbSashAlarmRed"
        Me.pbSashAlarmRed.Size = New System.Drawing.Size(20, 20)
        Me.pbSashAlarmRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSashAlarmRed.TabIndex = 135
        Me.pbSashAlarmRed.TabStop = False
        '
        'lblSashAlarmCondition
        '
        Me.lblSashAlarmCondition.AutoSize = True
        Me.lblSashAlarmCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashAlarmCondition.ForeColor = System.Drawing.Color.Black
        Me.lblSashAlarmCondition.Location = New System.Drawing.Point(28, 24)
        Me.lblSashAlarmCondition.Name = "lblSashAlarmCondition"
        Me.lblSashAlarmCondition.Size = New System.Drawing.Size(82, 13)
        Me.lblSashAlarmCondition.TabIndex = 127
        Me.lblSashAlarmCondition.Text = "Sash % Open"
        '
        'pbSashAlarmGreen
        '
        Me.pbSashAlarmGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSashAlarmGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbSashAlarmGreen.Image = My.Resources.Resources.LEDgreen
        Me.pbSashAlarmGreen.Location = New System.Drawing.Point(4, 20)
        Me.pbSashAlarmGreen.Name = "pbSashAlarmGreen"
        Me.pbSashAlarmGreen.Size = New System.Drawing.Size(20, 20)
        Me.pbSashAlarmGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSashAlarmGreen.TabIndex = 136
        Me.pbSashAlarmGreen.TabStop = False
        '
        'lblFVAlarmCondition
        '
        Me.lblFVAlarmCondition.AutoSize = True
        Me.lblFVAlarmCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFVAlarmCondition.ForeColor = System.Drawing.Color.Black
        Me.lblFVAlarmCondition.Location = New System.Drawing.Point(28, 4)
        Me.lblFVAlarmCondition.Name = "lblFVAlarmCondition"
        Me.lblFVAlarmCondition.Size = New System.Drawing.Size(84, 13)
        Me.lblFVAlarmCondition.TabIndex = 126
        Me.lblFVAlarmCondition.Text = "Face Velocity"
        '
        'pbSashAlarmBlack
        '
        Me.pbSashAlarmBlack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSashAlarmBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbSashAlarmBlack.Image = My.Resources.Resources.LEDblack
        Me.pbSashAlarmBlack.Location = New System.Drawing.Point(4, 20)
        Me.pbSashAlarmBlack.Name = "pbSashAlarmBlack"
        Me.pbSashAlarmBlack.Size = New System.Drawing.Size(20, 20)
        Me.pbSashAlarmBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSashAlarmBlack.TabIndex = 134
        Me.pbSashAlarmBlack.TabStop = False
        '
        'pbVelAlarmBlack
        '
        Me.pbVelAlarmBlack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVelAlarmBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVelAlarmBlack.Image = My.Resources.Resources.LEDblack
        Me.pbVelAlarmBlack.Location = New System.Drawing.Point(4, 0)
        Me.pbVelAlarmBlack.Name = "pbVelAlarmBlack"
        Me.pbVelAlarmBlack.Size = New System.Drawing.Size(20, 20)
        Me.pbVelAlarmBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVelAlarmBlack.TabIndex = 131
        Me.pbVelAlarmBlack.TabStop = False
        '
        'pbVelAlarmGreen
        '
        Me.pbVelAlarmGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVelAlarmGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVelAlarmGreen.Image = My.Resources.Resources.LEDgreen
        Me.pbVelAlarmGreen.Location = New System.Drawing.Point(4, 0)
        Me.pbVelAlarmGreen.Name = "pbVelAlarmGreen"
        Me.pbVelAlarmGreen.Size = New System.Drawing.Size(20, 20)
        Me.pbVelAlarmGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVelAlarmGreen.TabIndex = 133
        Me.pbVelAlarmGreen.TabStop = False
        '
        'pbVolAlarmRed
        '
        Me.pbVolAlarmRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVolAlarmRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVolAlarmRed.Image = My.Resources.Resources.LEDred
        Me.pbVolAlarmRed.Location = New System.Drawing.Point(16, 4)
        Me.pbVolAlarmRed.Name = "pbVolAlarmRed"
        Me.pbVolAlarmRed.Size = New System.Drawing.Size(20, 20)
        Me.pbVolAlarmRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolAlarmRed.TabIndex = 129
        Me.pbVolAlarmRed.TabStop = False
        '
        'pbVolAlarmGreen
        '
        Me.pbVolAlarmGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVolAlarmGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVolAlarmGreen.Image = My.Resources.Resources.LEDgreen
        Me.pbVolAlarmGreen.Location = New System.Drawing.Point(16, 4)
        Me.pbVolAlarmGreen.Name = "pbVolAlarmGreen"
        Me.pbVolAlarmGreen.Size = New System.Drawing.Size(20, 20)
        Me.pbVolAlarmGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolAlarmGreen.TabIndex = 130
        Me.pbVolAlarmGreen.TabStop = False
        '
        'pbVolAlarmBlack
        '
        Me.pbVolAlarmBlack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVolAlarmBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVolAlarmBlack.Image = My.Resources.Resources.LEDblack
        Me.pbVolAlarmBlack.Location = New System.Drawing.Point(16, 4)
        Me.pbVolAlarmBlack.Name = "pbVolAlarmBlack"
        Me.pbVolAlarmBlack.Size = New System.Drawing.Size(20, 20)
        Me.pbVolAlarmBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolAlarmBlack.TabIndex = 128
        Me.pbVolAlarmBlack.TabStop = False
        '
        'lblCfmAlarmCondition
        '
        Me.lblCfmAlarmCondition.AutoSize = True
        Me.lblCfmAlarmCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfmAlarmCondition.Location = New System.Drawing.Point(40, 8)
        Me.lblCfmAlarmCondition.Name = "lblCfmAlarmCondition"
        Me.lblCfmAlarmCondition.Size = New System.Drawing.Size(48, 13)
        Me.lblCfmAlarmCondition.TabIndex = 125
        Me.lblCfmAlarmCondition.Text = "Volume"
        '
        'pnlSetpointModeAlarms
        '
        Me.pnlSetpointModeAlarms.Controls.Add(Me.Label19)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.Label20)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbCfmLEDred)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.lblDevAlarmStatus)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbCfmLEDgreen)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbDevLEDred)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbDevLEDblack)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.lblCfmAlarmStatus)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbCfmLEDblack)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbDevLEDgreen)
        Me.pnlSetpointModeAlarms.Location = New System.Drawing.Point(228, 0)
        Me.pnlSetpointModeAlarms.Name = "pnlSetpointModeAlarms"
        Me.pnlSetpointModeAlarms.Size = New System.Drawing.Size(104, 72)
        Me.pnlSetpointModeAlarms.TabIndex = 115
        Me.pnlSetpointModeAlarms.Visible = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(54, 1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 127
        Me.Label19.Text = "DEV"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(2, 1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 16)
        Me.Label20.TabIndex = 126
        Me.Label20.Text = "CFM"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbCfmLEDred
        '
        Me.pbCfmLEDred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbCfmLEDred.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbCfmLEDred.Image = My.Resources.Resources.LEDred
        Me.pbCfmLEDred.Location = New System.Drawing.Point(14, 21)
        Me.pbCfmLEDred.Name = "pbCfmLEDred"
        Me.pbCfmLEDred.Size = New System.Drawing.Size(28, 28)
        Me.pbCfmLEDred.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCfmLEDred.TabIndex = 71
        Me.pbCfmLEDred.TabStop = False
        '
        'lblDevAlarmStatus
        '
        Me.lblDevAlarmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevAlarmStatus.ForeColor = System.Drawing.Color.Black
        Me.lblDevAlarmStatus.Location = New System.Drawing.Point(54, 53)
        Me.lblDevAlarmStatus.Name = "lblDevAlarmStatus"
        Me.lblDevAlarmStatus.Size = New System.Drawing.Size(48, 16)
        Me.lblDevAlarmStatus.TabIndex = 113
        Me.lblDevAlarmStatus.Text = "Norm"
        Me.lblDevAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbCfmLEDgreen
        '
        Me.pbCfmLEDgreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbCfmLEDgreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbCfmLEDgreen.Image = My.Resources.Resources.LEDgreen
        Me.pbCfmLEDgreen.Location = New System.Drawing.Point(14, 21)
        Me.pbCfmLEDgreen.Name = "pbCfmLEDgreen"
        Me.pbCfmLEDgreen.Size = New System.Drawing.Size(28, 28)
        Me.pbCfmLEDgreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCfmLEDgreen.TabIndex = 72
        Me.pbCfmLEDgreen.TabStop = False
        '
        'pbDevLEDred
        '
        Me.pbDevLEDred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbDevLEDred.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbDevLEDred.Image = My.Resources.Resources.LEDred
        Me.pbDevLEDred.Location = New System.Drawing.Point(62, 21)
        Me.pbDevLEDred.Name = "pbDevLEDred"
        Me.pbDevLEDred.Size = New System.Drawing.Size(28, 28)
        Me.pbDevLEDred.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDevLEDred.TabIndex = 111
        Me.pbDevLEDred.TabStop = False
        '
        'pbDevLEDblack
        '
        Me.pbDevLEDblack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbDevLEDblack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbDevLEDblack.Image = My.Resources.Resources.LEDblack
        Me.pbDevLEDblack.Location = New System.Drawing.Point(62, 21)
        Me.pbDevLEDblack.Name = "pbDevLEDblack"
        Me.pbDevLEDblack.Size = New System.Drawing.Size(28, 28)
        Me.pbDevLEDblack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDevLEDblack.TabIndex = 110
        Me.pbDevLEDblack.TabStop = False
        '
        'pbCfmLEDblack
        '
        Me.pbCfmLEDblack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbCfmLEDblack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbCfmLEDblack.Image = My.Resources.Resources.LEDblack
        Me.pbCfmLEDblack.Location = New System.Drawing.Point(14, 21)
        Me.pbCfmLEDblack.Name = "pbCfmLEDblack"
        Me.pbCfmLEDblack.Size = New System.Drawing.Size(28, 28)
        Me.pbCfmLEDblack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCfmLEDblack.TabIndex = 70
        Me.pbCfmLEDblack.TabStop = False
        '
        'pbDevLEDgreen
        '
        Me.pbDevLEDgreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbDevLEDgreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbDevLEDgreen.Image = My.Resources.Resources.LEDgreen
        Me.pbDevLEDgreen.Location = New System.Drawing.Point(62, 21)
        Me.pbDevLEDgreen.Name = "pbDevLEDgreen"
        Me.pbDevLEDgreen.Size = New System.Drawing.Size(28, 28)
        Me.pbDevLEDgreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDevLEDgreen.TabIndex = 112
        Me.pbDevLEDgreen.TabStop = False
        '
        'MoveAlarmCondition
        '
        Me.MoveAlarmCondition.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MoveAlarmCondition.Image = My.Resources.Resources.Move
        Me.MoveAlarmCondition.Location = New System.Drawing.Point(0, 64)
        Me.MoveAlarmCondition.Name = "MoveAlarmCondition"
        Me.MoveAlarmCondition.Size = New System.Drawing.Size(10, 10)
        Me.MoveAlarmCondition.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveAlarmCondition.TabIndex = 114
        Me.MoveAlarmCondition.TabStop = False
        Me.MoveAlarmCondition.Visible = False
        '
        'cmdConfigAlarms
        '
        Me.cmdConfigAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfigAlarms.Location = New System.Drawing.Point(3, 36)
        Me.cmdConfigAlarms.Name = "cmdConfigAlarms"
        Me.cmdConfigAlarms.Size = New System.Drawing.Size(76, 24)
        Me.cmdConfigAlarms.TabIndex = 125
        Me.cmdConfigAlarms.Text = "CONFIG"
        Me.cmdConfigAlarms.UseVisualStyleBackColor = True
        '
        'pbAlarmRelayStateCo
        '
        Me.pbAlarmRelayStateCo.BackColor = System.Drawing.Color.Transparent
        Me.pbAlarmRelayStateCo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbAlarmRelayStateCo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAlarmRelayStateCo.Image = My.Resources.Resources.alarm10
        Me.pbAlarmRelayStateCo.Location = New System.Drawing.Point(84, 12)
        Me.pbAlarmRelayStateCo.Name = "pbAlarmRelayStateCo"
        Me.pbAlarmRelayStateCo.Size = New System.Drawing.Size(116, 48)
        Me.pbAlarmRelayStateCo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAlarmRelayStateCo.TabIndex = 61
        Me.pbAlarmRelayStateCo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAlarmRelayStateCo, "Relay Status")
        '
        'pbAlarmRelayStateOc
        '
        Me.pbAlarmRelayStateOc.BackColor = System.Drawing.Color.Transparent
        Me.pbAlarmRelayStateOc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbAlarmRelayStateOc.Image = My.Resources.Resources.alarm01
        Me.pbAlarmRelayStateOc.Location = New System.Drawing.Point(84, 12)
        Me.pbAlarmRelayStateOc.Name = "pbAlarmRelayStateOc"
        Me.pbAlarmRelayStateOc.Size = New System.Drawing.Size(116, 48)
        Me.pbAlarmRelayStateOc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAlarmRelayStateOc.TabIndex = 60
        Me.pbAlarmRelayStateOc.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAlarmRelayStateOc, "Relay Status")
        '
        'CloseAlarmCondition
        '
        Me.CloseAlarmCondition.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseAlarmCondition.Image = My.Resources.Resources.Close
        Me.CloseAlarmCondition.Location = New System.Drawing.Point(336, -1)
        Me.CloseAlarmCondition.Name = "CloseAlarmCondition"
        Me.CloseAlarmCondition.Size = New System.Drawing.Size(10, 10)
        Me.CloseAlarmCondition.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseAlarmCondition.TabIndex = 113
        Me.CloseAlarmCondition.TabStop = False
        Me.CloseAlarmCondition.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.switchAlarm)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(736, 612)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(104, 68)
        Me.Panel2.TabIndex = 75
        Me.Panel2.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 20)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "Enable"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(40, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 20)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Disable"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelAirflowSedtpoint
        '
        Me.PanelAirflowSedtpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAirflowSedtpoint.Controls.Add(Me.Label6)
        Me.PanelAirflowSedtpoint.Controls.Add(Me.lblSetpointSource)
        Me.PanelAirflowSedtpoint.Controls.Add(Me.cmdAirflowSetpointSource)
        Me.PanelAirflowSedtpoint.Controls.Add(Me.MoveAirflowSetpointGauge)
        Me.PanelAirflowSedtpoint.Controls.Add(Me.CloseAirflowSetpointGauge)
        Me.PanelAirflowSedtpoint.Controls.Add(Me.lblControlSetpoint)
        Me.PanelAirflowSedtpoint.Controls.Add(Me.Label7)
        Me.PanelAirflowSedtpoint.Controls.Add(Me.GaugeControlSetpoint)
        Me.PanelAirflowSedtpoint.Location = New System.Drawing.Point(736, 0)
        Me.PanelAirflowSedtpoint.Name = "PanelAirflowSedtpoint"
        Me.PanelAirflowSedtpoint.Size = New System.Drawing.Size(172, 216)
        Me.PanelAirflowSedtpoint.TabIndex = 89
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(8, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 17)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "AIRFLOW SETPOINT"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSetpointSource
        '
        Me.lblSetpointSource.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSetpointSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointSource.Location = New System.Drawing.Point(96, 190)
        Me.lblSetpointSource.Name = "lblSetpointSource"
        Me.lblSetpointSource.Size = New System.Drawing.Size(72, 21)
        Me.lblSetpointSource.TabIndex = 124
        Me.lblSetpointSource.Text = "DIGITAL"
        Me.lblSetpointSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdAirflowSetpointSource
        '
        Me.cmdAirflowSetpointSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAirflowSetpointSource.Location = New System.Drawing.Point(12, 188)
        Me.cmdAirflowSetpointSource.Name = "cmdAirflowSetpointSource"
        Me.cmdAirflowSetpointSource.Size = New System.Drawing.Size(80, 24)
        Me.cmdAirflowSetpointSource.TabIndex = 123
        Me.cmdAirflowSetpointSource.Text = "MODE"
        Me.cmdAirflowSetpointSource.UseVisualStyleBackColor = True
        '
        'MoveAirflowSetpointGauge
        '
        Me.MoveAirflowSetpointGauge.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MoveAirflowSetpointGauge.Image = My.Resources.Resources.Move
        Me.MoveAirflowSetpointGauge.Location = New System.Drawing.Point(0, 204)
        Me.MoveAirflowSetpointGauge.Name = "MoveAirflowSetpointGauge"
        Me.MoveAirflowSetpointGauge.Size = New System.Drawing.Size(10, 10)
        Me.MoveAirflowSetpointGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveAirflowSetpointGauge.TabIndex = 122
        Me.MoveAirflowSetpointGauge.TabStop = False
        Me.MoveAirflowSetpointGauge.Visible = False
        '
        'CloseAirflowSetpointGauge
        '
        Me.CloseAirflowSetpointGauge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseAirflowSetpointGauge.Image = My.Resources.Resources.Close
        Me.CloseAirflowSetpointGauge.Location = New System.Drawing.Point(160, 0)
        Me.CloseAirflowSetpointGauge.Name = "CloseAirflowSetpointGauge"
        Me.CloseAirflowSetpointGauge.Size = New System.Drawing.Size(10, 10)
        Me.CloseAirflowSetpointGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseAirflowSetpointGauge.TabIndex = 121
        Me.CloseAirflowSetpointGauge.TabStop = False
        Me.CloseAirflowSetpointGauge.Visible = False
        '
        'GaugeValvePosition
        '
        Me.GaugeValvePosition.DialColor = System.Drawing.Color.White
        Me.GaugeValvePosition.Location = New System.Drawing.Point(4, 4)
        Me.GaugeValvePosition.Name = "GaugeValvePosition"
        Me.GaugeValvePosition.Range = New NationalInstruments.UI.Range(0, 100)
        Me.GaugeValvePosition.ScaleArc = New NationalInstruments.UI.Arc(200.0!, -220.0!)
        Me.GaugeValvePosition.Size = New System.Drawing.Size(164, 164)
        Me.GaugeValvePosition.TabIndex = 91
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(16, 164)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 17)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "VALVE POSITION"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(56, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 17)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "% open"
        '
        'PanelValvePosition
        '
        Me.PanelValvePosition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelValvePosition.Controls.Add(Me.Label11)
        Me.PanelValvePosition.Controls.Add(Me.MoveValvePositionGauge)
        Me.PanelValvePosition.Controls.Add(Me.CloseValvePositionGauge)
        Me.PanelValvePosition.Controls.Add(Me.Label13)
        Me.PanelValvePosition.Controls.Add(Me.lblValvePosition)
        Me.PanelValvePosition.Controls.Add(Me.GaugeValvePosition)
        Me.PanelValvePosition.Location = New System.Drawing.Point(912, 220)
        Me.PanelValvePosition.Name = "PanelValvePosition"
        Me.PanelValvePosition.Size = New System.Drawing.Size(172, 216)
        Me.PanelValvePosition.TabIndex = 95
        '
        'MoveValvePositionGauge
        '
        Me.MoveValvePositionGauge.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MoveValvePositionGauge.Image = My.Resources.Resources.Move
        Me.MoveValvePositionGauge.Location = New System.Drawing.Point(0, 204)
        Me.MoveValvePositionGauge.Name = "MoveValvePositionGauge"
        Me.MoveValvePositionGauge.Size = New System.Drawing.Size(10, 10)
        Me.MoveValvePositionGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveValvePositionGauge.TabIndex = 110
        Me.MoveValvePositionGauge.TabStop = False
        '
        'CloseValvePositionGauge
        '
        Me.CloseValvePositionGauge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseValvePositionGauge.Image = My.Resources.Resources.Close
        Me.CloseValvePositionGauge.Location = New System.Drawing.Point(160, 0)
        Me.CloseValvePositionGauge.Name = "CloseValvePositionGauge"
        Me.CloseValvePositionGauge.Size = New System.Drawing.Size(10, 10)
        Me.CloseValvePositionGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseValvePositionGauge.TabIndex = 109
        Me.CloseValvePositionGauge.TabStop = False
        '
        'PanelAirflowVolume
        '
        Me.PanelAirflowVolume.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAirflowVolume.Controls.Add(Me.lblDemoMode)
        Me.PanelAirflowVolume.Controls.Add(Me.lblHibernateModeActiveWarning)
        Me.PanelAirflowVolume.Controls.Add(Me.lblMandatory)
        Me.PanelAirflowVolume.Controls.Add(Me.Label18)
        Me.PanelAirflowVolume.Controls.Add(Me.Label17)
        Me.PanelAirflowVolume.Controls.Add(Me.lblMeasurement)
        Me.PanelAirflowVolume.Controls.Add(Me.lblDebugModeActive)
        Me.PanelAirflowVolume.Controls.Add(Me.chkUseCfmAvg)
        Me.PanelAirflowVolume.Controls.Add(Me.lblCfmAvgNotActive)
        Me.PanelAirflowVolume.Controls.Add(Me.ClosenimAirflowGauge)
        Me.PanelAirflowVolume.Controls.Add(Me.MovenimAirflowGauge)
        Me.PanelAirflowVolume.Controls.Add(Me.Label9)
        Me.PanelAirflowVolume.Controls.Add(Me.lblDisplaySetpoint)
        Me.PanelAirflowVolume.Controls.Add(Me.Label5)
        Me.PanelAirflowVolume.Controls.Add(Me.nimAirflow)
        Me.PanelAirflowVolume.Location = New System.Drawing.Point(0, 0)
        Me.PanelAirflowVolume.Name = "PanelAirflowVolume"
        Me.PanelAirflowVolume.Size = New System.Drawing.Size(732, 340)
        Me.PanelAirflowVolume.TabIndex = 97
        '
        'lblHibernateModeActiveWarning
        '
        Me.lblHibernateModeActiveWarning.BackColor = System.Drawing.Color.Black
        Me.lblHibernateModeActiveWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHibernateModeActiveWarning.ForeColor = System.Drawing.Color.Red
        Me.lblHibernateModeActiveWarning.Location = New System.Drawing.Point(168, 152)
        Me.lblHibernateModeActiveWarning.Name = "lblHibernateModeActiveWarning"
        Me.lblHibernateModeActiveWarning.Size = New System.Drawing.Size(384, 48)
        Me.lblHibernateModeActiveWarning.TabIndex = 126
        Me.lblHibernateModeActiveWarning.Text = "Hibernate Mode Active"
        Me.lblHibernateModeActiveWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMandatory
        '
        Me.lblMandatory.BackColor = System.Drawing.Color.Transparent
        Me.lblMandatory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMandatory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMandatory.ForeColor = System.Drawing.Color.Red
        Me.lblMandatory.Location = New System.Drawing.Point(540, 4)
        Me.lblMandatory.Name = "lblMandatory"
        Me.lblMandatory.Size = New System.Drawing.Size(188, 84)
        Me.lblMandatory.TabIndex = 125
        Me.lblMandatory.Text = "A MANDATORY CONTROLLER UPDATE IS REQUIRED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Contact The Factory." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "555-555-0100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Error Code" & _
            ": 001"
        Me.lblMandatory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMandatory.UseCompatibleTextRendering = True
        Me.lblMandatory.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(596, 316)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(127, 13)
        Me.Label18.TabIndex = 124
        Me.Label18.Text = "Forced Reboot = 100"
        Me.ToolTip1.SetToolTip(Me.Label18, "The controller was forced " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Reboot.")
        Me.Label18.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(496, 316)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Update FLASH"
        Me.ToolTip1.SetToolTip(Me.Label17, "WARNING:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RAM NOT SAVED to Non-Volatile FLASH Memory." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double-Click" & _
                " to jump to " & "the System Utilities " & "Window")
        Me.Label17.Visible = False
        '
        'lblDebugModeActive
        '
        Me.lblDebugModeActive.AutoSize = True
        Me.lblDebugModeActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebugModeActive.ForeColor = System.Drawing.Color.Red
        Me.lblDebugModeActive.Location = New System.Drawing.Point(56, 316)
        Me.lblDebugModeActive.Name = "lblDebugModeActive"
        Me.lblDebugModeActive.Size = New System.Drawing.Size(180, 20)
        Me.lblDebugModeActive.TabIndex = 122
        Me.lblDebugModeActive.Text = "Debug Mode ACTIVE"
        Me.lblDebugModeActive.Visible = False
        '
        'chkUseCfmAvg
        '
        Me.chkUseCfmAvg.AutoSize = True
        Me.chkUseCfmAvg.Location = New System.Drawing.Point(612, 288)
        Me.chkUseCfmAvg.Name = "chkUseCfmAvg"
        Me.chkUseCfmAvg.Size = New System.Drawing.Size(113, 17)
        Me.chkUseCfmAvg.TabIndex = 109
        Me.chkUseCfmAvg.Text = "Use CFM Average"
        Me.chkUseCfmAvg.UseVisualStyleBackColor = True
        Me.chkUseCfmAvg.Visible = False
        '
        'lblCfmAvgNotActive
        '
        Me.lblCfmAvgNotActive.AutoSize = True
        Me.lblCfmAvgNotActive.BackColor = System.Drawing.Color.Transparent
        Me.lblCfmAvgNotActive.ForeColor = System.Drawing.Color.Red
        Me.lblCfmAvgNotActive.Location = New System.Drawing.Point(456, 316)
        Me.lblCfmAvgNotActive.Name = "lblCfmAvgNotActive"
        Me.lblCfmAvgNotActive.Size = New System.Drawing.Size(11, 13)
        Me.lblCfmAvgNotActive.TabIndex = 121
        Me.lblCfmAvgNotActive.Text = "*"
        '
        'ClosenimAirflowGauge
        '
        Me.ClosenimAirflowGauge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClosenimAirflowGauge.Image = My.Resources.Resources.Close
        Me.ClosenimAirflowGauge.Location = New System.Drawing.Point(720, 0)
        Me.ClosenimAirflowGauge.Name = "ClosenimAirflowGauge"
        Me.ClosenimAirflowGauge.Size = New System.Drawing.Size(10, 10)
        Me.ClosenimAirflowGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosenimAirflowGauge.TabIndex = 119
        Me.ClosenimAirflowGauge.TabStop = False
        Me.ClosenimAirflowGauge.Visible = False
        '
        'MovenimAirflowGauge
        '
        Me.MovenimAirflowGauge.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MovenimAirflowGauge.Image = My.Resources.Resources.Move
        Me.MovenimAirflowGauge.Location = New System.Drawing.Point(0, 328)
        Me.MovenimAirflowGauge.Name = "MovenimAirflowGauge"
        Me.MovenimAirflowGauge.Size = New System.Drawing.Size(10, 10)
        Me.MovenimAirflowGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MovenimAirflowGauge.TabIndex = 120
        Me.MovenimAirflowGauge.TabStop = False
        Me.MovenimAirflowGauge.Visible = False
        '
        'lblDisplaySetpoint
        '
        Me.lblDisplaySetpoint.BackColor = System.Drawing.Color.DimGray
        Me.lblDisplaySetpoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDisplaySetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplaySetpoint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDisplaySetpoint.Location = New System.Drawing.Point(272, 264)
        Me.lblDisplaySetpoint.Name = "lblDisplaySetpoint"
        Me.lblDisplaySetpoint.Size = New System.Drawing.Size(184, 24)
        Me.lblDisplaySetpoint.TabIndex = 60
        Me.lblDisplaySetpoint.Text = "Setpoint: 123456"
        Me.lblDisplaySetpoint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblDisplaySetpoint.UseCompatibleTextRendering = True
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Panel4)
        Me.Panel11.Controls.Add(Me.Panel3)
        Me.Panel11.Controls.Add(Me.Label15)
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.chkAutoYaxisScale)
        Me.Panel11.Controls.Add(Me.lblYaxisScaleMax)
        Me.Panel11.Controls.Add(Me.lblYaxisScaleMin)
        Me.Panel11.Controls.Add(Me.lblStripChartSeconds)
        Me.Panel11.Controls.Add(Me.MoveStripChartPanel)
        Me.Panel11.Controls.Add(Me.CloseStripChartPanel)
        Me.Panel11.Controls.Add(Me.Graph1)
        Me.Panel11.Location = New System.Drawing.Point(0, 344)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(732, 168)
        Me.Panel11.TabIndex = 103
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.rbStripChartVel)
        Me.Panel4.Controls.Add(Me.rbStripChartVol)
        Me.Panel4.Location = New System.Drawing.Point(172, 143)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(156, 20)
        Me.Panel4.TabIndex = 126
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 17)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Source:"
        '
        'rbStripChartVel
        '
        Me.rbStripChartVel.AutoSize = True
        Me.rbStripChartVel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbStripChartVel.Location = New System.Drawing.Point(112, 0)
        Me.rbStripChartVel.Name = "rbStripChartVel"
        Me.rbStripChartVel.Size = New System.Drawing.Size(45, 17)
        Me.rbStripChartVel.TabIndex = 1
        Me.rbStripChartVel.Text = "VEL"
        Me.rbStripChartVel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbStripChartVel.UseVisualStyleBackColor = True
        '
        'rbStripChartVol
        '
        Me.rbStripChartVol.AutoSize = True
        Me.rbStripChartVol.Checked = True
        Me.rbStripChartVol.Location = New System.Drawing.Point(64, 0)
        Me.rbStripChartVol.Name = "rbStripChartVol"
        Me.rbStripChartVol.Size = New System.Drawing.Size(46, 17)
        Me.rbStripChartVol.TabIndex = 0
        Me.rbStripChartVol.TabStop = True
        Me.rbStripChartVol.Text = "VOL"
        Me.rbStripChartVol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbStripChartVol.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbStripChartRun)
        Me.Panel3.Controls.Add(Me.rbStripChartStop)
        Me.Panel3.Location = New System.Drawing.Point(592, 142)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(124, 20)
        Me.Panel3.TabIndex = 125
        '
        'rbStripChartRun
        '
        Me.rbStripChartRun.AutoSize = True
        Me.rbStripChartRun.Checked = True
        Me.rbStripChartRun.Location = New System.Drawing.Point(4, 0)
        Me.rbStripChartRun.Name = "rbStripChartRun"
        Me.rbStripChartRun.Size = New System.Drawing.Size(45, 17)
        Me.rbStripChartRun.TabIndex = 1
        Me.rbStripChartRun.TabStop = True
        Me.rbStripChartRun.Text = "Run"
        Me.rbStripChartRun.UseVisualStyleBackColor = True
        '
        'rbStripChartStop
        '
        Me.rbStripChartStop.AutoSize = True
        Me.rbStripChartStop.Location = New System.Drawing.Point(76, 0)
        Me.rbStripChartStop.Name = "rbStripChartStop"
        Me.rbStripChartStop.Size = New System.Drawing.Size(47, 17)
        Me.rbStripChartStop.TabIndex = 0
        Me.rbStripChartStop.Text = "Stop"
        Me.rbStripChartStop.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Lime
        Me.Label15.Location = New System.Drawing.Point(488, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 13)
        Me.Label15.TabIndex = 124
        Me.Label15.Text = "- Measurement"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Aqua
        Me.Label1.Location = New System.Drawing.Point(424, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "- Setpoint"
        '
        'chkAutoYaxisScale
        '
        Me.chkAutoYaxisScale.AutoSize = True
        Me.chkAutoYaxisScale.BackColor = System.Drawing.SystemColors.Control
        Me.chkAutoYaxisScale.Location = New System.Drawing.Point(20, 144)
        Me.chkAutoYaxisScale.Name = "chkAutoYaxisScale"
        Me.chkAutoYaxisScale.Size = New System.Drawing.Size(145, 17)
        Me.chkAutoYaxisScale.TabIndex = 122
        Me.chkAutoYaxisScale.Text = "Lock and Set Flow Scale"
        Me.chkAutoYaxisScale.UseVisualStyleBackColor = False
        '
        'lblYaxisScaleMax
        '
        Me.lblYaxisScaleMax.BackColor = System.Drawing.Color.White
        Me.lblYaxisScaleMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYaxisScaleMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblYaxisScaleMax.Location = New System.Drawing.Point(24, 10)
        Me.lblYaxisScaleMax.Name = "lblYaxisScaleMax"
        Me.lblYaxisScaleMax.Size = New System.Drawing.Size(39, 15)
        Me.lblYaxisScaleMax.TabIndex = 120
        Me.lblYaxisScaleMax.Text = "300"
        Me.lblYaxisScaleMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblYaxisScaleMax.Visible = False
        '
        'lblYaxisScaleMin
        '
        Me.lblYaxisScaleMin.BackColor = System.Drawing.Color.White
        Me.lblYaxisScaleMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYaxisScaleMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblYaxisScaleMin.Location = New System.Drawing.Point(24, 112)
        Me.lblYaxisScaleMin.Name = "lblYaxisScaleMin"
        Me.lblYaxisScaleMin.Size = New System.Drawing.Size(39, 15)
        Me.lblYaxisScaleMin.TabIndex = 121
        Me.lblYaxisScaleMin.Text = "300"
        Me.lblYaxisScaleMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblYaxisScaleMin.Visible = False
        '
        'lblStripChartSeconds
        '
        Me.lblStripChartSeconds.AutoSize = True
        Me.lblStripChartSeconds.BackColor = System.Drawing.Color.White
        Me.lblStripChartSeconds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStripChartSeconds.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStripChartSeconds.Location = New System.Drawing.Point(334, 141)
        Me.lblStripChartSeconds.Name = "lblStripChartSeconds"
        Me.lblStripChartSeconds.Size = New System.Drawing.Size(21, 15)
        Me.lblStripChartSeconds.TabIndex = 119
        Me.lblStripChartSeconds.Text = "60"
        Me.lblStripChartSeconds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MoveStripChartPanel
        '
        Me.MoveStripChartPanel.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MoveStripChartPanel.Image = My.Resources.Resources.Move
        Me.MoveStripChartPanel.Location = New System.Drawing.Point(0, 156)
        Me.MoveStripChartPanel.Name = "MoveStripChartPanel"
        Me.MoveStripChartPanel.Size = New System.Drawing.Size(10, 10)
        Me.MoveStripChartPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveStripChartPanel.TabIndex = 118
        Me.MoveStripChartPanel.TabStop = False
        Me.MoveStripChartPanel.Visible = False
        '
        'CloseStripChartPanel
        '
        Me.CloseStripChartPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseStripChartPanel.Image = My.Resources.Resources.Close
        Me.CloseStripChartPanel.Location = New System.Drawing.Point(720, -1)
        Me.CloseStripChartPanel.Name = "CloseStripChartPanel"
        Me.CloseStripChartPanel.Size = New System.Drawing.Size(10, 10)
        Me.CloseStripChartPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseStripChartPanel.TabIndex = 117
        Me.CloseStripChartPanel.TabStop = False
        Me.CloseStripChartPanel.Visible = False
        '
        'PanelAirflowOutput
        '
        Me.PanelAirflowOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAirflowOutput.Controls.Add(Me.Label26)
        Me.PanelAirflowOutput.Controls.Add(Me.cmdAirflowOutputConfig)
        Me.PanelAirflowOutput.Controls.Add(Me.CloseAirflowOutputGauge)
        Me.PanelAirflowOutput.Controls.Add(Me.MoveAirflowOutputGauge)
        Me.PanelAirflowOutput.Controls.Add(Me.lblAirflowOutputMode)
        Me.PanelAirflowOutput.Controls.Add(Me.Label2)
        Me.PanelAirflowOutput.Controls.Add(Me.lblAirflowOutput)
        Me.PanelAirflowOutput.Controls.Add(Me.Label14)
        Me.PanelAirflowOutput.Controls.Add(Me.GaugeAirflowOutput)
        Me.PanelAirflowOutput.Location = New System.Drawing.Point(912, 0)
        Me.PanelAirflowOutput.Name = "PanelAirflowOutput"
        Me.PanelAirflowOutput.Size = New System.Drawing.Size(172, 216)
        Me.PanelAirflowOutput.TabIndex = 105
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(4, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 16)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "AO-1"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdAirflowOutputConfig
        '
        Me.cmdAirflowOutputConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAirflowOutputConfig.Location = New System.Drawing.Point(12, 188)
        Me.cmdAirflowOutputConfig.Name = "cmdAirflowOutputConfig"
        Me.cmdAirflowOutputConfig.Size = New System.Drawing.Size(76, 23)
        Me.cmdAirflowOutputConfig.TabIndex = 124
        Me.cmdAirflowOutputConfig.Text = "CONFIG"
        Me.cmdAirflowOutputConfig.UseVisualStyleBackColor = True
        '
        'CloseAirflowOutputGauge
        '
        Me.CloseAirflowOutputGauge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseAirflowOutputGauge.Image = My.Resources.Resources.Close
        Me.CloseAirflowOutputGauge.Location = New System.Drawing.Point(160, 0)
        Me.CloseAirflowOutputGauge.Name = "CloseAirflowOutputGauge"
        Me.CloseAirflowOutputGauge.Size = New System.Drawing.Size(10, 10)
        Me.CloseAirflowOutputGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseAirflowOutputGauge.TabIndex = 111
        Me.CloseAirflowOutputGauge.TabStop = False
        '
        'MoveAirflowOutputGauge
        '
        Me.MoveAirflowOutputGauge.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MoveAirflowOutputGauge.Image = My.Resources.Resources.Move
        Me.MoveAirflowOutputGauge.Location = New System.Drawing.Point(0, 204)
        Me.MoveAirflowOutputGauge.Name = "MoveAirflowOutputGauge"
        Me.MoveAirflowOutputGauge.Size = New System.Drawing.Size(10, 10)
        Me.MoveAirflowOutputGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveAirflowOutputGauge.TabIndex = 112
        Me.MoveAirflowOutputGauge.TabStop = False
        '
        'lblAirflowOutputMode
        '
        Me.lblAirflowOutputMode.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAirflowOutputMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowOutputMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowOutputMode.Location = New System.Drawing.Point(92, 190)
        Me.lblAirflowOutputMode.Name = "lblAirflowOutputMode"
        Me.lblAirflowOutputMode.Size = New System.Drawing.Size(76, 19)
        Me.lblAirflowOutputMode.TabIndex = 95
        Me.lblAirflowOutputMode.Text = "2-10VDC"
        Me.lblAirflowOutputMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(68, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 17)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "CFM"
        '
        'lblAirflowOutput
        '
        Me.lblAirflowOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowOutput.Location = New System.Drawing.Point(44, 144)
        Me.lblAirflowOutput.Name = "lblAirflowOutput"
        Me.lblAirflowOutput.Size = New System.Drawing.Size(92, 20)
        Me.lblAirflowOutput.TabIndex = 27
        Me.lblAirflowOutput.Text = "100"
        Me.lblAirflowOutput.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(12, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(146, 17)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "AIRFLOW OUTPUT"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GaugeAirflowOutput
        '
        Me.GaugeAirflowOutput.DialColor = System.Drawing.Color.White
        Me.GaugeAirflowOutput.Location = New System.Drawing.Point(4, 4)
        Me.GaugeAirflowOutput.Name = "GaugeAirflowOutput"
        Me.GaugeAirflowOutput.Range = New NationalInstruments.UI.Range(0, 100)
        Me.GaugeAirflowOutput.ScaleArc = New NationalInstruments.UI.Arc(200.0!, -220.0!)
        Me.GaugeAirflowOutput.Size = New System.Drawing.Size(164, 164)
        Me.GaugeAirflowOutput.TabIndex = 91
        '
        'PanelControlOutput
        '
        Me.PanelControlOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelControlOutput.Controls.Add(Me.MoveControlOutputGauge)
        Me.PanelControlOutput.Controls.Add(Me.CloseControlOutputGauge)
        Me.PanelControlOutput.Controls.Add(Me.cmdControlOutputOverride)
        Me.PanelControlOutput.Controls.Add(Me.Label12)
        Me.PanelControlOutput.Controls.Add(Me.lblControlOutput)
        Me.PanelControlOutput.Controls.Add(Me.Label16)
        Me.PanelControlOutput.Controls.Add(Me.GaugeControlOutput)
        Me.PanelControlOutput.Location = New System.Drawing.Point(736, 220)
        Me.PanelControlOutput.Name = "PanelControlOutput"
        Me.PanelControlOutput.Size = New System.Drawing.Size(172, 216)
        Me.PanelControlOutput.TabIndex = 106
        '
        'MoveControlOutputGauge
        '
        Me.MoveControlOutputGauge.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.MoveControlOutputGauge.Image = My.Resources.Resources.Move
        Me.MoveControlOutputGauge.Location = New System.Drawing.Point(0, 204)
        Me.MoveControlOutputGauge.Name = "MoveControlOutputGauge"
        Me.MoveControlOutputGauge.Size = New System.Drawing.Size(10, 10)
        Me.MoveControlOutputGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveControlOutputGauge.TabIndex = 108
        Me.MoveControlOutputGauge.TabStop = False
        Me.MoveControlOutputGauge.Visible = False
        '
        'CloseControlOutputGauge
        '
        Me.CloseControlOutputGauge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseControlOutputGauge.Image = My.Resources.Resources.Close
        Me.CloseControlOutputGauge.Location = New System.Drawing.Point(160, 0)
        Me.CloseControlOutputGauge.Name = "CloseControlOutputGauge"
        Me.CloseControlOutputGauge.Size = New System.Drawing.Size(10, 10)
        Me.CloseControlOutputGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseControlOutputGauge.TabIndex = 108
        Me.CloseControlOutputGauge.TabStop = False
        Me.CloseControlOutputGauge.Visible = False
        '
        'cmdControlOutputOverride
        '
        Me.cmdControlOutputOverride.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdControlOutputOverride.Location = New System.Drawing.Point(44, 188)
        Me.cmdControlOutputOverride.Name = "cmdControlOutputOverride"
        Me.cmdControlOutputOverride.Size = New System.Drawing.Size(96, 23)
        Me.cmdControlOutputOverride.TabIndex = 95
        Me.cmdControlOutputOverride.Text = "OVERRIDE"
        Me.cmdControlOutputOverride.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(60, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 17)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "% max"
        '
        'lblControlOutput
        '
        Me.lblControlOutput.BackColor = System.Drawing.SystemColors.Control
        Me.lblControlOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControlOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblControlOutput.Location = New System.Drawing.Point(44, 144)
        Me.lblControlOutput.Name = "lblControlOutput"
        Me.lblControlOutput.Size = New System.Drawing.Size(92, 20)
        Me.lblControlOutput.TabIndex = 27
        Me.lblControlOutput.Text = "100"
        Me.lblControlOutput.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(8, 164)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(152, 17)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "CONTROL OUTPUT"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GaugeControlOutput
        '
        Me.GaugeControlOutput.DialColor = System.Drawing.Color.White
        Me.GaugeControlOutput.Location = New System.Drawing.Point(4, 4)
        Me.GaugeControlOutput.Name = "GaugeControlOutput"
        Me.GaugeControlOutput.Range = New NationalInstruments.UI.Range(0, 100)
        Me.GaugeControlOutput.ScaleArc = New NationalInstruments.UI.Arc(200.0!, -220.0!)
        Me.GaugeControlOutput.Size = New System.Drawing.Size(164, 164)
        Me.GaugeControlOutput.TabIndex = 91
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMain.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbComStatus, Me.ToolStripSeparator4, Me.tscbCommPortSelect, Me.tsbConnect, Me.ToolStripSeparator1, Me.tslAvcAddress, Me.ToolStripSeparator2, Me.ToolStripDropDownButton1})
        Me.ToolStripMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 683)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.Size = New System.Drawing.Size(1086, 25)
        Me.ToolStripMain.TabIndex = 107
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'tsbComStatus
        '
        Me.tsbComStatus.AutoSize = False
        Me.tsbComStatus.BackColor = System.Drawing.Color.Red
        Me.tsbComStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbComStatus.Enabled = False
        Me.tsbComStatus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbComStatus.Name = "tsbComStatus"
        Me.tsbComStatus.Size = New System.Drawing.Size(100, 20)
        Me.tsbComStatus.ToolTipText = "Communications active when flashing."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'tscbCommPortSelect
        '
        Me.tscbCommPortSelect.BackColor = System.Drawing.Color.Salmon
        Me.tscbCommPortSelect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tscbCommPortSelect.Name = "tscbCommPortSelect"
        Me.tscbCommPortSelect.Size = New System.Drawing.Size(75, 25)
        '
        'tsbConnect
        '
        Me.tsbConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tsbConnect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbConnect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsbConnect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbConnect.Name = "tsbConnect"
        Me.tsbConnect.Size = New System.Drawing.Size(57, 22)
        Me.tsbConnect.Text = "Connect"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tslAvcAddress
        '
        Me.tslAvcAddress.BackColor = System.Drawing.SystemColors.Control
        Me.tslAvcAddress.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tslAvcAddress.ForeColor = System.Drawing.Color.Black
        Me.tslAvcAddress.Name = "tslAvcAddress"
        Me.tslAvcAddress.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tslAvcAddress.Size = New System.Drawing.Size(347, 22)
        Me.tslAvcAddress.Text = "  | MAC: ( DEC= 00,  HEX= 00)  |  SN: 1234  |  Room 101 Supply Air |"
        Me.tslAvcAddress.ToolTipText = "AVC MAC Address"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.AirflowToolStripMenuItem, Me.VolumeControlToolStripMenuItem, Me.AnalogInputToolStripMenuItem, Me.AnalogOutputToolStripMenuItem, Me.CFMCalibrationAdjustToolStripMenuItem, Me.ControllerIdentificationToolStripMenuItem, Me.ResetDashboardToolStripMenuItem, Me.SelectFormToolStripMenuItem, Me.ControllerToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.DisplayValueFiltersToolStripMenuItem, Me.DigitalInputConfigurationToolStripMenuItem})
        Me.ToolStripDropDownButton1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ToolStripDropDownButton1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(99, 22)
        Me.ToolStripDropDownButton1.Text = "Utilities Menu"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AirflowToolStripMenuItem
        '
        Me.AirflowToolStripMenuItem.Name = "AirflowToolStripMenuItem"
        Me.AirflowToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AirflowToolStripMenuItem.Text = "Airflow Calibration"
        Me.AirflowToolStripMenuItem.Visible = False
        '
        'VolumeControlToolStripMenuItem
        '
        Me.VolumeControlToolStripMenuItem.Name = "VolumeControlToolStripMenuItem"
        Me.VolumeControlToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.VolumeControlToolStripMenuItem.Text = "Airflow Volume Control"
        Me.VolumeControlToolStripMenuItem.Visible = False
        '
        'AnalogInputToolStripMenuItem
        '
        Me.AnalogInputToolStripMenuItem.Name = "AnalogInputToolStripMenuItem"
        Me.AnalogInputToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AnalogInputToolStripMenuItem.Text = "Analog Input"
        Me.AnalogInputToolStripMenuItem.Visible = False
        '
        'AnalogOutputToolStripMenuItem
        '
        Me.AnalogOutputToolStripMenuItem.Name = "AnalogOutputToolStripMenuItem"
        Me.AnalogOutputToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AnalogOutputToolStripMenuItem.Text = "Analog Output"
        Me.AnalogOutputToolStripMenuItem.Visible = False
        '
        'CFMCalibrationAdjustToolStripMenuItem
        '
        Me.CFMCalibrationAdjustToolStripMenuItem.Name = "CFMCalibrationAdjustToolStripMenuItem"
        Me.CFMCalibrationAdjustToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CFMCalibrationAdjustToolStripMenuItem.Text = "CFM Calibration Adjust"
        Me.CFMCalibrationAdjustToolStripMenuItem.Visible = False
        '
        'ControllerIdentificationToolStripMenuItem
        '
        Me.ControllerIdentificationToolStripMenuItem.Name = "ControllerIdentificationToolStripMenuItem"
        Me.ControllerIdentificationToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ControllerIdentificationToolStripMenuItem.Text = "Controller Identification"
        '
        'ResetDashboardToolStripMenuItem
        '
        Me.ResetDashboardToolStripMenuItem.Name = "ResetDashboardToolStripMenuItem"
        Me.ResetDashboardToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ResetDashboardToolStripMenuItem.Text = "Reset Dashboard"
        '
        'SelectFormToolStripMenuItem
        '
        Me.SelectFormToolStripMenuItem.Name = "SelectFormToolStripMenuItem"
        Me.SelectFormToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.SelectFormToolStripMenuItem.Text = "Select Window"
        Me.SelectFormToolStripMenuItem.Visible = False
        '
        'ControllerToolStripMenuItem
        '
        Me.ControllerToolStripMenuItem.Name = "ControllerToolStripMenuItem"
        Me.ControllerToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ControllerToolStripMenuItem.Text = "System Utilities"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeepOnPollToolStripMenuItem, Me.CommunicatonsToolStripMenuItem, Me.GaugesToolStripMenuItem, Me.SupressMessagesToolStripMenuItem, Me.AirflowToolStripMenuItem1, Me.AurflowUnitsToolStripMenuItem, Me.BACnetCommunicationsToolStripMenuItem, Me.AddressSwitchSettingsToolStripMenuItem, Me.RunInDemoModeToolStripMenuItem, Me.ToolStripSeparator3, Me.CalibrationAdjustToolStripMenuItem, Me.VelocityMeasurementAdjToolStripMenuItem, Me.ActuatorToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'BeepOnPollToolStripMenuItem
        '
        Me.BeepOnPollToolStripMenuItem.CheckOnClick = True
        Me.BeepOnPollToolStripMenuItem.Name = "BeepOnPollToolStripMenuItem"
        Me.BeepOnPollToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BeepOnPollToolStripMenuItem.Text = "Beep On Poll"
        '
        'CommunicatonsToolStripMenuItem
        '
        Me.CommunicatonsToolStripMenuItem.Name = "CommunicatonsToolStripMenuItem"
        Me.CommunicatonsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CommunicatonsToolStripMenuItem.Text = "Communicatons"
        Me.CommunicatonsToolStripMenuItem.Visible = False
        '
        'GaugesToolStripMenuItem
        '
        Me.GaugesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetGaugePositionsToolStripMenuItem})
        Me.GaugesToolStripMenuItem.Name = "GaugesToolStripMenuItem"
        Me.GaugesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.GaugesToolStripMenuItem.Text = "Gauges"
        Me.GaugesToolStripMenuItem.Visible = False
        '
        'ResetGaugePositionsToolStripMenuItem
        '
        Me.ResetGaugePositionsToolStripMenuItem.Name = "ResetGaugePositionsToolStripMenuItem"
        Me.ResetGaugePositionsToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ResetGaugePositionsToolStripMenuItem.Text = "Reset Gauge Positions"
        '
        'SupressMessagesToolStripMenuItem
        '
        Me.SupressMessagesToolStripMenuItem.CheckOnClick = True
        Me.SupressMessagesToolStripMenuItem.Name = "SupressMessagesToolStripMenuItem"
        Me.SupressMessagesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SupressMessagesToolStripMenuItem.Text = "Show Conflicts"
        Me.SupressMessagesToolStripMenuItem.Visible = False
        '
        'AirflowToolStripMenuItem1
        '
        Me.AirflowToolStripMenuItem1.Name = "AirflowToolStripMenuItem1"
        Me.AirflowToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.AirflowToolStripMenuItem1.Text = "Airflow Measurement"
        '
        'AurflowUnitsToolStripMenuItem
        '
        Me.AurflowUnitsToolStripMenuItem.Name = "AurflowUnitsToolStripMenuItem"
        Me.AurflowUnitsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AurflowUnitsToolStripMenuItem.Text = "Airflow Units"
        '
        'BACnetCommunicationsToolStripMenuItem
        '
        Me.BACnetCommunicationsToolStripMenuItem.Name = "BACnetCommunicationsToolStripMenuItem"
        Me.BACnetCommunicationsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BACnetCommunicationsToolStripMenuItem.Text = "BACnet Communications"
        '
        'AddressSwitchSettingsToolStripMenuItem
        '
        Me.AddressSwitchSettingsToolStripMenuItem.Name = "AddressSwitchSettingsToolStripMenuItem"
        Me.AddressSwitchSettingsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AddressSwitchSettingsToolStripMenuItem.Text = "Address Switch Setting Calculator"
        '
        'RunInDemoModeToolStripMenuItem
        '
        Me.RunInDemoModeToolStripMenuItem.Name = "RunInDemoModeToolStripMenuItem"
        Me.RunInDemoModeToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RunInDemoModeToolStripMenuItem.Text = "Demo Mode"
        Me.RunInDemoModeToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(247, 6)
        '
        'CalibrationAdjustToolStripMenuItem
        '
        Me.CalibrationAdjustToolStripMenuItem.Name = "CalibrationAdjustToolStripMenuItem"
        Me.CalibrationAdjustToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CalibrationAdjustToolStripMenuItem.Text = "Volume Measurement Adjust"
        '
        'VelocityMeasurementAdjToolStripMenuItem
        '
        Me.VelocityMeasurementAdjToolStripMenuItem.Name = "VelocityMeasurementAdjToolStripMenuItem"
        Me.VelocityMeasurementAdjToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.VelocityMeasurementAdjToolStripMenuItem.Text = "Face Velocity Measurement Adjust"
        '
        'ActuatorToolStripMenuItem
        '
        Me.ActuatorToolStripMenuItem.Name = "ActuatorToolStripMenuItem"
        Me.ActuatorToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ActuatorToolStripMenuItem.Text = "Actuator Feedback Calibration"
        '
        'DisplayValueFiltersToolStripMenuItem
        '
        Me.DisplayValueFiltersToolStripMenuItem.Name = "DisplayValueFiltersToolStripMenuItem"
        Me.DisplayValueFiltersToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.DisplayValueFiltersToolStripMenuItem.Text = "Adjust Output Filters"
        Me.DisplayValueFiltersToolStripMenuItem.Visible = False
        '
        'DigitalInputConfigurationToolStripMenuItem
        '
        Me.DigitalInputConfigurationToolStripMenuItem.Name = "DigitalInputConfigurationToolStripMenuItem"
        Me.DigitalInputConfigurationToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.DigitalInputConfigurationToolStripMenuItem.Text = "Digital Input Configuration"
        Me.DigitalInputConfigurationToolStripMenuItem.Visible = False
        '
        'RecalGauges
        '
        Me.RecalGauges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecalGauges.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecalGauges.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecalGauges.ContextMenuStrip = Me.ClosedGaugeSelection
        Me.RecalGauges.Image = My.Resources.Resources.Recal_Gauges
        Me.RecalGauges.Location = New System.Drawing.Point(973, 1350)
        Me.RecalGauges.Name = "RecalGauges"
        Me.RecalGauges.Size = New System.Drawing.Size(44, 40)
        Me.RecalGauges.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RecalGauges.TabIndex = 108
        Me.RecalGauges.TabStop = False
        Me.RecalGauges.Visible = False
        '
        'ClosedGaugeSelection
        '
        Me.ClosedGaugeSelection.Name = "ClosedGaugeSelection"
        Me.ClosedGaugeSelection.Size = New System.Drawing.Size(61, 4)
        '
        'tmrUpdateStripChart
        '
        Me.tmrUpdateStripChart.Enabled = True
        Me.tmrUpdateStripChart.Interval = 1000
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 6000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'pnlFvSashPos
        '
        Me.pnlFvSashPos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlFvSashPos.Controls.Add(Me.lblMeasuredSashPos)
        Me.pnlFvSashPos.Controls.Add(Me.lblMeasuredFv)
        Me.pnlFvSashPos.Location = New System.Drawing.Point(896, 628)
        Me.pnlFvSashPos.Name = "pnlFvSashPos"
        Me.pnlFvSashPos.Size = New System.Drawing.Size(184, 52)
        Me.pnlFvSashPos.TabIndex = 110
        Me.pnlFvSashPos.Visible = False
        '
        'lblMeasuredSashPos
        '
        Me.lblMeasuredSashPos.AutoSize = True
        Me.lblMeasuredSashPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeasuredSashPos.Location = New System.Drawing.Point(6, 26)
        Me.lblMeasuredSashPos.Name = "lblMeasuredSashPos"
        Me.lblMeasuredSashPos.Size = New System.Drawing.Size(143, 17)
        Me.lblMeasuredSashPos.TabIndex = 1
        Me.lblMeasuredSashPos.Text = "Sash Open %: 999"
        Me.lblMeasuredSashPos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMeasuredFv
        '
        Me.lblMeasuredFv.AutoSize = True
        Me.lblMeasuredFv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeasuredFv.Location = New System.Drawing.Point(4, 4)
        Me.lblMeasuredFv.Name = "lblMeasuredFv"
        Me.lblMeasuredFv.Size = New System.Drawing.Size(151, 17)
        Me.lblMeasuredFv.TabIndex = 0
        Me.lblMeasuredFv.Text = "Face Velocity: 9999"
        Me.lblMeasuredFv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAnalogOut1
        '
        Me.PanelAnalogOut1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAnalogOut1.Controls.Add(Me.txtAnalogOut1Source)
        Me.PanelAnalogOut1.Controls.Add(Me.Label24)
        Me.PanelAnalogOut1.Controls.Add(Me.cmdAnalogOutput1Config)
        Me.PanelAnalogOut1.Controls.Add(Me.PictureBox2)
        Me.PanelAnalogOut1.Controls.Add(Me.PictureBox3)
        Me.PanelAnalogOut1.Controls.Add(Me.lblAnalogOutput1Mode)
        Me.PanelAnalogOut1.Controls.Add(Me.Label22)
        Me.PanelAnalogOut1.Controls.Add(Me.lblAnalogOut1Value)
        Me.PanelAnalogOut1.Controls.Add(Me.GaugeAnalogOut1)
        Me.PanelAnalogOut1.Location = New System.Drawing.Point(911, 0)
        Me.PanelAnalogOut1.Name = "PanelAnalogOut1"
        Me.PanelAnalogOut1.Size = New System.Drawing.Size(172, 216)
        Me.PanelAnalogOut1.TabIndex = 111
        '
        'txtAnalogOut1Source
        '
        Me.txtAnalogOut1Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnalogOut1Source.ForeColor = System.Drawing.Color.Blue
        Me.txtAnalogOut1Source.Location = New System.Drawing.Point(8, 164)
        Me.txtAnalogOut1Source.Name = "txtAnalogOut1Source"
        Me.txtAnalogOut1Source.Size = New System.Drawing.Size(159, 17)
        Me.txtAnalogOut1Source.TabIndex = 127
        Me.txtAnalogOut1Source.Text = "- - - -"
        Me.txtAnalogOut1Source.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 16)
        Me.Label24.TabIndex = 126
        Me.Label24.Text = "AO-1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdAnalogOutput1Config
        '
        Me.cmdAnalogOutput1Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnalogOutput1Config.Location = New System.Drawing.Point(12, 188)
        Me.cmdAnalogOutput1Config.Name = "cmdAnalogOutput1Config"
        Me.cmdAnalogOutput1Config.Size = New System.Drawing.Size(76, 23)
        Me.cmdAnalogOutput1Config.TabIndex = 124
        Me.cmdAnalogOutput1Config.Text = "CONFIG"
        Me.cmdAnalogOutput1Config.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Image = My.Resources.Resources.Close
        Me.PictureBox2.Location = New System.Drawing.Point(160, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 111
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.PictureBox3.Image = My.Resources.Resources.Move
        Me.PictureBox3.Location = New System.Drawing.Point(0, 204)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 112
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'lblAnalogOutput1Mode
        '
        Me.lblAnalogOutput1Mode.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnalogOutput1Mode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnalogOutput1Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutput1Mode.Location = New System.Drawing.Point(92, 190)
        Me.lblAnalogOutput1Mode.Name = "lblAnalogOutput1Mode"
        Me.lblAnalogOutput1Mode.Size = New System.Drawing.Size(76, 19)
        Me.lblAnalogOutput1Mode.TabIndex = 95
        Me.lblAnalogOutput1Mode.Text = "2-10VDC"
        Me.lblAnalogOutput1Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(48, 116)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 17)
        Me.Label22.TabIndex = 94
        Me.Label22.Text = "CFM"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalogOut1Value
        '
        Me.lblAnalogOut1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOut1Value.Location = New System.Drawing.Point(44, 144)
        Me.lblAnalogOut1Value.Name = "lblAnalogOut1Value"
        Me.lblAnalogOut1Value.Size = New System.Drawing.Size(92, 20)
        Me.lblAnalogOut1Value.TabIndex = 27
        Me.lblAnalogOut1Value.Text = "100"
        Me.lblAnalogOut1Value.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GaugeAnalogOut1
        '
        Me.GaugeAnalogOut1.ContextMenuStrip = Me.cmsAnalogOut1Gauge
        Me.GaugeAnalogOut1.DialColor = System.Drawing.Color.White
        Me.GaugeAnalogOut1.Location = New System.Drawing.Point(4, 4)
        Me.GaugeAnalogOut1.Name = "GaugeAnalogOut1"
        Me.GaugeAnalogOut1.Range = New NationalInstruments.UI.Range(0, 100)
        Me.GaugeAnalogOut1.ScaleArc = New NationalInstruments.UI.Arc(200.0!, -220.0!)
        Me.GaugeAnalogOut1.Size = New System.Drawing.Size(164, 164)
        Me.GaugeAnalogOut1.TabIndex = 91
        '
        'cmsAnalogOut1Gauge
        '
        Me.cmsAnalogOut1Gauge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigureSourceToolStripMenuItem, Me.ConfigureOutputToolStripMenuItem, Me.AdjustOutputFiltersToolStripMenuItem1})
        Me.cmsAnalogOut1Gauge.Name = "cmsAnalogOut1Gauge"
        Me.cmsAnalogOut1Gauge.Size = New System.Drawing.Size(186, 70)
        '
        'ConfigureSourceToolStripMenuItem
        '
        Me.ConfigureSourceToolStripMenuItem.Name = "ConfigureSourceToolStripMenuItem"
        Me.ConfigureSourceToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ConfigureSourceToolStripMenuItem.Text = "Configure Source"
        '
        'ConfigureOutputToolStripMenuItem
        '
        Me.ConfigureOutputToolStripMenuItem.Name = "ConfigureOutputToolStripMenuItem"
        Me.ConfigureOutputToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ConfigureOutputToolStripMenuItem.Text = "Configure Output"
        '
        'AdjustOutputFiltersToolStripMenuItem1
        '
        Me.AdjustOutputFiltersToolStripMenuItem1.Name = "AdjustOutputFiltersToolStripMenuItem1"
        Me.AdjustOutputFiltersToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.AdjustOutputFiltersToolStripMenuItem1.Text = "Adjust Output Filters"
        '
        'PanelAnalogOut2
        '
        Me.PanelAnalogOut2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAnalogOut2.Controls.Add(Me.txtAnalogOut2Source)
        Me.PanelAnalogOut2.Controls.Add(Me.Label21)
        Me.PanelAnalogOut2.Controls.Add(Me.cmdAnalogOutput2Config)
        Me.PanelAnalogOut2.Controls.Add(Me.PictureBox4)
        Me.PanelAnalogOut2.Controls.Add(Me.PictureBox5)
        Me.PanelAnalogOut2.Controls.Add(Me.lblAnalogOutput2Mode)
        Me.PanelAnalogOut2.Controls.Add(Me.Label23)
        Me.PanelAnalogOut2.Controls.Add(Me.lblAnalogOut2Value)
        Me.PanelAnalogOut2.Controls.Add(Me.GaugeAnalogOut2)
        Me.PanelAnalogOut2.Location = New System.Drawing.Point(912, 220)
        Me.PanelAnalogOut2.Name = "PanelAnalogOut2"
        Me.PanelAnalogOut2.Size = New System.Drawing.Size(172, 216)
        Me.PanelAnalogOut2.TabIndex = 112
        '
        'txtAnalogOut2Source
        '
        Me.txtAnalogOut2Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnalogOut2Source.ForeColor = System.Drawing.Color.Blue
        Me.txtAnalogOut2Source.Location = New System.Drawing.Point(6, 164)
        Me.txtAnalogOut2Source.Name = "txtAnalogOut2Source"
        Me.txtAnalogOut2Source.Size = New System.Drawing.Size(159, 17)
        Me.txtAnalogOut2Source.TabIndex = 128
        Me.txtAnalogOut2Source.Text = "- - - -"
        Me.txtAnalogOut2Source.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(0, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 16)
        Me.Label21.TabIndex = 125
        Me.Label21.Text = "AO-2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdAnalogOutput2Config
        '
        Me.cmdAnalogOutput2Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnalogOutput2Config.Location = New System.Drawing.Point(12, 188)
        Me.cmdAnalogOutput2Config.Name = "cmdAnalogOutput2Config"
        Me.cmdAnalogOutput2Config.Size = New System.Drawing.Size(76, 23)
        Me.cmdAnalogOutput2Config.TabIndex = 124
        Me.cmdAnalogOutput2Config.Text = "CONFIG"
        Me.cmdAnalogOutput2Config.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Image = My.Resources.Resources.Close
        Me.PictureBox4.Location = New System.Drawing.Point(160, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 111
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.PictureBox5.Image = My.Resources.Resources.Move
        Me.PictureBox5.Location = New System.Drawing.Point(0, 204)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 112
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'lblAnalogOutput2Mode
        '
        Me.lblAnalogOutput2Mode.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnalogOutput2Mode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnalogOutput2Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutput2Mode.Location = New System.Drawing.Point(92, 190)
        Me.lblAnalogOutput2Mode.Name = "lblAnalogOutput2Mode"
        Me.lblAnalogOutput2Mode.Size = New System.Drawing.Size(76, 19)
        Me.lblAnalogOutput2Mode.TabIndex = 95
        Me.lblAnalogOutput2Mode.Text = "2-10VDC"
        Me.lblAnalogOutput2Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(44, 116)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 17)
        Me.Label23.TabIndex = 94
        Me.Label23.Text = "CFM"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalogOut2Value
        '
        Me.lblAnalogOut2Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOut2Value.Location = New System.Drawing.Point(44, 144)
        Me.lblAnalogOut2Value.Name = "lblAnalogOut2Value"
        Me.lblAnalogOut2Value.Size = New System.Drawing.Size(92, 20)
        Me.lblAnalogOut2Value.TabIndex = 27
        Me.lblAnalogOut2Value.Text = "100"
        Me.lblAnalogOut2Value.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GaugeAnalogOut2
        '
        Me.GaugeAnalogOut2.ContextMenuStrip = Me.cmsAnalogOut2Gauge
        Me.GaugeAnalogOut2.DialColor = System.Drawing.Color.White
        Me.GaugeAnalogOut2.Location = New System.Drawing.Point(4, 4)
        Me.GaugeAnalogOut2.Name = "GaugeAnalogOut2"
        Me.GaugeAnalogOut2.Range = New NationalInstruments.UI.Range(0, 100)
        Me.GaugeAnalogOut2.ScaleArc = New NationalInstruments.UI.Arc(200.0!, -220.0!)
        Me.GaugeAnalogOut2.Size = New System.Drawing.Size(164, 164)
        Me.GaugeAnalogOut2.TabIndex = 91
        '
        'cmsAnalogOut2Gauge
        '
        Me.cmsAnalogOut2Gauge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigureSourceToolStripMenuItem1, Me.ConfigureOutputToolStripMenuItem1, Me.AdjustOutputFiltersToolStripMenuItem})
        Me.cmsAnalogOut2Gauge.Name = "cmsAnalogOut2Gauge"
        Me.cmsAnalogOut2Gauge.Size = New System.Drawing.Size(186, 70)
        '
        'ConfigureSourceToolStripMenuItem1
        '
        Me.ConfigureSourceToolStripMenuItem1.Name = "ConfigureSourceToolStripMenuItem1"
        Me.ConfigureSourceToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.ConfigureSourceToolStripMenuItem1.Text = "Configure Source"
        '
        'ConfigureOutputToolStripMenuItem1
        '
        Me.ConfigureOutputToolStripMenuItem1.Name = "ConfigureOutputToolStripMenuItem1"
        Me.ConfigureOutputToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.ConfigureOutputToolStripMenuItem1.Text = "Configure Output"
        '
        'AdjustOutputFiltersToolStripMenuItem
        '
        Me.AdjustOutputFiltersToolStripMenuItem.Name = "AdjustOutputFiltersToolStripMenuItem"
        Me.AdjustOutputFiltersToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AdjustOutputFiltersToolStripMenuItem.Text = "Adjust Output Filters"
        '
        'PanelAirVelocity
        '
        Me.PanelAirVelocity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAirVelocity.Controls.Add(Me.txtFilterPercent)
        Me.PanelAirVelocity.Controls.Add(Me.lblActVel)
        Me.PanelAirVelocity.Controls.Add(Me.lblVelError)
        Me.PanelAirVelocity.Controls.Add(Me.lblVelAvgActive)
        Me.PanelAirVelocity.Controls.Add(Me.Label27)
        Me.PanelAirVelocity.Controls.Add(Me.lblAvgVel)
        Me.PanelAirVelocity.Controls.Add(Me.lblDisplayFVSetpoint)
        Me.PanelAirVelocity.Controls.Add(Me.Label25)
        Me.PanelAirVelocity.Controls.Add(Me.GaugeAirVelocity)
        Me.PanelAirVelocity.Location = New System.Drawing.Point(735, 516)
        Me.PanelAirVelocity.Name = "PanelAirVelocity"
        Me.PanelAirVelocity.Size = New System.Drawing.Size(348, 164)
        Me.PanelAirVelocity.TabIndex = 113
        '
        'txtFilterPercent
        '
        Me.txtFilterPercent.Location = New System.Drawing.Point(4, 56)
        Me.txtFilterPercent.Name = "txtFilterPercent"
        Me.txtFilterPercent.Size = New System.Drawing.Size(28, 20)
        Me.txtFilterPercent.TabIndex = 125
        Me.txtFilterPercent.Text = ".1"
        Me.txtFilterPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblActVel
        '
        Me.lblActVel.BackColor = System.Drawing.SystemColors.Control
        Me.lblActVel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActVel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblActVel.Location = New System.Drawing.Point(0, 4)
        Me.lblActVel.Name = "lblActVel"
        Me.lblActVel.Size = New System.Drawing.Size(68, 15)
        Me.lblActVel.TabIndex = 124
        Me.lblActVel.Text = "123"
        Me.lblActVel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVelError
        '
        Me.lblVelError.BackColor = System.Drawing.SystemColors.Control
        Me.lblVelError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelError.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblVelError.Location = New System.Drawing.Point(0, 36)
        Me.lblVelError.Name = "lblVelError"
        Me.lblVelError.Size = New System.Drawing.Size(68, 15)
        Me.lblVelError.TabIndex = 123
        Me.lblVelError.Text = "2.43"
        Me.lblVelError.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVelAvgActive
        '
        Me.lblVelAvgActive.BackColor = System.Drawing.Color.Transparent
        Me.lblVelAvgActive.ForeColor = System.Drawing.Color.Red
        Me.lblVelAvgActive.Location = New System.Drawing.Point(224, 148)
        Me.lblVelAvgActive.Name = "lblVelAvgActive"
        Me.lblVelAvgActive.Size = New System.Drawing.Size(8, 8)
        Me.lblVelAvgActive.TabIndex = 122
        Me.lblVelAvgActive.Text = "*"
        Me.lblVelAvgActive.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(124, 148)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(102, 13)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "FACE VELOCITY"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAvgVel
        '
        Me.lblAvgVel.BackColor = System.Drawing.SystemColors.Control
        Me.lblAvgVel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvgVel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblAvgVel.Location = New System.Drawing.Point(0, 20)
        Me.lblAvgVel.Name = "lblAvgVel"
        Me.lblAvgVel.Size = New System.Drawing.Size(68, 15)
        Me.lblAvgVel.TabIndex = 62
        Me.lblAvgVel.Text = "101"
        Me.lblAvgVel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDisplayFVSetpoint
        '
        Me.lblDisplayFVSetpoint.BackColor = System.Drawing.Color.DimGray
        Me.lblDisplayFVSetpoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDisplayFVSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplayFVSetpoint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDisplayFVSetpoint.Location = New System.Drawing.Point(128, 136)
        Me.lblDisplayFVSetpoint.Name = "lblDisplayFVSetpoint"
        Me.lblDisplayFVSetpoint.Size = New System.Drawing.Size(88, 12)
        Me.lblDisplayFVSetpoint.TabIndex = 61
        Me.lblDisplayFVSetpoint.Text = "Setpoint: 999"
        Me.lblDisplayFVSetpoint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblDisplayFVSetpoint.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.DimGray
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.Control
        Me.Label25.Location = New System.Drawing.Point(152, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 15)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = "FPM"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GaugeAirVelocity
        '
        Me.GaugeAirVelocity.CaptionVisible = False
        Me.GaugeAirVelocity.ContextMenuStrip = Me.cmsVelocityGauge
        Me.GaugeAirVelocity.DialColor = System.Drawing.Color.Black
        Me.GaugeAirVelocity.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 8.5!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GaugeAirVelocity.Location = New System.Drawing.Point(4, 4)
        Me.GaugeAirVelocity.MajorDivisions.LineWidth = 2.0!
        Me.GaugeAirVelocity.MajorDivisions.TickLength = 15.0!
        Me.GaugeAirVelocity.MinorDivisions.TickLength = 10.0!
        Me.GaugeAirVelocity.Name = "GaugeAirVelocity"
        Me.GaugeAirVelocity.PointerColor = System.Drawing.Color.Lime
        Me.GaugeAirVelocity.Range = New NationalInstruments.UI.Range(0, 200)
        scaleRangeFill7.Range = New NationalInstruments.UI.Range(90, 110)
        scaleRangeFill7.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Purple)
        scaleRangeFill7.Width = 5.0!
        scaleRangeFill8.Range = New NationalInstruments.UI.Range(0, 75)
        scaleRangeFill8.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Red)
        scaleRangeFill8.Width = 3.0!
        scaleRangeFill3.Range = New NationalInstruments.UI.Range(125, 200)
        scaleRangeFill3.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Red)
        scaleRangeFill3.Width = 3.0!
        scaleRangeFill4.Range = New NationalInstruments.UI.Range(95, 105)
        scaleRangeFill4.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.VerticalGradient, System.Drawing.Color.Aqua)
        scaleRangeFill4.Width = 10.0!
        Me.GaugeAirVelocity.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {scaleRangeFill7, scaleRangeFill8, scaleRangeFill3, scaleRangeFill4})
        Me.GaugeAirVelocity.ScaleLogBase = 5
        Me.GaugeAirVelocity.Size = New System.Drawing.Size(340, 148)
        Me.GaugeAirVelocity.SpindleColor = System.Drawing.Color.DimGray
        Me.GaugeAirVelocity.TabIndex = 58
        Me.GaugeAirVelocity.TabStop = False
        '
        'cmsVelocityGauge
        '
        Me.cmsVelocityGauge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigureFumehoodTypeToolStripMenuItem, Me.CalibrateSashInputToolStripMenuItem, Me.ConfigureDigitalInputsToolStripMenuItem, Me.ConfigureControlSetpointsToolStripMenuItem, Me.ConfigurePurgeModeToolStripMenuItem, Me.ConfigureAlarmsToolStripMenuItem, Me.FaceVelocityAdjustToolStripMenuItem})
        Me.cmsVelocityGauge.Name = "cmsVelocityGauge"
        Me.cmsVelocityGauge.Size = New System.Drawing.Size(219, 158)
        '
        'ConfigureFumehoodTypeToolStripMenuItem
        '
        Me.ConfigureFumehoodTypeToolStripMenuItem.Name = "ConfigureFumehoodTypeToolStripMenuItem"
        Me.ConfigureFumehoodTypeToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ConfigureFumehoodTypeToolStripMenuItem.Text = "Configure Fumehood"
        '
        'CalibrateSashInputToolStripMenuItem
        '
        Me.CalibrateSashInputToolStripMenuItem.Name = "CalibrateSashInputToolStripMenuItem"
        Me.CalibrateSashInputToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.CalibrateSashInputToolStripMenuItem.Text = "Calibrate Sash Input"
        '
        'ConfigureDigitalInputsToolStripMenuItem
        '
        Me.ConfigureDigitalInputsToolStripMenuItem.Name = "ConfigureDigitalInputsToolStripMenuItem"
        Me.ConfigureDigitalInputsToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ConfigureDigitalInputsToolStripMenuItem.Text = "Configure Digital Inputs"
        Me.ConfigureDigitalInputsToolStripMenuItem.Visible = False
        '
        'ConfigureControlSetpointsToolStripMenuItem
        '
        Me.ConfigureControlSetpointsToolStripMenuItem.Name = "ConfigureControlSetpointsToolStripMenuItem"
        Me.ConfigureControlSetpointsToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ConfigureControlSetpointsToolStripMenuItem.Text = "Configure Control Setpoints"
        '
        'ConfigurePurgeModeToolStripMenuItem
        '
        Me.ConfigurePurgeModeToolStripMenuItem.Name = "ConfigurePurgeModeToolStripMenuItem"
        Me.ConfigurePurgeModeToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ConfigurePurgeModeToolStripMenuItem.Text = "Configure Purge Mode"
        '
        'ConfigureAlarmsToolStripMenuItem
        '
        Me.ConfigureAlarmsToolStripMenuItem.Name = "ConfigureAlarmsToolStripMenuItem"
        Me.ConfigureAlarmsToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ConfigureAlarmsToolStripMenuItem.Text = "Configure Alarms"
        '
        'FaceVelocityAdjustToolStripMenuItem
        '
        Me.FaceVelocityAdjustToolStripMenuItem.Name = "FaceVelocityAdjustToolStripMenuItem"
        Me.FaceVelocityAdjustToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.FaceVelocityAdjustToolStripMenuItem.Text = "Face Velocity Adjust"
        '
        'lblDemoMode
        '
        Me.lblDemoMode.AutoSize = True
        Me.lblDemoMode.BackColor = System.Drawing.Color.Black
        Me.lblDemoMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemoMode.ForeColor = System.Drawing.Color.Red
        Me.lblDemoMode.Location = New System.Drawing.Point(280, 112)
        Me.lblDemoMode.Name = "lblDemoMode"
        Me.lblDemoMode.Size = New System.Drawing.Size(184, 36)
        Me.lblDemoMode.TabIndex = 127
        Me.lblDemoMode.Text = "Demo Mode"
        Me.lblDemoMode.Visible = False
        '
        'frmMainUI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1086, 708)
        Me.Controls.Add(Me.PanelAirVelocity)
        Me.Controls.Add(Me.PanelAnalogOut2)
        Me.Controls.Add(Me.PanelAnalogOut1)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Controls.Add(Me.PanelControlOutput)
        Me.Controls.Add(Me.PanelAirflowOutput)
        Me.Controls.Add(Me.PanelAirflowSedtpoint)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.pnlFvSashPos)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelValvePosition)
        Me.Controls.Add(Me.RecalGauges)
        Me.Controls.Add(Me.PanelAirflowVolume)
        Me.Controls.Add(Me.PanelAlarmControl)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainUI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVC Insight"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GaugeControlSetpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nimAirflow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMainGaugeColors.ResumeLayout(False)
        CType(Me.Graph1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.switchAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CloseControlLogicPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveControlLogicPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAlarmControl.ResumeLayout(False)
        Me.PanelAlarmControl.PerformLayout()
        Me.pnlFumehoodAlarms.ResumeLayout(False)
        Me.pnlFumehoodAlarms.PerformLayout()
        Me.pnlSashModeAlarmsActive.ResumeLayout(False)
        Me.pnlSashModeAlarmsActive.PerformLayout()
        CType(Me.pbVelAlarmRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSashAlarmRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSashAlarmGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSashAlarmBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVelAlarmBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVelAlarmGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolAlarmRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolAlarmGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolAlarmBlack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSetpointModeAlarms.ResumeLayout(False)
        CType(Me.pbCfmLEDred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCfmLEDgreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDevLEDred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDevLEDblack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCfmLEDblack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDevLEDgreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveAlarmCondition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAlarmRelayStateCo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAlarmRelayStateOc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseAlarmCondition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.PanelAirflowSedtpoint.ResumeLayout(False)
        Me.PanelAirflowSedtpoint.PerformLayout()
        CType(Me.MoveAirflowSetpointGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseAirflowSetpointGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeValvePosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelValvePosition.ResumeLayout(False)
        Me.PanelValvePosition.PerformLayout()
        CType(Me.MoveValvePositionGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseValvePositionGauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAirflowVolume.ResumeLayout(False)
        Me.PanelAirflowVolume.PerformLayout()
        CType(Me.ClosenimAirflowGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovenimAirflowGauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.MoveStripChartPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseStripChartPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAirflowOutput.ResumeLayout(False)
        Me.PanelAirflowOutput.PerformLayout()
        CType(Me.CloseAirflowOutputGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveAirflowOutputGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeAirflowOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlOutput.ResumeLayout(False)
        Me.PanelControlOutput.PerformLayout()
        CType(Me.MoveControlOutputGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseControlOutputGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeControlOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.RecalGauges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFvSashPos.ResumeLayout(False)
        Me.pnlFvSashPos.PerformLayout()
        Me.PanelAnalogOut1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeAnalogOut1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsAnalogOut1Gauge.ResumeLayout(False)
        Me.PanelAnalogOut2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeAnalogOut2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsAnalogOut2Gauge.ResumeLayout(False)
        Me.PanelAirVelocity.ResumeLayout(False)
        Me.PanelAirVelocity.PerformLayout()
        CType(Me.GaugeAirVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsVelocityGauge.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
