' Shows the controller's airflow settings next to its live sensor readings and sends edited
' settings back over the serial link. RefreshScreenData fills the setting boxes from
' AVCConfiguration, clears the edit marks, hides the update controls and then shows the live
' values from AVCMeasuredData. The timer repeats only the live part, and only while the form is
' active. A key press in a setting box marks it and shows the update controls. The update command
' sends every row, restores the polling flags, flags the settings for flash and then refreshes.
Partial Public Class frmAirflow
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtSensor4MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor3MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor2MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor1MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtMeasuredFlow As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2CfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents txtSensorPair1CfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2FullScaleCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtSensorPair1FullScaleCfm As System.Windows.Forms.TextBox
    Friend WithEvents cmdUpdateControllerView As System.Windows.Forms.Button
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Enabled in Activated and disabled in Deactivate, so readings are redrawn only while this
    ''' form has focus.
    ''' </summary>
    Friend WithEvents tmrUpdateData As System.Windows.Forms.Timer
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtTotalHz As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmsLFECcutoff As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents csmConfigLFECLowThresholdValues As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair1LfecPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2LfecPercent As System.Windows.Forms.TextBox
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' RefreshScreenData sets its visibility from the active sensor count, and that visibility also
    ''' decides whether pair 2's full scale counts in the total.
    ''' </summary>
    Friend WithEvents pnlValve2 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtAvcFullScale As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlEnable As System.Windows.Forms.Panel

    ''' <summary>
    ''' The boxes are filled before the timer starts, so the first tick never lands on an empty
    ''' screen. The count goes up here and down in Deactivate, so MeasurementDisplayWindowOpen stays
    ''' balanced across repeated focus changes.
    ''' </summary>
    Private Sub frmAirflow_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        RefreshScreenData()
        MeasurementDisplayWindowOpen = MeasurementDisplayWindowOpen + 1
        tmrUpdateData.Enabled = True
    End Sub

    ''' <summary>
    ''' Clicking or double-clicking the bare form reloads everything, which drops any unsent edit
    ''' just as Cancel Change does.
    ''' </summary>
    Private Sub frmAirflow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        RefreshScreenData()
    End Sub
    Private Sub frmAirflow_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        tmrUpdateData.Enabled = False
        MeasurementDisplayWindowOpen = MeasurementDisplayWindowOpen - 1
    End Sub

    Private Sub frmAirflow_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        RefreshScreenData()
    End Sub

    ' Cancel Change is a refresh too: RefreshScreenData puts the boxes back as last read, white,
    ' and hides the Update controls.
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click, RefreshScreen.Click, cmdUpdateScreen.Click
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' The settings as ParsesData last stored them, then the live readings. Edits not sent are
    ''' dropped.
    ''' </summary>
    Friend Sub RefreshScreenData()
        ' With the port closed, no box is touched and autopolling is switched off, so the screen
        ' keeps whatever it last showed.
        If frmCommunications.SerialPort1.IsOpen Then
            With AVCConfiguration
                txtCh1LowHz.Text = .cfmCalCh1LoHz
                txtCh1LowCfm.Text = .cfmCalCh1LoCfm
                txtCh1HighHz.Text = .cfmCalCh1HighHz
                txtCh1HighCfm.Text = .cfmCalCh1HighCfm
                txtCh2LowHz.Text = .cfmCalCh2LoHz
                txtCh2LowCfm.Text = .cfmCalCh2LoCfm
                txtCh2HighHz.Text = .cfmCalCh2HighHz
                txtCh2HighCfm.Text = .cfmCalCh2HighCfm
                txtNumberOfActiveSensors.Text = .actCh
                txtSensor1AmplitudeThreshold.Text = .hyst1
                txtSensor2AmplitudeThreshold.Text = .hyst2
                txtSensor3AmplitudeThreshold.Text = .hyst3
                txtSensor4AmplitudeThreshold.Text = .hyst4
                ' fCut is the cutoff of each sensor pair, shown as the pair's LFEC %.
                txtSensorPair1LfecPercent.Text = .fCut1
                txtSensorPair2LfecPercent.Text = .fCut2
                txtFlowFactor.Text = .flFact
                txtFlowUnits.Text = .flUnits1
                txtSensor1LfecOnAt.Text = .lfecOn1
                txtSensor2LfecOnAt.Text = .lfecOn2
                txtSensor3LfecOnAt.Text = .lfecOn3
                txtSensor4LfecOnAt.Text = .lfecOn4
                txtSensor1LfecOffAt.Text = .lfecOff1
                txtSensor2LfecOffAt.Text = .lfecOff2
                txtSensor3LfecOffAt.Text = .lfecOff3
                txtSensor4LfecOffAt.Text = .lfecOff4
                ' The controller holds the adjustment as a fraction; the screen shows percent.
                txtSensorPair1CfmAdjust.Text = Val(.adjCfm1) * 100
                txtSensorPair2CfmAdjust.Text = Val(.adjCfm2) * 100
                txtSensorPair1FullScaleCfm.Text = .maxCfm1
                txtSensorPair2FullScaleCfm.Text = .maxCfm2
                ' Sensor pair 3 and 4 is shown only with more than two active sensors, and only
                ' then counts in the full scale (as in frmCfmAdjust).
                pnlValve2.Visible = Val(.actCh) > 2
                ' For example, with maxCfm1 1000, maxCfm2 800 and actCh 4, the total is 1800; with
                ' actCh 2 it is 1000. The panel's visibility is read back here, just after it is
                ' set, so the two always agree.
                txtAvcFullScale.Text = Val(.maxCfm1) + If(pnlValve2.Visible, Val(.maxCfm2), 0)
            End With
            ' Setting Text in code raises no KeyDown, so after this the screen shows no setting as
            ' changed.
            ClearEditMarks(Me)
            ' These controls stay hidden until the next key press in a setting box brings them
            ' back.
            cmdUpdateScreen.Visible = False
            cmdUpdateControllerView.Visible = False
            UpdateController.Visible = False
            ' The tick handler is called directly so readings appear at once, without waiting for
            ' the first interval.
            tmrUpdateData_Tick(Me, EventArgs.Empty)
        Else
            AutopollEnable = False
        End If
    End Sub

    ''' <summary>
    ''' Only the live readings, so a box being edited keeps what was typed.
    ''' </summary>
    Private Sub tmrUpdateData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdateData.Tick
        With AVCMeasuredData
            txtSensor1MeasuredHz.Text = .rawHz1
            txtSensor2MeasuredHz.Text = .rawHz2
            txtSensor3MeasuredHz.Text = .rawHz3
            txtSensor4MeasuredHz.Text = .rawHz4
            ' For example, readings "12.5", "10", "0" and "" give 22.5, because Val turns blank or
            ' non-numeric text into 0.
            txtTotalHz.Text = Val(.rawHz1) + Val(.rawHz2) + Val(.rawHz3) + Val(.rawHz4)
            txtMeasuredFlow.Text = .flow
        End With
    End Sub

    ''' <summary>
    ''' Sends every row this screen shows, each in the field order ParsesData reads it back; fields
    ''' the screen does not show go back as last read. The replies are stored, then shown.
    ''' </summary>
    Private Sub cmdUpdateControllerView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateControllerView.Click, UpdateController.Click
        ' Both flags are saved before being forced off, so a caller that had polling disabled
        ' still has it disabled afterwards.
        Dim SaveDisableControllerDataRequests As Boolean = DisableControllerDataRequests
        Dim SaveAutopollEnable As Boolean = AutopollEnable

        ' Polling is held off while the rows go out, then put back as it was.
        DisableControllerDataRequests = True
        AutopollEnable = False
        With frmCommunications
            ' The leading 0 or 1 picks the calibration channel: 0 goes with the Ch1 boxes and 1
            ' with the Ch2 boxes. Each row ends in a carriage return, and each box's text goes out
            ' exactly as typed.
            .SendMessage("cfmCal=0," & txtCh1LowHz.Text & "," & txtCh1LowCfm.Text & "," & txtCh1HighHz.Text & "," & txtCh1HighCfm.Text & vbCr)
            .SendMessage("cfmCal=1," & txtCh2LowHz.Text & "," & txtCh2LowCfm.Text & "," & txtCh2HighHz.Text & "," & txtCh2HighCfm.Text & vbCr)
            ' This count is what RefreshScreenData later compares against 2 to decide whether
            ' sensor pair 2 is shown.
            .SendMessage("actCh=" & txtNumberOfActiveSensors.Text & vbCr)
            .SendMessage("hyst=" & txtSensor1AmplitudeThreshold.Text & "," & txtSensor2AmplitudeThreshold.Text & "," & txtSensor3AmplitudeThreshold.Text & "," & txtSensor4AmplitudeThreshold.Text & vbCr)
            .SendMessage("fCut=" & txtSensorPair1LfecPercent.Text & "," & txtSensorPair2LfecPercent.Text & vbCr)
            .SendMessage("flFact=" & txtFlowFactor.Text & vbCr)
            ' Only the first field comes from the screen. The velocity unit and both display
            ' fields are sent back as last read, so this row does not change them.
            .SendMessage("flUnits=" & txtFlowUnits.Text & "," & AVCConfiguration.velUnits1 & "," & AVCConfiguration.flUnits1Display & "," & AVCConfiguration.velUnits1Display & vbCr)
            .SendMessage("lfecOn=" & txtSensor1LfecOnAt.Text & "," & txtSensor2LfecOnAt.Text & "," & txtSensor3LfecOnAt.Text & "," & txtSensor4LfecOnAt.Text & vbCr)
            .SendMessage("lfecOff=" & txtSensor1LfecOffAt.Text & "," & txtSensor2LfecOffAt.Text & "," & txtSensor3LfecOffAt.Text & "," & txtSensor4LfecOffAt.Text & vbCr)
            ' Percent on the screen, a fraction to the controller, as frmCfmAdjust sends it.
            .SendMessage("adjCfm=" & Str(Val(txtSensorPair1CfmAdjust.Text) / 100) & "," & Str(Val(txtSensorPair2CfmAdjust.Text) / 100) & vbCr)
            .SendMessage("maxCfm=" & txtSensorPair1FullScaleCfm.Text & "," & txtSensorPair2FullScaleCfm.Text & vbCr)
        End With
        ' These are restored before the refresh. RefreshScreenData still turns autopolling off if
        ' the port has closed in the meantime.
        DisableControllerDataRequests = SaveDisableControllerDataRequests
        AutopollEnable = SaveAutopollEnable

        ' Sent, but only marked here for saving to flash.
        NeedToCommitToFlash = True
        ' The boxes are reloaded from AVCConfiguration, not from what was just typed.
        RefreshScreenData()
    End Sub

    ' A typed setting turns yellow and brings up Cancel Change and Update Controller.
    Private Sub txtSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        txtCh1HighCfm.KeyDown, txtCh1HighHz.KeyDown, txtCh1LowCfm.KeyDown, txtCh1LowHz.KeyDown, txtCh2HighCfm.KeyDown, txtCh2HighHz.KeyDown, _
        txtCh2LowCfm.KeyDown, txtCh2LowHz.KeyDown, txtFlowFactor.KeyDown, txtFlowUnits.KeyDown, txtNumberOfActiveSensors.KeyDown, _
        txtSensor1AmplitudeThreshold.KeyDown, txtSensor1LfecOffAt.KeyDown, txtSensor1LfecOnAt.KeyDown, txtSensor2AmplitudeThreshold.KeyDown, _
        txtSensor2LfecOffAt.KeyDown, txtSensor2LfecOnAt.KeyDown, txtSensor3AmplitudeThreshold.KeyDown, txtSensor3LfecOffAt.KeyDown, _
        txtSensor3LfecOnAt.KeyDown, txtSensor4AmplitudeThreshold.KeyDown, txtSensor4LfecOffAt.KeyDown, txtSensor4LfecOnAt.KeyDown, _
        txtSensorPair1CfmAdjust.KeyDown, txtSensorPair1FullScaleCfm.KeyDown, txtSensorPair1LfecPercent.KeyDown, _
        txtSensorPair2CfmAdjust.KeyDown, txtSensorPair2FullScaleCfm.KeyDown, txtSensorPair2LfecPercent.KeyDown
        ' After this call, the button's visibility says whether the update controls should be
        ' shown.
        TestForSerialPort1Open(sender)
        ' The menu item follows the button, so the button and the menu entry always appear
        ' together.
        UpdateController.Visible = cmdUpdateControllerView.Visible
    End Sub

    ''' <summary>
    ''' Holds a typed value in its range: an amplitude threshold 1 to 255 (its tool tip), an equal
    ''' % calibration adjustment within +/- 20 % (Label22).
    ''' </summary>
    Private Sub txtLimited_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        txtSensor1AmplitudeThreshold.KeyUp, txtSensor2AmplitudeThreshold.KeyUp, txtSensor3AmplitudeThreshold.KeyUp, _
        txtSensor4AmplitudeThreshold.KeyUp, txtSensorPair1CfmAdjust.KeyUp, txtSensorPair2CfmAdjust.KeyUp
        ' These defaults are the amplitude-threshold range. Only the two adjustment boxes override
        ' them.
        Dim Low As Double = 1
        Dim High As Double = 255
        If sender Is txtSensorPair1CfmAdjust Or sender Is txtSensorPair2CfmAdjust Then Low = -20 : High = 20
        ' IsNumeric lets partial entries such as "" or "-" through while they are being typed, and
        ' only a complete number outside the range is pulled back. sender is late bound here, so
        ' this relies on every handled control having Text and SelectionStart.
        If IsNumeric(sender.Text) AndAlso (Val(sender.Text) < Low Or Val(sender.Text) > High) Then
            Beep()
            ' For example, typing 300 in a threshold box becomes 255, and typing 25 in an
            ' adjustment box becomes 20. The check runs after every key, so the value is held in
            ' range as it is typed.
            sender.Text = Math.Min(Math.Max(Val(sender.Text), Low), High)
            ' The caret is moved to the end so that further typing follows the clamped value.
            sender.SelectionStart = Len(sender.Text)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing the form also raises Deactivate, which stops the timer and lowers the
        ' open-window count.
        Me.Close()
    End Sub

    Private Sub ControllerInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerInformationToolStripMenuItem.Click
        ' This opens the form picker as a separate window and leaves this form open.
        frmSelectFormToDisplay.Show()
    End Sub

    ' The LFEC % boxes' menu.
    Private Sub csmConfigLFECLowThresholdValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csmConfigLFECLowThresholdValues.Click
        ' This opens the LFEC low-threshold window by name, passing zeros for both of
        ' ShowUiWindow's numeric arguments.
        ShowUiWindow("frmLFECLowThresholdConfig", 0, 0)
    End Sub
End Class
