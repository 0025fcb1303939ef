Partial Public Class frmFhmMasterTable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while RefreshScreenData fills the table, so that the radio buttons it checks do
    ''' not mark an edit.
    ''' </summary>
    Private FormLoading As Boolean

    ''' <summary>
    ''' The table holds the settings of frmSelectSetpointInput's fume-hood panel in boxes of the
    ''' same names, so that form's fume-hood routines fill it and send it.
    ''' </summary>
    Friend Sub RefreshScreenData()
        FormLoading = True
        frmSelectSetpointInput.RefreshFumeHood(Me, SashModeSelect, PurgeCfgHowPurgeTemp)
        FormLoading = False
        ClearEditMarks(Me)

        cmdUpdateScreen.Visible = False
        cmdUpdateControllerAo.Visible = False
    End Sub

    ''' <summary>
    ''' Sends the table as frmSelectSetpointInput does in fume hood mode, avSet=3 included.
    ''' </summary>
    Private Sub UpdateControllerAo()
        frmSelectSetpointInput.SendFumeHood(Me, SashModeSelect, PurgeCfgHowPurgeTemp)
        RefreshScreenData()
    End Sub

    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click, Me.Load
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Back from frmCalibrateSash or another window, the table is refreshed, unless an edit waits
    ''' to be sent.
    ''' </summary>
    Private Sub frmFhmMasterTable_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Not cmdUpdateScreen.Visible Then RefreshScreenData()
    End Sub

    Private Sub cmdUpdateControllerAo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateControllerAo.Click
        Dim SaveDisableFlag As Boolean = DisableControllerDataRequests
        Dim AutoPollFlag As Boolean = AutopollEnable

        ' Polling is held off only while UpdateControllerAo runs.
        DisableControllerDataRequests = True
        AutopollEnable = False
        UpdateControllerAo()

        DisableControllerDataRequests = SaveDisableFlag
        AutopollEnable = AutoPollFlag

        'Controller/target data may be changing, so indicate that we
        'need to write the flash!
        NeedToCommitToFlash = True
    End Sub

    Private Sub cmdCalVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalVert.Click
        ShowUiWindow("frmCalibrateSash", 0, 0)
    End Sub

    Private Sub rbVertSash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVertSash.CheckedChanged, rbHorzSash.CheckedChanged, rbCombSash.CheckedChanged, rbNoSashInputs.CheckedChanged, _
        rbPurgeDisabled.CheckedChanged, rbPurgeUsingActuatorOverride.CheckedChanged, rbPurgeUsingCfmOverride.CheckedChanged, rbPurgeUsingFSCFM.CheckedChanged
        If FormLoading Or Not sender.Checked Then Exit Sub
        frmSelectSetpointInput.FumeHoodChoice(sender, SashModeSelect, PurgeCfgHowPurgeTemp)
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtAirfoilSlotHeight_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAirfoilSlotHeight.KeyDown, txtBypassSlotHeight.KeyDown, txtMaxHorzSashHeight.KeyDown, txtMaxHorzSashWidth.KeyDown, _
        txtMaxVertSashHeight.KeyDown, txtMaxVertSashWidth.KeyDown, txt_vav0_Cfg_cfmAlarm_lower_limit.KeyDown, txt_vav0_Cfg_cfmAlarm_upper_limit.KeyDown, _
        txt_vav0_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav0_Cfg_cfmDevalarm_upper_limit.KeyDown, txt_vav0_Cfg_cfmMaxVol.KeyDown, txt_vav0_Cfg_cfmMinVol.KeyDown, _
        txt_vav0_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav0_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav0_Cfg_fvdevAlarm_lower_limit.KeyDown, txt_vav0_Cfg_fvdevAlarm_upper_limit.KeyDown, _
        txt_vav0_Cfg_sashpositionalarm_upper_limit.KeyDown, txt_vav0_cfg_setpoint.KeyDown, txt_vav1_Cfg_cfmAlarm_lower_limit.KeyDown, txt_vav1_Cfg_cfmAlarm_upper_limit.KeyDown, _
        txt_vav1_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav1_Cfg_cfmDevalarm_upper_limit.KeyDown, txt_vav1_Cfg_cfmMaxVol.KeyDown, txt_vav1_Cfg_cfmMinVol.KeyDown, _
        txt_vav1_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav1_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav1_Cfg_fvdevAlarm_lower_limit.KeyDown, txt_vav1_Cfg_fvdevAlarm_upper_limit.KeyDown, _
        txt_vav1_Cfg_sashpositionalarm_upper_limit.KeyDown, txt_vav1_cfg_setpoint.KeyDown, txt_vav2_Cfg_cfmAlarm_lower_limit.KeyDown, txt_vav2_Cfg_cfmAlarm_upper_limit.KeyDown, _
        txt_vav2_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav2_Cfg_cfmDevalarm_upper_limit.KeyDown, txt_vav2_Cfg_cfmMaxVol.KeyDown, txt_vav2_Cfg_cfmMinVol.KeyDown, _
        txt_vav2_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav2_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav2_Cfg_fvdevAlarm_lower_limit.KeyDown, txt_vav2_Cfg_fvdevAlarm_upper_limit.KeyDown, _
        txt_vav2_Cfg_sashpositionalarm_upper_limit.KeyDown, txt_vav2_cfg_setpoint.KeyDown, txt_vav3_Cfg_cfmAlarm_lower_limit.KeyDown, txt_vav3_Cfg_cfmAlarm_upper_limit.KeyDown, _
        txt_vav3_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav3_Cfg_cfmDevalarm_upper_limit.KeyDown, txt_vav3_Cfg_cfmMaxVol.KeyDown, txt_vav3_Cfg_cfmMinVol.KeyDown, _
        txt_vav3_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav3_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav3_Cfg_fvdevAlarm_lower_limit.KeyDown, txt_vav3_Cfg_fvdevAlarm_upper_limit.KeyDown, _
        txt_vav3_Cfg_sashpositionalarm_upper_limit.KeyDown, txt_vav3_cfg_setpoint.KeyDown, txtpurgeCfgPurgeAct.KeyDown, txtpurgeCfgPurgeCfm.KeyDown, _
        txtvav0123_Cfg_cfmAlarm_enable.KeyDown, txtvav0123_Cfg_cfmAlarm_indelay.KeyDown, txtvav0123_Cfg_cfmAlarm_outdelay.KeyDown, txtvav0123_Cfg_cfmDevalarm_enable.KeyDown, _
        txtvav0123_Cfg_cfmDevalarm_indelay.KeyDown, txtvav0123_Cfg_cfmDevalarm_outdelay.KeyDown, txtvav0123_Cfg_fvAlarm_enable.KeyDown, txtvav0123_Cfg_fvAlarm_indelay.KeyDown, _
        txtvav0123_Cfg_fvAlarm_outdelay.KeyDown, txtvav0123_Cfg_fvdevAlarm_enable.KeyDown, txtvav0123_Cfg_fvdevAlarm_indelay.KeyDown, txtvav0123_Cfg_fvdevAlarm_outdelay.KeyDown, _
        txtvav0123_Cfg_sashpositionalarm_enable.KeyDown, txtvav0123_Cfg_sashpositionalarm_indelay.KeyDown, txtvav0123_Cfg_sashpositionalarm_outdelay.KeyDown
        ' make sure the serial port 1 is still connected
        TestForSerialPort1Open(sender)
    End Sub

End Class
