Partial Class frmConfigForm_8x111
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigForm_8x111))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblEsn = New System.Windows.Forms.Label
        Me.lblModelNumber = New System.Windows.Forms.Label
        Me.lblTag = New System.Windows.Forms.Label
        Me.lblVer = New System.Windows.Forms.Label
        Me.lblDateOfMfg = New System.Windows.Forms.Label
        Me.lblAvcFullScale = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lblAIInAfSetpointMax = New System.Windows.Forms.Label
        Me.lblAIInAfSetpointMin = New System.Windows.Forms.Label
        Me.lblAIInAfMax = New System.Windows.Forms.Label
        Me.lblAIInMax = New System.Windows.Forms.Label
        Me.lblAIInAfVolMin = New System.Windows.Forms.Label
        Me.lblAIInMin = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.rbAnalogInput = New System.Windows.Forms.RadioButton
        Me.lblAISignalType = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblDiClosedClosed = New System.Windows.Forms.Label
        Me.lblDiClosedOpen = New System.Windows.Forms.Label
        Me.lblDiOpenClosed = New System.Windows.Forms.Label
        Me.lblDiOpenOpen = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.rbDryContactInput = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblBACnetPassword = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblPrioLevel = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.lblBacnetDefaultSetpoint = New System.Windows.Forms.Label
        Me.lblInstanceNumber = New System.Windows.Forms.Label
        Me.lblAfVolUnits = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblDataRate = New System.Windows.Forms.Label
        Me.lblMacAddress = New System.Windows.Forms.Label
        Me.rbBacnetInput = New System.Windows.Forms.RadioButton
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.lblCloseValveSetpoint = New System.Windows.Forms.Label
        Me.lblDeadband = New System.Windows.Forms.Label
        Me.lblSetpointOffset = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.lblDtuneKi = New System.Windows.Forms.Label
        Me.lblPidI = New System.Windows.Forms.Label
        Me.lblPidP = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.lvlValveLowerLimit = New System.Windows.Forms.Label
        Me.lblValveUpperLimit = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblSensorOff1 = New System.Windows.Forms.Label
        Me.lblSensorOn1 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblAmpthr1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblSensor1_2FullScale = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.lblAmpthr2 = New System.Windows.Forms.Label
        Me.lblSensorOn2 = New System.Windows.Forms.Label
        Me.lblSensorOff2 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.lblAmpthr4 = New System.Windows.Forms.Label
        Me.lblSensorOn4 = New System.Windows.Forms.Label
        Me.lblSensorOff4 = New System.Windows.Forms.Label
        Me.lblSensor3_4FullScale = New System.Windows.Forms.Label
        Me.lblAmpthr3 = New System.Windows.Forms.Label
        Me.lblSensorOn3 = New System.Windows.Forms.Label
        Me.lblSensorOff3 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.label105 = New System.Windows.Forms.Label
        Me.lblSensor3_4CalHighCfm = New System.Windows.Forms.Label
        Me.lblSensor3_4CalHighHz = New System.Windows.Forms.Label
        Me.lblSensor3_4PercentAdj = New System.Windows.Forms.Label
        Me.lblSensor3_4CalLowCfm = New System.Windows.Forms.Label
        Me.lblSensor3_4CalLowHz = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.lblSensor1_2CalHighCfm = New System.Windows.Forms.Label
        Me.lblSensor1_2CalHighHz = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.lblSensor1_2PercentAdj = New System.Windows.Forms.Label
        Me.lblSensor1_2CalLowCfm = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.lblSensor1_2CalLowHz = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.pnlSecondValve = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblHighFlowAlarm = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblLowFlowAlarm = New System.Windows.Forms.Label
        Me.lblFlowAlarmInDelay = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblFlowAlarmOutDelay = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblFlowAlarmState = New System.Windows.Forms.Label
        Me.lblStptDeviation = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.lblStptDeviationInDelay = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.lblStptDeviationOutDelay = New System.Windows.Forms.Label
        Me.lblStptDeviationAlarmState = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.pnlStptDevConfig = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblDtuneKp = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblDtuneVlvId = New System.Windows.Forms.Label
        Me.pnlShowDtuneConfig = New System.Windows.Forms.Panel
        Me.lblPrintDate = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lblAo1FSOutput = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.lblAo1FaceVelocityFilter = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.lblAo1AirflowVolumeFilter = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.lblAo1SignalType = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblAo1SignalSource = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lblAo2FSOutput = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.lblAo2FaceVelocityFilter = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.lblAo2AirflowVolumeFilter = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.lblAo2SignalType = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.lblAo2SignalSource = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label41 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlSecondValve.SuspendLayout()
        Me.pnlStptDevConfig.SuspendLayout()
        Me.pnlShowDtuneConfig.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "MODEL:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ESN:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(200, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "TAG:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(196, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "VER.:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(516, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "DATE OF MFG.:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(512, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "AVC FS RANGE:"
        '
        'lblEsn
        '
        Me.lblEsn.BackColor = System.Drawing.Color.Transparent
        Me.lblEsn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsn.ForeColor = System.Drawing.Color.Blue
        Me.lblEsn.Location = New System.Drawing.Point(68, 72)
        Me.lblEsn.Name = "lblEsn"
        Me.lblEsn.Size = New System.Drawing.Size(120, 20)
        Me.lblEsn.TabIndex = 7
        Me.lblEsn.Text = "x"
        Me.lblEsn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblModelNumber
        '
        Me.lblModelNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblModelNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblModelNumber.Location = New System.Drawing.Point(68, 48)
        Me.lblModelNumber.Name = "lblModelNumber"
        Me.lblModelNumber.Size = New System.Drawing.Size(120, 20)
        Me.lblModelNumber.TabIndex = 8
        Me.lblModelNumber.Text = "x"
        Me.lblModelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTag
        '
        Me.lblTag.BackColor = System.Drawing.Color.Transparent
        Me.lblTag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTag.ForeColor = System.Drawing.Color.Blue
        Me.lblTag.Location = New System.Drawing.Point(240, 48)
        Me.lblTag.Name = "lblTag"
        Me.lblTag.Size = New System.Drawing.Size(268, 20)
        Me.lblTag.TabIndex = 10
        Me.lblTag.Text = "x"
        Me.lblTag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVer
        '
        Me.lblVer.BackColor = System.Drawing.Color.Transparent
        Me.lblVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVer.ForeColor = System.Drawing.Color.Blue
        Me.lblVer.Location = New System.Drawing.Point(240, 72)
        Me.lblVer.Name = "lblVer"
        Me.lblVer.Size = New System.Drawing.Size(268, 20)
        Me.lblVer.TabIndex = 9
        Me.lblVer.Text = "x"
        Me.lblVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateOfMfg
        '
        Me.lblDateOfMfg.BackColor = System.Drawing.Color.Transparent
        Me.lblDateOfMfg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDateOfMfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateOfMfg.ForeColor = System.Drawing.Color.Blue
        Me.lblDateOfMfg.Location = New System.Drawing.Point(616, 48)
        Me.lblDateOfMfg.Name = "lblDateOfMfg"
        Me.lblDateOfMfg.Size = New System.Drawing.Size(120, 20)
        Me.lblDateOfMfg.TabIndex = 12
        Me.lblDateOfMfg.Text = "x"
        Me.lblDateOfMfg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAvcFullScale
        '
        Me.lblAvcFullScale.BackColor = System.Drawing.Color.Transparent
        Me.lblAvcFullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAvcFullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvcFullScale.ForeColor = System.Drawing.Color.Blue
        Me.lblAvcFullScale.Location = New System.Drawing.Point(616, 72)
        Me.lblAvcFullScale.Name = "lblAvcFullScale"
        Me.lblAvcFullScale.Size = New System.Drawing.Size(120, 20)
        Me.lblAvcFullScale.TabIndex = 11
        Me.lblAvcFullScale.Text = "x"
        Me.lblAvcFullScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.lblAIInAfSetpointMax)
        Me.Panel1.Controls.Add(Me.lblAIInAfSetpointMin)
        Me.Panel1.Controls.Add(Me.lblAIInAfMax)
        Me.Panel1.Controls.Add(Me.lblAIInMax)
        Me.Panel1.Controls.Add(Me.lblAIInAfVolMin)
        Me.Panel1.Controls.Add(Me.lblAIInMin)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.rbAnalogInput)
        Me.Panel1.Controls.Add(Me.lblAISignalType)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Location = New System.Drawing.Point(4, 104)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 168)
        Me.Panel1.TabIndex = 13
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(12, 128)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(127, 13)
        Me.Label35.TabIndex = 36
        Me.Label35.Text = "Max. Setpoint Clamp:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(13, 110)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(124, 13)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "Min. Setpoint Clamp:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(40, 91)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 13)
        Me.Label33.TabIndex = 34
        Me.Label33.Text = "Max.:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(44, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 13)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "Min.:"
        '
        'lblAIInAfSetpointMax
        '
        Me.lblAIInAfSetpointMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInAfSetpointMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInAfSetpointMax.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInAfSetpointMax.Location = New System.Drawing.Point(140, 125)
        Me.lblAIInAfSetpointMax.Name = "lblAIInAfSetpointMax"
        Me.lblAIInAfSetpointMax.Size = New System.Drawing.Size(60, 19)
        Me.lblAIInAfSetpointMax.TabIndex = 32
        Me.lblAIInAfSetpointMax.Text = "x"
        Me.lblAIInAfSetpointMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInAfSetpointMin
        '
        Me.lblAIInAfSetpointMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInAfSetpointMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInAfSetpointMin.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInAfSetpointMin.Location = New System.Drawing.Point(140, 106)
        Me.lblAIInAfSetpointMin.Name = "lblAIInAfSetpointMin"
        Me.lblAIInAfSetpointMin.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInAfSetpointMin.TabIndex = 31
        Me.lblAIInAfSetpointMin.Text = "x"
        Me.lblAIInAfSetpointMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInAfMax
        '
        Me.lblAIInAfMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInAfMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInAfMax.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInAfMax.Location = New System.Drawing.Point(140, 87)
        Me.lblAIInAfMax.Name = "lblAIInAfMax"
        Me.lblAIInAfMax.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInAfMax.TabIndex = 30
        Me.lblAIInAfMax.Text = "x"
        Me.lblAIInAfMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInMax
        '
        Me.lblAIInMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInMax.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInMax.Location = New System.Drawing.Point(81, 87)
        Me.lblAIInMax.Name = "lblAIInMax"
        Me.lblAIInMax.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInMax.TabIndex = 29
        Me.lblAIInMax.Text = "x"
        Me.lblAIInMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInAfVolMin
        '
        Me.lblAIInAfVolMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInAfVolMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInAfVolMin.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInAfVolMin.Location = New System.Drawing.Point(140, 68)
        Me.lblAIInAfVolMin.Name = "lblAIInAfVolMin"
        Me.lblAIInAfVolMin.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInAfVolMin.TabIndex = 28
        Me.lblAIInAfVolMin.Text = "x"
        Me.lblAIInAfVolMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInMin
        '
        Me.lblAIInMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInMin.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInMin.Location = New System.Drawing.Point(81, 68)
        Me.lblAIInMin.Name = "lblAIInMin"
        Me.lblAIInMin.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInMin.TabIndex = 27
        Me.lblAIInMin.Text = "x"
        Me.lblAIInMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(140, 52)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 13)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "AF Vol."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(80, 52)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 13)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "Ana. In."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(28, 52)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 13)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "Scaling"
        '
        'rbAnalogInput
        '
        Me.rbAnalogInput.AutoCheck = False
        Me.rbAnalogInput.AutoSize = True
        Me.rbAnalogInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbAnalogInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbAnalogInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAnalogInput.Location = New System.Drawing.Point(68, 4)
        Me.rbAnalogInput.Name = "rbAnalogInput"
        Me.rbAnalogInput.Size = New System.Drawing.Size(85, 17)
        Me.rbAnalogInput.TabIndex = 15
        Me.rbAnalogInput.TabStop = True
        Me.rbAnalogInput.Text = "Analog Input"
        Me.rbAnalogInput.UseVisualStyleBackColor = True
        '
        'lblAISignalType
        '
        Me.lblAISignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAISignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAISignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblAISignalType.Location = New System.Drawing.Point(84, 24)
        Me.lblAISignalType.Name = "lblAISignalType"
        Me.lblAISignalType.Size = New System.Drawing.Size(120, 20)
        Me.lblAISignalType.TabIndex = 14
        Me.lblAISignalType.Text = "x"
        Me.lblAISignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Signal Type:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(261, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(211, 20)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "AVC Configuration Sheet"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label66)
        Me.Panel2.Controls.Add(Me.Label67)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.lblDiClosedClosed)
        Me.Panel2.Controls.Add(Me.lblDiClosedOpen)
        Me.Panel2.Controls.Add(Me.lblDiOpenClosed)
        Me.Panel2.Controls.Add(Me.lblDiOpenOpen)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.rbDryContactInput)
        Me.Panel2.Location = New System.Drawing.Point(241, 104)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(247, 168)
        Me.Panel2.TabIndex = 24
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(64, 108)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(45, 13)
        Me.Label66.TabIndex = 40
        Me.Label66.Text = "Closed"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(16, 108)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(45, 13)
        Me.Label67.TabIndex = 39
        Me.Label67.Text = "Closed"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(64, 88)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(37, 13)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "Open"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(16, 88)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(45, 13)
        Me.Label45.TabIndex = 37
        Me.Label45.Text = "Closed"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(64, 68)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 13)
        Me.Label38.TabIndex = 36
        Me.Label38.Text = "Closed"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(16, 68)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 13)
        Me.Label39.TabIndex = 35
        Me.Label39.Text = "Open"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(64, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 13)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "Open"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(16, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(37, 13)
        Me.Label37.TabIndex = 33
        Me.Label37.Text = "Open"
        '
        'lblDiClosedClosed
        '
        Me.lblDiClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblDiClosedClosed.Location = New System.Drawing.Point(112, 101)
        Me.lblDiClosedClosed.Name = "lblDiClosedClosed"
        Me.lblDiClosedClosed.Size = New System.Drawing.Size(88, 20)
        Me.lblDiClosedClosed.TabIndex = 32
        Me.lblDiClosedClosed.Text = "x"
        Me.lblDiClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiClosedOpen
        '
        Me.lblDiClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblDiClosedOpen.Location = New System.Drawing.Point(112, 82)
        Me.lblDiClosedOpen.Name = "lblDiClosedOpen"
        Me.lblDiClosedOpen.Size = New System.Drawing.Size(88, 20)
        Me.lblDiClosedOpen.TabIndex = 31
        Me.lblDiClosedOpen.Text = "x"
        Me.lblDiClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiOpenClosed
        '
        Me.lblDiOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblDiOpenClosed.Location = New System.Drawing.Point(112, 63)
        Me.lblDiOpenClosed.Name = "lblDiOpenClosed"
        Me.lblDiOpenClosed.Size = New System.Drawing.Size(88, 20)
        Me.lblDiOpenClosed.TabIndex = 30
        Me.lblDiOpenClosed.Text = "x"
        Me.lblDiOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiOpenOpen
        '
        Me.lblDiOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblDiOpenOpen.Location = New System.Drawing.Point(112, 44)
        Me.lblDiOpenOpen.Name = "lblDiOpenOpen"
        Me.lblDiOpenOpen.Size = New System.Drawing.Size(88, 20)
        Me.lblDiOpenOpen.TabIndex = 28
        Me.lblDiOpenOpen.Text = "x"
        Me.lblDiOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(108, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 13)
        Me.Label46.TabIndex = 26
        Me.Label46.Text = "AF Vol Setpoint"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(68, 28)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(31, 13)
        Me.Label47.TabIndex = 25
        Me.Label47.Text = "DI-2"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(20, 28)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(31, 13)
        Me.Label48.TabIndex = 24
        Me.Label48.Text = "DI-1"
        '
        'rbDryContactInput
        '
        Me.rbDryContactInput.AutoCheck = False
        Me.rbDryContactInput.AutoSize = True
        Me.rbDryContactInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbDryContactInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbDryContactInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDryContactInput.Location = New System.Drawing.Point(68, 4)
        Me.rbDryContactInput.Name = "rbDryContactInput"
        Me.rbDryContactInput.Size = New System.Drawing.Size(113, 17)
        Me.rbDryContactInput.TabIndex = 15
        Me.rbDryContactInput.TabStop = True
        Me.rbDryContactInput.Text = "Dry Contact Inputs"
        Me.rbDryContactInput.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblBACnetPassword)
        Me.Panel3.Controls.Add(Me.Label51)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.lblPrioLevel)
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.lblBacnetDefaultSetpoint)
        Me.Panel3.Controls.Add(Me.lblInstanceNumber)
        Me.Panel3.Controls.Add(Me.lblAfVolUnits)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.lblDataRate)
        Me.Panel3.Controls.Add(Me.lblMacAddress)
        Me.Panel3.Controls.Add(Me.rbBacnetInput)
        Me.Panel3.Location = New System.Drawing.Point(488, 104)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(276, 168)
        Me.Panel3.TabIndex = 25
        '
        'lblBACnetPassword
        '
        Me.lblBACnetPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBACnetPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetPassword.ForeColor = System.Drawing.Color.Blue
        Me.lblBACnetPassword.Location = New System.Drawing.Point(168, 141)
        Me.lblBACnetPassword.Name = "lblBACnetPassword"
        Me.lblBACnetPassword.Size = New System.Drawing.Size(96, 20)
        Me.lblBACnetPassword.TabIndex = 107
        Me.lblBACnetPassword.Text = "x"
        Me.lblBACnetPassword.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(64, 89)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(103, 13)
        Me.Label51.TabIndex = 36
        Me.Label51.Text = "Default Setpoint:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(101, 145)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 106
        Me.Label12.Text = "Password:"
        '
        'lblPrioLevel
        '
        Me.lblPrioLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrioLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrioLevel.ForeColor = System.Drawing.Color.Blue
        Me.lblPrioLevel.Location = New System.Drawing.Point(168, 122)
        Me.lblPrioLevel.Name = "lblPrioLevel"
        Me.lblPrioLevel.Size = New System.Drawing.Size(96, 20)
        Me.lblPrioLevel.TabIndex = 109
        Me.lblPrioLevel.Text = "x"
        Me.lblPrioLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(80, 70)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 13)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "AF Vol. Units:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(37, 126)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(129, 13)
        Me.Label15.TabIndex = 108
        Me.Label15.Text = "Control Priority Level:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(96, 51)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(69, 13)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "Data Rate:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(80, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(86, 13)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "MAC Address:"
        '
        'lblBacnetDefaultSetpoint
        '
        Me.lblBacnetDefaultSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBacnetDefaultSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBacnetDefaultSetpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblBacnetDefaultSetpoint.Location = New System.Drawing.Point(168, 85)
        Me.lblBacnetDefaultSetpoint.Name = "lblBacnetDefaultSetpoint"
        Me.lblBacnetDefaultSetpoint.Size = New System.Drawing.Size(96, 20)
        Me.lblBacnetDefaultSetpoint.TabIndex = 32
        Me.lblBacnetDefaultSetpoint.Text = "x"
        Me.lblBacnetDefaultSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInstanceNumber
        '
        Me.lblInstanceNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInstanceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstanceNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblInstanceNumber.Location = New System.Drawing.Point(168, 104)
        Me.lblInstanceNumber.Name = "lblInstanceNumber"
        Me.lblInstanceNumber.Size = New System.Drawing.Size(96, 20)
        Me.lblInstanceNumber.TabIndex = 105
        Me.lblInstanceNumber.Text = "x"
        Me.lblInstanceNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAfVolUnits
        '
        Me.lblAfVolUnits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAfVolUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAfVolUnits.ForeColor = System.Drawing.Color.Blue
        Me.lblAfVolUnits.Location = New System.Drawing.Point(168, 66)
        Me.lblAfVolUnits.Name = "lblAfVolUnits"
        Me.lblAfVolUnits.Size = New System.Drawing.Size(96, 20)
        Me.lblAfVolUnits.TabIndex = 31
        Me.lblAfVolUnits.Text = "x"
        Me.lblAfVolUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(165, 13)
        Me.Label10.TabIndex = 104
        Me.Label10.Text = "Dev. Obj. Instance Number:"
        '
        'lblDataRate
        '
        Me.lblDataRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDataRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataRate.ForeColor = System.Drawing.Color.Blue
        Me.lblDataRate.Location = New System.Drawing.Point(168, 47)
        Me.lblDataRate.Name = "lblDataRate"
        Me.lblDataRate.Size = New System.Drawing.Size(96, 20)
        Me.lblDataRate.TabIndex = 30
        Me.lblDataRate.Text = "x"
        Me.lblDataRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMacAddress
        '
        Me.lblMacAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMacAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacAddress.ForeColor = System.Drawing.Color.Blue
        Me.lblMacAddress.Location = New System.Drawing.Point(168, 28)
        Me.lblMacAddress.Name = "lblMacAddress"
        Me.lblMacAddress.Size = New System.Drawing.Size(96, 20)
        Me.lblMacAddress.TabIndex = 28
        Me.lblMacAddress.Text = "x"
        Me.lblMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbBacnetInput
        '
        Me.rbBacnetInput.AutoCheck = False
        Me.rbBacnetInput.AutoSize = True
        Me.rbBacnetInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbBacnetInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbBacnetInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBacnetInput.Location = New System.Drawing.Point(68, 4)
        Me.rbBacnetInput.Name = "rbBacnetInput"
        Me.rbBacnetInput.Size = New System.Drawing.Size(99, 17)
        Me.rbBacnetInput.TabIndex = 15
        Me.rbBacnetInput.TabStop = True
        Me.rbBacnetInput.Text = "BACnet MS/TP"
        Me.rbBacnetInput.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(4, 4)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(241, 17)
        Me.Label50.TabIndex = 27
        Me.Label50.Text = "CONTROLLER PI PARAMETERS"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(20, 71)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(131, 13)
        Me.Label58.TabIndex = 41
        Me.Label58.Text = "Stpt for Closed Valve:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(68, 52)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(82, 13)
        Me.Label60.TabIndex = 40
        Me.Label60.Text = "% Deadband:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(56, 32)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(96, 13)
        Me.Label61.TabIndex = 39
        Me.Label61.Text = "Setpoint Offset:"
        '
        'lblCloseValveSetpoint
        '
        Me.lblCloseValveSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCloseValveSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCloseValveSetpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblCloseValveSetpoint.Location = New System.Drawing.Point(152, 66)
        Me.lblCloseValveSetpoint.Name = "lblCloseValveSetpoint"
        Me.lblCloseValveSetpoint.Size = New System.Drawing.Size(52, 20)
        Me.lblCloseValveSetpoint.TabIndex = 38
        Me.lblCloseValveSetpoint.Text = "x"
        Me.lblCloseValveSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDeadband
        '
        Me.lblDeadband.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDeadband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeadband.ForeColor = System.Drawing.Color.Blue
        Me.lblDeadband.Location = New System.Drawing.Point(152, 47)
        Me.lblDeadband.Name = "lblDeadband"
        Me.lblDeadband.Size = New System.Drawing.Size(52, 20)
        Me.lblDeadband.TabIndex = 37
        Me.lblDeadband.Text = "x"
        Me.lblDeadband.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSetpointOffset
        '
        Me.lblSetpointOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointOffset.ForeColor = System.Drawing.Color.Blue
        Me.lblSetpointOffset.Location = New System.Drawing.Point(152, 28)
        Me.lblSetpointOffset.Name = "lblSetpointOffset"
        Me.lblSetpointOffset.Size = New System.Drawing.Size(52, 20)
        Me.lblSetpointOffset.TabIndex = 36
        Me.lblSetpointOffset.Text = "x"
        Me.lblSetpointOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(23, 27)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(107, 13)
        Me.Label65.TabIndex = 47
        Me.Label65.Text = "Dynamic Tune Ki:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(217, 51)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(15, 13)
        Me.Label68.TabIndex = 46
        Me.Label68.Text = "I:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(213, 31)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(19, 13)
        Me.Label69.TabIndex = 45
        Me.Label69.Text = "P:"
        '
        'lblDtuneKi
        '
        Me.lblDtuneKi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDtuneKi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneKi.ForeColor = System.Drawing.Color.Blue
        Me.lblDtuneKi.Location = New System.Drawing.Point(132, 23)
        Me.lblDtuneKi.Name = "lblDtuneKi"
        Me.lblDtuneKi.Size = New System.Drawing.Size(132, 20)
        Me.lblDtuneKi.TabIndex = 44
        Me.lblDtuneKi.Text = "x"
        Me.lblDtuneKi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPidI
        '
        Me.lblPidI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPidI.ForeColor = System.Drawing.Color.Blue
        Me.lblPidI.Location = New System.Drawing.Point(236, 46)
        Me.lblPidI.Name = "lblPidI"
        Me.lblPidI.Size = New System.Drawing.Size(52, 20)
        Me.lblPidI.TabIndex = 43
        Me.lblPidI.Text = "x"
        Me.lblPidI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPidP
        '
        Me.lblPidP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPidP.ForeColor = System.Drawing.Color.Blue
        Me.lblPidP.Location = New System.Drawing.Point(236, 27)
        Me.lblPidP.Name = "lblPidP"
        Me.lblPidP.Size = New System.Drawing.Size(52, 20)
        Me.lblPidP.TabIndex = 42
        Me.lblPidP.Text = "x"
        Me.lblPidP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(296, 47)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(101, 13)
        Me.Label74.TabIndex = 52
        Me.Label74.Text = "AVC Output Min:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(293, 29)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(104, 13)
        Me.Label75.TabIndex = 51
        Me.Label75.Text = "AVC Output Max:"
        '
        'lvlValveLowerLimit
        '
        Me.lvlValveLowerLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvlValveLowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlValveLowerLimit.ForeColor = System.Drawing.Color.Blue
        Me.lvlValveLowerLimit.Location = New System.Drawing.Point(400, 45)
        Me.lvlValveLowerLimit.Name = "lvlValveLowerLimit"
        Me.lvlValveLowerLimit.Size = New System.Drawing.Size(52, 18)
        Me.lvlValveLowerLimit.TabIndex = 49
        Me.lvlValveLowerLimit.Text = "x"
        Me.lvlValveLowerLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValveUpperLimit
        '
        Me.lblValveUpperLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValveUpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValveUpperLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblValveUpperLimit.Location = New System.Drawing.Point(400, 26)
        Me.lblValveUpperLimit.Name = "lblValveUpperLimit"
        Me.lblValveUpperLimit.Size = New System.Drawing.Size(52, 20)
        Me.lblValveUpperLimit.TabIndex = 48
        Me.lblValveUpperLimit.Text = "x"
        Me.lblValveUpperLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(31, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(108, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Sensor On > (Hz):"
        '
        'lblSensorOff1
        '
        Me.lblSensorOff1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensorOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOff1.ForeColor = System.Drawing.Color.Blue
        Me.lblSensorOff1.Location = New System.Drawing.Point(142, 80)
        Me.lblSensorOff1.Name = "lblSensorOff1"
        Me.lblSensorOff1.Size = New System.Drawing.Size(60, 20)
        Me.lblSensorOff1.TabIndex = 19
        Me.lblSensorOff1.Text = "x"
        Me.lblSensorOff1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensorOn1
        '
        Me.lblSensorOn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensorOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOn1.ForeColor = System.Drawing.Color.Blue
        Me.lblSensorOn1.Location = New System.Drawing.Point(142, 61)
        Me.lblSensorOn1.Name = "lblSensorOn1"
        Me.lblSensorOn1.Size = New System.Drawing.Size(60, 20)
        Me.lblSensorOn1.TabIndex = 17
        Me.lblSensorOn1.Text = "x"
        Me.lblSensorOn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(126, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Amplitude Threshold:"
        '
        'lblAmpthr1
        '
        Me.lblAmpthr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmpthr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmpthr1.ForeColor = System.Drawing.Color.Blue
        Me.lblAmpthr1.Location = New System.Drawing.Point(142, 42)
        Me.lblAmpthr1.Name = "lblAmpthr1"
        Me.lblAmpthr1.Size = New System.Drawing.Size(60, 20)
        Me.lblAmpthr1.TabIndex = 21
        Me.lblAmpthr1.Text = "x"
        Me.lblAmpthr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(31, 84)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(109, 13)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Sensor Off < (Hz):"
        '
        'lblSensor1_2FullScale
        '
        Me.lblSensor1_2FullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor1_2FullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor1_2FullScale.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor1_2FullScale.Location = New System.Drawing.Point(142, 99)
        Me.lblSensor1_2FullScale.Name = "lblSensor1_2FullScale"
        Me.lblSensor1_2FullScale.Size = New System.Drawing.Size(119, 20)
        Me.lblSensor1_2FullScale.TabIndex = 23
        Me.lblSensor1_2FullScale.Text = "x"
        Me.lblSensor1_2FullScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(37, 103)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(103, 13)
        Me.Label82.TabIndex = 58
        Me.Label82.Text = "Valve Full Scale:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(4, 4)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(234, 17)
        Me.Label83.TabIndex = 59
        Me.Label83.Text = "MEASUREMENT PARAMETERS"
        '
        'lblAmpthr2
        '
        Me.lblAmpthr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmpthr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmpthr2.ForeColor = System.Drawing.Color.Blue
        Me.lblAmpthr2.Location = New System.Drawing.Point(201, 42)
        Me.lblAmpthr2.Name = "lblAmpthr2"
        Me.lblAmpthr2.Size = New System.Drawing.Size(60, 20)
        Me.lblAmpthr2.TabIndex = 62
        Me.lblAmpthr2.Text = "x"
        Me.lblAmpthr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensorOn2
        '
        Me.lblSensorOn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensorOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOn2.ForeColor = System.Drawing.Color.Blue
        Me.lblSensorOn2.Location = New System.Drawing.Point(201, 61)
        Me.lblSensorOn2.Name = "lblSensorOn2"
        Me.lblSensorOn2.Size = New System.Drawing.Size(60, 20)
        Me.lblSensorOn2.TabIndex = 60
        Me.lblSensorOn2.Text = "x"
        Me.lblSensorOn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensorOff2
        '
        Me.lblSensorOff2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensorOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOff2.ForeColor = System.Drawing.Color.Blue
        Me.lblSensorOff2.Location = New System.Drawing.Point(201, 80)
        Me.lblSensorOff2.Name = "lblSensorOff2"
        Me.lblSensorOff2.Size = New System.Drawing.Size(60, 20)
        Me.lblSensorOff2.TabIndex = 61
        Me.lblSensorOff2.Text = "x"
        Me.lblSensorOff2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(201, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(60, 20)
        Me.Label88.TabIndex = 65
        Me.Label88.Text = "Sensor 2f"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(142, 23)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(60, 20)
        Me.Label89.TabIndex = 64
        Me.Label89.Text = "Sensor 1d"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(59, 15)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(60, 20)
        Me.Label87.TabIndex = 74
        Me.Label87.Text = "Sensor 4f"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(0, 15)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(60, 20)
        Me.Label90.TabIndex = 73
        Me.Label90.Text = "Sensor 3d"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAmpthr4
        '
        Me.lblAmpthr4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmpthr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmpthr4.ForeColor = System.Drawing.Color.Blue
        Me.lblAmpthr4.Location = New System.Drawing.Point(59, 34)
        Me.lblAmpthr4.Name = "lblAmpthr4"
        Me.lblAmpthr4.Size = New System.Drawing.Size(60, 20)
        Me.lblAmpthr4.TabIndex = 72
        Me.lblAmpthr4.Text = "x"
        Me.lblAmpthr4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensorOn4
        '
        Me.lblSensorOn4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensorOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOn4.ForeColor = System.Drawing.Color.Blue
        Me.lblSensorOn4.Location = New System.Drawing.Point(59, 53)
        Me.lblSensorOn4.Name = "lblSensorOn4"
        Me.lblSensorOn4.Size = New System.Drawing.Size(60, 20)
        Me.lblSensorOn4.TabIndex = 70
        Me.lblSensorOn4.Text = "x"
        Me.lblSensorOn4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensorOff4
        '
        Me.lblSensorOff4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensorOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOff4.ForeColor = System.Drawing.Color.Blue
        Me.lblSensorOff4.Location = New System.Drawing.Point(59, 72)
        Me.lblSensorOff4.Name = "lblSensorOff4"
        Me.lblSensorOff4.Size = New System.Drawing.Size(60, 20)
        Me.lblSensorOff4.TabIndex = 71
        Me.lblSensorOff4.Text = "x"
        Me.lblSensorOff4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor3_4FullScale
        '
        Me.lblSensor3_4FullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor3_4FullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor3_4FullScale.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor3_4FullScale.Location = New System.Drawing.Point(0, 91)
        Me.lblSensor3_4FullScale.Name = "lblSensor3_4FullScale"
        Me.lblSensor3_4FullScale.Size = New System.Drawing.Size(119, 20)
        Me.lblSensor3_4FullScale.TabIndex = 69
        Me.lblSensor3_4FullScale.Text = "x"
        Me.lblSensor3_4FullScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAmpthr3
        '
        Me.lblAmpthr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmpthr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmpthr3.ForeColor = System.Drawing.Color.Blue
        Me.lblAmpthr3.Location = New System.Drawing.Point(0, 34)
        Me.lblAmpthr3.Name = "lblAmpthr3"
        Me.lblAmpthr3.Size = New System.Drawing.Size(60, 20)
        Me.lblAmpthr3.TabIndex = 68
        Me.lblAmpthr3.Text = "x"
        Me.lblAmpthr3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensorOn3
        '
        Me.lblSensorOn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensorOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOn3.ForeColor = System.Drawing.Color.Blue
        Me.lblSensorOn3.Location = New System.Drawing.Point(0, 53)
        Me.lblSensorOn3.Name = "lblSensorOn3"
        Me.lblSensorOn3.Size = New System.Drawing.Size(60, 20)
        Me.lblSensorOn3.TabIndex = 66
        Me.lblSensorOn3.Text = "x"
        Me.lblSensorOn3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensorOff3
        '
        Me.lblSensorOff3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensorOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorOff3.ForeColor = System.Drawing.Color.Blue
        Me.lblSensorOff3.Location = New System.Drawing.Point(0, 72)
        Me.lblSensorOff3.Name = "lblSensorOff3"
        Me.lblSensorOff3.Size = New System.Drawing.Size(60, 20)
        Me.lblSensorOff3.TabIndex = 67
        Me.lblSensorOff3.Text = "x"
        Me.lblSensorOff3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(60, 162)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(58, 20)
        Me.Label98.TabIndex = 97
        Me.Label98.Text = "High"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label105
        '
        Me.label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label105.Location = New System.Drawing.Point(0, 162)
        Me.label105.Name = "label105"
        Me.label105.Size = New System.Drawing.Size(60, 20)
        Me.label105.TabIndex = 96
        Me.label105.Text = "Low"
        Me.label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor3_4CalHighCfm
        '
        Me.lblSensor3_4CalHighCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor3_4CalHighCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor3_4CalHighCfm.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor3_4CalHighCfm.Location = New System.Drawing.Point(60, 181)
        Me.lblSensor3_4CalHighCfm.Name = "lblSensor3_4CalHighCfm"
        Me.lblSensor3_4CalHighCfm.Size = New System.Drawing.Size(58, 20)
        Me.lblSensor3_4CalHighCfm.TabIndex = 95
        Me.lblSensor3_4CalHighCfm.Text = "x"
        Me.lblSensor3_4CalHighCfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor3_4CalHighHz
        '
        Me.lblSensor3_4CalHighHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor3_4CalHighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor3_4CalHighHz.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor3_4CalHighHz.Location = New System.Drawing.Point(60, 200)
        Me.lblSensor3_4CalHighHz.Name = "lblSensor3_4CalHighHz"
        Me.lblSensor3_4CalHighHz.Size = New System.Drawing.Size(58, 20)
        Me.lblSensor3_4CalHighHz.TabIndex = 93
        Me.lblSensor3_4CalHighHz.Text = "x"
        Me.lblSensor3_4CalHighHz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor3_4PercentAdj
        '
        Me.lblSensor3_4PercentAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor3_4PercentAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor3_4PercentAdj.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor3_4PercentAdj.Location = New System.Drawing.Point(0, 219)
        Me.lblSensor3_4PercentAdj.Name = "lblSensor3_4PercentAdj"
        Me.lblSensor3_4PercentAdj.Size = New System.Drawing.Size(118, 20)
        Me.lblSensor3_4PercentAdj.TabIndex = 92
        Me.lblSensor3_4PercentAdj.Text = "x"
        Me.lblSensor3_4PercentAdj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor3_4CalLowCfm
        '
        Me.lblSensor3_4CalLowCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor3_4CalLowCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor3_4CalLowCfm.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor3_4CalLowCfm.Location = New System.Drawing.Point(0, 181)
        Me.lblSensor3_4CalLowCfm.Name = "lblSensor3_4CalLowCfm"
        Me.lblSensor3_4CalLowCfm.Size = New System.Drawing.Size(60, 20)
        Me.lblSensor3_4CalLowCfm.TabIndex = 91
        Me.lblSensor3_4CalLowCfm.Text = "x"
        Me.lblSensor3_4CalLowCfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor3_4CalLowHz
        '
        Me.lblSensor3_4CalLowHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor3_4CalLowHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor3_4CalLowHz.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor3_4CalLowHz.Location = New System.Drawing.Point(0, 200)
        Me.lblSensor3_4CalLowHz.Name = "lblSensor3_4CalLowHz"
        Me.lblSensor3_4CalLowHz.Size = New System.Drawing.Size(60, 20)
        Me.lblSensor3_4CalLowHz.TabIndex = 89
        Me.lblSensor3_4CalLowHz.Text = "x"
        Me.lblSensor3_4CalLowHz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(205, 170)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(56, 20)
        Me.Label107.TabIndex = 88
        Me.Label107.Text = "High"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(143, 170)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(62, 20)
        Me.Label108.TabIndex = 87
        Me.Label108.Text = "Low"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor1_2CalHighCfm
        '
        Me.lblSensor1_2CalHighCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor1_2CalHighCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor1_2CalHighCfm.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor1_2CalHighCfm.Location = New System.Drawing.Point(205, 189)
        Me.lblSensor1_2CalHighCfm.Name = "lblSensor1_2CalHighCfm"
        Me.lblSensor1_2CalHighCfm.Size = New System.Drawing.Size(56, 20)
        Me.lblSensor1_2CalHighCfm.TabIndex = 86
        Me.lblSensor1_2CalHighCfm.Text = "x"
        Me.lblSensor1_2CalHighCfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor1_2CalHighHz
        '
        Me.lblSensor1_2CalHighHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor1_2CalHighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor1_2CalHighHz.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor1_2CalHighHz.Location = New System.Drawing.Point(205, 208)
        Me.lblSensor1_2CalHighHz.Name = "lblSensor1_2CalHighHz"
        Me.lblSensor1_2CalHighHz.Size = New System.Drawing.Size(56, 20)
        Me.lblSensor1_2CalHighHz.TabIndex = 84
        Me.lblSensor1_2CalHighHz.Text = "x"
        Me.lblSensor1_2CalHighHz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(4, 131)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(208, 17)
        Me.Label112.TabIndex = 83
        Me.Label112.Text = "CALIBRATION CONSTANTS"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(33, 231)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(108, 13)
        Me.Label113.TabIndex = 82
        Me.Label113.Text = "Equal % Cal. Adj.:"
        '
        'lblSensor1_2PercentAdj
        '
        Me.lblSensor1_2PercentAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor1_2PercentAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor1_2PercentAdj.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor1_2PercentAdj.Location = New System.Drawing.Point(143, 227)
        Me.lblSensor1_2PercentAdj.Name = "lblSensor1_2PercentAdj"
        Me.lblSensor1_2PercentAdj.Size = New System.Drawing.Size(118, 20)
        Me.lblSensor1_2PercentAdj.TabIndex = 81
        Me.lblSensor1_2PercentAdj.Text = "x"
        Me.lblSensor1_2PercentAdj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensor1_2CalLowCfm
        '
        Me.lblSensor1_2CalLowCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor1_2CalLowCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor1_2CalLowCfm.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor1_2CalLowCfm.Location = New System.Drawing.Point(143, 189)
        Me.lblSensor1_2CalLowCfm.Name = "lblSensor1_2CalLowCfm"
        Me.lblSensor1_2CalLowCfm.Size = New System.Drawing.Size(62, 20)
        Me.lblSensor1_2CalLowCfm.TabIndex = 79
        Me.lblSensor1_2CalLowCfm.Text = "x"
        Me.lblSensor1_2CalLowCfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(16, 193)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(126, 13)
        Me.Label117.TabIndex = 75
        Me.Label117.Text = "Vol Calibration Point:"
        '
        'lblSensor1_2CalLowHz
        '
        Me.lblSensor1_2CalLowHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensor1_2CalLowHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensor1_2CalLowHz.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor1_2CalLowHz.Location = New System.Drawing.Point(143, 208)
        Me.lblSensor1_2CalLowHz.Name = "lblSensor1_2CalLowHz"
        Me.lblSensor1_2CalLowHz.Size = New System.Drawing.Size(62, 20)
        Me.lblSensor1_2CalLowHz.TabIndex = 76
        Me.lblSensor1_2CalLowHz.Text = "x"
        Me.lblSensor1_2CalLowHz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(17, 212)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(123, 13)
        Me.Label120.TabIndex = 77
        Me.Label120.Text = "Hz Calibration Point:"
        '
        'Label121
        '
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(0, 143)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(118, 20)
        Me.Label121.TabIndex = 99
        Me.Label121.Text = "Sensor Pair 3 and 4"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(143, 151)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(118, 20)
        Me.Label122.TabIndex = 98
        Me.Label122.Text = "Sensor Pair 1 and 2"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(778, 24)
        Me.MenuStrip1.TabIndex = 100
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem, Me.ToolStripSeparator1, Me.PageSetupToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Enabled = False
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Enabled = False
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintToolStripMenuItem.Text = "Print..."
        '
        'pnlSecondValve
        '
        Me.pnlSecondValve.BackColor = System.Drawing.Color.Transparent
        Me.pnlSecondValve.Controls.Add(Me.lblSensorOff4)
        Me.pnlSecondValve.Controls.Add(Me.Label121)
        Me.pnlSecondValve.Controls.Add(Me.lblSensorOff3)
        Me.pnlSecondValve.Controls.Add(Me.lblSensorOn3)
        Me.pnlSecondValve.Controls.Add(Me.Label98)
        Me.pnlSecondValve.Controls.Add(Me.lblAmpthr3)
        Me.pnlSecondValve.Controls.Add(Me.label105)
        Me.pnlSecondValve.Controls.Add(Me.lblSensor3_4FullScale)
        Me.pnlSecondValve.Controls.Add(Me.lblSensor3_4CalHighCfm)
        Me.pnlSecondValve.Controls.Add(Me.lblSensorOn4)
        Me.pnlSecondValve.Controls.Add(Me.lblSensor3_4CalHighHz)
        Me.pnlSecondValve.Controls.Add(Me.lblAmpthr4)
        Me.pnlSecondValve.Controls.Add(Me.lblSensor3_4PercentAdj)
        Me.pnlSecondValve.Controls.Add(Me.Label90)
        Me.pnlSecondValve.Controls.Add(Me.lblSensor3_4CalLowCfm)
        Me.pnlSecondValve.Controls.Add(Me.Label87)
        Me.pnlSecondValve.Controls.Add(Me.lblSensor3_4CalLowHz)
        Me.pnlSecondValve.Location = New System.Drawing.Point(260, 8)
        Me.pnlSecondValve.Name = "pnlSecondValve"
        Me.pnlSecondValve.Size = New System.Drawing.Size(121, 244)
        Me.pnlSecondValve.TabIndex = 101
        Me.pnlSecondValve.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(456, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 13)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "%"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(456, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 102
        Me.Label8.Text = "%"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(84, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 13)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "Airflow Alarm inDelay:"
        '
        'lblHighFlowAlarm
        '
        Me.lblHighFlowAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighFlowAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighFlowAlarm.ForeColor = System.Drawing.Color.Blue
        Me.lblHighFlowAlarm.Location = New System.Drawing.Point(216, 30)
        Me.lblHighFlowAlarm.Name = "lblHighFlowAlarm"
        Me.lblHighFlowAlarm.Size = New System.Drawing.Size(60, 20)
        Me.lblHighFlowAlarm.TabIndex = 108
        Me.lblHighFlowAlarm.Text = "x"
        Me.lblHighFlowAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(100, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(114, 13)
        Me.Label13.TabIndex = 104
        Me.Label13.Text = "Airflow High Alarm:"
        '
        'lblLowFlowAlarm
        '
        Me.lblLowFlowAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowFlowAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowFlowAlarm.ForeColor = System.Drawing.Color.Blue
        Me.lblLowFlowAlarm.Location = New System.Drawing.Point(216, 49)
        Me.lblLowFlowAlarm.Name = "lblLowFlowAlarm"
        Me.lblLowFlowAlarm.Size = New System.Drawing.Size(60, 20)
        Me.lblLowFlowAlarm.TabIndex = 105
        Me.lblLowFlowAlarm.Text = "x"
        Me.lblLowFlowAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFlowAlarmInDelay
        '
        Me.lblFlowAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFlowAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFlowAlarmInDelay.Location = New System.Drawing.Point(216, 68)
        Me.lblFlowAlarmInDelay.Name = "lblFlowAlarmInDelay"
        Me.lblFlowAlarmInDelay.Size = New System.Drawing.Size(60, 20)
        Me.lblFlowAlarmInDelay.TabIndex = 107
        Me.lblFlowAlarmInDelay.Text = "x"
        Me.lblFlowAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(104, 53)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(111, 13)
        Me.Label21.TabIndex = 106
        Me.Label21.Text = "Airflow Low Alarm:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(88, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 13)
        Me.Label26.TabIndex = 115
        Me.Label26.Text = "Setpoint Deviation:"
        '
        'lblFlowAlarmOutDelay
        '
        Me.lblFlowAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFlowAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFlowAlarmOutDelay.Location = New System.Drawing.Point(216, 86)
        Me.lblFlowAlarmOutDelay.Name = "lblFlowAlarmOutDelay"
        Me.lblFlowAlarmOutDelay.Size = New System.Drawing.Size(60, 20)
        Me.lblFlowAlarmOutDelay.TabIndex = 114
        Me.lblFlowAlarmOutDelay.Text = "x"
        Me.lblFlowAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(76, 90)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(138, 13)
        Me.Label28.TabIndex = 110
        Me.Label28.Text = "Airflow Alarm outDelay:"
        '
        'lblFlowAlarmState
        '
        Me.lblFlowAlarmState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFlowAlarmState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowAlarmState.ForeColor = System.Drawing.Color.Blue
        Me.lblFlowAlarmState.Location = New System.Drawing.Point(216, 105)
        Me.lblFlowAlarmState.Name = "lblFlowAlarmState"
        Me.lblFlowAlarmState.Size = New System.Drawing.Size(60, 20)
        Me.lblFlowAlarmState.TabIndex = 111
        Me.lblFlowAlarmState.Text = "x"
        Me.lblFlowAlarmState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStptDeviation
        '
        Me.lblStptDeviation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStptDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStptDeviation.ForeColor = System.Drawing.Color.Blue
        Me.lblStptDeviation.Location = New System.Drawing.Point(208, 24)
        Me.lblStptDeviation.Name = "lblStptDeviation"
        Me.lblStptDeviation.Size = New System.Drawing.Size(60, 18)
        Me.lblStptDeviation.TabIndex = 113
        Me.lblStptDeviation.Text = "x"
        Me.lblStptDeviation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(80, 109)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(134, 13)
        Me.Label31.TabIndex = 112
        Me.Label31.Text = "Airflow Alarm Enabled:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(56, 77)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(150, 13)
        Me.Label40.TabIndex = 121
        Me.Label40.Text = "Deviation Alarm Enabled:"
        '
        'lblStptDeviationInDelay
        '
        Me.lblStptDeviationInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStptDeviationInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStptDeviationInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblStptDeviationInDelay.Location = New System.Drawing.Point(208, 41)
        Me.lblStptDeviationInDelay.Name = "lblStptDeviationInDelay"
        Me.lblStptDeviationInDelay.Size = New System.Drawing.Size(60, 18)
        Me.lblStptDeviationInDelay.TabIndex = 120
        Me.lblStptDeviationInDelay.Text = "x"
        Me.lblStptDeviationInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(60, 44)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(146, 13)
        Me.Label42.TabIndex = 116
        Me.Label42.Text = "Deviation Alarm inDelay:"
        '
        'lblStptDeviationOutDelay
        '
        Me.lblStptDeviationOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStptDeviationOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStptDeviationOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblStptDeviationOutDelay.Location = New System.Drawing.Point(208, 58)
        Me.lblStptDeviationOutDelay.Name = "lblStptDeviationOutDelay"
        Me.lblStptDeviationOutDelay.Size = New System.Drawing.Size(60, 18)
        Me.lblStptDeviationOutDelay.TabIndex = 117
        Me.lblStptDeviationOutDelay.Text = "x"
        Me.lblStptDeviationOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStptDeviationAlarmState
        '
        Me.lblStptDeviationAlarmState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStptDeviationAlarmState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStptDeviationAlarmState.ForeColor = System.Drawing.Color.Blue
        Me.lblStptDeviationAlarmState.Location = New System.Drawing.Point(208, 75)
        Me.lblStptDeviationAlarmState.Name = "lblStptDeviationAlarmState"
        Me.lblStptDeviationAlarmState.Size = New System.Drawing.Size(60, 18)
        Me.lblStptDeviationAlarmState.TabIndex = 119
        Me.lblStptDeviationAlarmState.Text = "x"
        Me.lblStptDeviationAlarmState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(52, 61)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(154, 13)
        Me.Label56.TabIndex = 118
        Me.Label56.Text = "Deviation Alarm outDelay:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(20, 4)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(224, 17)
        Me.Label57.TabIndex = 122
        Me.Label57.Text = "Airflow Volume Alarm Settings"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(4, 4)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(251, 17)
        Me.Label59.TabIndex = 123
        Me.Label59.Text = "Setpoint Deviation Alarm Settings"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(280, 90)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(50, 13)
        Me.Label62.TabIndex = 127
        Me.Label62.Text = "Second"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(280, 72)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(50, 13)
        Me.Label64.TabIndex = 126
        Me.Label64.Text = "Second"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(272, 46)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(50, 13)
        Me.Label72.TabIndex = 129
        Me.Label72.Text = "Second"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(272, 65)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(50, 13)
        Me.Label76.TabIndex = 130
        Me.Label76.Text = "Second"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(272, 28)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 13)
        Me.Label77.TabIndex = 128
        Me.Label77.Text = "%"
        '
        'pnlStptDevConfig
        '
        Me.pnlStptDevConfig.Controls.Add(Me.Label59)
        Me.pnlStptDevConfig.Controls.Add(Me.Label72)
        Me.pnlStptDevConfig.Controls.Add(Me.lblStptDeviation)
        Me.pnlStptDevConfig.Controls.Add(Me.Label76)
        Me.pnlStptDevConfig.Controls.Add(Me.Label26)
        Me.pnlStptDevConfig.Controls.Add(Me.Label77)
        Me.pnlStptDevConfig.Controls.Add(Me.Label56)
        Me.pnlStptDevConfig.Controls.Add(Me.lblStptDeviationAlarmState)
        Me.pnlStptDevConfig.Controls.Add(Me.lblStptDeviationOutDelay)
        Me.pnlStptDevConfig.Controls.Add(Me.Label42)
        Me.pnlStptDevConfig.Controls.Add(Me.lblStptDeviationInDelay)
        Me.pnlStptDevConfig.Controls.Add(Me.Label40)
        Me.pnlStptDevConfig.Location = New System.Drawing.Point(8, 8)
        Me.pnlStptDevConfig.Name = "pnlStptDevConfig"
        Me.pnlStptDevConfig.Size = New System.Drawing.Size(324, 96)
        Me.pnlStptDevConfig.TabIndex = 131
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 13)
        Me.Label11.TabIndex = 133
        Me.Label11.Text = "Dynamic Tune Kp:"
        '
        'lblDtuneKp
        '
        Me.lblDtuneKp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDtuneKp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneKp.ForeColor = System.Drawing.Color.Blue
        Me.lblDtuneKp.Location = New System.Drawing.Point(132, 42)
        Me.lblDtuneKp.Name = "lblDtuneKp"
        Me.lblDtuneKp.Size = New System.Drawing.Size(132, 20)
        Me.lblDtuneKp.TabIndex = 132
        Me.lblDtuneKp.Text = "x"
        Me.lblDtuneKp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 13)
        Me.Label17.TabIndex = 135
        Me.Label17.Text = "Dynamic Tune VlvId:"
        '
        'lblDtuneVlvId
        '
        Me.lblDtuneVlvId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDtuneVlvId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneVlvId.ForeColor = System.Drawing.Color.Blue
        Me.lblDtuneVlvId.Location = New System.Drawing.Point(132, 4)
        Me.lblDtuneVlvId.Name = "lblDtuneVlvId"
        Me.lblDtuneVlvId.Size = New System.Drawing.Size(132, 20)
        Me.lblDtuneVlvId.TabIndex = 134
        Me.lblDtuneVlvId.Text = "x"
        Me.lblDtuneVlvId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlShowDtuneConfig
        '
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label17)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblDtuneVlvId)
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label11)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblDtuneKi)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblDtuneKp)
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label65)
        Me.pnlShowDtuneConfig.Location = New System.Drawing.Point(480, 15)
        Me.pnlShowDtuneConfig.Name = "pnlShowDtuneConfig"
        Me.pnlShowDtuneConfig.Size = New System.Drawing.Size(272, 64)
        Me.pnlShowDtuneConfig.TabIndex = 136
        Me.pnlShowDtuneConfig.Visible = False
        '
        'lblPrintDate
        '
        Me.lblPrintDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintDate.Location = New System.Drawing.Point(474, 24)
        Me.lblPrintDate.Name = "lblPrintDate"
        Me.lblPrintDate.Size = New System.Drawing.Size(262, 20)
        Me.lblPrintDate.TabIndex = 137
        Me.lblPrintDate.Text = "00/00/00"
        Me.lblPrintDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(280, 54)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 13)
        Me.Label19.TabIndex = 139
        Me.Label19.Text = "Vol"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(280, 36)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 13)
        Me.Label27.TabIndex = 138
        Me.Label27.Text = "Vol"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblAo1FSOutput)
        Me.Panel5.Controls.Add(Me.Label128)
        Me.Panel5.Controls.Add(Me.lblAo1FaceVelocityFilter)
        Me.Panel5.Controls.Add(Me.Label126)
        Me.Panel5.Controls.Add(Me.lblAo1AirflowVolumeFilter)
        Me.Panel5.Controls.Add(Me.Label124)
        Me.Panel5.Controls.Add(Me.lblAo1SignalType)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.lblAo1SignalSource)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.Label118)
        Me.Panel5.Location = New System.Drawing.Point(4, 364)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(404, 88)
        Me.Panel5.TabIndex = 140
        '
        'lblAo1FSOutput
        '
        Me.lblAo1FSOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1FSOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1FSOutput.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1FSOutput.Location = New System.Drawing.Point(280, 64)
        Me.lblAo1FSOutput.Name = "lblAo1FSOutput"
        Me.lblAo1FSOutput.Size = New System.Drawing.Size(48, 20)
        Me.lblAo1FSOutput.TabIndex = 145
        Me.lblAo1FSOutput.Text = "x"
        Me.lblAo1FSOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(220, 68)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(58, 13)
        Me.Label128.TabIndex = 146
        Me.Label128.Text = "FS Output:"
        '
        'lblAo1FaceVelocityFilter
        '
        Me.lblAo1FaceVelocityFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1FaceVelocityFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1FaceVelocityFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1FaceVelocityFilter.Location = New System.Drawing.Point(152, 64)
        Me.lblAo1FaceVelocityFilter.Name = "lblAo1FaceVelocityFilter"
        Me.lblAo1FaceVelocityFilter.Size = New System.Drawing.Size(44, 20)
        Me.lblAo1FaceVelocityFilter.TabIndex = 143
        Me.lblAo1FaceVelocityFilter.Text = "x"
        Me.lblAo1FaceVelocityFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(52, 68)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(96, 13)
        Me.Label126.TabIndex = 144
        Me.Label126.Text = "Face Velocity Filter"
        '
        'lblAo1AirflowVolumeFilter
        '
        Me.lblAo1AirflowVolumeFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1AirflowVolumeFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1AirflowVolumeFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1AirflowVolumeFilter.Location = New System.Drawing.Point(152, 45)
        Me.lblAo1AirflowVolumeFilter.Name = "lblAo1AirflowVolumeFilter"
        Me.lblAo1AirflowVolumeFilter.Size = New System.Drawing.Size(44, 20)
        Me.lblAo1AirflowVolumeFilter.TabIndex = 141
        Me.lblAo1AirflowVolumeFilter.Text = "x"
        Me.lblAo1AirflowVolumeFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(48, 49)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(101, 13)
        Me.Label124.TabIndex = 142
        Me.Label124.Text = "Airflow Volume Filter"
        '
        'lblAo1SignalType
        '
        Me.lblAo1SignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1SignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1SignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1SignalType.Location = New System.Drawing.Point(280, 45)
        Me.lblAo1SignalType.Name = "lblAo1SignalType"
        Me.lblAo1SignalType.Size = New System.Drawing.Size(48, 20)
        Me.lblAo1SignalType.TabIndex = 139
        Me.lblAo1SignalType.Text = "x"
        Me.lblAo1SignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(212, 49)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 13)
        Me.Label29.TabIndex = 140
        Me.Label29.Text = "Signal Type:"
        '
        'lblAo1SignalSource
        '
        Me.lblAo1SignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1SignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1SignalSource.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1SignalSource.Location = New System.Drawing.Point(128, 26)
        Me.lblAo1SignalSource.Name = "lblAo1SignalSource"
        Me.lblAo1SignalSource.Size = New System.Drawing.Size(200, 20)
        Me.lblAo1SignalSource.TabIndex = 137
        Me.lblAo1SignalSource.Text = "x"
        Me.lblAo1SignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(48, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(76, 13)
        Me.Label30.TabIndex = 138
        Me.Label30.Text = "Signal Source:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(16, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(282, 17)
        Me.Label118.TabIndex = 131
        Me.Label118.Text = "Analog Output 1 (AO-1) Configuration"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.lblAo2FSOutput)
        Me.Panel6.Controls.Add(Me.Label130)
        Me.Panel6.Controls.Add(Me.lblAo2FaceVelocityFilter)
        Me.Panel6.Controls.Add(Me.Label132)
        Me.Panel6.Controls.Add(Me.lblAo2AirflowVolumeFilter)
        Me.Panel6.Controls.Add(Me.Label134)
        Me.Panel6.Controls.Add(Me.lblAo2SignalType)
        Me.Panel6.Controls.Add(Me.Label136)
        Me.Panel6.Controls.Add(Me.lblAo2SignalSource)
        Me.Panel6.Controls.Add(Me.Label138)
        Me.Panel6.Controls.Add(Me.Label139)
        Me.Panel6.Location = New System.Drawing.Point(408, 364)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(356, 88)
        Me.Panel6.TabIndex = 141
        '
        'lblAo2FSOutput
        '
        Me.lblAo2FSOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2FSOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2FSOutput.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2FSOutput.Location = New System.Drawing.Point(284, 60)
        Me.lblAo2FSOutput.Name = "lblAo2FSOutput"
        Me.lblAo2FSOutput.Size = New System.Drawing.Size(44, 20)
        Me.lblAo2FSOutput.TabIndex = 145
        Me.lblAo2FSOutput.Text = "x"
        Me.lblAo2FSOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(224, 64)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(58, 13)
        Me.Label130.TabIndex = 146
        Me.Label130.Text = "FS Output:"
        '
        'lblAo2FaceVelocityFilter
        '
        Me.lblAo2FaceVelocityFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2FaceVelocityFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2FaceVelocityFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2FaceVelocityFilter.Location = New System.Drawing.Point(152, 60)
        Me.lblAo2FaceVelocityFilter.Name = "lblAo2FaceVelocityFilter"
        Me.lblAo2FaceVelocityFilter.Size = New System.Drawing.Size(40, 20)
        Me.lblAo2FaceVelocityFilter.TabIndex = 143
        Me.lblAo2FaceVelocityFilter.Text = "x"
        Me.lblAo2FaceVelocityFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(52, 64)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(96, 13)
        Me.Label132.TabIndex = 144
        Me.Label132.Text = "Face Velocity Filter"
        '
        'lblAo2AirflowVolumeFilter
        '
        Me.lblAo2AirflowVolumeFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2AirflowVolumeFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2AirflowVolumeFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2AirflowVolumeFilter.Location = New System.Drawing.Point(152, 41)
        Me.lblAo2AirflowVolumeFilter.Name = "lblAo2AirflowVolumeFilter"
        Me.lblAo2AirflowVolumeFilter.Size = New System.Drawing.Size(40, 20)
        Me.lblAo2AirflowVolumeFilter.TabIndex = 141
        Me.lblAo2AirflowVolumeFilter.Text = "x"
        Me.lblAo2AirflowVolumeFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(48, 45)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(101, 13)
        Me.Label134.TabIndex = 142
        Me.Label134.Text = "Airflow Volume Filter"
        '
        'lblAo2SignalType
        '
        Me.lblAo2SignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2SignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2SignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2SignalType.Location = New System.Drawing.Point(284, 41)
        Me.lblAo2SignalType.Name = "lblAo2SignalType"
        Me.lblAo2SignalType.Size = New System.Drawing.Size(44, 20)
        Me.lblAo2SignalType.TabIndex = 139
        Me.lblAo2SignalType.Text = "x"
        Me.lblAo2SignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(216, 45)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(66, 13)
        Me.Label136.TabIndex = 140
        Me.Label136.Text = "Signal Type:"
        '
        'lblAo2SignalSource
        '
        Me.lblAo2SignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2SignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2SignalSource.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2SignalSource.Location = New System.Drawing.Point(124, 22)
        Me.lblAo2SignalSource.Name = "lblAo2SignalSource"
        Me.lblAo2SignalSource.Size = New System.Drawing.Size(204, 20)
        Me.lblAo2SignalSource.TabIndex = 137
        Me.lblAo2SignalSource.Text = "x"
        Me.lblAo2SignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(44, 26)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(76, 13)
        Me.Label138.TabIndex = 138
        Me.Label138.Text = "Signal Source:"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(16, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(282, 17)
        Me.Label139.TabIndex = 131
        Me.Label139.Text = "Analog Output 2 (AO-2) Configuration"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label50)
        Me.Panel4.Controls.Add(Me.lblSetpointOffset)
        Me.Panel4.Controls.Add(Me.lblDeadband)
        Me.Panel4.Controls.Add(Me.lblCloseValveSetpoint)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.pnlShowDtuneConfig)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.lblPidP)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.lblPidI)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.lvlValveLowerLimit)
        Me.Panel4.Controls.Add(Me.lblValveUpperLimit)
        Me.Panel4.Controls.Add(Me.Label69)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Location = New System.Drawing.Point(4, 272)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(760, 92)
        Me.Panel4.TabIndex = 142
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label83)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.lblSensorOff1)
        Me.Panel7.Controls.Add(Me.lblSensorOn1)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.lblAmpthr1)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.lblSensor1_2FullScale)
        Me.Panel7.Controls.Add(Me.Label82)
        Me.Panel7.Controls.Add(Me.lblSensorOff2)
        Me.Panel7.Controls.Add(Me.lblSensorOn2)
        Me.Panel7.Controls.Add(Me.lblAmpthr2)
        Me.Panel7.Controls.Add(Me.Label89)
        Me.Panel7.Controls.Add(Me.Label88)
        Me.Panel7.Controls.Add(Me.Label120)
        Me.Panel7.Controls.Add(Me.lblSensor1_2CalLowHz)
        Me.Panel7.Controls.Add(Me.Label117)
        Me.Panel7.Controls.Add(Me.lblSensor1_2CalLowCfm)
        Me.Panel7.Controls.Add(Me.lblSensor1_2PercentAdj)
        Me.Panel7.Controls.Add(Me.Label113)
        Me.Panel7.Controls.Add(Me.Label112)
        Me.Panel7.Controls.Add(Me.pnlSecondValve)
        Me.Panel7.Controls.Add(Me.lblSensor1_2CalHighHz)
        Me.Panel7.Controls.Add(Me.Label122)
        Me.Panel7.Controls.Add(Me.lblSensor1_2CalHighCfm)
        Me.Panel7.Controls.Add(Me.Label107)
        Me.Panel7.Controls.Add(Me.Label108)
        Me.Panel7.Location = New System.Drawing.Point(4, 452)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(404, 256)
        Me.Panel7.TabIndex = 143
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label57)
        Me.Panel8.Controls.Add(Me.Label21)
        Me.Panel8.Controls.Add(Me.lblFlowAlarmInDelay)
        Me.Panel8.Controls.Add(Me.lblLowFlowAlarm)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Controls.Add(Me.lblHighFlowAlarm)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.lblFlowAlarmState)
        Me.Panel8.Controls.Add(Me.Label62)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.Label64)
        Me.Panel8.Controls.Add(Me.lblFlowAlarmOutDelay)
        Me.Panel8.Location = New System.Drawing.Point(408, 452)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(356, 136)
        Me.Panel8.TabIndex = 144
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.pnlStptDevConfig)
        Me.Panel9.Location = New System.Drawing.Point(408, 588)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(356, 120)
        Me.Panel9.TabIndex = 145
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 712)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(66, 17)
        Me.Label41.TabIndex = 146
        Me.Label41.Text = "NOTES:"
        '
        'frmConfigForm_8x111
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(778, 732)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.lblPrintDate)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblDateOfMfg)
        Me.Controls.Add(Me.lblAvcFullScale)
        Me.Controls.Add(Me.lblTag)
        Me.Controls.Add(Me.lblVer)
        Me.Controls.Add(Me.lblModelNumber)
        Me.Controls.Add(Me.lblEsn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmConfigForm_8x111"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVC Configuration Form"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlSecondValve.ResumeLayout(False)
        Me.pnlStptDevConfig.ResumeLayout(False)
        Me.pnlStptDevConfig.PerformLayout()
        Me.pnlShowDtuneConfig.ResumeLayout(False)
        Me.pnlShowDtuneConfig.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
