Imports NationalInstruments.UI

Partial Public Class frmMainUI
    Inherits System.Windows.Forms.Form

#Region " Form "
    ''' <summary>
    ''' The eight gauge panels' designer places and visibility are kept in Module1's globals, from
    ''' which RecalGauges and the Reset items put them back.
    ''' </summary>
    Private Sub frmMainUI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Index As Integer
        For Index = 0 To 10
            OkTc(Index) = True
        Next
        PanelAirflowVolumeLocation = PanelAirflowVolume.Location
        Panel11Location = Panel11.Location
        Panel1Location = Panel1.Location
        PanelAirflowSedtpointLocation = PanelAirflowSedtpoint.Location
        PanelControlOutputLocation = PanelControlOutput.Location
        PanelValvePositionLocation = PanelValvePosition.Location
        PanelAirflowOutputLocation = PanelAirflowOutput.Location
        PanelAlarmControlLocation = PanelAlarmControl.Location
        PanelAirflowVolumeVisible = PanelAirflowVolume.Visible
        Panel11Visible = Panel11.Visible
        Panel1Visible = Panel1.Visible
        PanelAirflowSedtpointVisible = PanelAirflowSedtpoint.Visible
        PanelControlOutputVisible = PanelControlOutput.Visible
        PanelValvePositionVisible = PanelValvePosition.Visible
        PanelAirflowOutputVisible = PanelAirflowOutput.Visible
        PanelAlarmControlVisible = PanelAlarmControl.Visible
        ' The port list and choice are the communications window's.
        tscbCommPortSelect.Items.AddRange(frmCommunications.cmboCommPortSelect.Items.Cast(Of Object).ToArray())
        tscbCommPortSelect.Text = frmCommunications.cmboCommPortSelect.Text
        ShowLinkState()
    End Sub

    Private Sub frmMainUI_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MessageBox.Show("Are you sure you want to END the program?", "End Insight", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Closing the dashboard ends the program; the communications window skips its own prompt.
    ''' </summary>
    Private Sub frmMainUI_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ForceCloseFromMainUI = True
        frmCommunications.Close()
    End Sub

    Private Sub frmMainUI_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MeasurementDisplayWindowOpen += 1
    End Sub

    Private Sub frmMainUI_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        MeasurementDisplayWindowOpen -= 1
    End Sub
#End Region

#Region " Windows "
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ShowUiWindow("frmAbout", 0, 0)
    End Sub

    Private Sub AddressSwitchSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressSwitchSettingsToolStripMenuItem.Click
        ShowUiWindow("frmDecHex", 0, 0)
    End Sub

    Private Sub AdjustOutputFiltersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdjustOutputFiltersToolStripMenuItem.Click, AdjustOutputFiltersToolStripMenuItem1.Click, DisplayValueFiltersToolStripMenuItem.Click
        ShowUiWindow("frmDisplayAndIoFilters", 0, 0)
    End Sub

    Private Sub AnalogInputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogInputToolStripMenuItem.Click
        ShowUiWindow("frmAiConfig", 0, 0)
    End Sub

    ' Index1 picks the analog output in the window; Index2 = 1 shows only the airflow output view.
    Private Sub AnalogOutputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogOutputToolStripMenuItem.Click, ConfigureOutputToolStripMenuItem.Click, cmdAnalogOutput1Config.Click
        ShowUiWindow("frmAoConfig", 0, 0)
    End Sub

    Private Sub ConfigureOutputToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureOutputToolStripMenuItem1.Click, cmdAnalogOutput2Config.Click
        ShowUiWindow("frmAoConfig", 1, 0)
    End Sub

    Private Sub cmdAirflowOutputConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAirflowOutputConfig.Click
        ShowUiWindow("frmAoConfig", 0, 1)
    End Sub

    Private Sub ConfigureSourceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureSourceToolStripMenuItem.Click, ConfigureSourceToolStripMenuItem1.Click
        ShowUiWindow("frmConfigOutputs", 0, 0)
    End Sub

    ' The priority level label tells of the controller's BACnet link.
    Private Sub BACnetCommunicationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BACnetCommunicationsToolStripMenuItem.Click, lblPriorityLevelRelinquished.DoubleClick
        ShowUiWindow("frmBACnetCommunicationsTools", 0, 0)
    End Sub

    Private Sub CFMCalibrationAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFMCalibrationAdjustToolStripMenuItem.Click, CalibrationAdjustToolStripMenuItem.Click
        ShowUiWindow("frmCfmAdjust", 0, 0)
    End Sub

    Private Sub CalibrateSashInputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalibrateSashInputToolStripMenuItem.Click
        ShowUiWindow("frmCalibrateSash", 0, 0)
    End Sub

    Private Sub CommunicatonsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicatonsToolStripMenuItem.Click
        ShowUiWindow("frmCommunications", 0, 0)
    End Sub

    Private Sub ConfigureDigitalInputsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureDigitalInputsToolStripMenuItem.Click, DigitalInputConfigurationToolStripMenuItem.Click
        ShowUiWindow("frmDiConfig", 0, 0)
    End Sub

    Private Sub ConfigureFumehoodTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureFumehoodTypeToolStripMenuItem.Click
        ShowUiWindow("frmConfigureFumehoodType", 0, 0)
    End Sub

    Private Sub ConfigurePurgeModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurePurgeModeToolStripMenuItem.Click
        ShowUiWindow("frmConfigurePurgeMode", 0, 0)
    End Sub

    Private Sub ControllerIdentificationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerIdentificationToolStripMenuItem.Click
        ShowUiWindow("frmIdentification", 1, 0)
    End Sub

    Private Sub ControllerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerToolStripMenuItem.Click, Label17.DoubleClick
        ShowUiWindow("frmSystem", 0, 0)
    End Sub

    Private Sub FaceVelocityAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaceVelocityAdjustToolStripMenuItem.Click, VelocityMeasurementAdjToolStripMenuItem.Click
        ShowUiWindow("frmVelAdjust", 0, 0)
    End Sub

    Private Sub SelectFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFormToolStripMenuItem.Click
        ShowUiWindow("frmSelectFormToDisplay", 0, 0)
    End Sub

    Private Sub VolumeControlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeControlToolStripMenuItem.Click
        ShowUiWindow("frmControls", 0, 0)
    End Sub

    Private Sub btnDisplayDtune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayDtune.Click
        ShowUiWindow("frmDisplayDTuneCalcValues", 0, 0)
    End Sub

    ' Index1 = 1 opens the actuator window on its override group.
    Private Sub cmdControlOutputOverride_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdControlOutputOverride.Click
        ShowUiWindow("frmActuator", 1, 0)
    End Sub

    ' Index1 = 2 opens the airflow window with its calibration fields, 1 without them.
    Private Sub AirflowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowToolStripMenuItem.Click
        ShowUiWindow("frmAirflow", 2, 0)
    End Sub

    Private Sub AirflowToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowToolStripMenuItem1.Click
        ShowUiWindow("frmAirflow", 1, 0)
    End Sub

    ''' <summary>
    ''' The alarm panel's lights, relay pictures and buttons open the alarm settings: the fume hood
    ''' and velocity modes (avSet above 2) have their own window, as in frmSystem.
    ''' </summary>
    Private Sub cmdConfigAlarms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfigAlarms.Click, ConfigureAlarmsToolStripMenuItem.Click, PanelAlarmControl.DoubleClick, Panel2.DoubleClick, switchAlarm.MouseUp, pbAlarmRelayStateCo.DoubleClick, pbAlarmRelayStateOc.DoubleClick, pbCfmLEDblack.DoubleClick, pbCfmLEDgreen.DoubleClick, pbCfmLEDred.DoubleClick
        If AVCConfiguration.avSet > 2 Then
            ShowUiWindow("frmConfigureAlarms", 0, 0)
        Else
            ShowUiWindow("frmAlarms", 0, 0)
        End If
    End Sub
#End Region

#Region " Gauge panels "
    ''' <summary>
    ''' Dragging a Move box moves the panel it sits in; the first move with the button down marks
    ''' where the box was grabbed.
    ''' </summary>
    Private Sub MoveAirflowOutputGauge_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveAirflowOutputGauge.MouseMove, MoveAirflowSetpointGauge.MouseMove, MoveAlarmCondition.MouseMove, MoveControlLogicPanel.MouseMove, MoveControlOutputGauge.MouseMove, MoveStripChartPanel.MouseMove, MoveValvePositionGauge.MouseMove, MovenimAirflowGauge.MouseMove
        If e.Button = MouseButtons.Left Then
            If PanelCaptured Then
                sender.Parent.Left += e.X - PanelGrabbed.X
                sender.Parent.Top += e.Y - PanelGrabbed.Y
            Else
                PanelGrabbed = e.Location
                PanelCaptured = True
            End If
        End If
    End Sub

    Private Sub MoveAirflowOutputGauge_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveAirflowOutputGauge.MouseUp, MoveAirflowSetpointGauge.MouseUp, MoveAlarmCondition.MouseUp, MoveControlLogicPanel.MouseUp, MoveControlOutputGauge.MouseUp, MoveStripChartPanel.MouseUp, MoveValvePositionGauge.MouseUp, MovenimAirflowGauge.MouseUp
        PanelCaptured = False
    End Sub

    ' A Close box hides the panel it sits in; the tick shows RecalGauges while any is closed.
    Private Sub CloseAirflowOutputGauge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAirflowOutputGauge.Click, CloseAirflowSetpointGauge.Click, CloseAlarmCondition.Click, CloseControlLogicPanel.Click, CloseControlOutputGauge.Click, CloseStripChartPanel.Click, CloseValvePositionGauge.Click, ClosenimAirflowGauge.Click
        sender.Parent.Visible = False
        GaugeMinCount += 1
    End Sub

    ''' <summary>
    ''' RecalGauges brings the closed panels back where they are; the Reset items also put every
    ''' panel back in its designer place.
    ''' </summary>
    Private Sub RecalGauges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecalGauges.Click, ResetDashboardToolStripMenuItem.Click, ResetGaugePositionsToolStripMenuItem.Click
        If sender IsNot RecalGauges Then
            PanelAirflowVolume.Location = PanelAirflowVolumeLocation
            Panel11.Location = Panel11Location
            Panel1.Location = Panel1Location
            PanelAirflowSedtpoint.Location = PanelAirflowSedtpointLocation
            PanelControlOutput.Location = PanelControlOutputLocation
            PanelValvePosition.Location = PanelValvePositionLocation
            PanelAirflowOutput.Location = PanelAirflowOutputLocation
            PanelAlarmControl.Location = PanelAlarmControlLocation
        End If
        PanelAirflowVolume.Visible = PanelAirflowVolumeVisible
        Panel11.Visible = Panel11Visible
        Panel1.Visible = Panel1Visible
        PanelAirflowSedtpoint.Visible = PanelAirflowSedtpointVisible
        PanelControlOutput.Visible = PanelControlOutputVisible
        PanelValvePosition.Visible = PanelValvePositionVisible
        PanelAirflowOutput.Visible = PanelAirflowOutputVisible
        PanelAlarmControl.Visible = PanelAlarmControlVisible
        GaugeMinCount = 0
    End Sub

    ' Forced reboots seen are acknowledged by a click, which hides the label until the next ones.
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        AVCreboot = 0
        Label18.Visible = False
    End Sub
#End Region

#Region " Band colours "
    Private Sub CFMAlarmBandColorSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFMAlarmBandColorSelect.Click, SetpointDeviationBandColorSelect.Click, SetpointMarkerBandColorSelect.Click
        ' The timer is paused while the modal colour dialog is open.
        tmrUpdateData.Enabled = False
        Dim ColorSelect As New ColorDialog
        If sender Is CFMAlarmBandColorSelect Then ColorSelect.Color = CfmHiLoAlarmBandColor
        If sender Is SetpointDeviationBandColorSelect Then ColorSelect.Color = SetpointDeviationAlarmColor
        If sender Is SetpointMarkerBandColorSelect Then ColorSelect.Color = SetpointMarkerColor
        ColorSelect.ShowDialog()
        If sender Is CFMAlarmBandColorSelect Then CfmHiLoAlarmBandColor = ColorSelect.Color : My.Settings.CfmHiLoAlarmBandColorSelect = ColorSelect.Color
        If sender Is SetpointDeviationBandColorSelect Then SetpointDeviationAlarmColor = ColorSelect.Color : My.Settings.SetpointDeviationAlarmColorSelect = ColorSelect.Color
        If sender Is SetpointMarkerBandColorSelect Then SetpointMarkerColor = ColorSelect.Color : My.Settings.SetpointMarkerColorSelect = ColorSelect.Color
        tmrUpdateData.Enabled = True
    End Sub

    ' The defaults are the designer's band colours; Reset To Default Colors sets all three.
    Private Sub CFMAlarmBandColorDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFMAlarmBandColorDefault.Click, DefaultBandColorsToolStripMenuItem.Click
        CfmHiLoAlarmBandColor = Color.Red
        My.Settings.CfmHiLoAlarmBandColorSelect = Color.Red
    End Sub

    Private Sub SetpointDeviationBandColorDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetpointDeviationBandColorDefault.Click, DefaultBandColorsToolStripMenuItem.Click
        SetpointDeviationAlarmColor = Color.Purple
        My.Settings.SetpointDeviationAlarmColorSelect = Color.Purple
    End Sub

    Private Sub SetpointMarkerBandColorDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetpointMarkerBandColorDefault.Click, DefaultBandColorsToolStripMenuItem.Click
        SetpointMarkerColor = Color.Aqua
        My.Settings.SetpointMarkerColorSelect = Color.Aqua
    End Sub
#End Region

#Region " Strip chart "
    ''' <summary>
    ''' While Run is chosen, each second adds the setpoint (plot 1) and the measurement (plot 2) in
    ''' volume or velocity units.
    ''' </summary>
    Private Sub tmrUpdateStripChart_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrUpdateStripChart.Tick
        If rbStripChartRun.Checked Then
            If rbStripChartVol.Checked Then
                YAxis1.Caption = UiUnitsText
                Plot1Y(0, 0) = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint)
                Plot1Y(1, 0) = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_cfm)
            Else
                YAxis1.Caption = UiVelUnitsText
                Plot1Y(0, 0) = ConvertFpmToUiVelUnits(ActiveFaceVelocitySetpoint)
                Plot1Y(1, 0) = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)
            End If
            Graph1.PlotYAppendMultiple(Plot1Y)
        End If
    End Sub

    ' Lock and Set Flow Scale holds the flow axis between the two scale labels.
    Private Sub chkAutoYaxisScale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoYaxisScale.CheckedChanged
        lblYaxisScaleMax.Visible = chkAutoYaxisScale.Checked
        lblYaxisScaleMin.Visible = chkAutoYaxisScale.Checked
        If chkAutoYaxisScale.Checked Then
            YAxis1.Mode = AxisMode.Fixed
            YAxis1.Range = New Range(Val(lblYaxisScaleMin.Text), Val(lblYaxisScaleMax.Text))
        Else
            YAxis1.Mode = AxisMode.AutoScaleLoose
        End If
    End Sub

    Private Sub lblYaxisScaleMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblYaxisScaleMax.Click, lblYaxisScaleMin.Click
        Dim response = InputBox("Please Enter The Flow Scale Value.", "Strip Chart Flow Scale", sender.Text)
        If response <> "" Then sender.Text = Val(response)
        chkAutoYaxisScale_CheckedChanged(sender, e)
    End Sub

    Private Sub lblStripChartSeconds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStripChartSeconds.Click
        Dim response = InputBox("Please Enter The Number Of Seconds Shown.", "Strip Chart Seconds", lblStripChartSeconds.Text)
        If response <> "" Then lblStripChartSeconds.Text = Val(response) : XAxis1.Range = New Range(0, Val(response))
    End Sub
#End Region

#Region " Tools "
    Private Sub tsbConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConnect.Click
        frmCommunications.Connect_Disconnect()
    End Sub

    ''' <summary>
    ''' The Connect button and the port box show whether the link is open, whichever window opened
    ''' or closed it; the status light goes back to red while it is closed.
    ''' </summary>
    Public Sub ShowLinkState()
        If frmCommunications.SerialPort1.IsOpen Then tsbConnect.Text = "Disconnect" : tscbCommPortSelect.BackColor = Color.LightGreen Else tsbConnect.Text = "Connect" : tscbCommPortSelect.BackColor = Color.Salmon : tsbComStatus.BackColor = Color.Red
    End Sub

    Private Sub tscbCommPortSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tscbCommPortSelect.SelectedIndexChanged
        frmCommunications.cmboCommPortSelect.Text = tscbCommPortSelect.Text
    End Sub

    Private Sub BeepOnPollToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeepOnPollToolStripMenuItem.Click
        frmCommunications.BeepOnControllerPollToolStripMenuItem.Checked = BeepOnPollToolStripMenuItem.Checked
    End Sub

    ' "Show Conflicts", as the communications window's check box of that name.
    Private Sub SupressMessagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupressMessagesToolStripMenuItem.Click
        frmCommunications.chkDebugMode.Checked = SupressMessagesToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Only digits, Enter (13) and Backspace (8) are accepted, as in frmPIDControlInput.
    ''' </summary>
    Private Sub txtControlDeadband_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtControlDeadband.KeyPress, txtPidD.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    ' Leaving a box lets the tick refresh it again: flag 1 is the deadband's, 4 the D term's.
    Private Sub txtControlDeadband_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtControlDeadband.LostFocus, txtPidD.LostFocus
        If sender Is txtControlDeadband Then OkTc(1) = True Else OkTc(4) = True
    End Sub

    ' The control diagram's six values open Control Parameters, where they are changed.
    Private Sub txtPidP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSetpointOffset.DoubleClick, txtControlDeadband.DoubleClick, txtPidP.DoubleClick, txtPidI.DoubleClick, txtUpperLimit.DoubleClick, txtLowerLimit.DoubleClick
        ShowUiWindow("frmPIDControlInput", 0, 0)
    End Sub

    ' The velocity gauge follows a new filter value at once rather than at the next tick.
    Private Sub txtFilterPercent_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFilterPercent.KeyUp
        tmrUpdateData_Tick(sender, e)
    End Sub

#End Region

End Class
