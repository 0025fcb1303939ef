Partial Class frmConfigureAlarms
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtvav0123_Cfg_cfmAlarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmAlarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_cfmAlarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_fvdevAlarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_fvdevAlarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_fvdevAlarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_fvAlarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_fvAlarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_fvAlarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txt_vav0_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txt_vav1_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txt_vav2_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txt_vav3_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txt_vav0_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents txt_vav1_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txt_vav2_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
