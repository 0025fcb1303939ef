Imports System.IO.Ports
Imports System.Threading


Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The reply line last received, without its CR. SendMessage clears it before each request.
    ''' </summary>
    Public rxBuff As String = ""
    ' Received text after the last CR, kept until the rest of its line comes in.
    Dim rxLine As String = ""
    Dim Counter As Integer
    Public HidePassword As Boolean = True
    ' Nothing in this program sets these service gates; they stay False.
    Public SnipIt As Boolean
    Public SystemUtilitiesBackdoor As Boolean
    Public BackDoorInitilized As Boolean

    Private Sub frmCommunications_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmboCommPortSelect.Items.AddRange(SerialPort.GetPortNames())
        CommTiming_Changed(sender, e)
        ToolStripTextBox1.Text = tmrPollConfigData.Interval
        ToolStripTextBox2.Text = tmrPollMeasuredData.Interval
        tmrBurnFlash.Enabled = True
        Me.ClientSize = New Size(cmdConnection.Right + 12, pnlShowAll1.Top)
    End Sub

    ''' <summary>
    ''' Sends one request and waits for its reply line: SleepX ms, then until a line has come in or
    ''' TotalWaitSeconds have passed. The reply is parsed when this returns.
    ''' </summary>
    Public Sub SendMessage(ByVal Message As String)
        If SerialPort1.IsOpen = False Then Exit Sub
        ' Lines that came in unasked are parsed first, so they are not taken for this reply.
        ReceiveData()
        rxBuff = ""
        SentMessage = Message
        SerialPort1.Write(Message)
        TotalTxPackets = TotalTxPackets + 1
        lblTxPacketCount.Text = TotalTxPackets
        If chkEcho.Checked Then rtbMessages.AppendText(Replace(Message, vbCr, vbLf))
        If LogTx Then My.Computer.FileSystem.WriteAllText(lblTxLogFilename.Text, Now & " : " & TotalTxPackets & ", " & Replace(Message, vbCr, "") & vbCrLf, True)
        Dim WaitUntil As Date = Now.AddSeconds(TotalWaitSeconds)
        Do
            Thread.Sleep(SleepX)
            ReceiveData()
        Loop While rxBuff = "" And Now < WaitUntil
    End Sub

    ''' <summary>
    ''' The one receive path: DataReceived (Windows) and the wait in SendMessage (Mono never
    ''' raises DataReceived) both come here on the UI thread. Each CR-ended line is parsed.
    ''' </summary>
    Private Sub ReceiveData()
        ' Mono's ReadExisting waits for a byte when none is there.
        If SerialPort1.IsOpen = False OrElse SerialPort1.BytesToRead = 0 Then Exit Sub
        Dim Lines() As String = Split(rxLine & SerialPort1.ReadExisting(), vbCr)
        rxLine = Lines(UBound(Lines))
        For i = 0 To UBound(Lines) - 1
            rxBuff = Replace(Replace(Lines(i), vbLf, ""), Chr(0), "")
            TotalRxPackets = TotalRxPackets + 1
            lblVreturn.Text = ParsesData(rxBuff)
            If chkEcho.Checked Then rtbMessages.AppendText(rxBuff & vbLf)
        Next
        ' The dashboard's status light flashes, a second lit and a second red, while replies come in.
        frmMainUI.tsbComStatus.BackColor = If(Now.Second Mod 2 = 0, Color.LimeGreen, Color.Red)
        lblRxPacketCount.Text = TotalRxPackets
        lblRxPacketProcessedCount.Text = TotalRxPacketsProcessed
    End Sub

    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Me.BeginInvoke(New MethodInvoker(AddressOf ReceiveData))
    End Sub

    ''' <summary>
    ''' Connects to the port chosen in cmboCommPortSelect and reads the controller, or disconnects.
    ''' </summary>
    Public Sub Connect_Disconnect()
        If SerialPort1.IsOpen Then
            chkAutoPollEnable.CheckState = CheckState.Unchecked
            SerialPort1.DiscardOutBuffer()
            SerialPort1.DiscardInBuffer()
            SerialPort1.Close()
            rxBuff = ""
            rxLine = ""
            CommPortStatus = False
            AutopollEnable = False
            gbCommPortStopBit.Enabled = True
            cmdConnection.Text = "Connect"
            frmMainUI.ShowLinkState()
            Exit Sub
        End If
        Try
            SerialPort1.PortName = Split(cmboCommPortSelect.Text, " ")(0)
            If rbStopBit2.Checked Then SerialPort1.StopBits = StopBits.Two Else SerialPort1.StopBits = StopBits.One
            SerialPort1.Open()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Controller Not Connected")
            Exit Sub
        End Try
        CommPortStatus = True
        gbCommPortStopBit.Enabled = False
        cmdConnection.Text = "Disconnect"
        frmMainUI.ShowLinkState()
        GetFirmwareVersion()
        If rxBuff = "" Then
            MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
            Connect_Disconnect()
            Exit Sub
        End If
        GetConfigurationData()
        GetMeasuredData()
        chkAutoPollEnable.CheckState = CheckState.Checked
        ShowUiWindow("frmMainUI", 0, 0)
    End Sub

    Private Sub cmdConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConnection.Click
        Connect_Disconnect()
    End Sub

    Private Sub cmboCommPortSelect_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmboCommPortSelect.KeyPress
        ' Enter connects to the port typed or chosen.
        If Asc(e.KeyChar) = 13 Then Connect_Disconnect()
    End Sub

    Private Sub cmboCommPortSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboCommPortSelect.SelectedIndexChanged
        cmdConnection.Select()
    End Sub

    Private Sub cmdSendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendMessage.Click
        SendMessage(txtMessageToSend.Text & vbCr)
    End Sub

    Private Sub txtMessageToSend_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMessageToSend.KeyPress
        If Asc(e.KeyChar) = 13 Then
            SendMessage(txtMessageToSend.Text & vbCr)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Typing "?" swaps the box for the list of controller commands.
    ''' </summary>
    Private Sub txtMessageToSend_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessageToSend.TextChanged
        If txtMessageToSend.Text = "?" Then
            txtMessageToSend.Visible = False
            cmboSelectUsbCmd.Visible = True
            cmboSelectUsbCmd.DroppedDown = True
        End If
    End Sub

    ''' <summary>
    ''' The chosen command's keyword goes into the message box, which comes back in place of the list.
    ''' </summary>
    Private Sub cmboSelectUsbCmd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboSelectUsbCmd.SelectedIndexChanged, cmboSelectUsbCmd.SelectionChangeCommitted
        txtMessageToSend.Text = Split(cmboSelectUsbCmd.SelectedItem, " ")(0)
        cmboSelectUsbCmd.Visible = False
        txtMessageToSend.Visible = True
        txtMessageToSend.Select()
    End Sub

    Private Sub cmdGetMeasuredData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetMeasuredData.Click
        GetMeasuredData()
    End Sub

    Private Sub cmdGetConfigData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetConfigData.Click
        GetConfigurationData()
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        rtbMessages.Clear()
        TotalTxPackets = 0
        TotalRxPackets = 0
        TotalRxPacketsProcessed = 0
        lblTxPacketCount.Text = 0
        lblRxPacketCount.Text = 0
        lblRxPacketProcessedCount.Text = 0
    End Sub

    Private Sub cmdClearTxBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearTxBuffer.Click
        ClearTxBuffer()
    End Sub

    Private Sub cmdClearRxBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearRxBuffer.Click
        ClearRxBuffer()
        rxBuff = ""
    End Sub

    Private Sub chkAutoPollEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoPollEnable.CheckedChanged
        AutopollEnable = chkAutoPollEnable.Checked
        tmrPollMeasuredData.Enabled = chkAutoPollEnable.Checked
        chkAutoPollConfigEnable.Enabled = chkAutoPollEnable.Checked
    End Sub

    Private Sub chkAutoPollConfigEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoPollConfigEnable.CheckedChanged
        tmrPollConfigData.Enabled = chkAutoPollConfigEnable.Checked
    End Sub

    ''' <summary>
    ''' Polls the measured data; with "Poll Configuration Data Sections" ticked, every 5th tick
    ''' also reads the next of the five configuration sections.
    ''' </summary>
    Private Sub tmrPollMeasuredData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPollMeasuredData.Tick
        If AutopollEnable = False Then Exit Sub
        GetMeasuredData()
        If BeepOnControllerPollToolStripMenuItem.Checked Then Beep()
        Counter = Counter + 1
        If AutoPollConfigEvery5th.Checked Then
            Select Case Counter Mod 25
                Case 5 : GetConfigurationDataSet1()
                Case 10 : GetConfigurationDataSet2()
                Case 15 : GetConfigurationDataSet3()
                Case 20 : GetConfigurationDataSet4()
                Case 0 : GetConfigurationDataSet5()
            End Select
        End If
    End Sub

    Private Sub tmrPollConfigData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPollConfigData.Tick
        If AutopollEnable And chkAutoPollConfigEnable.Checked Then GetConfigurationData()
    End Sub

    Private Sub ToolStripTextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.LostFocus
        If Val(ToolStripTextBox1.Text) > 0 Then tmrPollConfigData.Interval = Val(ToolStripTextBox1.Text)
    End Sub

    Private Sub ToolStripTextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.LostFocus
        If Val(ToolStripTextBox2.Text) > 0 Then tmrPollMeasuredData.Interval = Val(ToolStripTextBox2.Text)
    End Sub

    ''' <summary>
    ''' TX Delay (ms) and Rx Wait (s) for SendMessage.
    ''' </summary>
    Private Sub CommTiming_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSleepX.Leave, txtSleepX.LostFocus, txtTotalWaitSeconds.LostFocus, txtTotalWaitSeconds.TextChanged
        SleepX = Val(txtSleepX.Text)
        TotalWaitSeconds = Val(txtTotalWaitSeconds.Text)
    End Sub

    Private Sub cmdBurnFlash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBurnFlash.Click
        ' A save is refused once the counter reaches the limit, as in frmSystem.
        If Val(FirmwareLevelTest) >= 5001002002.0 AndAlso AVCConfiguration.FlashWriteCounter >= MaxFlashWrites Then
            MsgBox("Maximum Writes to Flash Exceeded", MsgBoxStyle.Critical, Nothing)
            Exit Sub
        End If
        SendMessage("flshWrite" & vbCr)
        NeedToCommitToFlash = False
        SendMessage("flDirty=" & vbCr)
    End Sub

    Private Sub tmrBurnFlash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrBurnFlash.Tick
        cmdBurnFlash.Enabled = SerialPort1.IsOpen And (NeedToCommitToFlash Or Val(AVCConfiguration.flDirty) > 0)
    End Sub

    Private Sub chkLogTxDataPackets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLogTxDataPackets.CheckedChanged
        LogTx = chkLogTxDataPackets.Checked AndAlso SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK
        If LogTx Then lblTxLogFilename.Text = SaveFileDialog1.FileName Else lblTxLogFilename.Text = "Log Tx Not Active" : chkLogTxDataPackets.Checked = False
    End Sub

    Private Sub chkLogRxDataPackets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLogRxDataPackets.CheckedChanged
        ' ParsesData writes the lines it cannot store to ErrorFile.txt while LogRx is set.
        LogRx = chkLogRxDataPackets.Checked
        If LogRx Then lblRxLogFilename.Text = My.Application.Info.DirectoryPath & "\ErrorFile.txt" Else lblRxLogFilename.Text = "Log Rx Not Active"
    End Sub

    Private Sub chkDebugMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDebugMode.CheckedChanged, chkDebugMode.Click
        DebugModeFlag = chkDebugMode.Checked
    End Sub

    ''' <summary>
    ''' The hidden spot at the top left shows or hides the full communications view.
    ''' </summary>
    Private Sub lblResize_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblResize.DoubleClick
        pnlShowAll1.Visible = Not pnlShowAll1.Visible
        pnlShowAll2.Visible = pnlShowAll1.Visible
        MenuStrip1.Visible = pnlShowAll1.Visible
        If pnlShowAll1.Visible Then Me.ClientSize = New Size(pnlShowAll1.Right, pnlShowAll1.Bottom) Else Me.ClientSize = New Size(cmdConnection.Right + 12, pnlShowAll1.Top)
    End Sub

    Private Sub lblTogglePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTogglePassword.Click
        HidePassword = Not HidePassword
        txtPassword.UseSystemPasswordChar = HidePassword
    End Sub

    Private Sub txtPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassword.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtPassword_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyUp
        If e.KeyCode = Keys.Enter Then Connect_Disconnect()
    End Sub

    Private Sub txtPassword_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPassword.MouseUp
        If txtPassword.SelectionLength = 0 Then
            txtPassword.SelectAll()
        End If
    End Sub

    Private Sub LockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockToolStripMenuItem.Click
        LockToolStripMenuItem.Checked = Not LockToolStripMenuItem.Checked
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ShowUiWindow("frmAbout", 0, 0)
    End Sub

    Private Sub ActuatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActuatorToolStripMenuItem.Click
        ShowUiWindow("frmActuator", 0, 0)
    End Sub

    Private Sub AirflowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowToolStripMenuItem.Click
        ShowUiWindow("frmAirflow", 1, 0)
    End Sub

    Private Sub AirflowUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowUnitsToolStripMenuItem.Click
        ShowUiWindow("frmUnitsSelect", 0, 0)
    End Sub

    Private Sub VolumeControlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeControlToolStripMenuItem.Click
        ShowUiWindow("frmControls", 0, 0)
    End Sub

    Private Sub AlarmsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlarmsToolStripMenuItem.Click
        ShowUiWindow("frmAlarms", 0, 0)
    End Sub

    Private Sub AnalogInputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogInputToolStripMenuItem.Click
        ShowUiWindow("frmAiConfig", 0, 0)
    End Sub

    Private Sub AnalogOutputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogOutputToolStripMenuItem.Click
        ShowUiWindow("frmConfigOutputs", 0, 0)
    End Sub

    Private Sub AOConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AOConfigToolStripMenuItem.Click
        ShowUiWindow("frmAoConfig", 0, 0)
    End Sub

    Private Sub ConfigSetpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigSetpointsToolStripMenuItem.Click
        ShowUiWindow("frmSetpoints", 0, 0)
    End Sub

    Private Sub ControllerIdentificationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerIdentificationToolStripMenuItem.Click
        ShowUiWindow("frmIdentification", 1, 0)
    End Sub

    Private Sub ControllerSystemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerSystemToolStripMenuItem.Click
        ShowUiWindow("frmSystem", 0, 0)
    End Sub

    Private Sub UImainToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UImainToolStripMenuItem.Click
        ShowUiWindow("frmMainUI", 0, 0)
    End Sub

    Private Sub DIConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIConfigToolStripMenuItem.Click
        ShowUiWindow("frmDiConfig", 0, 0)
    End Sub

    Private Sub DisplayAndIOFiltersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayAndIOFiltersToolStripMenuItem.Click
        ShowUiWindow("frmDisplayAndIoFilters", 0, 0)
    End Sub

    Private Sub VelocityAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VelocityAdjustToolStripMenuItem.Click
        ShowUiWindow("frmVelAdjust", 0, 0)
    End Sub

    Private Sub ActuatorPositionCalibrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActuatorPositionCalibrationToolStripMenuItem.Click
        ShowUiWindow("frmActuatorPositionFeedbackAdjust", 0, 0)
    End Sub

    Private Sub ControllerInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerInformationToolStripMenuItem.Click
        ShowUiWindow("frmSelectFormToDisplay", 0, 0)
    End Sub

    Private Sub DataFileUtilitiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataFileUtilitiesToolStripMenuItem.Click
        ShowUiWindow("frmEncodeDecodeDataFile", 0, 0)
    End Sub

End Class
