''' <summary>
''' The windows ShowUiWindow opens, reached with the keys and Index1 values their callers pass.
''' </summary>
Public Class ShowUiWindowTests

    <Fact>
    Public Sub EachWindowOpensThroughItsCase()
        ' frmFirstRun and frmConfigureFumehoodType open with ShowDialog: Ui's dialog timer
        ' closes them and keeps their titles in Ui.Dialogs.
        Dim cases As (Key As String, Index1 As Integer, Form As Func(Of Form))() = {
            ("frmFirstRun", 0, Function() frmFirstRun),
            ("frmActuator", 0, Function() frmActuator),
            ("frmAiConfig", 0, Function() frmAiConfig),
            ("frmAirflowSetpointRange", 0, Function() frmAirflowSetpointRange),
            ("frmAlarms", 0, Function() frmAlarms),
            ("frmAoConfig", 0, Function() frmAoConfig),
            ("frmControls", 0, Function() frmControls),
            ("frmIdentification", 1, Function() frmIdentification),
            ("frmLFECLowThresholdConfig", 0, Function() frmLFECLowThresholdConfig),
            ("frmSetpoints", 0, Function() frmSetpoints),
            ("frmAbout", 0, Function() frmAbout),
            ("frmBACnetCommunicationsTools", 0, Function() frmBACnetCommunicationsTools),
            ("frmDisplayDTuneCalcValues", 0, Function() frmDisplayDTuneCalcValues),
            ("frmDecHex", 0, Function() frmDecBin),
            ("frmAVCconfig", 0, Function() frmAVCconfig),
            ("frmConfigFormPg1_8x11", 0, Function() frmConfigFormPg1_8x11),
            ("frmDiConfig", 0, Function() FrmDiConfig),
            ("frmDisplayAndIoFilters", 0, Function() frmDisplayAndIoFilters),
            ("frmConfigOutputs", 0, Function() frmConfigOutputs),
            ("frmConfigureFumehoodType", 0, Function() frmConfigureFumehoodType),
            ("frmCalibrateSash", 0, Function() frmCalibrateSash),
            ("frmConfigurePurgeMode", 0, Function() frmConfigurePurgeMode),
            ("frmConfigureControlSetpoints", 0, Function() frmConfigureControlSetpoints),
            ("frmActuatorPositionFeedbackAdjust", 0, Function() frmActuatorPositionFeedbackAdjust)}
        Ui.Run(Sub()
                   For Each c In cases
                       Assert.Equal(0, CInt(ShowUiWindow(c.Key, c.Index1, 0)))
                       Dim f As Form = c.Form()
                       Assert.True(f.Visible OrElse Ui.Dialogs.Any(Function(d) d.StartsWith(f.Text & ":")), c.Key)
                       f.Close()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub FirmwareGatedPanelsFollowTheLevel()
        Ui.Run(Sub()
                   ' Above 5000000045 the groups and the panel show; the panel is enabled only
                   ' out of hibernate mode.
                   Dim level As String = FirmwareLevelTest
                   Dim hibernate As Boolean = AVCConfiguration.HibernateMode
                   Try
                       For Each c In {("5000000045", False), ("5000000046", False), ("5000000046", True)}
                           FirmwareLevelTest = c.Item1
                           AVCConfiguration.HibernateMode = c.Item2
                           Dim above As Boolean = c.Item1 = "5000000046"

                           ShowUiWindow("frmAlarms", 0, 0)
                           Assert.Equal(above, frmAlarms.gbActuatorFaultAlarmSettings.Visible)
                           Assert.Equal(above, frmAlarms.gbRebeep.Visible)
                           frmAlarms.Close()

                           ' Ui's dialog timer closes the dialog before ShowUiWindow returns, so the
                           ' panel is read on Shown, while the dialog is on screen.
                           Dim f As frmConfigureFumehoodType = frmConfigureFumehoodType
                           Dim visible, enabled As Boolean
                           AddHandler f.Shown, Sub()
                                                   visible = f.pnl5000000046.Visible
                                                   enabled = f.pnl5000000046.Enabled
                                               End Sub
                           ShowUiWindow("frmConfigureFumehoodType", 0, 0)
                           f.Dispose()
                           Assert.Equal(above, visible)
                           If above Then Assert.Equal(Not c.Item2, enabled)
                       Next
                   Finally
                       FirmwareLevelTest = level
                       AVCConfiguration.HibernateMode = hibernate
                   End Try
               End Sub)
    End Sub

End Class
