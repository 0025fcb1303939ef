Imports System
Imports System.IO.Ports
Imports System.Math
Imports System.Convert
Imports System.Threading
Imports Microsoft.Win32
Imports System.Configuration

Partial Public Class frmMainUI
    Inherits System.Windows.Forms.Form

#Region " Global Meter Variables "
    'Velocity

    'Analog Output 2

    'Load on startup

#End Region

#Region " Meter Generation Functions "
    Public Sub AnalogOutput1GaugeCode()
        Try
            'Checks for Analog Output Values of 0
            If Val(AVCConfiguration.aoScale1_FullScaleOutput) < 1 Then
                AVCConfiguration.aoScale1_FullScaleOutput = "1"
            End If

            'Changes the setting stored for the Max Gauge Value for Analog Output 1 based on Settings
            If AVCConfiguration.aoDataSource1 = 1 Then
                GAO1max = ConvertCfmToUiUnits(Val(AVCConfiguration.aoScale1_FullScaleOutput))
            ElseIf AVCConfiguration.aoDataSource1 = 2 Then
                GAO1max = ConvertFpmToUiVelUnits(Val(AVCConfiguration.aoScale1_FullScaleOutput))
            Else
                GAO1max = Val(AVCConfiguration.aoScale1_FullScaleOutput)
            End If
            GaugeAnalogOut1.Range = New NationalInstruments.UI.Range(0, GAO1max)

            'Changes the name of the Analog Out 1 Gauge and updates it's value based on
            'what setting is selected for the Analog Out 1 source
            Select Case AVCConfiguration.aoDataSource1
                Case 0 ' Analog Output 1 Shuts Off Signal
                    txtAnalogOut1Source.Text = "OFF"
                    Label22.Text = "%" 'Unit Name

                    'Sets Gauge OFF Value if higher than 0%
                    If GaugeAnalogOut1.Range.Maximum < AVCConfiguration.aoOffValue1 Then
                        GaugeAnalogOut1.Value = GaugeAnalogOut1.Range.Maximum
                        lblAnalogOut1Value.Text = GaugeAnalogOut1.Range.Maximum
                    Else
                        GaugeAnalogOut1.Value = AVCConfiguration.aoOffValue1
                        lblAnalogOut1Value.Text = AVCConfiguration.aoOffValue1
                    End If
                Case 1 ' Analog Output 1 Displays Flow
                    txtAnalogOut1Source.Text = "MEASURED VOL." 'Change name on gauge
                    Label22.Text = "Vol." 'Unit Name

                    'Checks to see if the current flow is greater than gauge max value.  If so, sets flow to gauge max value
                    If GaugeAnalogOut1.Range.Maximum < ConvertCfmToUiUnits(AVCMeasuredData.flow) Then
                        GaugeAnalogOut1.Value = GaugeAnalogOut1.Range.Maximum
                        lblAnalogOut1Value.Text = GaugeAnalogOut1.Range.Maximum
                    Else
                        GaugeAnalogOut1.Value = ConvertCfmToUiUnits(AVCMeasuredData.flow)
                        lblAnalogOut1Value.Text = ConvertCfmToUiUnits(AVCMeasuredData.flow)
                    End If

                Case 2
                    txtAnalogOut1Source.Text = "FACE VELOCITY" 'Change name on gauge
                    Label22.Text = "Vel." 'Unit Name

                    'Checks to see if the current flow is greater than gauge max value.  If so, sets flow to gauge max value
                    If GaugeAnalogOut1.Range.Maximum < ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2) Then
                        GaugeAnalogOut1.Value = GaugeAnalogOut1.Range.Maximum
                        lblAnalogOut1Value.Text = GaugeAnalogOut1.Range.Maximum
                    Else
                        GaugeAnalogOut1.Value = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)
                        lblAnalogOut1Value.Text = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)
                    End If
                Case 3 ' Analog Output 1 Displays Sash Position in inches
                    txtAnalogOut1Source.Text = "SASH %OPEN" 'Change name on gauge
                    Label22.Text = "%Open" 'Unit Name

                    'Checks to see if the current psh is greater than gauge max value.  If so, sets psh to gauge max value
                    If GaugeAnalogOut1.Range.Maximum < AVCMeasuredData.pidFlow_SashOpenPercent Then
                        GaugeAnalogOut1.Value = GaugeAnalogOut1.Range.Maximum
                        lblAnalogOut1Value.Text = GaugeAnalogOut1.Range.Maximum
                    Else
                        GaugeAnalogOut1.Value = AVCMeasuredData.pidFlow_SashOpenPercent
                        lblAnalogOut1Value.Text = AVCMeasuredData.pidFlow_SashOpenPercent
                    End If
                Case 4 ' Analog Output 1 Displays Actuator Position as a percentage(%)
                    txtAnalogOut1Source.Text = "VALVE %OPEN" 'Change name on gauge
                    Label22.Text = "%Open" 'Unit Name

                    'Checks to see if the current psh is greater than gauge max value.  If so, sets psh to gauge max value
                    If GaugeAnalogOut1.Range.Maximum < AVCMeasuredData.aiPoll4_Scaled Then 'aiPoll4_Scaled = Actuator position
                        GaugeAnalogOut1.Value = GaugeAnalogOut1.Range.Maximum
                        lblAnalogOut1Value.Text = GaugeAnalogOut1.Range.Maximum
                    Else
                        GaugeAnalogOut1.Value = AVCMeasuredData.aiPoll4_Scaled
                        lblAnalogOut1Value.Text = AVCMeasuredData.aiPoll4_Scaled
                    End If
            End Select

        Catch ex As Exception 'Catches Different Errors and notifies user with possible solutions.
            If InStr(ex.Message, "A device attached to the system") <> 0 Then
                ClearTxBuffer()
                ClearRxBuffer()
                frmCommunications.SerialPort1.Dispose()
                frmCommunications.rxBuff = ""
                frmCommunications.SerialPort1.Close()
                MsgBox(ex.Message)
                MsgBox("Insight Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            If DebugModeFlag Then
                tmrUpdateData.Enabled = False
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
                tmrUpdateData.Enabled = True
            End If
        End Try
    End Sub


    Public Sub AnalogOutput2GaugeCode()
        Try
            'Checks for Analog Output Values of 0
            If Val(AVCConfiguration.aoScale2_FullScaleOutput) < 1 Then
                AVCConfiguration.aoScale2_FullScaleOutput = "1"
            End If

            'Changes the setting stored for the Max Gauge Value for Analog Output 2 based on Settings
            If AVCConfiguration.aoDataSource2 = 1 Then
                GAO2max = ConvertCfmToUiUnits(Val(AVCConfiguration.aoScale2_FullScaleOutput))
            ElseIf AVCConfiguration.aoDataSource2 = 2 Then
                GAO2max = ConvertFpmToUiVelUnits(Val(AVCConfiguration.aoScale2_FullScaleOutput))
            Else
                GAO2max = Val(AVCConfiguration.aoScale2_FullScaleOutput)
            End If
            ' The range must be set before the Select Case, because every branch caps its value
            ' against Range.Maximum.
            GaugeAnalogOut2.Range = New NationalInstruments.UI.Range(0, GAO2max)

            'Changes the name of the Analog Out 2 Gauge and updates it's value based on
            'what setting is selected for the Analog Out 2 source
            Select Case AVCConfiguration.aoDataSource2
                Case 0 ' Analog Output 2 Shuts Off Signal
                    txtAnalogOut2Source.Text = "OFF"
                    Label23.Text = "%" 'Unit Name

                    'Sets Gauge OFF Value if higher than 0%
                    If GaugeAnalogOut2.Range.Maximum < AVCConfiguration.aoOffValue2 Then
                        GaugeAnalogOut2.Value = GaugeAnalogOut2.Range.Maximum
                        lblAnalogOut2Value.Text = GaugeAnalogOut2.Range.Maximum
                    Else
                        GaugeAnalogOut2.Value = AVCConfiguration.aoOffValue2
                        lblAnalogOut2Value.Text = AVCConfiguration.aoOffValue2
                    End If
                Case 1 ' Analog Output 2 Displays Flow
                    txtAnalogOut2Source.Text = "MEASURED VOL." 'Change name on gauge
                    Label23.Text = "Vol." 'Unit Name

                    'Checks to see if the current flow is greater than gauge max value.  If so, sets flow to gauge max value
                    If GaugeAnalogOut2.Range.Maximum < ConvertCfmToUiUnits(AVCMeasuredData.flow) Then
                        GaugeAnalogOut2.Value = GaugeAnalogOut2.Range.Maximum
                        lblAnalogOut2Value.Text = GaugeAnalogOut2.Range.Maximum
                    Else
                        GaugeAnalogOut2.Value = ConvertCfmToUiUnits(AVCMeasuredData.flow)
                        lblAnalogOut2Value.Text = ConvertCfmToUiUnits(AVCMeasuredData.flow)
                    End If

                Case 2
                    txtAnalogOut2Source.Text = "FACE VELOCITY" 'Change name on gauge
                    Label23.Text = "Vel." 'Unit Name

                    'Checks to see if the current flow is greater than gauge max value.  If so, sets flow to gauge max value
                    If GaugeAnalogOut2.Range.Maximum < ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2) Then
                        GaugeAnalogOut2.Value = GaugeAnalogOut2.Range.Maximum
                        lblAnalogOut2Value.Text = GaugeAnalogOut2.Range.Maximum
                    Else
                        GaugeAnalogOut2.Value = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)
                        lblAnalogOut2Value.Text = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)
                    End If
                Case 3 ' Analog Output 2 Displays Sash Position in inches
                    txtAnalogOut2Source.Text = "SASH %OPEN" 'Change name on gauge
                    Label23.Text = "%Open" 'Unit Name

                    'Checks to see if the current psh is greater than gauge max value.  If so, sets psh to gauge max value
                    If GaugeAnalogOut2.Range.Maximum < AVCMeasuredData.pidFlow_SashOpenPercent Then
                        GaugeAnalogOut2.Value = GaugeAnalogOut2.Range.Maximum
                        lblAnalogOut2Value.Text = GaugeAnalogOut2.Range.Maximum
                    Else
                        GaugeAnalogOut2.Value = AVCMeasuredData.pidFlow_SashOpenPercent
                        lblAnalogOut2Value.Text = AVCMeasuredData.pidFlow_SashOpenPercent
                    End If
                Case 4 ' Analog Output 2 Displays Actuator Position as a percentage(%)
                    txtAnalogOut2Source.Text = "VALVE %OPEN" 'Change name on gauge
                    Label23.Text = "%Open" 'Unit Name

                    'Checks to see if the current psh is greater than gauge max value.  If so, sets psh to gauge max value
                    If GaugeAnalogOut2.Range.Maximum < AVCMeasuredData.aiPoll4_Scaled Then 'aiPoll4_Scaled = Actuator position
                        GaugeAnalogOut2.Value = GaugeAnalogOut2.Range.Maximum
                        lblAnalogOut2Value.Text = GaugeAnalogOut2.Range.Maximum
                    Else
                        GaugeAnalogOut2.Value = AVCMeasuredData.aiPoll4_Scaled
                        lblAnalogOut2Value.Text = AVCMeasuredData.aiPoll4_Scaled
                    End If
            End Select

        Catch ex As Exception 'Catches Different Errors and notifies user with possible solutions.
            ' This message text is the only thing that identifies a lost serial device. The port
            ' is torn down and the user is told to restart, because communication cannot resume
            ' from here.
            If InStr(ex.Message, "A device attached to the system") <> 0 Then
                ClearTxBuffer()
                ClearRxBuffer()
                frmCommunications.SerialPort1.Dispose()
                frmCommunications.rxBuff = ""
                frmCommunications.SerialPort1.Close()
                MsgBox(ex.Message)
                MsgBox("Insight Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            ' The update timer is stopped while the debug boxes are open so its ticks do not stack
            ' more dialogs. It is re-enabled afterwards whatever its earlier state.
            If DebugModeFlag Then
                tmrUpdateData.Enabled = False
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
                tmrUpdateData.Enabled = True
            End If
        End Try
    End Sub


    Public Sub GaugeAirVelocityCode()
        Try
            ' The velocity meter always spans 0 to 200 fpm, shown in the user's velocity units.
            GaugeAirVelocity.Range = New NationalInstruments.UI.Range(0, ConvertFpmToUiVelUnits(200))
        Catch ex As Exception 'Catches Different Errors and notifies user with possible solutions.
            If InStr(ex.Message, "A device attached to the system") <> 0 Then
                ClearTxBuffer()
                ClearRxBuffer()
                frmCommunications.SerialPort1.Dispose()
                frmCommunications.rxBuff = ""
                frmCommunications.SerialPort1.Close()
                MsgBox(ex.Message)
                MsgBox("Insight Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            If DebugModeFlag Then
                tmrUpdateData.Enabled = False
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
                tmrUpdateData.Enabled = True
            End If
        End Try
    End Sub
#End Region

#Region "Calculation Functions"
    ''' <summary>
    ''' Trimmed moving average of the last twelve flow readings. CfmAvgPt must hold indices 1 to 12,
    ''' and index 0 is never used.
    ''' </summary>
    Public Sub CalcCfmAvg()
        Dim x As Integer

        CfmAvgPtHigh = 0
        CfmAvgPtLow = 100000
        CfmAvgPtTotal = 0

        ' Shifting runs from the top down so each slot is copied before it is overwritten. Index 1
        ' receives the newest reading.
        For x = 12 To 2 Step -1
            CfmAvgPt(x) = CfmAvgPt(x - 1)
        Next
        CfmAvgPt(1) = Val(AVCMeasuredData.flow)

        For x = 1 To 12
            If CfmAvgPt(x) > CfmAvgPtHigh Then CfmAvgPtHigh = CfmAvgPt(x)
            If CfmAvgPt(x) < CfmAvgPtLow Then CfmAvgPtLow = CfmAvgPt(x)
            CfmAvgPtTotal = CfmAvgPtTotal + CfmAvgPt(x)
        Next

        ' Dropping the highest and lowest samples leaves ten, hence the division by 10. For
        ' example, ten readings of 100 plus 90 and 130 give (1220 - 220) / 10 = 100. The result is
        ' rounded into an Integer.
        CfmAvg = (CfmAvgPtTotal - (CfmAvgPtHigh + CfmAvgPtLow)) / 10
    End Sub
#End Region

#Region "Double Clicks"

    Private Sub Label9_DoubleClick(sender As Object, e As EventArgs) Handles Label9.DoubleClick, AurflowUnitsToolStripMenuItem.Click
        ShowUiWindow("frmUnitsSelect", 0, 0)
    End Sub

    Private Sub Label25_DoubleClick(sender As Object, e As EventArgs) Handles Label25.DoubleClick
        ShowUiWindow("frmUnitsSelect", 0, 0)
    End Sub

    Private Sub lblDisplaySetpoint_DoubleClick(sender As Object, e As EventArgs) Handles lblDisplaySetpoint.DoubleClick, GaugeControlSetpoint.DoubleClick, cmdAirflowSetpointSource.Click
        ShowUiWindow("frmSelectSetpointInput", 0, 0)
    End Sub

    Private Sub lblDisplayFVSetpoint_DoubleClick(sender As Object, e As EventArgs) Handles lblDisplayFVSetpoint.DoubleClick, ConfigureControlSetpointsToolStripMenuItem.Click
        ShowUiWindow("frmConfigureControlSetpoints", 0, 0)
    End Sub

    Private Sub ActuatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActuatorToolStripMenuItem.Click
        Dim Response As MsgBoxResult

        Response = MsgBox("Please complete the Actuator Adaption Routine by pressing the Green Adaption Button on the actuator." & vbNewLine _
                          & vbNewLine _
                          & "Click the OK button once the Adaption has been completed or" & vbNewLine _
                          & vbNewLine _
                          & "Click the Cancel button to return to the Main Dashboard", MsgBoxStyle.OkCancel, "Confirm Actuator Adaption")
        ' Cancel or closing the box leaves without opening the feedback adjustment.
        If Response <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        ShowUiWindow("frmActuatorPositionFeedbackAdjust", 0, 0)
    End Sub

    Private Sub frmMainUI_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        CheckForServiceBulletins()
    End Sub

    Private Sub frmMainUI_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CheckForServiceBulletins()
    End Sub

    ''' <summary>
    ''' MouseMove calls this very often, so FirmwareUpdateMessage is set before the check and the
    ''' bulletin check runs at most once.
    ''' </summary>
    Sub CheckForServiceBulletins()
        Dim SaveDisableControllerDataRequests As Boolean
        Dim SaveAutopollEnable As Boolean
        SaveDisableControllerDataRequests = DisableControllerDataRequests 'Saves current value so it can be restored
        SaveAutopollEnable = AutopollEnable 'Saves current value so it can be restored
        ' Controller polling is suspended during the check. The saved flags are restored
        ' afterwards rather than forced on, so an earlier pause stays in effect.
        DisableControllerDataRequests = True
        AutopollEnable = False
        If FirmwareUpdateMessage = False Then
            FirmwareUpdateMessage = True
            CheckForVersionServiceBulletin(FirmwareLevelTest)
        End If
        DisableControllerDataRequests = SaveDisableControllerDataRequests 'Restores previous value
        AutopollEnable = SaveAutopollEnable 'Restores previous value
    End Sub
#End Region

    Private Sub SelectToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SelectToolStripMenuItem.Click
        ' The timer is paused while the modal colour dialog is open.
        tmrUpdateData.Enabled = False
        Dim ColorSelect As New ColorDialog
        ColorSelect.Color = MainGuageNeedleOverRangeColor
        ' On Cancel the dialog keeps the preset colour, so the stored setting is rewritten
        ' unchanged.
        ColorSelect.ShowDialog()
        MainGuageNeedleOverRangeColor = ColorSelect.Color
        My.Settings.MainGuageNeedleOverRangeColor = ColorSelect.Color
        tmrUpdateData.Enabled = True
    End Sub
    Private Sub SelectToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SelectToolStripMenuItem1.Click
        tmrUpdateData.Enabled = False
        Dim ColorSelect As New ColorDialog
        ColorSelect.Color = MainGuageDigitalFlowMeasurementOverRangeColor
        ColorSelect.ShowDialog()
        MainGuageDigitalFlowMeasurementOverRangeColor = ColorSelect.Color
        My.Settings.MainGuageDigitalFlowMeasurementOverRangeColor = ColorSelect.Color
        tmrUpdateData.Enabled = True
    End Sub
    Private Sub DefaultToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DefaultToolStripMenuItem.Click
        MainGuageNeedleOverRangeColor = Color.Gray
        My.Settings.MainGuageNeedleOverRangeColor = Color.Gray
    End Sub
    Private Sub DefaultToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles DefaultToolStripMenuItem1.Click
        MainGuageDigitalFlowMeasurementOverRangeColor = Color.Gray
        My.Settings.MainGuageDigitalFlowMeasurementOverRangeColor = Color.Gray
    End Sub

    Private Sub lblHibernateModeActiveWarning_DoubleClick(sender As Object, e As System.EventArgs) Handles lblHibernateModeActiveWarning.DoubleClick
        If AVCConfiguration.HibernateMode Then
            MsgBox("Press Purge or Raise Hood Sash to Deactivate Hibername Mode", MsgBoxStyle.OkOnly, "Hibernate Mode Active")
        End If
    End Sub
    Private Sub RunInDemoModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RunInDemoModeToolStripMenuItem.Click
        ConfigDemoMode()
    End Sub
    Sub ConfigDemoMode()
        ' The prompt opens at the mouse position.
        Dim response = InputBox("Please Enter An Airflow Multiplier Value (0 to 10)." & vbCrLf & vbCrLf _
                                & "    Enter 0 To Exit Demo Mode.", _
                                "Demo Mode Setup", "0", MousePosition.X, MousePosition.Y)
        ' Cancel returns an empty string, which is treated as 0 and leaves demo mode.
        If response = "" Then response = "0"
        ' Val reads only a leading number, so text such as "abc" becomes 0 and exits demo mode.
        ' Values are clamped to the range 0 to 10.
        If Val(response) > 10 Then
            response = "10"
        ElseIf Val(response) < 0 Then
            response = "0"
        End If
        If Val(response) = 0 Then
            lblDemoMode.Visible = False
            frmCommunications.SendMessage("demoMode= 0,1" & vbCr)
        Else
            lblDemoMode.Visible = True
            ' Invariant culture keeps a period as the decimal separator on every locale. For
            ' example, 2.5 is sent as "demoMode= 1, 2.5" followed by a carriage return.
            frmCommunications.SendMessage("demoMode= 1, " & Val(response).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCr)
        End If
    End Sub

    Private Sub lblDemoMode_Click(sender As Object, e As System.EventArgs) Handles lblDemoMode.Click
        ConfigDemoMode()
    End Sub

End Class
