Partial Class frmAirflow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAirflow))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtSensorPair1LfecPercent = New System.Windows.Forms.TextBox()
        Me.cmsLFECcutoff = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.csmConfigLFECLowThresholdValues = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtCh1HighCfm = New System.Windows.Forms.TextBox()
        Me.txtCh1HighHz = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCh1LowCfm = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCh1LowHz = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtSensorPair2LfecPercent = New System.Windows.Forms.TextBox()
        Me.txtCh2LowCfm = New System.Windows.Forms.TextBox()
        Me.txtCh2HighHz = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCh2HighCfm = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCh2LowHz = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNumberOfActiveSensors = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtSensor1AmplitudeThreshold = New System.Windows.Forms.TextBox()
        Me.txtSensor2AmplitudeThreshold = New System.Windows.Forms.TextBox()
        Me.txtSensor3AmplitudeThreshold = New System.Windows.Forms.TextBox()
        Me.txtSensor4AmplitudeThreshold = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtFlowFactor = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtFlowUnits = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSensor4LfecOnAt = New System.Windows.Forms.TextBox()
        Me.txtSensor3LfecOnAt = New System.Windows.Forms.TextBox()
        Me.txtSensor2LfecOnAt = New System.Windows.Forms.TextBox()
        Me.txtSensor1LfecOnAt = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSensor4LfecOffAt = New System.Windows.Forms.TextBox()
        Me.txtSensor3LfecOffAt = New System.Windows.Forms.TextBox()
        Me.txtSensor2LfecOffAt = New System.Windows.Forms.TextBox()
        Me.txtSensor1LfecOffAt = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtSensor4MeasuredHz = New System.Windows.Forms.TextBox()
        Me.txtSensor3MeasuredHz = New System.Windows.Forms.TextBox()
        Me.txtSensor2MeasuredHz = New System.Windows.Forms.TextBox()
        Me.txtSensor1MeasuredHz = New System.Windows.Forms.TextBox()
        Me.txtMeasuredFlow = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSensorPair2CfmAdjust = New System.Windows.Forms.TextBox()
        Me.txtSensorPair1CfmAdjust = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtSensorPair2FullScaleCfm = New System.Windows.Forms.TextBox()
        Me.txtSensorPair1FullScaleCfm = New System.Windows.Forms.TextBox()
        Me.cmdUpdateControllerView = New System.Windows.Forms.Button()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.tmrUpdateData = New System.Windows.Forms.Timer(Me.components)
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtTotalHz = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmsReadWrite = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateController = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.pnlValve2 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtAvcFullScale = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlEnable = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.cmsLFECcutoff.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.cmsReadWrite.SuspendLayout()
        Me.pnlValve2.SuspendLayout()
        Me.pnlEnable.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(852, 24)
        Me.MenuStrip1.TabIndex = 0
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
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem, Me.ControllerInformationToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        Me.ViewToolStripMenuItem.Visible = False
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ControllerInformationToolStripMenuItem
        '
        Me.ControllerInformationToolStripMenuItem.Name = "ControllerInformationToolStripMenuItem"
        Me.ControllerInformationToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ControllerInformationToolStripMenuItem.Text = "Controller Information"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(284, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 188)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sensor Pair 1 and 2"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txtSensorPair1LfecPercent)
        Me.GroupBox3.Controls.Add(Me.txtCh1HighCfm)
        Me.GroupBox3.Controls.Add(Me.txtCh1HighHz)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtCh1LowCfm)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtCh1LowHz)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(244, 156)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Calibration Constants"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(184, 128)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 17)
        Me.Label31.TabIndex = 74
        Me.Label31.Text = "%"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(43, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 20)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "LFEC:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensorPair1LfecPercent
        '
        Me.txtSensorPair1LfecPercent.ContextMenuStrip = Me.cmsLFECcutoff
        Me.txtSensorPair1LfecPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair1LfecPercent.Location = New System.Drawing.Point(104, 120)
        Me.txtSensorPair1LfecPercent.Name = "txtSensorPair1LfecPercent"
        Me.txtSensorPair1LfecPercent.Size = New System.Drawing.Size(80, 26)
        Me.txtSensorPair1LfecPercent.TabIndex = 72
        Me.txtSensorPair1LfecPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmsLFECcutoff
        '
        Me.cmsLFECcutoff.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.csmConfigLFECLowThresholdValues})
        Me.cmsLFECcutoff.Name = "cmsLFECcutoff"
        Me.cmsLFECcutoff.Size = New System.Drawing.Size(266, 26)
        '
        'csmConfigLFECLowThresholdValues
        '
        Me.csmConfigLFECLowThresholdValues.Name = "csmConfigLFECLowThresholdValues"
        Me.csmConfigLFECLowThresholdValues.Size = New System.Drawing.Size(265, 22)
        Me.csmConfigLFECLowThresholdValues.Text = "Configure LFEC Low Threshold Values"
        '
        'txtCh1HighCfm
        '
        Me.txtCh1HighCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh1HighCfm.Location = New System.Drawing.Point(148, 52)
        Me.txtCh1HighCfm.Name = "txtCh1HighCfm"
        Me.txtCh1HighCfm.Size = New System.Drawing.Size(80, 26)
        Me.txtCh1HighCfm.TabIndex = 7
        Me.txtCh1HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCh1HighHz
        '
        Me.txtCh1HighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh1HighHz.Location = New System.Drawing.Point(148, 84)
        Me.txtCh1HighHz.Name = "txtCh1HighHz"
        Me.txtCh1HighHz.Size = New System.Drawing.Size(80, 26)
        Me.txtCh1HighHz.TabIndex = 8
        Me.txtCh1HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Hz"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "CFM"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCh1LowCfm
        '
        Me.txtCh1LowCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh1LowCfm.Location = New System.Drawing.Point(60, 52)
        Me.txtCh1LowCfm.Name = "txtCh1LowCfm"
        Me.txtCh1LowCfm.Size = New System.Drawing.Size(80, 26)
        Me.txtCh1LowCfm.TabIndex = 5
        Me.txtCh1LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(160, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "High"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCh1LowHz
        '
        Me.txtCh1LowHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh1LowHz.Location = New System.Drawing.Point(60, 84)
        Me.txtCh1LowHz.Name = "txtCh1LowHz"
        Me.txtCh1LowHz.Size = New System.Drawing.Size(80, 26)
        Me.txtCh1LowHz.TabIndex = 6
        Me.txtCh1LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(80, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Low"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 188)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sensor Pair 3 and 4"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.txtSensorPair2LfecPercent)
        Me.GroupBox4.Controls.Add(Me.txtCh2LowCfm)
        Me.GroupBox4.Controls.Add(Me.txtCh2HighHz)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.txtCh2HighCfm)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.txtCh2LowHz)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 28)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 152)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Calibration Constants"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(44, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 20)
        Me.Label25.TabIndex = 75
        Me.Label25.Text = "LFEC:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(184, 124)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 17)
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "%"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtSensorPair2LfecPercent
        '
        Me.txtSensorPair2LfecPercent.ContextMenuStrip = Me.cmsLFECcutoff
        Me.txtSensorPair2LfecPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair2LfecPercent.Location = New System.Drawing.Point(104, 116)
        Me.txtSensorPair2LfecPercent.Name = "txtSensorPair2LfecPercent"
        Me.txtSensorPair2LfecPercent.Size = New System.Drawing.Size(80, 26)
        Me.txtSensorPair2LfecPercent.TabIndex = 73
        Me.txtSensorPair2LfecPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCh2LowCfm
        '
        Me.txtCh2LowCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh2LowCfm.Location = New System.Drawing.Point(56, 48)
        Me.txtCh2LowCfm.Name = "txtCh2LowCfm"
        Me.txtCh2LowCfm.Size = New System.Drawing.Size(80, 26)
        Me.txtCh2LowCfm.TabIndex = 18
        Me.txtCh2LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCh2HighHz
        '
        Me.txtCh2HighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh2HighHz.Location = New System.Drawing.Point(144, 80)
        Me.txtCh2HighHz.Name = "txtCh2HighHz"
        Me.txtCh2HighHz.Size = New System.Drawing.Size(80, 26)
        Me.txtCh2HighHz.TabIndex = 21
        Me.txtCh2HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 20)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Hz"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCh2HighCfm
        '
        Me.txtCh2HighCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh2HighCfm.Location = New System.Drawing.Point(144, 48)
        Me.txtCh2HighCfm.Name = "txtCh2HighCfm"
        Me.txtCh2HighCfm.Size = New System.Drawing.Size(80, 26)
        Me.txtCh2HighCfm.TabIndex = 20
        Me.txtCh2HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 20)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "CFM"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(160, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 20)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "High"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCh2LowHz
        '
        Me.txtCh2LowHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCh2LowHz.Location = New System.Drawing.Point(56, 80)
        Me.txtCh2LowHz.Name = "txtCh2LowHz"
        Me.txtCh2LowHz.Size = New System.Drawing.Size(80, 26)
        Me.txtCh2LowHz.TabIndex = 19
        Me.txtCh2LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(72, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Low"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNumberOfActiveSensors
        '
        Me.txtNumberOfActiveSensors.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumberOfActiveSensors.Location = New System.Drawing.Point(160, 28)
        Me.txtNumberOfActiveSensors.Name = "txtNumberOfActiveSensors"
        Me.txtNumberOfActiveSensors.Size = New System.Drawing.Size(80, 26)
        Me.txtNumberOfActiveSensors.TabIndex = 2
        Me.txtNumberOfActiveSensors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 20)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Active Sensors:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensor1AmplitudeThreshold
        '
        Me.txtSensor1AmplitudeThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor1AmplitudeThreshold.Location = New System.Drawing.Point(352, 251)
        Me.txtSensor1AmplitudeThreshold.Name = "txtSensor1AmplitudeThreshold"
        Me.txtSensor1AmplitudeThreshold.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor1AmplitudeThreshold.TabIndex = 9
        Me.txtSensor1AmplitudeThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSensor1AmplitudeThreshold, "Setting of 1 to 255 = Hight to Low signal threshold")
        '
        'txtSensor2AmplitudeThreshold
        '
        Me.txtSensor2AmplitudeThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor2AmplitudeThreshold.Location = New System.Drawing.Point(440, 251)
        Me.txtSensor2AmplitudeThreshold.Name = "txtSensor2AmplitudeThreshold"
        Me.txtSensor2AmplitudeThreshold.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor2AmplitudeThreshold.TabIndex = 12
        Me.txtSensor2AmplitudeThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSensor2AmplitudeThreshold, "Setting of 1 to 255 = Hight to Low signal threshold")
        '
        'txtSensor3AmplitudeThreshold
        '
        Me.txtSensor3AmplitudeThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor3AmplitudeThreshold.Location = New System.Drawing.Point(64, 243)
        Me.txtSensor3AmplitudeThreshold.Name = "txtSensor3AmplitudeThreshold"
        Me.txtSensor3AmplitudeThreshold.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor3AmplitudeThreshold.TabIndex = 22
        Me.txtSensor3AmplitudeThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSensor3AmplitudeThreshold, "Setting of 1 to 255 = Hight to Low signal threshold")
        '
        'txtSensor4AmplitudeThreshold
        '
        Me.txtSensor4AmplitudeThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor4AmplitudeThreshold.Location = New System.Drawing.Point(152, 243)
        Me.txtSensor4AmplitudeThreshold.Name = "txtSensor4AmplitudeThreshold"
        Me.txtSensor4AmplitudeThreshold.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor4AmplitudeThreshold.TabIndex = 25
        Me.txtSensor4AmplitudeThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSensor4AmplitudeThreshold, "Setting of 1 to 255 = Hight to Low signal threshold")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(352, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 20)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Sensor-1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(440, 216)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 20)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Sensor-2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(64, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 20)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Sensor-3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(152, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 20)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Sensor-4"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(112, 254)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 20)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Sensor Amplitude Threshold:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFlowFactor
        '
        Me.txtFlowFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowFactor.Location = New System.Drawing.Point(153, 525)
        Me.txtFlowFactor.Name = "txtFlowFactor"
        Me.txtFlowFactor.Size = New System.Drawing.Size(80, 26)
        Me.txtFlowFactor.TabIndex = 3
        Me.txtFlowFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlowFactor.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(48, 528)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 20)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Flow Factor:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Visible = False
        '
        'txtFlowUnits
        '
        Me.txtFlowUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowUnits.Location = New System.Drawing.Point(368, 528)
        Me.txtFlowUnits.Name = "txtFlowUnits"
        Me.txtFlowUnits.Size = New System.Drawing.Size(80, 26)
        Me.txtFlowUnits.TabIndex = 4
        Me.txtFlowUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFlowUnits, "1 = CFM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = CMS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 = CMM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 = CMH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 = LPS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6 =" & _
                " LPM")
        Me.txtFlowUnits.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(271, 531)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 20)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Flow Units:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(196, 285)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 20)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "Sensor On > (Hz):"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensor4LfecOnAt
        '
        Me.txtSensor4LfecOnAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor4LfecOnAt.Location = New System.Drawing.Point(152, 274)
        Me.txtSensor4LfecOnAt.Name = "txtSensor4LfecOnAt"
        Me.txtSensor4LfecOnAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor4LfecOnAt.TabIndex = 26
        Me.txtSensor4LfecOnAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor3LfecOnAt
        '
        Me.txtSensor3LfecOnAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor3LfecOnAt.Location = New System.Drawing.Point(64, 274)
        Me.txtSensor3LfecOnAt.Name = "txtSensor3LfecOnAt"
        Me.txtSensor3LfecOnAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor3LfecOnAt.TabIndex = 23
        Me.txtSensor3LfecOnAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor2LfecOnAt
        '
        Me.txtSensor2LfecOnAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor2LfecOnAt.Location = New System.Drawing.Point(440, 282)
        Me.txtSensor2LfecOnAt.Name = "txtSensor2LfecOnAt"
        Me.txtSensor2LfecOnAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor2LfecOnAt.TabIndex = 13
        Me.txtSensor2LfecOnAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor1LfecOnAt
        '
        Me.txtSensor1LfecOnAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor1LfecOnAt.Location = New System.Drawing.Point(352, 282)
        Me.txtSensor1LfecOnAt.Name = "txtSensor1LfecOnAt"
        Me.txtSensor1LfecOnAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor1LfecOnAt.TabIndex = 10
        Me.txtSensor1LfecOnAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(196, 316)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(155, 20)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "Sensor Off < (Hz):"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensor4LfecOffAt
        '
        Me.txtSensor4LfecOffAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor4LfecOffAt.Location = New System.Drawing.Point(152, 305)
        Me.txtSensor4LfecOffAt.Name = "txtSensor4LfecOffAt"
        Me.txtSensor4LfecOffAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor4LfecOffAt.TabIndex = 27
        Me.txtSensor4LfecOffAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor3LfecOffAt
        '
        Me.txtSensor3LfecOffAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor3LfecOffAt.Location = New System.Drawing.Point(64, 306)
        Me.txtSensor3LfecOffAt.Name = "txtSensor3LfecOffAt"
        Me.txtSensor3LfecOffAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor3LfecOffAt.TabIndex = 24
        Me.txtSensor3LfecOffAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor2LfecOffAt
        '
        Me.txtSensor2LfecOffAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor2LfecOffAt.Location = New System.Drawing.Point(440, 313)
        Me.txtSensor2LfecOffAt.Name = "txtSensor2LfecOffAt"
        Me.txtSensor2LfecOffAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor2LfecOffAt.TabIndex = 14
        Me.txtSensor2LfecOffAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor1LfecOffAt
        '
        Me.txtSensor1LfecOffAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor1LfecOffAt.Location = New System.Drawing.Point(352, 313)
        Me.txtSensor1LfecOffAt.Name = "txtSensor1LfecOffAt"
        Me.txtSensor1LfecOffAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor1LfecOffAt.TabIndex = 11
        Me.txtSensor1LfecOffAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(72, 348)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(278, 20)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "Active Sensor Measurement (Hz):"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensor4MeasuredHz
        '
        Me.txtSensor4MeasuredHz.BackColor = System.Drawing.Color.LightGray
        Me.txtSensor4MeasuredHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor4MeasuredHz.Location = New System.Drawing.Point(152, 337)
        Me.txtSensor4MeasuredHz.Name = "txtSensor4MeasuredHz"
        Me.txtSensor4MeasuredHz.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor4MeasuredHz.TabIndex = 51
        Me.txtSensor4MeasuredHz.TabStop = False
        Me.txtSensor4MeasuredHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor3MeasuredHz
        '
        Me.txtSensor3MeasuredHz.BackColor = System.Drawing.Color.LightGray
        Me.txtSensor3MeasuredHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor3MeasuredHz.Location = New System.Drawing.Point(64, 337)
        Me.txtSensor3MeasuredHz.Name = "txtSensor3MeasuredHz"
        Me.txtSensor3MeasuredHz.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor3MeasuredHz.TabIndex = 50
        Me.txtSensor3MeasuredHz.TabStop = False
        Me.txtSensor3MeasuredHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor2MeasuredHz
        '
        Me.txtSensor2MeasuredHz.BackColor = System.Drawing.Color.LightGray
        Me.txtSensor2MeasuredHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor2MeasuredHz.Location = New System.Drawing.Point(440, 345)
        Me.txtSensor2MeasuredHz.Name = "txtSensor2MeasuredHz"
        Me.txtSensor2MeasuredHz.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor2MeasuredHz.TabIndex = 49
        Me.txtSensor2MeasuredHz.TabStop = False
        Me.txtSensor2MeasuredHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor1MeasuredHz
        '
        Me.txtSensor1MeasuredHz.BackColor = System.Drawing.Color.LightGray
        Me.txtSensor1MeasuredHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor1MeasuredHz.Location = New System.Drawing.Point(352, 345)
        Me.txtSensor1MeasuredHz.Name = "txtSensor1MeasuredHz"
        Me.txtSensor1MeasuredHz.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor1MeasuredHz.TabIndex = 48
        Me.txtSensor1MeasuredHz.TabStop = False
        Me.txtSensor1MeasuredHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMeasuredFlow
        '
        Me.txtMeasuredFlow.BackColor = System.Drawing.Color.LightGray
        Me.txtMeasuredFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMeasuredFlow.Location = New System.Drawing.Point(160, 176)
        Me.txtMeasuredFlow.Name = "txtMeasuredFlow"
        Me.txtMeasuredFlow.Size = New System.Drawing.Size(80, 26)
        Me.txtMeasuredFlow.TabIndex = 54
        Me.txtMeasuredFlow.TabStop = False
        Me.txtMeasuredFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(23, 179)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(135, 20)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "Measured Flow:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(136, 391)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(267, 20)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "Equal % Cal. Adj. (Max +/- 20%):"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensorPair2CfmAdjust
        '
        Me.txtSensorPair2CfmAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair2CfmAdjust.Location = New System.Drawing.Point(116, 380)
        Me.txtSensorPair2CfmAdjust.Name = "txtSensorPair2CfmAdjust"
        Me.txtSensorPair2CfmAdjust.Size = New System.Drawing.Size(80, 26)
        Me.txtSensorPair2CfmAdjust.TabIndex = 29
        Me.txtSensorPair2CfmAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensorPair1CfmAdjust
        '
        Me.txtSensorPair1CfmAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair1CfmAdjust.Location = New System.Drawing.Point(404, 388)
        Me.txtSensorPair1CfmAdjust.Name = "txtSensorPair1CfmAdjust"
        Me.txtSensorPair1CfmAdjust.Size = New System.Drawing.Size(80, 26)
        Me.txtSensorPair1CfmAdjust.TabIndex = 17
        Me.txtSensorPair1CfmAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(260, 424)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(142, 20)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "Valve Full Scale:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensorPair2FullScaleCfm
        '
        Me.txtSensorPair2FullScaleCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair2FullScaleCfm.Location = New System.Drawing.Point(116, 412)
        Me.txtSensorPair2FullScaleCfm.Name = "txtSensorPair2FullScaleCfm"
        Me.txtSensorPair2FullScaleCfm.Size = New System.Drawing.Size(80, 26)
        Me.txtSensorPair2FullScaleCfm.TabIndex = 30
        Me.txtSensorPair2FullScaleCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensorPair1FullScaleCfm
        '
        Me.txtSensorPair1FullScaleCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair1FullScaleCfm.Location = New System.Drawing.Point(404, 420)
        Me.txtSensorPair1FullScaleCfm.Name = "txtSensorPair1FullScaleCfm"
        Me.txtSensorPair1FullScaleCfm.Size = New System.Drawing.Size(80, 26)
        Me.txtSensorPair1FullScaleCfm.TabIndex = 17
        Me.txtSensorPair1FullScaleCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdUpdateControllerView
        '
        Me.cmdUpdateControllerView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateControllerView.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateControllerView.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateControllerView.Location = New System.Drawing.Point(675, 536)
        Me.cmdUpdateControllerView.Name = "cmdUpdateControllerView"
        Me.cmdUpdateControllerView.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateControllerView.TabIndex = 32
        Me.cmdUpdateControllerView.Text = "Update Controller"
        Me.cmdUpdateControllerView.UseVisualStyleBackColor = False
        Me.cmdUpdateControllerView.Visible = False
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(675, 500)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(152, 32)
        Me.cmdUpdateScreen.TabIndex = 31
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'tmrUpdateData
        '
        Me.tmrUpdateData.Interval = 500
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(484, 396)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 17)
        Me.Label27.TabIndex = 67
        Me.Label27.Text = "%"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(196, 388)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 17)
        Me.Label28.TabIndex = 68
        Me.Label28.Text = "%"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(484, 428)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 17)
        Me.Label29.TabIndex = 69
        Me.Label29.Text = "CFM"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(196, 420)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 17)
        Me.Label30.TabIndex = 70
        Me.Label30.Text = "CFM"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(240, 184)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(36, 17)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "CFM"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtTotalHz
        '
        Me.txtTotalHz.BackColor = System.Drawing.Color.LightGray
        Me.txtTotalHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalHz.Location = New System.Drawing.Point(160, 144)
        Me.txtTotalHz.Name = "txtTotalHz"
        Me.txtTotalHz.Size = New System.Drawing.Size(80, 26)
        Me.txtTotalHz.TabIndex = 76
        Me.txtTotalHz.TabStop = False
        Me.txtTotalHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(12, 147)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(143, 20)
        Me.Label35.TabIndex = 75
        Me.Label35.Text = "Total Frequency:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(240, 152)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 17)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "Hz"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cmsReadWrite
        '
        Me.cmsReadWrite.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshScreen, Me.UpdateController})
        Me.cmsReadWrite.Name = "cmsReadWrite"
        Me.cmsReadWrite.Size = New System.Drawing.Size(171, 48)
        '
        'RefreshScreen
        '
        Me.RefreshScreen.Name = "RefreshScreen"
        Me.RefreshScreen.Size = New System.Drawing.Size(170, 22)
        Me.RefreshScreen.Text = "Refresh Screen"
        '
        'UpdateController
        '
        Me.UpdateController.Name = "UpdateController"
        Me.UpdateController.Size = New System.Drawing.Size(170, 22)
        Me.UpdateController.Text = "Update Controller"
        Me.UpdateController.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(356, 236)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 13)
        Me.Label37.TabIndex = 78
        Me.Label37.Text = "(Drive Side)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(68, 228)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(74, 13)
        Me.Label26.TabIndex = 79
        Me.Label26.Text = "(Drive Side)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(440, 236)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 13)
        Me.Label34.TabIndex = 80
        Me.Label34.Text = "(Follow Side)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(152, 228)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 13)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "(Follow Side)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlValve2
        '
        Me.pnlValve2.Controls.Add(Me.GroupBox2)
        Me.pnlValve2.Controls.Add(Me.txtSensor3AmplitudeThreshold)
        Me.pnlValve2.Controls.Add(Me.txtSensor4AmplitudeThreshold)
        Me.pnlValve2.Controls.Add(Me.Label36)
        Me.pnlValve2.Controls.Add(Me.Label12)
        Me.pnlValve2.Controls.Add(Me.Label13)
        Me.pnlValve2.Controls.Add(Me.Label26)
        Me.pnlValve2.Controls.Add(Me.txtSensor3LfecOnAt)
        Me.pnlValve2.Controls.Add(Me.txtSensor4LfecOnAt)
        Me.pnlValve2.Controls.Add(Me.txtSensor3LfecOffAt)
        Me.pnlValve2.Controls.Add(Me.txtSensor4LfecOffAt)
        Me.pnlValve2.Controls.Add(Me.txtSensor3MeasuredHz)
        Me.pnlValve2.Controls.Add(Me.txtSensor4MeasuredHz)
        Me.pnlValve2.Controls.Add(Me.Label30)
        Me.pnlValve2.Controls.Add(Me.txtSensorPair2CfmAdjust)
        Me.pnlValve2.Controls.Add(Me.txtSensorPair2FullScaleCfm)
        Me.pnlValve2.Controls.Add(Me.Label28)
        Me.pnlValve2.Location = New System.Drawing.Point(568, 8)
        Me.pnlValve2.Name = "pnlValve2"
        Me.pnlValve2.Size = New System.Drawing.Size(268, 444)
        Me.pnlValve2.TabIndex = 82
        Me.pnlValve2.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(240, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(36, 17)
        Me.Label38.TabIndex = 85
        Me.Label38.Text = "CFM"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtAvcFullScale
        '
        Me.txtAvcFullScale.BackColor = System.Drawing.Color.LightGray
        Me.txtAvcFullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAvcFullScale.Location = New System.Drawing.Point(160, 92)
        Me.txtAvcFullScale.Name = "txtAvcFullScale"
        Me.txtAvcFullScale.Size = New System.Drawing.Size(80, 26)
        Me.txtAvcFullScale.TabIndex = 84
        Me.txtAvcFullScale.TabStop = False
        Me.txtAvcFullScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(23, 95)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(134, 20)
        Me.Label39.TabIndex = 83
        Me.Label39.Text = "AVC Full Scale:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlEnable
        '
        Me.pnlEnable.Controls.Add(Me.GroupBox1)
        Me.pnlEnable.Controls.Add(Me.Label9)
        Me.pnlEnable.Controls.Add(Me.txtNumberOfActiveSensors)
        Me.pnlEnable.Controls.Add(Me.Label38)
        Me.pnlEnable.Controls.Add(Me.txtSensor1AmplitudeThreshold)
        Me.pnlEnable.Controls.Add(Me.txtAvcFullScale)
        Me.pnlEnable.Controls.Add(Me.txtSensor2AmplitudeThreshold)
        Me.pnlEnable.Controls.Add(Me.Label39)
        Me.pnlEnable.Controls.Add(Me.Label10)
        Me.pnlEnable.Controls.Add(Me.pnlValve2)
        Me.pnlEnable.Controls.Add(Me.Label11)
        Me.pnlEnable.Controls.Add(Me.Label34)
        Me.pnlEnable.Controls.Add(Me.Label14)
        Me.pnlEnable.Controls.Add(Me.Label37)
        Me.pnlEnable.Controls.Add(Me.txtTotalHz)
        Me.pnlEnable.Controls.Add(Me.Label29)
        Me.pnlEnable.Controls.Add(Me.txtSensor1LfecOnAt)
        Me.pnlEnable.Controls.Add(Me.Label24)
        Me.pnlEnable.Controls.Add(Me.txtSensor2LfecOnAt)
        Me.pnlEnable.Controls.Add(Me.Label27)
        Me.pnlEnable.Controls.Add(Me.Label18)
        Me.pnlEnable.Controls.Add(Me.Label35)
        Me.pnlEnable.Controls.Add(Me.txtSensor1LfecOffAt)
        Me.pnlEnable.Controls.Add(Me.Label33)
        Me.pnlEnable.Controls.Add(Me.txtSensor2LfecOffAt)
        Me.pnlEnable.Controls.Add(Me.Label23)
        Me.pnlEnable.Controls.Add(Me.Label19)
        Me.pnlEnable.Controls.Add(Me.txtSensorPair1FullScaleCfm)
        Me.pnlEnable.Controls.Add(Me.txtSensor1MeasuredHz)
        Me.pnlEnable.Controls.Add(Me.Label22)
        Me.pnlEnable.Controls.Add(Me.txtSensor2MeasuredHz)
        Me.pnlEnable.Controls.Add(Me.txtSensorPair1CfmAdjust)
        Me.pnlEnable.Controls.Add(Me.Label21)
        Me.pnlEnable.Controls.Add(Me.txtMeasuredFlow)
        Me.pnlEnable.Controls.Add(Me.Label20)
        Me.pnlEnable.Location = New System.Drawing.Point(8, 8)
        Me.pnlEnable.Name = "pnlEnable"
        Me.pnlEnable.Size = New System.Drawing.Size(832, 476)
        Me.pnlEnable.TabIndex = 86
        '
        'frmAirflow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(852, 568)
        Me.ContextMenuStrip = Me.cmsReadWrite
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateControllerView)
        Me.Controls.Add(Me.txtFlowFactor)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pnlEnable)
        Me.Controls.Add(Me.txtFlowUnits)
        Me.Controls.Add(Me.Label17)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(860, 602)
        Me.MinimumSize = New System.Drawing.Size(860, 602)
        Me.Name = "frmAirflow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Airflow"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.cmsLFECcutoff.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.cmsReadWrite.ResumeLayout(False)
        Me.pnlValve2.ResumeLayout(False)
        Me.pnlValve2.PerformLayout()
        Me.pnlEnable.ResumeLayout(False)
        Me.pnlEnable.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
