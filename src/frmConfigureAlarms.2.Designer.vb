Partial Class frmConfigureAlarms
    Inherits System.Windows.Forms.Form

    Friend WithEvents gbSetpointsAlarms As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txt_vav3_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txt_vav1_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
End Class
