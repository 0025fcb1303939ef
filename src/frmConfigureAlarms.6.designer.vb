Partial Class frmConfigureAlarms
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cmboPresenceSensorInput As System.Windows.Forms.ComboBox
    Friend WithEvents cmboPresenceDetectedState As System.Windows.Forms.ComboBox
    Friend WithEvents txtEnrgConsAlrmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents txtEnrgConsAlrmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents txtEnrgConsAlrmSashMax As System.Windows.Forms.TextBox
    Friend WithEvents chkEnrgConsAlrm As System.Windows.Forms.CheckBox
    Friend WithEvents pbEnergyConservationQuestionmark As System.Windows.Forms.PictureBox
    Friend WithEvents pnlEnergyConsevationAlarmMain As System.Windows.Forms.Panel
    Friend WithEvents lblDI1SetpointSourceConnection As System.Windows.Forms.Label
    Friend WithEvents lblDI2SetpointSourceConnection As System.Windows.Forms.Label
    Friend WithEvents chkSashClosedLedColor As System.Windows.Forms.CheckBox
    Friend WithEvents pnlFaceVelocityAlarmBypassDelay As System.Windows.Forms.Panel
    Friend WithEvents lblMinVolHighFvAlarmBypassInDelay As System.Windows.Forms.Label
    Friend WithEvents txtMinVolHighFvAlarmBypassInDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
