Partial Class frmFhmMasterTable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlFumeHoodMode = New System.Windows.Forms.Panel
        Me.gbPurgeConfig = New System.Windows.Forms.GroupBox
        Me.rbPurgeUsingFSCFM = New System.Windows.Forms.RadioButton
        Me.rbPurgeDisabled = New System.Windows.Forms.RadioButton
        Me.rbPurgeUsingCfmOverride = New System.Windows.Forms.RadioButton
        Me.rbPurgeUsingActuatorOverride = New System.Windows.Forms.RadioButton
        Me.txtpurgeCfgPurgeCfm = New System.Windows.Forms.TextBox
        Me.txtpurgeCfgPurgeAct = New System.Windows.Forms.TextBox
        Me.gbSetpointsAlarms = New System.Windows.Forms.GroupBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_sashpositionalarm_enable = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_sashpositionalarm_indelay = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_cfmDevalarm_enable = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_cfmDevalarm_indelay = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_cfmAlarm_enable = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_cfmAlarm_outdelay = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_cfmAlarm_indelay = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_fvdevAlarm_enable = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_fvdevAlarm_indelay = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_fvAlarm_enable = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_fvAlarm_outdelay = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtvav0123_Cfg_fvAlarm_indelay = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.txt_vav3_Cfg_cfmMinVol = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_cfmMinVol = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmMinVol = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_cfmMinVol = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_cfmMaxVol = New System.Windows.Forms.TextBox
        Me.txt_vav3_cfg_setpoint = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmMaxVol = New System.Windows.Forms.TextBox
        Me.txt_vav2_cfg_setpoint = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_cfmMaxVol = New System.Windows.Forms.TextBox
        Me.txt_vav1_cfg_setpoint = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_cfmMaxVol = New System.Windows.Forms.TextBox
        Me.txt_vav0_cfg_setpoint = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox
        Me.txt_vav3_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav0_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav2_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.txt_vav1_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox
        Me.gbSashConfiguration = New System.Windows.Forms.GroupBox
        Me.gbSashDimensions = New System.Windows.Forms.GroupBox
        Me.gbHorzDim = New System.Windows.Forms.GroupBox
        Me.lblmhsw = New System.Windows.Forms.Label
        Me.lblmhsh = New System.Windows.Forms.Label
        Me.txtMaxHorzSashWidth = New System.Windows.Forms.TextBox
        Me.txtMaxHorzSashHeight = New System.Windows.Forms.TextBox
        Me.gbVertDim = New System.Windows.Forms.GroupBox
        Me.cmdCalVert = New System.Windows.Forms.Button
        Me.lblmvsw = New System.Windows.Forms.Label
        Me.lblmvsh = New System.Windows.Forms.Label
        Me.txtMaxVertSashWidth = New System.Windows.Forms.TextBox
        Me.txtMaxVertSashHeight = New System.Windows.Forms.TextBox
        Me.txtBypassSlotHeight = New System.Windows.Forms.TextBox
        Me.txtAirfoilSlotHeight = New System.Windows.Forms.TextBox
        Me.lblbsh = New System.Windows.Forms.Label
        Me.lblash = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.rbNoSashInputs = New System.Windows.Forms.RadioButton
        Me.rbCombSash = New System.Windows.Forms.RadioButton
        Me.rbHorzSash = New System.Windows.Forms.RadioButton
        Me.rbVertSash = New System.Windows.Forms.RadioButton
        Me.cmdUpdateScreen = New System.Windows.Forms.Button
        Me.cmdUpdateControllerAo = New System.Windows.Forms.Button
        Me.pnlFumeHoodMode.SuspendLayout()
        Me.gbPurgeConfig.SuspendLayout()
        Me.gbSetpointsAlarms.SuspendLayout()
        Me.gbSashConfiguration.SuspendLayout()
        Me.gbSashDimensions.SuspendLayout()
        Me.gbHorzDim.SuspendLayout()
        Me.gbVertDim.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlFumeHoodMode
        '
        Me.pnlFumeHoodMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFumeHoodMode.Controls.Add(Me.gbPurgeConfig)
        Me.pnlFumeHoodMode.Controls.Add(Me.gbSetpointsAlarms)
        Me.pnlFumeHoodMode.Controls.Add(Me.gbSashConfiguration)
        Me.pnlFumeHoodMode.Location = New System.Drawing.Point(20, 16)
        Me.pnlFumeHoodMode.Name = "pnlFumeHoodMode"
        Me.pnlFumeHoodMode.Size = New System.Drawing.Size(820, 456)
        Me.pnlFumeHoodMode.TabIndex = 80
        '
        'gbPurgeConfig
        '
        Me.gbPurgeConfig.Controls.Add(Me.rbPurgeUsingFSCFM)
        Me.gbPurgeConfig.Controls.Add(Me.rbPurgeDisabled)
        Me.gbPurgeConfig.Controls.Add(Me.rbPurgeUsingCfmOverride)
        Me.gbPurgeConfig.Controls.Add(Me.rbPurgeUsingActuatorOverride)
        Me.gbPurgeConfig.Controls.Add(Me.txtpurgeCfgPurgeCfm)
        Me.gbPurgeConfig.Controls.Add(Me.txtpurgeCfgPurgeAct)
        Me.gbPurgeConfig.Location = New System.Drawing.Point(4, 345)
        Me.gbPurgeConfig.Name = "gbPurgeConfig"
        Me.gbPurgeConfig.Size = New System.Drawing.Size(320, 100)
        Me.gbPurgeConfig.TabIndex = 130
        Me.gbPurgeConfig.TabStop = False
        '
        'rbPurgeUsingFSCFM
        '
        Me.rbPurgeUsingFSCFM.AutoSize = True
        Me.rbPurgeUsingFSCFM.Location = New System.Drawing.Point(16, 56)
        Me.rbPurgeUsingFSCFM.Name = "rbPurgeUsingFSCFM"
        Me.rbPurgeUsingFSCFM.Size = New System.Drawing.Size(202, 17)
        Me.rbPurgeUsingFSCFM.TabIndex = 121
        Me.rbPurgeUsingFSCFM.TabStop = True
        Me.rbPurgeUsingFSCFM.Text = "Purge Using CFM Max Vol (DI Select)"
        Me.rbPurgeUsingFSCFM.UseVisualStyleBackColor = True
        '
        'rbPurgeDisabled
        '
        Me.rbPurgeDisabled.AutoSize = True
        Me.rbPurgeDisabled.Location = New System.Drawing.Point(16, 76)
        Me.rbPurgeDisabled.Name = "rbPurgeDisabled"
        Me.rbPurgeDisabled.Size = New System.Drawing.Size(97, 17)
        Me.rbPurgeDisabled.TabIndex = 120
        Me.rbPurgeDisabled.TabStop = True
        Me.rbPurgeDisabled.Text = "Purge Disabled"
        Me.rbPurgeDisabled.UseVisualStyleBackColor = True
        Me.rbPurgeDisabled.Visible = False
        '
        'rbPurgeUsingCfmOverride
        '
        Me.rbPurgeUsingCfmOverride.AutoSize = True
        Me.rbPurgeUsingCfmOverride.Location = New System.Drawing.Point(16, 36)
        Me.rbPurgeUsingCfmOverride.Name = "rbPurgeUsingCfmOverride"
        Me.rbPurgeUsingCfmOverride.Size = New System.Drawing.Size(199, 17)
        Me.rbPurgeUsingCfmOverride.TabIndex = 119
        Me.rbPurgeUsingCfmOverride.TabStop = True
        Me.rbPurgeUsingCfmOverride.Text = "Purge using CFM setpoint override  ="
        Me.rbPurgeUsingCfmOverride.UseVisualStyleBackColor = True
        '
        'rbPurgeUsingActuatorOverride
        '
        Me.rbPurgeUsingActuatorOverride.AutoSize = True
        Me.rbPurgeUsingActuatorOverride.Location = New System.Drawing.Point(16, 16)
        Me.rbPurgeUsingActuatorOverride.Name = "rbPurgeUsingActuatorOverride"
        Me.rbPurgeUsingActuatorOverride.Size = New System.Drawing.Size(194, 17)
        Me.rbPurgeUsingActuatorOverride.TabIndex = 118
        Me.rbPurgeUsingActuatorOverride.TabStop = True
        Me.rbPurgeUsingActuatorOverride.Text = "Purge using the actuator override  ="
        Me.rbPurgeUsingActuatorOverride.UseVisualStyleBackColor = True
        '
        'txtpurgeCfgPurgeCfm
        '
        Me.txtpurgeCfgPurgeCfm.Location = New System.Drawing.Point(216, 36)
        Me.txtpurgeCfgPurgeCfm.Name = "txtpurgeCfgPurgeCfm"
        Me.txtpurgeCfgPurgeCfm.Size = New System.Drawing.Size(64, 20)
        Me.txtpurgeCfgPurgeCfm.TabIndex = 117
        Me.txtpurgeCfgPurgeCfm.Text = "-"
        Me.txtpurgeCfgPurgeCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtpurgeCfgPurgeAct
        '
        Me.txtpurgeCfgPurgeAct.Location = New System.Drawing.Point(216, 16)
        Me.txtpurgeCfgPurgeAct.Name = "txtpurgeCfgPurgeAct"
        Me.txtpurgeCfgPurgeAct.Size = New System.Drawing.Size(64, 20)
        Me.txtpurgeCfgPurgeAct.TabIndex = 116
        Me.txtpurgeCfgPurgeAct.Text = "-"
        Me.txtpurgeCfgPurgeAct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSetpointsAlarms
        '
        Me.gbSetpointsAlarms.Controls.Add(Me.Label84)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_sashpositionalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label38)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_sashpositionalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label39)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_sashpositionalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label41)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_sashpositionalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label40)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmDevalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label45)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmDevalarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label44)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmDevalarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label43)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmDevalarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label42)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmDevalarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label49)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_fvdevAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label48)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_fvdevAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label47)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_fvdevAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label46)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_fvdevAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label61)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label60)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label59)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label58)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label57)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label56)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label55)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label54)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label53)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label52)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label51)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label50)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label83)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label81)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label78)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label75)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label72)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label74)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label73)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label69)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label76)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label62)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_fvdevAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label66)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_fvdevAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label67)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_fvdevAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label68)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_fvdevAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label70)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label64)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label65)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label15)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label63)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmMinVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmMinVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmMinVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmMinVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmMaxVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_cfg_setpoint)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmMaxVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_cfg_setpoint)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmMaxVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_cfg_setpoint)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmMaxVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_cfg_setpoint)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_fvAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmDevalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_fvAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmDevalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_fvAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmDevalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_fvAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_fvAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_fvAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_fvAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_fvAlarm_upper_limit)
        Me.gbSetpointsAlarms.Location = New System.Drawing.Point(4, 124)
        Me.gbSetpointsAlarms.Name = "gbSetpointsAlarms"
        Me.gbSetpointsAlarms.Size = New System.Drawing.Size(812, 228)
        Me.gbSetpointsAlarms.TabIndex = 129
        Me.gbSetpointsAlarms.TabStop = False
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Location = New System.Drawing.Point(20, 28)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(129, 17)
        Me.Label84.TabIndex = 26
        Me.Label84.Text = "Digital Input State"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(724, 140)
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav3_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.TabIndex = 128
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(20, 60)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 17)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Input State"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(532, 80)
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Name = "txt_vav0_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.TabIndex = 53
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(596, 140)
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Name = "txt_vav3_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.TabIndex = 60
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(596, 80)
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Name = "txt_vav0_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.TabIndex = 57
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(532, 140)
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Name = "txt_vav3_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.TabIndex = 56
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(532, 100)
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Name = "txt_vav1_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.TabIndex = 54
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(724, 120)
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav2_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.TabIndex = 127
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(596, 100)
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Name = "txt_vav1_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.TabIndex = 58
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(596, 120)
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Name = "txt_vav2_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.TabIndex = 59
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(84, 60)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 17)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Input State"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(532, 120)
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Name = "txt_vav2_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.TabIndex = 55
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(724, 100)
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav1_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.TabIndex = 126
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(148, 60)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 17)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "Vel. or Vol."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(724, 80)
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav0_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.TabIndex = 125
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(212, 60)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 17)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Volume"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(660, 80)
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav0_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.TabIndex = 124
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(276, 60)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 17)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "Volume"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(692, 140)
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav3_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.TabIndex = 123
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(340, 60)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 17)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "Velocity"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(692, 120)
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav2_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.TabIndex = 122
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(404, 60)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 17)
        Me.Label43.TabIndex = 7
        Me.Label43.Text = "Velocity"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav1_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(692, 100)
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav1_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.TabIndex = 121
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(468, 60)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 17)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "+/- Stpt"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(692, 80)
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav0_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.TabIndex = 120
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(532, 60)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 17)
        Me.Label49.TabIndex = 9
        Me.Label49.Text = "Volume"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(500, 140)
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav3_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.TabIndex = 119
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(596, 60)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(65, 17)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "Volume"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(500, 120)
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav2_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.TabIndex = 118
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(660, 60)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 17)
        Me.Label47.TabIndex = 11
        Me.Label47.Text = "+/- Stpt"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav1_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(500, 100)
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav1_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.TabIndex = 117
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(724, 60)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(65, 17)
        Me.Label46.TabIndex = 12
        Me.Label46.Text = "%"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(500, 80)
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav0_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.TabIndex = 116
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(20, 44)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 17)
        Me.Label61.TabIndex = 13
        Me.Label61.Text = "DI-1"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_sashpositionalarm_enable
        '
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Location = New System.Drawing.Point(724, 200)
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Name = "txtvav0123_Cfg_sashpositionalarm_enable"
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_sashpositionalarm_enable.TabIndex = 115
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(84, 44)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(65, 17)
        Me.Label60.TabIndex = 14
        Me.Label60.Text = "DI-2"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_sashpositionalarm_outdelay
        '
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Location = New System.Drawing.Point(724, 180)
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Name = "txtvav0123_Cfg_sashpositionalarm_outdelay"
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.TabIndex = 114
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(148, 44)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 17)
        Me.Label59.TabIndex = 15
        Me.Label59.Text = "Setpoint"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_sashpositionalarm_indelay
        '
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Location = New System.Drawing.Point(724, 160)
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Name = "txtvav0123_Cfg_sashpositionalarm_indelay"
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.TabIndex = 113
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(212, 44)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(65, 17)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "Minimum"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmDevalarm_enable
        '
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Location = New System.Drawing.Point(660, 200)
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Name = "txtvav0123_Cfg_cfmDevalarm_enable"
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_cfmDevalarm_enable.TabIndex = 112
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(276, 44)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(65, 17)
        Me.Label57.TabIndex = 17
        Me.Label57.Text = "Maximum"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmDevalarm_outdelay
        '
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Location = New System.Drawing.Point(660, 180)
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Name = "txtvav0123_Cfg_cfmDevalarm_outdelay"
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.TabIndex = 111
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(340, 44)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 17)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "Minimum"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmDevalarm_indelay
        '
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Location = New System.Drawing.Point(660, 160)
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Name = "txtvav0123_Cfg_cfmDevalarm_indelay"
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.TabIndex = 110
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(404, 44)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(65, 17)
        Me.Label55.TabIndex = 19
        Me.Label55.Text = "Maximum"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmAlarm_enable
        '
        Me.txtvav0123_Cfg_cfmAlarm_enable.Location = New System.Drawing.Point(532, 200)
        Me.txtvav0123_Cfg_cfmAlarm_enable.Name = "txtvav0123_Cfg_cfmAlarm_enable"
        Me.txtvav0123_Cfg_cfmAlarm_enable.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_cfmAlarm_enable.TabIndex = 109
        Me.txtvav0123_Cfg_cfmAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(468, 44)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 17)
        Me.Label54.TabIndex = 20
        Me.Label54.Text = "% Deviation"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmAlarm_outdelay
        '
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Location = New System.Drawing.Point(532, 180)
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Name = "txtvav0123_Cfg_cfmAlarm_outdelay"
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.TabIndex = 108
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(532, 44)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 17)
        Me.Label53.TabIndex = 21
        Me.Label53.Text = "Minimum"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmAlarm_indelay
        '
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Location = New System.Drawing.Point(532, 160)
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Name = "txtvav0123_Cfg_cfmAlarm_indelay"
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_cfmAlarm_indelay.TabIndex = 107
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(596, 44)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 17)
        Me.Label52.TabIndex = 22
        Me.Label52.Text = "Maximum"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvdevAlarm_enable
        '
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Location = New System.Drawing.Point(468, 200)
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Name = "txtvav0123_Cfg_fvdevAlarm_enable"
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_fvdevAlarm_enable.TabIndex = 106
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(660, 44)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(65, 17)
        Me.Label51.TabIndex = 23
        Me.Label51.Text = "% Deviation"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvdevAlarm_outdelay
        '
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Location = New System.Drawing.Point(468, 180)
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Name = "txtvav0123_Cfg_fvdevAlarm_outdelay"
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.TabIndex = 105
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(724, 44)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(65, 17)
        Me.Label50.TabIndex = 24
        Me.Label50.Text = "Maximum"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvdevAlarm_indelay
        '
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Location = New System.Drawing.Point(468, 160)
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Name = "txtvav0123_Cfg_fvdevAlarm_indelay"
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.TabIndex = 104
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Location = New System.Drawing.Point(148, 28)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(65, 17)
        Me.Label83.TabIndex = 27
        Me.Label83.Text = "Sash Cfg"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvAlarm_enable
        '
        Me.txtvav0123_Cfg_fvAlarm_enable.Location = New System.Drawing.Point(340, 200)
        Me.txtvav0123_Cfg_fvAlarm_enable.Name = "txtvav0123_Cfg_fvAlarm_enable"
        Me.txtvav0123_Cfg_fvAlarm_enable.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_fvAlarm_enable.TabIndex = 103
        Me.txtvav0123_Cfg_fvAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Location = New System.Drawing.Point(212, 28)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(129, 17)
        Me.Label81.TabIndex = 29
        Me.Label81.Text = "Volume Limits"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvAlarm_outdelay
        '
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Location = New System.Drawing.Point(340, 180)
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Name = "txtvav0123_Cfg_fvAlarm_outdelay"
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_fvAlarm_outdelay.TabIndex = 102
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Location = New System.Drawing.Point(340, 28)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(192, 17)
        Me.Label78.TabIndex = 32
        Me.Label78.Text = "Face Velocity Alarms"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvAlarm_indelay
        '
        Me.txtvav0123_Cfg_fvAlarm_indelay.Location = New System.Drawing.Point(340, 160)
        Me.txtvav0123_Cfg_fvAlarm_indelay.Name = "txtvav0123_Cfg_fvAlarm_indelay"
        Me.txtvav0123_Cfg_fvAlarm_indelay.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_fvAlarm_indelay.TabIndex = 101
        Me.txtvav0123_Cfg_fvAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Location = New System.Drawing.Point(532, 28)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(193, 17)
        Me.Label75.TabIndex = 35
        Me.Label75.Text = "Volume Alarms"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Location = New System.Drawing.Point(184, 200)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(157, 20)
        Me.Label72.TabIndex = 100
        Me.Label72.Text = "Alarm Enable (0/1 = OFF/ON)"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(724, 28)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(65, 17)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "Sash Alarm"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Location = New System.Drawing.Point(184, 180)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(157, 20)
        Me.Label73.TabIndex = 99
        Me.Label73.Text = "Alarm Out Delay"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Location = New System.Drawing.Point(148, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(193, 17)
        Me.Label69.TabIndex = 41
        Me.Label69.Text = "CONTROL SET POINT CONFIG."
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Location = New System.Drawing.Point(184, 160)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(157, 20)
        Me.Label76.TabIndex = 98
        Me.Label76.Text = "Alarm In Delay"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(340, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(449, 17)
        Me.Label62.TabIndex = 48
        Me.Label62.Text = "ALARM CONFIGURATION"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(468, 80)
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav0_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.TabIndex = 49
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Location = New System.Drawing.Point(84, 140)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(65, 21)
        Me.Label66.TabIndex = 96
        Me.Label66.Text = "CLOSED"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav1_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(468, 100)
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav1_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.TabIndex = 50
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Location = New System.Drawing.Point(20, 140)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(65, 21)
        Me.Label67.TabIndex = 95
        Me.Label67.Text = "CLOSED"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(468, 120)
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav2_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.TabIndex = 51
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Location = New System.Drawing.Point(84, 120)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(65, 21)
        Me.Label68.TabIndex = 94
        Me.Label68.Text = "CLOSED"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(468, 140)
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav3_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.TabIndex = 52
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Location = New System.Drawing.Point(20, 120)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(65, 21)
        Me.Label70.TabIndex = 93
        Me.Label70.Text = "OPEN"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(84, 100)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(65, 21)
        Me.Label64.TabIndex = 92
        Me.Label64.Text = "OPEN"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Location = New System.Drawing.Point(20, 100)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(65, 21)
        Me.Label65.TabIndex = 91
        Me.Label65.Text = "CLOSED"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(84, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 21)
        Me.Label15.TabIndex = 90
        Me.Label15.Text = "OPEN"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(20, 80)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 21)
        Me.Label63.TabIndex = 89
        Me.Label63.Text = "OPEN"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_cfmMinVol
        '
        Me.txt_vav3_Cfg_cfmMinVol.Location = New System.Drawing.Point(212, 140)
        Me.txt_vav3_Cfg_cfmMinVol.Name = "txt_vav3_Cfg_cfmMinVol"
        Me.txt_vav3_Cfg_cfmMinVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_cfmMinVol.TabIndex = 84
        Me.txt_vav3_Cfg_cfmMinVol.Text = "-"
        Me.txt_vav3_Cfg_cfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmMinVol
        '
        Me.txt_vav2_Cfg_cfmMinVol.Location = New System.Drawing.Point(212, 120)
        Me.txt_vav2_Cfg_cfmMinVol.Name = "txt_vav2_Cfg_cfmMinVol"
        Me.txt_vav2_Cfg_cfmMinVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_cfmMinVol.TabIndex = 83
        Me.txt_vav2_Cfg_cfmMinVol.Text = "-"
        Me.txt_vav2_Cfg_cfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmMinVol
        '
        Me.txt_vav1_Cfg_cfmMinVol.Location = New System.Drawing.Point(212, 100)
        Me.txt_vav1_Cfg_cfmMinVol.Name = "txt_vav1_Cfg_cfmMinVol"
        Me.txt_vav1_Cfg_cfmMinVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_cfmMinVol.TabIndex = 82
        Me.txt_vav1_Cfg_cfmMinVol.Text = "-"
        Me.txt_vav1_Cfg_cfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_cfmMinVol
        '
        Me.txt_vav0_Cfg_cfmMinVol.Location = New System.Drawing.Point(212, 80)
        Me.txt_vav0_Cfg_cfmMinVol.Name = "txt_vav0_Cfg_cfmMinVol"
        Me.txt_vav0_Cfg_cfmMinVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_cfmMinVol.TabIndex = 81
        Me.txt_vav0_Cfg_cfmMinVol.Text = "-"
        Me.txt_vav0_Cfg_cfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_cfmMaxVol
        '
        Me.txt_vav0_Cfg_cfmMaxVol.Location = New System.Drawing.Point(276, 80)
        Me.txt_vav0_Cfg_cfmMaxVol.Name = "txt_vav0_Cfg_cfmMaxVol"
        Me.txt_vav0_Cfg_cfmMaxVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_cfmMaxVol.TabIndex = 61
        Me.txt_vav0_Cfg_cfmMaxVol.Text = "-"
        Me.txt_vav0_Cfg_cfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_cfg_setpoint
        '
        Me.txt_vav3_cfg_setpoint.Location = New System.Drawing.Point(148, 140)
        Me.txt_vav3_cfg_setpoint.Name = "txt_vav3_cfg_setpoint"
        Me.txt_vav3_cfg_setpoint.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_cfg_setpoint.TabIndex = 80
        Me.txt_vav3_cfg_setpoint.Text = "-"
        Me.txt_vav3_cfg_setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmMaxVol
        '
        Me.txt_vav1_Cfg_cfmMaxVol.Location = New System.Drawing.Point(276, 100)
        Me.txt_vav1_Cfg_cfmMaxVol.Name = "txt_vav1_Cfg_cfmMaxVol"
        Me.txt_vav1_Cfg_cfmMaxVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_cfmMaxVol.TabIndex = 62
        Me.txt_vav1_Cfg_cfmMaxVol.Text = "-"
        Me.txt_vav1_Cfg_cfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_cfg_setpoint
        '
        Me.txt_vav2_cfg_setpoint.Location = New System.Drawing.Point(148, 120)
        Me.txt_vav2_cfg_setpoint.Name = "txt_vav2_cfg_setpoint"
        Me.txt_vav2_cfg_setpoint.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_cfg_setpoint.TabIndex = 79
        Me.txt_vav2_cfg_setpoint.Text = "-"
        Me.txt_vav2_cfg_setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmMaxVol
        '
        Me.txt_vav2_Cfg_cfmMaxVol.Location = New System.Drawing.Point(276, 120)
        Me.txt_vav2_Cfg_cfmMaxVol.Name = "txt_vav2_Cfg_cfmMaxVol"
        Me.txt_vav2_Cfg_cfmMaxVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_cfmMaxVol.TabIndex = 63
        Me.txt_vav2_Cfg_cfmMaxVol.Text = "-"
        Me.txt_vav2_Cfg_cfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_cfg_setpoint
        '
        Me.txt_vav1_cfg_setpoint.Location = New System.Drawing.Point(148, 100)
        Me.txt_vav1_cfg_setpoint.Name = "txt_vav1_cfg_setpoint"
        Me.txt_vav1_cfg_setpoint.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_cfg_setpoint.TabIndex = 78
        Me.txt_vav1_cfg_setpoint.Text = "-"
        Me.txt_vav1_cfg_setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmMaxVol
        '
        Me.txt_vav3_Cfg_cfmMaxVol.Location = New System.Drawing.Point(276, 140)
        Me.txt_vav3_Cfg_cfmMaxVol.Name = "txt_vav3_Cfg_cfmMaxVol"
        Me.txt_vav3_Cfg_cfmMaxVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_cfmMaxVol.TabIndex = 64
        Me.txt_vav3_Cfg_cfmMaxVol.Text = "-"
        Me.txt_vav3_Cfg_cfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_cfg_setpoint
        '
        Me.txt_vav0_cfg_setpoint.Location = New System.Drawing.Point(148, 80)
        Me.txt_vav0_cfg_setpoint.Name = "txt_vav0_cfg_setpoint"
        Me.txt_vav0_cfg_setpoint.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_cfg_setpoint.TabIndex = 77
        Me.txt_vav0_cfg_setpoint.Text = "-"
        Me.txt_vav0_cfg_setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(340, 80)
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Name = "txt_vav0_Cfg_fvAlarm_lower_limit"
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.TabIndex = 65
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(660, 140)
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav3_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.TabIndex = 76
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(340, 100)
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Name = "txt_vav1_Cfg_fvAlarm_lower_limit"
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.TabIndex = 66
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(660, 120)
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav2_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.TabIndex = 75
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(340, 120)
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Name = "txt_vav2_Cfg_fvAlarm_lower_limit"
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.TabIndex = 67
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(660, 100)
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav1_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.TabIndex = 74
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(340, 140)
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Name = "txt_vav3_Cfg_fvAlarm_lower_limit"
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.TabIndex = 68
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(404, 140)
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Name = "txt_vav3_Cfg_fvAlarm_upper_limit"
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.TabIndex = 72
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(404, 80)
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Name = "txt_vav0_Cfg_fvAlarm_upper_limit"
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.TabIndex = 69
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(404, 120)
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Name = "txt_vav2_Cfg_fvAlarm_upper_limit"
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.TabIndex = 71
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(404, 100)
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Name = "txt_vav1_Cfg_fvAlarm_upper_limit"
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.TabIndex = 70
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSashConfiguration
        '
        Me.gbSashConfiguration.Controls.Add(Me.gbSashDimensions)
        Me.gbSashConfiguration.Controls.Add(Me.Label71)
        Me.gbSashConfiguration.Controls.Add(Me.rbNoSashInputs)
        Me.gbSashConfiguration.Controls.Add(Me.rbCombSash)
        Me.gbSashConfiguration.Controls.Add(Me.rbHorzSash)
        Me.gbSashConfiguration.Controls.Add(Me.rbVertSash)
        Me.gbSashConfiguration.Location = New System.Drawing.Point(4, 4)
        Me.gbSashConfiguration.Name = "gbSashConfiguration"
        Me.gbSashConfiguration.Size = New System.Drawing.Size(812, 124)
        Me.gbSashConfiguration.TabIndex = 97
        Me.gbSashConfiguration.TabStop = False
        '
        'gbSashDimensions
        '
        Me.gbSashDimensions.Controls.Add(Me.gbHorzDim)
        Me.gbSashDimensions.Controls.Add(Me.gbVertDim)
        Me.gbSashDimensions.Controls.Add(Me.txtBypassSlotHeight)
        Me.gbSashDimensions.Controls.Add(Me.txtAirfoilSlotHeight)
        Me.gbSashDimensions.Controls.Add(Me.lblbsh)
        Me.gbSashDimensions.Controls.Add(Me.lblash)
        Me.gbSashDimensions.Location = New System.Drawing.Point(268, 0)
        Me.gbSashDimensions.Name = "gbSashDimensions"
        Me.gbSashDimensions.Size = New System.Drawing.Size(544, 124)
        Me.gbSashDimensions.TabIndex = 5
        Me.gbSashDimensions.TabStop = False
        '
        'gbHorzDim
        '
        Me.gbHorzDim.Controls.Add(Me.lblmhsw)
        Me.gbHorzDim.Controls.Add(Me.lblmhsh)
        Me.gbHorzDim.Controls.Add(Me.txtMaxHorzSashWidth)
        Me.gbHorzDim.Controls.Add(Me.txtMaxHorzSashHeight)
        Me.gbHorzDim.Location = New System.Drawing.Point(184, 0)
        Me.gbHorzDim.Name = "gbHorzDim"
        Me.gbHorzDim.Size = New System.Drawing.Size(192, 124)
        Me.gbHorzDim.TabIndex = 96
        Me.gbHorzDim.TabStop = False
        '
        'lblmhsw
        '
        Me.lblmhsw.Location = New System.Drawing.Point(8, 16)
        Me.lblmhsw.Name = "lblmhsw"
        Me.lblmhsw.Size = New System.Drawing.Size(116, 13)
        Me.lblmhsw.TabIndex = 2
        Me.lblmhsw.Text = "Horz. Sash Width (In):"
        Me.lblmhsw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblmhsh
        '
        Me.lblmhsh.Location = New System.Drawing.Point(8, 40)
        Me.lblmhsh.Name = "lblmhsh"
        Me.lblmhsh.Size = New System.Drawing.Size(116, 13)
        Me.lblmhsh.TabIndex = 3
        Me.lblmhsh.Text = "Horz. Sash Height (In):"
        Me.lblmhsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMaxHorzSashWidth
        '
        Me.txtMaxHorzSashWidth.Location = New System.Drawing.Point(124, 12)
        Me.txtMaxHorzSashWidth.Name = "txtMaxHorzSashWidth"
        Me.txtMaxHorzSashWidth.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxHorzSashWidth.TabIndex = 91
        Me.txtMaxHorzSashWidth.Text = "-"
        Me.txtMaxHorzSashWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMaxHorzSashHeight
        '
        Me.txtMaxHorzSashHeight.Location = New System.Drawing.Point(124, 36)
        Me.txtMaxHorzSashHeight.Name = "txtMaxHorzSashHeight"
        Me.txtMaxHorzSashHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxHorzSashHeight.TabIndex = 92
        Me.txtMaxHorzSashHeight.Text = "-"
        Me.txtMaxHorzSashHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbVertDim
        '
        Me.gbVertDim.Controls.Add(Me.cmdCalVert)
        Me.gbVertDim.Controls.Add(Me.lblmvsw)
        Me.gbVertDim.Controls.Add(Me.lblmvsh)
        Me.gbVertDim.Controls.Add(Me.txtMaxVertSashWidth)
        Me.gbVertDim.Controls.Add(Me.txtMaxVertSashHeight)
        Me.gbVertDim.Location = New System.Drawing.Point(0, 0)
        Me.gbVertDim.Name = "gbVertDim"
        Me.gbVertDim.Size = New System.Drawing.Size(184, 124)
        Me.gbVertDim.TabIndex = 95
        Me.gbVertDim.TabStop = False
        '
        'cmdCalVert
        '
        Me.cmdCalVert.Location = New System.Drawing.Point(4, 80)
        Me.cmdCalVert.Name = "cmdCalVert"
        Me.cmdCalVert.Size = New System.Drawing.Size(172, 28)
        Me.cmdCalVert.TabIndex = 93
        Me.cmdCalVert.Text = "Vertical Sash Calibration"
        Me.cmdCalVert.UseVisualStyleBackColor = True
        '
        'lblmvsw
        '
        Me.lblmvsw.Location = New System.Drawing.Point(4, 16)
        Me.lblmvsw.Name = "lblmvsw"
        Me.lblmvsw.Size = New System.Drawing.Size(112, 13)
        Me.lblmvsw.TabIndex = 0
        Me.lblmvsw.Text = "Vert. Sash Width (In):"
        Me.lblmvsw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblmvsh
        '
        Me.lblmvsh.Location = New System.Drawing.Point(4, 40)
        Me.lblmvsh.Name = "lblmvsh"
        Me.lblmvsh.Size = New System.Drawing.Size(112, 13)
        Me.lblmvsh.TabIndex = 1
        Me.lblmvsh.Text = "Vert. Sash Height (In):"
        Me.lblmvsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMaxVertSashWidth
        '
        Me.txtMaxVertSashWidth.Location = New System.Drawing.Point(116, 12)
        Me.txtMaxVertSashWidth.Name = "txtMaxVertSashWidth"
        Me.txtMaxVertSashWidth.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxVertSashWidth.TabIndex = 89
        Me.txtMaxVertSashWidth.Text = "-"
        Me.txtMaxVertSashWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMaxVertSashHeight
        '
        Me.txtMaxVertSashHeight.Location = New System.Drawing.Point(116, 36)
        Me.txtMaxVertSashHeight.Name = "txtMaxVertSashHeight"
        Me.txtMaxVertSashHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxVertSashHeight.TabIndex = 90
        Me.txtMaxVertSashHeight.Text = "-"
        Me.txtMaxVertSashHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBypassSlotHeight
        '
        Me.txtBypassSlotHeight.Location = New System.Drawing.Point(476, 76)
        Me.txtBypassSlotHeight.Name = "txtBypassSlotHeight"
        Me.txtBypassSlotHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtBypassSlotHeight.TabIndex = 94
        Me.txtBypassSlotHeight.Text = "-"
        Me.txtBypassSlotHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAirfoilSlotHeight
        '
        Me.txtAirfoilSlotHeight.Location = New System.Drawing.Point(476, 100)
        Me.txtAirfoilSlotHeight.Name = "txtAirfoilSlotHeight"
        Me.txtAirfoilSlotHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtAirfoilSlotHeight.TabIndex = 93
        Me.txtAirfoilSlotHeight.Text = "-"
        Me.txtAirfoilSlotHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblbsh
        '
        Me.lblbsh.Location = New System.Drawing.Point(372, 80)
        Me.lblbsh.Name = "lblbsh"
        Me.lblbsh.Size = New System.Drawing.Size(102, 13)
        Me.lblbsh.TabIndex = 5
        Me.lblbsh.Text = "Bypass Height (In):"
        Me.lblbsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblash
        '
        Me.lblash.Location = New System.Drawing.Point(372, 104)
        Me.lblash.Name = "lblash"
        Me.lblash.Size = New System.Drawing.Size(102, 13)
        Me.lblash.TabIndex = 4
        Me.lblash.Text = "Airfoil Height (In):"
        Me.lblash.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(16, 12)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(163, 20)
        Me.Label71.TabIndex = 4
        Me.Label71.Text = "Sash Configuration"
        '
        'rbNoSashInputs
        '
        Me.rbNoSashInputs.AutoSize = True
        Me.rbNoSashInputs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNoSashInputs.Location = New System.Drawing.Point(16, 96)
        Me.rbNoSashInputs.Name = "rbNoSashInputs"
        Me.rbNoSashInputs.Size = New System.Drawing.Size(240, 21)
        Me.rbNoSashInputs.TabIndex = 3
        Me.rbNoSashInputs.TabStop = True
        Me.rbNoSashInputs.Text = "No Sash Inputs - CAV (DI-1 / DI-2)"
        Me.rbNoSashInputs.UseVisualStyleBackColor = True
        '
        'rbCombSash
        '
        Me.rbCombSash.AutoSize = True
        Me.rbCombSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCombSash.Location = New System.Drawing.Point(16, 76)
        Me.rbCombSash.Name = "rbCombSash"
        Me.rbCombSash.Size = New System.Drawing.Size(247, 21)
        Me.rbCombSash.TabIndex = 2
        Me.rbCombSash.TabStop = True
        Me.rbCombSash.Text = "Vertical and Horizontal Sash Inputs"
        Me.rbCombSash.UseVisualStyleBackColor = True
        '
        'rbHorzSash
        '
        Me.rbHorzSash.AutoSize = True
        Me.rbHorzSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHorzSash.Location = New System.Drawing.Point(16, 56)
        Me.rbHorzSash.Name = "rbHorzSash"
        Me.rbHorzSash.Size = New System.Drawing.Size(194, 21)
        Me.rbHorzSash.TabIndex = 1
        Me.rbHorzSash.TabStop = True
        Me.rbHorzSash.Text = "Horizontal Sash Input Only"
        Me.rbHorzSash.UseVisualStyleBackColor = True
        '
        'rbVertSash
        '
        Me.rbVertSash.AutoSize = True
        Me.rbVertSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVertSash.Location = New System.Drawing.Point(16, 36)
        Me.rbVertSash.Name = "rbVertSash"
        Me.rbVertSash.Size = New System.Drawing.Size(177, 21)
        Me.rbVertSash.TabIndex = 0
        Me.rbVertSash.TabStop = True
        Me.rbVertSash.Text = "Vertical Sash Input Only"
        Me.rbVertSash.UseVisualStyleBackColor = True
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(714, 487)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateScreen.TabIndex = 81
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateControllerAo
        '
        Me.cmdUpdateControllerAo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateControllerAo.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateControllerAo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateControllerAo.Location = New System.Drawing.Point(714, 515)
        Me.cmdUpdateControllerAo.Name = "cmdUpdateControllerAo"
        Me.cmdUpdateControllerAo.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateControllerAo.TabIndex = 82
        Me.cmdUpdateControllerAo.Text = "Update Controller"
        Me.cmdUpdateControllerAo.UseVisualStyleBackColor = False
        Me.cmdUpdateControllerAo.Visible = False
        '
        'frmFhmMasterTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(878, 560)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateControllerAo)
        Me.Controls.Add(Me.pnlFumeHoodMode)
        Me.MaximizeBox = False
        Me.Name = "frmFhmMasterTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmFhmMasterTable"
        Me.pnlFumeHoodMode.ResumeLayout(False)
        Me.gbPurgeConfig.ResumeLayout(False)
        Me.gbPurgeConfig.PerformLayout()
        Me.gbSetpointsAlarms.ResumeLayout(False)
        Me.gbSetpointsAlarms.PerformLayout()
        Me.gbSashConfiguration.ResumeLayout(False)
        Me.gbSashConfiguration.PerformLayout()
        Me.gbSashDimensions.ResumeLayout(False)
        Me.gbSashDimensions.PerformLayout()
        Me.gbHorzDim.ResumeLayout(False)
        Me.gbHorzDim.PerformLayout()
        Me.gbVertDim.ResumeLayout(False)
        Me.gbVertDim.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
