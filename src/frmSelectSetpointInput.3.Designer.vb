Partial Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txt_vav3_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txt_vav3_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
End Class
