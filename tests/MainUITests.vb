''' <summary>
''' The dashboard (frmMainUI) against the stand-in controller, its menus, its gauge panels and
''' its band colours.
''' </summary>
Public Class MainUITests

    <Fact>
    Public Sub DashboardShowsAndFollowsTheController()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Reset()
                   Dim f As frmMainUI = frmMainUI
                   f.Show()
                   Ui.Pump(2500)
                   ' controller.dat: pidFlow 520 cfm at setpoint 520, valve 45 %, no alarm bits.
                   Assert.Equal("520", f.lblMeasured.Text)
                   Assert.Equal(45.0, f.GaugeValvePosition.Value)
                   Assert.Equal(0, f.pnlFumehoodAlarms.Controls.GetChildIndex(f.pbVolAlarmGreen))
                   Assert.Equal(520.0, f.WaveformPlot2.GetYData().Last())

                   Controller.Query("pidFlow=480,520,45,12.5,100,50,100,5.2,1")
                   Ui.Pump(2500)
                   Assert.Equal("480", f.lblMeasured.Text)
                   Assert.Equal(0, f.pnlFumehoodAlarms.Controls.GetChildIndex(f.pbVolAlarmRed))
                   Assert.Equal(480.0, f.WaveformPlot2.GetYData().Last())
                   Assert.Equal(520.0, f.WaveformPlot1.GetYData().Last())
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub RowsShowInTheUsersUnits()
        Ui.Run(Sub()
                   Controller.Connect()
                   ' Digital input 1 picks configuration row 1: setpoint 60 fpm, high alarm from 120,
                   ' airflow alarm below 200 and above 1400 cfm.
                   Controller.Query("diPoll=1,1")
                   UiVelUnits = 2
                   UiUnits = 4
                   Dim f As frmMainUI = frmMainUI
                   f.Show()
                   Ui.Pump(1500)
                   Dim setpoint As String = "Setpoint: " & ConvertFpmToUiVelUnits(60)
                   Dim alarms As Double() = {ConvertCfmToUiUnits(200), ConvertCfmToUiUnits(1400)}
                   UiVelUnits = 0
                   UiUnits = 0
                   Controller.Reset()
                   Assert.Equal(setpoint, f.lblDisplayFVSetpoint.Text)
                   Assert.Equal(f.GaugeAirVelocity.Range.Maximum, f.GaugeAirVelocity.RangeFills(2).Range.Maximum, 3)
                   ' The 520 cfm setpoint is inside its range of 250 to 1400 cfm.
                   Assert.Equal(Color.LightGray, f.lblSetpoint.BackColor)
                   Assert.Equal(alarms, {f.nimAirflow.RangeFills(1).Range.Maximum, f.nimAirflow.RangeFills(2).Range.Minimum})
               End Sub)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsWindow()
        Ui.Run(Sub()
                   Controller.Connect()
                   Dim m As frmMainUI = frmMainUI
                   m.Show()
                   Dim items As (Item As ToolStripMenuItem, Form As Func(Of Form))() = {
                       (m.AboutToolStripMenuItem, Function() frmAbout),
                       (m.AirflowToolStripMenuItem, Function() frmAirflow),
                       (m.AirflowToolStripMenuItem1, Function() frmAirflow),
                       (m.VolumeControlToolStripMenuItem, Function() frmControls),
                       (m.AnalogInputToolStripMenuItem, Function() frmAiConfig),
                       (m.AnalogOutputToolStripMenuItem, Function() frmAoConfig),
                       (m.CFMCalibrationAdjustToolStripMenuItem, Function() frmCfmAdjust),
                       (m.ControllerIdentificationToolStripMenuItem, Function() frmIdentification),
                       (m.SelectFormToolStripMenuItem, Function() frmSelectFormToDisplay),
                       (m.ControllerToolStripMenuItem, Function() frmSystem),
                       (m.DisplayValueFiltersToolStripMenuItem, Function() frmDisplayAndIoFilters),
                       (m.DigitalInputConfigurationToolStripMenuItem, Function() FrmDiConfig),
                       (m.CommunicatonsToolStripMenuItem, Function() frmCommunications),
                       (m.AurflowUnitsToolStripMenuItem, Function() frmUnitsSelect),
                       (m.BACnetCommunicationsToolStripMenuItem, Function() frmBACnetCommunicationsTools),
                       (m.AddressSwitchSettingsToolStripMenuItem, Function() frmDecBin),
                       (m.CalibrationAdjustToolStripMenuItem, Function() frmCfmAdjust),
                       (m.VelocityMeasurementAdjToolStripMenuItem, Function() frmVelAdjust),
                       (m.ConfigureFumehoodTypeToolStripMenuItem, Function() frmConfigureFumehoodType),
                       (m.CalibrateSashInputToolStripMenuItem, Function() frmCalibrateSash),
                       (m.ConfigureDigitalInputsToolStripMenuItem, Function() FrmDiConfig),
                       (m.ConfigureControlSetpointsToolStripMenuItem, Function() frmConfigureControlSetpoints),
                       (m.ConfigurePurgeModeToolStripMenuItem, Function() frmConfigurePurgeMode),
                       (m.ConfigureAlarmsToolStripMenuItem, Function() If(AVCConfiguration.avSet > 2, CType(frmConfigureAlarms, Form), frmAlarms)),
                       (m.FaceVelocityAdjustToolStripMenuItem, Function() frmVelAdjust),
                       (m.ConfigureSourceToolStripMenuItem, Function() frmConfigOutputs),
                       (m.ConfigureOutputToolStripMenuItem, Function() frmAoConfig),
                       (m.AdjustOutputFiltersToolStripMenuItem1, Function() frmDisplayAndIoFilters),
                       (m.ConfigureSourceToolStripMenuItem1, Function() frmConfigOutputs),
                       (m.ConfigureOutputToolStripMenuItem1, Function() frmAoConfig),
                       (m.AdjustOutputFiltersToolStripMenuItem, Function() frmDisplayAndIoFilters)}
                   For Each i In items
                       Ui.Dialogs.Clear()
                       ' Hidden and disabled items are clicked as the program would once it shows them.
                       i.Item.Visible = True
                       i.Item.Enabled = True
                       i.Item.PerformClick()
                       Dim f As Form = i.Form()
                       Assert.True(f.Visible OrElse Ui.Dialogs.Any(Function(d) d.StartsWith(f.Text & ":")), i.Item.Text)
                       If f Is frmCommunications Then f.Hide() Else f.Close()
                   Next
                   ' The second output's items open the window on output 2.
                   m.ConfigureOutputToolStripMenuItem1.PerformClick()
                   Assert.Equal(1, frmAoConfig.cmboAnalogOutputSelect.SelectedIndex)
                   frmAoConfig.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensRevisionHistory()
        Ui.Run(Sub()
                   frmMainUI.Show()
                   frmMainUI.AboutToolStripMenuItem.PerformClick()
                   ' Its Load reads WMI, which Mono lacks; Mono closes the program on that error,
                   ' which asks first: answered No, the program stays.
                   Ui.Answer = DialogResult.No
                   frmAbout.btnRevisions.PerformClick()
                   Assert.True(FrmRevisions.IsHandleCreated)
                   FrmRevisions.Close()
                   frmAbout.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub GaugesMoveCloseAndComeBack()
        Ui.Run(Sub()
                   Dim f As frmMainUI = frmMainUI
                   f.Show()
                   Dim p As Panel = f.PanelValvePosition
                   Dim home As Point = p.Location

                   Raise(f.MoveValvePositionGauge, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 2, 2, 0))
                   Raise(f.MoveValvePositionGauge, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 12, 7, 0))
                   Raise(f.MoveValvePositionGauge, "MouseUp", New MouseEventArgs(MouseButtons.Left, 0, 12, 7, 0))
                   Assert.Equal(home + New Size(10, 5), p.Location)

                   Raise(f.CloseValvePositionGauge, "Click", EventArgs.Empty)
                   Ui.Pump(700)
                   Assert.False(p.Visible)
                   Assert.True(f.RecalGauges.Visible)

                   ' RecalGauges brings it back where it was moved; Reset Dashboard puts it home.
                   Raise(f.RecalGauges, "Click", EventArgs.Empty)
                   Ui.Pump(700)
                   Assert.True(p.Visible)
                   Assert.False(f.RecalGauges.Visible)
                   Assert.Equal(home + New Size(10, 5), p.Location)
                   f.ResetDashboardToolStripMenuItem.PerformClick()
                   Assert.Equal(home, p.Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub BandColoursAreKeptInTheSettings()
        Ui.Run(Sub()
                   My.Settings.CfmHiLoAlarmBandColorSelect = Color.Blue
                   My.Settings.SetpointDeviationAlarmColorSelect = Color.Blue
                   My.Settings.SetpointMarkerColorSelect = Color.Blue
                   My.Settings.Save()
                   frmMainUI.DefaultBandColorsToolStripMenuItem.PerformClick()
                   My.Settings.Save()
                   My.Settings.Reload()
                   Assert.Equal(Color.Red.ToArgb(), My.Settings.CfmHiLoAlarmBandColorSelect.ToArgb())
                   Assert.Equal(Color.Purple.ToArgb(), My.Settings.SetpointDeviationAlarmColorSelect.ToArgb())
                   Assert.Equal(Color.Aqua.ToArgb(), My.Settings.SetpointMarkerColorSelect.ToArgb())
               End Sub)
    End Sub

End Class
