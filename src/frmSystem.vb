' Manages the controller's persistent memory over the serial link owned by frmCommunications:
' committing RAM to flash, restoring from flash or factory defaults, saving and loading
' configuration files, and updating firmware. Each button handler sends short text commands, each
' ending in a carriage return, through frmCommunications.SendMessage. The handlers share
' module-level state such as AVCConfiguration, PwUpdateController, NeedToCommitToFlash and
' CloneController. File transfers follow one pattern: check that the port is open, clear both
' buffers, disable GroupBox1 and GroupBox2, show the progress bar, run the shared save or read
' routine, then re-enable and reset the UI. The firmware update runs as a fixed sequence: save the
' configurations, pick a hex file, run an external flashing program with the port closed, reopen
' the port, reload and commit both configurations, then close the communications form.
Imports WindowsApplication1.Module1_CommStructures
Imports WindowsApplication1.Module2_PublicFunctions


Public Class frmSystem

    ''' <summary>
    ''' When True, the next FormClosing disconnects the serial link. The flag is reset first, so
    ''' only the first close after it is set disconnects.
    ''' </summary>
    Dim ReFlashComplete As Boolean = False ' used to disconnect on first closing on reflash complete.

    ''' <summary>
    ''' On firmware at or above the threshold, the write counter is checked against MaxFlashWrites
    ''' before the confirmation, and the save is refused once the limit is reached. After a
    ''' confirmed write, NeedToCommitToFlash is cleared and the dirty flag is queried again.
    ''' </summary>
    Private Sub cmdSaveAllParms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveAllParms.Click
        'used to save the controller data to Flash memory. normally done at end of calibration.
        Dim FlashWritesLeft As String = "*"


        ' Val turns FirmwareLevelTest into a number so the comparison is numeric. Below the
        ' threshold no counter check is made and the remaining count is "N/A".
        If Val(FirmwareLevelTest) >= 5001002002.0 Then
            Dim t As Integer
            ' Example: with a limit of 100 and a counter of 98, t is 2 and the text is "2". With a
            ' counter of 105, t is -5, the text is clamped to "0", and the check below exits.
            t = MaxFlashWrites - AVCConfiguration.FlashWriteCounter
            If t < 1 Then
                FlashWritesLeft = "0"
            Else
                FlashWritesLeft = t.ToString
            End If
            ' Uses >=, so a counter exactly equal to the limit is already refused.
            If AVCConfiguration.FlashWriteCounter >= MaxFlashWrites Then
                MsgBox("Maximum Writes to Flash Exceeded", MsgBoxStyle.Critical, Nothing)
                Exit Sub
            End If
        Else
            FlashWritesLeft = "N/A"
        End If

        Dim a As Microsoft.VisualBasic.MsgBoxResult
        a = MsgBox("Save Controller Memory to Flash", MsgBoxStyle.YesNo, "Save RAM To Flash")
        If a = MsgBoxResult.Yes Then
            frmCommunications.SendMessage("flshWrite" & vbCr)
            ' Marks that no commit is pending on the PC side, once the write command has been
            ' sent.
            NeedToCommitToFlash = False
            MsgBox("Controller Memory Saved to Flash", MsgBoxStyle.OkOnly, Nothing)
            ' Asks the controller for its dirty flag again after the write.
            frmCommunications.SendMessage("flDirty" & vbCr)
        End If
    End Sub

    ''' <summary>
    ''' Reloads the controller's factory defaults, then drops the connection on the PC side. The
    ''' user must reconnect, and the form closes whichever way the notice is dismissed.
    ''' </summary>
    Private Sub cmdRestoreConfigurationParms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestoreConfigurationParms.Click
        'used to reset the controller memory to the factory default values.
        Dim a As Microsoft.VisualBasic.MsgBoxResult
        a = MsgBox("Reset Controller Memory to Factory Default?", MsgBoxStyle.YesNo, Nothing)
        If a = MsgBoxResult.Yes Then
            frmCommunications.SendMessage("flshDflt" & vbCr)
            MsgBox("Controller Memory Reset to Factory Default", MsgBoxStyle.OkOnly, Nothing)
            ' Stop bit 1 is selected before the disconnect, so the next connect uses that setting.
            frmCommunications.rbStopBit1.Checked = True
            ' Both buffers are emptied so no traffic from before the reset is left when the user
            ' reconnects.
            ClearTxBuffer()
            ClearRxBuffer()
            frmCommunications.Connect_Disconnect()
            Dim b As Microsoft.VisualBasic.MsgBoxResult
            b = MsgBox("You MUST RECONNECT to the controller.", MsgBoxStyle.Exclamation, "Controller Communications Disconnected")
            frmCommunications.SendMessage("flDirty" & vbCr)
            If b = MsgBoxResult.Ok Then
                Me.Close()
            Else
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores controller RAM from flash and then rereads the configuration into the PC copy under
    ''' a wait cursor. CloneController is cleared first so later disk loads are treated as a plain
    ''' restore.
    ''' </summary>
    Private Sub cmdRestoreOperatingParms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestoreOperatingParms.Click
        'used to restore the controller data from Flash memory.
        Dim a As Microsoft.VisualBasic.MsgBoxResult
        a = MsgBox("Restore Controller Memory from Flash?", MsgBoxStyle.YesNo, Nothing)
        If a = MsgBoxResult.Yes Then
            CloneController = False
            frmCommunications.SendMessage("flshRest" & vbCr)
            frmCommunications.SendMessage("flDirty" & vbCr)

            Cursor.Current = Cursors.WaitCursor

            ' Reads the data back so the values held on the PC side match the restored controller
            ' memory.
            GetConfigurationData()

            Cursor.Current = Cursors.Default

            MsgBox("Controller Memory Restored from Flash", MsgBoxStyle.OkOnly, Nothing)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'used to close the configuration window
        Me.Close()
    End Sub

    Private Sub cmdSaveConfigToDisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveConfigToDisk.Click
        ' A serial number below 1 counts as not configured. The update path sets eSn to "-1",
        ' which also lands here.
        If AVCConfiguration.eSn < 1 Then
            Dim ReturnValue As Microsoft.VisualBasic.MsgBoxResult
            Dim Msg As String = "The Controller Electronic Serial Number has NOT BEEN configured." & vbCrLf & vbCrLf & "              Please Call the Valdarel Factory For Support."
            ReturnValue = MsgBox(Msg, MsgBoxStyle.Critical, "ESN NOT CONFIGURED")
            ' The first box has only an OK button, so its result is overwritten. Only the Yes/No
            ' answer decides whether the save goes ahead.
            ReturnValue = MsgBox("Are you sure you want to save the Invalid ESN Configuration?", MsgBoxStyle.YesNo, "ESN NOT CONFIGURED")
            If ReturnValue = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        SaveConfigToDisk("Save The Current Configuration To Disk")
    End Sub

    ''' <summary>
    ''' Loading needs an open port. CloneController False makes LoadConfigFromDisk label the action
    ''' "Restore From Disk".
    ''' </summary>
    Private Sub cmdReadConfigFromDisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadConfigFromDisk.Click
        If frmCommunications.SerialPort1.IsOpen Then
            CloneController = False
            LoadConfigFromDisk()
        Else
            Me.Cursor = Cursors.Default
            MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
        End If

        'allow use of buttons  
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True

        Me.Cursor = Cursors.Default

        DiskProgressBar.Value = 0
        DiskProgressBar.Visible = False
        lblDiskAction.Text = ""
    End Sub

    ''' <summary>
    ''' Runs each time the form gains focus, so the plain-text checkbox, the dirty-flag colour and
    ''' the permission state are refreshed on every return to the form.
    ''' </summary>
    Private Sub frmSystem_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated


        ' Any one of the three conditions below shows the checkbox. Nothing in this handler hides
        ' it; hiding is left to Load.
        If frmCommunications.BackDoorInitilized Then
            chkUsePlainText.Visible = True
        End If

        If frmCommunications.SystemUtilitiesBackdoor Then
            chkUsePlainText.Visible = True
        End If

        If formCommunicationsEditMode Then
            chkUsePlainText.Visible = True
        End If

        ' Queries the dirty flag. The colour below is decided from the value
        ' AVCConfiguration.flDirty holds at that moment.
        frmCommunications.SendMessage("flDirty=" & vbCr)

        ' Any value Val reads as greater than zero, such as "1", turns the save button yellow to
        ' show uncommitted changes.
        If Val(AVCConfiguration.flDirty) > 0 Then
            cmdSaveAllParms.BackColor = Color.Yellow
        Else
            cmdSaveAllParms.BackColor = System.Drawing.SystemColors.ControlLightLight
        End If

        ' With PwUpdateController set, both group boxes and the factory-reset button are disabled.
        ' The same rule is applied in Load.
        If PwUpdateController Then
            GroupBox2.Enabled = False
            GroupBox1.Enabled = False
            cmdRestoreConfigurationParms.Enabled = False
        Else
            GroupBox2.Enabled = True
            GroupBox1.Enabled = True
            cmdRestoreConfigurationParms.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Disconnects if a reflash has completed. When the form was opened through the utilities back
    ''' door, closing it also closes the communications form.
    ''' </summary>
    Private Sub frmSystem_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ReFlashComplete Then
            ReFlashComplete = False
            frmCommunications.rbStopBit1.Checked = True
            ClearTxBuffer()
            ClearRxBuffer()
            frmCommunications.Connect_Disconnect()
        End If
        If frmCommunications.SystemUtilitiesBackdoor Then
            ' Set before the close so the communications form sees it while it closes.
            ForceCloseFromMainUI = True
            frmCommunications.Close()
        End If
    End Sub

    Private Sub frmSystem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If PwUpdateController Then
            GroupBox2.Enabled = False
            GroupBox1.Enabled = False
            cmdRestoreConfigurationParms.Enabled = False
        Else
            GroupBox2.Enabled = True
            GroupBox1.Enabled = True
            cmdRestoreConfigurationParms.Enabled = True
        End If

        ' The later of these two assignments is the one that takes effect. Edit mode can still
        ' force the checkbox visible below.
        chkUsePlainText.Visible = frmCommunications.BackDoorInitilized
        chkUsePlainText.Visible = frmCommunications.SystemUtilitiesBackdoor
        DiskProgressBar.Value = 0

        If formCommunicationsEditMode Then
            chkUsePlainText.Visible = True
        End If

        ' Compared directly here, without the Val call used in cmdSaveAllParms. The flash controls
        ' appear only above the threshold and only when FlashSystemFirmware allows them.
        If FirmwareLevelTest > 3001000026.0 Then     'u557 firmware
            gbFlashSystemFirmware.Visible = FlashSystemFirmware
            cmdReFlashController.Visible = FlashSystemFirmware
        Else
            gbFlashSystemFirmware.Visible = False
            cmdReFlashController.Visible = False
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub cmdAVCconfigSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAVCconfigSheet.Click
        ' An avSet above 2 selects the page-1 layout; otherwise the other sheet is shown. Debug
        ' mode or PrintAllPages then shows all three pages, and the form closes.
        If AVCConfiguration.avSet > 2 Then
            ShowUiWindow("frmConfigFormPg1_8x11", 0, 0)
        Else
            ShowUiWindow("frmConfigForm_8x111", 0, 0)
        End If

        If DebugModeFlag Or PrintAllPages Then
            ShowUiWindow("frmConfigFormPg1_8x11", 0, 0)
            ShowUiWindow("frmConfigFormPg2_8x11", 0, 0)
            ShowUiWindow("frmConfigForm_8x111", 0, 0)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the firmware update. If the flash write counter is above the limit, the counter is
    ''' reset and committed, and the application is closed so the user can reload the configuration
    ''' from disk. Otherwise the configurations are saved and a hex file is chosen and handed to
    ''' GenerateFlashMagicCommandString.
    ''' </summary>
    Private Sub cmdReFlashController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReFlashController.Click
        Dim DesktopFileExists As Boolean = True

        Try
            ' Val lets the counter be compared numerically whatever its stored type.
            If Val(AVCConfiguration.FlashWriteCounter) > 9990 Then
                Dim b As Microsoft.VisualBasic.MsgBoxResult
                b = MsgBox("Before proceeding with firmware upgrade per SB-008 Please " & vbCrLf & vbCrLf & "Load Configuration from Computer Disk File. " & vbCrLf & vbCrLf & "If Configuration File Not Available Please Contact Factory.", MsgBoxStyle.Exclamation, Nothing)
                If b = MsgBoxResult.Ok Then
                    If frmCommunications.SerialPort1.IsOpen Then
                        ' Data requests and autopoll are paused around the counter reset so that
                        ' polling traffic does not interleave with it.
                        DisableControllerDataRequests = True
                        'clear the autopoll
                        AutopollEnable = False
                        frmCommunications.SendMessage("flshCnt= 1" & vbCr)
                        DisableControllerDataRequests = False
                        AutopollEnable = True
                    End If
                    ' The write and the counter query are sent whether or not the port was open
                    ' for the reset.
                    frmCommunications.SendMessage("flshWrite" & vbCr)
                    NeedToCommitToFlash = False
                    frmCommunications.SendMessage("flshCnt=" & vbCr)
                End If
                MsgBox("Please Restart Insight To Load Configuration from Computer Disk File ", MsgBoxStyle.Information, Nothing)
                ' Closes the communications form with the force flag set, ending the attempt here.
                ForceCloseFromMainUI = True
                frmCommunications.Close()
                Exit Sub
            End If

            ' The previous timeout is saved so that every later exit path can restore it: the
            ' early exit when no file was saved, the normal end, and the exception handler.
            TotalWaitSecondsPrior = TotalWaitSeconds
            ' Raised to 120 seconds for the duration of the update.
            TotalWaitSeconds = 120 '2 minutes
            Dim s As String
            Dim t As Microsoft.VisualBasic.MsgBoxResult
            s = "Insight will step through the process of saving" & vbCrLf & "both Current and Factory Configurations, then load" & vbCrLf & "the New Firmware Update File supplied by the factory," & vbCrLf & "then reload the controller Factory and Current Configurations." & vbCrLf & vbCrLf & "Please be sure to have the AVC5000Update.HEX file" & vbCrLf & "accessible ON THE DESKTOP." & vbCrLf & vbCrLf & vbCrLf & "                                  Select ok to proceed." & vbCrLf & vbCrLf

            t = MsgBox(s, MsgBoxStyle.OkCancel, "Update Controller Firmware")
            ' Only OK proceeds. Cancel falls through to restoring the timeout and re-enabling the
            ' panel.
            Select Case t
                Case MsgBoxResult.Ok

                    ' Disabled so no other utility can start during the update. It is re-enabled
                    ' at the end of this handler or on the early exits inside
                    ' GenerateFlashMagicCommandString.
                    pnlUtilitiesFunctions.Enabled = False

                    ' With PwUpdateController set, both saves go to fixed files under the startup
                    ' folder without dialogs. The fixed name is placed in UpdateControllerFilename
                    ' before each Save_Config_To_Disk call.
                    If PwUpdateController Then
                        ' step 1, save current configuration
                        UpdateControllerFilename = Application.StartupPath & "\Custom Configuration Files\Step1-UpdateControllerConfigurationFile.avc"

                        Dim dt1 As DateTime
                        Dim ElapsedSeconds1 As Integer

                        dt1 = Now
                        ElapsedSeconds1 = 0

                        If frmCommunications.SerialPort1.IsOpen Then
                            lblDiskAction.Text = "Saving Current Configuration"
                            Me.Cursor = Cursors.WaitCursor
                            ClearTxBuffer()
                            System.Threading.Thread.Sleep(SleepX)
                            ClearRxBuffer()
                            'disable commands while saving
                            GroupBox1.Enabled = False
                            GroupBox2.Enabled = False
                            DiskProgressBar.Value = 0
                            DiskProgressBar.Visible = True

                            Save_Config_To_Disk()
                        Else
                            MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
                        End If
                        'allow use of buttons  
                        GroupBox1.Enabled = True
                        GroupBox2.Enabled = True

                        Me.Cursor = Cursors.Default

                        DiskProgressBar.Value = 0
                        DiskProgressBar.Visible = False
                        lblDiskAction.Text = ""

                        'save aux parameters, no user intervention. 12/13/12
                        frmCommunications.SendMessage("flshDflt" & vbCr)

                        ' "flshDflt" has just loaded the factory defaults into controller RAM, so
                        ' this second save captures them in the Step2 file. The current settings
                        ' are already in the Step1 file.
                        UpdateControllerFilename = Application.StartupPath & "\Custom Configuration Files\Step2-UpdateControllerFactoryDefaultFile.avc"

                        dt1 = Now
                        ElapsedSeconds1 = 0

                        dt1 = Now

                        ' Spins until DateDiff reports at least one second since dt1. No window
                        ' messages are processed meanwhile.
                        While ElapsedSeconds1 < 1 ' wait one second then save
                            ElapsedSeconds1 = DateDiff(DateInterval.Second, dt1, Now)
                        End While

                        If frmCommunications.SerialPort1.IsOpen Then
                            lblDiskAction.Text = "Saving Factory Configuration"
                            Me.Cursor = Cursors.WaitCursor
                            ClearTxBuffer()
                            System.Threading.Thread.Sleep(SleepX)
                            ClearRxBuffer()
                            'disable commands while saving
                            GroupBox1.Enabled = False
                            GroupBox2.Enabled = False
                            DiskProgressBar.Value = 0
                            DiskProgressBar.Visible = True

                            Save_Config_To_Disk()
                        Else
                            MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
                        End If
                        'allow use of buttons  
                        GroupBox1.Enabled = True
                        GroupBox2.Enabled = True

                        Me.Cursor = Cursors.Default

                        DiskProgressBar.Value = 0
                        DiskProgressBar.Visible = False
                        lblDiskAction.Text = ""
                    Else
                        ' Without PwUpdateController, only the current configuration is saved,
                        ' through the prompt in SaveConfigToDisk.
                        SaveConfigToDisk("Step 1." & vbCrLf & vbCrLf & " Save The Current Configuration To Disk." & vbCrLf & vbCrLf & "This file will be used later in step 5.")
                    End If  ' permission check

                    'step 2, get filename from user for hex update file.
                    If SaveFileDialog1.FileName = "" Then
                        ' An empty save-dialog file name ends the update here, after the timeout
                        ' and the panel have been restored.
                        TotalWaitSeconds = TotalWaitSecondsPrior
                        pnlUtilitiesFunctions.Enabled = True
                        Exit Sub
                    Else
                        'continue
                    End If

                    MsgBox("Step 2." & vbCrLf & vbCrLf & " Select The New Firmware Update File supplied by the factory (AVCUpdate Ver x.x.x.hex)", MsgBoxStyle.Information, "Configuration File Saved")
                    'step 3, run flash magic program.

                    Get_User_File_Name("Select The .HEX File To Use For The Update", "*.hex|*.hex|*.*|*.*", "")

                    ' Outside debug mode, the chosen path must contain "desktop\avc". For example,
                    ' C:\Users\Tech\Desktop\AVCUpdate.hex passes, while a file in Downloads has
                    ' its name cleared and DesktopFileExists set False.
                    If DebugModeFlag Then
                        MsgBox(OpenFileDialog2.FileName, MsgBoxStyle.Information, "Filename To Open")
                    Else
                        ' the update file must be located on the desktop
                        Dim i As Integer = 0
                        ' CompareMethod.Binary is case-sensitive, so the LCase on the file name is
                        ' what makes the match ignore case. The search text is already lowercase.
                        i = InStr(LCase(OpenFileDialog2.FileName), "desktop\avc", CompareMethod.Binary)
                        If (i = 0) Then
                            OpenFileDialog2.FileName = ""
                            DesktopFileExists = False
                        Else
                            DesktopFileExists = True
                        End If
                    End If

                    Dim s1 As String
                    s1 = LCase(OpenFileDialog2.FileName)
                    ' A non-empty name containing ".hex" is flashed. Otherwise the message depends
                    ' on whether the desktop check cleared the name, and the flag is set back to
                    ' True afterwards.
                    If s1 <> "" And InStr(s1, ".hex") Then
                        GenerateFlashMagicCommandString(OpenFileDialog2.FileName)
                    Else
                        If DesktopFileExists = True Then
                            MsgBox("Not A Valid File", MsgBoxStyle.Information, "Filename Not Valid")
                        Else
                            MsgBox("A Valid Firmware Update File MUST BE PLACED on the Desktop", MsgBoxStyle.Exclamation)
                            DesktopFileExists = True
                        End If
                    End If

            End Select

            TotalWaitSeconds = TotalWaitSecondsPrior
        Catch ex As Exception
            ' Debug mode shows the full exception, its message and its stack in three boxes.
            ' Otherwise only the message is shown.
            If DebugModeFlag Then
                TotalWaitSeconds = TotalWaitSecondsPrior 'return to the original...
                MsgBox(ex.ToString)
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Controller Firmware")
            End If
        End Try

        ' Runs after the Try on the normal, cancel and exception paths alike, leaving the original
        ' timeout and an enabled panel.
        TotalWaitSeconds = TotalWaitSecondsPrior
        pnlUtilitiesFunctions.Enabled = True

    End Sub

    ''' <summary>
    ''' Finds an external flashing program and builds its command line for the chosen hex file. It
    ''' then sends the bslReq command and runs the program hidden with the serial port closed,
    ''' waiting for it to finish. Afterwards it reopens the port, waits, restores the factory and
    ''' current configurations, commits them to flash, and closes the communications form.
    ''' FileToSend is an Object and is concatenated into the strings as text.
    ''' </summary>
    Sub GenerateFlashMagicCommandString(ByVal FileToSend As Object)

        ' These three values are spliced into the DEVICE, HIGHSPEED and COM clauses of the command
        ' line.
        Const DEVICE As String = "LPC1768" ' same device for all 3000 uc programs, AVC5000, LPC2368 is last one.
        Const OSCillator As String = "12" ' oscilator freq  12Mhz
        Const BAUD As String = "115200" ' BAUD rate of 115200

        '*****************************************************
        Dim LocalSerialPort As String
        ' One flag per probed location. The order of the If chain further down sets which found
        ' copy is used.
        Dim ProgramPath9X_FM_Exe As Boolean
        Dim ProgramPath9X_FMPSNET_Addon As Boolean
        Dim ProgramPathX86_FM_Exe As Boolean
        Dim ProgramPathX86_FMPSNET_Addon As Boolean
        Dim FmStatusPlainFM As Boolean
        Dim FMPSNETStatusPlainFMPSNET As Boolean
        Dim FMpsnetOutputFile As String
        Dim PathToFM_FMPSNET As String = "" ' result of above if+- bits
        Dim ReFlashCommandString As String = ""
        Dim ControllerRestoreDt, ControllerRestartDt As DateTime
        Dim ControllerS, ControllerStopSeconds, ControllerRestoreS As Integer


        Dim InstallFlashMagicMessage As String = "The AVC5000 system may not update properly ifthe Insight Program Interface is interrupted during this process." & vbCrLf & vbCrLf & "Please DO NOT disconnect OR stop the program during the Update Process." & vbCrLf & vbCrLf & "Using mouse clicks, disconnecting the USB, or powering down any part of the system may cause controller failure."

        MsgBox(InstallFlashMagicMessage, MsgBoxStyle.Exclamation, "WARNING!")
        ' A borderless form has no title bar or close button while the update runs. FixedDialog is
        ' restored after the flash run and when no program is found.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None


        Me.lblUploadingSystemFirmware.BringToFront()
        lblUploadingSystemFirmware.Visible = True

        Me.lblUploadingSystemFirmware1.BringToFront()
        lblUploadingSystemFirmware1.Visible = True


        Me.Cursor = Cursors.WaitCursor

        FMpsnetOutputFile = My.Application.Info.DirectoryPath & "\FMpsnetOutput.txt"
        ' PortName such as "COM3" loses its first three characters through Mid(…, 4), giving
        ' "COM(3,115200) ". "COM12" gives "COM(12,115200) ".
        LocalSerialPort = "COM(" & Mid(frmCommunications.SerialPort1.PortName, 4) & "," & BAUD & ") "

        ' look in both folders
        ' added support for vista 7 and xp operating systems

        ProgramPath9X_FM_Exe = True
        ' Each location is probed by starting the program. Shell throws when the executable is
        ' missing, which clears the flag. A copy that is found is started minimized and then ended.
        Try
            EndProbeProcess(Shell("c:\Program Files\Flash Magic\FM", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            ProgramPath9X_FM_Exe = False
            If DebugModeFlag Then
                MsgBox("c:\Program Files\Flash Magic\fm.exe not found")
            End If

            System.Threading.Thread.Sleep(SleepX)

        End Try

        ' Each flag starts True and is cleared only by a Shell exception for that location.
        ProgramPath9X_FMPSNET_Addon = True
        Try
            EndProbeProcess(Shell("c:\Program Files\Flash Magic\fmpsnet", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            ProgramPath9X_FMPSNET_Addon = False
            If DebugModeFlag Then
                MsgBox("c:\Program Files\Flash Magic\fmpsnet.exe not found")
            End If

            System.Threading.Thread.Sleep(SleepX)

        End Try

        '64 bit (x86)
        ProgramPathX86_FM_Exe = True
        Try
            EndProbeProcess(Shell("c:\Program Files (x86)\Flash Magic\FM", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            ProgramPathX86_FM_Exe = False
            If DebugModeFlag Then
                MsgBox("c:\Program Files (x86)\Flash Magic\fm.exe not found")
            End If
            System.Threading.Thread.Sleep(SleepX)

        End Try

        ProgramPathX86_FMPSNET_Addon = True
        Try
            EndProbeProcess(Shell("c:\Program Files (x86)\Flash Magic\fmpsnet", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            ProgramPathX86_FMPSNET_Addon = False
            If DebugModeFlag Then
                MsgBox("c:\Program Files (x86)\Flash Magic\fmpsnet.exe not found")
            End If

            System.Threading.Thread.Sleep(SleepX)

        End Try

        FmStatusPlainFM = True
        Try
            ' Bare names are found through the process's normal executable search path.
            EndProbeProcess(Shell("FM", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            FmStatusPlainFM = False
            If DebugModeFlag Then
                MsgBox("FM.EXE not found")
            End If

            System.Threading.Thread.Sleep(SleepX)

        End Try

        FMPSNETStatusPlainFMPSNET = True
        Try
            EndProbeProcess(Shell("fmpsnet", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            FMPSNETStatusPlainFMPSNET = False
            If DebugModeFlag Then
                MsgBox("FMPSNET not found")
            End If
            System.Threading.Thread.Sleep(SleepX)

        End Try


        PathToFM_FMPSNET = ""

        ' Priority: FM then fmpsnet in Program Files, then the same two in Program Files (x86),
        ' then the bare names. Each choice ends in a space so the arguments can be appended
        ' directly.
        If ProgramPath9X_FM_Exe Then
            PathToFM_FMPSNET = "c:\Program Files\Flash Magic\FM "
        ElseIf ProgramPath9X_FMPSNET_Addon Then
            PathToFM_FMPSNET = "c:\Program Files\Flash Magic\fmpsnet "
        ElseIf ProgramPathX86_FM_Exe Then
            PathToFM_FMPSNET = "c:\Program Files (x86)\Flash Magic\FM "
        ElseIf ProgramPathX86_FMPSNET_Addon Then
            PathToFM_FMPSNET = "c:\Program Files (x86)\Flash Magic\fmpsnet "

        ElseIf FmStatusPlainFM Then
            PathToFM_FMPSNET = "fm "
        ElseIf FMPSNETStatusPlainFMPSNET Then
            PathToFM_FMPSNET = "fmpsnet "
        Else
            ' No program was found. The UI is restored and the method returns before anything is
            ' sent to the controller.
            InstallFlashMagicMessage = FileToSend & " Can Not Execute." & vbCrLf & vbCrLf & "Additional Application Software Is Required To Complete This Task." & vbCrLf & vbCrLf & vbCrLf & "Please Contact Valdarel Techinical Support At 555-010-0199" & vbCrLf & vbCrLf & vbCrLf
            MsgBox(InstallFlashMagicMessage)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.Cursor = Cursors.Arrow
            lblUploadingSystemFirmware.Visible = False
            lblUploadingSystemFirmware1.Visible = False
            pnlUtilitiesFunctions.Enabled = True
            Exit Sub

        End If

        If DebugModeFlag Then
            MsgBox("using " & PathToFM_FMPSNET)
        End If


        ' Clause order: the program, device and oscillator, high-speed baud, hardware assert, the
        ' COM clause, whole-device erase, the hex file, then the execute address. For example,
        ' with "fm " and COM3 it begins "fm DEVICE(" and contains "COM(3,115200) ERASE(".
        ReFlashCommandString = PathToFM_FMPSNET & "DEVICE(" & DEVICE & ", " & OSCillator & ", 0) " & "HIGHSPEED(" & OSCillator & ", " & BAUD & ") " & "HARDWARE(ASSERT) " & LocalSerialPort & "ERASE(DEVICE, NOPROTECTISP) " & "HEXFILE(" & FileToSend & ", NOCHECKSUMS, NOFILL, NOPROTECTISP) " & "EXECUTE(0x00007000, THUMB)"

        ' Sent while the port is still open, just before it is closed for the external program.
        frmCommunications.SendMessage("bslReq=" & AVCConfiguration.cpuPass & vbCr)

        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.lblUploadingSystemFirmware.BringToFront()
        lblUploadingSystemFirmware.Visible = True

        Me.lblUploadingSystemFirmware1.BringToFront()
        lblUploadingSystemFirmware1.Visible = True

        Me.Cursor = Cursors.WaitCursor

        ' Frees the COM port so the external program can open it. It is reopened once the program
        ' exits.
        frmCommunications.SerialPort1.Close()

        Try
            ' Wait=True blocks until the program exits. If Shell throws, the method returns with
            ' the port still closed and the panel re-enabled.
            Shell(ReFlashCommandString, AppWinStyle.Hide, True)
        Catch ex As Exception
            MsgBox(ex.Message & " - " & ReFlashCommandString & " Can not execute", MsgBoxStyle.OkOnly, Nothing)
            pnlUtilitiesFunctions.Enabled = True
            Exit Sub
        End Try

        frmCommunications.SerialPort1.Open()
        ' Wait spins for the full five seconds without processing window messages.
        Wait(5) ' wait 5 seconds

        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Cursor = Cursors.Arrow

        lblUploadingSystemFirmware.Visible = False

        lblUploadingSystemFirmware1.Visible = False


        ControllerRestartDt = Now
        ControllerS = 0
        ControllerStopSeconds = 5

        ControllerRestartDt = Now


        ' Unlike Wait, this loop calls DoEvents, so the form keeps repainting during the five
        ' seconds.
        While ControllerS < ControllerStopSeconds ' wait so UC can getgarbage off line
            System.Windows.Forms.Application.DoEvents()
            ControllerS = DateDiff(DateInterval.Second, ControllerRestartDt, Now)

        End While

        InstallFlashMagicMessage = "Controller Firmware Updated." & vbCrLf & vbCrLf & "Insight will next restore the Factory Configuration and Current Configuration"

        frmCommunications.SendMessage("version=1" & vbCr)

        MsgBox(InstallFlashMagicMessage, MsgBoxStyle.OkOnly)

        'restore factory settings and customer config....xxxxxxxxxxxxxxxxxxxxxxxxxxx
        ControllerRestoreDt = Now
        ControllerRestoreS = 0

        ' With PwUpdateController set, the Step2 factory file saved earlier is loaded by setting
        ' OpenFileDialog1.FileName directly instead of asking the user.
        If PwUpdateController Then
            'step 4 read factory default file 
            OpenFileDialog1.FileName = System.Windows.Forms.Application.StartupPath & "\Custom Configuration Files\Step2-UpdateControllerFactoryDefaultFile.avc"

            ControllerRestoreDt = Now

            While ControllerRestoreS < 1  ' wait so UC can getgarbage off line
                ControllerRestoreS = DateDiff(DateInterval.Second, ControllerRestoreDt, Now)
            End While

            If frmCommunications.SerialPort1.IsOpen Then
                lblDiskAction.Text = "Restoring Factory Configuration"
                Me.Cursor = Cursors.WaitCursor

                ClearTxBuffer()
                System.Threading.Thread.Sleep(SleepX)
                ClearRxBuffer()
                'disable commands while saving
                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                DiskProgressBar.Value = 0
                DiskProgressBar.Visible = True

                Read_Config_From_Disk(StartupDirectory)
            Else
                Me.Cursor = Cursors.Default
                MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
            End If
            'allow use of buttons  
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True

            Me.Cursor = Cursors.Default

            DiskProgressBar.Value = 0
            DiskProgressBar.Visible = False
            lblDiskAction.Text = ""
        Else
            'step 4 read factory default file 
            MsgBox("Step 4." & vbCrLf & vbCrLf & "Select The Controller Factory Default File Supplied With The .HEX File", MsgBoxStyle.OkOnly, Nothing)
            ' Without PwUpdateController the user picks the file. An empty name afterwards ends
            ' the procedure with the panel re-enabled.
            LoadConfigFromDisk()
            If OpenFileDialog1.FileName = "" Then
                pnlUtilitiesFunctions.Enabled = True
                Exit Sub
            End If
        End If


        AVCConfiguration.eSn = "-1" ' original rs-232 doesn't restore the esn.

        ' After the serial number command, a one-second pause comes before the first flash write,
        ' which commits the factory configuration before the current one is loaded.
        frmCommunications.SendMessage(ControllerSerialNumber & vbCr)
        ControllerRestoreDt = Now
        ControllerRestoreS = 0

        While ControllerRestoreS < 1  ' wait so UC can getgarbage off line
            ControllerRestoreS = DateDiff(DateInterval.Second, ControllerRestoreDt, Now)
        End While
        frmCommunications.SendMessage("flshWrite" & vbCr)

        ' current config file...xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx
        If PwUpdateController Then

            ' Step 5 reloads the Step1 file saved at the start into controller RAM.
            OpenFileDialog1.FileName = System.Windows.Forms.Application.StartupPath & "\Custom Configuration Files\Step1-UpdateControllerConfigurationFile.avc"
            UpdateControllerFilename = Application.StartupPath & "\Custom Configuration Files\Step1-UpdateControllerConfigurationFile.avc"

            ControllerRestoreDt = Now
            ControllerRestoreS = 0

            ControllerRestoreDt = Now

            While ControllerRestoreS < 1  ' wait so UC can getgarbage off line
                ControllerRestoreS = DateDiff(DateInterval.Second, ControllerRestoreDt, Now)
            End While

            If frmCommunications.SerialPort1.IsOpen Then
                lblDiskAction.Text = "Restoring Current Configuration"
                Me.Cursor = Cursors.WaitCursor
                ClearTxBuffer()

                System.Threading.Thread.Sleep(SleepX)

                ClearRxBuffer()
                'disable commands while saving
                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                DiskProgressBar.Value = 0
                DiskProgressBar.Visible = True

                Read_Config_From_Disk(StartupDirectory)
            Else
                Me.Cursor = Cursors.Default
                MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
            End If
            'allow use of buttons  
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True

            Me.Cursor = Cursors.Default

            DiskProgressBar.Value = 0
            DiskProgressBar.Visible = False
            lblDiskAction.Text = ""

        Else

            'Step 5 load current configuration from disk.
            MsgBox("Step 5." & vbCrLf & vbCrLf & "Select The Current Configuration File." & vbCrLf & vbCrLf & "This is the file you saved in Step 1.", MsgBoxStyle.Information, Nothing)
            LoadConfigFromDisk()
            If OpenFileDialog1.FileName = "" Then
                pnlUtilitiesFunctions.Enabled = True
                Exit Sub
            End If
        End If


        ' done, write to flash memory.
        If frmCommunications.SerialPort1.IsOpen Then
            ' The previous polling state is restored after the write, whereas the counter reset
            ' earlier forces it back to False and True.
            Dim PriorDisableRequests As Boolean = DisableControllerDataRequests
            Dim PriorAutopollEnable As Boolean = AutopollEnable
            DisableControllerDataRequests = True
            'clear the autopoll
            AutopollEnable = False
            frmCommunications.SendMessage("flshWrite" & vbCr)
            NeedToCommitToFlash = False
            DisableControllerDataRequests = PriorDisableRequests
            AutopollEnable = PriorAutopollEnable
        End If
        MsgBox("UPDATE Procedure Complete. The Insight Program Must Be Restarted", MsgBoxStyle.OkOnly, Nothing)

        'Need to reset the serial port object
        'To deterime if the ESN number was set at the factory, otherwise the Insight Program will try to request data from an invalid serial port
        frmCommunications.SerialPort1.Close()
        ' Emptied after the port closes so that nothing from this session is left for the next
        ' connection.
        frmCommunications.rxBuff = ""

        ' The force flag is set before closing the communications form, as in the other forced
        ' closes in this form.
        ForceCloseFromMainUI = True
        frmCommunications.Close()

    End Sub

    ''' <summary>
    ''' Ends a probe process by ID. Any failure, such as the process having already exited, is
    ''' swallowed so probing continues.
    ''' </summary>
    Private Sub EndProbeProcess(ByVal ProcessId As Integer)
        Try
            Process.GetProcessById(ProcessId).Kill()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' DateAdd with "s" gives the end time. For example, Wait(5) called at 10:00:00 loops until
    ''' 10:00:05. The loop does not yield, so the form does not redraw meanwhile.
    ''' </summary>
    Sub Wait(ByVal SecondsToWait)
        ' Pauses the program for a specified time.
        ' SecondsToWait = number of seconds to wait for.

        Dim StartTime As DateTime
        StartTime = DateAdd("s", SecondsToWait, Now())
        Do
        Loop While Now() < StartTime
    End Sub

    ''' <summary>
    ''' The prompt is an OK-only box, so the save runs when it returns OK. The cleanup below runs
    ''' whether or not the port was open, leaving the buttons enabled and the progress bar hidden.
    ''' </summary>
    Sub SaveConfigToDisk(ByVal PromptMessage)
        If frmCommunications.SerialPort1.IsOpen Then
            lblDiskAction.Text = "Save To Disk"
            Me.Cursor = Cursors.WaitCursor
            Dim X As Microsoft.VisualBasic.MsgBoxResult

            X = MsgBox(PromptMessage, MsgBoxStyle.Information, "Save Controller Configuration")
            If X = MsgBoxResult.Ok Then
                ClearTxBuffer()
                System.Threading.Thread.Sleep(SleepX)
                ClearRxBuffer()
                'disable commands while saving
                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                DiskProgressBar.Value = 0
                DiskProgressBar.Visible = True

                Save_Config_To_Disk()
            Else
                Me.Cursor = Cursors.Default
            End If
        Else
            MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
        End If
        'allow use of buttons  
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True

        Me.Cursor = Cursors.Default

        DiskProgressBar.Value = 0
        DiskProgressBar.Visible = False
        lblDiskAction.Text = ""
    End Sub

    ''' <summary>
    ''' Callers set CloneController first, and it only chooses the label here. The actual read is
    ''' done by Read_Config_From_Disk from StartupDirectory.
    ''' </summary>
    Sub LoadConfigFromDisk()
        If frmCommunications.SerialPort1.IsOpen Then
            If CloneController Then
                lblDiskAction.Text = "Clone Configuration From Disk"
            Else
                lblDiskAction.Text = "Restore From Disk"
            End If

            Me.Cursor = Cursors.WaitCursor
            ClearTxBuffer()
            System.Threading.Thread.Sleep(SleepX)
            ClearRxBuffer()
            'disable commands while saving
            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            DiskProgressBar.Value = 0
            DiskProgressBar.Visible = True

            Read_Config_From_Disk(StartupDirectory)
        Else
            Me.Cursor = Cursors.Default
            MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
        End If
        'allow use of buttons  
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True

        Me.Cursor = Cursors.Default

        DiskProgressBar.Value = 0
        DiskProgressBar.Visible = False
        lblDiskAction.Text = ""
    End Sub

    Private Sub cmdCloneConfigFromDisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCloneConfigFromDisk.Click
        If frmCommunications.SerialPort1.IsOpen Then

            ' The flag stays True after this load until the restore-from-flash or read-from-disk
            ' handlers clear it.
            CloneController = True

            LoadConfigFromDisk()

        Else
            Me.Cursor = Cursors.Default
            MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
        End If
        'allow use of buttons  
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True

        Me.Cursor = Cursors.Default

        DiskProgressBar.Value = 0
        DiskProgressBar.Visible = False
        lblDiskAction.Text = ""

    End Sub

    Private Sub DiskProgressBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiskProgressBar.Click

    End Sub

    Private Sub lblBarCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBarCount.Click

    End Sub

    Private Sub btnDownloadAVC5000Defaults_Click(sender As System.Object, e As System.EventArgs) Handles btnDownloadAVC5000Defaults.Click

        ' Only when a connection is available is the download link handed to Process.Start, which
        ' opens it with the system's default handler.
        If (IsConnectionAvailable()) Then

            Dim url As String = "http://vendor.example/software/Valdarel AVC5000 Factory Defaults.zip" 'this is the location of my zip file for download
            Process.Start(url)


        Else
            MsgBox("Please Provide An Internet Connection Then Try Again.", MsgBoxStyle.Critical + _
                  MsgBoxStyle.OkOnly, "No Internet Connection")

        End If


    End Sub
End Class
