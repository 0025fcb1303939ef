Imports System.IO
Imports System.Reflection

''' <summary>
''' frmCommunications' jobs, run through the form itself against the stand-in controller.
''' </summary>
Public Class CommunicationsTests

    ''' <summary>Shows frmCommunications with its full view, as a double click on lblResize does.</summary>
    Private Sub ShowAll()
        frmCommunications.Show()
        If Not frmCommunications.pnlShowAll1.Visible Then Raise(frmCommunications.lblResize, "DoubleClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub ConnectReadsTheControllerAndDisconnectCloses()
        Ui.Run(Sub()
                   ShowAll()
                   If frmCommunications.SerialPort1.IsOpen Then frmCommunications.cmdConnection.PerformClick()
                   FirmwareLevelTest = ""
                   AVCConfiguration.cpuId = ""
                   AVCMeasuredData.flow = ""
                   Controller.Connect()
                   Assert.Equal("005002011002", FirmwareLevelTest)
                   Assert.Equal("3A7F0C21", AVCConfiguration.cpuId)
                   Assert.Equal("520", AVCMeasuredData.flow)
                   Assert.True(AutopollEnable And frmMainUI.Visible)
                   Assert.Equal("Disconnect", frmMainUI.tsbConnect.Text)
                   frmCommunications.cmdConnection.PerformClick()
                   Assert.False(frmCommunications.SerialPort1.IsOpen Or AutopollEnable)
                   ' the dashboard's button follows the link closed here
                   Assert.Equal({"Connect", "Connect"}, {frmCommunications.cmdConnection.Text, frmMainUI.tsbConnect.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ATypedCommandsReplyShowsInTheMessages()
        Ui.Run(Sub()
                   Controller.Connect()
                   ShowAll()
                   frmCommunications.chkEcho.Checked = True
                   frmCommunications.txtMessageToSend.Text = "cpuType="
                   Raise(frmCommunications.txtMessageToSend, "KeyPress", New KeyPressEventArgs(ChrW(13)))
                   frmCommunications.txtMessageToSend.Text = "fArea=0.75"
                   frmCommunications.cmdSendMessage.PerformClick()
                   Assert.Contains("cpuType=25", frmCommunications.rtbMessages.Text)
                   Assert.Equal("fArea=0.75", Controller.Query("fArea="))
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub DataIsReadOnDemandAndByThePollTimers()
        Ui.Run(Sub()
                   Controller.Connect()
                   ShowAll()
                   AVCMeasuredData.flow = ""
                   AVCConfiguration.fArea1 = ""
                   frmCommunications.cmdGetMeasuredData.PerformClick()
                   frmCommunications.cmdGetConfigData.PerformClick()
                   Assert.Equal("520", AVCMeasuredData.flow)
                   Assert.Equal("0.545", AVCConfiguration.fArea1)
                   AVCMeasuredData.flow = ""
                   AVCConfiguration.fArea1 = ""
                   frmCommunications.chkAutoPollConfigEnable.Checked = True
                   Ui.Pump(2500)
                   frmCommunications.chkAutoPollConfigEnable.Checked = False
                   Assert.Equal("520", AVCMeasuredData.flow)
                   Assert.Equal("0.545", AVCConfiguration.fArea1)
               End Sub)
    End Sub

    <Fact>
    Public Sub TxAndRxPacketsAreLoggedToTheirFiles()
        Ui.Run(Sub()
                   Controller.Connect()
                   ShowAll()
                   Dim TxLog As String = Path.Combine(Path.GetTempPath(), "tx" & Now.Ticks & ".log")
                   frmCommunications.SaveFileDialog1.FileName = TxLog
                   ' Mono's file dialog gives OK only through its own Save button: Ui's answer is
                   ' held off and the button pressed once the dialog has filled its list.
                   Ui.Answer = DialogResult.None
                   Dim Saver As New Timer With {.Interval = 500, .Enabled = True}
                   AddHandler Saver.Tick, Sub() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)?.AcceptButton?.PerformClick()
                   frmCommunications.chkLogTxDataPackets.Checked = True
                   Saver.Dispose()
                   frmCommunications.chkLogRxDataPackets.Checked = True
                   Assert.Equal(TxLog, frmCommunications.lblTxLogFilename.Text)
                   Controller.Query("cpuId=")
                   ' The stand-in's reply to the boot-load request is a line ParsesData does not
                   ' store, so it goes to the Rx log.
                   Controller.Query("bslReq=")
                   frmCommunications.chkLogTxDataPackets.Checked = False
                   frmCommunications.chkLogRxDataPackets.Checked = False
                   Assert.Contains("cpuId=", File.ReadAllText(TxLog))
                   Assert.Contains("bslReq=1", File.ReadAllText(My.Application.Info.DirectoryPath & "\ErrorFile.txt"))
               End Sub)
    End Sub

    <Fact>
    Public Sub BurnFlashWritesTheSettingsToFlash()
        Ui.Run(Sub()
                   Controller.Connect()
                   ShowAll()
                   Dim Writes As Integer = Val(Mid(Controller.Query("flshCnt="), 9))
                   Controller.Query("fArea=0.6")
                   Controller.Query("flDirty=")
                   Ui.Pump(700)
                   Assert.True(frmCommunications.cmdBurnFlash.Enabled)
                   frmCommunications.cmdBurnFlash.PerformClick()
                   Assert.Equal("0", AVCConfiguration.flDirty)
                   Assert.Equal("flshCnt=" & (Writes + 1), Controller.Query("flshCnt="))
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub TheTxDelayBoxSetsThePauseAfterEachSend()
        Ui.Run(Sub()
                   Controller.Connect()
                   frmCommunications.txtSleepX.Text = "400"
                   Raise(frmCommunications.txtSleepX, "Leave", EventArgs.Empty)
                   Dim Start As Date = Now
                   Controller.Query("cpuId=")
                   Assert.InRange((Now - Start).TotalMilliseconds, 400, 1500)
                   frmCommunications.txtSleepX.Text = "10"
                   Raise(frmCommunications.txtSleepX, "Leave", EventArgs.Empty)
               End Sub)
    End Sub

    <Fact>
    Public Sub AReplyThatNeverComesEndsTheWaitAtRxWait()
        Ui.Run(Sub()
                   Controller.Connect()
                   frmCommunications.txtTotalWaitSeconds.Text = "1"
                   Dim Start As Date = Now
                   Assert.Equal("", Controller.Query("noSuchKey="))
                   Assert.InRange((Now - Start).TotalSeconds, 1, 2)
                   frmCommunications.txtTotalWaitSeconds.Text = "10"
               End Sub)
    End Sub

    <Fact>
    Public Sub EachMenuOpensItsWindow()
        Ui.Run(Sub()
                   Controller.Connect()
                   ShowAll()
                   With frmCommunications
                       Dim Menus As (Item As ToolStripMenuItem, Form As Func(Of Form))() = {
                           (.ActuatorToolStripMenuItem, Function() frmActuator),
                           (.AirflowToolStripMenuItem, Function() frmAirflow),
                           (.AirflowUnitsToolStripMenuItem, Function() frmUnitsSelect),
                           (.VolumeControlToolStripMenuItem, Function() frmControls),
                           (.AlarmsToolStripMenuItem, Function() frmAlarms),
                           (.AnalogInputToolStripMenuItem, Function() frmAiConfig),
                           (.AnalogOutputToolStripMenuItem, Function() frmConfigOutputs),
                           (.AOConfigToolStripMenuItem, Function() frmAoConfig),
                           (.ConfigSetpointsToolStripMenuItem, Function() frmSetpoints),
                           (.ControllerIdentificationToolStripMenuItem, Function() frmIdentification),
                           (.ControllerSystemToolStripMenuItem, Function() frmSystem),
                           (.DIConfigToolStripMenuItem, Function() FrmDiConfig),
                           (.DisplayAndIOFiltersToolStripMenuItem, Function() frmDisplayAndIoFilters),
                           (.VelocityAdjustToolStripMenuItem, Function() frmVelAdjust),
                           (.ActuatorPositionCalibrationToolStripMenuItem, Function() frmActuatorPositionFeedbackAdjust),
                           (.ControllerInformationToolStripMenuItem, Function() frmSelectFormToDisplay),
                           (.DataFileUtilitiesToolStripMenuItem, Function() frmEncodeDecodeDataFile),
                           (.AboutToolStripMenuItem, Function() frmAbout)}
                       For Each m In Menus
                           m.Item.PerformClick()
                           Dim f As Form = m.Form()
                           Assert.True(f.Visible OrElse Ui.Dialogs.Any(Function(d) d.StartsWith(f.Text & ":")), m.Item.Name)
                           f.Close()
                       Next
                       .UImainToolStripMenuItem.PerformClick()
                       Assert.True(frmMainUI.Visible)
                       ' Exit asks first; answered No, the program stays.
                       Ui.Answer = DialogResult.No
                       .ExitToolStripMenuItem.PerformClick()
                       Assert.Contains(Ui.Dialogs, Function(d) d.StartsWith("Close Insight"))
                       Assert.True(.Visible)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub AnLedcIsKnownByEitherIdentifier()
        ' a socat pair stands in for the LEDC's line; its device end says who it is
        Dim Dir As String = Path.Combine(Path.GetTempPath(), "ledc" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(Dir)
        Dim Line As Process = Process.Start("socat", "pty,raw,echo=0,link=" & Dir & "/a pty,raw,echo=0,link=" & Dir & "/b")
        Try
            Threading.Thread.Sleep(500)
            For Each Id In {"LEDC", "LEDCD"}
                Using Device As New IO.Ports.SerialPort(Dir & "/b", 19200), Port As New IO.Ports.SerialPort(Dir & "/a", 19200)
                    ' opened here, as Mono's SerialPort has no DiscardNull for OpenSerialPort to set
                    Device.Open()
                    Port.Open()
                    Device.Write(Id & ":Hood" & vbCr)
                    Assert.Equal(Id & ":  Connected successfully", New clsLEDC(Dir & "/a", Port).Status())
                End Using
            Next
        Finally
            Line.Kill()
        End Try
    End Sub
End Class
