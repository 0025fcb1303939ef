''' <summary>
''' Shows the controller's per-sensor-pair airflow adjustments and full-scale CFM values and sends
''' edited values back over the serial link. RefreshScreenData fills the boxes from
''' AVCConfiguration, and the combined boxes are derived from pair 1 alone or from both pairs,
''' depending on actCh. A yellow background is the shared "edited" mark: KeyDown handlers set it and
''' reveal the update buttons, cmdUpdateController_Click reads it, and both refresh and send reset
''' it to white. Sending turns the combined values back into per-pair values, checks the full scale,
''' and suspends polling around UpdateControllerAirflow.
''' </summary>
Public Class frmCfmAdjust

    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        Call RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    ''' <summary>
    ''' Boxes are reloaded only while the serial port is open. Adjust factors are stored as
    ''' fractions and shown as percents, so 1.05 displays as 105.
    ''' </summary>
    Friend Sub RefreshScreenData()
        If frmCommunications.SerialPort1.IsOpen Then
            Label29.Text = UiUnitsText
            txtSensorPair1CfmAdjust.Text = AVCConfiguration.adjCfm1 * 100
            txtSensorPair1FullScaleCfm.Text = AVCConfiguration.maxCfm1
            txtSensorPair2CfmAdjust.Text = AVCConfiguration.adjCfm2 * 100
            txtSensorPair2FullScaleCfm.Text = AVCConfiguration.maxCfm2
            ' When actCh is below 3, only pair 1 feeds the combined boxes. Otherwise the combined
            ' adjust is the mean of both pairs and the full scale is their sum: 100 and 110 show
            ' 105, and 800 plus 1200 gives 2000 CFM before conversion to UI units.
            If AVCConfiguration.actCh < 3 Then
                txtCfmAdjust.Text = Val(txtSensorPair1CfmAdjust.Text)
                lblFullScaleCfm.Text = ConvertCfmToUiUnits(Val(txtSensorPair1FullScaleCfm.Text))
            Else
                txtCfmAdjust.Text = ((Val(txtSensorPair1CfmAdjust.Text) + Val(txtSensorPair2CfmAdjust.Text)) / 2)
                lblFullScaleCfm.Text = ConvertCfmToUiUnits(Val(txtSensorPair1FullScaleCfm.Text) + Val(txtSensorPair2FullScaleCfm.Text))
            End If
            txtCfmAdjust.BackColor = Color.White

            ' The valve full-scale calibration panel appears only once frmCommunications reports
            ' BackDoorInitilized.
            If frmCommunications.BackDoorInitilized Then
                pnlVlvFsCalAdj.Visible = True
            Else
                pnlVlvFsCalAdj.Visible = False
            End If

            ' Clearing the yellow marks matters because the send handler treats yellow boxes as
            ' user edits.
            txtSensorPair1CfmAdjust.BackColor = Color.White
            txtSensorPair1FullScaleCfm.BackColor = Color.White
            txtSensorPair2CfmAdjust.BackColor = Color.White
            txtSensorPair2FullScaleCfm.BackColor = Color.White
            cmdUpdateScreen.Visible = False
            cmdUpdateController.Visible = False
        Else
            ' With the port closed, nothing is read and autopolling is switched off, leaving the
            ' boxes unchanged.
            AutopollEnable = False
        End If
    End Sub

    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click

        Dim SaveDisableControllerDataRequests As Boolean
        Dim SaveAutopollEnable As Boolean
        Dim FullScaleRatio1 As Double
        Dim FullScaleRatio2 As Double

        If AVCConfiguration.actCh < 3 Then
            ' In single-channel mode channel 1 takes the totals unless its own box was edited,
            ' and channel 2 is sent as last read.
            If txtSensorPair1CfmAdjust.BackColor <> Color.Yellow Then txtSensorPair1CfmAdjust.Text = txtCfmAdjust.Text
            If txtSensorPair1FullScaleCfm.BackColor <> Color.Yellow Then txtSensorPair1FullScaleCfm.Text = ConvertUiUnitsToCfm(lblFullScaleCfm.Text)
        Else
            ' The new combined full scale is split in the current proportion between the pairs.
            ' With 800 and 1200 the ratios are 2.5 and about 1.667, so a new total of 3000 CFM
            ' gives 1200 and about 1800. Int drops any fraction.
            FullScaleRatio1 = (Val(txtSensorPair1FullScaleCfm.Text) + Val(txtSensorPair2FullScaleCfm.Text)) / Val(txtSensorPair1FullScaleCfm.Text)
            FullScaleRatio2 = (Val(txtSensorPair1FullScaleCfm.Text) + Val(txtSensorPair2FullScaleCfm.Text)) / Val(txtSensorPair2FullScaleCfm.Text)
            ' Both pairs receive the same combined adjust percent.
            txtSensorPair1CfmAdjust.Text = Val(txtCfmAdjust.Text)
            txtSensorPair2CfmAdjust.Text = Val(txtCfmAdjust.Text)
            txtSensorPair1FullScaleCfm.Text = Int(ConvertUiUnitsToCfm(Val(lblFullScaleCfm.Text)) / FullScaleRatio1)
            txtSensorPair2FullScaleCfm.Text = Int(ConvertUiUnitsToCfm(Val(lblFullScaleCfm.Text)) / FullScaleRatio2)
        End If


        ' Only pair 1's full scale is compared with cfmCalCh1HighCfm. On failure nothing is sent
        ' and the yellow marks stay, but any boxes rewritten above keep their new text.
        If Val(txtSensorPair1FullScaleCfm.Text) <= Val(AVCConfiguration.cfmCalCh1HighCfm) Then
            MsgBox("AVC Full Scale must be greater than the High CFM Calibration Point", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Data requests and autopolling are held off while the two messages go out. Their earlier
        ' settings are restored afterwards rather than forced back on.
        SaveDisableControllerDataRequests = DisableControllerDataRequests
        SaveAutopollEnable = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        Call UpdateControllerAirflow()

        DisableControllerDataRequests = SaveDisableControllerDataRequests
        AutopollEnable = SaveAutopollEnable

        NeedToCommitToFlash = True
        txtCfmAdjust.BackColor = Color.White
        txtSensorPair1CfmAdjust.BackColor = Color.White
        txtSensorPair1FullScaleCfm.BackColor = Color.White
        txtSensorPair2CfmAdjust.BackColor = Color.White
        txtSensorPair2FullScaleCfm.BackColor = Color.White
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub
    ''' <summary>
    ''' Sends two carriage-return-terminated commands. The first carries the adjust percents divided
    ''' back to fractions; Str turns 105 into " 1.05", with a leading space. The second carries the
    ''' full-scale texts exactly as they stand in the boxes.
    ''' </summary>
    Private Sub UpdateControllerAirflow()

        frmCommunications.SendMessage("adjCfm=" & Str(Val(txtSensorPair1CfmAdjust.Text) / 100) & "," & Str(Val(txtSensorPair2CfmAdjust.Text) / 100) & vbCr)
        frmCommunications.SendMessage("maxCfm=" & txtSensorPair1FullScaleCfm.Text & "," & txtSensorPair2FullScaleCfm.Text & vbCr)

    End Sub

    ''' <summary>
    ''' Activation refreshes the screen and increments MeasurementDisplayWindowOpen, which
    ''' Deactivate decrements.
    ''' </summary>
    Private Sub frmCfmAdjust_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Call RefreshScreenData()
        MeasurementDisplayWindowOpen += 1
    End Sub

    Private Sub frmCfmAdjust_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Call RefreshScreenData()
    End Sub


    Private Sub frmCfmAdjust_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        MeasurementDisplayWindowOpen -= 1
    End Sub
    Private Sub frmCfmAdjust_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Call RefreshScreenData()
    End Sub

    ''' <summary>
    ''' The buttons are hidden here as well, since RefreshScreenData leaves them untouched when the
    ''' port is closed.
    ''' </summary>
    Private Sub frmCfmAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call RefreshScreenData()

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub


    ''' <summary>
    ''' Any key marks the box as edited. The buttons appear only with the port open, and the
    ''' controller button also requires KeyOption16 to be False.
    ''' </summary>
    Private Sub txtSensorPair1CfmAdjust_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair1CfmAdjust.KeyDown
        txtSensorPair1CfmAdjust.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtSensorPair1FullScaleCfm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair1FullScaleCfm.KeyDown
        txtSensorPair1FullScaleCfm.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtCfmAdjust_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCfmAdjust.KeyDown
        txtCfmAdjust.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtFullScaleCfm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If frmCommunications.SerialPort1.IsOpen Then
            cmdUpdateScreen.Visible = True
            If KeyOption16 = False Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

End Class
