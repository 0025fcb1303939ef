' Runs a controller calibration screen that shows live readings, keeps a trimmed rolling average
' of face velocity, computes an offset from a technician's measured velocity, and sends that
' offset to the controller. While polling is on, each timer tick fetches data, updates the
' averaging buffer, writes the average into txtDisplayedFv and repaints every label. Once the
' technician ends the run and types a measured value, CalcAdj derives the offset and shows the
' Update Controller button, whose handler sends a 13-field "sashDef=" message and can append a CSV
' report row. The IHaveFocus and InModalStep fields decide when ticks are processed and when
' losing activation closes the form.
Imports System.Math
Imports WindowsApplication1.Module1_CommStructures
Imports WindowsApplication1.Module2_PublicFunctions
Imports WindowsApplication1.Module5_UnitsConvert

Public Class frmVelAdjust
    ''' <summary>
    ''' Set on Activated and cleared on Deactivate; timer ticks do nothing while it is False.
    ''' </summary>
    Dim IHaveFocus As Boolean
    ''' <summary>
    ''' Slots 0 to 12 are seeded, but only slots 1 to 12 are shifted and averaged, so slot 0 never
    ''' affects the result.
    ''' </summary>
    Dim FVAvgPt(12) As Integer
    Dim FVAvgPtTotal As Integer
    Dim FVAvg As Integer
    ''' <summary>
    ''' High and low are reset on every tick so that only the current twelve samples are trimmed.
    ''' </summary>
    Dim FVAvgPtHigh As Integer
    Dim FVAvgPtLow As Integer
    Dim PbCounter As Integer
    Dim SashStartPosition As Integer
    Dim ControlOutputStartPosition As Integer
    ''' <summary>
    ''' True while this form's own message boxes or save dialog are open, so the Deactivate they
    ''' cause does not close the form.
    ''' </summary>
    Dim InModalStep As Boolean


    ''' <summary>
    ''' Copies the latest AVCMeasuredData and AVCConfiguration values into labels. Flow and velocity
    ''' values pass through the unit converters; the rest are shown raw.
    ''' </summary>
    Friend Sub RefreshScreenData()
        ' Each refresh with the port open turns the offset box back to white and hides Update
        ' Controller, so during polling every tick undoes what CalcAdj showed.
        If frmCommunications.SerialPort1.IsOpen Then
            txtVelocityAdjust.BackColor = Color.White
            cmdUpdateController.Visible = False
        Else
            AutopollEnable = False
        End If

        lblAiPoll2Scaled.Text = AVCMeasuredData.aiPoll2_Scaled
        lblAiPoll3Scaled.Text = AVCMeasuredData.aiPoll3_Scaled
        lblAiPoll4Scaled.Text = AVCMeasuredData.aiPoll4_Scaled
        lblAiPoll5Scaled.Text = AVCMeasuredData.aiPoll5_Scaled
        lbldiPollFiltered.Text = AVCMeasuredData.diPollFiltered
        lblDoSet.Text = AVCMeasuredData.doSet
        lblRawHz1.Text = AVCMeasuredData.rawHz1
        lblRawHz2.Text = AVCMeasuredData.rawHz2
        lblRawHz3.Text = AVCMeasuredData.rawHz3
        lblRawHz4.Text = AVCMeasuredData.rawHz4
        lblFlow.Text = ConvertCfmToUiUnits(AVCMeasuredData.flow)
        lblPidFlowCfm.Text = AVCMeasuredData.pidFlow_cfm
        lblPidFlowSetpoint.Text = ConvertCfmToUiUnits(AVCMeasuredData.pidFlow_setpoint)
        lblPidFlowOutput.Text = AVCMeasuredData.pidFlow_output
        lblPidFlowFv.Text = AVCMeasuredData.pidFlow_fv
        lblPidFlowFv2.Text = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)

        lblActiveVel.Text = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)
        lblActiveVel1.Text = ConvertFpmToUiVelUnits(AVCMeasuredData.pidFlow_fv2)

        ' The filtered digital input picks one of four configured setpoints. Any value outside 0
        ' to 3 leaves the label's previous text in place.
        Select Case AVCMeasuredData.diPollFiltered
            Case 0
                lblActiveVelStpt.Text = ConvertFpmToUiVelUnits(AVCConfiguration.vav0_Cfg_setpoint)
            Case 1
                lblActiveVelStpt.Text = ConvertFpmToUiVelUnits(AVCConfiguration.vav1_Cfg_setpoint)
            Case 2
                lblActiveVelStpt.Text = ConvertFpmToUiVelUnits(AVCConfiguration.vav2_Cfg_setpoint)
            Case 3
                lblActiveVelStpt.Text = ConvertFpmToUiVelUnits(AVCConfiguration.vav3_Cfg_setpoint)
        End Select
        lblCfmAlrmStatus.Text = AVCConfiguration.cfmAlrm_status
        lblDevAlrmStatus.Text = AVCConfiguration.devAlrm_status
        lblAoPoll1.Text = AVCMeasuredData.aoPoll1
        lblAoPoll2.Text = AVCMeasuredData.aoPoll2
        lblAoPoll3.Text = AVCMeasuredData.aoPoll3
        lblPidFlowSashOpenPercent.Text = AVCMeasuredData.pidFlow_SashOpenPercent
        lblActiveSashPos.Text = AVCMeasuredData.pidFlow_SashOpenPercent & " %"
        lblHoodTotalOpenArea.Text = AVCMeasuredData.Hood_Total_Open_Area
        lblExistingOffset.Text = (AVCConfiguration.sashDefFvOpenAreaAdjust)
    End Sub

    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        If (frmCommunications.SnipIt) Then
            ' nothing- we have to leave it open to talk to the snipit
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves both global polling flags, suppresses requests during the send and its prompts, then
    ''' restores the saved values. The Finally block clears InModalStep even if UpdateController
    ''' throws.
    ''' </summary>
    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click
        Dim SaveDisableControllerDataRequests As Boolean
        Dim SaveAutopollEnable As Boolean

        SaveDisableControllerDataRequests = DisableControllerDataRequests
        SaveAutopollEnable = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False
        InModalStep = True
        Try
            UpdateController()
        Finally
            InModalStep = False
        End Try
        DisableControllerDataRequests = SaveDisableControllerDataRequests
        AutopollEnable = SaveAutopollEnable
        NeedToCommitToFlash = True
        txtVelocityAdjust.BackColor = Color.White
        cmdUpdateController.Visible = False

    End Sub
    ''' <summary>
    ''' The fields are in a fixed order. Only the eighth, the offset from txtVelocityAdjust, is new;
    ''' the other twelve echo the current AVCConfiguration values. ResetOffsetToZero builds the same
    ''' layout.
    ''' </summary>
    Private Sub UpdateController()
        Dim buf As String
        buf = "sashDef="
        buf = buf & AVCConfiguration.sashDefMaxVertWidthFt & ","
        buf = buf & AVCConfiguration.sashDefMaxVertHeightFt & ","
        buf = buf & AVCConfiguration.sashDefAirFoilSlotHeightFt & ","
        buf = buf & AVCConfiguration.sashDefBypassSlotHeightFt & ","
        buf = buf & AVCConfiguration.sashDefMaxHorWidthFt & ","
        buf = buf & AVCConfiguration.sashDefMaxHorHeightFt & ","
        buf = buf & AVCConfiguration.sashDefSashMode & ","
        buf = buf & txtVelocityAdjust.Text & ","
        buf = buf & AVCConfiguration.sashDefSashSensorFaultEnable & ","
        buf = buf & AVCConfiguration.sashDefMaxVertOpenRaw & ","
        buf = buf & AVCConfiguration.sashDefMinVertOpenRaw & ","
        buf = buf & AVCConfiguration.sashDefMaxHorzOpenRaw & ","
        buf = buf & AVCConfiguration.sashDefMinHorzOpenRaw
        frmCommunications.SendMessage(buf & vbCr)
        RefreshScreenData()
        ' Reports the percentage text, not the absolute offset that was sent.
        buf = "A calculated offset of " & txtVelocityAdjustPercent.Text & " Has been applied."
        MsgBox(buf, vbInformation, "Offset Applied")
        buf = "Save Calibration Parameter Report Data to Disk?"
        Dim v As MsgBoxResult
        v = MsgBox(buf, vbYesNo, "Save To Disk")
        ' Answering Yes appends one row to a CSV file that the user picks.
        If v = vbYes Then
            SaveCalDataToDisk()
        End If
    End Sub

    ''' <summary>
    ''' Turning the checkbox on starts the timer through CheckedChanged. The debug-only controls are
    ''' shown or hidden here each time the form is activated.
    ''' </summary>
    Private Sub frmVelAdjust_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.StartFaceVelocityAdjustmentProcedure.Focus()
        Me.chkPollForMeasuredData.Checked = True
        pnlOffsetValues.Visible = DebugModeFlag
        chkPollForMeasuredData.Visible = DebugModeFlag
        Label29.Visible = DebugModeFlag
        lblPidFlowFv.Visible = DebugModeFlag
        IHaveFocus = True
        ' All slots start at the current velocity so the first trimmed averages are not pulled
        ' toward zero by empty slots.
        For x As Integer = 0 To 12
            FVAvgPt(x) = AVCMeasuredData.pidFlow_fv2
        Next
    End Sub

    Private Sub frmVelAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Polling stops first. Switching away then closes the form unless SnipIt is set or one of
    ''' its own dialogs is showing.
    ''' </summary>
    Private Sub frmVelAdjust_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Unchecking stops the timer through CheckedChanged before the form may close.
        chkPollForMeasuredData.Checked = False
        IHaveFocus = False
        If (frmCommunications.SnipIt) Then
            ' nothing- we have to leave it open to talk to the snipit
        ElseIf InModalStep Then
            ' nothing- its own dialog is showing
        Else
            Me.Close()
        End If
    End Sub

    Private Sub frmVelAdjust_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        RefreshScreenData()

    End Sub

    Private Sub frmVelAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A sash mode of 0 ends setup at once and closes the form, so no message is sent.
        If Val(AVCConfiguration.sashDefSashMode) = 0 Then
            MsgBox("No Sash Position Sensors Selected", MsgBoxStyle.Information)
            Me.Close()
            Exit Sub
        End If

        ' Sends the command with no fields, unlike the full 13-field write used to apply an
        ' offset.
        frmCommunications.SendMessage("sashDef=" & vbCr)

        cmdUpdateController.Visible = False

    End Sub

    Private Sub txtVelocityAdjust_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVelocityAdjust.KeyDown
        ' Yellow marks an edited, unsent offset; sending it or a refresh with the port open turns
        ' it white again.
        txtVelocityAdjust.BackColor = Color.Yellow
    End Sub


    Private Sub txtVelocityAdjust_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocityAdjust.KeyPress
        ' Lets through Enter (13), Backspace (8), '.', '-' and digits; any other key beeps and is
        ' discarded.
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 And Not e.KeyChar = "." And Not e.KeyChar = "-" Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub


    Private Sub txtMeasuredFv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMeasuredFv.KeyPress
        ' 45 is the code for '-', so the same five kinds of keys get through as in the offset box.
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 45 And Not e.KeyChar = "." And Not e.KeyChar = "-" Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtMeasuredFv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMeasuredFv.KeyUp
        ' Every key release recalculates, so the offset follows the text as it is typed.
        CalcAdj()
    End Sub

    Private Sub txtMeasuredFv_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtMeasuredFv.MouseUp
        ' A click with nothing selected selects all, so the next key replaces the old value.
        If txtMeasuredFv.SelectionLength = 0 Then
            txtMeasuredFv.SelectAll()
        End If
    End Sub

    Private Sub txtDisplayedFv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDisplayedFv.KeyPress
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 45 And Not e.KeyChar = "." And Not e.KeyChar = "-" Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtDisplayedFv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDisplayedFv.KeyUp
        CalcAdj()
    End Sub

    Private Sub txtDisplayedFv_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDisplayedFv.MouseUp
        If Me.txtDisplayedFv.SelectionLength = 0 Then
            txtDisplayedFv.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Cf = 1 - measured/displayed. MaxArea = (width*height + existing offset) * sash%/100, and the
    ''' new offset = Cf*MaxArea + existing offset. With 5 x 2.5 ft, offset 0, sash 50%, displayed
    ''' 100 and measured 90: MaxArea = 6.25, Cf = 0.1, offset = 0.625 and "10%".
    ''' </summary>
    Private Sub CalcAdj()
        Dim buf As String
        Dim CoArea As Double
        Dim MaxArea As Double
        Dim Cf As Double

        txtVelocityAdjust.Text = ""
        txtVelocityAdjustPercent.Text = ""

        ' Val returns 0 for text it cannot parse. A blank displayed value divides by zero, which
        ' makes Cf infinite or NaN rather than raising an error, so the range test fails and "OVR"
        ' stays.
        Try
            CoArea = Val(AVCConfiguration.sashDefMaxVertWidthFt) * Val(AVCConfiguration.sashDefMaxVertHeightFt) * (Val(AVCMeasuredData.pidFlow_SashOpenPercent) / 100)
            MaxArea = Val(AVCConfiguration.sashDefMaxVertWidthFt) * Val(AVCConfiguration.sashDefMaxVertHeightFt)
            MaxArea = (MaxArea + Val(AVCConfiguration.sashDefFvOpenAreaAdjust)) * (Val(AVCMeasuredData.pidFlow_SashOpenPercent) / 100)
            Cf = 1 - (Val(txtMeasuredFv.Text) / Val(txtDisplayedFv.Text))

            ' Pre-set so that any Cf outside the accepted band leaves "OVR" in both boxes.
            txtVelocityAdjust.Text = "OVR"
            txtVelocityAdjustPercent.Text = "OVR"

            ' Only corrections strictly within plus or minus 25% are accepted. Measured 70 against
            ' displayed 100 gives Cf 0.3, so it is rejected and the button is hidden.
            If Cf > -0.25 And Cf < 0.25 Then
                txtVelocityAdjust.Text = (Cf * MaxArea) + (AVCConfiguration.sashDefFvOpenAreaAdjust)
                ' The "0%" format multiplies by 100, so 0.1 becomes "10%".
                buf = Format((1 - (Val(txtMeasuredFv.Text) / Val(txtDisplayedFv.Text))), "0%")
                txtVelocityAdjustPercent.Text = buf
                If frmCommunications.SerialPort1.IsOpen Then
                    cmdUpdateScreen.Visible = True
                    ' The send button needs an open port and KeyOption16 set to False.
                    If KeyOption16 = False Then
                        cmdUpdateController.Visible = True
                    End If
                Else
                    cmdUpdateController.Visible = False
                End If
            Else
                cmdUpdateController.Visible = False
            End If
        Catch ex As Exception
            ' Outside debug mode, errors are swallowed, and the boxes keep whatever text they had
            ' when the error occurred.
            If DebugModeFlag Then
                MsgBox(ex.ToString)
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Private Sub chkPollForMeasuredData_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPollForMeasuredData.CheckedChanged
        ' Starting or stopping the timer is tied to the checkbox, so the other handlers control
        ' polling only through Checked.
        If sender.checked Then
            tmrPollForMeasuredData.Enabled = True
            pbFaceVelocityAjdustRunning.Visible = True
        Else
            tmrPollForMeasuredData.Enabled = False
            pbFaceVelocityAjdustRunning.Visible = False
        End If
    End Sub

    Private Sub tmrPollForMeasuredData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPollForMeasuredData.Tick

        ' Ticks that arrive after Deactivate are ignored, so nothing is fetched for an inactive
        ' form.
        If IHaveFocus Then
            GetMeasuredData()
            ' Below 30% open, the warnings turn red and the start button is disabled until the
            ' sash is raised again.
            If AVCMeasuredData.pidFlow_SashOpenPercent < 30 Then
                lblPidFlowSashOpenPercent.BackColor = Color.Red
                lblActiveSashPos.BackColor = Color.Red
                Label33.BackColor = Color.Red
                lblSashOpenAreaToLow.BackColor = Color.Red
                StartFaceVelocityAdjustmentProcedure.Enabled = False
                StartFaceVelocityAdjustmentProcedure.Enabled = False
            Else
                lblPidFlowSashOpenPercent.BackColor = Color.Silver
                Label33.BackColor = Color.Transparent
                lblSashOpenAreaToLow.BackColor = Color.Transparent
                lblActiveSashPos.BackColor = Color.Transparent
                StartFaceVelocityAdjustmentProcedure.Enabled = True
            End If
            SashStartPosition = AVCMeasuredData.pidFlow_SashOpenPercent
            ControlOutputStartPosition = AVCMeasuredData.pidFlow_output
            FVAvgPtHigh = 0
            FVAvgPtLow = 100000
            FVAvgPtTotal = 0

            ' Moves samples 1 to 11 up by one and drops the oldest one in slot 12; the newest goes
            ' into slot 1.
            For x As Integer = 12 To 2 Step -1
                FVAvgPt(x) = FVAvgPt(x - 1)
            Next
            FVAvgPt(1) = Val(AVCMeasuredData.pidFlow_fv2)
            For x As Integer = 1 To 12
                If FVAvgPt(x) > FVAvgPtHigh Then FVAvgPtHigh = FVAvgPt(x)
                If FVAvgPt(x) < FVAvgPtLow Then FVAvgPtLow = FVAvgPt(x)
                FVAvgPtTotal = FVAvgPtTotal + FVAvgPt(x)
            Next
            ' The highest and lowest of the 12 samples are dropped and the other 10 are averaged.
            ' Eleven readings of 100 and one of 130 give (1230 - 230) / 10 = 100, so one spike is
            ' ignored. The result is rounded into an Integer.
            FVAvg = (FVAvgPtTotal - (FVAvgPtHigh + FVAvgPtLow)) / 10
            txtDisplayedFv.Text = ConvertFpmToUiVelUnits(FVAvg)

            RefreshScreenData()
        End If
    End Sub


    Private Sub StartFaceVelocityAdjustmentProcedure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartFaceVelocityAdjustmentProcedure.Click
        ' Disables itself until End is clicked. txtMeasuredFv is locked so no offset can be
        ' computed while the displayed average is still moving.
        sender.enabled = False
        Me.cmdEnd.Enabled = True
        cmdSaveToDisk.Visible = False
        pbFaceVelocityAjdustRunning.Visible = True
        SashStartPosition = AVCMeasuredData.pidFlow_SashOpenPercent
        ControlOutputStartPosition = AVCMeasuredData.pidFlow_output
        txtMeasuredFv.Text = ""
        txtVelocityAdjustPercent.Text = ""
        txtMeasuredFv.Enabled = False
        ' Reseeds the buffer so the new run's average is not mixed with samples from before the
        ' start.
        For x As Integer = 0 To 12
            FVAvgPt(x) = AVCMeasuredData.pidFlow_fv2
        Next
        chkPollForMeasuredData.Checked = True

    End Sub

    Private Sub cmdResetOffsetToZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetOffsetToZero.Click
        ' The Finally block clears InModalStep even if the reset or its prompts fail.
        InModalStep = True
        Try
            ResetOffsetToZero()
        Finally
            InModalStep = False
        End Try
    End Sub

    Private Sub frmVelAdjust_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ' Losing focus stops polling, the same as Deactivate does.
        chkPollForMeasuredData.Checked = False
    End Sub

    ''' <summary>
    ''' Stops polling and clears the run's inputs before asking. A Yes writes 0 into the eighth
    ''' field and sends the same 13-field layout as UpdateController.
    ''' </summary>
    Friend Sub ResetOffsetToZero()
        Dim buf As String
        chkPollForMeasuredData.Checked = False
        StartFaceVelocityAdjustmentProcedure.Visible = True
        pbFaceVelocityAjdustRunning.Visible = False
        txtMeasuredFv.Text = ""
        txtVelocityAdjustPercent.Text = ""
        txtMeasuredFv.Enabled = False
        frmCommunications.SendMessage("sashDef=" & vbCr)

        Me.DialogResult = MsgBox("Reset Velocity Adjust To Zero. Are You Sure?", vbYesNo, "Reset Velocity Adjustment")
        ' MsgBoxResult.Yes and DialogResult.Yes share the value 6, so the answer stored in
        ' DialogResult compares correctly.
        If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
            txtVelocityAdjust.Text = "0"
            buf = "sashDef="
            buf = buf & AVCConfiguration.sashDefMaxVertWidthFt & ","
            buf = buf & AVCConfiguration.sashDefMaxVertHeightFt & ","
            buf = buf & AVCConfiguration.sashDefAirFoilSlotHeightFt & ","
            buf = buf & AVCConfiguration.sashDefBypassSlotHeightFt & ","
            buf = buf & AVCConfiguration.sashDefMaxHorWidthFt & ","
            buf = buf & AVCConfiguration.sashDefMaxHorHeightFt & ","
            buf = buf & AVCConfiguration.sashDefSashMode & ","
            buf = buf & txtVelocityAdjust.Text & ","
            buf = buf & AVCConfiguration.sashDefSashSensorFaultEnable & ","
            buf = buf & AVCConfiguration.sashDefMaxVertOpenRaw & ","
            buf = buf & AVCConfiguration.sashDefMinVertOpenRaw & ","
            buf = buf & AVCConfiguration.sashDefMaxHorzOpenRaw & ","
            buf = buf & AVCConfiguration.sashDefMinHorzOpenRaw
            frmCommunications.SendMessage(buf & vbCr)
            buf = "Face Velocity Adjust Has Been Reset"
            MsgBox(buf, vbInformation, "Reset Applied")
        End If
    End Sub

    Private Sub cmdEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnd.Click
        ' Freezes the displayed average by stopping polling and unlocks txtMeasuredFv, so CalcAdj
        ' works against a fixed displayed value.
        sender.enabled = False
        pnlTraverseInput.Enabled = True
        StartFaceVelocityAdjustmentProcedure.Visible = True
        pbFaceVelocityAjdustRunning.Visible = False
        chkPollForMeasuredData.Checked = False
        txtMeasuredFv.Enabled = True
    End Sub

    Friend Sub SaveCalDataToDisk()
        Dim FileExistsFlag As Boolean
        Dim bufwrite As String
        Dim filename As String

        ' File number 1 is closed first in case an earlier write left it open.
        FileClose(1)

        frmSystem.SaveFileDialog1.Filter = "*.csv|*.csv|*.*|*.*"
        frmSystem.SaveFileDialog1.FileName = ""
        frmSystem.SaveFileDialog1.ShowDialog()

        ' A cancelled dialog leaves the name empty, so nothing is written.
        If frmSystem.SaveFileDialog1.FileName = "" Then
            Exit Sub
        End If
        filename = frmSystem.SaveFileDialog1.FileName


        If My.Computer.FileSystem.FileExists(filename) Then
            FileExistsFlag = True
        Else
            FileExistsFlag = False
        End If

        FileOpen(1, filename, OpenMode.Append)

        ' The header is written only when the file is new, so appending to an existing file adds
        ' data rows only.
        If FileExistsFlag = False Then
            bufwrite = "S/N,Model Number,Tag Name,BACnet Device Id,Calculated Offset,Velocity Displayed,Velocity Measured %,Velocity Adjustment %,Sash Open %,Hood Open Area,Airflow Volume Setpoint,Airflow Volume Measured,Control Output %,Valve Position Open %"
            PrintLine(1, bufwrite)
        End If

        ' Most fields come from label text, so the row holds the values as last displayed. Val
        ' turns "10%" into 10 and "OVR" into 0.
        bufwrite = AVCConfiguration.eSn & "," & AVCConfiguration.ModelNumber & "," & AVCConfiguration.TagName & "," & AVCConfiguration.bacDevId & "," & lblExistingOffset.Text & "," & lblPidFlowFv2.Text & "," & txtMeasuredFv.Text & "," & Val(txtVelocityAdjustPercent.Text).ToString & "," & lblPidFlowSashOpenPercent.Text & "," & lblHoodTotalOpenArea.Text & "," & lblPidFlowSetpoint.Text & "," & lblFlow.Text & "," & lblPidFlowOutput.Text & "," & lblAiPoll4Scaled.Text
        PrintLine(1, bufwrite)
        FileClose(1)

    End Sub

    Private Sub cmdSaveToDisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveToDisk.Click
        ' Keeps the form open while the save dialog takes activation.
        InModalStep = True
        Try
            SaveCalDataToDisk()
        Finally
            InModalStep = False
        End Try
    End Sub
End Class
