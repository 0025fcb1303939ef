' Refreshes the main window from the controller data on every tick of tmrUpdateData, using the
' NationalInstruments.UI gauge and range-fill types. Each tick reads the shared AVCConfiguration
' and AVCMeasuredData structures and writes labels, LED pictures, text boxes, gauge ranges and
' colored bands. It also updates form-level state for the next tick: nimMax, the chkUseCfmAvg
' check state and the Active* alarm limits. Several checks read values from the previous tick
' because those values are only set further down, so the order of the blocks matters. If the
' serial device disappears, the handler closes the port and asks for a restart.
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Partial Public Class frmMainUI
  Inherits Form

  ''' <summary>
  ''' Runs on the UI thread, so every control can be touched directly. The whole body sits in one
  ''' Try, so an exception part-way through leaves the rest of the display at its old values until
  ''' the next tick.
  ''' </summary>
  Private Sub tmrUpdateData_Tick(sender As Object, e As EventArgs) Handles tmrUpdateData.Tick
    Dim Avc_Address_Temp As Integer
    Dim Avc_Address_String As String
    Dim PrimaryRange As Range
    Dim DeviationFillStyle As ScaleRangeFillStyle
    Dim MaxDisplay As Double
    Dim MinDisplay As Double
    Dim DeviationDifference As Double
    Dim Y As Double
    Dim SystemError As Exception
    Dim LineEntries() As String
    Dim X As Double
    Dim temp1 As String
    Dim temp2 As String
    Dim fillstylecolor As Color
    Try
      ' Nothing is redrawn while the window is minimized. The tick returns at once and keeps all
      ' state as it was.
      If WindowState = FormWindowState.Minimized Then Exit Sub
      Label2.Text = UiUnitsText
      Label7.Text = UiUnitsText
      Label9.Text = UiUnitsText
      Label25.Text = UiVelUnitsText
      lblDebugModeActive.Visible = DebugModeFlag
      Avc_Address_Temp = Val(AVCConfiguration.baPoll)
      Avc_Address_String = UCase(Convert.ToString(Avc_Address_Temp, 16))
      If Len(Avc_Address_String) < 2 Then Avc_Address_String = Convert.ToString("0") & Avc_Address_String
      ' The status strip shows the address, the serial number and the tag together in one text.
      tslAvcAddress.Text = "   |  MAC: ( DEC= " & AVCConfiguration.baPoll & ",  HEX= " & Avc_Address_String & " )    |  S/N: " & AVCConfiguration.eSn & " | AVC Tag: " & AVCConfiguration.TagName & " | " 'AVCConfiguration.TagName No en Configuration directly from eeprom. Polling will need to require 2 polls.
      ' When hibernate is on, the warning flips between red and black on every tick, which makes
      ' it blink. When hibernate is off, the warning is hidden and reset to black, so the next
      ' blink starts from red.
      If AVCConfiguration.HibernateMode = False Then
        lblHibernateModeActiveWarning.ForeColor = Color.Black
        lblHibernateModeActiveWarning.Visible = False
      Else
        lblHibernateModeActiveWarning.Visible = True
        If lblHibernateModeActiveWarning.ForeColor = Color.Red Then
          lblHibernateModeActiveWarning.ForeColor = Color.Black
        Else
          lblHibernateModeActiveWarning.ForeColor = Color.Red
        End If
      End If
      ' A negative serial number makes the status strip blink red and black in the same way as the
      ' hibernate warning. A valid serial number sets it back to steady black.
      If AVCConfiguration.eSn < 0 Then
        tslAvcAddress.ToolTipText = "Invalid Serial Number. Please call Factory 555-0100"
        If tslAvcAddress.ForeColor = Color.Red Then
          tslAvcAddress.ForeColor = Color.Black
        Else
          tslAvcAddress.ForeColor = Color.Red
        End If
      Else
        tslAvcAddress.ToolTipText = "Controller Information"
        tslAvcAddress.ForeColor = Color.Black
      End If

      'CALCULATE AND DISPLAY VALUES ON GAUGES
      If nimAirflow.Value >= nimMax Then
        ' nimAirflow.Value here is the value written near the end of the previous tick. While it
        ' sits at or above nimMax, the needle and the digital reading alternate between lime and
        ' the over-range colors on each tick.
        If nimAirflow.PointerColor = MainGuageNeedleOverRangeColor Then
          nimAirflow.PointerColor = Color.Lime
          lblMeasurement.ForeColor = Color.Lime
        Else
          nimAirflow.PointerColor = MainGuageNeedleOverRangeColor
          lblMeasurement.ForeColor = MainGuageDigitalFlowMeasurementOverRangeColor
        End If
      Else
        nimAirflow.PointerColor = Color.Lime
        lblMeasurement.ForeColor = Color.Lime
      End If
      lblDemoMode.Visible = AVCConfiguration.DemoMode
      ' This branch needs an invalid serial number, firmware at or above the given level, a flash
      ' write count above 20 and an open port. When all hold, the reset command is sent with data
      ' requests and autopoll switched off, and both are switched back on right after the send.
      If AVCConfiguration.eSn < 0 And FirmwareLevelTest >= 5002005000 Then
        If AVCConfiguration.FlashWriteCounter > 20 Then
          If frmCommunications.SerialPort1.IsOpen = True Then
            DisableControllerDataRequests = True
            AutopollEnable = False
            frmCommunications.SendMessage("flshCnt= 1" & vbCr) ' CLEARS TO FLASHWRITECOUNTER TO ZERO.
            DisableControllerDataRequests = False
            AutopollEnable = True
          End If
        End If
      End If
      ' The recalibrate control appears only while GaugeMinCount is positive.
      If GaugeMinCount > 0 Then
        RecalGauges.Visible = True
      Else
        RecalGauges.Visible = False
      End If
      ' Everything from here down to the Catch runs only while the serial port is open. With the
      ' port closed, the gauges and labels keep their last values.
      If frmCommunications.SerialPort1.IsOpen Then
        ' Val turns the dirty flag text into a number, so any positive value shows Label17.
        If Val(AVCConfiguration.flDirty) > 0 Then Label17.Visible = True Else Label17.Visible = False
        ' Label18 is shown once AVCreboot passes 1 and is never hidden in this handler. The count
        ' shown is half the counter: AVCreboot = 4 displays "Forced Reboot = 2".
        If AVCreboot > 1 Then
          Label18.Text = "Forced Reboot = " & (AVCreboot / 2).ToString
          Label18.Visible = True
        End If
        ' A priority level below 1 shows the relinquished label, and a level of 1 or more hides
        ' it.
        If AVCConfiguration.flPid_BACnetPrioLevel < 1 Then
          lblPriorityLevelRelinquished.Visible = True
        Else
          lblPriorityLevelRelinquished.Visible = False
        End If
        ' Disabled alarms are forced to "Off" with a black LED here. The enabled case is handled
        ' later, and only in setpoint modes (avSet below 3).
        If AVCConfiguration.cfmAlrm_enable = 0 Then
          lblCfmAlarmStatus.Text = "Off"
          pbCfmLEDblack.BringToFront()
        End If
        If AVCConfiguration.devAlrm_enable = 0 Then
          lblDevAlarmStatus.Text = "Off"
          pbDevLEDblack.BringToFront()
        End If
        'CONTROLLER USES INDEPENDENT SETPOINT MODES
        If AVCConfiguration.avSet = 4 Then 'Fumehood Mode
          ' Modes 4 and 3 set the controls the same way: the offset box is locked and greyed, the
          ' fume hood alarm panel is shown and the velocity menu is available. Every other avSet
          ' value unlocks the offset box and shows the setpoint-mode alarm panel.
          txtSetpointOffset.ReadOnly = True
          txtSetpointOffset.Enabled = False
          txtSetpointOffset.BackColor = Color.Silver
          pnlFumehoodAlarms.Visible = True
          pnlSetpointModeAlarms.Visible = False
          DigitalInputConfigurationToolStripMenuItem.Enabled = True
          VelocityMeasurementAdjToolStripMenuItem.Visible = True
        ElseIf AVCConfiguration.avSet = 3 Then 'Velocity Mode
          txtSetpointOffset.ReadOnly = True
          txtSetpointOffset.Enabled = False
          txtSetpointOffset.BackColor = Color.Silver
          pnlFumehoodAlarms.Visible = True
          pnlSetpointModeAlarms.Visible = False
          DigitalInputConfigurationToolStripMenuItem.Enabled = True
          VelocityMeasurementAdjToolStripMenuItem.Visible = True
        Else
          VelocityMeasurementAdjToolStripMenuItem.Visible = False
          txtSetpointOffset.ReadOnly = False
          txtSetpointOffset.Enabled = True
          txtSetpointOffset.BackColor = Color.WhiteSmoke
          pnlFumehoodAlarms.Visible = False
          pnlSetpointModeAlarms.Visible = True
          DigitalInputConfigurationToolStripMenuItem.Enabled = False
        End If

        ' The alarm pictures and the relay picture below are only driven when the firmware level
        ' falls inside the FHM start/end window. The same test gates the band math and the
        ' velocity section further down.
        If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
          If AVCConfiguration.sashDefSashMode = "0" Then
            pnlSashModeAlarmsActive.Visible = False
          Else
            pnlSashModeAlarmsActive.Visible = True
          End If
          ' AlarmRelayStatus is cleared before the three color switches, so it ends up True only
          ' if at least one of them is red (code 3). Codes 1 and 2 give black and green. Any other
          ' code leaves that indicator as it was.
          TestForAlarmCondition()
          AlarmRelayStatus = False

          Select Case VolumeAlarmColor
            Case 1 'BLACK, ALARMS NOT TURNED ON
              lblCfmAlarmCondition.ForeColor = Color.Black
              pbVolAlarmBlack.BringToFront()
            Case 2
              lblCfmAlarmCondition.ForeColor = Color.Green
              pbVolAlarmGreen.BringToFront()
            Case 3
              lblCfmAlarmCondition.ForeColor = Color.Red
              AlarmRelayStatus = True
              pbVolAlarmRed.BringToFront()
          End Select
          Select Case VelocityAlarmColor
            Case 1
              lblFVAlarmCondition.ForeColor = Color.Black
              pbVelAlarmBlack.BringToFront()
            Case 2
              lblFVAlarmCondition.ForeColor = Color.Green
              pbVelAlarmGreen.BringToFront()
            Case 3
              lblFVAlarmCondition.ForeColor = Color.Red
              AlarmRelayStatus = True
              pbVelAlarmRed.BringToFront()
          End Select
          Select Case SashAlarmColor
            Case 1
              lblSashAlarmCondition.ForeColor = Color.Black
              pbSashAlarmBlack.BringToFront()
            Case 2
              lblSashAlarmCondition.ForeColor = Color.Green
              pbSashAlarmGreen.BringToFront()
            Case 3
              lblSashAlarmCondition.ForeColor = Color.Red
              AlarmRelayStatus = True
              pbSashAlarmRed.BringToFront()
          End Select
          ' The relay picture depends on polarity and alarm state. Polarity 0 shows Co when quiet
          ' and Oc in alarm, and polarity 1 is the reverse. Any other polarity value matches none
          ' of these four tests and leaves the picture unchanged.
          If AVCConfiguration.cfmAlrm_polarity = 0 And AlarmRelayStatus = False Then
            pbAlarmRelayStateCo.BringToFront()
          End If
          If AVCConfiguration.cfmAlrm_polarity = 1 And AlarmRelayStatus = False Then
            pbAlarmRelayStateOc.BringToFront()
          End If
          If AVCConfiguration.cfmAlrm_polarity = 0 And AlarmRelayStatus = True Then
            pbAlarmRelayStateOc.BringToFront()
          End If
          If AVCConfiguration.cfmAlrm_polarity = 1 And AlarmRelayStatus = True Then
            pbAlarmRelayStateCo.BringToFront()
          End If
        End If
        ' This LED and relay logic only runs in setpoint modes (avSet 0 to 2). The fume hood and
        ' velocity modes use the color-code logic above instead.
        If AVCConfiguration.avSet < 3 Then 'ONLY APPLIES IN SETPOINT MODE
          If AVCConfiguration.cfmAlrm_enable > 0 Or AVCConfiguration.devAlrm_enable > 0 Then
            If AVCConfiguration.cfmAlrm_enable > 0 And AVCConfiguration.cfmAlrm_status > 0 Then AirflowAlarmType = 1
            If AVCConfiguration.devAlrm_enable > 0 And AVCConfiguration.devAlrm_status > 0 Then AirflowAlarmType += 2
            Select Case AirflowAlarmType
              Case 0 ' no active alarm
                If AVCConfiguration.cfmAlrm_enable > 0 Then
                  ToolTip1.SetToolTip(Me.pbCfmLEDred, "")
                  lblCfmAlarmStatus.Text = "Normal"
                  pbCfmLEDgreen.BringToFront()
                End If
                If AVCConfiguration.devAlrm_enable > 0 Then
                  ToolTip1.SetToolTip(Me.pbDevLEDred, "")
                  lblDevAlarmStatus.Text = "Normal"
                  pbDevLEDgreen.BringToFront()
                End If
              Case 1 ' cfm alarm active
                If AVCConfiguration.cfmAlrm_enable > 0 Then
                  ToolTip1.SetToolTip(Me.pbCfmLEDred, "CFM Alarm Active")
                  lblCfmAlarmStatus.Text = "Alarm"
                  pbCfmLEDred.BringToFront()
                End If
                If AVCConfiguration.devAlrm_enable > 0 Then
                  ToolTip1.SetToolTip(Me.pbDevLEDred, "")
                  lblDevAlarmStatus.Text = "Normal"
                  pbDevLEDgreen.BringToFront()
                End If
              Case 2 'cfm deviation alam active
                If AVCConfiguration.cfmAlrm_enable > 0 Then
                  ToolTip1.SetToolTip(Me.pbCfmLEDred, "")
                  lblCfmAlarmStatus.Text = "Normal"
                  pbCfmLEDgreen.BringToFront()
                End If
                If AVCConfiguration.devAlrm_enable > 0 Then
                  ToolTip1.SetToolTip(Me.pbDevLEDred, "Setpoint Deviation Alarm Active")
                  lblDevAlarmStatus.Text = "Alarm"
                  pbDevLEDred.BringToFront()
                End If
              Case 3 'both alarms active
                If AVCConfiguration.cfmAlrm_enable > 0 Then
                  ToolTip1.SetToolTip(Me.pbCfmLEDred, "CFM Alarm Active")
                  lblCfmAlarmStatus.Text = "Alarm"
                  pbCfmLEDred.BringToFront()
                End If
                If AVCConfiguration.devAlrm_enable > 0 Then
                  ToolTip1.SetToolTip(Me.pbDevLEDred, "Setpoint Deviation Alarm Active")
                  lblDevAlarmStatus.Text = "Alarm"
                  pbDevLEDred.BringToFront()
                End If
            End Select
            ' Reaching this point means at least one alarm is enabled, so the master switch is
            ' shown on. The relay picture then follows the same polarity inversion as in the FHM
            ' branch, but keyed on AirflowAlarmType.
            lblAlarmSelect.Text = "Enabled"
            switchAlarm.Value = True
            If AVCConfiguration.cfmAlrm_polarity = 0 And AirflowAlarmType > 0 Then pbAlarmRelayStateOc.BringToFront()
            If AVCConfiguration.cfmAlrm_polarity = 0 And AirflowAlarmType = 0 Then pbAlarmRelayStateCo.BringToFront()
            If AVCConfiguration.cfmAlrm_polarity = 1 And AirflowAlarmType > 0 Then pbAlarmRelayStateCo.BringToFront()
            If AVCConfiguration.cfmAlrm_polarity = 1 And AirflowAlarmType = 0 Then pbAlarmRelayStateOc.BringToFront()
          Else
            ' With both alarms disabled, the relay shows its quiet state. Any polarity other than
            ' 0 is rewritten to 1 in the shared configuration, and Oc is shown.
            If AVCConfiguration.cfmAlrm_polarity = 0 Then
              pbAlarmRelayStateCo.BringToFront()
            Else
              AVCConfiguration.cfmAlrm_polarity = 1
              pbAlarmRelayStateOc.BringToFront()
            End If
          End If
          AirflowAlarmType = 0
        End If
        ' The cases compare against strings, so avSet is matched by its text form. Mode 4 has no
        ' case, and the setpoint source label keeps its last text in that mode.
        Select Case AVCConfiguration.avSet
          Case "0" ' control mode = catchall for Analog and Digital/BACnet
            ' supports both fume hood setback mode and simple occ/unoccupied mode
            Select Case AVCConfiguration.aiScale1_Type
              Case "0"
                lblSetpointSource.Text = "DISABLED"
              Case "1"
                lblSetpointSource.Text = "Vdc"
              Case "2"
                lblSetpointSource.Text = "mA"
              Case "3"
                lblSetpointSource.Text = "OHM"
              Case "4"
                lblSetpointSource.Text = "T"
              Case "5"
                lblSetpointSource.Text = "RAW"
            End Select
          Case "1"
            lblSetpointSource.Text = "DIGITAL"
          Case "2"
            lblSetpointSource.Text = "BACNET"
          Case "3"
            lblSetpointSource.Text = "HOOD"
        End Select
        ' CfmAvg must be recalculated before it is used by the measurement label and the
        ' deviation-band test below.
        CalcCfmAvg()
        lblSetpointInput.Text = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint_cmd)

        'Display text in configuration tab text boxes
        'DISPLAY ON CONFIG TAB******************
        If OkTc(0) = True Then txtSetpointOffset.Text = ConvertCfmToUiUnits(AVCConfiguration.cfmBiasSet)
        ' Each config-tab box is rewritten only while its OkTc entry is True, so the tick leaves
        ' the other boxes alone. The deadband is shown as a percentage: flPid_B "0.05" gives " 5".
        If OkTc(1) = True Then txtControlDeadband.Text = Str(Val(AVCConfiguration.flPid_B) * 100)
        ' The tooltip listing the setpoint range is only set from this firmware level on.
        If FirmwareLevelTest >= 5002011002 Then ToolTip1.SetToolTip(Me.lblSetpoint, "Airflow Setpoint Range Maximum = " & AVCMeasuredData.pidFlow_setpoint_max & vbCrLf & "Airflow Setpoint Range Minimum = " & AVCMeasuredData.pidFlow_setpoint_min)
        '***************
        lblSetpoint.Text = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint)
        ' The setpoint label turns yellow when the setpoint reaches either end of the controller's
        ' setpoint range, and light grey when it is strictly inside.
        If Val(AVCMeasuredData.pidFlow_setpoint) >= AVCMeasuredData.pidFlow_setpoint_max Or Val(AVCMeasuredData.pidFlow_setpoint) <= AVCMeasuredData.pidFlow_setpoint_min Then
          lblSetpoint.BackColor = Color.Yellow
        Else
          lblSetpoint.BackColor = Color.LightGray
        End If
        lblMeasured.Text = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_cfm)
        ' The error is setpoint minus measured, before unit conversion. For example, a 1000
        ' setpoint with 950 measured shows the converted value of 50, and a reading above the
        ' setpoint gives a negative error.
        lblError.Text = ConvertCfmToUiUnits(Val(AVCMeasuredData.pidFlow_setpoint) - Val(AVCMeasuredData.pidFlow_cfm))
        lblDtuneActive.Visible = False
        If Val(AVCConfiguration.KiCal_Filter) > 0 Then lblDtuneActiveI.Visible = True Else lblDtuneActiveI.Visible = False
        If Val(AVCConfiguration.KpCal_Filter) > 0 Then lblDtuneActiveP.Visible = True Else lblDtuneActiveP.Visible = False
        'DISPLAY ON CONFIG TAB******************
        If OkTc(2) = True Then If AVCConfiguration.DtuneActive = False Then txtPidP.Text = Str(Format(Val(AVCConfiguration.flPid_P) * Pmult, "#.00")) Else txtPidP.Text = Str((Format(Val(AVCMeasuredData.DtuneKp) * Pmult, "#.00")))
        If OkTc(3) = True Then If AVCConfiguration.DtuneActive = False Then txtPidI.Text = Str(Format(Val(AVCConfiguration.flPid_I) * Imult, "#.00")) Else txtPidI.Text = Str(Format(Val(AVCMeasuredData.DtuneKi) * Imult, "#.00"))
        If OkTc(6) = True Then txtLowerLimit.Text = AVCConfiguration.actLimit_lo
        If OkTc(5) = True Then txtUpperLimit.Text = AVCConfiguration.actLimit_high
        '***************
        lblCtrlOutput.Text = AVCMeasuredData.pidFlow_output
        lblDisplaySetpoint.Text = "Setpoint: " & ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint)
        lblControlOutput.Text = AVCMeasuredData.pidFlow_output
        lblControlSetpoint.Text = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint)


        ' The check state read here was set by the deviation test later in the previous tick. So
        ' the averaged or the raw reading is chosen one tick late.
        If chkUseCfmAvg.Checked Then
          lblMeasurement.Text = ConvertCfmToUiUnits(CfmAvg)
        Else
          lblMeasurement.Text = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_cfm)
        End If
        lblAirflowOutput.Text = ConvertCfmToUiUnits(Val(AVCMeasuredData.flow))
        ' Both lblAirflowOutputMode and lblAnalogOutput1Mode show AOConfig(1).
        lblAirflowOutputMode.Text = AOConfig(1)
        lblValvePosition.Text = AVCMeasuredData.aiPoll4_Scaled
        lblAnalogOutput1Mode.Text = AOConfig(1)
        lblAnalogOutput2Mode.Text = AOConfig(2)
        'UPDATE CONTROL OUTPUT GAUGE TO RED IF OVERRIDDEN
        If Val(AVCConfiguration.actOvr_enabled) > 0 Then
          Me.GaugeControlOutput.DialColor = Color.Red
          Me.Label12.BackColor = Color.Red
        Else
          Me.GaugeControlOutput.DialColor = Color.White
          Me.Label12.BackColor = Color.White
        End If
        ' Both maximum flows are floored at "1" in the shared configuration, so the gauge range
        ' never collapses to zero width.
        If Val(AVCConfiguration.maxCfm1) < 1 Then AVCConfiguration.maxCfm1 = "1"
        If Val(AVCConfiguration.maxCfm2) < 1 Then AVCConfiguration.maxCfm2 = "1"
        ' Above two channels, the gauge spans the sum of both maxima. Otherwise it spans maxCfm1
        ' alone. nimMax is kept for the over-range blink and for the top alarm band.
        If AVCConfiguration.actCh > 2 Then
          nimMax = ConvertCfmToUiUnits(Val(AVCConfiguration.maxCfm1) + Val(AVCConfiguration.maxCfm2))
          nimAirflow.Range = New Range(0, nimMax)
        Else  'NORMAL VAV MODE
          nimMax = ConvertCfmToUiUnits(Val(AVCConfiguration.maxCfm1))
          nimAirflow.Range = New Range(0, nimMax)
        End If

        '---------------- Updated Deviation Logic 1/30/2014 Block of code below -------------------------------------------------------
        If AVCConfiguration.devAlrm_UpperThreshold < 1 Then
          ' The deviation threshold is floored at 1 percent and written back to the configuration.
          AVCConfiguration.devAlrm_UpperThreshold = 1
        End If

        ' The band half-width is threshold percent times setpoint. For example, setpoint 1000 with
        ' threshold 10 gives 100, so the band runs from 900 to 1100 in raw flow units.
        DeviationDifference = Val(AVCMeasuredData.pidFlow_setpoint) * (AVCConfiguration.devAlrm_UpperThreshold / 100)
        MinDisplay = (AVCMeasuredData.pidFlow_setpoint - DeviationDifference)
        MaxDisplay = (AVCMeasuredData.pidFlow_setpoint + DeviationDifference)
        ' An average outside the band unchecks the average box and hides the label. An average
        ' inside checks the box and shows the label, and then the needle follows the average
        ' instead of the raw flow.
        If CfmAvg > MaxDisplay Or CfmAvg < MinDisplay Then
          chkUseCfmAvg.CheckState = CheckState.Unchecked
          lblCfmAvgNotActive.Visible = False
        Else
          chkUseCfmAvg.CheckState = CheckState.Checked
          lblCfmAvgNotActive.Visible = True
        End If
        ' Either source is clamped to the gauge maximum so the needle never goes past full scale.
        ' Values below the minimum are not clamped here.
        If lblCfmAvgNotActive.Visible Then
          If nimAirflow.Range.Maximum < ConvertCfmToUiUnits(Val(CfmAvg)) Then
            nimAirflow.Value = nimAirflow.Range.Maximum
          Else
            nimAirflow.Value = ConvertCfmToUiUnits(Val(CfmAvg))
          End If
        Else
          If nimAirflow.Range.Maximum < ConvertCfmToUiUnits(Val(AVCMeasuredData.pidFlow_cfm)) Then
            nimAirflow.Value = nimAirflow.Range.Maximum
          Else
            nimAirflow.Value = ConvertCfmToUiUnits(Val(AVCMeasuredData.pidFlow_cfm))
          End If
        End If

        ' Hi-Lo Alarms bands should not be shown/updated unless secondary range is completely visible
        If Val(MaxDisplay) <= 1 Then MaxDisplay = MinDisplay + 1
        PrimaryRange = New Range((MinDisplay), (MaxDisplay))
        If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
          MinDisplay = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint) + (ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint) * ActiveCfmDeviationLowLimit)
          MaxDisplay = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint) + (ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint) * ActiveCfmDeviationHighLimit)
        Else
          MinDisplay = ConvertCfmToUiUnits((AVCMeasuredData.pidFlow_setpoint - DeviationDifference))
          MaxDisplay = ConvertCfmToUiUnits((AVCMeasuredData.pidFlow_setpoint + DeviationDifference))
        End If
        ' Range needs its maximum above its minimum, so an inverted or empty band is widened to
        ' one unit. The later band sections repeat this guard.
        If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1

        ' Band layout on the airflow gauge: fill 0 is the deviation band, fill 1 runs from zero to
        ' the low alarm, fill 2 runs from the high alarm to full scale, and fill 3 is the setpoint
        ' marker. The gauge must already hold at least four range fills for this indexing.
        PrimaryRange = New Range(MinDisplay, MaxDisplay)
        ' A band whose alarm is disabled is still drawn, but in grey.
        If AVCConfiguration.devAlrm_enable > 0 Then
          DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointDeviationAlarmColor)
        Else
          DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
        End If
        nimAirflow.RangeFills(0) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
        nimAirflow.RangeFills(0).Width = 10
        If Val(MaxDisplay) <= 1 Then MaxDisplay = MinDisplay + 1
        ' The setpoint marker is a narrow band 5 raw flow units either side of the setpoint, drawn
        ' wider than the other bands. For example, setpoint 1000 gives 995 to 1005 before
        ' conversion.
        MinDisplay = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint - 5)
        MaxDisplay = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint + 5)
        If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
        PrimaryRange = New Range((MinDisplay), (MaxDisplay))
        DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointMarkerColor)
        nimAirflow.RangeFills(3) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
        nimAirflow.RangeFills(3).Width = 15
        ' The low alarm band starts at zero and ends at the active low limit on FHM firmware, or
        ' at the configured lower threshold otherwise.
        MinDisplay = 0
        If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
          MaxDisplay = ConvertCfmToUiUnits(ActiveCfmLowLimit)
        Else
          MaxDisplay = ConvertCfmToUiUnits(AVCConfiguration.cfmAlrm_lowerThreshold)
        End If
        If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
        PrimaryRange = New Range((MinDisplay), (MaxDisplay))

        If AVCConfiguration.cfmAlrm_enable > 0 Then
          DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
        Else
          DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
        End If
        nimAirflow.RangeFills(1) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
        nimAirflow.RangeFills(1).Width = 5

        ' The high alarm band starts at the upper limit and runs to nimMax. If the limit is at or
        ' above full scale, the guard turns it into a one-unit sliver.
        If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
          MinDisplay = ConvertCfmToUiUnits(ActiveCfmHighLimit)
        Else
          MinDisplay = ConvertCfmToUiUnits(AVCConfiguration.cfmAlrm_UpperThreshold)
        End If
        MaxDisplay = nimMax
        If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
        PrimaryRange = New Range((MinDisplay), (MaxDisplay))

        If AVCConfiguration.cfmAlrm_enable > 0 Then
          DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
        Else
          DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
        End If
        nimAirflow.RangeFills(2) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
        nimAirflow.RangeFills(2).Width = 5
        ' In analog control mode (avSet 0), the setpoint gauge spans the analog input scale, with
        ' its maximum floored at 1. Every other mode spans zero to maxCfm1. The needle is clamped
        ' to the top of that range.
        If AVCConfiguration.avSet = 0 Then
          If Val(AVCConfiguration.aiScale1_MaxInput) < 1 Then AVCConfiguration.aiScale1_MaxInput = "1"
          GCSmin = ConvertCfmToUiUnits(Val(AVCConfiguration.aiScale1_MinInput))
          GCSmax = ConvertCfmToUiUnits(Val(AVCConfiguration.aiScale1_MaxInput))
          GaugeControlSetpoint.Range = New Range(GCSmin, GCSmax)
        Else
          GaugeControlSetpoint.Range = New Range(0, ConvertCfmToUiUnits(Val(AVCConfiguration.maxCfm1)))
        End If
        If ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint) > GaugeControlSetpoint.Range.Maximum Then
          GaugeControlSetpoint.Value = GaugeControlSetpoint.Range.Maximum
        Else
          GaugeControlSetpoint.Value = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint)
        End If
        ' The full-scale output is floored at "1" in the configuration before it is used as the
        ' output gauge maximum. The output needle is clamped to that maximum.
        If Val(AVCConfiguration.aoScale1_FullScaleOutput) < 1 Then AVCConfiguration.aoScale1_FullScaleOutput = "1"
        GAOmax = ConvertCfmToUiUnits(Val(AVCConfiguration.aoScale1_FullScaleOutput))
        GaugeAirflowOutput.Range = New Range(0, GAOmax)
        If ConvertCfmToUiUnits(AVCMeasuredData.flow) > GaugeAirflowOutput.Range.Maximum Then
          GaugeAirflowOutput.Value = GaugeAirflowOutput.Range.Maximum
        Else
          GaugeAirflowOutput.Value = ConvertCfmToUiUnits(AVCMeasuredData.flow)
        End If
        ' The valve gauge is fixed at 0 to 100, and readings above 100 are pinned at 100.
        GaugeValvePosition.Range = New Range(0, 100)
        If GaugeValvePosition.Range.Maximum < AVCMeasuredData.aiPoll4_Scaled Then
          GaugeValvePosition.Value = GaugeValvePosition.Range.Maximum
        Else
          GaugeValvePosition.Value = AVCMeasuredData.aiPoll4_Scaled
        End If

        'UPDATE PID CONTROL OUTPUT GAUGE
        'ELIMINATE HIGH VALUE ON GAUGE IF PID DROPS OUT OF CONTROL BAND DUE TO DUCT CHANGES
        'WHEN PID EXITS THE CONTROL BAND

        If AVCMeasuredData.pidFlow_output > GaugeControlOutput.Range.Maximum Then
          GaugeControlOutput.Value = GaugeControlOutput.Range.Maximum
        Else
          GaugeControlOutput.Value = AVCMeasuredData.pidFlow_output
        End If
        If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
          lblMeasuredFv.Text = "Face Velocity: " & AVCMeasuredData.pidFlow_fv2
          lblMeasuredSashPos.Text = "Sash Open %: " & AVCMeasuredData.pidFlow_SashOpenPercent
          ' The analog output gauges and the velocity gauge range are refreshed before the
          ' velocity needle is placed. Those calls are relied on here, because the clamp below
          ' reads GaugeAirVelocity.Range.
          AnalogOutput1GaugeCode()
          AnalogOutput2GaugeCode()

          'UPDATE PID VELOCITY GAUGE
          'ELIMINATE HIGH VALUE ON GAUGE IF PID DROPS OUT OF CONTROL BAND DUE TO DUCT CHANGES
          'WHEN PID EXITS THE CONTROL BAND
          GaugeAirVelocityCode()
          ' VelAvg is recalculated before it is used in the relative error below.
          CalcAverageVelocity()
          lblActVel.Text = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)
          lblAvgVel.Text = ConvertFpmToUiVelUnits(VelAvg)
          ' Y is the average velocity's relative distance from the active setpoint. For example,
          ' VelAvg 105 against setpoint 100 gives 0.0476, shown as "0.05". With the filter box at
          ' 0.1, that is inside the filter, so the needle shows the average. Because the text box
          ' value is compared directly, it acts as a fraction, not a percent.
          ' ActiveFaceVelocitySetpoint comes from the previous tick's switch below.
          If GaugeAirVelocity.Range.Maximum < ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2) Then
            GaugeAirVelocity.Value = GaugeAirVelocity.Range.Maximum
          Else
            Y = (VelAvg - ActiveFaceVelocitySetpoint) / VelAvg
            lblVelError.Text = Format(Math.Abs(Y), "0.00")
            If Math.Abs(Y) < Val(txtFilterPercent.Text) Then
              lblVelAvgActive.Visible = True
              GaugeAirVelocity.Value = ConvertFpmToUiVelUnits(VelAvg)
            Else
              lblVelAvgActive.Visible = False
              GaugeAirVelocity.Value = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)
            End If
          End If

          ' The filtered digital input picks one of four stored configuration sets (0 to 3). Its
          ' alarm limits become the Active* values that the airflow bands and alarm logic use on
          ' the next tick. Deviation limits are stored as percents and are turned into fractions
          ' by dividing by 100. Any other input value leaves the Active* values and the velocity
          ' bands as they were.
          Select Case AVCMeasuredData.diPollFiltered
            Case 0
              ActiveCfmLowLimit = Val(AVCConfiguration.vav0_Cfg_cfmAlarm_lower_limit)
              ActiveCfmHighLimit = Val(AVCConfiguration.vav0_Cfg_cfmAlarm_upper_limit)
              ActiveCfmDeviationLowLimit = (Val(AVCConfiguration.vav0_Cfg_cfmDevalarm_lower_limit) / 100)
              ActiveCfmDeviationHighLimit = (Val(AVCConfiguration.vav0_Cfg_cfmDevalarm_upper_limit) / 100)
              ActiveFvLowLimit = Val(AVCConfiguration.vav0_Cfg_fvAlarm_lower_limit)
              ActiveFvHighLimit = Val(AVCConfiguration.vav0_Cfg_fvAlarm_upper_limit)
              ActiveFvDeviationLowLimit = (Val(AVCConfiguration.vav0_Cfg_fvdevAlarm_lower_limit) / 100)
              ActiveFvDeviationHighLimit = (Val(AVCConfiguration.vav0_Cfg_fvdevAlarm_upper_limit) / 100)
              ActiveFaceVelocitySetpoint = AVCConfiguration.vav0_Cfg_setpoint
              ' Velocity band layout mirrors the airflow gauge: fill 3 is the setpoint marker, 1
              ' the low alarm band, 2 the high alarm band and 0 the deviation band. All band edges
              ' are worked out in fpm and converted to UI velocity units just before the Range is
              ' built.
              lblDisplayFVSetpoint.Text = "Setpoint: " & ConvertFpmToUiVelUnits(AVCConfiguration.vav0_Cfg_setpoint)
              'SETPOINT MARKERS
              MinDisplay = (AVCConfiguration.vav0_Cfg_setpoint - 1)
              If MinDisplay < 0 Then MinDisplay = 0
              MaxDisplay = MinDisplay + 3
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointMarkerColor)
              GaugeAirVelocity.RangeFills(3) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(3).Width = 10
              'LOW LIMIT
              MinDisplay = 0
              MaxDisplay = AVCConfiguration.vav0_Cfg_fvAlarm_lower_limit
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav0_Cfg_fvAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(1) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(1).Width = 3
              'HIGH LIMIT
              MinDisplay = AVCConfiguration.vav0_Cfg_fvAlarm_upper_limit
              ' The high alarm band runs from the upper limit to the gauge's current maximum,
              ' converted back to fpm so that both edges are in the same units before the guard.
              MaxDisplay = ConvertUiVelUnitsToFpm(GaugeAirVelocity.Range.Maximum - 0)
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav0_Cfg_fvAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(2) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(2).Width = 3
              'SETPOINT Dev band
              MaxDisplay = AVCConfiguration.vav0_Cfg_setpoint + (AVCConfiguration.vav0_Cfg_setpoint * ActiveFvDeviationHighLimit)
              MinDisplay = AVCConfiguration.vav0_Cfg_setpoint + (AVCConfiguration.vav0_Cfg_setpoint * ActiveFvDeviationLowLimit)
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav0_Cfg_fvdevAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointDeviationAlarmColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(0) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(0).Width = 8

            ' Same steps as case 0, using the set-1 configuration values, but without the zero
            ' floor on the marker start.
            Case 1
              ActiveCfmLowLimit = Val(AVCConfiguration.vav1_Cfg_cfmAlarm_lower_limit)
              ActiveCfmHighLimit = Val(AVCConfiguration.vav1_Cfg_cfmAlarm_upper_limit)
              ActiveCfmDeviationLowLimit = (Val(AVCConfiguration.vav1_Cfg_cfmDevalarm_lower_limit) / 100)
              ActiveCfmDeviationHighLimit = (Val(AVCConfiguration.vav1_Cfg_cfmDevalarm_upper_limit) / 100)
              ActiveFvLowLimit = Val(AVCConfiguration.vav1_Cfg_fvAlarm_lower_limit)
              ActiveFvHighLimit = Val(AVCConfiguration.vav1_Cfg_fvAlarm_upper_limit)
              ActiveFvDeviationLowLimit = (Val(AVCConfiguration.vav1_Cfg_fvdevAlarm_lower_limit) / 100)
              ActiveFvDeviationHighLimit = (Val(AVCConfiguration.vav1_Cfg_fvdevAlarm_upper_limit) / 100)
              ActiveFaceVelocitySetpoint = AVCConfiguration.vav1_Cfg_setpoint
              lblDisplayFVSetpoint.Text = "Setpoint: " & ConvertFpmToUiVelUnits(AVCConfiguration.vav1_Cfg_setpoint)
              'SETPOINT MARKERS
              MinDisplay = (AVCConfiguration.vav1_Cfg_setpoint - 1)
              MaxDisplay = MinDisplay + 3
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointMarkerColor)
              GaugeAirVelocity.RangeFills(3) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(3).Width = 10
              'LOW LIMIT
              MinDisplay = 0
              MaxDisplay = AVCConfiguration.vav1_Cfg_fvAlarm_lower_limit
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav1_Cfg_fvAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(1) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(1).Width = 3
              'HIGH LIMIT
              MinDisplay = AVCConfiguration.vav1_Cfg_fvAlarm_upper_limit
              MaxDisplay = ConvertUiVelUnitsToFpm(GaugeAirVelocity.Range.Maximum)
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav1_Cfg_fvAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(2) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(2).Width = 3
              'SETPOINT Dev band
              MaxDisplay = AVCConfiguration.vav1_Cfg_setpoint + (AVCConfiguration.vav1_Cfg_setpoint * ActiveFvDeviationHighLimit)
              MinDisplay = AVCConfiguration.vav1_Cfg_setpoint + (AVCConfiguration.vav1_Cfg_setpoint * ActiveFvDeviationLowLimit)
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav1_Cfg_fvdevAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointDeviationAlarmColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(0) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(0).Width = 8

            ' Same steps as case 0, using the set-2 configuration values, but without the zero
            ' floor on the marker start.
            Case 2
              ActiveCfmLowLimit = Val(AVCConfiguration.vav2_Cfg_cfmAlarm_lower_limit)
              ActiveCfmHighLimit = Val(AVCConfiguration.vav2_Cfg_cfmAlarm_upper_limit)
              ActiveCfmDeviationLowLimit = (Val(AVCConfiguration.vav2_Cfg_cfmDevalarm_lower_limit) / 100)
              ActiveCfmDeviationHighLimit = (Val(AVCConfiguration.vav2_Cfg_cfmDevalarm_upper_limit) / 100)
              ActiveFvLowLimit = Val(AVCConfiguration.vav2_Cfg_fvAlarm_lower_limit)
              ActiveFvHighLimit = Val(AVCConfiguration.vav2_Cfg_fvAlarm_upper_limit)
              ActiveFvDeviationLowLimit = (Val(AVCConfiguration.vav2_Cfg_fvdevAlarm_lower_limit) / 100)
              ActiveFvDeviationHighLimit = (Val(AVCConfiguration.vav2_Cfg_fvdevAlarm_upper_limit) / 100)
              ActiveFaceVelocitySetpoint = AVCConfiguration.vav2_Cfg_setpoint
              lblDisplayFVSetpoint.Text = "Setpoint: " & ConvertFpmToUiVelUnits(AVCConfiguration.vav2_Cfg_setpoint)
              'SETPOINT MARKERS
              MinDisplay = (AVCConfiguration.vav2_Cfg_setpoint - 1)
              MaxDisplay = MinDisplay + 3
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointMarkerColor)
              GaugeAirVelocity.RangeFills(3) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(3).Width = 10
              'LOW LIMIT
              MinDisplay = 0
              MaxDisplay = AVCConfiguration.vav2_Cfg_fvAlarm_lower_limit
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav2_Cfg_fvAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(1) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(1).Width = 3
              'HIGH LIMIT
              MinDisplay = AVCConfiguration.vav2_Cfg_fvAlarm_upper_limit
              MaxDisplay = ConvertUiVelUnitsToFpm(GaugeAirVelocity.Range.Maximum)
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav2_Cfg_fvAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(2) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(2).Width = 3
              'SETPOINT Dev band
              MaxDisplay = AVCConfiguration.vav2_Cfg_setpoint + (AVCConfiguration.vav2_Cfg_setpoint * ActiveFvDeviationHighLimit)
              MinDisplay = AVCConfiguration.vav2_Cfg_setpoint + (AVCConfiguration.vav2_Cfg_setpoint * ActiveFvDeviationLowLimit)
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav2_Cfg_fvdevAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointDeviationAlarmColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(0) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(0).Width = 8

            ' Same steps as case 0, using the set-3 configuration values, including the zero floor
            ' on the marker start.
            Case 3
              ActiveCfmLowLimit = Val(AVCConfiguration.vav3_Cfg_cfmAlarm_lower_limit)
              ActiveCfmHighLimit = Val(AVCConfiguration.vav3_Cfg_cfmAlarm_upper_limit)
              ActiveCfmDeviationLowLimit = (Val(AVCConfiguration.vav3_Cfg_cfmDevalarm_lower_limit) / 100)
              ActiveCfmDeviationHighLimit = (Val(AVCConfiguration.vav3_Cfg_cfmDevalarm_upper_limit) / 100)
              ActiveFvLowLimit = Val(AVCConfiguration.vav3_Cfg_fvAlarm_lower_limit)
              ActiveFvHighLimit = Val(AVCConfiguration.vav3_Cfg_fvAlarm_upper_limit)
              ActiveFvDeviationLowLimit = (Val(AVCConfiguration.vav3_Cfg_fvdevAlarm_lower_limit) / 100)
              ActiveFvDeviationHighLimit = (Val(AVCConfiguration.vav3_Cfg_fvdevAlarm_upper_limit) / 100)
              ActiveFaceVelocitySetpoint = AVCConfiguration.vav3_Cfg_setpoint
              lblDisplayFVSetpoint.Text = "Setpoint: " & ConvertFpmToUiVelUnits(AVCConfiguration.vav3_Cfg_setpoint)
              'SETPOINT MARKERS
              MinDisplay = (AVCConfiguration.vav3_Cfg_setpoint - 1)
              If MinDisplay < 0 Then MinDisplay = 0
              MaxDisplay = MinDisplay + 3
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointMarkerColor)
              GaugeAirVelocity.RangeFills(3) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(3).Width = 10
              'LOW LIMIT
              MinDisplay = 0
              MaxDisplay = AVCConfiguration.vav3_Cfg_fvAlarm_lower_limit
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav3_Cfg_fvAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(1) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(1).Width = 3
              'HIGH LIMIT
              MinDisplay = AVCConfiguration.vav3_Cfg_fvAlarm_upper_limit
              MaxDisplay = ConvertUiVelUnitsToFpm(GaugeAirVelocity.Range.Maximum)
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav3_Cfg_fvAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, CfmHiLoAlarmBandColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(2) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(2).Width = 3
              'SETPOINT Dev band
              MaxDisplay = AVCConfiguration.vav3_Cfg_setpoint * ((AVCConfiguration.vav3_Cfg_fvdevAlarm_upper_limit / 100) + 1)
              MinDisplay = (AVCConfiguration.vav3_Cfg_setpoint + (AVCConfiguration.vav3_Cfg_setpoint * ActiveFvDeviationLowLimit))
              If MaxDisplay <= MinDisplay Then MaxDisplay = MinDisplay + 1
              MinDisplay = ConvertFpmToUiVelUnits(MinDisplay)
              MaxDisplay = ConvertFpmToUiVelUnits(MaxDisplay)
              PrimaryRange = New Range((MinDisplay), (MaxDisplay))
              If AVCConfiguration.vav3_Cfg_fvdevAlarm_enable > 0 Then
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, SetpointDeviationAlarmColor)
              Else
                DeviationFillStyle = ScaleRangeFillStyle.CreateStyleFromFillStyle(FillStyle.Solid, Color.Gray)
              End If
              GaugeAirVelocity.RangeFills(0) = New ScaleRangeFill(PrimaryRange, DeviationFillStyle)
              GaugeAirVelocity.RangeFills(0).Width = 8

          End Select

          ' The velocity panel is shown only in modes 3 and 4, and only when a sash mode is set.
          If AVCConfiguration.avSet > 2 And AVCConfiguration.sashDefSashMode > 0 Then
            PanelAirVelocity.Visible = True
          Else
            PanelAirVelocity.Visible = False
          End If
        End If
      End If
    Catch ex As Exception
      ' Only an exception whose message contains this device text takes this path. It clears both
      ' buffers, disposes and closes the port, and empties the receive buffer. It then shows the
      ' error and a critical restart notice, and closes the communications form.
      If InStr(ex.Message, "A device attached to the system") Then
        ClearTxBuffer()
        ClearRxBuffer()
        frmCommunications.SerialPort1.Dispose()
        frmCommunications.rxBuff = ""
        frmCommunications.SerialPort1.Close()
        MsgBox(ex.Message)
        MsgBox("Insight Must Be Restarted", MsgBoxStyle.Critical)
        frmCommunications.Close()
      End If
      ' In debug mode, the timer is stopped while the two message boxes are open. This keeps
      ' further ticks from raising more dialogs. The timer is started again once both boxes are
      ' closed. Outside debug mode, other exceptions are dropped silently and the next tick tries
      ' again.
      If DebugModeFlag Then
        tmrUpdateData.Enabled = False
        MsgBox(ex.Message)
        MsgBox(ex.StackTrace)
        tmrUpdateData.Enabled = True
      End If
    End Try

  End Sub

End Class
