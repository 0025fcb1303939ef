Partial Class frmMainUI
    Inherits System.Windows.Forms.Form

    Friend WithEvents AdjustOutputFiltersToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtAnalogOut1Source As System.Windows.Forms.Label
    Friend WithEvents txtAnalogOut2Source As System.Windows.Forms.Label
    Friend WithEvents lblAvgVel As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents FaceVelocityAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblVelAvgActive As System.Windows.Forms.Label
    Friend WithEvents lblVelError As System.Windows.Forms.Label
    Friend WithEvents lblActVel As System.Windows.Forms.Label
    Friend WithEvents txtFilterPercent As System.Windows.Forms.TextBox
    Friend WithEvents lblFVAlarmCondition As System.Windows.Forms.Label
    Friend WithEvents lblCfmAlarmCondition As System.Windows.Forms.Label
    Friend WithEvents lblSashAlarmCondition As System.Windows.Forms.Label
    Friend WithEvents pnlFumehoodAlarms As System.Windows.Forms.Panel
    Friend WithEvents pnlSetpointModeAlarms As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pbSashAlarmRed As System.Windows.Forms.PictureBox
    Friend WithEvents pbSashAlarmGreen As System.Windows.Forms.PictureBox
    Friend WithEvents pbSashAlarmBlack As System.Windows.Forms.PictureBox
    Friend WithEvents pbVelAlarmRed As System.Windows.Forms.PictureBox
    Friend WithEvents pbVelAlarmGreen As System.Windows.Forms.PictureBox
    Friend WithEvents pbVelAlarmBlack As System.Windows.Forms.PictureBox
    Friend WithEvents pbVolAlarmRed As System.Windows.Forms.PictureBox
    Friend WithEvents pbVolAlarmGreen As System.Windows.Forms.PictureBox
    Friend WithEvents pbVolAlarmBlack As System.Windows.Forms.PictureBox
    Friend WithEvents pnlSashModeAlarmsActive As System.Windows.Forms.Panel
    Friend WithEvents tsbComStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents rbStripChartVel As System.Windows.Forms.RadioButton
    Friend WithEvents rbStripChartVol As System.Windows.Forms.RadioButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ActuatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents lblMandatory As System.Windows.Forms.Label

    Friend WithEvents OverRangeColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeedleColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DigitalFlowColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblHibernateModeActiveWarning As System.Windows.Forms.Label
    Friend WithEvents RunInDemoModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents lblDemoMode As System.Windows.Forms.Label

End Class
