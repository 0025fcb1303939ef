' Pushes the setpoint-input settings to the controller as text commands through
' frmCommunications.SendMessage, each ending in a carriage return. UpdateControllerAo runs in a
' fixed order. It first offers a confirmed change of the BACnet device instance. It then picks one
' input mode from the radio buttons and sends that mode's avSet command and its parameter
' commands. Next it resets control colours, hides the two update buttons, and finally refreshes
' the screen. The fume hood mode hands its sending to the Shared SendFumeHood, which reads text
' boxes by name from whichever form it is given and calls SendValveAlarms once per valve row.
Imports NationalInstruments.UI.WindowsForms
Imports System.IO.Ports
Imports System.Management

Partial Public Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole send sequence. The device-instance step is independent of the mode branch:
    ''' cancelling it still lets the mode settings go out. If no mode radio button is checked, no
    ''' mode commands are sent, but RefreshScreenData still runs.
    ''' </summary>
    Private Sub UpdateControllerAo()

        ' The step is offered only when the typed instance differs from the value held in
        ' AVCConfiguration. An unchanged box skips the dialog entirely.
        If txtbacDevId.Text <> AVCConfiguration.bacDevId Then
            '--------------------------------------------------------------------------------------
            ' send message to controller
            '--------------------------------------------------------------------------------------
            Dim SetpointText As String
            ' OkCancel returns Cancel both for the Cancel button and for closing the dialog, so
            ' only an explicit OK sends the new instance.
            Dim Msg As MsgBoxResult

            ' The text is captured before the dialog opens. The same string therefore feeds both
            ' the command and the identification label.
            SetpointText = txtbacDevId.Text()
            Msg = MsgBox("Please Confirm:" & vbNewLine & vbNewLine & "The BACnet Device Object Instance Number will be changed from " & AVCConfiguration.bacDevId & " to " & txtbacDevId.Text & vbNewLine & vbNewLine & "WARNING: This will increment the BACnet Database Version Number" & vbNewLine & vbNewLine, MsgBoxStyle.OkCancel, "Warning")
            If Msg = MsgBoxResult.Ok Then
                frmCommunications.SendMessage("bacDevId= " & SetpointText & Chr(13))
                ' Only frmIdentification's label is updated here; AVCConfiguration.bacDevId is
                ' left as it was.
                frmIdentification.lblbacDevId.Text = SetpointText
            End If
        End If

        '--------------------------------------------------------------------------------------
        ' send message to controller
        '--------------------------------------------------------------------------------------
        If rbAnalogInput.Checked = True Then
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Write out Analog Input Parameters
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            frmCommunications.SendMessage("avSet=0," & AVCConfiguration.avSet_oosMinSashPercent & "," & AVCConfiguration.avSet_oosVolSetpoint & Chr(13))

            ' The analog branch has already sent avSet=0 with the out-of-service sash percent and
            ' volume setpoint from AVCConfiguration. What follows builds the aiScale command.
            Dim AnalogType As String
            Dim ValveSize As String
            Dim StringToSend As String
            ' "0" stays as the type code when none of the three type buttons is checked.
            AnalogType = "0"

            ' The three tests are not exclusive. If more than one button were checked, the later
            ' line would win, so resistive overrides current, which overrides voltage.
            If rbVoltage.Checked = True Then AnalogType = "1"
            If rbCurrent.Checked = True Then AnalogType = "2"
            If rbResitive.Checked = True Then AnalogType = "3"

            ' The valve-size field is always sent as "1"; cmboValveSize is not read in this
            ' method.
            ValveSize = "1"
            '=====================================================
            ' Build the command string
            '=====================================================
            StringToSend = "aiScale=" & ValveSize & ", "
            ' Field order after "aiScale=1, " is: full-scale input, Vref, the two calibration
            ' points (x then y), type code, TypeP1 to TypeP4, MU low, EU low, MU high, EU high,
            ' then EU low and EU high again. The MU boxes go out exactly as typed. Every EU value
            ' passes through ConvertUiUnitsToCfm, and each EU conversion is made twice. Because +
            ' binds tighter than &, each "X + "," & Y" joins as (X + ",") & Y.
            StringToSend += (AVCConfiguration.aiScale1_FullScaleInput + "," & AVCConfiguration.aiScale1_Vref) + "," & AVCConfiguration.aiScale1_PrimaryCal1x _
            + "," & AVCConfiguration.aiScale1_PrimaryCal1y + "," & AVCConfiguration.aiScale1_PrimaryCal2x + "," & AVCConfiguration.aiScale1_PrimaryCal2y + "," & AnalogType _
            + "," & AVCConfiguration.aiScale1_TypeP1 + "," & AVCConfiguration.aiScale1_TypeP2 + "," & AVCConfiguration.aiScale1_TypeP3 + "," & AVCConfiguration.aiScale1_TypeP4 _
            + "," & txtMuLow.Text & "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtEuLow.Text) _
            & "," & txtMuHigh.Text & "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtEuHigh.Text) & "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtEuLow.Text) & "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtEuHigh.Text)
            '=====================================================
            ' Send Message to Controller
            '=====================================================
            frmCommunications.SendMessage(StringToSend & Chr(13))
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' End Analog Input Parameters
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            Call Calculate_Sensitivity()

            ' reset all the name colors

            cmboValveSize.BackColor = Color.White
            ' This is the colour reset used by the analog branch. The BACnet and dry-contact
            ' branches repeat the same list, and the fume hood branch repeats it and extends it.
            ' Any control that gains highlighting must be added to all four lists.
            txtMuLow.BackColor = Color.White
            txtMuHigh.BackColor = Color.White
            txtEuLow.BackColor = Color.White
            txtEuHigh.BackColor = Color.White

            txtBACnetDefaultSetpoint.BackColor = Color.White
            cmboBacBaud.BackColor = Color.White

            txtDi00Setpoint.BackColor = Color.White
            txtDi10Setpoint.BackColor = Color.White
            txtDi01Setpoint.BackColor = Color.White
            txtDi11Setpoint.BackColor = Color.White

            txtDi00SetpointDesc.BackColor = Color.White
            txtDi10SetpointDesc.BackColor = Color.White
            txtDi01SetpointDesc.BackColor = Color.White
            txtDi11SetpointDesc.BackColor = Color.White

            rbCommunicationsBacnet.BackColor = Color.Transparent
            rbDryContactInput.BackColor = Color.Transparent
            rbAnalogInput.BackColor = Color.Transparent
            rbFumehoodMode.BackColor = Color.Transparent

            ' Only the current and voltage buttons return to LightGray; rbResitive's colour is not
            ' touched.
            rbCurrent.BackColor = Color.LightGray
            rbVoltage.BackColor = Color.LightGray

            ' Both update buttons are hidden once the commands have been queued. Nothing here
            ' shows them again.
            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False

        ElseIf rbCommunicationsBacnet.Checked = True Then
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Write out Bacnet Input Parameters
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            frmCommunications.SendMessage("avSet=2," & AVCConfiguration.avSet_oosMinSashPercent & "," & AVCConfiguration.avSet_oosVolSetpoint & Chr(13))
            ' The fail-safe setpoint is sent exactly as typed. Unlike the analog EU values and the
            ' dry-contact setpoints, it is not passed through ConvertUiUnitsToCfm.
            frmCommunications.SendMessage("flSafeSet=" & txtBACnetDefaultSetpoint.Text & Chr(13))
            ' The baud rate is the combo box's displayed text, not its index.
            frmCommunications.SendMessage("bacBaud=" & cmboBacBaud.Text & Chr(13))
            ' The first field is the combo's SelectedIndex, which WinForms reports as -1 when
            ' nothing is selected. The second field comes from AVCConfiguration.
            frmCommunications.SendMessage("flUnits=" & CmboUnits.SelectedIndex & "," & AVCConfiguration.velUnits1 & Chr(13))
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' End Bacnet Input Parameters
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            Call Calculate_Sensitivity()

            ' reset all the name colors

            cmboValveSize.BackColor = Color.White
            ' This is the same reset as in the analog branch. The BACnet branch, like the analog
            ' one, calls Calculate_Sensitivity before it.
            txtMuLow.BackColor = Color.White
            txtMuHigh.BackColor = Color.White
            txtEuLow.BackColor = Color.White
            txtEuHigh.BackColor = Color.White

            txtBACnetDefaultSetpoint.BackColor = Color.White
            cmboBacBaud.BackColor = Color.White

            txtDi00Setpoint.BackColor = Color.White
            txtDi10Setpoint.BackColor = Color.White
            txtDi01Setpoint.BackColor = Color.White
            txtDi11Setpoint.BackColor = Color.White

            txtDi00SetpointDesc.BackColor = Color.White
            txtDi10SetpointDesc.BackColor = Color.White
            txtDi01SetpointDesc.BackColor = Color.White
            txtDi11SetpointDesc.BackColor = Color.White

            rbCommunicationsBacnet.BackColor = Color.Transparent
            rbDryContactInput.BackColor = Color.Transparent
            rbAnalogInput.BackColor = Color.Transparent
            rbFumehoodMode.BackColor = Color.Transparent

            rbCurrent.BackColor = Color.LightGray
            rbVoltage.BackColor = Color.LightGray

            ' Hides the update buttons, as the analog branch does.
            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False

        ElseIf rbDryContactInput.Checked = True Then
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Write out Dry Contact Closure Input Parameters
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            frmCommunications.SendMessage("avSet=1," & AVCConfiguration.avSet_oosMinSashPercent & "," & AVCConfiguration.avSet_oosVolSetpoint & Chr(13))

            'see if we are working with a FHM controller that has firmware above a certain level
            If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
                ' change to 4 open doors
                frmCommunications.SendMessage("cavSet=" & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtDi00Setpoint.Text) & "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtDi10Setpoint.Text) & _
                                              "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtDi01Setpoint.Text) & "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtDi11Setpoint.Text) & Chr(13))
                ' send 4 door names


                'Need to Convert the Dll Strings Back to Ascii
                Dim DI11 As String
                ' This is the firmware-range case. The test applies Val to FirmwareLevelTest, so
                ' text with no leading number counts as 0, and both range ends are inclusive. In
                ' this case the setpoints were sent in Di00, Di10, Di01, Di11 order. The names
                ' that follow take indexes 0 to 3 from the Di11, Di01, Di10 and Di00 description
                ' boxes.
                DI11 = EnCode_String_Text(txtDi11SetpointDesc.Text)
                ' Each description goes through EnCode_String_Text before being joined, and its
                ' result is sent unchanged after the index and comma.
                frmCommunications.SendMessage("cavSetName=" & 0 & "," & DI11 & Chr(13))

                'Need to Convert the Dll Strings Back to Ascii
                DI11 = EnCode_String_Text(txtDi01SetpointDesc.Text)
                frmCommunications.SendMessage("cavSetName=" & 1 & "," & DI11 & Chr(13))

                'Need to Convert the Dll Strings Back to Ascii
                DI11 = EnCode_String_Text(txtDi10SetpointDesc.Text)
                frmCommunications.SendMessage("cavSetName=" & 2 & "," & DI11 & Chr(13))

                'Need to Convert the Dll Strings Back to Ascii
                DI11 = EnCode_String_Text(txtDi00SetpointDesc.Text)
                frmCommunications.SendMessage("cavSetName=" & 3 & "," & DI11 & Chr(13))

                ' In this branch Calculate_Sensitivity runs after the four names but before the
                ' two diCfg commands.
                Call Calculate_Sensitivity()
                ' The diCfg commands for inputs 0 and 1 are sent only when the firmware level is
                ' inside the range; the other branch sends none.
                frmCommunications.SendMessage("diCfg=0,0,0,1,CV" & Chr(13))
                frmCommunications.SendMessage("diCfg=1,0,0,1,CV" & Chr(13))

            Else


                ' Outside the firmware range, the setpoints go in Di11, Di01, Di10, Di00 order.
                ' This matches the order the description names use for indexes 0 to 3.
                frmCommunications.SendMessage("cavSet=" & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtDi11Setpoint.Text) & "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtDi01Setpoint.Text) & _
                                              "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtDi10Setpoint.Text) & "," & Module5_UnitsConvert.ConvertUiUnitsToCfm(txtDi00Setpoint.Text) & Chr(13))
                ' send 4 door names


                'Need to Convert the Dll Strings Back to Ascii
                Dim DI11 As String
                ' The name sequence is identical to the in-range branch: index 0 is Di11, 1 is
                ' Di01, 2 is Di10 and 3 is Di00.
                DI11 = EnCode_String_Text(txtDi11SetpointDesc.Text)
                frmCommunications.SendMessage("cavSetName=" & 0 & "," & DI11 & Chr(13))

                'Need to Convert the Dll Strings Back to Ascii
                DI11 = EnCode_String_Text(txtDi01SetpointDesc.Text)
                frmCommunications.SendMessage("cavSetName=" & 1 & "," & DI11 & Chr(13))

                'Need to Convert the Dll Strings Back to Ascii
                DI11 = EnCode_String_Text(txtDi10SetpointDesc.Text)
                frmCommunications.SendMessage("cavSetName=" & 2 & "," & DI11 & Chr(13))

                'Need to Convert the Dll Strings Back to Ascii
                DI11 = EnCode_String_Text(txtDi00SetpointDesc.Text)
                frmCommunications.SendMessage("cavSetName=" & 3 & "," & DI11 & Chr(13))

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' End Dry Contact Closure Input Parameters
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                Call Calculate_Sensitivity()
            End If

            ' reset all the name colors

            cmboValveSize.BackColor = Color.White
            ' The reset runs after either firmware case, so both paths end in the same screen
            ' state.
            txtMuLow.BackColor = Color.White
            txtMuHigh.BackColor = Color.White
            txtEuLow.BackColor = Color.White
            txtEuHigh.BackColor = Color.White

            txtBACnetDefaultSetpoint.BackColor = Color.White
            cmboBacBaud.BackColor = Color.White

            txtDi00Setpoint.BackColor = Color.White
            txtDi10Setpoint.BackColor = Color.White
            txtDi01Setpoint.BackColor = Color.White
            txtDi11Setpoint.BackColor = Color.White

            txtDi00SetpointDesc.BackColor = Color.White
            txtDi10SetpointDesc.BackColor = Color.White
            txtDi01SetpointDesc.BackColor = Color.White
            txtDi11SetpointDesc.BackColor = Color.White

            rbCommunicationsBacnet.BackColor = Color.Transparent
            rbDryContactInput.BackColor = Color.Transparent
            rbAnalogInput.BackColor = Color.Transparent
            rbFumehoodMode.BackColor = Color.Transparent

            rbCurrent.BackColor = Color.LightGray
            rbVoltage.BackColor = Color.LightGray

            ' Hides the update buttons, as the other branches do.
            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False

        ElseIf rbFumehoodMode.Checked = True Then
            ' Passes this form's current SashModeSelect and PurgeCfgHowPurgeTemp values, which the
            ' sash and purge radio buttons set. There is no Try here. An exception thrown while
            ' SendFumeHood parses a box would skip the colour reset below and the final
            ' RefreshScreenData, after some commands have already gone out.
            SendFumeHood(Me, SashModeSelect, PurgeCfgHowPurgeTemp)

            ' reset all the name colors

            cmboValveSize.BackColor = Color.White
            ' The fume hood branch first clears the same controls as the other modes, then goes on
            ' to the sash, valve, alarm and purge boxes, which only this mode edits.
            txtMuLow.BackColor = Color.White
            txtMuHigh.BackColor = Color.White
            txtEuLow.BackColor = Color.White
            txtEuHigh.BackColor = Color.White

            txtBACnetDefaultSetpoint.BackColor = Color.White
            cmboBacBaud.BackColor = Color.White

            txtDi00Setpoint.BackColor = Color.White
            txtDi10Setpoint.BackColor = Color.White
            txtDi01Setpoint.BackColor = Color.White
            txtDi11Setpoint.BackColor = Color.White

            txtDi00SetpointDesc.BackColor = Color.White
            txtDi10SetpointDesc.BackColor = Color.White
            txtDi01SetpointDesc.BackColor = Color.White
            txtDi11SetpointDesc.BackColor = Color.White

            rbCommunicationsBacnet.BackColor = Color.Transparent
            rbDryContactInput.BackColor = Color.Transparent
            rbAnalogInput.BackColor = Color.Transparent
            rbFumehoodMode.BackColor = Color.Transparent

            rbCurrent.BackColor = Color.LightGray
            rbVoltage.BackColor = Color.LightGray

            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False

            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False

            ' These are the six sash geometry boxes that SendFumeHood divides by 12.
            txtMaxVertSashWidth.BackColor = Color.White
            txtMaxVertSashHeight.BackColor = Color.White
            txtMaxHorzSashWidth.BackColor = Color.White
            txtMaxHorzSashHeight.BackColor = Color.White
            txtBypassSlotHeight.BackColor = Color.White
            txtAirfoilSlotHeight.BackColor = Color.White

            rbVertSash.BackColor = Color.Transparent
            rbHorzSash.BackColor = Color.Transparent
            rbCombSash.BackColor = Color.Transparent
            rbNoSashInputs.BackColor = Color.Transparent

            ' Each of the four valve rows has its own setpoint, flow and limit boxes, which
            ' SendFumeHood and SendValveAlarms read by name.
            txt_vav0_cfg_setpoint.BackColor = Color.White
            txt_vav0_Cfg_cfmMinVol.BackColor = Color.White
            txt_vav0_Cfg_cfmMaxVol.BackColor = Color.White
            txt_vav0_Cfg_fvAlarm_lower_limit.BackColor = Color.White
            txt_vav0_Cfg_fvAlarm_upper_limit.BackColor = Color.White
            txt_vav0_Cfg_fvdevAlarm_upper_limit.BackColor = Color.White
            txt_vav0_Cfg_cfmAlarm_lower_limit.BackColor = Color.White
            txt_vav0_Cfg_cfmAlarm_upper_limit.BackColor = Color.White
            txt_vav0_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White
            txt_vav0_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

            txt_vav1_cfg_setpoint.BackColor = Color.White
            txt_vav1_Cfg_cfmMinVol.BackColor = Color.White
            txt_vav1_Cfg_cfmMaxVol.BackColor = Color.White
            txt_vav1_Cfg_fvAlarm_lower_limit.BackColor = Color.White
            txt_vav1_Cfg_fvAlarm_upper_limit.BackColor = Color.White
            txt_vav1_Cfg_fvdevAlarm_upper_limit.BackColor = Color.White
            txt_vav1_Cfg_cfmAlarm_lower_limit.BackColor = Color.White
            txt_vav1_Cfg_cfmAlarm_upper_limit.BackColor = Color.White
            txt_vav1_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White
            txt_vav1_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

            txt_vav2_cfg_setpoint.BackColor = Color.White
            txt_vav2_Cfg_cfmMinVol.BackColor = Color.White
            txt_vav2_Cfg_cfmMaxVol.BackColor = Color.White
            txt_vav2_Cfg_fvAlarm_lower_limit.BackColor = Color.White
            txt_vav2_Cfg_fvAlarm_upper_limit.BackColor = Color.White
            txt_vav2_Cfg_fvdevAlarm_upper_limit.BackColor = Color.White
            txt_vav2_Cfg_cfmAlarm_lower_limit.BackColor = Color.White
            txt_vav2_Cfg_cfmAlarm_upper_limit.BackColor = Color.White
            txt_vav2_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White
            txt_vav2_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

            txt_vav3_cfg_setpoint.BackColor = Color.White
            txt_vav3_Cfg_cfmMinVol.BackColor = Color.White
            txt_vav3_Cfg_cfmMaxVol.BackColor = Color.White
            txt_vav3_Cfg_fvAlarm_lower_limit.BackColor = Color.White
            txt_vav3_Cfg_fvAlarm_upper_limit.BackColor = Color.White
            txt_vav3_Cfg_fvdevAlarm_upper_limit.BackColor = Color.White
            txt_vav3_Cfg_cfmAlarm_lower_limit.BackColor = Color.White
            txt_vav3_Cfg_cfmAlarm_upper_limit.BackColor = Color.White
            txt_vav3_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White
            txt_vav3_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

            ' These delay and enable boxes are shared by all four valve rows. SendValveAlarms
            ' sends the same values for every row.
            txtvav0123_Cfg_fvAlarm_indelay.BackColor = Color.White
            txtvav0123_Cfg_cfmAlarm_enable.BackColor = Color.White
            txtvav0123_Cfg_cfmAlarm_indelay.BackColor = Color.White
            txtvav0123_Cfg_cfmAlarm_outdelay.BackColor = Color.White
            txtvav0123_Cfg_cfmDevalarm_enable.BackColor = Color.White
            txtvav0123_Cfg_cfmDevalarm_indelay.BackColor = Color.White
            txtvav0123_Cfg_cfmDevalarm_outdelay.BackColor = Color.White
            txtvav0123_Cfg_fvAlarm_enable.BackColor = Color.White
            txtvav0123_Cfg_fvAlarm_outdelay.BackColor = Color.White
            txtvav0123_Cfg_fvdevAlarm_enable.BackColor = Color.White
            txtvav0123_Cfg_fvdevAlarm_indelay.BackColor = Color.White
            txtvav0123_Cfg_fvdevAlarm_outdelay.BackColor = Color.White
            txtvav0123_Cfg_sashpositionalarm_enable.BackColor = Color.White
            txtvav0123_Cfg_sashpositionalarm_indelay.BackColor = Color.White
            txtvav0123_Cfg_sashpositionalarm_outdelay.BackColor = Color.White


            txt_vav1_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White
            txt_vav2_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White
            txt_vav3_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White
            txt_vav0_Cfg_cfmDevalarm_lower_limit.BackColor = Color.White
            txt_vav1_Cfg_cfmDevalarm_lower_limit.BackColor = Color.White
            txt_vav2_Cfg_cfmDevalarm_lower_limit.BackColor = Color.White
            txt_vav3_Cfg_cfmDevalarm_lower_limit.BackColor = Color.White
            txt_vav0_Cfg_fvdevAlarm_lower_limit.BackColor = Color.White
            txt_vav1_Cfg_fvdevAlarm_lower_limit.BackColor = Color.White
            txt_vav2_Cfg_fvdevAlarm_lower_limit.BackColor = Color.White
            txt_vav3_Cfg_fvdevAlarm_lower_limit.BackColor = Color.White
            txt_vav0_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White

            ' The purge action and purge flow boxes supply the second and third fields of
            ' purgeCfg.
            txtpurgeCfgPurgeAct.BackColor = Color.White
            txtpurgeCfgPurgeCfm.BackColor = Color.White

            rbPurgeUsingActuatorOverride.BackColor = Color.Transparent
            rbPurgeUsingCfmOverride.BackColor = Color.Transparent
            rbPurgeDisabled.BackColor = Color.Transparent
            rbPurgeUsingFSCFM.BackColor = Color.Transparent
        End If

        '--------------------------------------------------------------------------------------
        ' Adjust Screen
        '--------------------------------------------------------------------------------------
        RefreshScreenData() ' must be last because it affects the landscape controller

    End Sub

    ''' <summary>
    ''' Sends the fume hood mode settings from the boxes of f: this form's fume-hood panel, or
    ''' frmFhmMasterTable's, whose boxes carry the same names. SashModeSelect and
    ''' PurgeCfgHowPurgeTemp are the codes that the form's sash and purge radio buttons set.
    ''' </summary>
    Friend Shared Sub SendFumeHood(ByVal f As Form, ByVal SashModeSelect As String, ByVal PurgeCfgHowPurgeTemp As String)
        ' T returns the Text of the control that Box finds on f under the given name. Every name
        ' built below must match a control on that form.
        Dim T = Function(Name As String) Box(f, Name).Text
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Write out Fumehood Mode Setpoint Parameters
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        frmCommunications.SendMessage("avSet=3," & AVCConfiguration.avSet_oosMinSashPercent & "," & AVCConfiguration.avSet_oosVolSetpoint & Chr(13))
        frmCommunications.SendMessage("cfmBiasSet= 0" & Chr(13))   ' CFMs are included at the vav
        ' Each of the six sash dimensions is parsed with CDbl and divided by 12, so 30 becomes 2.5
        ' and 48 becomes 4. CDbl throws on blank or non-numeric text. In that case avSet and
        ' cfmBiasSet have already been sent, but sashDef and everything after it are not. The
        ' order is: vertical width, vertical height, airfoil slot, bypass slot, horizontal width,
        ' horizontal height, sash mode, then AVCConfiguration's adjustment, fault-enable and raw
        ' open limits.
        frmCommunications.SendMessage("sashDef=" & CDbl(T("txtMaxVertSashWidth")) / 12 & "," & CDbl(T("txtMaxVertSashHeight")) / 12 & "," & CDbl(T("txtAirfoilSlotHeight")) / 12 & "," & CDbl(T("txtBypassSlotHeight")) / 12 & "," & CDbl(T("txtMaxHorzSashWidth")) / 12 & "," & CDbl(T("txtMaxHorzSashHeight")) / 12 & "," & SashModeSelect & "," & AVCConfiguration.sashDefFvOpenAreaAdjust & "," & AVCConfiguration.sashDefSashSensorFaultEnable & "," & AVCConfiguration.sashDefMaxVertOpenRaw & "," & AVCConfiguration.sashDefMinVertOpenRaw & "," & AVCConfiguration.sashDefMaxHorzOpenRaw & "," & AVCConfiguration.sashDefMinHorzOpenRaw & Chr(13))
        ' The loop covers valve rows 0 to 3. Each row sends one "set" command followed by its five
        ' alarm commands, giving 24 vavCfg messages before purgeCfg.
        For Row = 0 To 3
            ' The fields are the row's setpoint, minimum volume and maximum volume, taken as
            ' typed. A comma is placed before the carriage return.
            frmCommunications.SendMessage("vavCfg=" & Row & ",set," & T("txt_vav" & Row & "_cfg_setpoint") & "," & T("txt_vav" & Row & "_Cfg_cfmMinVol") & "," & T("txt_vav" & Row & "_Cfg_cfmMaxVol") & "," & Chr(13))
            ' A row's alarms are sent right after its set command, before the next row starts.
            SendValveAlarms(f, Row)
        Next

        ' The first field is PurgeCfgHowPurgeTemp, which the form's purge radio buttons set;
        ' they are not read here. Unlike UpdateControllerAo's other three branches, the fume
        ' hood branch does not call Calculate_Sensitivity.
        frmCommunications.SendMessage("purgeCfg=" & PurgeCfgHowPurgeTemp & "," & T("txtpurgeCfgPurgeAct") & "," & T("txtpurgeCfgPurgeCfm") & "," & Chr(13))

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' End Fumehood Mode Setpoint Parameters
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    End Sub

    ''' <summary>
    ''' Sends valve Row's five alarm parts from the boxes of f (this form, frmFhmMasterTable or
    ''' frmConfigureAlarms): delays and enables from the shared txtvav0123_ boxes, the limits from
    ''' the row's own boxes. The lower sash position limit comes from AVCConfiguration, not from
    ''' a text box on the screen.
    ''' </summary>
    Friend Shared Sub SendValveAlarms(ByVal f As Form, ByVal Row As Integer)
        ' This is the same name lookup as in SendFumeHood, so any form whose boxes use these names
        ' can be passed in.
        Dim T = Function(Name As String) Box(f, Name).Text
        ' Each entry holds the command keyword before the comma and the control-name stem after
        ' it. For example, "cfmdev,cfmDevalarm" sends keyword cfmdev using boxes named with
        ' cfmDevalarm.
        For Each Part In {"cfmalrm,cfmAlarm", "cfmdev,cfmDevalarm", "fvalrm,fvAlarm", "fvdev,fvdevAlarm"}
            ' Field is the control-name stem. It is combined with the txtvav0123_Cfg_ prefix for
            ' delays and enable, and with the txt_vav<Row>_Cfg_ prefix for limits.
            Dim Field As String = Split(Part, ",")(1)
            ' Field order is in-delay, out-delay, lower limit, upper limit, enable. For Row 2 and
            ' cfmdev, the fields come from txtvav0123_Cfg_cfmDevalarm_indelay,
            ' txtvav0123_Cfg_cfmDevalarm_outdelay, txt_vav2_Cfg_cfmDevalarm_lower_limit,
            ' txt_vav2_Cfg_cfmDevalarm_upper_limit and txtvav0123_Cfg_cfmDevalarm_enable.
            frmCommunications.SendMessage("vavCfg=" & Row & "," & Split(Part, ",")(0) & "," & T("txtvav0123_Cfg_" & Field & "_indelay") & "," & T("txtvav0123_Cfg_" & Field & "_outdelay") & "," & T("txt_vav" & Row & "_Cfg_" & Field & "_lower_limit") & "," & T("txt_vav" & Row & "_Cfg_" & Field & "_upper_limit") & "," & T("txtvav0123_Cfg_" & Field & "_enable") & "," & Chr(13))
        Next
        ' The sash alarm keeps the same five-field order. Its lower limit is fetched late-bound
        ' with CallByName on the property vav<Row>_Cfg_sashpositionalarm_lower_limit, so
        ' AVCConfiguration must expose that member for rows 0 to 3, or the call fails at run time.
        frmCommunications.SendMessage("vavCfg=" & Row & ",sashalrm," & T("txtvav0123_Cfg_sashpositionalarm_indelay") & "," & T("txtvav0123_Cfg_sashpositionalarm_outdelay") & "," & CallByName(AVCConfiguration, "vav" & Row & "_Cfg_sashpositionalarm_lower_limit", CallType.Get) & "," & T("txt_vav" & Row & "_Cfg_sashpositionalarm_upper_limit") & "," & T("txtvav0123_Cfg_sashpositionalarm_enable") & "," & Chr(13))
    End Sub

End Class
