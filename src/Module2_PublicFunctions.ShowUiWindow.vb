' Shared helpers: an error message box, conversions between Unix seconds and DateTime, a
' dispatcher that opens a form chosen by a name string, and a pair of space/underscore string
' translators. ShowUiWindow is the central piece. The caller passes a form name and two integers
' whose meaning depends on the form. The dispatcher shows the form's default instance, sometimes
' sets up its controls from the product key or a firmware level, then restores and focuses it. It
' returns 0 when a name is handled and 1 for an unknown name or any exception. Some cases close
' related forms first, so those forms are not left open together.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Management
Imports Microsoft.Win32.Registry
Imports Microsoft.VisualBasic.Compatibility

Partial Module Module2_PublicFunctions

    ''' <summary>
    ''' Shows a message box built from the current Err.Number and the text ErrorToString gives for
    ''' e, then returns 1 whatever the input. The untyped parameter is Object because Option Strict
    ''' is Off.
    ''' </summary>
    Function ErrorTrap(ByVal e) As Object

        Dim Msg As String
        ' Err.Number is read from the global Err object, not from e, so the number and the text
        ' come from separate sources.
        Msg = "Error " & Err.Number & ", " & ErrorToString(e)
        MsgBox(Msg)
        ErrorTrap = 1

    End Function

    ''' <summary>
    ''' The result has no time zone conversion. Its Kind is Unspecified because the epoch is built
    ''' without one. A negative count gives a time before 1970.
    ''' </summary>
    Function UnixTimestampToDateTime(ByVal _UnixTimeStamp As Long) As System.DateTime
        ' Unix timestamp is seconds past epoch (Unix and .NET have different epochs)
        Dim dtDateTime As New DateTime(1970, 1, 1, 0, 0, 0)
        ' Worked example: 86400 adds one day, so the result is midnight one day after the epoch.
        ' 90 gives 00:01:30 on the epoch day.
        dtDateTime = dtDateTime.AddSeconds(_UnixTimeStamp)

        Return dtDateTime
    End Function

    ''' <summary>
    ''' The inverse of UnixTimestampToDateTime for whole seconds. Subtract ignores DateTime.Kind, so
    ''' a local time is measured against the epoch as if both were in the same zone.
    ''' </summary>
    Function DateTimeToUnixTimestamp(ByVal _DateTime As DateTime) As Long

        Dim ReturnVal As Long
        Dim dtDateTime As New DateTime(1970, 1, 1, 0, 0, 0)
        Dim dtinsertTotalSeconds As TimeSpan

        dtinsertTotalSeconds = _DateTime.Subtract(dtDateTime)
        ' Fix truncates toward zero, dropping fractions instead of rounding. 90.9 seconds gives
        ' 90, and a time half a second before the epoch gives 0, not -1.
        ReturnVal = Fix(dtinsertTotalSeconds.TotalSeconds)
        Return ReturnVal

    End Function

    ''' <summary>
    ''' Returns 0 when the name matches a case and 1 when it matches none or an exception is thrown.
    ''' Index1 and Index2 are read only by some cases and ignored by the rest. Most cases call Show,
    ''' set WindowState to Normal so a minimized instance is restored, then call Select to give it
    ''' focus.
    ''' </summary>
    Function ShowUiWindow(ByVal UiWindow As String, ByVal Index1 As Integer, ByVal Index2 As Integer) As Object

        Try

            ' The name must match one of the case labels as written. An unmatched name falls out
            ' of this Select and reaches the final Return 1.
            Select Case UiWindow

                ' ShowDialog is modal and blocks until the form closes, so the WindowState and
                ' Select calls after it run only once the dialog has been dismissed. The same
                ' holds for every ShowDialog case below.
                Case "frmFirstRun"
                    frmFirstRun.ShowDialog()
                    frmFirstRun.WindowState = FormWindowState.Normal
                    frmFirstRun.Select()
                    Return 0

                Case "frmActuator"
                    frmActuator.Show()
                    frmActuator.WindowState = FormWindowState.Normal
                    frmActuator.Select()
                    ' Index1 of 1 shows the override group and hides the limits group, and 2 does
                    ' the opposite. Any other value leaves both groups as they were from the last
                    ' call on this form instance.
                    If Index1 = 1 Then
                        frmActuator.gbActuatorOverride.Visible = True
                        frmActuator.gbCtrlLimits.SendToBack()
                        frmActuator.gbCtrlLimits.Visible = False
                    End If
                    If Index1 = 2 Then
                        frmActuator.gbActuatorOverride.SendToBack()
                        frmActuator.gbActuatorOverride.Visible = False
                        frmActuator.gbCtrlLimits.Visible = True
                    End If
                    Return 0

                Case "frmAiConfig"
                    frmAiConfig.Show()
                    frmAiConfig.WindowState = FormWindowState.Normal
                    frmAiConfig.Select()
                    Return 0

                Case "frmAirflow"
                    frmAirflow.Show()
                    ' When the stored product key equals either test key, Index1 is forced to 2
                    ' whatever the caller passed, so the full set of sensor fields is shown.
                    If My.Settings.ProductKey = TestTunnelKey Then
                        Index1 = 2
                    End If
                    If My.Settings.ProductKey = RecTestTunnelKey Then
                        Index1 = 2
                    End If
                    ' Case 1 disables the enable panel and hides the threshold and percent fields
                    ' with their labels, and case 2 reverses all of it. Other Index1 values keep
                    ' the state left by a previous call.
                    Select Case Index1
                        Case 1
                            frmAirflow.pnlEnable.Enabled = False
                            frmAirflow.Label14.Visible = False
                            frmAirflow.txtSensor1AmplitudeThreshold.Visible = False
                            frmAirflow.txtSensor2AmplitudeThreshold.Visible = False
                            frmAirflow.txtSensor3AmplitudeThreshold.Visible = False
                            frmAirflow.txtSensor4AmplitudeThreshold.Visible = False
                            frmAirflow.txtSensorPair1LfecPercent.Visible = False
                            frmAirflow.txtSensorPair2LfecPercent.Visible = False
                            frmAirflow.Label15.Visible = False
                            frmAirflow.Label25.Visible = False
                            frmAirflow.Label31.Visible = False
                            frmAirflow.Label32.Visible = False
                        Case 2
                            frmAirflow.pnlEnable.Enabled = True
                            frmAirflow.Label14.Visible = True
                            frmAirflow.txtSensor1AmplitudeThreshold.Visible = True
                            frmAirflow.txtSensor2AmplitudeThreshold.Visible = True
                            frmAirflow.txtSensor3AmplitudeThreshold.Visible = True
                            frmAirflow.txtSensor4AmplitudeThreshold.Visible = True
                            frmAirflow.Label15.Visible = True
                            frmAirflow.Label25.Visible = True
                            frmAirflow.txtSensorPair1LfecPercent.Visible = True
                            frmAirflow.txtSensorPair2LfecPercent.Visible = True
                            frmAirflow.Label31.Visible = True
                            frmAirflow.Label32.Visible = True
                    End Select
                    frmAirflow.WindowState = FormWindowState.Normal
                    frmAirflow.Select()
                    Return 0

                Case "frmAirflowSetpointRange"
                    frmAirflowSetpointRange.Show()
                    frmAirflowSetpointRange.WindowState = FormWindowState.Normal
                    frmAirflowSetpointRange.Select()
                    Return 0

                Case "frmAlarms"
                    frmAlarms.Show()
                    frmAlarms.WindowState = FormWindowState.Normal
                    frmAlarms.Select()
                    ' Val parses the leading numeric text as a Double, which avoids Integer
                    ' overflow for a value this large. Text with no leading digits gives 0, so the
                    ' two groups stay hidden.
                    If Val(FirmwareLevelTest) > 5000000045 Then
                        frmAlarms.gbActuatorFaultAlarmSettings.Visible = True
                        frmAlarms.gbRebeep.Visible = True
                    Else
                        frmAlarms.gbActuatorFaultAlarmSettings.Visible = False
                        frmAlarms.gbRebeep.Visible = False
                    End If
                    Return 0

                Case "frmAoConfig"
                    With frmAoConfig
                        ' Index2 of 1 hides the configuration panels, the output selector panel
                        ' and the menu strip, and relabels Label16. Any other Index2 shows them
                        ' again. This runs before Show, so the form first appears already in its
                        ' final layout.
                        If Index2 = 1 Then
                            .PanelAoConfigConfigParms1.Visible = False
                            .PanelAoConfigConfigParms2.Visible = False
                            .pnlAnalogOutputSelect.Visible = False
                            .Label16.Text = "CFM"
                            .MenuStrip1.Visible = False
                        Else
                            .PanelAoConfigConfigParms1.Visible = True
                            .PanelAoConfigConfigParms2.Visible = True
                            .pnlAnalogOutputSelect.Visible = True
                            .MenuStrip1.Visible = True
                        End If
                        .Show()

                        ' Index1 is used directly as the combo box position. A value outside -1 to
                        ' Items.Count - 1 throws ArgumentOutOfRangeException, which the Catch
                        ' below swallows, so the call returns 1 even though the form is already
                        ' showing.
                        .cmboAnalogOutputSelect.SelectedIndex = Index1
                        .WindowState = FormWindowState.Normal
                        .Select()
                    End With
                    Return 0

                Case "frmCfmAdjust"
                    frmCfmAdjust.Show()
                    frmCfmAdjust.WindowState = FormWindowState.Normal
                    frmCfmAdjust.Select()
                    Return 0

                Case "frmCommunications"
                    frmCommunications.Show()
                    ' This case sets Visible instead of WindowState, so a minimized instance is
                    ' not restored here.
                    frmCommunications.Visible = True
                    frmCommunications.Select()
                    Return 0

                Case "frmControls"
                    frmControls.Show()
                    frmControls.WindowState = FormWindowState.Normal
                    frmControls.Select()
                    Return 0

                Case "frmIdentification"
                    ' The identification, setpoint input, units select and BACnet tools forms
                    ' close one another when opened, and each case lists which others it closes. A
                    ' closed default instance is recreated the next time it is referenced.
                    frmBACnetCommunicationsTools.Close()
                    frmSelectSetpointInput.Close()
                    frmIdentification.Show()
                    frmIdentification.WindowState = FormWindowState.Normal
                    frmIdentification.Select()
                    Return 0

                Case "frmLFECLowThresholdConfig"
                    frmLFECLowThresholdConfig.Show()
                    frmLFECLowThresholdConfig.WindowState = FormWindowState.Normal
                    frmLFECLowThresholdConfig.Select()
                    Return 0

                Case "frmMainUI"
                    frmMainUI.Show()
                    ' Activate is used here instead of Select, and it runs before the window state
                    ' is restored.
                    frmMainUI.Activate()
                    frmMainUI.WindowState = FormWindowState.Normal
                    Return 0

                Case "FrmRevisions"
                    FrmRevisions.Show()
                    FrmRevisions.WindowState = FormWindowState.Normal
                    FrmRevisions.Select()
                    Return 0

                Case "frmSelectFormToDisplay"
                    frmSelectFormToDisplay.Show()
                    frmSelectFormToDisplay.WindowState = FormWindowState.Normal
                    frmSelectFormToDisplay.Select()
                    Return 0

                Case "frmSelectSetpointInput"
                    frmIdentification.Close()
                    frmBACnetCommunicationsTools.Close()
                    frmSelectSetpointInput.Show()
                    frmSelectSetpointInput.WindowState = FormWindowState.Normal
                    frmSelectSetpointInput.Select()
                    Return 0

                Case "frmSetpoints"
                    frmSetpoints.Show()
                    frmSetpoints.WindowState = FormWindowState.Normal
                    frmSetpoints.Select()
                    Return 0

                Case "frmAbout"
                    frmAbout.Show()
                    frmAbout.WindowState = FormWindowState.Normal
                    frmAbout.Select()
                    Return 0

                Case "frmSystem"
                    ' Index1 of 1 opens the form as a modal dialog. Any other value opens it
                    ' modelessly and returns at once.
                    If Index1 = 1 Then
                        frmSystem.ShowDialog()
                        frmSystem.WindowState = FormWindowState.Normal
                        frmSystem.Select()
                    Else
                        frmSystem.Show()
                        frmSystem.WindowState = FormWindowState.Normal
                        frmSystem.Select()
                    End If
                    Return 0

                Case "frmPIDControlInput"
                    frmPIDControlInput.Show()
                    frmPIDControlInput.WindowState = FormWindowState.Normal
                    frmPIDControlInput.Select()
                    Select Case Index1
                        Case 1
                        Case 2
                        Case 3
                        Case 4
                        Case 5
                        Case 6
                    End Select
                    Return 0

                Case "frmEncodeDecodeDataFile"
                    frmEncodeDecodeDataFile.Show()
                    frmEncodeDecodeDataFile.WindowState = FormWindowState.Normal
                    frmEncodeDecodeDataFile.Select()
                    Return 0

                Case "frmUnitsSelect"
                    frmBACnetCommunicationsTools.Close()
                    frmUnitsSelect.Show()
                    frmUnitsSelect.WindowState = FormWindowState.Normal
                    frmUnitsSelect.Select()
                    Return 0

                Case "frmBACnetCommunicationsTools"
                    frmUnitsSelect.Close()
                    frmIdentification.Close()
                    frmSelectSetpointInput.Close()
                    frmBACnetCommunicationsTools.Show()
                    frmBACnetCommunicationsTools.WindowState = FormWindowState.Normal
                    frmBACnetCommunicationsTools.Select()
                    Return 0

                Case "frmDisplayDTuneCalcValues"
                    frmDisplayDTuneCalcValues.Show()
                    frmDisplayDTuneCalcValues.WindowState = FormWindowState.Normal
                    frmDisplayDTuneCalcValues.Select()
                    Return 0

                ' The case label and the form differ: the string "frmDecHex" opens frmDecBin, so
                ' callers must pass the label text.
                Case "frmDecHex"
                    frmDecBin.Show()
                    frmDecBin.WindowState = FormWindowState.Normal
                    frmDecBin.Select()
                    Return 0

                Case "frmAVCconfig"
                    frmAVCconfig.Show()
                    frmAVCconfig.WindowState = FormWindowState.Normal
                    frmAVCconfig.Select()
                    Return 0

                Case "frmConfigForm_8x111"
                    frmConfigForm_8x111.Show()
                    ' Each configuration page gets its own fixed screen position, 150, 100 or 200
                    ' pixels on both axes, so pages open offset from one another. BringToFront is
                    ' used in place of Select.
                    frmConfigForm_8x111.Location = New System.Drawing.Point(150, 150)
                    frmConfigForm_8x111.WindowState = FormWindowState.Normal
                    frmConfigForm_8x111.BringToFront()
                    Return 0

                Case "frmConfigFormPg1_8x11"
                    frmConfigFormPg1_8x11.Show()
                    frmConfigFormPg1_8x11.Location = New System.Drawing.Point(100, 100)
                    frmConfigFormPg1_8x11.WindowState = FormWindowState.Normal
                    frmConfigFormPg1_8x11.BringToFront()
                    Return 0

                Case "frmConfigFormPg2_8x11"
                    frmConfigFormPg2_8x11.Show()
                    frmConfigFormPg2_8x11.Location = New System.Drawing.Point(200, 200)
                    frmConfigFormPg2_8x11.WindowState = FormWindowState.Normal
                    frmConfigFormPg2_8x11.BringToFront()
                    Return 0

                ' The label is lowercase and the form reference is capitalized. Visual Basic
                ' identifiers are case-insensitive, so both name the same form.
                Case "frmDiConfig"
                    FrmDiConfig.Show()
                    FrmDiConfig.WindowState = FormWindowState.Normal
                    FrmDiConfig.Select()
                    Return 0

                Case "frmDisplayAndIoFilters"
                    frmDisplayAndIoFilters.Show()
                    frmDisplayAndIoFilters.WindowState = FormWindowState.Normal
                    frmDisplayAndIoFilters.Select()
                    Return 0

                Case "frmConfigOutputs"
                    frmConfigOutputs.Show()
                    frmConfigOutputs.WindowState = FormWindowState.Normal
                    frmConfigOutputs.Select()
                    Return 0

                Case "frmFhmMasterTable"
                    frmFhmMasterTable.Show()
                    frmFhmMasterTable.WindowState = FormWindowState.Normal
                    frmFhmMasterTable.Select()
                    Return 0

                Case "frmConfigureFumehoodType"
                    ' The panel is shown only when the firmware value exceeds 5000000045, and then
                    ' it is enabled only while hibernate mode is off. All of this is set before
                    ' ShowDialog, because nothing after that call runs until the dialog closes.
                    If Val(FirmwareLevelTest) > 5000000045 Then
                        frmConfigureFumehoodType.pnl5000000046.Visible = True
                        If Not AVCConfiguration.HibernateMode Then
                            frmConfigureFumehoodType.pnl5000000046.Enabled = True
                        Else
                            frmConfigureFumehoodType.pnl5000000046.Enabled = False
                        End If
                    Else
                        frmConfigureFumehoodType.pnl5000000046.Visible = False
                    End If
                    frmConfigureFumehoodType.ShowDialog()
                    frmConfigureFumehoodType.WindowState = FormWindowState.Normal
                    frmConfigureFumehoodType.Select()
                    Return 0

                Case "frmCalibrateSash"
                    frmCalibrateSash.Show()
                    frmCalibrateSash.WindowState = FormWindowState.Normal
                    frmCalibrateSash.Select()
                    Return 0

                Case "frmConfigurePurgeMode"
                    frmConfigurePurgeMode.Show()
                    frmConfigurePurgeMode.WindowState = FormWindowState.Normal
                    frmConfigurePurgeMode.Select()
                    Return 0

                Case "frmConfigureControlSetpoints"
                    frmConfigureControlSetpoints.Show()
                    frmConfigureControlSetpoints.WindowState = FormWindowState.Normal
                    frmConfigureControlSetpoints.Select()
                    Return 0

                Case "frmConfigureAlarms"
                    ' Same firmware test as the fume hood type case, but with no hibernate check:
                    ' the panel is only shown or hidden, never disabled.
                    If Val(FirmwareLevelTest) > 5000000045 Then
                        frmConfigureAlarms.pnl5000000046.Visible = True
                    Else
                        frmConfigureAlarms.pnl5000000046.Visible = False
                    End If
                    frmConfigureAlarms.ShowDialog()
                    frmConfigureAlarms.WindowState = FormWindowState.Normal
                    frmConfigureAlarms.Select()
                    Return 0

                Case "frmVelAdjust"
                    frmVelAdjust.ShowDialog()
                    frmVelAdjust.WindowState = FormWindowState.Normal
                    frmVelAdjust.Select()
                    Return 0

                Case "frmActuatorPositionFeedbackAdjust"
                    frmActuatorPositionFeedbackAdjust.Show()
                    frmActuatorPositionFeedbackAdjust.WindowState = FormWindowState.Normal
                    frmActuatorPositionFeedbackAdjust.Select()
                    Return 0

            End Select

        Catch ex As Exception
            ' Exceptions are always swallowed. The message and stack trace are shown only when the
            ' debug flag is set, and execution then falls through to Return 1.
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

        ' Reached only when no case matched or an exception was caught, because every case returns
        ' 0 on its own.
        Return 1

    End Function

    ''' <summary>
    ''' Replaces each space with an underscore and copies every other character unchanged, for
    ''' example "Fan Speed 2" gives "Fan_Speed_2". The parameter and result are untyped (Object),
    ''' and input of length 0 returns an empty string.
    ''' </summary>
    Public Function EnCode_String_Text(ByVal LineIn)

        Dim StringOut As String
        Dim Position As Int32

        StringOut = ""
        ' Mid is 1-based, so the loop runs from 1 through Len and reads one character per pass.
        For Position = 1 To Len(LineIn)
            Select Case Mid(LineIn, Position, 1)
                Case " "
                    StringOut = StringOut & "_"
                Case Else
                    StringOut = StringOut & Mid(LineIn, Position, 1)
            End Select
        Next Position
        EnCode_String_Text = StringOut
    End Function

    ''' <summary>
    ''' Turns each underscore back into a space. It reverses EnCode_String_Text only when the
    ''' original text had no underscores: "a_b c" encodes to "a_b_c", which decodes to "a b c".
    ''' </summary>
    Public Function DeCode_String_Text(ByVal LineIn)

        Dim StringOut As String
        Dim Position As Int32

        StringOut = ""
        For Position = 1 To Len(LineIn)
            Select Case Mid(LineIn, Position, 1)
                Case "_"
                    StringOut = StringOut & " "
                Case Else
                    StringOut = StringOut & Mid(LineIn, Position, 1)
            End Select
        Next Position
        DeCode_String_Text = StringOut

    End Function

End Module
