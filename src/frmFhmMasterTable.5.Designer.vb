Partial Class frmFhmMasterTable
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblmvsw As System.Windows.Forms.Label
    Friend WithEvents lblmvsh As System.Windows.Forms.Label
    Friend WithEvents txtMaxVertSashWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxVertSashHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtBypassSlotHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtAirfoilSlotHeight As System.Windows.Forms.TextBox
    Friend WithEvents lblbsh As System.Windows.Forms.Label
    Friend WithEvents lblash As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents rbNoSashInputs As System.Windows.Forms.RadioButton
    Friend WithEvents rbCombSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbHorzSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbVertSash As System.Windows.Forms.RadioButton
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateControllerAo As System.Windows.Forms.Button
End Class
