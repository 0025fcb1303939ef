Partial Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_vav3_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents gbSashConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents rbCombSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbHorzSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbVertSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbNoSashInputs As System.Windows.Forms.RadioButton
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents gbSashDimensions As System.Windows.Forms.GroupBox
    Friend WithEvents lblmvsw As System.Windows.Forms.Label
    Friend WithEvents lblmhsh As System.Windows.Forms.Label
    Friend WithEvents lblmhsw As System.Windows.Forms.Label
    Friend WithEvents lblmvsh As System.Windows.Forms.Label
    Friend WithEvents lblbsh As System.Windows.Forms.Label
    Friend WithEvents lblash As System.Windows.Forms.Label
    Friend WithEvents txtMaxHorzSashHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxHorzSashWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxVertSashHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxVertSashWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtBypassSlotHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtAirfoilSlotHeight As System.Windows.Forms.TextBox
    Friend WithEvents gbVertDim As System.Windows.Forms.GroupBox
    Friend WithEvents gbHorzDim As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmAlarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmAlarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmAlarm_indelay As System.Windows.Forms.TextBox
End Class
