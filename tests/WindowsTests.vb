''' <summary>
''' System Utilities, the adjust and control windows, units and the data file utility, each doing
''' its job through its own buttons against the stand-in controller.
''' </summary>
Public Class WindowsTests

    ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "WindowsTests")).FullName

    ''' <summary>
    ''' Runs job while the top modal window is answered every 50 ms: a file dialog gets the next
    ''' file name (the program reads FileName after the dialog closes), every window Ui.Answer.
    ''' Ui's own answering is held off meanwhile, so it cannot close a file dialog unnamed.
    ''' </summary>
    Private Sub WithFiles(ByVal job As Action, ByVal ParamArray files() As (Dialog As FileDialog, Name As String))
        Dim answer As DialogResult = Ui.Answer
        Dim names As New Queue(Of (Dialog As FileDialog, Name As String))(files)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(o) o.Modal)
                               If f Is Nothing Then Exit Sub
                               If f.GetType().Name = "DialogForm" And names.Count > 0 Then
                                   Dim n = names.Dequeue()
                                   n.Dialog.FileName = n.Name
                               End If
                               f.DialogResult = answer
                           End Sub
        Ui.Answer = DialogResult.None
        t.Start()
        Try
            job()
        Finally
            t.Dispose()
            Ui.Answer = answer
        End Try
    End Sub

    <Fact>
    Public Sub ConfigurationSavedToDiskIsRestored()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Reset()
                   Dim file As String = IO.Path.Combine(Folder, "saved.avc")
                   ShowUiWindow("frmSystem", 0, 0)
                   WithFiles(Sub() frmSystem.cmdSaveConfigToDisk.PerformClick(), (frmSystem.SaveFileDialog1, file))
                   ' Scrambled: no line reads as it was sent.
                   Assert.DoesNotContain("flPid=", IO.File.ReadAllText(file))

                   Dim pid As String = Controller.Query("flPid=")
                   Controller.Query("flPid=0.9,0.4,0,1,3,16,60")
                   Controller.Query("tagString=CHANGED")
                   WithFiles(Sub() frmSystem.cmdReadConfigFromDisk.PerformClick(), (frmSystem.OpenFileDialog1, file))
                   Assert.Equal(pid, Controller.Query("flPid="))
                   Assert.Equal("tagString=LAB_101_HOOD_1", Controller.Query("tagString="))
                   Assert.Contains("Restore From Disk: OK", Ui.Dialogs)
                   ' The restore dialog lists the files Save writes.
                   Assert.StartsWith("*.avc|", frmSystem.OpenFileDialog1.Filter)

                   ' A clone leaves the controller's own settings, such as its tag, as they are.
                   Controller.Query("flPid=0.9,0.4,0,1,3,16,60")
                   Controller.Query("tagString=CHANGED")
                   WithFiles(Sub() frmSystem.cmdCloneConfigFromDisk.PerformClick(), (frmSystem.OpenFileDialog1, file))
                   Assert.Equal(pid, Controller.Query("flPid="))
                   Assert.Equal("tagString=CHANGED", Controller.Query("tagString="))
                   frmSystem.Close()
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub PlainTextConfigurationSavedAndRestored()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Reset()
                   Dim file As String = IO.Path.Combine(Folder, "plain.avc")
                   ShowUiWindow("frmSystem", 0, 0)
                   frmSystem.chkUsePlainText.Checked = True
                   WithFiles(Sub() frmSystem.cmdSaveConfigToDisk.PerformClick(), (frmSystem.SaveFileDialog1, file))
                   Dim lines() As String = IO.File.ReadAllLines(file)
                   Assert.Equal("version=V5.2.11.2,2014-03-14_10:22,1.0.4.0", lines.First())
                   Assert.Equal("flshCnt=3", lines.Last())

                   Controller.Query("flFact=2")
                   WithFiles(Sub() frmSystem.cmdReadConfigFromDisk.PerformClick(), (frmSystem.OpenFileDialog1, file))
                   Assert.Equal("flFact=1", Controller.Query("flFact="))
                   frmSystem.chkUsePlainText.Checked = False
                   frmSystem.Close()
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub FlashKeepsAndGivesBackTheMemory()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Reset()
                   Ui.Answer = DialogResult.Yes
                   ShowUiWindow("frmSystem", 0, 0)
                   Controller.Query("flFact=2")
                   frmSystem.cmdSaveAllParms.PerformClick()
                   Assert.Equal("flshCnt=4", Controller.Query("flshCnt="))
                   Controller.Query("flFact=3")
                   frmSystem.cmdRestoreOperatingParms.PerformClick()
                   Assert.Equal("2", AVCConfiguration.flFact)
                   ' The reply to flshRest is recognised, not logged as unknown.
                   Controller.Query("flshRest")
                   Assert.Equal("flshRest", frmCommunications.lblVreturn.Text)

                   ' Factory defaults: the controller goes back as shipped and the link is dropped.
                   frmSystem.cmdRestoreConfigurationParms.PerformClick()
                   Assert.False(frmCommunications.SerialPort1.IsOpen)
                   Controller.Connect()
                   Assert.Equal("flFact=1", Controller.Query("flFact="))
               End Sub)
    End Sub

    <Fact>
    Public Sub ConfigurationSheetOpensForTheControllerMode()
        Ui.Run(Sub()
                   Controller.Connect()
                   ShowUiWindow("frmSystem", 0, 0)
                   frmSystem.cmdAVCconfigSheet.PerformClick()
                   ' controller.dat: avSet 3, a fume hood, prints page 1.
                   Assert.True(frmConfigFormPg1_8x11.Visible)
                   Assert.False(frmSystem.Visible)
                   frmConfigFormPg1_8x11.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectWindowButtonsOpenTheirWindows()
        Ui.Run(Sub()
                   Controller.Connect()
                   ShowUiWindow("frmSelectFormToDisplay", 0, 0)
                   Dim s As frmSelectFormToDisplay = frmSelectFormToDisplay
                   Dim buttons As (Button As Button, Form As Func(Of Form))() = {
                       (s.cmdDisplayFrmActuator, Function() frmActuator),
                       (s.cmdDisplayfrmAiConfig, Function() frmAiConfig),
                       (s.cmdDisplayfrmAirflow, Function() frmAirflow),
                       (s.cmdDisplayfrmAlarms, Function() frmAlarms),
                       (s.cmdDisplayfrmAoConfig, Function() frmAoConfig),
                       (s.cmdDisplayfrmControls, Function() frmControls),
                       (s.cmdDisplayfrmIdentification, Function() frmIdentification),
                       (s.cmdDisplayfrmSystem, Function() frmSystem),
                       (s.cmdSetpointConfiguration, Function() frmSetpoints)}
                   For Each b In buttons
                       Assert.True(s.ClientRectangle.Contains(b.Button.Bounds), b.Button.Text)
                       b.Button.PerformClick()
                       Assert.True(b.Form().Visible, b.Button.Text)
                       ' Airflow opens usable, with its settings read only.
                       If b.Form() Is frmAirflow Then Assert.True(frmAirflow.Enabled And Not frmAirflow.pnlEnable.Enabled)
                       b.Form().Close()
                   Next
                   s.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DataFileEncodedAndDecodedBack()
        Ui.Run(Sub()
                   Dim plain As String = IO.Path.Combine(Folder, "data.txt")
                   Dim coded As String = IO.Path.Combine(Folder, "data.velnolia")
                   Dim back As String = IO.Path.Combine(Folder, "back.txt")
                   IO.File.WriteAllLines(plain, {"flPid=0.5,0.2,0,1,2,16,50", "tagString=LAB 101"})
                   ShowUiWindow("frmEncodeDecodeDataFile", 0, 0)
                   WithFiles(Sub() frmEncodeDecodeDataFile.btnEncodeDataFile.PerformClick(),
                             (frmEncodeDecodeDataFile.OpenFileDialog1, plain), (frmEncodeDecodeDataFile.SaveFileDialog1, coded))
                   Assert.DoesNotContain("flPid", IO.File.ReadAllText(coded))
                   ShowUiWindow("frmEncodeDecodeDataFile", 0, 0)
                   WithFiles(Sub() frmEncodeDecodeDataFile.btnDecodeDataFile.PerformClick(),
                             (frmEncodeDecodeDataFile.OpenFileDialog1, coded), (frmEncodeDecodeDataFile.SaveFileDialog1, back))
                   Assert.Equal(IO.File.ReadAllLines(plain), IO.File.ReadAllLines(back))
               End Sub)
    End Sub

    <Fact>
    Public Sub UnitsChangedAndScreensConverted()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Reset()
                   GetConfigurationData()
                   ShowUiWindow("frmUnitsSelect", 0, 0)
                   Dim f As frmUnitsSelect = frmUnitsSelect
                   Try
                       ' The program's own units, LPS: full scale 1500 cfm shows as 707.88.
                       f.cmboUiUnits.SelectedIndex = 4
                       Raise(f.cmboUiUnits, "SelectionChangeCommitted", EventArgs.Empty)
                       f.CmboVelUnits.SelectedIndex = 2
                       Raise(f.CmboVelUnits, "SelectionChangeCommitted", EventArgs.Empty)
                       ShowUiWindow("frmCfmAdjust", 0, 0)
                       Assert.Equal("707.88", frmCfmAdjust.lblFullScaleCfm.Text)
                       Assert.Equal("LPS", frmCfmAdjust.Label29.Text)
                       frmCfmAdjust.Close()
                       Assert.Equal("0.51", ConvertFpmToUiVelUnits(100))
                       ' A reading not yet received converts as zero.
                       Assert.Equal("0.00", ConvertFpmToUiVelUnits(""))

                       ' The controller's display units go to the controller.
                       f.cmboAfcVolumeUnits.SelectedIndex = 2
                       Raise(f.cmboAfcVolumeUnits, "SelectionChangeCommitted", EventArgs.Empty)
                       f.cmdUpdateController.PerformClick()
                       Assert.Equal("flUnits=0,0,2,0", Controller.Query("flUnits="))

                       ' FPM leaves the precision list one entry long; choosing it keeps that entry.
                       f.CmboVelUnits.SelectedIndex = 0
                       Raise(f.CmboVelUnits, "SelectionChangeCommitted", EventArgs.Empty)
                       f.cmboUiDisplayPrecision.SelectedIndex = 0
                       Assert.Equal(0, UiDisplayPrecisionIndex)
                   Finally
                       f.cmboUiUnits.SelectedIndex = 0
                       Raise(f.cmboUiUnits, "SelectionChangeCommitted", EventArgs.Empty)
                       f.CmboVelUnits.SelectedIndex = 0
                       Raise(f.CmboVelUnits, "SelectionChangeCommitted", EventArgs.Empty)
                       f.Close()
                       Controller.Reset()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CfmAdjustSentToTheController()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Reset()
                   GetConfigurationData()
                   ' The full scale must lie above the high calibration point (1500 cfm).
                   Controller.Query("maxCfm=1600,1600")
                   ShowUiWindow("frmCfmAdjust", 0, 0)
                   Dim f As frmCfmAdjust = frmCfmAdjust
                   f.txtCfmAdjust.Text = "5"
                   Raise(f.txtCfmAdjust, "KeyDown", New KeyEventArgs(Keys.D5))
                   f.cmdUpdateController.PerformClick()
                   Assert.Equal("adjCfm=.05,0", Controller.Query("adjCfm="))
                   Assert.Equal("maxCfm=1600,1600", Controller.Query("maxCfm="))
                   f.Close()
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub PidParametersSentAndReadBack()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Reset()
                   GetConfigurationData()
                   ' a double click on the dashboard's P box opens the window
                   frmMainUI.Show()
                   Raise(frmMainUI.txtPidP, "DoubleClick", EventArgs.Empty)
                   Dim f As frmPIDControlInput = frmPIDControlInput
                   ' Shown x100: P 0.5 as 50.
                   Assert.Equal(" 50", f.txtPidP.Text)
                   f.txtPidP.Text = "80"
                   Raise(f.txtPidP, "KeyDown", New KeyEventArgs(Keys.D8))
                   f.txtControlDeadband.Text = "3"
                   Raise(f.txtControlDeadband, "KeyDown", New KeyEventArgs(Keys.D3))
                   f.txtUpperLimit.Text = "90"
                   Raise(f.txtUpperLimit, "KeyDown", New KeyEventArgs(Keys.D9))
                   f.cmdUpdateController.PerformClick()
                   Assert.Equal("flPid=.8,.2,0,1,.03,16,50", Controller.Query("flPid="))
                   Assert.Equal("actLimit=2,90,10,30", Controller.Query("actLimit="))
                   f.Close()
                   Raise(frmMainUI.txtPidP, "DoubleClick", EventArgs.Empty)
                   Assert.Equal(" 80", frmPIDControlInput.txtPidP.Text)
                   frmPIDControlInput.Close()
                   Ui.Pump(700)
                   Assert.Equal(" 80", frmMainUI.txtPidP.Text)
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub VelocityCalibrationSentAndReportSaved()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Reset()
                   GetConfigurationData()
                   GetMeasuredData()
                   Controller.Query("cfmAlrm=10,10,200,1400,0,1,1")
                   Dim report As String = IO.Path.Combine(Folder, "calibration.csv")
                   IO.File.Delete(report)
                   Dim f As frmVelAdjust = frmVelAdjust
                   ' The window is a dialog: its job is done while it is on screen.
                   Dim failure As Exception = Nothing
                   AddHandler f.Shown, Sub()
                                           Try
                                               ' Activated (which Xvfb, without a window manager, never raises) starts the
                                               ' window's poll; START is enabled once the sash is over 30 % open.
                                               Ui.Answer = DialogResult.None
                                               Raise(f, "Activated", EventArgs.Empty)
                                               Ui.Pump(1500)
                                               ' The airflow alarm's status, kept with the configuration.
                                               Assert.Equal("1", f.lblCfmAlrmStatus.Text)
                                               f.StartFaceVelocityAdjustmentProcedure.PerformClick()
                                               f.cmdEnd.PerformClick()
                                               Assert.Equal("100", f.txtDisplayedFv.Text)
                                               f.txtMeasuredFv.Text = "90"
                                               Raise(f.txtMeasuredFv, "KeyUp", New KeyEventArgs(Keys.D0))
                                               ' 10 % low on a 5 x 2.5 ft sash half open: offset 0.1 x 6.25.
                                               Assert.Equal("0.625", f.txtVelocityAdjust.Text)
                                               Ui.Answer = DialogResult.Yes
                                               WithFiles(Sub() f.cmdUpdateController.PerformClick(), (frmSystem.SaveFileDialog1, report))
                                           Catch ex As Exception
                                               failure = ex
                                           End Try
                                           Ui.Answer = DialogResult.OK
                                       End Sub
                   ShowUiWindow("frmVelAdjust", 0, 0)
                   If failure IsNot Nothing Then Throw failure
                   Assert.Equal("sashDef=5,2.5,0.125,0.25,0,0,1,0.625,1,3900,200,0,0", Controller.Query("sashDef="))
                   Dim rows() As String = IO.File.ReadAllLines(report)
                   Assert.StartsWith("S/N,Model Number,", rows(0))
                   Assert.StartsWith("10234,", rows(1))
                   Controller.Reset()
               End Sub)
    End Sub

End Class
