Partial Class frmFhmMasterTable
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_vav3_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents gbSashConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents gbSashDimensions As System.Windows.Forms.GroupBox
    Friend WithEvents gbHorzDim As System.Windows.Forms.GroupBox
    Friend WithEvents lblmhsw As System.Windows.Forms.Label
    Friend WithEvents lblmhsh As System.Windows.Forms.Label
    Friend WithEvents txtMaxHorzSashWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxHorzSashHeight As System.Windows.Forms.TextBox
    Friend WithEvents gbVertDim As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCalVert As System.Windows.Forms.Button
End Class
