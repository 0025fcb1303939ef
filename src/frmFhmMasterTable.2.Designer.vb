Partial Class frmFhmMasterTable
    Inherits System.Windows.Forms.Form

    Friend WithEvents pnlFumeHoodMode As System.Windows.Forms.Panel
    Friend WithEvents gbPurgeConfig As System.Windows.Forms.GroupBox
    Friend WithEvents rbPurgeUsingFSCFM As System.Windows.Forms.RadioButton
    Friend WithEvents rbPurgeDisabled As System.Windows.Forms.RadioButton
    Friend WithEvents rbPurgeUsingCfmOverride As System.Windows.Forms.RadioButton
    Friend WithEvents rbPurgeUsingActuatorOverride As System.Windows.Forms.RadioButton
    Friend WithEvents txtpurgeCfgPurgeCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtpurgeCfgPurgeAct As System.Windows.Forms.TextBox
    Friend WithEvents gbSetpointsAlarms As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txt_vav3_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txt_vav2_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txt_vav1_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txt_vav0_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txt_vav0_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txt_vav3_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txt_vav2_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txt_vav1_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txt_vav0_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txt_vav3_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txt_vav2_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txt_vav1_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txt_vav0_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_enable As System.Windows.Forms.TextBox
End Class
