Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommunications))
        Me.cmboCommPortSelect = New System.Windows.Forms.ComboBox()
        Me.txtMessageToSend = New System.Windows.Forms.TextBox()
        Me.cmdSendMessage = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.cmdGetConfigData = New System.Windows.Forms.Button()
        Me.cmdGetMeasuredData = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActuatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirflowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirflowUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumeControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlarmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalogInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalogOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigSetpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerIdentificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UImainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DIConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayAndIOFiltersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AOConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VelocityAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActuatorPositionCalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeepOnControllerPollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationDataPollRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MeasuredDataPollRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.DataFileUtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ControllerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrPollMeasuredData = New System.Windows.Forms.Timer(Me.components)
        Me.cmdConnection = New System.Windows.Forms.Button()
        Me.rtbMessages = New System.Windows.Forms.RichTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.tmrPollConfigData = New System.Windows.Forms.Timer(Me.components)
        Me.chkAutoPollEnable = New System.Windows.Forms.CheckBox()
        Me.cmsAutopoll = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AutoPollConfigEvery5th = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkAutoPollConfigEnable = New System.Windows.Forms.CheckBox()
        Me.txtSleepX = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkEcho = New System.Windows.Forms.CheckBox()
        Me.lblRxPacketCount = New System.Windows.Forms.Label()
        Me.lblRxPacketProcessedCount = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblTxPacketCount = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbCommTiming = New System.Windows.Forms.GroupBox()
        Me.txtTotalWaitSeconds = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.chkLogTxDataPackets = New System.Windows.Forms.CheckBox()
        Me.chkLogRxDataPackets = New System.Windows.Forms.CheckBox()
        Me.lblResize = New System.Windows.Forms.Label()
        Me.chkDebugMode = New System.Windows.Forms.CheckBox()
        Me.lblFallThroughClass = New System.Windows.Forms.Label()
        Me.lblVreturn = New System.Windows.Forms.Label()
        Me.chkTxLineMode = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmboSelectUsbCmd = New System.Windows.Forms.ComboBox()
        Me.lblTxLogFilename = New System.Windows.Forms.Label()
        Me.lblRxLogFilename = New System.Windows.Forms.Label()
        Me.cmdClearTxBuffer = New System.Windows.Forms.Button()
        Me.cmdClearRxBuffer = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.gbCommPortStopBit = New System.Windows.Forms.GroupBox()
        Me.rbStopBit2 = New System.Windows.Forms.RadioButton()
        Me.rbStopBit1 = New System.Windows.Forms.RadioButton()
        Me.pbConnect = New System.Windows.Forms.ProgressBar()
        Me.lblTogglePassword = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlShowAll1 = New System.Windows.Forms.Panel()
        Me.cmdBurnFlash = New System.Windows.Forms.Button()
        Me.pnlShowAll2 = New System.Windows.Forms.Panel()
        Me.tmrBurnFlash = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.cmsAutopoll.SuspendLayout()
        Me.gbCommTiming.SuspendLayout()
        Me.gbCommPortStopBit.SuspendLayout()
        Me.pnlShowAll1.SuspendLayout()
        Me.pnlShowAll2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmboCommPortSelect
        '
        Me.cmboCommPortSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboCommPortSelect.FormattingEnabled = True
        Me.cmboCommPortSelect.Location = New System.Drawing.Point(156, 60)
        Me.cmboCommPortSelect.Name = "cmboCommPortSelect"
        Me.cmboCommPortSelect.Size = New System.Drawing.Size(140, 28)
        Me.cmboCommPortSelect.TabIndex = 0
        '
        'txtMessageToSend
        '
        Me.txtMessageToSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMessageToSend.Location = New System.Drawing.Point(16, 148)
        Me.txtMessageToSend.Name = "txtMessageToSend"
        Me.txtMessageToSend.Size = New System.Drawing.Size(840, 26)
        Me.txtMessageToSend.TabIndex = 2
        '
        'cmdSendMessage
        '
        Me.cmdSendMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSendMessage.Location = New System.Drawing.Point(872, 148)
        Me.cmdSendMessage.Name = "cmdSendMessage"
        Me.cmdSendMessage.Size = New System.Drawing.Size(75, 28)
        Me.cmdSendMessage.TabIndex = 3
        Me.cmdSendMessage.Text = "Send"
        Me.cmdSendMessage.UseVisualStyleBackColor = True
        '
        'cmdGetConfigData
        '
        Me.cmdGetConfigData.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetConfigData.Location = New System.Drawing.Point(216, 192)
        Me.cmdGetConfigData.Name = "cmdGetConfigData"
        Me.cmdGetConfigData.Size = New System.Drawing.Size(196, 28)
        Me.cmdGetConfigData.TabIndex = 4
        Me.cmdGetConfigData.Text = "Get ALL Config Data"
        Me.cmdGetConfigData.UseVisualStyleBackColor = True
        '
        'cmdGetMeasuredData
        '
        Me.cmdGetMeasuredData.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGetMeasuredData.Location = New System.Drawing.Point(12, 192)
        Me.cmdGetMeasuredData.Name = "cmdGetMeasuredData"
        Me.cmdGetMeasuredData.Size = New System.Drawing.Size(196, 28)
        Me.cmdGetMeasuredData.TabIndex = 5
        Me.cmdGetMeasuredData.Text = "Get ALL Measured Data"
        Me.cmdGetMeasuredData.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(969, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        Me.FileToolStripMenuItem.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActuatorToolStripMenuItem, Me.AirflowToolStripMenuItem, Me.AirflowUnitsToolStripMenuItem, Me.VolumeControlToolStripMenuItem, Me.AlarmsToolStripMenuItem, Me.AnalogInputToolStripMenuItem, Me.AnalogOutputToolStripMenuItem, Me.ConfigSetpointsToolStripMenuItem, Me.ControllerIdentificationToolStripMenuItem, Me.ControllerSystemToolStripMenuItem, Me.UImainToolStripMenuItem, Me.DIConfigToolStripMenuItem, Me.DisplayAndIOFiltersToolStripMenuItem, Me.AOConfigToolStripMenuItem, Me.VelocityAdjustToolStripMenuItem, Me.ActuatorPositionCalibrationToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ActuatorToolStripMenuItem
        '
        Me.ActuatorToolStripMenuItem.Name = "ActuatorToolStripMenuItem"
        Me.ActuatorToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ActuatorToolStripMenuItem.Text = "Actuator"
        '
        'AirflowToolStripMenuItem
        '
        Me.AirflowToolStripMenuItem.Name = "AirflowToolStripMenuItem"
        Me.AirflowToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AirflowToolStripMenuItem.Text = "Airflow Measurement"
        '
        'AirflowUnitsToolStripMenuItem
        '
        Me.AirflowUnitsToolStripMenuItem.Name = "AirflowUnitsToolStripMenuItem"
        Me.AirflowUnitsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AirflowUnitsToolStripMenuItem.Text = "Airflow Units"
        '
        'VolumeControlToolStripMenuItem
        '
        Me.VolumeControlToolStripMenuItem.Name = "VolumeControlToolStripMenuItem"
        Me.VolumeControlToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.VolumeControlToolStripMenuItem.Text = "Airflow Control"
        '
        'AlarmsToolStripMenuItem
        '
        Me.AlarmsToolStripMenuItem.Name = "AlarmsToolStripMenuItem"
        Me.AlarmsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AlarmsToolStripMenuItem.Text = "Alarms"
        '
        'AnalogInputToolStripMenuItem
        '
        Me.AnalogInputToolStripMenuItem.Name = "AnalogInputToolStripMenuItem"
        Me.AnalogInputToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AnalogInputToolStripMenuItem.Text = "Analog Input"
        '
        'AnalogOutputToolStripMenuItem
        '
        Me.AnalogOutputToolStripMenuItem.Name = "AnalogOutputToolStripMenuItem"
        Me.AnalogOutputToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AnalogOutputToolStripMenuItem.Text = "Analog Output"
        '
        'ConfigSetpointsToolStripMenuItem
        '
        Me.ConfigSetpointsToolStripMenuItem.Name = "ConfigSetpointsToolStripMenuItem"
        Me.ConfigSetpointsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ConfigSetpointsToolStripMenuItem.Text = "Config Setpoints"
        '
        'ControllerIdentificationToolStripMenuItem
        '
        Me.ControllerIdentificationToolStripMenuItem.Name = "ControllerIdentificationToolStripMenuItem"
        Me.ControllerIdentificationToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ControllerIdentificationToolStripMenuItem.Text = "Controller Identification"
        '
        'ControllerSystemToolStripMenuItem
        '
        Me.ControllerSystemToolStripMenuItem.Name = "ControllerSystemToolStripMenuItem"
        Me.ControllerSystemToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ControllerSystemToolStripMenuItem.Text = "Controller System"
        '
        'UImainToolStripMenuItem
        '
        Me.UImainToolStripMenuItem.Name = "UImainToolStripMenuItem"
        Me.UImainToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.UImainToolStripMenuItem.Text = "UImain"
        '
        'DIConfigToolStripMenuItem
        '
        Me.DIConfigToolStripMenuItem.Name = "DIConfigToolStripMenuItem"
        Me.DIConfigToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.DIConfigToolStripMenuItem.Text = "DI Config"
        '
        'DisplayAndIOFiltersToolStripMenuItem
        '
        Me.DisplayAndIOFiltersToolStripMenuItem.Name = "DisplayAndIOFiltersToolStripMenuItem"
        Me.DisplayAndIOFiltersToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.DisplayAndIOFiltersToolStripMenuItem.Text = "Display And IO Filters"
        '
        'AOConfigToolStripMenuItem
        '
        Me.AOConfigToolStripMenuItem.Name = "AOConfigToolStripMenuItem"
        Me.AOConfigToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AOConfigToolStripMenuItem.Text = "AO Config"
        '
        'VelocityAdjustToolStripMenuItem
        '
        Me.VelocityAdjustToolStripMenuItem.Name = "VelocityAdjustToolStripMenuItem"
        Me.VelocityAdjustToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.VelocityAdjustToolStripMenuItem.Text = "Velocity Adjust"
        '
        'ActuatorPositionCalibrationToolStripMenuItem
        '
        Me.ActuatorPositionCalibrationToolStripMenuItem.Name = "ActuatorPositionCalibrationToolStripMenuItem"
        Me.ActuatorPositionCalibrationToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ActuatorPositionCalibrationToolStripMenuItem.Text = "Actuator Position Calibration"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeepOnControllerPollToolStripMenuItem, Me.ConfigurationDataPollRateToolStripMenuItem, Me.MeasuredDataPollRateToolStripMenuItem, Me.DataFileUtilitiesToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'BeepOnControllerPollToolStripMenuItem
        '
        Me.BeepOnControllerPollToolStripMenuItem.CheckOnClick = True
        Me.BeepOnControllerPollToolStripMenuItem.Name = "BeepOnControllerPollToolStripMenuItem"
        Me.BeepOnControllerPollToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.BeepOnControllerPollToolStripMenuItem.Text = "Beep on controller poll"
        '
        'ConfigurationDataPollRateToolStripMenuItem
        '
        Me.ConfigurationDataPollRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1})
        Me.ConfigurationDataPollRateToolStripMenuItem.Name = "ConfigurationDataPollRateToolStripMenuItem"
        Me.ConfigurationDataPollRateToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ConfigurationDataPollRateToolStripMenuItem.Text = "Configuration Data Poll Rate (ms)"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 21)
        '
        'MeasuredDataPollRateToolStripMenuItem
        '
        Me.MeasuredDataPollRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox2})
        Me.MeasuredDataPollRateToolStripMenuItem.Name = "MeasuredDataPollRateToolStripMenuItem"
        Me.MeasuredDataPollRateToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.MeasuredDataPollRateToolStripMenuItem.Text = "Measured Data Poll Rate (ms)"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 21)
        Me.ToolStripTextBox2.ToolTipText = "Controller Poll rate in ms" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Should be set between 250 and 500"
        '
        'DataFileUtilitiesToolStripMenuItem
        '
        Me.DataFileUtilitiesToolStripMenuItem.Name = "DataFileUtilitiesToolStripMenuItem"
        Me.DataFileUtilitiesToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.DataFileUtilitiesToolStripMenuItem.Text = "Data File Utilities"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.ToolStripSeparator1, Me.ControllerInformationToolStripMenuItem, Me.CloseToolStripMenuItem, Me.LockToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(217, 6)
        '
        'ControllerInformationToolStripMenuItem
        '
        Me.ControllerInformationToolStripMenuItem.Name = "ControllerInformationToolStripMenuItem"
        Me.ControllerInformationToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ControllerInformationToolStripMenuItem.Text = "Controller Information Panel"
        Me.ControllerInformationToolStripMenuItem.Visible = False
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'LockToolStripMenuItem
        '
        Me.LockToolStripMenuItem.Checked = True
        Me.LockToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LockToolStripMenuItem.Name = "LockToolStripMenuItem"
        Me.LockToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.LockToolStripMenuItem.Text = "Locked"
        Me.LockToolStripMenuItem.Visible = False
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'tmrPollMeasuredData
        '
        Me.tmrPollMeasuredData.Interval = 500
        '
        'cmdConnection
        '
        Me.cmdConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConnection.Location = New System.Drawing.Point(312, 60)
        Me.cmdConnection.Name = "cmdConnection"
        Me.cmdConnection.Size = New System.Drawing.Size(116, 28)
        Me.cmdConnection.TabIndex = 7
        Me.cmdConnection.Text = "Connect"
        Me.cmdConnection.UseVisualStyleBackColor = True
        '
        'rtbMessages
        '
        Me.rtbMessages.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMessages.Location = New System.Drawing.Point(16, 8)
        Me.rtbMessages.Name = "rtbMessages"
        Me.rtbMessages.Size = New System.Drawing.Size(928, 132)
        Me.rtbMessages.TabIndex = 8
        Me.rtbMessages.Text = ""
        Me.rtbMessages.WordWrap = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(148, 20)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Select Com Port:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdClear
        '
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.Location = New System.Drawing.Point(420, 192)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(128, 28)
        Me.cmdClear.TabIndex = 39
        Me.cmdClear.Text = "Clear Window"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'tmrPollConfigData
        '
        Me.tmrPollConfigData.Enabled = True
        Me.tmrPollConfigData.Interval = 1500
        '
        'chkAutoPollEnable
        '
        Me.chkAutoPollEnable.AutoSize = True
        Me.chkAutoPollEnable.ContextMenuStrip = Me.cmsAutopoll
        Me.chkAutoPollEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoPollEnable.Location = New System.Drawing.Point(8, 4)
        Me.chkAutoPollEnable.Name = "chkAutoPollEnable"
        Me.chkAutoPollEnable.Size = New System.Drawing.Size(251, 21)
        Me.chkAutoPollEnable.TabIndex = 40
        Me.chkAutoPollEnable.Text = "Enable Measured Data Polling."
        Me.ToolTip1.SetToolTip(Me.chkAutoPollEnable, "Right click to set Poll Config.Data every 5th")
        Me.chkAutoPollEnable.UseVisualStyleBackColor = True
        '
        'cmsAutopoll
        '
        Me.cmsAutopoll.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoPollConfigEvery5th})
        Me.cmsAutopoll.Name = "cmsAutopoll"
        Me.cmsAutopoll.Size = New System.Drawing.Size(239, 26)
        '
        'AutoPollConfigEvery5th
        '
        Me.AutoPollConfigEvery5th.Checked = True
        Me.AutoPollConfigEvery5th.CheckOnClick = True
        Me.AutoPollConfigEvery5th.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoPollConfigEvery5th.Name = "AutoPollConfigEvery5th"
        Me.AutoPollConfigEvery5th.Size = New System.Drawing.Size(238, 22)
        Me.AutoPollConfigEvery5th.Text = "Poll Configuration Data Sections"
        '
        'chkAutoPollConfigEnable
        '
        Me.chkAutoPollConfigEnable.AutoSize = True
        Me.chkAutoPollConfigEnable.Enabled = False
        Me.chkAutoPollConfigEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoPollConfigEnable.Location = New System.Drawing.Point(8, 24)
        Me.chkAutoPollConfigEnable.Name = "chkAutoPollConfigEnable"
        Me.chkAutoPollConfigEnable.Size = New System.Drawing.Size(277, 21)
        Me.chkAutoPollConfigEnable.TabIndex = 41
        Me.chkAutoPollConfigEnable.Text = "Enable Configuration Data Polling."
        Me.chkAutoPollConfigEnable.UseVisualStyleBackColor = True
        '
        'txtSleepX
        '
        Me.txtSleepX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSleepX.Location = New System.Drawing.Point(336, 16)
        Me.txtSleepX.Name = "txtSleepX"
        Me.txtSleepX.Size = New System.Drawing.Size(32, 23)
        Me.txtSleepX.TabIndex = 42
        Me.txtSleepX.Text = "10"
        Me.txtSleepX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSleepX, "Adjust to the minimum value where all 3 values are equal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     - Use the " & _
                "Clear Window Button to the left to reset values.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(280, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "TX Delay:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkEcho
        '
        Me.chkEcho.AutoSize = True
        Me.chkEcho.Location = New System.Drawing.Point(800, 176)
        Me.chkEcho.Name = "chkEcho"
        Me.chkEcho.Size = New System.Drawing.Size(51, 17)
        Me.chkEcho.TabIndex = 44
        Me.chkEcho.Text = "Echo"
        Me.chkEcho.UseVisualStyleBackColor = True
        '
        'lblRxPacketCount
        '
        Me.lblRxPacketCount.AutoSize = True
        Me.lblRxPacketCount.CausesValidation = False
        Me.lblRxPacketCount.Location = New System.Drawing.Point(136, 36)
        Me.lblRxPacketCount.Name = "lblRxPacketCount"
        Me.lblRxPacketCount.Size = New System.Drawing.Size(13, 13)
        Me.lblRxPacketCount.TabIndex = 45
        Me.lblRxPacketCount.Text = "0"
        Me.lblRxPacketCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblRxPacketCount, "The value will increase after data has been received.")
        '
        'lblRxPacketProcessedCount
        '
        Me.lblRxPacketProcessedCount.AutoSize = True
        Me.lblRxPacketProcessedCount.CausesValidation = False
        Me.lblRxPacketProcessedCount.Location = New System.Drawing.Point(136, 52)
        Me.lblRxPacketProcessedCount.Name = "lblRxPacketProcessedCount"
        Me.lblRxPacketProcessedCount.Size = New System.Drawing.Size(13, 13)
        Me.lblRxPacketProcessedCount.TabIndex = 46
        Me.lblRxPacketProcessedCount.Text = "0"
        Me.lblRxPacketProcessedCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblRxPacketProcessedCount, "The value will increase after valid data has been processed.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.CausesValidation = False
        Me.Label3.Location = New System.Drawing.Point(12, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Total packets received:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.CausesValidation = False
        Me.Label2.Location = New System.Drawing.Point(4, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Total packets processed:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.CausesValidation = False
        Me.Label4.Location = New System.Drawing.Point(32, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 13)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Total packets sent:"
        '
        'lblTxPacketCount
        '
        Me.lblTxPacketCount.AutoSize = True
        Me.lblTxPacketCount.CausesValidation = False
        Me.lblTxPacketCount.Location = New System.Drawing.Point(136, 20)
        Me.lblTxPacketCount.Name = "lblTxPacketCount"
        Me.lblTxPacketCount.Size = New System.Drawing.Size(13, 13)
        Me.lblTxPacketCount.TabIndex = 49
        Me.lblTxPacketCount.Text = "0"
        Me.lblTxPacketCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblTxPacketCount, "The value will increase when a command request has been sent")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 8000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'gbCommTiming
        '
        Me.gbCommTiming.Controls.Add(Me.txtSleepX)
        Me.gbCommTiming.Controls.Add(Me.txtTotalWaitSeconds)
        Me.gbCommTiming.Controls.Add(Me.Label7)
        Me.gbCommTiming.Controls.Add(Me.Label4)
        Me.gbCommTiming.Controls.Add(Me.Label1)
        Me.gbCommTiming.Controls.Add(Me.lblTxPacketCount)
        Me.gbCommTiming.Controls.Add(Me.lblRxPacketCount)
        Me.gbCommTiming.Controls.Add(Me.Label2)
        Me.gbCommTiming.Controls.Add(Me.lblRxPacketProcessedCount)
        Me.gbCommTiming.Controls.Add(Me.Label3)
        Me.gbCommTiming.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbCommTiming.Location = New System.Drawing.Point(560, 196)
        Me.gbCommTiming.Name = "gbCommTiming"
        Me.gbCommTiming.Size = New System.Drawing.Size(404, 72)
        Me.gbCommTiming.TabIndex = 51
        Me.gbCommTiming.TabStop = False
        Me.gbCommTiming.Text = "Communications Timing"
        Me.ToolTip1.SetToolTip(Me.gbCommTiming, resources.GetString("gbCommTiming.ToolTip"))
        '
        'txtTotalWaitSeconds
        '
        Me.txtTotalWaitSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalWaitSeconds.Location = New System.Drawing.Point(336, 44)
        Me.txtTotalWaitSeconds.Name = "txtTotalWaitSeconds"
        Me.txtTotalWaitSeconds.Size = New System.Drawing.Size(32, 23)
        Me.txtTotalWaitSeconds.TabIndex = 51
        Me.txtTotalWaitSeconds.Text = "10"
        Me.txtTotalWaitSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtTotalWaitSeconds, "Wait time in seconds for Insight to wait for a response" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from the controller. This value sh" & _
                "ould be set to a minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "value where the communications does not cause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a ""Communications E" & _
                "rror"" popup.")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(284, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Rx Wait:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(308, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Label5, "Config data section")
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(104, 28)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(192, 26)
        Me.txtPassword.TabIndex = 60
        Me.txtPassword.Text = "4321"
        Me.txtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPassword, "Try 1234")
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'chkLogTxDataPackets
        '
        Me.chkLogTxDataPackets.AutoSize = True
        Me.chkLogTxDataPackets.Location = New System.Drawing.Point(4, 244)
        Me.chkLogTxDataPackets.Name = "chkLogTxDataPackets"
        Me.chkLogTxDataPackets.Size = New System.Drawing.Size(104, 17)
        Me.chkLogTxDataPackets.TabIndex = 57
        Me.chkLogTxDataPackets.Text = "Log Tx Packets:"
        Me.ToolTip1.SetToolTip(Me.chkLogTxDataPackets, "Not Active")
        Me.chkLogTxDataPackets.UseVisualStyleBackColor = True
        '
        'chkLogRxDataPackets
        '
        Me.chkLogRxDataPackets.AutoSize = True
        Me.chkLogRxDataPackets.Location = New System.Drawing.Point(4, 276)
        Me.chkLogRxDataPackets.Name = "chkLogRxDataPackets"
        Me.chkLogRxDataPackets.Size = New System.Drawing.Size(147, 17)
        Me.chkLogRxDataPackets.TabIndex = 58
        Me.chkLogRxDataPackets.Text = "Log Rx ERROR Packets:"
        Me.ToolTip1.SetToolTip(Me.chkLogRxDataPackets, "Not Active")
        Me.chkLogRxDataPackets.UseVisualStyleBackColor = True
        '
        'lblResize
        '
        Me.lblResize.AutoSize = True
        Me.lblResize.Location = New System.Drawing.Point(0, 32)
        Me.lblResize.Name = "lblResize"
        Me.lblResize.Size = New System.Drawing.Size(10, 13)
        Me.lblResize.TabIndex = 53
        Me.lblResize.Text = " "
        '
        'chkDebugMode
        '
        Me.chkDebugMode.AutoSize = True
        Me.chkDebugMode.Location = New System.Drawing.Point(864, 276)
        Me.chkDebugMode.Name = "chkDebugMode"
        Me.chkDebugMode.Size = New System.Drawing.Size(96, 17)
        Me.chkDebugMode.TabIndex = 54
        Me.chkDebugMode.Text = "Show Conflicts"
        Me.chkDebugMode.UseVisualStyleBackColor = True
        '
        'lblFallThroughClass
        '
        Me.lblFallThroughClass.AutoSize = True
        Me.lblFallThroughClass.Location = New System.Drawing.Point(160, 280)
        Me.lblFallThroughClass.Name = "lblFallThroughClass"
        Me.lblFallThroughClass.Size = New System.Drawing.Size(16, 13)
        Me.lblFallThroughClass.TabIndex = 55
        Me.lblFallThroughClass.Text = "---"
        '
        'lblVreturn
        '
        Me.lblVreturn.AutoSize = True
        Me.lblVreturn.Location = New System.Drawing.Point(116, 244)
        Me.lblVreturn.Name = "lblVreturn"
        Me.lblVreturn.Size = New System.Drawing.Size(16, 13)
        Me.lblVreturn.TabIndex = 56
        Me.lblVreturn.Text = "---"
        '
        'chkTxLineMode
        '
        Me.chkTxLineMode.AutoSize = True
        Me.chkTxLineMode.Checked = True
        Me.chkTxLineMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTxLineMode.Location = New System.Drawing.Point(4, 224)
        Me.chkTxLineMode.Name = "chkTxLineMode"
        Me.chkTxLineMode.Size = New System.Drawing.Size(124, 17)
        Me.chkTxLineMode.TabIndex = 59
        Me.chkTxLineMode.Text = "Set TX to Line Mode"
        Me.chkTxLineMode.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 20)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "Password:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(400, 44)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(64, 26)
        Me.txtUserName.TabIndex = 62
        Me.txtUserName.Text = "1111"
        Me.txtUserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUserName.UseSystemPasswordChar = True
        Me.txtUserName.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(928, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "sec"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(928, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "ms"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmboSelectUsbCmd
        '
        Me.cmboSelectUsbCmd.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboSelectUsbCmd.FormattingEnabled = True
        Me.cmboSelectUsbCmd.Items.AddRange(New Object() {"version     Get FW Version & Serial number", "flshRest    Restore operating configuration from flash", "flshWrite   Set current operating configuration to flash", "flshDflt    Set configuration to factory defaults", "cupid       Get Cpu Id/Serial number", "cpuPass     Get cpu password (Crc of Serial Number)", "cpuType     Get Cpu Type Code", "aoCfg       Set output mode for an analog output channel(x)", "aiPoll      Get analog input channel(x) values", "aoPoll      Get analog output channel(x) values", "diPoll      Get Digital input channels status", "baPoll      Get Bac Address dip switch setting", "doSet       Set sta" & _
                "te of digital output channel", "doCommTst   Transmit a test message on serial ports...", "eSn         Set electronics serial number", "cfmCal      Set Hz -> Cfm calibration parameters", "actCh       Set number of active Mic input channels <0 - 4>", "hyst        Set hystersis values for channels 1-4.", "fCut        Set hi/lo cutoff ratio for 1st,2nd channel pairs.", "fArea       Set valve area.", "flFact      Set flow rate factor. conversion from calibration units to other EU", "flUnits     Set flow rate units.", "flPid       Manually " & _
                "set tuning coefficients for the flow rate PIDs.", "tPid        Manually set tuning coefficients for the temp rate PIDs.", "lfecOn      Set the valid input frequency threshold for the 4 mic channels", "lfecOff     Set the LFEC frequency lower threshold for the 4 mic channels", "rawHz       Get raw Hz measurements for all 4 channels", "flow        Get combined/lfec corrected flow and valve Dp", "adjCfm      Set the user adjust parameter for each pair", "cavSet      Set CAV setpoints", "cavSetName  Set CAV setpoi" & _
                "nt(x) name string", "avSet       Select source for AV loop setpoint", "aiScale     Set algorithm coefs, and limits for the analog input", "aoScale     Set y=mx+b coeffs for the analog output", "flSafeSet   Set default flow loop setpoint when we don't have any other", "maxCfm      Set full scale CFM readings for 1/2 and 3/4 mic pairs", "pidFlow     Get flow Pid status", "actLimit    Set Actuator stroke limits (in volts)", "actOvr      Set ActDuator override value (0 - 100%)", "cfmAlrm     Set Cfm Al" & _
                "arm limit configuration", "devAlrm     Set Setpoint Deviation Alarm Configuration", "cfmBiasSet  Set offset value for all CFM setpoints", "bacDevId    Set the BACnet Device object instance number.", "tagString   Set contents of tag string(x)", "modelString Set contents of model string", "mfrDate     Set manufacture date", "lfecCut     Set LFEC cutoff/enable for 1/2/3/4 pairs", "insertPr    Set insertion probe for 1/2, 3/4 pairs", "ftune       Set Tune frequency period of digital filters....", "bac" & _
                "Baud     Set Baud rate on bacnet port", "bacStatus   Get BACnet port status/statistics", "usbStatus   Get Usb port status/statistics", "aiMode      Get Ai(x)  Mode", "flDirty     Get sync of ram <-> flash config data", "mark        Host synchronization command", "setClk      Set time of RTC", "Dtune       Set dymanic tuning: cfm, valve %, calc pressure, calc Kp", "vlvId       Set valve size code = valve dia. x 10. (60 = 6, 80 =  8, ...)", "doKiCal     Set two point DTune curve (low dP, low Ki, high dP, high Ki, Ki" & _
                " filter)", "doKpCal     Set two point DTune curve (low dP, low Kp, high dP, high Kp, Kp filter)", "filtc       Display and AO filter time constants", "vavCfg      Define FHC Mode configuration table for VAV setpoints and alarms.", "diCfg       Configure the behavior of the debouncer for each digitial input.", "sashDef     Define types of sashes, dimensions, etc.", "purgeCfg    Define how the purge function should operate (if avset=3).", "bslReq      Request Boot-load Mode", "flshCnt     Flash Write Co" & _
                "unter", "doSet       Settings for the FV Bypass and Alarm Mute Reminder", "EnrgConsAlrm Energy Conservation Alarm (State, Enabled, PsInput, PsDetected, Sash Max, InDelay,OutDelay)", "BACnetFHSetpoint BACnet Setpoint Connection. "})
        Me.cmboSelectUsbCmd.Location = New System.Drawing.Point(16, 148)
        Me.cmboSelectUsbCmd.Name = "cmboSelectUsbCmd"
        Me.cmboSelectUsbCmd.Size = New System.Drawing.Size(856, 26)
        Me.cmboSelectUsbCmd.TabIndex = 63
        Me.cmboSelectUsbCmd.Visible = False
        '
        'lblTxLogFilename
        '
        Me.lblTxLogFilename.AutoSize = True
        Me.lblTxLogFilename.CausesValidation = False
        Me.lblTxLogFilename.Location = New System.Drawing.Point(44, 260)
        Me.lblTxLogFilename.Name = "lblTxLogFilename"
        Me.lblTxLogFilename.Size = New System.Drawing.Size(93, 13)
        Me.lblTxLogFilename.TabIndex = 64
        Me.lblTxLogFilename.Text = "Log Tx Not Active"
        '
        'lblRxLogFilename
        '
        Me.lblRxLogFilename.AutoSize = True
        Me.lblRxLogFilename.CausesValidation = False
        Me.lblRxLogFilename.Location = New System.Drawing.Point(44, 296)
        Me.lblRxLogFilename.Name = "lblRxLogFilename"
        Me.lblRxLogFilename.Size = New System.Drawing.Size(94, 13)
        Me.lblRxLogFilename.TabIndex = 65
        Me.lblRxLogFilename.Text = "Log Rx Not Active"
        '
        'cmdClearTxBuffer
        '
        Me.cmdClearTxBuffer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearTxBuffer.Location = New System.Drawing.Point(420, 228)
        Me.cmdClearTxBuffer.Name = "cmdClearTxBuffer"
        Me.cmdClearTxBuffer.Size = New System.Drawing.Size(128, 28)
        Me.cmdClearTxBuffer.TabIndex = 66
        Me.cmdClearTxBuffer.Text = "Clear Tx Buffer"
        Me.cmdClearTxBuffer.UseVisualStyleBackColor = True
        '
        'cmdClearRxBuffer
        '
        Me.cmdClearRxBuffer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearRxBuffer.Location = New System.Drawing.Point(420, 264)
        Me.cmdClearRxBuffer.Name = "cmdClearRxBuffer"
        Me.cmdClearRxBuffer.Size = New System.Drawing.Size(128, 28)
        Me.cmdClearRxBuffer.TabIndex = 67
        Me.cmdClearRxBuffer.Text = "Clear Rx Buffer"
        Me.cmdClearRxBuffer.UseVisualStyleBackColor = True
        '
        'gbCommPortStopBit
        '
        Me.gbCommPortStopBit.Controls.Add(Me.rbStopBit2)
        Me.gbCommPortStopBit.Controls.Add(Me.rbStopBit1)
        Me.gbCommPortStopBit.Location = New System.Drawing.Point(688, 272)
        Me.gbCommPortStopBit.Name = "gbCommPortStopBit"
        Me.gbCommPortStopBit.Size = New System.Drawing.Size(168, 44)
        Me.gbCommPortStopBit.TabIndex = 68
        Me.gbCommPortStopBit.TabStop = False
        Me.gbCommPortStopBit.Text = "Comm Port Stop Bit Setting"
        '
        'rbStopBit2
        '
        Me.rbStopBit2.AutoSize = True
        Me.rbStopBit2.Location = New System.Drawing.Point(84, 20)
        Me.rbStopBit2.Name = "rbStopBit2"
        Me.rbStopBit2.Size = New System.Drawing.Size(71, 17)
        Me.rbStopBit2.TabIndex = 1
        Me.rbStopBit2.Text = "2 Stop Bit"
        Me.rbStopBit2.UseVisualStyleBackColor = True
        '
        'rbStopBit1
        '
        Me.rbStopBit1.AutoSize = True
        Me.rbStopBit1.Checked = True
        Me.rbStopBit1.Location = New System.Drawing.Point(8, 20)
        Me.rbStopBit1.Name = "rbStopBit1"
        Me.rbStopBit1.Size = New System.Drawing.Size(71, 17)
        Me.rbStopBit1.TabIndex = 0
        Me.rbStopBit1.TabStop = True
        Me.rbStopBit1.Text = "1 Stop Bit"
        Me.rbStopBit1.UseVisualStyleBackColor = True
        '
        'pbConnect
        '
        Me.pbConnect.Location = New System.Drawing.Point(312, 40)
        Me.pbConnect.Maximum = 30
        Me.pbConnect.Name = "pbConnect"
        Me.pbConnect.Size = New System.Drawing.Size(116, 12)
        Me.pbConnect.TabIndex = 69
        '
        'lblTogglePassword
        '
        Me.lblTogglePassword.AutoSize = True
        Me.lblTogglePassword.ForeColor = System.Drawing.Color.Green
        Me.lblTogglePassword.Location = New System.Drawing.Point(300, 28)
        Me.lblTogglePassword.Name = "lblTogglePassword"
        Me.lblTogglePassword.Size = New System.Drawing.Size(11, 13)
        Me.lblTogglePassword.TabIndex = 70
        Me.lblTogglePassword.Text = "*"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'pnlShowAll1
        '
        Me.pnlShowAll1.Controls.Add(Me.cmdBurnFlash)
        Me.pnlShowAll1.Controls.Add(Me.txtMessageToSend)
        Me.pnlShowAll1.Controls.Add(Me.rtbMessages)
        Me.pnlShowAll1.Controls.Add(Me.cmdSendMessage)
        Me.pnlShowAll1.Controls.Add(Me.gbCommPortStopBit)
        Me.pnlShowAll1.Controls.Add(Me.cmboSelectUsbCmd)
        Me.pnlShowAll1.Controls.Add(Me.cmdClearRxBuffer)
        Me.pnlShowAll1.Controls.Add(Me.cmdClearTxBuffer)
        Me.pnlShowAll1.Controls.Add(Me.cmdGetConfigData)
        Me.pnlShowAll1.Controls.Add(Me.lblRxLogFilename)
        Me.pnlShowAll1.Controls.Add(Me.cmdGetMeasuredData)
        Me.pnlShowAll1.Controls.Add(Me.chkEcho)
        Me.pnlShowAll1.Controls.Add(Me.lblTxLogFilename)
        Me.pnlShowAll1.Controls.Add(Me.cmdClear)
        Me.pnlShowAll1.Controls.Add(Me.Label8)
        Me.pnlShowAll1.Controls.Add(Me.gbCommTiming)
        Me.pnlShowAll1.Controls.Add(Me.lblFallThroughClass)
        Me.pnlShowAll1.Controls.Add(Me.Label9)
        Me.pnlShowAll1.Controls.Add(Me.chkDebugMode)
        Me.pnlShowAll1.Controls.Add(Me.chkLogRxDataPackets)
        Me.pnlShowAll1.Controls.Add(Me.lblVreturn)
        Me.pnlShowAll1.Controls.Add(Me.chkTxLineMode)
        Me.pnlShowAll1.Controls.Add(Me.chkLogTxDataPackets)
        Me.pnlShowAll1.Location = New System.Drawing.Point(0, 96)
        Me.pnlShowAll1.Name = "pnlShowAll1"
        Me.pnlShowAll1.Size = New System.Drawing.Size(968, 320)
        Me.pnlShowAll1.TabIndex = 71
        Me.pnlShowAll1.Visible = False
        '
        'cmdBurnFlash
        '
        Me.cmdBurnFlash.Enabled = False
        Me.cmdBurnFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBurnFlash.Location = New System.Drawing.Point(216, 264)
        Me.cmdBurnFlash.Name = "cmdBurnFlash"
        Me.cmdBurnFlash.Size = New System.Drawing.Size(196, 28)
        Me.cmdBurnFlash.TabIndex = 69
        Me.cmdBurnFlash.Text = "Burn Flash"
        Me.cmdBurnFlash.UseVisualStyleBackColor = True
        '
        'pnlShowAll2
        '
        Me.pnlShowAll2.Controls.Add(Me.chkAutoPollEnable)
        Me.pnlShowAll2.Controls.Add(Me.chkAutoPollConfigEnable)
        Me.pnlShowAll2.Controls.Add(Me.Label5)
        Me.pnlShowAll2.Controls.Add(Me.txtUserName)
        Me.pnlShowAll2.Location = New System.Drawing.Point(488, 12)
        Me.pnlShowAll2.Name = "pnlShowAll2"
        Me.pnlShowAll2.Size = New System.Drawing.Size(476, 80)
        Me.pnlShowAll2.TabIndex = 72
        Me.pnlShowAll2.Visible = False
        '
        'tmrBurnFlash
        '
        Me.tmrBurnFlash.Interval = 500
        '
        'frmCommunications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 413)
        Me.Controls.Add(Me.pnlShowAll2)
        Me.Controls.Add(Me.pnlShowAll1)
        Me.Controls.Add(Me.pbConnect)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cmdConnection)
        Me.Controls.Add(Me.cmboCommPortSelect)
        Me.Controls.Add(Me.lblResize)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblTogglePassword)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(979, 449)
        Me.MinimumSize = New System.Drawing.Size(454, 125)
        Me.Name = "frmCommunications"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Communications"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.cmsAutopoll.ResumeLayout(False)
        Me.gbCommTiming.ResumeLayout(False)
        Me.gbCommTiming.PerformLayout()
        Me.gbCommPortStopBit.ResumeLayout(False)
        Me.gbCommPortStopBit.PerformLayout()
        Me.pnlShowAll1.ResumeLayout(False)
        Me.pnlShowAll1.PerformLayout()
        Me.pnlShowAll2.ResumeLayout(False)
        Me.pnlShowAll2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
