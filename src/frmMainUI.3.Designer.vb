Partial Class frmMainUI
    Inherits System.Windows.Forms.Form

    Friend WithEvents tsbConnect As System.Windows.Forms.ToolStripButton

    Friend WithEvents tslAvcAddress As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WaveformPlot2 As NationalInstruments.UI.WaveformPlot
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ControllerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerIdentificationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolumeControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalogOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalogInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CloseControlOutputGauge As System.Windows.Forms.PictureBox
    Friend WithEvents MoveControlOutputGauge As System.Windows.Forms.PictureBox
    Friend WithEvents MoveAirflowSetpointGauge As System.Windows.Forms.PictureBox
    Friend WithEvents CloseAirflowSetpointGauge As System.Windows.Forms.PictureBox
    Friend WithEvents MoveValvePositionGauge As System.Windows.Forms.PictureBox
    Friend WithEvents CloseValvePositionGauge As System.Windows.Forms.PictureBox
    Friend WithEvents MoveAirflowOutputGauge As System.Windows.Forms.PictureBox
    Friend WithEvents CloseAirflowOutputGauge As System.Windows.Forms.PictureBox
    Friend WithEvents MoveAlarmCondition As System.Windows.Forms.PictureBox
    Friend WithEvents CloseAlarmCondition As System.Windows.Forms.PictureBox
    Friend WithEvents MoveControlLogicPanel As System.Windows.Forms.PictureBox
    Friend WithEvents CloseControlLogicPanel As System.Windows.Forms.PictureBox
    Friend WithEvents MoveStripChartPanel As System.Windows.Forms.PictureBox
    Friend WithEvents CloseStripChartPanel As System.Windows.Forms.PictureBox
    Friend WithEvents MovenimAirflowGauge As System.Windows.Forms.PictureBox
    Friend WithEvents ClosenimAirflowGauge As System.Windows.Forms.PictureBox
    Friend WithEvents RecalGauges As System.Windows.Forms.PictureBox
    Friend WithEvents ClosedGaugeSelection As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tmrUpdateStripChart As System.Windows.Forms.Timer
    Friend WithEvents CFMCalibrationAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdAirflowSetpointSource As System.Windows.Forms.Button
    Friend WithEvents cmdAirflowOutputConfig As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
