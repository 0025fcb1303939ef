Partial Class frmMainUI
    Inherits System.Windows.Forms.Form

    Friend WithEvents CFMAlarmBandColorDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetpointDeviationBandColorSelect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetpointDeviationBandColorDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetpointMarkerBandColorSelect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetpointMarkerBandColorDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlFvSashPos As System.Windows.Forms.Panel
    Friend WithEvents lblMeasuredSashPos As System.Windows.Forms.Label
    Friend WithEvents lblMeasuredFv As System.Windows.Forms.Label
    Friend WithEvents PanelAnalogOut1 As System.Windows.Forms.Panel
    Friend WithEvents cmdAnalogOutput1Config As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAnalogOutput1Mode As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblAnalogOut1Value As System.Windows.Forms.Label
    Friend WithEvents GaugeAnalogOut1 As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents PanelAnalogOut2 As System.Windows.Forms.Panel
    Friend WithEvents cmdAnalogOutput2Config As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAnalogOutput2Mode As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblAnalogOut2Value As System.Windows.Forms.Label
    Friend WithEvents GaugeAnalogOut2 As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents DisplayValueFiltersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DigitalInputConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PanelAirVelocity As System.Windows.Forms.Panel
    Friend WithEvents GaugeAirVelocity As NationalInstruments.UI.WindowsForms.Meter
    Friend WithEvents lblDisplayFVSetpoint As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents VelocityMeasurementAdjToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsVelocityGauge As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ConfigureFumehoodTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalibrateSashInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigureDigitalInputsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigureControlSetpointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurePurgeModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigureAlarmsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsAnalogOut1Gauge As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsAnalogOut2Gauge As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ConfigureSourceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigureOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigureSourceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigureOutputToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjustOutputFiltersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
