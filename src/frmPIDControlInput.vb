''' <summary>
''' Dialog for the controller's flow tuning values. Each text box is filled from
''' AVCConfiguration until the user edits it, and edits are sent only by Update Controller.
''' </summary>
Public Class frmPIDControlInput
    ''' <summary>
    ''' Per-box flags indexed by text box: 0 offset, 1 deadband, 2 P, 3 I, 5 upper limit, 6 lower
    ''' limit, 7 closed-valve setpoint. True lets RefreshScreenData overwrite the box from
    ''' AVCConfiguration. False keeps a pending user edit in place.
    ''' </summary>
    Dim OkTc(10) As Boolean
    Private Sub frmPIDControlInput_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' The dialog closes itself whenever it loses focus, unless frmCommunications.SnipIt is
        ' True.
        If frmCommunications.SnipIt = False Then
            Me.Close()
        End If
    End Sub
    Private Sub frmPIDControlInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Index As Integer
        ' All flags start True so the first refresh fills every box. The Update buttons stay
        ' hidden until a KeyDown handler shows them.
        For Index = 0 To 10
            OkTc(Index) = True
        Next
        Call RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub
    ''' <summary>
    ''' Sends every editable value in one pass, not only the boxes that were edited.
    ''' </summary>
    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click
        Dim AutoPollLocal As Boolean
        Dim DisableDataLocal As Boolean
        ' Both polling flags are saved and forced off for the three sends below, then restored at
        ' the end so the dialog leaves them as it found them.
        DisableDataLocal = DisableControllerDataRequests
        AutoPollLocal = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        ' Messages go out in a fixed order: bias setpoint, then the flPid list, then actLimit.
        ' Each one ends with a carriage return.
        frmCommunications.SendMessage("cfmBiasSet= " & ConvertUiUnitsToCfm(txtSetpointOffset.Text) & vbCr)
        ' The deadband is clamped into 0..MaxFlowControlDeadband and written back to the box, so
        ' the screen shows the value that is actually sent. Val turns empty or non-numeric text
        ' into 0.
        If Val(txtControlDeadband.Text) > MaxFlowControlDeadband Then
            txtControlDeadband.Text = MaxFlowControlDeadband
        End If
        If Val(txtControlDeadband.Text) < 0 Then
            txtControlDeadband.Text = 0
        End If
        frmCommunications.SendMessage("flPid= " & Str(Val(txtPidP.Text) / Pmult) & "," & _
                                                  Str(Val(txtPidI.Text) / Imult) & "," & _
                                                  txtPidD.Text & "," & _
                                                  AVCConfiguration.flPid_A & "," & _
                                                  Str(Val(txtControlDeadband.Text) / 100) & "," & _
                                                  AVCConfiguration.flPid_BACnetPrioLevel & "," & _
                                                  ConvertUiUnitsToCfm(txtClosedValveMinCfmMinSetpoint.Text) & vbCr)
        ' The lower limit comes before the upper limit in this message. The two actuator fault
        ' settings are passed through from AVCConfiguration.
        frmCommunications.SendMessage("actLimit=" & txtLowerLimit.Text & "," & _
                                               txtUpperLimit.Text & "," & _
                                               AVCConfiguration.actLimit_ActuatorFaultDevPercent & "," & _
                                               AVCConfiguration.actLimit_ActuatorFaltInDelay & vbCr)
        ' Raised on every send, whether or not any value actually changed.
        NeedToCommitToFlash = True

        cmdUpdateController.Visible = False
        cmdUpdateScreen.Visible = False
        Dim Index As Integer
        ' Resetting the flags hands the boxes back to RefreshScreenData. This handler does not
        ' refresh, so the typed text stays until the next refresh replaces it with
        ' AVCConfiguration's values.
        For Index = 0 To 10
            OkTc(Index) = True
        Next

        ' White clears the yellow edit marker. txtPidD is not listed because it has no KeyDown
        ' handler here and never turns yellow.
        txtSetpointOffset.BackColor = Color.White
        txtControlDeadband.BackColor = Color.White
        txtPidP.BackColor = Color.White
        txtPidI.BackColor = Color.White
        txtUpperLimit.BackColor = Color.White
        txtLowerLimit.BackColor = Color.White
        txtClosedValveMinCfmMinSetpoint.BackColor = Color.White

        ' Restores the polling state saved at the start.
        DisableControllerDataRequests = DisableDataLocal
        AutopollEnable = AutoPollLocal
    End Sub

    ''' <summary>
    ''' KeyDown fires for every key, including arrows and Tab. So any key press marks the offset box
    ''' as edited (flag 0), turns it yellow and stops refreshes from overwriting it.
    ''' </summary>
    Private Sub txtSetpointOffset_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSetpointOffset.KeyDown
        OkTc(0) = False
        txtSetpointOffset.BackColor = Color.Yellow
        ' The buttons appear only while the serial port is open. Update Controller also needs
        ' KeyOption16 to be False, while Update Screen does not.
        If frmCommunications.SerialPort1.IsOpen = True Then
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
            cmdUpdateScreen.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the offset box, using flag 1.
    ''' </summary>
    Private Sub txtControlDeadband_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtControlDeadband.KeyDown
        OkTc(1) = False
        txtControlDeadband.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen = True Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtPidP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPidP.KeyDown
        OkTc(2) = False
        txtPidP.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen = True Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub
    Private Sub txtPidI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPidI.KeyDown
        OkTc(3) = False
        txtPidI.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen = True Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Flags 5 and 6 track the upper and lower limit boxes, following the same pattern.
    ''' </summary>
    Private Sub txtUpperLimit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUpperLimit.KeyDown
        OkTc(5) = False
        txtUpperLimit.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen = True Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtLowerLimit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLowerLimit.KeyDown
        OkTc(6) = False
        txtLowerLimit.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen = True Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Discards pending edits: setting every flag to True lets RefreshScreenData overwrite all
    ''' boxes with AVCConfiguration's values.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        Dim Index As Integer
        For Index = 0 To 10
            OkTc(Index) = True
        Next
        Call RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub
    ''' <summary>
    ''' Reads AVCConfiguration and fills only the boxes whose flag is True. It never sends anything
    ''' to the controller.
    ''' </summary>
    Friend Sub RefreshScreenData()
        Try
            Label8.Text = UiUnitsText
            Label15.Text = UiUnitsText

            ' avSet values 3 and 4 make the setpoint offset box read-only and silver. Any other
            ' value makes it editable.
            If AVCConfiguration.avSet = 4 Then
                txtSetpointOffset.Enabled = False
                txtSetpointOffset.ReadOnly = True
                txtSetpointOffset.BackColor = Color.Silver
            ElseIf AVCConfiguration.avSet = 3 Then
                txtSetpointOffset.Enabled = False
                txtSetpointOffset.ReadOnly = True
                txtSetpointOffset.BackColor = Color.Silver
            Else
                txtSetpointOffset.Enabled = True
                txtSetpointOffset.ReadOnly = False
                txtSetpointOffset.BackColor = Color.WhiteSmoke
            End If

            ' With the port closed no box is filled, so each text keeps whatever it held before.
            If frmCommunications.SerialPort1.IsOpen = True Then
                If OkTc(0) = True Then
                    txtSetpointOffset.Text = ConvertCfmToUiUnits(AVCConfiguration.cfmBiasSet)
                    txtSetpointOffset.BackColor = Color.White
                End If
                If OkTc(1) = True Then
                    ' flPid_B is shown as a percent, so 0.25 shows as 25.
                    ' cmdUpdateController_Click divides by 100 on the way back.
                    txtControlDeadband.Text = Str(Val(AVCConfiguration.flPid_B) * 100)
                    txtControlDeadband.BackColor = Color.White
                End If
                If OkTc(2) = True Then
                    ' P is multiplied by Pmult for display and rounded to two decimals by the
                    ' "#.00" format. The click handler divides by the same multiplier.
                    txtPidP.Text = Str(Format(Val(AVCConfiguration.flPid_P) * Pmult, "#.00"))
                    txtPidP.BackColor = Color.White
                End If
                If OkTc(3) = True Then
                    ' Same scaling as P, using Imult.
                    txtPidI.Text = Str(Format(Val(AVCConfiguration.flPid_I) * Imult, "#.00"))
                    txtPidI.BackColor = Color.White
                End If
                If OkTc(5) = True Then
                    ' The actuator limits are shown as stored, without scaling.
                    txtUpperLimit.Text = AVCConfiguration.actLimit_high
                    txtUpperLimit.BackColor = Color.White
                End If
                If OkTc(6) = True Then
                    txtLowerLimit.Text = AVCConfiguration.actLimit_lo
                    txtLowerLimit.BackColor = Color.White
                End If
                If OkTc(7) = True Then
                    ' Converted from cfm into the current UI units. The click handler converts
                    ' back with ConvertUiUnitsToCfm before sending.
                    txtClosedValveMinCfmMinSetpoint.Text = ConvertCfmToUiUnits(AVCConfiguration.flPid_ValveCloseStPt)
                    txtClosedValveMinCfmMinSetpoint.BackColor = Color.White
                End If
            End If

        Catch ex As Exception
            ' An error whose message contains this phrase closes the port and empties the receive
            ' buffer. It then tells the user to restart and closes frmCommunications.
            If InStr(ex.Message, "A device attached to the system") Then
                frmCommunications.SerialPort1.Close()
                frmCommunications.rxBuff = ""
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            ' In debug mode any exception, including the one above, also shows its message and
            ' stack trace.
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same edit-marking pattern, using flag 7 for the closed-valve setpoint box.
    ''' </summary>
    Private Sub txtClosedValveMinCfmMinSetpoint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClosedValveMinCfmMinSetpoint.KeyDown
        OkTc(7) = False
        txtClosedValveMinCfmMinSetpoint.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen = True Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtControlDeadband_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtControlDeadband.KeyPress
        ' Only digits, Enter (13) and Backspace (8) pass this filter. Any other typed character
        ' beeps and is dropped by setting e.Handled.
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtSetpointOffset_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSetpointOffset.KeyPress
        ' The offset box also accepts the minus sign (45), so a negative bias can be typed.
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 45 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same digit filter as the deadband box.
    ''' </summary>
    Private Sub txtPidP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPidP.KeyPress
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtPidI_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPidI.KeyPress
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtUpperLimit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUpperLimit.KeyPress
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtLowerLimit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLowerLimit.KeyPress
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as the other boxes.
    ''' </summary>
    Private Sub txtClosedValveMinCfmMinSetpoint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClosedValveMinCfmMinSetpoint.KeyPress
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub
End Class
