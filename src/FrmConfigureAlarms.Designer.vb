Partial Class frmConfigureAlarms
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigureAlarms))
        Me.gbSetpointsAlarms = New System.Windows.Forms.GroupBox
        Me.lblDI2SetpointSourceConnection = New System.Windows.Forms.Label
        Me.pnlEnergyConsevationAlarmMain = New System.Windows.Forms.Panel
        Me.pbEnergyConservationQuestionmark = New System.Windows.Forms.PictureBox
        Me.chkEnrgConsAlrm = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.pnlEnrgConsAlrm = New System.Windows.Forms.Panel
        Me.txtEnrgConsAlrmOutDelay = New System.Windows.Forms.TextBox
        Me.txtEnrgConsAlrmInDelay = New System.Windows.Forms.TextBox
        Me.txtEnrgConsAlrmSashMax = New System.Windows.Forms.TextBox
        Me.cmboPresenceDetectedState = New System.Windows.Forms.ComboBox
        Me.cmboPresenceSensorInput = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lblDI1SetpointSourceConnection = New System.Windows.Forms.Label
        Me.pnl5000000046 = New System.Windows.Forms.Panel
        Me.pnlFhAlarmBypassAndRebeep = New System.Windows.Forms.Panel
        Me.gbMinVolAndFvStptDevPercent = New System.Windows.Forms.GroupBox
        Me.chkSashClosedLedColor = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtMinVolAndFvStptDevPercent = New System.Windows.Forms.TextBox
        Me.pbQuestionMark = New System.Windows.Forms.PictureBox
        Me.pnlFaceVelocityAlarmBypassDelay = New System.Windows.Forms.Panel
        Me.lblMinVolHighFvAlarmBypassInDelay = New System.Windows.Forms.Label
        Me.txtMinVolHighFvAlarmBypassInDelay = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.chkEnableFaceVelocityAlarmBypass = New System.Windows.Forms.CheckBox
        Me.gbRebeep = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.chkReBeepEnable = New System.Windows.Forms.CheckBox
        Me.lblReBeepIntMins = New System.Windows.Forms.Label
        Me.lblReBeepExpMins = New System.Windows.Forms.Label
        Me.txtReBeepIntMins = New System.Windows.Forms.TextBox
        Me.txtReBeepExpMins = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.gbActuatorFaultAlarmSettings = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.chkActuatorFaultAlarmEnable = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtActuatorFaultDev = New System.Windows.Forms.TextBox
        Me.txtActuatorFaultInDelay = New System.Windows.Forms.TextBox
        Me.chkSashSensorFaultEnable = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblSashSensorFaultAlarm = New System.Windows.Forms.Label
        Me.chkvav0123_Cfg_sashpositionalarm_enable = New System.Windows.Forms.CheckBox
        Me.chkvav0123_Cfg_cfmDevalarm_enable = New System.Windows.Forms.CheckBox
        Me.chkvav0123_Cfg_cfmAlarm_enable = New System.Windows.Forms.CheckBox
        Me.chkvav0123_Cfg_fvdevAlarm_enable = New System.Windows.Forms.CheckBox
        Me.chkvav0123_Cfg_fvAlarm_enable = New System.Windows.Forms.CheckBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.PnlDI2 = New System.Windows.Forms.Panel
        Me.lbldi1CfgLcdMessage = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.PnlDI1 = New System.Windows.Forms.Panel
        Me.lbldi0CfgLcdMessage = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.pnlAlarmHighLowSashDeviation = New System.Windows.Forms.Panel
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_sashpositionalarm_indelay = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_sashpositionalarm_enable = New System.Windows.Forms.TextBox
        Me.pnlAlarmHighLowVolumeDeviation = New System.Windows.Forms.Panel
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_cfmDevalarm_indelay = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_cfmDevalarm_enable = New System.Windows.Forms.TextBox
        Me.pnlAlarmHighLowVelocityDeviation = New System.Windows.Forms.Panel
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_fvdevAlarm_indelay = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_fvdevAlarm_enable = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.pnlAlarmHighLowVolume = New System.Windows.Forms.Panel
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_cfmAlarm_indelay = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_cfmAlarm_outdelay = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_cfmAlarm_enable = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.pnlAlarmHighLowVelocity = New System.Windows.Forms.Panel
        Me.txt_vav0_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_fvAlarm_indelay = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_fvAlarm_outdelay = New System.Windows.Forms.TextBox
        Me.txtvav0123_Cfg_fvAlarm_enable = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.cmdUpdateScreen = New System.Windows.Forms.Button
        Me.cmdUpdateControllerAo = New System.Windows.Forms.Button
        Me.cmboFlowAlarmPolarity = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbSetpointsAlarms.SuspendLayout()
        Me.pnlEnergyConsevationAlarmMain.SuspendLayout()
        CType(Me.pbEnergyConservationQuestionmark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEnrgConsAlrm.SuspendLayout()
        Me.pnl5000000046.SuspendLayout()
        Me.pnlFhAlarmBypassAndRebeep.SuspendLayout()
        Me.gbMinVolAndFvStptDevPercent.SuspendLayout()
        CType(Me.pbQuestionMark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFaceVelocityAlarmBypassDelay.SuspendLayout()
        Me.gbRebeep.SuspendLayout()
        Me.gbActuatorFaultAlarmSettings.SuspendLayout()
        Me.PnlDI2.SuspendLayout()
        Me.PnlDI1.SuspendLayout()
        Me.pnlAlarmHighLowSashDeviation.SuspendLayout()
        Me.pnlAlarmHighLowVolumeDeviation.SuspendLayout()
        Me.pnlAlarmHighLowVelocityDeviation.SuspendLayout()
        Me.pnlAlarmHighLowVolume.SuspendLayout()
        Me.pnlAlarmHighLowVelocity.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbSetpointsAlarms
        '
        Me.gbSetpointsAlarms.Controls.Add(Me.lblDI2SetpointSourceConnection)
        Me.gbSetpointsAlarms.Controls.Add(Me.pnlEnergyConsevationAlarmMain)
        Me.gbSetpointsAlarms.Controls.Add(Me.lblDI1SetpointSourceConnection)
        Me.gbSetpointsAlarms.Controls.Add(Me.pnl5000000046)
        Me.gbSetpointsAlarms.Controls.Add(Me.chkSashSensorFaultEnable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label20)
        Me.gbSetpointsAlarms.Controls.Add(Me.lblSashSensorFaultAlarm)
        Me.gbSetpointsAlarms.Controls.Add(Me.chkvav0123_Cfg_sashpositionalarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.chkvav0123_Cfg_cfmDevalarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.chkvav0123_Cfg_cfmAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.chkvav0123_Cfg_fvdevAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.chkvav0123_Cfg_fvAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label60)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label61)
        Me.gbSetpointsAlarms.Controls.Add(Me.PnlDI2)
        Me.gbSetpointsAlarms.Controls.Add(Me.PnlDI1)
        Me.gbSetpointsAlarms.Controls.Add(Me.pnlAlarmHighLowSashDeviation)
        Me.gbSetpointsAlarms.Controls.Add(Me.pnlAlarmHighLowVolumeDeviation)
        Me.gbSetpointsAlarms.Controls.Add(Me.pnlAlarmHighLowVelocityDeviation)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label84)
        Me.gbSetpointsAlarms.Controls.Add(Me.pnlAlarmHighLowVolume)
        Me.gbSetpointsAlarms.Controls.Add(Me.pnlAlarmHighLowVelocity)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label73)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label7)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label8)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label9)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label10)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label6)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label5)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label3)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label2)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label1)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label76)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label47)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label56)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label55)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label53)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label52)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label51)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label50)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label78)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label75)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label74)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label62)
        Me.gbSetpointsAlarms.Location = New System.Drawing.Point(4, 8)
        Me.gbSetpointsAlarms.Name = "gbSetpointsAlarms"
        Me.gbSetpointsAlarms.Size = New System.Drawing.Size(1124, 508)
        Me.gbSetpointsAlarms.TabIndex = 130
        Me.gbSetpointsAlarms.TabStop = False
        '
        'lblDI2SetpointSourceConnection
        '
        Me.lblDI2SetpointSourceConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDI2SetpointSourceConnection.Location = New System.Drawing.Point(136, 80)
        Me.lblDI2SetpointSourceConnection.Name = "lblDI2SetpointSourceConnection"
        Me.lblDI2SetpointSourceConnection.Size = New System.Drawing.Size(104, 23)
        Me.lblDI2SetpointSourceConnection.TabIndex = 136
        Me.lblDI2SetpointSourceConnection.Text = "Dry Contact"
        Me.lblDI2SetpointSourceConnection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlEnergyConsevationAlarmMain
        '
        Me.pnlEnergyConsevationAlarmMain.Controls.Add(Me.pbEnergyConservationQuestionmark)
        Me.pnlEnergyConsevationAlarmMain.Controls.Add(Me.chkEnrgConsAlrm)
        Me.pnlEnergyConsevationAlarmMain.Controls.Add(Me.Label24)
        Me.pnlEnergyConsevationAlarmMain.Controls.Add(Me.Label25)
        Me.pnlEnergyConsevationAlarmMain.Controls.Add(Me.pnlEnrgConsAlrm)
        Me.pnlEnergyConsevationAlarmMain.Location = New System.Drawing.Point(936, 44)
        Me.pnlEnergyConsevationAlarmMain.Name = "pnlEnergyConsevationAlarmMain"
        Me.pnlEnergyConsevationAlarmMain.Size = New System.Drawing.Size(184, 244)
        Me.pnlEnergyConsevationAlarmMain.TabIndex = 162
        '
        'pbEnergyConservationQuestionmark
        '
        Me.pbEnergyConservationQuestionmark.BackColor = System.Drawing.Color.Black
        Me.pbEnergyConservationQuestionmark.Image = My.Resources.Resources.Question
        Me.pbEnergyConservationQuestionmark.InitialImage = My.Resources.Resources.Question
        Me.pbEnergyConservationQuestionmark.Location = New System.Drawing.Point(1, 2)
        Me.pbEnergyConservationQuestionmark.Name = "pbEnergyConservationQuestionmark"
        Me.pbEnergyConservationQuestionmark.Size = New System.Drawing.Size(15, 15)
        Me.pbEnergyConservationQuestionmark.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbEnergyConservationQuestionmark.TabIndex = 161
        Me.pbEnergyConservationQuestionmark.TabStop = False
        '
        'chkEnrgConsAlrm
        '
        Me.chkEnrgConsAlrm.AutoSize = True
        Me.chkEnrgConsAlrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnrgConsAlrm.Location = New System.Drawing.Point(55, 22)
        Me.chkEnrgConsAlrm.Name = "chkEnrgConsAlrm"
        Me.chkEnrgConsAlrm.Size = New System.Drawing.Size(59, 17)
        Me.chkEnrgConsAlrm.TabIndex = 160
        Me.chkEnrgConsAlrm.Text = "Enable"
        Me.chkEnrgConsAlrm.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(-1, -1)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(184, 20)
        Me.Label24.TabIndex = 155
        Me.Label24.Text = "Energy Conservation"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(-1, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(184, 24)
        Me.Label25.TabIndex = 158
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlEnrgConsAlrm
        '
        Me.pnlEnrgConsAlrm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEnrgConsAlrm.Controls.Add(Me.txtEnrgConsAlrmOutDelay)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.txtEnrgConsAlrmInDelay)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.txtEnrgConsAlrmSashMax)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.cmboPresenceDetectedState)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.cmboPresenceSensorInput)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.Label34)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.Label33)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.Label31)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.Label30)
        Me.pnlEnrgConsAlrm.Controls.Add(Me.Label32)
        Me.pnlEnrgConsAlrm.Location = New System.Drawing.Point(-1, 41)
        Me.pnlEnrgConsAlrm.Name = "pnlEnrgConsAlrm"
        Me.pnlEnrgConsAlrm.Size = New System.Drawing.Size(184, 195)
        Me.pnlEnrgConsAlrm.TabIndex = 159
        '
        'txtEnrgConsAlrmOutDelay
        '
        Me.txtEnrgConsAlrmOutDelay.Enabled = False
        Me.txtEnrgConsAlrmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnrgConsAlrmOutDelay.Location = New System.Drawing.Point(116, 164)
        Me.txtEnrgConsAlrmOutDelay.Name = "txtEnrgConsAlrmOutDelay"
        Me.txtEnrgConsAlrmOutDelay.Size = New System.Drawing.Size(62, 23)
        Me.txtEnrgConsAlrmOutDelay.TabIndex = 115
        Me.txtEnrgConsAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEnrgConsAlrmInDelay
        '
        Me.txtEnrgConsAlrmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnrgConsAlrmInDelay.Location = New System.Drawing.Point(116, 126)
        Me.txtEnrgConsAlrmInDelay.Name = "txtEnrgConsAlrmInDelay"
        Me.txtEnrgConsAlrmInDelay.Size = New System.Drawing.Size(62, 23)
        Me.txtEnrgConsAlrmInDelay.TabIndex = 114
        Me.txtEnrgConsAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEnrgConsAlrmSashMax
        '
        Me.txtEnrgConsAlrmSashMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnrgConsAlrmSashMax.Location = New System.Drawing.Point(116, 87)
        Me.txtEnrgConsAlrmSashMax.Name = "txtEnrgConsAlrmSashMax"
        Me.txtEnrgConsAlrmSashMax.Size = New System.Drawing.Size(62, 23)
        Me.txtEnrgConsAlrmSashMax.TabIndex = 113
        Me.txtEnrgConsAlrmSashMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmboPresenceDetectedState
        '
        Me.cmboPresenceDetectedState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboPresenceDetectedState.FormattingEnabled = True
        Me.cmboPresenceDetectedState.Items.AddRange(New Object() {"Open", "Closed"})
        Me.cmboPresenceDetectedState.Location = New System.Drawing.Point(113, 47)
        Me.cmboPresenceDetectedState.Name = "cmboPresenceDetectedState"
        Me.cmboPresenceDetectedState.Size = New System.Drawing.Size(66, 24)
        Me.cmboPresenceDetectedState.TabIndex = 112
        '
        'cmboPresenceSensorInput
        '
        Me.cmboPresenceSensorInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboPresenceSensorInput.FormattingEnabled = True
        Me.cmboPresenceSensorInput.Items.AddRange(New Object() {"DI-1", "DI-2"})
        Me.cmboPresenceSensorInput.Location = New System.Drawing.Point(113, 8)
        Me.cmboPresenceSensorInput.Name = "cmboPresenceSensorInput"
        Me.cmboPresenceSensorInput.Size = New System.Drawing.Size(65, 24)
        Me.cmboPresenceSensorInput.TabIndex = 111
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(0, 155)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(184, 40)
        Me.Label34.TabIndex = 110
        Me.Label34.Text = "Alarm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Out_Delay (sec.)"
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(0, 116)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(184, 40)
        Me.Label33.TabIndex = 109
        Me.Label33.Text = "Alarm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In_Delay (sec.)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(0, 77)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(184, 40)
        Me.Label31.TabIndex = 108
        Me.Label31.Text = "Sash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Max Open %"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(0, 38)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(184, 40)
        Me.Label30.TabIndex = 107
        Me.Label30.Text = "Presence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detected State"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(0, -1)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(184, 40)
        Me.Label32.TabIndex = 106
        Me.Label32.Text = "Presence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sensor Input"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDI1SetpointSourceConnection
        '
        Me.lblDI1SetpointSourceConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDI1SetpointSourceConnection.Location = New System.Drawing.Point(16, 80)
        Me.lblDI1SetpointSourceConnection.Name = "lblDI1SetpointSourceConnection"
        Me.lblDI1SetpointSourceConnection.Size = New System.Drawing.Size(104, 23)
        Me.lblDI1SetpointSourceConnection.TabIndex = 135
        Me.lblDI1SetpointSourceConnection.Text = "Dry Contact"
        Me.lblDI1SetpointSourceConnection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl5000000046
        '
        Me.pnl5000000046.Controls.Add(Me.pnlFhAlarmBypassAndRebeep)
        Me.pnl5000000046.Controls.Add(Me.gbRebeep)
        Me.pnl5000000046.Controls.Add(Me.gbActuatorFaultAlarmSettings)
        Me.pnl5000000046.Location = New System.Drawing.Point(0, 308)
        Me.pnl5000000046.Name = "pnl5000000046"
        Me.pnl5000000046.Size = New System.Drawing.Size(1108, 196)
        Me.pnl5000000046.TabIndex = 154
        Me.pnl5000000046.Visible = False
        '
        'pnlFhAlarmBypassAndRebeep
        '
        Me.pnlFhAlarmBypassAndRebeep.Controls.Add(Me.gbMinVolAndFvStptDevPercent)
        Me.pnlFhAlarmBypassAndRebeep.Location = New System.Drawing.Point(4, 4)
        Me.pnlFhAlarmBypassAndRebeep.Name = "pnlFhAlarmBypassAndRebeep"
        Me.pnlFhAlarmBypassAndRebeep.Size = New System.Drawing.Size(508, 188)
        Me.pnlFhAlarmBypassAndRebeep.TabIndex = 150
        '
        'gbMinVolAndFvStptDevPercent
        '
        Me.gbMinVolAndFvStptDevPercent.Controls.Add(Me.chkSashClosedLedColor)
        Me.gbMinVolAndFvStptDevPercent.Controls.Add(Me.Label14)
        Me.gbMinVolAndFvStptDevPercent.Controls.Add(Me.txtMinVolAndFvStptDevPercent)
        Me.gbMinVolAndFvStptDevPercent.Controls.Add(Me.pbQuestionMark)
        Me.gbMinVolAndFvStptDevPercent.Controls.Add(Me.pnlFaceVelocityAlarmBypassDelay)
        Me.gbMinVolAndFvStptDevPercent.Controls.Add(Me.TextBox1)
        Me.gbMinVolAndFvStptDevPercent.Controls.Add(Me.Label23)
        Me.gbMinVolAndFvStptDevPercent.Controls.Add(Me.chkEnableFaceVelocityAlarmBypass)
        Me.gbMinVolAndFvStptDevPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMinVolAndFvStptDevPercent.Location = New System.Drawing.Point(4, 4)
        Me.gbMinVolAndFvStptDevPercent.Name = "gbMinVolAndFvStptDevPercent"
        Me.gbMinVolAndFvStptDevPercent.Size = New System.Drawing.Size(496, 172)
        Me.gbMinVolAndFvStptDevPercent.TabIndex = 151
        Me.gbMinVolAndFvStptDevPercent.TabStop = False
        '
        'chkSashClosedLedColor
        '
        Me.chkSashClosedLedColor.AutoSize = True
        Me.chkSashClosedLedColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSashClosedLedColor.Location = New System.Drawing.Point(4, 132)
        Me.chkSashClosedLedColor.Name = "chkSashClosedLedColor"
        Me.chkSashClosedLedColor.Size = New System.Drawing.Size(446, 21)
        Me.chkSashClosedLedColor.TabIndex = 140
        Me.chkSashClosedLedColor.Text = "Change Display Status Indicator from Green to Yellow when active."
        Me.chkSashClosedLedColor.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(380, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 17)
        Me.Label14.TabIndex = 77
        Me.Label14.Text = "%"
        '
        'txtMinVolAndFvStptDevPercent
        '
        Me.txtMinVolAndFvStptDevPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinVolAndFvStptDevPercent.Location = New System.Drawing.Point(344, 64)
        Me.txtMinVolAndFvStptDevPercent.Name = "txtMinVolAndFvStptDevPercent"
        Me.txtMinVolAndFvStptDevPercent.Size = New System.Drawing.Size(34, 23)
        Me.txtMinVolAndFvStptDevPercent.TabIndex = 57
        Me.txtMinVolAndFvStptDevPercent.Text = "20"
        Me.txtMinVolAndFvStptDevPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtMinVolAndFvStptDevPercent, "This setting has a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "minimum 10% and a Maximum of 20%")
        '
        'pbQuestionMark
        '
        Me.pbQuestionMark.BackColor = System.Drawing.Color.Black
        Me.pbQuestionMark.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbQuestionMark.Image = My.Resources.Resources.Question
        Me.pbQuestionMark.InitialImage = My.Resources.Resources.Question
        Me.pbQuestionMark.Location = New System.Drawing.Point(472, 12)
        Me.pbQuestionMark.Name = "pbQuestionMark"
        Me.pbQuestionMark.Size = New System.Drawing.Size(20, 20)
        Me.pbQuestionMark.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbQuestionMark.TabIndex = 139
        Me.pbQuestionMark.TabStop = False
        '
        'pnlFaceVelocityAlarmBypassDelay
        '
        Me.pnlFaceVelocityAlarmBypassDelay.Controls.Add(Me.lblMinVolHighFvAlarmBypassInDelay)
        Me.pnlFaceVelocityAlarmBypassDelay.Controls.Add(Me.txtMinVolHighFvAlarmBypassInDelay)
        Me.pnlFaceVelocityAlarmBypassDelay.Controls.Add(Me.Label16)
        Me.pnlFaceVelocityAlarmBypassDelay.Location = New System.Drawing.Point(332, 88)
        Me.pnlFaceVelocityAlarmBypassDelay.Name = "pnlFaceVelocityAlarmBypassDelay"
        Me.pnlFaceVelocityAlarmBypassDelay.Size = New System.Drawing.Size(156, 48)
        Me.pnlFaceVelocityAlarmBypassDelay.TabIndex = 138
        Me.pnlFaceVelocityAlarmBypassDelay.Visible = False
        '
        'lblMinVolHighFvAlarmBypassInDelay
        '
        Me.lblMinVolHighFvAlarmBypassInDelay.AutoSize = True
        Me.lblMinVolHighFvAlarmBypassInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinVolHighFvAlarmBypassInDelay.Location = New System.Drawing.Point(4, 4)
        Me.lblMinVolHighFvAlarmBypassInDelay.Name = "lblMinVolHighFvAlarmBypassInDelay"
        Me.lblMinVolHighFvAlarmBypassInDelay.Size = New System.Drawing.Size(138, 17)
        Me.lblMinVolHighFvAlarmBypassInDelay.TabIndex = 1
        Me.lblMinVolHighFvAlarmBypassInDelay.Text = "Alarm Bypass Delay:"
        '
        'txtMinVolHighFvAlarmBypassInDelay
        '
        Me.txtMinVolHighFvAlarmBypassInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinVolHighFvAlarmBypassInDelay.Location = New System.Drawing.Point(156, 1)
        Me.txtMinVolHighFvAlarmBypassInDelay.Name = "txtMinVolHighFvAlarmBypassInDelay"
        Me.txtMinVolHighFvAlarmBypassInDelay.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMinVolHighFvAlarmBypassInDelay.Size = New System.Drawing.Size(68, 23)
        Me.txtMinVolHighFvAlarmBypassInDelay.TabIndex = 71
        Me.txtMinVolHighFvAlarmBypassInDelay.Text = "9999"
        Me.txtMinVolHighFvAlarmBypassInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(228, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 17)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "second(s)"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(32, 52)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(356, 116)
        Me.TextBox1.TabIndex = 137
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(257, 17)
        Me.Label23.TabIndex = 79
        Me.Label23.Text = "Face Velocity High Alarm Override"
        '
        'chkEnableFaceVelocityAlarmBypass
        '
        Me.chkEnableFaceVelocityAlarmBypass.AutoSize = True
        Me.chkEnableFaceVelocityAlarmBypass.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableFaceVelocityAlarmBypass.Location = New System.Drawing.Point(4, 32)
        Me.chkEnableFaceVelocityAlarmBypass.Name = "chkEnableFaceVelocityAlarmBypass"
        Me.chkEnableFaceVelocityAlarmBypass.Size = New System.Drawing.Size(71, 21)
        Me.chkEnableFaceVelocityAlarmBypass.TabIndex = 56
        Me.chkEnableFaceVelocityAlarmBypass.Text = "Enable"
        Me.chkEnableFaceVelocityAlarmBypass.UseVisualStyleBackColor = True
        '
        'gbRebeep
        '
        Me.gbRebeep.Controls.Add(Me.Label22)
        Me.gbRebeep.Controls.Add(Me.chkReBeepEnable)
        Me.gbRebeep.Controls.Add(Me.lblReBeepIntMins)
        Me.gbRebeep.Controls.Add(Me.lblReBeepExpMins)
        Me.gbRebeep.Controls.Add(Me.txtReBeepIntMins)
        Me.gbRebeep.Controls.Add(Me.txtReBeepExpMins)
        Me.gbRebeep.Controls.Add(Me.Label13)
        Me.gbRebeep.Controls.Add(Me.Label12)
        Me.gbRebeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRebeep.Location = New System.Drawing.Point(512, 8)
        Me.gbRebeep.Name = "gbRebeep"
        Me.gbRebeep.Size = New System.Drawing.Size(292, 172)
        Me.gbRebeep.TabIndex = 106
        Me.gbRebeep.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(4, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(163, 17)
        Me.Label22.TabIndex = 80
        Me.Label22.Text = "Alarm Mute Reminder"
        '
        'chkReBeepEnable
        '
        Me.chkReBeepEnable.AutoSize = True
        Me.chkReBeepEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReBeepEnable.Location = New System.Drawing.Point(8, 36)
        Me.chkReBeepEnable.Name = "chkReBeepEnable"
        Me.chkReBeepEnable.Size = New System.Drawing.Size(71, 21)
        Me.chkReBeepEnable.TabIndex = 58
        Me.chkReBeepEnable.Text = "Enable"
        Me.chkReBeepEnable.UseVisualStyleBackColor = True
        '
        'lblReBeepIntMins
        '
        Me.lblReBeepIntMins.AutoSize = True
        Me.lblReBeepIntMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReBeepIntMins.Location = New System.Drawing.Point(36, 72)
        Me.lblReBeepIntMins.Name = "lblReBeepIntMins"
        Me.lblReBeepIntMins.Size = New System.Drawing.Size(123, 17)
        Me.lblReBeepIntMins.TabIndex = 2
        Me.lblReBeepIntMins.Text = "Reminder Interval:"
        '
        'lblReBeepExpMins
        '
        Me.lblReBeepExpMins.AutoSize = True
        Me.lblReBeepExpMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReBeepExpMins.Location = New System.Drawing.Point(8, 96)
        Me.lblReBeepExpMins.Name = "lblReBeepExpMins"
        Me.lblReBeepExpMins.Size = New System.Drawing.Size(149, 17)
        Me.lblReBeepExpMins.TabIndex = 3
        Me.lblReBeepExpMins.Text = "Alarm Mute Expiration:"
        '
        'txtReBeepIntMins
        '
        Me.txtReBeepIntMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReBeepIntMins.Location = New System.Drawing.Point(160, 69)
        Me.txtReBeepIntMins.Name = "txtReBeepIntMins"
        Me.txtReBeepIntMins.Size = New System.Drawing.Size(48, 23)
        Me.txtReBeepIntMins.TabIndex = 59
        Me.txtReBeepIntMins.Text = "999"
        Me.txtReBeepIntMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtReBeepExpMins
        '
        Me.txtReBeepExpMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReBeepExpMins.Location = New System.Drawing.Point(160, 93)
        Me.txtReBeepExpMins.Name = "txtReBeepExpMins"
        Me.txtReBeepExpMins.Size = New System.Drawing.Size(48, 23)
        Me.txtReBeepExpMins.TabIndex = 60
        Me.txtReBeepExpMins.Text = "9999"
        Me.txtReBeepExpMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(212, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 17)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "minute(s)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(212, 95)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 17)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = "minute(s)"
        '
        'gbActuatorFaultAlarmSettings
        '
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label21)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.chkActuatorFaultAlarmEnable)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label17)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label11)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label19)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label18)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.txtActuatorFaultDev)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.txtActuatorFaultInDelay)
        Me.gbActuatorFaultAlarmSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbActuatorFaultAlarmSettings.Location = New System.Drawing.Point(812, 8)
        Me.gbActuatorFaultAlarmSettings.Name = "gbActuatorFaultAlarmSettings"
        Me.gbActuatorFaultAlarmSettings.Size = New System.Drawing.Size(292, 172)
        Me.gbActuatorFaultAlarmSettings.TabIndex = 151
        Me.gbActuatorFaultAlarmSettings.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(4, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(156, 17)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "Actuator Fault Alarm"
        '
        'chkActuatorFaultAlarmEnable
        '
        Me.chkActuatorFaultAlarmEnable.AutoSize = True
        Me.chkActuatorFaultAlarmEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActuatorFaultAlarmEnable.Location = New System.Drawing.Point(8, 36)
        Me.chkActuatorFaultAlarmEnable.Name = "chkActuatorFaultAlarmEnable"
        Me.chkActuatorFaultAlarmEnable.Size = New System.Drawing.Size(71, 21)
        Me.chkActuatorFaultAlarmEnable.TabIndex = 61
        Me.chkActuatorFaultAlarmEnable.Text = "Enable"
        Me.chkActuatorFaultAlarmEnable.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(64, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 17)
        Me.Label17.TabIndex = 80
        Me.Label17.Text = "Alarm inDelay:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(35, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Actuator Deviation:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(206, 97)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 17)
        Me.Label19.TabIndex = 79
        Me.Label19.Text = "sec."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(206, 73)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 17)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "%"
        '
        'txtActuatorFaultDev
        '
        Me.txtActuatorFaultDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActuatorFaultDev.Location = New System.Drawing.Point(166, 69)
        Me.txtActuatorFaultDev.Name = "txtActuatorFaultDev"
        Me.txtActuatorFaultDev.Size = New System.Drawing.Size(36, 23)
        Me.txtActuatorFaultDev.TabIndex = 62
        Me.txtActuatorFaultDev.Text = "999"
        '
        'txtActuatorFaultInDelay
        '
        Me.txtActuatorFaultInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActuatorFaultInDelay.Location = New System.Drawing.Point(166, 93)
        Me.txtActuatorFaultInDelay.Name = "txtActuatorFaultInDelay"
        Me.txtActuatorFaultInDelay.Size = New System.Drawing.Size(36, 23)
        Me.txtActuatorFaultInDelay.TabIndex = 63
        Me.txtActuatorFaultInDelay.Text = "9999"
        Me.ToolTip1.SetToolTip(Me.txtActuatorFaultInDelay, "inactive to active delay time in seconds")
        '
        'chkSashSensorFaultEnable
        '
        Me.chkSashSensorFaultEnable.AutoSize = True
        Me.chkSashSensorFaultEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSashSensorFaultEnable.Location = New System.Drawing.Point(876, 66)
        Me.chkSashSensorFaultEnable.Name = "chkSashSensorFaultEnable"
        Me.chkSashSensorFaultEnable.Size = New System.Drawing.Size(59, 17)
        Me.chkSashSensorFaultEnable.TabIndex = 6
        Me.chkSashSensorFaultEnable.Text = "Enable"
        Me.chkSashSensorFaultEnable.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(871, 62)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 24)
        Me.Label20.TabIndex = 153
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashSensorFaultAlarm
        '
        Me.lblSashSensorFaultAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashSensorFaultAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashSensorFaultAlarm.Location = New System.Drawing.Point(871, 85)
        Me.lblSashSensorFaultAlarm.Name = "lblSashSensorFaultAlarm"
        Me.lblSashSensorFaultAlarm.Size = New System.Drawing.Size(65, 195)
        Me.lblSashSensorFaultAlarm.TabIndex = 152
        Me.lblSashSensorFaultAlarm.Text = "Sash Sensor Fault Alarm"
        Me.lblSashSensorFaultAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkvav0123_Cfg_sashpositionalarm_enable
        '
        Me.chkvav0123_Cfg_sashpositionalarm_enable.AutoSize = True
        Me.chkvav0123_Cfg_sashpositionalarm_enable.Location = New System.Drawing.Point(803, 66)
        Me.chkvav0123_Cfg_sashpositionalarm_enable.Name = "chkvav0123_Cfg_sashpositionalarm_enable"
        Me.chkvav0123_Cfg_sashpositionalarm_enable.Size = New System.Drawing.Size(59, 17)
        Me.chkvav0123_Cfg_sashpositionalarm_enable.TabIndex = 5
        Me.chkvav0123_Cfg_sashpositionalarm_enable.Text = "Enable"
        Me.chkvav0123_Cfg_sashpositionalarm_enable.UseVisualStyleBackColor = True
        '
        'chkvav0123_Cfg_cfmDevalarm_enable
        '
        Me.chkvav0123_Cfg_cfmDevalarm_enable.AutoSize = True
        Me.chkvav0123_Cfg_cfmDevalarm_enable.Location = New System.Drawing.Point(699, 66)
        Me.chkvav0123_Cfg_cfmDevalarm_enable.Name = "chkvav0123_Cfg_cfmDevalarm_enable"
        Me.chkvav0123_Cfg_cfmDevalarm_enable.Size = New System.Drawing.Size(59, 17)
        Me.chkvav0123_Cfg_cfmDevalarm_enable.TabIndex = 4
        Me.chkvav0123_Cfg_cfmDevalarm_enable.Text = "Enable"
        Me.chkvav0123_Cfg_cfmDevalarm_enable.UseVisualStyleBackColor = True
        '
        'chkvav0123_Cfg_cfmAlarm_enable
        '
        Me.chkvav0123_Cfg_cfmAlarm_enable.AutoSize = True
        Me.chkvav0123_Cfg_cfmAlarm_enable.Location = New System.Drawing.Point(564, 66)
        Me.chkvav0123_Cfg_cfmAlarm_enable.Name = "chkvav0123_Cfg_cfmAlarm_enable"
        Me.chkvav0123_Cfg_cfmAlarm_enable.Size = New System.Drawing.Size(59, 17)
        Me.chkvav0123_Cfg_cfmAlarm_enable.TabIndex = 3
        Me.chkvav0123_Cfg_cfmAlarm_enable.Text = "Enable"
        Me.chkvav0123_Cfg_cfmAlarm_enable.UseVisualStyleBackColor = True
        '
        'chkvav0123_Cfg_fvdevAlarm_enable
        '
        Me.chkvav0123_Cfg_fvdevAlarm_enable.AutoSize = True
        Me.chkvav0123_Cfg_fvdevAlarm_enable.Location = New System.Drawing.Point(424, 68)
        Me.chkvav0123_Cfg_fvdevAlarm_enable.Name = "chkvav0123_Cfg_fvdevAlarm_enable"
        Me.chkvav0123_Cfg_fvdevAlarm_enable.Size = New System.Drawing.Size(59, 17)
        Me.chkvav0123_Cfg_fvdevAlarm_enable.TabIndex = 2
        Me.chkvav0123_Cfg_fvdevAlarm_enable.Text = "Enable"
        Me.chkvav0123_Cfg_fvdevAlarm_enable.UseVisualStyleBackColor = True
        '
        'chkvav0123_Cfg_fvAlarm_enable
        '
        Me.chkvav0123_Cfg_fvAlarm_enable.AutoSize = True
        Me.chkvav0123_Cfg_fvAlarm_enable.Location = New System.Drawing.Point(284, 66)
        Me.chkvav0123_Cfg_fvAlarm_enable.Name = "chkvav0123_Cfg_fvAlarm_enable"
        Me.chkvav0123_Cfg_fvAlarm_enable.Size = New System.Drawing.Size(59, 17)
        Me.chkvav0123_Cfg_fvAlarm_enable.TabIndex = 1
        Me.chkvav0123_Cfg_fvAlarm_enable.Text = "Enable"
        Me.chkvav0123_Cfg_fvAlarm_enable.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(128, 62)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(120, 42)
        Me.Label60.TabIndex = 14
        Me.Label60.Text = "DI-2"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 62)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(120, 42)
        Me.Label61.TabIndex = 13
        Me.Label61.Text = "DI-1"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PnlDI2
        '
        Me.PnlDI2.Controls.Add(Me.lbldi1CfgLcdMessage)
        Me.PnlDI2.Controls.Add(Me.Label66)
        Me.PnlDI2.Controls.Add(Me.Label64)
        Me.PnlDI2.Controls.Add(Me.Label68)
        Me.PnlDI2.Controls.Add(Me.Label15)
        Me.PnlDI2.Location = New System.Drawing.Point(128, 104)
        Me.PnlDI2.Name = "PnlDI2"
        Me.PnlDI2.Size = New System.Drawing.Size(120, 112)
        Me.PnlDI2.TabIndex = 149
        '
        'lbldi1CfgLcdMessage
        '
        Me.lbldi1CfgLcdMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldi1CfgLcdMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi1CfgLcdMessage.Location = New System.Drawing.Point(0, 0)
        Me.lbldi1CfgLcdMessage.Name = "lbldi1CfgLcdMessage"
        Me.lbldi1CfgLcdMessage.Size = New System.Drawing.Size(120, 23)
        Me.lbldi1CfgLcdMessage.TabIndex = 133
        Me.lbldi1CfgLcdMessage.Text = "WWWWWWWW"
        Me.lbldi1CfgLcdMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(0, 88)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(120, 23)
        Me.Label66.TabIndex = 96
        Me.Label66.Text = "CLOSE"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(0, 44)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(120, 23)
        Me.Label64.TabIndex = 92
        Me.Label64.Text = "OPEN"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(0, 66)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(120, 23)
        Me.Label68.TabIndex = 94
        Me.Label68.Text = "CLOSE"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 23)
        Me.Label15.TabIndex = 90
        Me.Label15.Text = "OPEN"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlDI1
        '
        Me.PnlDI1.Controls.Add(Me.lbldi0CfgLcdMessage)
        Me.PnlDI1.Controls.Add(Me.Label63)
        Me.PnlDI1.Controls.Add(Me.Label67)
        Me.PnlDI1.Controls.Add(Me.Label70)
        Me.PnlDI1.Controls.Add(Me.Label65)
        Me.PnlDI1.Location = New System.Drawing.Point(8, 104)
        Me.PnlDI1.Name = "PnlDI1"
        Me.PnlDI1.Size = New System.Drawing.Size(120, 112)
        Me.PnlDI1.TabIndex = 148
        '
        'lbldi0CfgLcdMessage
        '
        Me.lbldi0CfgLcdMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldi0CfgLcdMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi0CfgLcdMessage.Location = New System.Drawing.Point(0, 0)
        Me.lbldi0CfgLcdMessage.Name = "lbldi0CfgLcdMessage"
        Me.lbldi0CfgLcdMessage.Size = New System.Drawing.Size(120, 23)
        Me.lbldi0CfgLcdMessage.TabIndex = 134
        Me.lbldi0CfgLcdMessage.Text = "WWWWWWWW"
        Me.lbldi0CfgLcdMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(0, 22)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(120, 23)
        Me.Label63.TabIndex = 89
        Me.Label63.Text = "OPEN"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(0, 88)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(120, 23)
        Me.Label67.TabIndex = 95
        Me.Label67.Text = "CLOSE"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(0, 66)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(120, 23)
        Me.Label70.TabIndex = 93
        Me.Label70.Text = "OPEN"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(0, 44)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(120, 23)
        Me.Label65.TabIndex = 91
        Me.Label65.Text = "CLOSE"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAlarmHighLowSashDeviation
        '
        Me.pnlAlarmHighLowSashDeviation.Controls.Add(Me.txt_vav0_Cfg_sashpositionalarm_upper_limit)
        Me.pnlAlarmHighLowSashDeviation.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_indelay)
        Me.pnlAlarmHighLowSashDeviation.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_outdelay)
        Me.pnlAlarmHighLowSashDeviation.Controls.Add(Me.txt_vav1_Cfg_sashpositionalarm_upper_limit)
        Me.pnlAlarmHighLowSashDeviation.Controls.Add(Me.txt_vav2_Cfg_sashpositionalarm_upper_limit)
        Me.pnlAlarmHighLowSashDeviation.Controls.Add(Me.txt_vav3_Cfg_sashpositionalarm_upper_limit)
        Me.pnlAlarmHighLowSashDeviation.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_enable)
        Me.pnlAlarmHighLowSashDeviation.Location = New System.Drawing.Point(799, 126)
        Me.pnlAlarmHighLowSashDeviation.Name = "pnlAlarmHighLowSashDeviation"
        Me.pnlAlarmHighLowSashDeviation.Size = New System.Drawing.Size(73, 160)
        Me.pnlAlarmHighLowSashDeviation.TabIndex = 147
        '
        'txt_vav0_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Enabled = False
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(0, 0)
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav0_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.TabIndex = 51
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_sashpositionalarm_indelay
        '
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Location = New System.Drawing.Point(0, 110)
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Name = "txtvav0123_Cfg_sashpositionalarm_indelay"
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Size = New System.Drawing.Size(72, 23)
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.TabIndex = 54
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_sashpositionalarm_outdelay
        '
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Location = New System.Drawing.Point(0, 88)
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Name = "txtvav0123_Cfg_sashpositionalarm_outdelay"
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Size = New System.Drawing.Size(72, 23)
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.TabIndex = 55
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Enabled = False
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(0, 22)
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav1_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.TabIndex = 52
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Enabled = False
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(0, 44)
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav2_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.TabIndex = 53
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Enabled = False
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(0, 66)
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav3_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.TabIndex = 53
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_sashpositionalarm_enable
        '
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Location = New System.Drawing.Point(0, 132)
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Name = "txtvav0123_Cfg_sashpositionalarm_enable"
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Size = New System.Drawing.Size(72, 23)
        Me.txtvav0123_Cfg_sashpositionalarm_enable.TabIndex = 55
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Visible = False
        '
        'pnlAlarmHighLowVolumeDeviation
        '
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txt_vav0_Cfg_cfmDevalarm_upper_limit)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txt_vav1_Cfg_cfmDevalarm_upper_limit)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txt_vav2_Cfg_cfmDevalarm_upper_limit)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txt_vav3_Cfg_cfmDevalarm_upper_limit)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_indelay)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_outdelay)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txt_vav0_Cfg_cfmDevalarm_lower_limit)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txt_vav1_Cfg_cfmDevalarm_lower_limit)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txt_vav2_Cfg_cfmDevalarm_lower_limit)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txt_vav3_Cfg_cfmDevalarm_lower_limit)
        Me.pnlAlarmHighLowVolumeDeviation.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_enable)
        Me.pnlAlarmHighLowVolumeDeviation.Location = New System.Drawing.Point(656, 126)
        Me.pnlAlarmHighLowVolumeDeviation.Name = "pnlAlarmHighLowVolumeDeviation"
        Me.pnlAlarmHighLowVolumeDeviation.Size = New System.Drawing.Size(143, 160)
        Me.pnlAlarmHighLowVolumeDeviation.TabIndex = 146
        '
        'txt_vav0_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Enabled = False
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(0, 0)
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav0_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(70, 23)
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.TabIndex = 40
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Enabled = False
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(0, 22)
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav1_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(70, 23)
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.TabIndex = 42
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Enabled = False
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(0, 44)
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav2_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(70, 23)
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.TabIndex = 44
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Enabled = False
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(0, 66)
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav3_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(70, 23)
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.TabIndex = 46
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_cfmDevalarm_indelay
        '
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Location = New System.Drawing.Point(0, 110)
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Name = "txtvav0123_Cfg_cfmDevalarm_indelay"
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Size = New System.Drawing.Size(143, 23)
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.TabIndex = 49
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_cfmDevalarm_outdelay
        '
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Location = New System.Drawing.Point(0, 88)
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Name = "txtvav0123_Cfg_cfmDevalarm_outdelay"
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Size = New System.Drawing.Size(143, 23)
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.TabIndex = 48
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Enabled = False
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(70, 0)
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav0_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(73, 23)
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.TabIndex = 41
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Enabled = False
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(70, 22)
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav1_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(73, 23)
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.TabIndex = 43
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Enabled = False
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(70, 44)
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav2_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(73, 23)
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.TabIndex = 45
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Enabled = False
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(70, 66)
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav3_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(73, 23)
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.TabIndex = 47
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_cfmDevalarm_enable
        '
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Location = New System.Drawing.Point(0, 132)
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Name = "txtvav0123_Cfg_cfmDevalarm_enable"
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Size = New System.Drawing.Size(143, 23)
        Me.txtvav0123_Cfg_cfmDevalarm_enable.TabIndex = 50
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Visible = False
        '
        'pnlAlarmHighLowVelocityDeviation
        '
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txt_vav0_Cfg_fvdevAlarm_upper_limit)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txt_vav3_Cfg_fvdevAlarm_upper_limit)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txt_vav2_Cfg_fvdevAlarm_upper_limit)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txt_vav1_Cfg_fvdevAlarm_upper_limit)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_indelay)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_outdelay)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txt_vav0_Cfg_fvdevAlarm_lower_limit)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txt_vav1_Cfg_fvdevAlarm_lower_limit)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txt_vav2_Cfg_fvdevAlarm_lower_limit)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txt_vav3_Cfg_fvdevAlarm_lower_limit)
        Me.pnlAlarmHighLowVelocityDeviation.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_enable)
        Me.pnlAlarmHighLowVelocityDeviation.Location = New System.Drawing.Point(380, 126)
        Me.pnlAlarmHighLowVelocityDeviation.Name = "pnlAlarmHighLowVelocityDeviation"
        Me.pnlAlarmHighLowVelocityDeviation.Size = New System.Drawing.Size(144, 160)
        Me.pnlAlarmHighLowVelocityDeviation.TabIndex = 145
        '
        'txt_vav0_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Enabled = False
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(0, 0)
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav0_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.TabIndex = 18
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Enabled = False
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(0, 66)
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav3_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.TabIndex = 24
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Enabled = False
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(0, 44)
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav2_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.TabIndex = 22
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Enabled = False
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(0, 22)
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav1_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.TabIndex = 20
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_fvdevAlarm_indelay
        '
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Location = New System.Drawing.Point(0, 110)
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Name = "txtvav0123_Cfg_fvdevAlarm_indelay"
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Size = New System.Drawing.Size(144, 23)
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.TabIndex = 27
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_fvdevAlarm_outdelay
        '
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Location = New System.Drawing.Point(0, 88)
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Name = "txtvav0123_Cfg_fvdevAlarm_outdelay"
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Size = New System.Drawing.Size(144, 23)
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.TabIndex = 26
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Enabled = False
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(72, 0)
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav0_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.TabIndex = 19
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Enabled = False
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(72, 22)
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav1_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.TabIndex = 21
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Enabled = False
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(72, 44)
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav2_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.TabIndex = 23
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Enabled = False
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(72, 66)
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav3_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(72, 23)
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.TabIndex = 25
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_fvdevAlarm_enable
        '
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Location = New System.Drawing.Point(0, 132)
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Name = "txtvav0123_Cfg_fvdevAlarm_enable"
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Size = New System.Drawing.Size(144, 23)
        Me.txtvav0123_Cfg_fvdevAlarm_enable.TabIndex = 28
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Visible = False
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(8, 43)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(240, 20)
        Me.Label84.TabIndex = 26
        Me.Label84.Text = "Digital Inputs"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAlarmHighLowVolume
        '
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txt_vav0_Cfg_cfmAlarm_lower_limit)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_indelay)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_outdelay)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_enable)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txt_vav2_Cfg_cfmAlarm_lower_limit)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txt_vav3_Cfg_cfmAlarm_upper_limit)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txt_vav2_Cfg_cfmAlarm_upper_limit)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txt_vav1_Cfg_cfmAlarm_upper_limit)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txt_vav1_Cfg_cfmAlarm_lower_limit)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txt_vav0_Cfg_cfmAlarm_upper_limit)
        Me.pnlAlarmHighLowVolume.Controls.Add(Me.txt_vav3_Cfg_cfmAlarm_lower_limit)
        Me.pnlAlarmHighLowVolume.Location = New System.Drawing.Point(524, 126)
        Me.pnlAlarmHighLowVolume.Name = "pnlAlarmHighLowVolume"
        Me.pnlAlarmHighLowVolume.Size = New System.Drawing.Size(132, 160)
        Me.pnlAlarmHighLowVolume.TabIndex = 144
        '
        'txt_vav0_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Enabled = False
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(0, 0)
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Name = "txt_vav0_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 23)
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.TabIndex = 29
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_cfmAlarm_indelay
        '
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Location = New System.Drawing.Point(0, 110)
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Name = "txtvav0123_Cfg_cfmAlarm_indelay"
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Size = New System.Drawing.Size(132, 23)
        Me.txtvav0123_Cfg_cfmAlarm_indelay.TabIndex = 38
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_cfmAlarm_outdelay
        '
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Location = New System.Drawing.Point(0, 88)
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Name = "txtvav0123_Cfg_cfmAlarm_outdelay"
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Size = New System.Drawing.Size(132, 23)
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.TabIndex = 37
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_cfmAlarm_enable
        '
        Me.txtvav0123_Cfg_cfmAlarm_enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_cfmAlarm_enable.Location = New System.Drawing.Point(0, 132)
        Me.txtvav0123_Cfg_cfmAlarm_enable.Name = "txtvav0123_Cfg_cfmAlarm_enable"
        Me.txtvav0123_Cfg_cfmAlarm_enable.Size = New System.Drawing.Size(132, 23)
        Me.txtvav0123_Cfg_cfmAlarm_enable.TabIndex = 39
        Me.txtvav0123_Cfg_cfmAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvav0123_Cfg_cfmAlarm_enable.Visible = False
        '
        'txt_vav2_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Enabled = False
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(0, 44)
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Name = "txt_vav2_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 23)
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.TabIndex = 33
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Enabled = False
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(64, 66)
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Name = "txt_vav3_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(68, 23)
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.TabIndex = 36
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Enabled = False
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(64, 44)
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Name = "txt_vav2_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(68, 23)
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.TabIndex = 34
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Enabled = False
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(64, 22)
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Name = "txt_vav1_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(68, 23)
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.TabIndex = 32
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Enabled = False
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(0, 22)
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Name = "txt_vav1_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 23)
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.TabIndex = 31
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Enabled = False
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(64, 0)
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Name = "txt_vav0_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(68, 23)
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.TabIndex = 30
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Enabled = False
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(0, 66)
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Name = "txt_vav3_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 23)
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.TabIndex = 35
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnlAlarmHighLowVelocity
        '
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txt_vav0_Cfg_fvAlarm_upper_limit)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txt_vav1_Cfg_fvAlarm_upper_limit)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txt_vav2_Cfg_fvAlarm_upper_limit)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txt_vav3_Cfg_fvAlarm_upper_limit)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txt_vav3_Cfg_fvAlarm_lower_limit)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txt_vav2_Cfg_fvAlarm_lower_limit)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txt_vav1_Cfg_fvAlarm_lower_limit)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txt_vav0_Cfg_fvAlarm_lower_limit)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_indelay)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_outdelay)
        Me.pnlAlarmHighLowVelocity.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_enable)
        Me.pnlAlarmHighLowVelocity.Location = New System.Drawing.Point(248, 126)
        Me.pnlAlarmHighLowVelocity.Name = "pnlAlarmHighLowVelocity"
        Me.pnlAlarmHighLowVelocity.Size = New System.Drawing.Size(132, 160)
        Me.pnlAlarmHighLowVelocity.TabIndex = 143
        '
        'txt_vav0_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Enabled = False
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(64, 0)
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Name = "txt_vav0_Cfg_fvAlarm_upper_limit"
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(68, 23)
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.TabIndex = 8
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Enabled = False
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(64, 22)
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Name = "txt_vav1_Cfg_fvAlarm_upper_limit"
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(68, 23)
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.TabIndex = 10
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Enabled = False
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(64, 44)
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Name = "txt_vav2_Cfg_fvAlarm_upper_limit"
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(68, 23)
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.TabIndex = 12
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Enabled = False
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(64, 66)
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Name = "txt_vav3_Cfg_fvAlarm_upper_limit"
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(68, 23)
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.TabIndex = 14
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Enabled = False
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(0, 66)
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Name = "txt_vav3_Cfg_fvAlarm_lower_limit"
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 23)
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.TabIndex = 13
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Enabled = False
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(0, 44)
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Name = "txt_vav2_Cfg_fvAlarm_lower_limit"
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 23)
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.TabIndex = 11
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Enabled = False
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(0, 22)
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Name = "txt_vav1_Cfg_fvAlarm_lower_limit"
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 23)
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.TabIndex = 9
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Enabled = False
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(0, 0)
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Name = "txt_vav0_Cfg_fvAlarm_lower_limit"
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 23)
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.TabIndex = 7
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_fvAlarm_indelay
        '
        Me.txtvav0123_Cfg_fvAlarm_indelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_fvAlarm_indelay.Location = New System.Drawing.Point(0, 110)
        Me.txtvav0123_Cfg_fvAlarm_indelay.Name = "txtvav0123_Cfg_fvAlarm_indelay"
        Me.txtvav0123_Cfg_fvAlarm_indelay.Size = New System.Drawing.Size(132, 23)
        Me.txtvav0123_Cfg_fvAlarm_indelay.TabIndex = 16
        Me.txtvav0123_Cfg_fvAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_fvAlarm_outdelay
        '
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Location = New System.Drawing.Point(0, 88)
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Name = "txtvav0123_Cfg_fvAlarm_outdelay"
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Size = New System.Drawing.Size(132, 23)
        Me.txtvav0123_Cfg_fvAlarm_outdelay.TabIndex = 15
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtvav0123_Cfg_fvAlarm_enable
        '
        Me.txtvav0123_Cfg_fvAlarm_enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvav0123_Cfg_fvAlarm_enable.Location = New System.Drawing.Point(0, 132)
        Me.txtvav0123_Cfg_fvAlarm_enable.Name = "txtvav0123_Cfg_fvAlarm_enable"
        Me.txtvav0123_Cfg_fvAlarm_enable.Size = New System.Drawing.Size(132, 23)
        Me.txtvav0123_Cfg_fvAlarm_enable.TabIndex = 17
        Me.txtvav0123_Cfg_fvAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtvav0123_Cfg_fvAlarm_enable.Visible = False
        '
        'Label73
        '
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(84, 214)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(164, 23)
        Me.Label73.TabIndex = 99
        Me.Label73.Text = "Alarm Out Delay (sec.)"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(452, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 22)
        Me.Label7.TabIndex = 142
        Me.Label7.Text = "(-)Stpt %"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(379, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 24)
        Me.Label8.TabIndex = 141
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(379, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 20)
        Me.Label9.TabIndex = 139
        Me.Label9.Text = "Setpoint Deviation"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(379, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 22)
        Me.Label10.TabIndex = 140
        Me.Label10.Text = "(+)Stpt %"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(725, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 22)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "(-)Stpt %"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(655, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 24)
        Me.Label5.TabIndex = 135
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(799, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 24)
        Me.Label3.TabIndex = 134
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(524, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 24)
        Me.Label2.TabIndex = 134
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(248, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 24)
        Me.Label1.TabIndex = 133
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(84, 236)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(164, 23)
        Me.Label76.TabIndex = 98
        Me.Label76.Text = "Alarm In Delay (sec.)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(655, 85)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(144, 20)
        Me.Label47.TabIndex = 11
        Me.Label47.Text = "Setpoint Deviation"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(248, 85)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 41)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "Low Velocity"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(312, 85)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(68, 41)
        Me.Label55.TabIndex = 19
        Me.Label55.Text = "High Velocity"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(524, 85)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 41)
        Me.Label53.TabIndex = 21
        Me.Label53.Text = "Low Volume"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(588, 85)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(68, 41)
        Me.Label52.TabIndex = 22
        Me.Label52.Text = "High Volume"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(655, 103)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(72, 23)
        Me.Label51.TabIndex = 23
        Me.Label51.Text = "(+)Stpt %"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(799, 85)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 41)
        Me.Label50.TabIndex = 24
        Me.Label50.Text = "High % Open"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(248, 43)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(276, 20)
        Me.Label78.TabIndex = 32
        Me.Label78.Text = "Face Velocity Alarms"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(524, 43)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(275, 20)
        Me.Label75.TabIndex = 35
        Me.Label75.Text = "Volume Alarms"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(799, 43)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(137, 20)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "Sash Alarm"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(248, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(872, 20)
        Me.Label62.TabIndex = 48
        Me.Label62.Text = "ALARM CONFIGURATION"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(966, 528)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateScreen.TabIndex = 64
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateControllerAo
        '
        Me.cmdUpdateControllerAo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateControllerAo.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateControllerAo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateControllerAo.Location = New System.Drawing.Point(966, 556)
        Me.cmdUpdateControllerAo.Name = "cmdUpdateControllerAo"
        Me.cmdUpdateControllerAo.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateControllerAo.TabIndex = 65
        Me.cmdUpdateControllerAo.Text = "Update Controller"
        Me.cmdUpdateControllerAo.UseVisualStyleBackColor = False
        Me.cmdUpdateControllerAo.Visible = False
        '
        'cmboFlowAlarmPolarity
        '
        Me.cmboFlowAlarmPolarity.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmboFlowAlarmPolarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboFlowAlarmPolarity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboFlowAlarmPolarity.FormattingEnabled = True
        Me.cmboFlowAlarmPolarity.Items.AddRange(New Object() {"Relay Not Energized", "Relay Energized"})
        Me.cmboFlowAlarmPolarity.Location = New System.Drawing.Point(705, 556)
        Me.cmboFlowAlarmPolarity.Name = "cmboFlowAlarmPolarity"
        Me.cmboFlowAlarmPolarity.Size = New System.Drawing.Size(192, 28)
        Me.cmboFlowAlarmPolarity.TabIndex = 134
        Me.cmboFlowAlarmPolarity.TabStop = False
        Me.cmboFlowAlarmPolarity.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(433, 560)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(267, 20)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "Alarm Relay Normal Condition:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Visible = False
        '
        'frmConfigureAlarms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1135, 592)
        Me.Controls.Add(Me.cmboFlowAlarmPolarity)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateControllerAo)
        Me.Controls.Add(Me.gbSetpointsAlarms)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmConfigureAlarms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure Alarms"
        Me.gbSetpointsAlarms.ResumeLayout(False)
        Me.gbSetpointsAlarms.PerformLayout()
        Me.pnlEnergyConsevationAlarmMain.ResumeLayout(False)
        Me.pnlEnergyConsevationAlarmMain.PerformLayout()
        CType(Me.pbEnergyConservationQuestionmark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEnrgConsAlrm.ResumeLayout(False)
        Me.pnlEnrgConsAlrm.PerformLayout()
        Me.pnl5000000046.ResumeLayout(False)
        Me.pnlFhAlarmBypassAndRebeep.ResumeLayout(False)
        Me.gbMinVolAndFvStptDevPercent.ResumeLayout(False)
        Me.gbMinVolAndFvStptDevPercent.PerformLayout()
        CType(Me.pbQuestionMark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFaceVelocityAlarmBypassDelay.ResumeLayout(False)
        Me.pnlFaceVelocityAlarmBypassDelay.PerformLayout()
        Me.gbRebeep.ResumeLayout(False)
        Me.gbRebeep.PerformLayout()
        Me.gbActuatorFaultAlarmSettings.ResumeLayout(False)
        Me.gbActuatorFaultAlarmSettings.PerformLayout()
        Me.PnlDI2.ResumeLayout(False)
        Me.PnlDI1.ResumeLayout(False)
        Me.pnlAlarmHighLowSashDeviation.ResumeLayout(False)
        Me.pnlAlarmHighLowSashDeviation.PerformLayout()
        Me.pnlAlarmHighLowVolumeDeviation.ResumeLayout(False)
        Me.pnlAlarmHighLowVolumeDeviation.PerformLayout()
        Me.pnlAlarmHighLowVelocityDeviation.ResumeLayout(False)
        Me.pnlAlarmHighLowVelocityDeviation.PerformLayout()
        Me.pnlAlarmHighLowVolume.ResumeLayout(False)
        Me.pnlAlarmHighLowVolume.PerformLayout()
        Me.pnlAlarmHighLowVelocity.ResumeLayout(False)
        Me.pnlAlarmHighLowVelocity.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
