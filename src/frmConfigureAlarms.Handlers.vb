Partial Public Class frmConfigureAlarms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the screen from the values ParsesData last stored. The delay and enable boxes are
    ''' shared by the four valves and show vav0's values; UpdateControllerAo sends them to every
    ''' valve. The actuator fault, re-beep and face velocity override have no enable field of their
    ''' own: each counts as enabled while its deviation, interval or delay is above zero.
    ''' </summary>
    Friend Sub RefreshScreenData()
        ' The hidden enable boxes are filled first; a check box that changes then rewrites its box
        ' as "1" or "0" and enables or disables the limits beside it.
        frmSelectSetpointInput.RefreshValveRows(Me)
        chkvav0123_Cfg_cfmAlarm_enable.Checked = Val(AVCConfiguration.vav0_Cfg_cfmAlarm_enable) = 1
        chkvav0123_Cfg_cfmDevalarm_enable.Checked = Val(AVCConfiguration.vav0_Cfg_cfmDevalarm_enable) = 1
        chkvav0123_Cfg_fvAlarm_enable.Checked = Val(AVCConfiguration.vav0_Cfg_fvAlarm_enable) = 1
        chkvav0123_Cfg_fvdevAlarm_enable.Checked = Val(AVCConfiguration.vav0_Cfg_fvdevAlarm_enable) = 1
        chkvav0123_Cfg_sashpositionalarm_enable.Checked = Val(AVCConfiguration.vav0_Cfg_sashpositionalarm_enable) = 1

        txtActuatorFaultDev.Text = AVCConfiguration.actLimit_ActuatorFaultDevPercent
        txtActuatorFaultInDelay.Text = AVCConfiguration.actLimit_ActuatorFaltInDelay
        chkActuatorFaultAlarmEnable.Checked = Val(AVCConfiguration.actLimit_ActuatorFaultDevPercent) > 0

        txtMinVolAndFvStptDevPercent.Text = AVCMeasuredData.doSet_MinVolHighFvDevPercent
        txtMinVolHighFvAlarmBypassInDelay.Text = AVCMeasuredData.doSet_MinVolHighFvTimeout
        chkEnableFaceVelocityAlarmBypass.Checked = Val(AVCMeasuredData.doSet_MinVolHighFvTimeout) > 0
        chkSashClosedLedColor.Checked = Val(AVCMeasuredData.doSet_SashClosedLedColor) = 1
        txtReBeepIntMins.Text = AVCMeasuredData.doSet_ReBeepIntrevMins
        txtReBeepExpMins.Text = AVCMeasuredData.doSet_ReBeepExpMins
        chkReBeepEnable.Checked = Val(AVCMeasuredData.doSet_ReBeepIntrevMins) > 0

        ' The combo boxes list their choices in the order of the controller's codes, from 0.
        chkEnrgConsAlrm.Checked = Val(AVCConfiguration.EnrgConsAlrm_Enabled) = 1
        cmboPresenceSensorInput.SelectedIndex = Val(AVCConfiguration.EnrgConsAlrm_SensorDigitalInput)
        cmboPresenceDetectedState.SelectedIndex = Val(AVCConfiguration.EnrgConsAlrm_PresenceDetectedState)
        txtEnrgConsAlrmSashMax.Text = AVCConfiguration.EnrgConsAlrm_SashMaxOpenTrigger
        txtEnrgConsAlrmInDelay.Text = AVCConfiguration.EnrgConsAlrm_InDelay
        txtEnrgConsAlrmOutDelay.Text = AVCConfiguration.EnrgConsAlrm_OutDelay

        chkSashSensorFaultEnable.Checked = Val(AVCConfiguration.sashDefSashSensorFaultEnable) = 1
        cmboFlowAlarmPolarity.SelectedIndex = Val(AVCConfiguration.cfmAlrm_polarity)
        lbldi0CfgLcdMessage.Text = AVCConfiguration.di0CfgLcdMessage
        lbldi1CfgLcdMessage.Text = AVCConfiguration.di1CfgLcdMessage

        ' A check box left as it was raises no CheckedChanged, so the boxes it governs are set here.
        chkEnable_CheckedChanged(Nothing, Nothing)
        ClearEditMarks(Me)
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerAo.Visible = False
    End Sub

    ''' <summary>
    ''' Sends the screen to the controller behind the firmware levels at which the controller
    ''' reads these keys, then shows the controller's replies. Fields this screen does not show
    ''' go back as ParsesData stored them. A disabled actuator fault, re-beep or face velocity
    ''' override is sent as a zero deviation, interval or delay.
    ''' </summary>
    Private Sub UpdateControllerAo()
        If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
            ' Each valve gets its five alarm parts in the form frmSelectSetpointInput sends them.
            For Row = 0 To 3
                frmSelectSetpointInput.SendValveAlarms(Me, Row)
            Next

            ' The ninth of the 13 sashDef fields is the sash sensor fault enable (as frmVelAdjust).
            frmCommunications.SendMessage("sashDef=" & AVCConfiguration.sashDefMaxVertWidthFt & "," & AVCConfiguration.sashDefMaxVertHeightFt & "," & _
                                          AVCConfiguration.sashDefAirFoilSlotHeightFt & "," & AVCConfiguration.sashDefBypassSlotHeightFt & "," & _
                                          AVCConfiguration.sashDefMaxHorWidthFt & "," & AVCConfiguration.sashDefMaxHorHeightFt & "," & _
                                          AVCConfiguration.sashDefSashMode & "," & AVCConfiguration.sashDefFvOpenAreaAdjust & "," & _
                                          If(chkSashSensorFaultEnable.Checked, "1", "0") & "," & _
                                          AVCConfiguration.sashDefMaxVertOpenRaw & "," & AVCConfiguration.sashDefMinVertOpenRaw & "," & _
                                          AVCConfiguration.sashDefMaxHorzOpenRaw & "," & AVCConfiguration.sashDefMinHorzOpenRaw & vbCr)
        End If

        ' The same level that shows pnl5000000046 (ShowUiWindow).
        If Val(FirmwareLevelTest) > 5000000045 Then
            ' Stroke limits resent unchanged, then the fault deviation and delay (as frmPIDControlInput).
            frmCommunications.SendMessage("actLimit=" & AVCConfiguration.actLimit_lo & "," & AVCConfiguration.actLimit_high & "," & _
                                          If(chkActuatorFaultAlarmEnable.Checked, txtActuatorFaultDev.Text, "0") & "," & txtActuatorFaultInDelay.Text & vbCr)
            ' Output state resent unchanged, then deviation %, override delay, re-beep interval,
            ' mute expiration and LED colour.
            frmCommunications.SendMessage("doSet=" & AVCMeasuredData.doSet & "," & txtMinVolAndFvStptDevPercent.Text & "," & _
                                          If(chkEnableFaceVelocityAlarmBypass.Checked, txtMinVolHighFvAlarmBypassInDelay.Text, "0") & "," & _
                                          If(chkReBeepEnable.Checked, txtReBeepIntMins.Text, "0") & "," & txtReBeepExpMins.Text & "," & _
                                          If(chkSashClosedLedColor.Checked, "1", "0") & vbCr)
        End If

        ' The level from which the controller is asked for EnrgConsAlrm; its state goes back unchanged.
        If Val(FirmwareLevelTest) >= 5002009002.0 Then
            frmCommunications.SendMessage("EnrgConsAlrm=" & AVCConfiguration.EnrgConsAlrm_State & "," & If(chkEnrgConsAlrm.Checked, "1", "0") & "," & _
                                          cmboPresenceSensorInput.SelectedIndex & "," & cmboPresenceDetectedState.SelectedIndex & "," & _
                                          txtEnrgConsAlrmSashMax.Text & "," & txtEnrgConsAlrmInDelay.Text & "," & txtEnrgConsAlrmOutDelay.Text & vbCr)
        End If

        ' Out-delay first, as the reply carries it; only the relay polarity comes from this screen.
        frmCommunications.SendMessage("cfmAlrm=" & AVCConfiguration.cfmAlrm_outDelay & "," & AVCConfiguration.cfmAlrm_inDelay & "," & _
                                      AVCConfiguration.cfmAlrm_lowerThreshold & "," & AVCConfiguration.cfmAlrm_UpperThreshold & "," & _
                                      cmboFlowAlarmPolarity.SelectedIndex & "," & AVCConfiguration.cfmAlrm_enable & vbCr)

        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Activated also follows a closed message box, so a pending edit (Cancel showing) is kept.
    ''' </summary>
    Private Sub frmConfigureAlarms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load, Me.Activated
        If cmdUpdateScreen.Visible = False Then RefreshScreenData()
    End Sub

    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        ' The refresh also hides both buttons.
        RefreshScreenData()
    End Sub

    Private Sub cmdUpdateControllerAo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateControllerAo.Click
        Dim SaveDisableFlag As Boolean
        Dim AutoPollFlag As Boolean

        ' Polling is held off only while UpdateControllerAo runs.
        SaveDisableFlag = DisableControllerDataRequests
        AutoPollFlag = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False
        UpdateControllerAo()
        DisableControllerDataRequests = SaveDisableFlag
        AutopollEnable = AutoPollFlag

        NeedToCommitToFlash = True
    End Sub

    ''' <summary>
    ''' Any edit by the user marks the control and shows Cancel / Update. Check boxes and combo
    ''' boxes use their user-only events, as CheckedChanged also follows RefreshScreenData.
    ''' </summary>
    Private Sub Setting_Edited(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        chkActuatorFaultAlarmEnable.Click, chkEnableFaceVelocityAlarmBypass.Click, chkEnrgConsAlrm.Click, chkReBeepEnable.Click, chkSashClosedLedColor.Click, chkSashSensorFaultEnable.MouseUp, _
        chkvav0123_Cfg_cfmAlarm_enable.Click, chkvav0123_Cfg_cfmDevalarm_enable.Click, chkvav0123_Cfg_fvAlarm_enable.Click, chkvav0123_Cfg_fvdevAlarm_enable.Click, chkvav0123_Cfg_sashpositionalarm_enable.Click, _
        cmboFlowAlarmPolarity.SelectionChangeCommitted, cmboPresenceDetectedState.SelectionChangeCommitted, cmboPresenceSensorInput.SelectionChangeCommitted, _
        txtActuatorFaultDev.KeyDown, txtActuatorFaultInDelay.KeyDown, txtEnrgConsAlrmInDelay.KeyDown, txtEnrgConsAlrmOutDelay.KeyDown, txtEnrgConsAlrmSashMax.KeyDown, _
        txtMinVolAndFvStptDevPercent.KeyDown, txtMinVolHighFvAlarmBypassInDelay.KeyDown, txtReBeepExpMins.KeyDown, txtReBeepIntMins.KeyDown, _
        txt_vav0_Cfg_cfmAlarm_lower_limit.KeyDown, txt_vav0_Cfg_cfmAlarm_upper_limit.KeyDown, txt_vav0_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav0_Cfg_cfmDevalarm_upper_limit.KeyDown, _
        txt_vav0_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav0_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav0_Cfg_fvdevAlarm_lower_limit.KeyDown, txt_vav0_Cfg_fvdevAlarm_upper_limit.KeyDown, txt_vav0_Cfg_sashpositionalarm_upper_limit.KeyDown, _
        txt_vav1_Cfg_cfmAlarm_lower_limit.KeyDown, txt_vav1_Cfg_cfmAlarm_upper_limit.KeyDown, txt_vav1_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav1_Cfg_cfmDevalarm_upper_limit.KeyDown, _
        txt_vav1_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav1_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav1_Cfg_fvdevAlarm_lower_limit.KeyDown, txt_vav1_Cfg_fvdevAlarm_upper_limit.KeyDown, txt_vav1_Cfg_sashpositionalarm_upper_limit.KeyDown, _
        txt_vav2_Cfg_cfmAlarm_lower_limit.KeyDown, txt_vav2_Cfg_cfmAlarm_upper_limit.KeyDown, txt_vav2_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav2_Cfg_cfmDevalarm_upper_limit.KeyDown, _
        txt_vav2_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav2_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav2_Cfg_fvdevAlarm_lower_limit.KeyDown, txt_vav2_Cfg_fvdevAlarm_upper_limit.KeyDown, txt_vav2_Cfg_sashpositionalarm_upper_limit.KeyDown, _
        txt_vav3_Cfg_cfmAlarm_lower_limit.KeyDown, txt_vav3_Cfg_cfmAlarm_upper_limit.KeyDown, txt_vav3_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav3_Cfg_cfmDevalarm_upper_limit.KeyDown, _
        txt_vav3_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav3_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav3_Cfg_fvdevAlarm_lower_limit.KeyDown, txt_vav3_Cfg_fvdevAlarm_upper_limit.KeyDown, txt_vav3_Cfg_sashpositionalarm_upper_limit.KeyDown, _
        txtvav0123_Cfg_cfmAlarm_enable.KeyDown, txtvav0123_Cfg_cfmAlarm_indelay.KeyDown, txtvav0123_Cfg_cfmAlarm_outdelay.KeyDown, _
        txtvav0123_Cfg_cfmDevalarm_enable.KeyDown, txtvav0123_Cfg_cfmDevalarm_indelay.KeyDown, txtvav0123_Cfg_cfmDevalarm_outdelay.KeyDown, _
        txtvav0123_Cfg_fvAlarm_enable.KeyDown, txtvav0123_Cfg_fvAlarm_indelay.KeyDown, txtvav0123_Cfg_fvAlarm_outdelay.KeyDown, _
        txtvav0123_Cfg_fvdevAlarm_enable.KeyDown, txtvav0123_Cfg_fvdevAlarm_indelay.KeyDown, txtvav0123_Cfg_fvdevAlarm_outdelay.KeyDown, _
        txtvav0123_Cfg_sashpositionalarm_enable.KeyDown, txtvav0123_Cfg_sashpositionalarm_indelay.KeyDown, txtvav0123_Cfg_sashpositionalarm_outdelay.KeyDown
        ' make sure the serial port 1 is still connected
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtInt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        txtActuatorFaultInDelay.KeyPress, txtEnrgConsAlrmInDelay.KeyPress, txtEnrgConsAlrmOutDelay.KeyPress, txtMinVolHighFvAlarmBypassInDelay.KeyPress, txtReBeepExpMins.KeyPress, txtReBeepIntMins.KeyPress, _
        txtvav0123_Cfg_cfmAlarm_enable.KeyPress, txtvav0123_Cfg_cfmAlarm_indelay.KeyPress, txtvav0123_Cfg_cfmAlarm_outdelay.KeyPress, _
        txtvav0123_Cfg_cfmDevalarm_enable.KeyPress, txtvav0123_Cfg_cfmDevalarm_indelay.KeyPress, txtvav0123_Cfg_cfmDevalarm_outdelay.KeyPress, _
        txtvav0123_Cfg_fvAlarm_enable.KeyPress, txtvav0123_Cfg_fvAlarm_indelay.KeyPress, txtvav0123_Cfg_fvAlarm_outdelay.KeyPress, _
        txtvav0123_Cfg_fvdevAlarm_enable.KeyPress, txtvav0123_Cfg_fvdevAlarm_indelay.KeyPress, txtvav0123_Cfg_fvdevAlarm_outdelay.KeyPress, _
        txtvav0123_Cfg_sashpositionalarm_indelay.KeyPress, txtvav0123_Cfg_sashpositionalarm_outdelay.KeyPress
        ' delays, minutes and enables take whole numbers only
        KeyPressService(sender, e, AllowedCharactersInt)
    End Sub

    Private Sub txtFloat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        txtActuatorFaultDev.KeyPress, txtEnrgConsAlrmSashMax.KeyPress, txtMinVolAndFvStptDevPercent.KeyPress, _
        txt_vav0_Cfg_cfmAlarm_lower_limit.KeyPress, txt_vav0_Cfg_cfmAlarm_upper_limit.KeyPress, txt_vav0_Cfg_cfmDevalarm_lower_limit.KeyPress, txt_vav0_Cfg_cfmDevalarm_upper_limit.KeyPress, _
        txt_vav0_Cfg_fvAlarm_lower_limit.KeyPress, txt_vav0_Cfg_fvAlarm_upper_limit.KeyPress, txt_vav0_Cfg_fvdevAlarm_lower_limit.KeyPress, txt_vav0_Cfg_fvdevAlarm_upper_limit.KeyPress, txt_vav0_Cfg_sashpositionalarm_upper_limit.KeyPress, _
        txt_vav1_Cfg_cfmAlarm_lower_limit.KeyPress, txt_vav1_Cfg_cfmAlarm_upper_limit.KeyPress, txt_vav1_Cfg_cfmDevalarm_lower_limit.KeyPress, txt_vav1_Cfg_cfmDevalarm_upper_limit.KeyPress, _
        txt_vav1_Cfg_fvAlarm_lower_limit.KeyPress, txt_vav1_Cfg_fvAlarm_upper_limit.KeyPress, txt_vav1_Cfg_fvdevAlarm_lower_limit.KeyPress, txt_vav1_Cfg_fvdevAlarm_upper_limit.KeyPress, txt_vav1_Cfg_sashpositionalarm_upper_limit.KeyPress, _
        txt_vav2_Cfg_cfmAlarm_lower_limit.KeyPress, txt_vav2_Cfg_cfmAlarm_upper_limit.KeyPress, txt_vav2_Cfg_cfmDevalarm_lower_limit.KeyPress, txt_vav2_Cfg_cfmDevalarm_upper_limit.KeyPress, _
        txt_vav2_Cfg_fvAlarm_lower_limit.KeyPress, txt_vav2_Cfg_fvAlarm_upper_limit.KeyPress, txt_vav2_Cfg_fvdevAlarm_lower_limit.KeyPress, txt_vav2_Cfg_fvdevAlarm_upper_limit.KeyPress, txt_vav2_Cfg_sashpositionalarm_upper_limit.KeyPress, _
        txt_vav3_Cfg_cfmAlarm_lower_limit.KeyPress, txt_vav3_Cfg_cfmAlarm_upper_limit.KeyPress, txt_vav3_Cfg_cfmDevalarm_lower_limit.KeyPress, txt_vav3_Cfg_cfmDevalarm_upper_limit.KeyPress, _
        txt_vav3_Cfg_fvAlarm_lower_limit.KeyPress, txt_vav3_Cfg_fvAlarm_upper_limit.KeyPress, txt_vav3_Cfg_fvdevAlarm_lower_limit.KeyPress, txt_vav3_Cfg_fvdevAlarm_upper_limit.KeyPress, txt_vav3_Cfg_sashpositionalarm_upper_limit.KeyPress
        ' filter out any non-numeric characters except for the "."
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    ''' <summary>
    ''' The hidden enable box beside an alarm's limits holds the "1" or "0" that is sent, and the
    ''' limits in its panel can be edited only while the alarm is enabled.
    ''' </summary>
    Private Sub chkvav0123_Cfg_enable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        chkvav0123_Cfg_cfmAlarm_enable.CheckedChanged, chkvav0123_Cfg_cfmDevalarm_enable.CheckedChanged, chkvav0123_Cfg_fvAlarm_enable.CheckedChanged, _
        chkvav0123_Cfg_fvdevAlarm_enable.CheckedChanged, chkvav0123_Cfg_sashpositionalarm_enable.CheckedChanged
        Dim Chk As CheckBox = sender
        Dim EnableBox As Control = Controls.Find("txt" & Mid(Chk.Name, 4), True)(0)
        EnableBox.Text = If(Chk.Checked, "1", "0")
        For Each Box As Control In EnableBox.Parent.Controls
            If Box.Name.EndsWith("_limit") Then Box.Enabled = Chk.Checked
        Next
    End Sub

    Private Sub chkEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        chkActuatorFaultAlarmEnable.CheckedChanged, chkReBeepEnable.CheckedChanged, chkEnableFaceVelocityAlarmBypass.CheckedChanged, chkEnrgConsAlrm.CheckedChanged
        txtActuatorFaultDev.Enabled = chkActuatorFaultAlarmEnable.Checked
        txtActuatorFaultInDelay.Enabled = chkActuatorFaultAlarmEnable.Checked
        txtReBeepIntMins.Enabled = chkReBeepEnable.Checked
        txtReBeepExpMins.Enabled = chkReBeepEnable.Checked
        pnlFaceVelocityAlarmBypassDelay.Visible = chkEnableFaceVelocityAlarmBypass.Checked
        pnlEnrgConsAlrm.Enabled = chkEnrgConsAlrm.Checked
    End Sub

    Private Sub txtMinVolAndFvStptDevPercent_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinVolAndFvStptDevPercent.Leave
        ' The setting runs from 10% to 20% (its tooltip); the box shows the value that will be sent.
        If Val(txtMinVolAndFvStptDevPercent.Text) > 20 Then txtMinVolAndFvStptDevPercent.Text = 20
        If Val(txtMinVolAndFvStptDevPercent.Text) < 10 Then txtMinVolAndFvStptDevPercent.Text = 10
    End Sub

    Private Sub pbQuestionMark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbQuestionMark.Click
        MsgBox("While the valve is held at its minimum volume and the face velocity is above setpoint by more than the deviation entered (10% to 20%):" & vbNewLine & vbNewLine & _
               "- with the override enabled, the face velocity high alarm is bypassed for the Alarm Bypass Delay;" & vbNewLine & _
               "- with the status indicator option checked, the display status indicator shows yellow instead of green.", MsgBoxStyle.Information, "Face Velocity High Alarm Override")
    End Sub

    Private Sub pbEnergyConservationQuestionmark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEnergyConservationQuestionmark.Click
        MsgBox("The energy conservation alarm is raised when the sash stays open more than Sash Max Open % for the Alarm In_Delay while the presence sensor input is not in its Presence Detected State." & vbNewLine & vbNewLine & _
               "It clears after the Alarm Out_Delay.", MsgBoxStyle.Information, "Energy Conservation")
    End Sub

End Class
