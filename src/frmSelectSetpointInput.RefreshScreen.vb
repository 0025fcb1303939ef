Partial Public Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sash and the purge radio buttons in the order of the codes that sashDef (0 no sash
    ''' inputs, 1 vertical, 2 horizontal, 3 both) and purgeCfg (0 disabled, 1 actuator override,
    ''' 2 CFM override, 3 CFM max volume) carry.
    ''' </summary>
    Private Shared ReadOnly SashRadios() As String = {"rbNoSashInputs", "rbVertSash", "rbHorzSash", "rbCombSash"}
    Private Shared ReadOnly PurgeRadios() As String = {"rbPurgeDisabled", "rbPurgeUsingActuatorOverride", "rbPurgeUsingCfmOverride", "rbPurgeUsingFSCFM"}

    ''' <summary>
    ''' Fills the screen from AVCConfiguration as ParsesData stored it, the inverse of what
    ''' UpdateControllerAo sends, then puts back the colours of edits not yet sent.
    ''' </summary>
    Friend Sub RefreshScreenData()
        FormLoading = True

        ' avSet 0 analog, 1 dry contact, 2 BACnet, 3 fume hood (hibernate is stored as 3)
        rbAnalogInput.Checked = AVCConfiguration.avSet = "0"
        rbDryContactInput.Checked = AVCConfiguration.avSet = "1"
        rbCommunicationsBacnet.Checked = AVCConfiguration.avSet = "2"
        rbFumehoodMode.Checked = AVCConfiguration.avSet = "3"
        rbFumehoodMode_CheckedChanged(rbFumehoodMode, Nothing)

        ' The valve-size presets and the fume-hood table's window are hidden in the designer and
        ' are only shown from here; the table panel stays hidden under the fume-hood commands.
        Label5.Visible = True
        cmboValveSize.Visible = True
        cmdShowMasterTable.Visible = True
        pnlFumeHoodMode.Visible = False

        ' aiScale type 1 voltage, 2 current, 3 resistive; the secondary calibration points are
        ' MuLow,EuLow and MuHigh,EuHigh, Eu in CFM
        rbVoltage.Checked = AVCConfiguration.aiScale1_Type = "1"
        rbCurrent.Checked = AVCConfiguration.aiScale1_Type = "2"
        rbResitive.Checked = AVCConfiguration.aiScale1_Type = "3"
        txtMuLow.Text = AVCConfiguration.aiScale1_SecondaryCal1x
        txtEuLow.Text = ConvertCfmToUiUnits(AVCConfiguration.aiScale1_SecondaryCal1y)
        txtMuHigh.Text = AVCConfiguration.aiScale1_SecondaryCal2x
        txtEuHigh.Text = ConvertCfmToUiUnits(AVCConfiguration.aiScale1_SecondaryCal2y)

        txtBACnetDefaultSetpoint.Text = AVCConfiguration.flSafeSet
        cmboBacBaud.Text = AVCConfiguration.bacBaud
        CmboUnits.SelectedIndex = Val(AVCConfiguration.flUnits1)
        txtbacDevId.Text = AVCConfiguration.bacDevId

        ' The four setpoints come back in the order UpdateControllerAo sends them for this
        ' firmware; the names 0 to 3 belong to Di11, Di01, Di10 and Di00 in both.
        If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
            txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.cavSet1)
            txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.cavSet2)
            txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.cavSet3)
            txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.cavSet4)
        Else
            txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.cavSet1)
            txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.cavSet2)
            txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.cavSet3)
            txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.cavSet4)
        End If
        txtDi11SetpointDesc.Text = DeCode_String_Text(AVCConfiguration.cavSet1Desc)
        txtDi01SetpointDesc.Text = DeCode_String_Text(AVCConfiguration.cavSet2Desc)
        txtDi10SetpointDesc.Text = DeCode_String_Text(AVCConfiguration.cavSet3Desc)
        txtDi00SetpointDesc.Text = DeCode_String_Text(AVCConfiguration.cavSet4Desc)

        RefreshFumeHood(Me, SashModeSelect, PurgeCfgHowPurgeTemp)

        FormLoading = False
        ClearEditMarks(Me)
        Calculate_Sensitivity()
    End Sub

    ''' <summary>
    ''' Back from the windows this form opens, the screen is refreshed, unless an edit waits to be
    ''' sent.
    ''' </summary>
    Private Sub frmSelectSetpointInput_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Not cmdUpdateScreen.Visible Then RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Fume hood mode and the three setpoint sources sit in two containers, so their radio
    ''' buttons do not clear each other: fume hood mode clears the three, and the check boxes show
    ''' which kind of mode is on. The panels of the modes share one place; the checked one shows.
    ''' </summary>
    Private Sub rbFumehoodMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFumehoodMode.CheckedChanged
        If rbFumehoodMode.Checked Then
            rbAnalogInput.Checked = False
            rbDryContactInput.Checked = False
            rbCommunicationsBacnet.Checked = False
        End If
        chkFumeHoodModeSelect.Checked = rbFumehoodMode.Checked
        chkSetpointModeSelect.Checked = Not rbFumehoodMode.Checked
        pnlAnalogInput.Visible = rbAnalogInput.Checked
        pnlDigitalInputs.Visible = rbDryContactInput.Checked
        pnlBACnetInput.Visible = rbCommunicationsBacnet.Checked
        pnlFumehoodCmds.Visible = rbFumehoodMode.Checked
        If Not FormLoading Then TestForSerialPort1Open(sender)
    End Sub

    ''' <summary>
    ''' AutoCheck is off on the two mode check boxes: a click picks fume hood mode or the
    ''' setpoint sources through rbFumehoodMode.
    ''' </summary>
    Private Sub chkFumeHoodModeSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFumeHoodModeSelect.Click, chkSetpointModeSelect.Click
        rbFumehoodMode.Checked = sender Is chkFumeHoodModeSelect
    End Sub

    ''' <summary>
    ''' Only the radio buttons of the kind of mode that is checked can be chosen.
    ''' </summary>
    Private Sub chkFumeHoodModeSelect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFumeHoodModeSelect.CheckedChanged, chkSetpointModeSelect.CheckedChanged
        Panel3.Enabled = chkSetpointModeSelect.Checked
        Panel4.Enabled = chkFumeHoodModeSelect.Checked
    End Sub

    ''' <summary>
    ''' A choice made here marks an edit; the same events fired by RefreshScreenData do not.
    ''' </summary>
    Private Sub cmboBacBaud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboBacBaud.SelectedIndexChanged, CmboUnits.SelectionChangeCommitted, rbResitive.CheckedChanged
        If Not FormLoading Then TestForSerialPort1Open(sender)
    End Sub

    Private Sub rbVertSash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVertSash.CheckedChanged, rbHorzSash.CheckedChanged, rbCombSash.CheckedChanged, rbNoSashInputs.CheckedChanged, _
        rbPurgeDisabled.CheckedChanged, rbPurgeUsingActuatorOverride.CheckedChanged, rbPurgeUsingCfmOverride.CheckedChanged, rbPurgeUsingFSCFM.CheckedChanged
        If FormLoading Or Not sender.Checked Then Exit Sub
        FumeHoodChoice(sender, SashModeSelect, PurgeCfgHowPurgeTemp)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtbacDevId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtbacDevId.KeyPress
        ' the device object instance number is a whole number
        KeyPressService(sender, e, AllowedCharactersInt)
    End Sub

    ''' <summary>
    ''' A click with no selection selects everything, so the next keystrokes replace the number.
    ''' </summary>
    Private Sub txtbacDevId_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtbacDevId.MouseUp
        If txtbacDevId.SelectionLength = 0 Then txtbacDevId.SelectAll()
    End Sub

    Private Sub cmdCalibrateSash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalibrateSash.Click, cmdCalVert.Click
        ShowUiWindow("frmCalibrateSash", 0, 0)
    End Sub

    Private Sub cmdConfigureFumeHoodType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigureFumeHoodType.Click
        ShowUiWindow("frmConfigureFumehoodType", 0, 0)
    End Sub

    Private Sub cmdConfigureControlSetpoints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigureControlSetpoints.Click
        ShowUiWindow("frmConfigureControlSetpoints", 0, 0)
    End Sub

    Private Sub cmdConfigurePurgeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigurePurgeMode.Click
        ShowUiWindow("frmConfigurePurgeMode", 0, 0)
    End Sub

    Private Sub cmdConfigureAlarms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigureAlarms.Click
        ShowUiWindow("frmConfigureAlarms", 0, 0)
    End Sub

    Private Sub cmdFaceVelocityAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFaceVelocityAdjust.Click
        ShowUiWindow("frmVelAdjust", 0, 0)
    End Sub

    Private Sub cmdShowMasterTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowMasterTable.Click
        ShowUiWindow("frmFhmMasterTable", 0, 0)
    End Sub

    ''' <summary>
    ''' The control of f named Name, at any depth. frmFhmMasterTable's boxes carry the names of
    ''' this form's fume-hood panel, so the fume-hood routines take the form they work on.
    ''' </summary>
    Private Shared Function Box(ByVal f As Form, ByVal Name As String) As Control
        Return f.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>
    ''' Fills the fume-hood boxes of f from AVCConfiguration, the inverse of SendFumeHood, and
    ''' checks the sash and purge radio buttons, whose codes go into SashModeSelect and
    ''' PurgeCfgHowPurgeTemp.
    ''' </summary>
    Friend Shared Sub RefreshFumeHood(ByVal f As Form, ByRef SashModeSelect As String, ByRef PurgeCfgHowPurgeTemp As String)
        ' the controller holds the sash dimensions in feet, the boxes in inches
        Box(f, "txtMaxVertSashWidth").Text = Val(AVCConfiguration.sashDefMaxVertWidthFt) * 12
        Box(f, "txtMaxVertSashHeight").Text = Val(AVCConfiguration.sashDefMaxVertHeightFt) * 12
        Box(f, "txtAirfoilSlotHeight").Text = Val(AVCConfiguration.sashDefAirFoilSlotHeightFt) * 12
        Box(f, "txtBypassSlotHeight").Text = Val(AVCConfiguration.sashDefBypassSlotHeightFt) * 12
        Box(f, "txtMaxHorzSashWidth").Text = Val(AVCConfiguration.sashDefMaxHorWidthFt) * 12
        Box(f, "txtMaxHorzSashHeight").Text = Val(AVCConfiguration.sashDefMaxHorHeightFt) * 12

        RefreshValveRows(f)

        Box(f, "txtpurgeCfgPurgeAct").Text = AVCConfiguration.purgeCfgPurgeAct
        Box(f, "txtpurgeCfgPurgeCfm").Text = AVCConfiguration.purgeCfgPurgeCfm

        For Each Choice As RadioButton In {Box(f, SashRadios(Val(AVCConfiguration.sashDefSashMode))), Box(f, PurgeRadios(Val(AVCConfiguration.purgeCfgHowPurge)))}
            Choice.Checked = True
            FumeHoodChoice(Choice, SashModeSelect, PurgeCfgHowPurgeTemp)
        Next
    End Sub

    ''' <summary>
    ''' A valve row's boxes on f are named after the fields that ParsesData fills from that row's
    ''' vavCfg reply (txt_vav1_Cfg_cfmMinVol shows vav1_Cfg_cfmMinVol); the delays and enables,
    ''' one set for the four rows, show row 0's. A form without some of the boxes skips them.
    ''' </summary>
    Friend Shared Sub RefreshValveRows(ByVal f As Form)
        For Row = 0 To 3
            For Each Field In {"_Cfg_setpoint", "_Cfg_cfmMinVol", "_Cfg_cfmMaxVol", "_Cfg_cfmAlarm_lower_limit", "_Cfg_cfmAlarm_upper_limit", "_Cfg_cfmDevalarm_lower_limit", "_Cfg_cfmDevalarm_upper_limit", _
                               "_Cfg_fvAlarm_lower_limit", "_Cfg_fvAlarm_upper_limit", "_Cfg_fvdevAlarm_lower_limit", "_Cfg_fvdevAlarm_upper_limit", "_Cfg_sashpositionalarm_upper_limit"}
                For Each b In f.Controls.Find("txt_vav" & Row & Field, True)
                    b.Text = CallByName(AVCConfiguration, "vav" & Row & Field, CallType.Get)
                Next
            Next
        Next
        For Each Field In {"cfmAlarm", "cfmDevalarm", "fvAlarm", "fvdevAlarm", "sashpositionalarm"}
            For Each Part In {"_indelay", "_outdelay", "_enable"}
                Box(f, "txtvav0123_Cfg_" & Field & Part).Text = CallByName(AVCConfiguration, "vav0_Cfg_" & Field & Part, CallType.Get)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Choice, a sash or purge radio button, is checked: its code goes into SashModeSelect or
    ''' PurgeCfgHowPurgeTemp, and the boxes that the choice uses are enabled.
    ''' </summary>
    Friend Shared Sub FumeHoodChoice(ByVal Choice As RadioButton, ByRef SashModeSelect As String, ByRef PurgeCfgHowPurgeTemp As String)
        Dim f As Form = Choice.FindForm()
        Dim Code As Integer = Array.IndexOf(SashRadios, Choice.Name)

        If Code >= 0 Then
            SashModeSelect = Code
            Box(f, "gbVertDim").Enabled = Code Mod 2 = 1 ' vertical or both
            Box(f, "gbHorzDim").Enabled = Code >= 2 ' horizontal or both
        Else
            Code = Array.IndexOf(PurgeRadios, Choice.Name)
            PurgeCfgHowPurgeTemp = Code
            Box(f, "txtpurgeCfgPurgeAct").Enabled = Code = 1
            Box(f, "txtpurgeCfgPurgeCfm").Enabled = Code = 2
        End If
    End Sub

End Class
