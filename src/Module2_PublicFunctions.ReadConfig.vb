' Restores or clones a controller configuration by replaying a disk file over the serial link, one
' command per line. It pauses autopolling, asks for the firmware level, and takes the file from a
' dialog or from UpdateControllerFilename. It then reads file number 2 line by line, descrambling
' each line unless plain text is chosen, and removes spaces. Unwanted or level-mismatched lines
' become the bare "eSn=" command, and vavCfg=0 to vavCfg=3 lines are expanded through ParsesData
' into six commands each. After every send it polls frmCommunications.rxBuff until a matching
' reply appears or TotalWaitSeconds passes, and every exit restores SleepX.
Option Strict Off
Option Explicit On

Imports System.Threading
Partial Module Module2_PublicFunctions
    '********************************************************
    Public Sub Read_Config_From_Disk(ByVal ReadInitialDirectory As Object)
        ' Any runtime error in the body jumps to abortit, whether it comes from
        ' GetFirmwareVersion, the dialog, FileOpen, LineInput, Unscramble or ParsesData. That
        ' includes reading past the last line of the file, which arrives there as error 62. The
        ' handler puts SleepX and the autopoll checkbox back and picks a message by Err.Number.
        On Error GoTo abortit

        ' Holds the autopoll checkbox state from entry so the exits can write it back; the
        ' checkbox is forced to Unchecked while the file is replayed, so polling traffic does not
        ' mix with the replies this method waits for.
        Dim SaveAutoPoll As CheckState
        ' tempStr is the raw line from the file. tempstr3 is that line after descrambling, with
        ' its spaces kept, and the generic wait matches replies against it. xx is the same line
        ' with every space removed, and it is what actually gets sent.
        Dim xx, tempStr, tempstr3 As String
        ' For a vavCfg line these hold the six commands in the order they are sent: tempstr2
        ' carries set, then tempstr4 to tempstr8 carry cfmalrm, cfmdev, fvalrm, fvdev and
        ' sashalrm.
        Dim tempstr2, tempstr4, tempstr5, tempstr6, tempstr7, tempstr8 As String
        Dim StartTime As Date
        ' Declared As Object, so the DateDiff result is boxed and its comparison with
        ' TotalWaitSeconds is resolved late, which Option Strict Off allows.
        Dim TimeDiff As Object
        ' SleepX is the module-wide pause taken after each send; it is lowered to 100 for the
        ' transfer, and its value from entry is kept here and written back on every way out of the
        ' method, the error handler included.
        Dim SaveSleep As Integer
        ' Ends each reply wait loop: it is set True when the expected text appears in rxBuff,
        ' while running out of time leaves the method instead of setting it.
        Dim TimerExpired As Boolean
        ' In scrambled mode a raw file line that contains this text in the clear causes the whole
        ' file to be rejected.
        Dim DestinationStr As String = "cpuId="
        Dim SourceStr As String
        ' Set True once a vavCfg line has been expanded and its six commands sent, so the generic
        ' send at the bottom of the loop skips that line; the Else branch there clears it again
        ' for the next line.
        Dim SetpointFlag As Boolean


        ' Saved first, before any call that can fail, so the error handler always has a value to
        ' restore even if GetFirmwareVersion or the dialog raises an error.
        SaveSleep = SleepX
        'save autopoll state
        SaveAutoPoll = frmCommunications.chkAutoPollEnable.CheckState
        'disable autopoll
        frmCommunications.chkAutoPollEnable.CheckState = System.Windows.Forms.CheckState.Unchecked
        'copy config can only save configs with the same firmware level

        'GET FIRMWARE FROM CONTROLLER

        GetFirmwareVersion()


        'wait for firmware response to be recieved
        Thread.Sleep(500)

        'input cfg file from disk

        frmSystem.OpenFileDialog1.InitialDirectory = CStr(System.Windows.Forms.Application.StartupPath & ReadInitialDirectory)
        ' The initial directory is StartupPath with ReadInitialDirectory appended directly, with
        ' no separator added, so an argument of "\Configs" gives the Configs folder under the
        ' startup path. The filter holds description and pattern pairs: .avc files first, then all
        ' files.
        frmSystem.OpenFileDialog1.Filter = "*.avc|*.avc|*.*|*.*"
        ' Cleared before the dialog opens, because a cancelled dialog leaves FileName unchanged;
        ' an empty name afterwards is the only sign of cancel that this method checks.
        frmSystem.OpenFileDialog1.FileName = ""

        ' In controller-update mode no dialog is shown and the file name comes from
        ' UpdateControllerFilename; if that value is empty, the same early exit as a cancel is
        ' taken.
        If PwUpdateController = False Then
            frmSystem.OpenFileDialog1.ShowDialog()
        Else
            ' The file is not checked for existence here; a missing path makes FileOpen raise
            ' error 53, which the handler reports.
            frmSystem.OpenFileDialog1.FileName = UpdateControllerFilename
        End If

        ' Nothing has been opened or sent yet, so only the autopoll checkbox and SleepX need
        ' restoring before leaving.
        If frmSystem.OpenFileDialog1.FileName = "" Then
            frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
            SleepX = SaveSleep
            Exit Sub
        End If

        ' Full path of the chosen file, either from the dialog or from UpdateControllerFilename.
        SourceStr = frmSystem.OpenFileDialog1.FileName

        ' write serial buffer to controller
        xx = ""


        ' File number 2 is fixed; each FileClose in this method, on success, timeout, rejection or
        ' error, uses the same number.
        FileOpen(2, SourceStr, OpenMode.Input)


        ' Lines are read and sent only while the serial port is open; with a closed port the Else
        ' branch leaves without reading or sending anything.
        If frmCommunications.SerialPort1.IsOpen = True Then


            ' With SleepX at 100, each Thread.Sleep(SleepX) after a send pauses 100 ms before
            ' polling for the reply begins.
            SleepX = 100

            ' Every command sent advances this bar by one PerformStep, but only while Value is
            ' below Maximum, so once it reaches 90 it stays full for any further commands.
            frmSystem.DiskProgressBar.Maximum = 90

            'do read and write until file is at end
            frmSystem.DiskProgressBar.Maximum = 90

            ' The test sits at the bottom of the loop, so LineInput runs once before EOF is
            ' checked; an empty file raises error 62 on the first read and ends in the "No
            ' Additional Data Found" message.
            Do

                ' write serial buffer to controller

                tempStr = LineInput(2)
                ' Plain text mode sends each line as read, with no cpuId check and no call to
                ' Unscramble.
                If frmSystem.chkUsePlainText.CheckState = System.Windows.Forms.CheckState.Checked Then
                    tempstr3 = tempStr
                Else
                    ' Lines before the offending one have already been sent and stay applied on
                    ' the controller. The file is closed here because this exit does not pass
                    ' through the error handler.
                    If InStr(tempStr, DestinationStr) <> 0 Then
                        FileClose(2)
                        MsgBox("Improper File Configuration", MsgBoxStyle.Exclamation, "File Error")
                        frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                        SleepX = SaveSleep
                        Exit Sub
                    End If

                    ' Each line is descrambled on its own, and the result keeps its spaces; it
                    ' becomes tempstr3, which the generic reply wait later matches against.
                    tempstr3 = Unscramble(tempStr)
                End If

                ' Copies every character except the space character into xx, one Mid call per
                ' position, so "abc = 12" becomes "abc=12" while tempstr3 stays "abc = 12". Only
                ' spaces are removed, and an empty line leaves xx empty.
                xx = ""
                For idx As Integer = 1 To Len(tempstr3)
                    If Mid(tempstr3, idx, 1) = " " Then
                        Continue For
                    End If
                    xx = xx & Mid(tempstr3, idx, 1)
                Next
                ' check for cpuID to store controller serial number
                ' don't write controller's serial # to flash, by setting eSn=

                If InStr(xx, "eSn") <> 0 Then
                    ' The whole stripped line is stored, key included, so "eSn=1234" leaves
                    ' ControllerSerialNumber as "eSn=1234". From here on, each rule that rejects a
                    ' line rewrites both strings to the bare "eSn=", so the line is still sent and
                    ' waited on, but without its value.
                    ControllerSerialNumber = xx
                    tempstr3 = "eSn="
                    xx = "eSn="
                End If

                ' watch for BACnetFHSetpoint printout from v5.2.0v9
                ' ignore since this is outdated
                ' there is no copy.
                ' replaced eSn with this printout

                If InStr(xx, "BACnetFHSetpoint") <> 0 Then
                    ' Val reads the leading number of FirmwareLevelTest. A level of 5002010000
                    ' exceeds the literal and keeps the line; 5002009999 or lower, or a level that
                    ' does not begin with digits (Val gives 0), turns it into "eSn=".
                    If Val(FirmwareLevelTest) > 5002009999 Then GoTo SkipFHSetpoint
                    tempstr3 = "eSn="
                    xx = "eSn="
                End If

' Each Skip label sits after its own rule, so a GoTo keeps the current line as it is and carries
' on to the next rule. Because every rule tests xx, a line already turned into "eSn=" can match no
' later rule, the vavCfg tests included.
SkipFHSetpoint:
                ' watch for bacDevId printout from v5.2.2v9
                ' ignore since this is outdated
                ' there is no copy between FH controllers as of v5.2.3.0
                ' replaced eSn with this printout

                If InStr(xx, "bacDevId") <> 0 Then
                    ' bacDevId lines are kept only when FlashSystemFirmware is True; in every
                    ' other case they are replaced.
                    If FlashSystemFirmware = True Then GoTo SkipDevId
                    tempstr3 = "eSn="
                    xx = "eSn="
                End If

SkipDevId:
                ' watch for flash controller printout from v5.0.1v2, obsolete in v5.0.2.1
                ' ignore since this is outdated
                ' there is no copy between flash/non-flash controllers.
                ' replaced eSn with this printout

                If InStr(xx, "flshCnt") <> 0 Then
                    ' A flshCnt line is replaced only when all four exits fail: the level is below
                    ' 5001002002, FlashSystemFirmware is False, and ProductKey equals neither
                    ' TestTunnelKey nor RecTestTunnelKey.
                    If Val(FirmwareLevelTest) >= 5001002002 Then GoTo SkipFlshCnt
                    If FlashSystemFirmware = True Then GoTo SkipFlshCnt
                    If My.Settings.ProductKey = TestTunnelKey Then GoTo SkipFlshCnt
                    If My.Settings.ProductKey = RecTestTunnelKey Then GoTo SkipFlshCnt
                    tempstr3 = "eSn="
                    xx = "eSn="
                End If

SkipFlshCnt:
                ' watch for device alarm printout
                ' ignore since this is devAlrm is not supported by firmware level <3.1
                ' there is no copy between firmware levels.
                ' replaced eSn with this printout

                If InStr(xx, "devAlrm") And Val(AVCConfiguration.FWRevision) < 3.1 Then
                    ' InStr gives a position, not a Boolean. Under Option Strict Off the And above
                    ' is bitwise with True as -1, so the result is nonzero only when the key is
                    ' found and the level is below 3.1. Both sides are always evaluated. This test
                    ' reads AVCConfiguration.FWRevision, not FirmwareLevelTest.
                    tempstr3 = "eSn="
                    xx = "eSn="
                End If
                ' watch for manufacturing date printout from v5.1.2v1x
                ' ignore since this is outdated
                ' there is no copy.
                ' replaced eSn with this printout

                If InStr(xx, "mfrDate") <> 0 Then
                    ' Same rule as for bacDevId: mfrDate lines survive only when
                    ' FlashSystemFirmware is True.
                    If FlashSystemFirmware = True Then GoTo SkipMfrDate
                    tempstr3 = "eSn="
                    xx = "eSn="
                End If
SkipMfrDate:
                ' watch for firmware version < 5.1.4.1 cfmAlrm printout
                ' ignore since this is outdated
                ' there is no copy between firmware levels <5.1.4.1, firmware >5.1.4.1 & <= 9999 or enable=02.
                ' replaced eSn with this printout
                If InStr(xx, "cfmAlrm") And Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then
                    tempstr3 = "eSn="
                    xx = "eSn="
                End If

                ' Cloning drops fourteen keys that a plain restore would send. Each test is a
                ' substring match on the stripped line, so any line whose key merely contains one
                ' of these names is turned into "eSn=" as well.
                If CloneController = True Then
                    If InStr(xx, "adjCfm") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "bacBaud") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "cfmCal") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "doKiCal") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "doKpCal") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "Dtune") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "fCut") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "ftune") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "hyst") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "lfecCut") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "lfecOff") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "lfecOn") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "modelString") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                    If InStr(xx, "tagString") <> 0 Then
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                End If

                ' This timestamp is set again before every reply wait, so no timeout is measured
                ' from this value.
                StartTime = Now()

                ' The test runs on the stripped xx, so a file line written as "vavCfg = 0" still
                ' matches. A matching line is never sent as it is: it is expanded into six
                ' commands, or replaced when the level is out of range.
                If InStr(xx, "vavCfg=0") <> 0 Then
                    ' Both ends of the range are inclusive. Outside it, the Else branch turns the
                    ' line into "eSn=", and since SetpointFlag stays False, that placeholder goes
                    ' out through the generic send.
                    If (Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd) Then
                        ' The commands below take every value from the vav0 fields of
                        ' AVCConfiguration straight after ParsesData has run on the stripped
                        ' line.
                        ParsesData(xx)
                        ' Values are joined exactly as AVCConfiguration holds them, with no
                        ' formatting, and each command ends with a comma and then a carriage
                        ' return. With setpoint 100, min 50 and max 500, this gives
                        ' "vavCfg=0,set,100,50,500," followed by vbCr.
                        tempstr2 = "vavCfg=0,set," & AVCConfiguration.vav0_Cfg_setpoint & "," & AVCConfiguration.vav0_Cfg_cfmMinVol & "," & AVCConfiguration.vav0_Cfg_cfmMaxVol & "," & vbCr
                        ' The four alarm commands share one layout: in-delay, out-delay, lower
                        ' limit, upper limit and enable flag, all read from the vav0 fields that
                        ' ParsesData has just filled.
                        tempstr4 = "vavCfg=0,cfmalrm," & AVCConfiguration.vav0_Cfg_cfmAlarm_indelay & "," & AVCConfiguration.vav0_Cfg_cfmAlarm_outdelay & "," & AVCConfiguration.vav0_Cfg_cfmAlarm_lower_limit & "," & AVCConfiguration.vav0_Cfg_cfmAlarm_upper_limit & "," & AVCConfiguration.vav0_Cfg_cfmAlarm_enable & "," & vbCr
                        tempstr5 = "vavCfg=0,cfmdev," & AVCConfiguration.vav0_Cfg_cfmDevalarm_indelay & "," & AVCConfiguration.vav0_Cfg_cfmDevalarm_outdelay & "," & AVCConfiguration.vav0_Cfg_cfmDevalarm_lower_limit & "," & AVCConfiguration.vav0_Cfg_cfmDevalarm_upper_limit & "," & AVCConfiguration.vav0_Cfg_cfmDevalarm_enable & "," & vbCr
                        tempstr6 = "vavCfg=0,fvalrm," & AVCConfiguration.vav0_Cfg_fvAlarm_indelay & "," & AVCConfiguration.vav0_Cfg_fvAlarm_outdelay & "," & AVCConfiguration.vav0_Cfg_fvAlarm_lower_limit & "," & AVCConfiguration.vav0_Cfg_fvAlarm_upper_limit & "," & AVCConfiguration.vav0_Cfg_fvAlarm_enable & "," & vbCr
                        tempstr7 = "vavCfg=0,fvdev," & AVCConfiguration.vav0_Cfg_fvdevAlarm_indelay & "," & AVCConfiguration.vav0_Cfg_fvdevAlarm_outdelay & "," & AVCConfiguration.vav0_Cfg_fvdevAlarm_lower_limit & "," & AVCConfiguration.vav0_Cfg_fvdevAlarm_upper_limit & "," & AVCConfiguration.vav0_Cfg_fvdevAlarm_enable & "," & vbCr
                        tempstr8 = "vavCfg=0,sashalrm," & AVCConfiguration.vav0_Cfg_sashpositionalarm_indelay & "," & AVCConfiguration.vav0_Cfg_sashpositionalarm_outdelay & "," & AVCConfiguration.vav0_Cfg_sashpositionalarm_lower_limit & "," & AVCConfiguration.vav0_Cfg_sashpositionalarm_upper_limit & "," & AVCConfiguration.vav0_Cfg_sashpositionalarm_enable & "," & vbCr

                        ' Six send-and-wait steps follow in a fixed order. Each step sends a
                        ' command, pauses SleepX, waits for the reply, and then steps both
                        ' progress bars. A vavCfg line therefore moves each bar six steps, against
                        ' one step for an ordinary line.
                        frmCommunications.SendMessage(tempstr2)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        TimerExpired = False
                        StartTime = Now()
                        ' Busy loop with no sleep or yield, ending as soon as rxBuff contains
                        ' "vavCfg= 0,". The match text has a space after "=" that the sent command
                        ' lacks, so an exact echo of the command would not satisfy it, and the
                        ' same text is awaited after all six commands.
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 0,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            ' DateDiff counts whole seconds, and the wait gives up only once the
                            ' count is greater than TotalWaitSeconds; with a setting of 3, the
                            ' abort comes when the count reaches 4. The rest of the file is then
                            ' not sent, while commands already sent stay applied.
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                ' Closed here because this return bypasses the error handler,
                                ' which would otherwise be the only other place that closes file
                                ' number 2.
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        ' The bound check keeps PerformStep from being called once the bar is
                        ' full; the second bar, on frmSelectSetpointInput, is stepped under the
                        ' same guard and its Maximum is not set here.
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Second of the six: sends the cfmalrm values and waits for the same
                        ' "vavCfg= 0," text with the same timeout and cleanup.
                        frmCommunications.SendMessage(tempstr4)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 0,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Third of the six: the cfmdev alarm values for channel 0.
                        frmCommunications.SendMessage(tempstr5)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 0,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Fourth of the six: the fvalrm values, built from the vav0 fvAlarm
                        ' fields.
                        frmCommunications.SendMessage(tempstr6)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 0,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Fifth of the six: the fvdev values, built from the vav0 fvdevAlarm
                        ' fields.
                        frmCommunications.SendMessage(tempstr7)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 0,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Last of the six for channel 0; after it, SetpointFlag is True, so the
                        ' generic send at the end of the loop skips this line.
                        frmCommunications.SendMessage(tempstr8)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 0,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                    Else
                        ' Out-of-range firmware: the vavCfg line is not expanded and is sent as
                        ' the bare "eSn=" placeholder instead.
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                End If

                ' Same six-command expansion as channel 0, but it reads the vav1 fields and waits
                ' for "vavCfg= 1,". A line already replaced by an earlier rule cannot reach this
                ' test.
                If InStr(xx, "vavCfg=1") <> 0 Then
                    If (Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd) Then
                        ' ParsesData has to run before the six strings are built, since they read
                        ' the vav1 fields it fills from this line.
                        ParsesData(xx)
                        tempstr2 = "vavCfg=1,set," & AVCConfiguration.vav1_Cfg_setpoint & "," & AVCConfiguration.vav1_Cfg_cfmMinVol & "," & AVCConfiguration.vav1_Cfg_cfmMaxVol & "," & vbCr
                        tempstr4 = "vavCfg=1,cfmalrm," & AVCConfiguration.vav1_Cfg_cfmAlarm_indelay & "," & AVCConfiguration.vav1_Cfg_cfmAlarm_outdelay & "," & AVCConfiguration.vav1_Cfg_cfmAlarm_lower_limit & "," & AVCConfiguration.vav1_Cfg_cfmAlarm_upper_limit & "," & AVCConfiguration.vav1_Cfg_cfmAlarm_enable & "," & vbCr
                        tempstr5 = "vavCfg=1,cfmdev," & AVCConfiguration.vav1_Cfg_cfmDevalarm_indelay & "," & AVCConfiguration.vav1_Cfg_cfmDevalarm_outdelay & "," & AVCConfiguration.vav1_Cfg_cfmDevalarm_lower_limit & "," & AVCConfiguration.vav1_Cfg_cfmDevalarm_upper_limit & "," & AVCConfiguration.vav1_Cfg_cfmDevalarm_enable & "," & vbCr
                        tempstr6 = "vavCfg=1,fvalrm," & AVCConfiguration.vav1_Cfg_fvAlarm_indelay & "," & AVCConfiguration.vav1_Cfg_fvAlarm_outdelay & "," & AVCConfiguration.vav1_Cfg_fvAlarm_lower_limit & "," & AVCConfiguration.vav1_Cfg_fvAlarm_upper_limit & "," & AVCConfiguration.vav1_Cfg_fvAlarm_enable & "," & vbCr
                        tempstr7 = "vavCfg=1,fvdev," & AVCConfiguration.vav1_Cfg_fvdevAlarm_indelay & "," & AVCConfiguration.vav1_Cfg_fvdevAlarm_outdelay & "," & AVCConfiguration.vav1_Cfg_fvdevAlarm_lower_limit & "," & AVCConfiguration.vav1_Cfg_fvdevAlarm_upper_limit & "," & AVCConfiguration.vav1_Cfg_fvdevAlarm_enable & "," & vbCr
                        tempstr8 = "vavCfg=1,sashalrm," & AVCConfiguration.vav1_Cfg_sashpositionalarm_indelay & "," & AVCConfiguration.vav1_Cfg_sashpositionalarm_outdelay & "," & AVCConfiguration.vav1_Cfg_sashpositionalarm_lower_limit & "," & AVCConfiguration.vav1_Cfg_sashpositionalarm_upper_limit & "," & AVCConfiguration.vav1_Cfg_sashpositionalarm_enable & "," & vbCr

                        frmCommunications.SendMessage(tempstr2)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        TimerExpired = False
                        StartTime = Now()
                        Do Until TimerExpired = True
                            ' Each of the channel 1 waits looks for "vavCfg= 1,", again with a
                            ' space after "=" that the sent command does not contain.
                            If InStr(frmCommunications.rxBuff, "vavCfg= 1,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Channel 1 cfmalrm values, with the same wait, timeout and progress steps
                        ' as the channel 0 sequence.
                        frmCommunications.SendMessage(tempstr4)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 1,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr5)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 1,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr6)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 1,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Channel 1 fvdev values; the sashalrm command follows, and then the loop
                        ' moves on to the next file line.
                        frmCommunications.SendMessage(tempstr7)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 1,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr8)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 1,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                    Else
                        ' Outside the firmware range, channel 1 lines fall back to the "eSn="
                        ' placeholder, just as channel 0 lines do.
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If

                End If

                ' Channel 2 repeats the pattern with the vav2 fields and the reply text "vavCfg=
                ' 2,".
                If InStr(xx, "vavCfg=2") <> 0 Then
                    If (Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd) Then
                        ' Fills the vav2 fields of AVCConfiguration from the stripped line, and
                        ' the six commands are built straight from them.
                        ParsesData(xx)
                        tempstr2 = "vavCfg=2,set," & AVCConfiguration.vav2_Cfg_setpoint & "," & AVCConfiguration.vav2_Cfg_cfmMinVol & "," & AVCConfiguration.vav2_Cfg_cfmMaxVol & "," & vbCr
                        tempstr4 = "vavCfg=2,cfmalrm," & AVCConfiguration.vav2_Cfg_cfmAlarm_indelay & "," & AVCConfiguration.vav2_Cfg_cfmAlarm_outdelay & "," & AVCConfiguration.vav2_Cfg_cfmAlarm_lower_limit & "," & AVCConfiguration.vav2_Cfg_cfmAlarm_upper_limit & "," & AVCConfiguration.vav2_Cfg_cfmAlarm_enable & "," & vbCr
                        tempstr5 = "vavCfg=2,cfmdev," & AVCConfiguration.vav2_Cfg_cfmDevalarm_indelay & "," & AVCConfiguration.vav2_Cfg_cfmDevalarm_outdelay & "," & AVCConfiguration.vav2_Cfg_cfmDevalarm_lower_limit & "," & AVCConfiguration.vav2_Cfg_cfmDevalarm_upper_limit & "," & AVCConfiguration.vav2_Cfg_cfmDevalarm_enable & "," & vbCr
                        tempstr6 = "vavCfg=2,fvalrm," & AVCConfiguration.vav2_Cfg_fvAlarm_indelay & "," & AVCConfiguration.vav2_Cfg_fvAlarm_outdelay & "," & AVCConfiguration.vav2_Cfg_fvAlarm_lower_limit & "," & AVCConfiguration.vav2_Cfg_fvAlarm_upper_limit & "," & AVCConfiguration.vav2_Cfg_fvAlarm_enable & "," & vbCr
                        tempstr7 = "vavCfg=2,fvdev," & AVCConfiguration.vav2_Cfg_fvdevAlarm_indelay & "," & AVCConfiguration.vav2_Cfg_fvdevAlarm_outdelay & "," & AVCConfiguration.vav2_Cfg_fvdevAlarm_lower_limit & "," & AVCConfiguration.vav2_Cfg_fvdevAlarm_upper_limit & "," & AVCConfiguration.vav2_Cfg_fvdevAlarm_enable & "," & vbCr
                        tempstr8 = "vavCfg=2,sashalrm," & AVCConfiguration.vav2_Cfg_sashpositionalarm_indelay & "," & AVCConfiguration.vav2_Cfg_sashpositionalarm_outdelay & "," & AVCConfiguration.vav2_Cfg_sashpositionalarm_lower_limit & "," & AVCConfiguration.vav2_Cfg_sashpositionalarm_upper_limit & "," & AVCConfiguration.vav2_Cfg_sashpositionalarm_enable & "," & vbCr

                        frmCommunications.SendMessage(tempstr2)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        TimerExpired = False
                        StartTime = Now()
                        Do Until TimerExpired = True
                            ' The wait ends on "vavCfg= 2,"; a timeout closes the file, restores
                            ' the saved state and leaves the method.
                            If InStr(frmCommunications.rxBuff, "vavCfg= 2,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr4)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 2,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr5)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 2,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr6)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 2,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr7)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 2,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Sixth channel 2 command, sashalrm; its success leaves SetpointFlag True,
                        ' so this file line is not sent a second time.
                        frmCommunications.SendMessage(tempstr8)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 2,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                    Else
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                End If

                ' Channel 3, the last one handled; it uses the vav3 fields and waits for "vavCfg=
                ' 3,". A vavCfg line for any other channel number gets no expansion and is sent as
                ' written.
                If InStr(xx, "vavCfg=3") <> 0 Then
                    If (Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd) Then
                        ' ParsesData runs on the stripped line so that the vav3 fields read below
                        ' hold this line's values.
                        ParsesData(xx)
                        tempstr2 = "vavCfg=3,set," & AVCConfiguration.vav3_Cfg_setpoint & "," & AVCConfiguration.vav3_Cfg_cfmMinVol & "," & AVCConfiguration.vav3_Cfg_cfmMaxVol & "," & vbCr
                        tempstr4 = "vavCfg=3,cfmalrm," & AVCConfiguration.vav3_Cfg_cfmAlarm_indelay & "," & AVCConfiguration.vav3_Cfg_cfmAlarm_outdelay & "," & AVCConfiguration.vav3_Cfg_cfmAlarm_lower_limit & "," & AVCConfiguration.vav3_Cfg_cfmAlarm_upper_limit & "," & AVCConfiguration.vav3_Cfg_cfmAlarm_enable & "," & vbCr
                        tempstr5 = "vavCfg=3,cfmdev," & AVCConfiguration.vav3_Cfg_cfmDevalarm_indelay & "," & AVCConfiguration.vav3_Cfg_cfmDevalarm_outdelay & "," & AVCConfiguration.vav3_Cfg_cfmDevalarm_lower_limit & "," & AVCConfiguration.vav3_Cfg_cfmDevalarm_upper_limit & "," & AVCConfiguration.vav3_Cfg_cfmDevalarm_enable & "," & vbCr
                        tempstr6 = "vavCfg=3,fvalrm," & AVCConfiguration.vav3_Cfg_fvAlarm_indelay & "," & AVCConfiguration.vav3_Cfg_fvAlarm_outdelay & "," & AVCConfiguration.vav3_Cfg_fvAlarm_lower_limit & "," & AVCConfiguration.vav3_Cfg_fvAlarm_upper_limit & "," & AVCConfiguration.vav3_Cfg_fvAlarm_enable & "," & vbCr
                        tempstr7 = "vavCfg=3,fvdev," & AVCConfiguration.vav3_Cfg_fvdevAlarm_indelay & "," & AVCConfiguration.vav3_Cfg_fvdevAlarm_outdelay & "," & AVCConfiguration.vav3_Cfg_fvdevAlarm_lower_limit & "," & AVCConfiguration.vav3_Cfg_fvdevAlarm_upper_limit & "," & AVCConfiguration.vav3_Cfg_fvdevAlarm_enable & "," & vbCr
                        tempstr8 = "vavCfg=3,sashalrm," & AVCConfiguration.vav3_Cfg_sashpositionalarm_indelay & "," & AVCConfiguration.vav3_Cfg_sashpositionalarm_outdelay & "," & AVCConfiguration.vav3_Cfg_sashpositionalarm_lower_limit & "," & AVCConfiguration.vav3_Cfg_sashpositionalarm_upper_limit & "," & AVCConfiguration.vav3_Cfg_sashpositionalarm_enable & "," & vbCr

                        frmCommunications.SendMessage(tempstr2)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        TimerExpired = False
                        StartTime = Now()
                        Do Until TimerExpired = True
                            ' Same busy wait as the other channels, now matching "vavCfg= 3,".
                            If InStr(frmCommunications.rxBuff, "vavCfg= 3,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr4)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 3,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr5)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 3,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr6)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 3,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        frmCommunications.SendMessage(tempstr7)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 3,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        TimerExpired = False
                        ' Final command of the channel 3 sequence; the progress bars then step
                        ' once more.
                        frmCommunications.SendMessage(tempstr8)
                        SetpointFlag = True
                        Thread.Sleep(SleepX)
                        StartTime = Now()
                        Do Until TimerExpired = True
                            If InStr(frmCommunications.rxBuff, "vavCfg= 3,") <> 0 Then
                                TimerExpired = True
                            End If
                            TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                            If TimeDiff > TotalWaitSeconds Then
                                xx = frmCommunications.rxBuff
                                MsgBox("Communications Error. Please verify VELNOLIA USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                                SleepX = SaveSleep
                                Exit Sub
                            End If
                        Loop
                        If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                            frmSystem.DiskProgressBar.PerformStep()
                        End If
                        If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                            frmSelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                    Else
                        ' Out-of-range firmware turns channel 3 lines into the "eSn=" placeholder,
                        ' as with the other channels.
                        tempstr3 = "eSn="
                        xx = "eSn="
                    End If
                End If

                ' send serial buffer to controller if not vae, duct flow or vavCfg= commands
                ' inject the carriage return necessary to execute the configuration command.
                ' that is why \r is not needed in the configuration file created by Restore From Disk.
                If SetpointFlag = False Then
                    ' Sends the stripped line plus a carriage return, which the file lines do not
                    ' carry; this is also how every "eSn=" placeholder reaches the controller.
                    frmCommunications.SendMessage(xx & vbCr)
                    Thread.Sleep(SleepX)
                    TimerExpired = False
                    StartTime = Now()
                    Do Until TimerExpired = True
                        ' The match text is tempstr3 up to and including its first "=", with
                        ' spaces kept: "abc = 12" waits for "abc =", and a placeholder waits for
                        ' "eSn=". Because tempstr3 is not stripped, that text can differ from what
                        ' was sent. Option Strict Off lets the InStr position act as the If
                        ' condition, where any nonzero value counts as True.
                        If InStr(frmCommunications.rxBuff, Left(tempstr3, InStr(tempstr3, "="))) Then TimerExpired = True
                        ' A second way out of the wait: the whole of rxBuff equals the unstripped
                        ' line.
                        If frmCommunications.rxBuff = tempstr3 Then TimerExpired = True
                        TimeDiff = DateDiff(DateInterval.Second, StartTime, Now)
                        ' Same timeout rule as the vavCfg waits, but with a different message; it
                        ' closes the file and restores state before leaving, and any lines already
                        ' sent stay applied.
                        If TimeDiff > TotalWaitSeconds Then
                            xx = frmCommunications.rxBuff
                            MsgBox("Communications Timeout. Please verify VELNOLIA USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                            FileClose(2)
                            frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                            SleepX = SaveSleep
                            Exit Sub
                        End If
                    Loop
                    ' One progress step per generic line, capped by the same Value-below-Maximum
                    ' guard as the vavCfg steps.
                    If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                        frmSystem.DiskProgressBar.PerformStep()
                    End If
                    If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                        frmSelectSetpointInput.ProgressBar1.PerformStep()
                    End If
                Else
                    ' The line was already sent as a vavCfg sequence; clearing the flag lets the
                    ' next file line go through the generic send.
                    SetpointFlag = False
                End If


            Loop Until EOF(2)
            ' Normal end once EOF is True after a line has been handled: the file is closed and
            ' the saved state restored before the completion message.
            FileClose(2)
            frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
            SleepX = SaveSleep
            ' The message only reflects CloneController; restore and clone run the same replay and
            ' differ only in the fourteen keys dropped above.
            If CloneController Then
                MsgBox("Configuration has been Cloned From Disk", MsgBoxStyle.OkOnly, "Clone From Disk")
            Else
                MsgBox("Configuration has been Loaded From Disk", MsgBoxStyle.OkOnly, "Restore From Disk")
            End If

            ' Leaves before the closed-port branch and the error handler, both of which follow in
            ' the same method body.
            Exit Sub
        Else
            ' With the port closed, nothing is read or sent and no message is shown. This path
            ' clears AutopollEnable and restores SleepX but does not write the saved checkbox
            ' state back.
            AutopollEnable = False
            SleepX = SaveSleep
        End If
        ' Stops the closed-port path from running on into the error handler that follows.
        Exit Sub

abortit:
        ' SleepX is put back first, before any message box, for every error number.
        SleepX = SaveSleep
        Select Case Err.Number
            ' Error 53 is the runtime's file-not-found number, as raised by FileOpen for a missing
            ' path such as a stale UpdateControllerFilename; the file was never opened then, so no
            ' FileClose is made.
            Case 53
                MsgBox("You must first generate a configuration file")
                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                Exit Sub

            ' Error 62 is input past end of file; it comes from LineInput, most often on an empty
            ' file, because the loop reads once before testing EOF.
            Case 62
                FileClose(2)
                MsgBox("No Additional Data Found")
                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                Exit Sub

            ' Any other error closes file number 2 and passes the number to ErrorTrap, then
            ' restores the autopoll checkbox like the other cases.
            Case Else
                FileClose(2)
                ErrorTrap(Err.Number)
                frmCommunications.chkAutoPollEnable.CheckState = SaveAutoPoll
                Exit Sub

        End Select

    End Sub
End Module
