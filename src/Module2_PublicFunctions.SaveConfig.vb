' Saves the connected controller's configuration to a text file by sending it a fixed series of
' query commands through frmCommunications and writing one line per reply, either as received or
' passed through Scramble, as frmSystem.chkUsePlainText decides. Save_Config_To_Disk first
' switches auto-polling off and keeps SleepX. It then takes the target file from a save dialog or
' from UpdateControllerFilename, and opens it only while SerialPort1 is open. Every query repeats
' one pattern: send, sleep SleepX milliseconds, loop until rxBuff contains a marker text or
' TotalWaitSeconds is exceeded, write the line, then step the progress bars on frmSystem and
' frmSelectSetpointInput. Some queries run only when FWRevision, FirmwareLevelTest or the major,
' minor and beta version fields pass a threshold. Every exit, whether cancel, closed port, timeout
' or completion, puts the auto-poll checkbox and SleepX back to their values on entry, and every
' exit after the file is opened closes file number 1.
Partial Module Module2_PublicFunctions


    Public Sub Save_Config_To_Disk()

        ' Holds the auto-poll checkbox state from entry. The cancel exit, the closed-port exit,
        ' each timeout exit and the normal end all copy it back, so the save leaves the checkbox
        ' as the user had it.
        Dim TempCurrentCheckState As CheckState
        Dim filename As String
        Dim StartTime As Date
        Dim NowTime As Date
        ' Declared as Object, so it holds the boxed Long that DateDiff returns, and each
        ' comparison with TotalWaitSeconds below works on that boxed value.
        Dim TimeDiff As Object
        Dim LastRxbyteTime As String
        ' Copy of the shared SleepX delay, taken before SleepX is replaced with 100 further down.
        ' Every exit writes this copy back, so the short delay used while saving does not stay in
        ' effect for other code that reads SleepX.
        Dim tempSavedSleepX As Integer
        ' Loop flag for each reply wait. It is Boolean, so the 0 and 1 assigned below convert to
        ' False and True, and While TestDone = 0 keeps looping while it is False.
        Dim TestDone As Boolean

        ' Taken before anything else in the method changes SleepX, so even the earliest exit
        ' restores the caller's value.
        tempSavedSleepX = SleepX

        ' Closes file number 1 in case it is still open, so the FileOpen on the same number
        ' further down does not meet a number already in use.
        FileClose(1)
        TempCurrentCheckState = frmCommunications.chkAutoPollEnable.CheckState 'Save it since we will need to restore it later
        ' Changing CheckState raises the checkbox's change events just as a click would. Whatever
        ' frmCommunications does when auto-polling is unchecked therefore happens before the first
        ' query is sent.
        frmCommunications.chkAutoPollEnable.CheckState = CheckState.Unchecked

        ' Application.StartupPath is the folder of the running executable, so the dialog starts in
        ' its Custom Configuration Files subfolder.
        frmSystem.SaveFileDialog1.InitialDirectory = Application.StartupPath & "\Custom Configuration Files"
        ' The filter string is made of description and pattern pairs: the first pair offers .avc
        ' files and the second offers all files, and the dialog starts on the first.
        frmSystem.SaveFileDialog1.Filter = "*.avc|*.avc|*.*|*.*"
        ' Cleared so the emptiness test below can tell a cancelled dialog from a chosen file.
        ' Cancel leaves FileName unchanged, and it is now empty.
        frmSystem.SaveFileDialog1.FileName = ""

        ' A PwUpdateController of 0 means the user picks the file. Any other value skips the
        ' dialog and uses the preset UpdateControllerFilename, so the save needs no user input on
        ' that path.
        If PwUpdateController = 0 Then
            ' The DialogResult is not read. Only FileName decides below whether the save goes on.
            frmSystem.SaveFileDialog1.ShowDialog()
        Else
            ' If UpdateControllerFilename is empty, the test below treats this the same as a
            ' cancelled dialog and exits.
            frmSystem.SaveFileDialog1.FileName = UpdateControllerFilename

        End If

        ' Empty means the dialog was cancelled or closed, or no preset name was given. No file has
        ' been opened yet, so only the checkbox and SleepX need restoring.
        If frmSystem.SaveFileDialog1.FileName = "" Then
            frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
            SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
            Exit Sub

        End If
        ' Copied out of the dialog so the FileOpen below uses the name set just now, by either
        ' branch.
        filename = frmSystem.SaveFileDialog1.FileName
        ' With the port closed no file is opened, so an existing file under this name is kept.
        If frmCommunications.SerialPort1.IsOpen = False Then
            ' This path and the closed-port branch near the end are the only places in the method
            ' that set the shared AutopollEnable flag to 0. The timeout exits leave it as it was.
            AutopollEnable = 0
            ' MsgBox is modal, so the checkbox and SleepX are restored only after the user
            ' dismisses it.
            MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
            frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
            SleepX = tempSavedSleepX
            Exit Sub
        End If
        ' OpenMode.Output creates the file or empties an existing one. From here on, any exit
        ' leaves the file holding only the lines written so far, each one a complete buffer
        ' snapshot.
        FileOpen(1, filename, OpenMode.Output)

        ' The port was open at the check above; should it close since, nothing is queried and
        ' the shared closing lines below still run.
        If frmCommunications.SerialPort1.IsOpen = True Then
            ' The wait after each send becomes 100 milliseconds for the whole save. The reply loop
            ' still polls afterwards, so this only sets the least time between a send and the
            ' first check. With TotalWaitSeconds of 5, one query takes from about 0.1 second up to
            ' a little over 6 seconds before it gives up.
            SleepX = 100
            StartTime = Now

            ' Both bars start at a maximum of 70 and rise to 90 below for revision 0.21 or later.
            ' A run that reaches the end makes 58 step calls, or up to 68 when the FHM-range and
            ' flash-counter queries also run.
            frmSystem.DiskProgressBar.Maximum = 70 'Sometimes display will ask to save. When saved proceed to save configuration
            frmSelectSetpointInput.ProgressBar1.Maximum = 70

            ' Val reads the leading number of the revision text. "0.3" gives 0.3 and raises the
            ' maximum to 90, "0.2" gives 0.2 and keeps 70, and text that does not start with a
            ' number gives 0 and also keeps 70.
            If Val(AVCConfiguration.FWRevision) >= 0.21 Then frmSystem.DiskProgressBar.Maximum = 90

            'Sometimes display will ask to save. When saved proceed to save configuration
            '************************************************************************************************************************************************
            ' Get VERSION from the controller,
            ' This is required to keep track of compatibility.
            '************************************************************************************************************************************************
            If Val(AVCConfiguration.FWRevision) >= 0.21 Then frmSelectSetpointInput.ProgressBar1.Maximum = 90

            ' Each query clears the flag first. A True left over from the previous query would
            ' skip this wait entirely.
            TestDone = 0
            ' Every command in this method ends with Chr(13), a carriage return. The version query
            ' goes first, so its line is the first line of the file.
            frmCommunications.SendMessage("version=" & Chr(13))
            ' Thread.Sleep blocks the calling thread for SleepX milliseconds before the first look
            ' at rxBuff.
            Threading.Thread.Sleep(SleepX)
            ' The timeout is measured from after the sleep, so SleepX is added on top of the
            ' TotalWaitSeconds allowance instead of being counted in it.
            StartTime = Now
            ' Nothing inside this loop sleeps or changes rxBuff. It checks over and over until
            ' rxBuff, filled elsewhere, contains the marker or the time runs out.
            While TestDone = 0
                ' InStr returns the 1-based position of the marker, or 0 when it is absent, and
                ' any non-zero value counts as True. CompareMethod.Binary makes the match
                ' case-sensitive, so "Version=" in the buffer would not end the wait.
                If InStr(frmCommunications.rxBuff, "version=", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                ' DateDiff with DateInterval.Second returns whole seconds between the two times.
                ' The week arguments apply only to week intervals and do not change this count.
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                ' The test is strictly greater: with TotalWaitSeconds of 5, the wait ends at a
                ' difference of 6 seconds, not 5.
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    ' The file is closed with the lines already written, so a timeout leaves a
                    ' partial file under the chosen name, and the success message at the end is
                    ' not shown.
                    FileClose(1)
                    ' The same restore as every other exit. It is done here before Exit Sub
                    ' because the shared restore lines at the end of the method are not reached
                    ' from inside the loop.
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            ' chkUsePlainText is read again for every line. Each line is written as received while
            ' it is checked and through Scramble while it is not, so toggling it during a save
            ' would mix both forms in one file.
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                ' PrintLine writes the whole of rxBuff followed by a line end, not only the text
                ' after the marker. Whatever else the buffer holds when the marker is found goes
                ' into the file too.
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                ' Scramble is applied to one buffer snapshot at a time, so each reply stays its
                ' own line in either mode.
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            ' The guard stops stepping once Value reaches Maximum, so step calls beyond that point
            ' have no effect on the bar.
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If

            ' The bar on frmSelectSetpointInput is stepped in parallel with the one on frmSystem,
            ' so both forms show the same progress.
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If


            ' Called once, after the version line is on disk and before any of the FWRevision,
            ' FirmwareLevelTest and version-field tests further down are evaluated.
            Call GetFirmwareVersion()

            '************************************************************************************************************************************************
            ' Get PROCESSOR ID from the controller,
            ' This is required to keep track of compatibility.
            '************************************************************************************************************************************************
            TestDone = 0
            'routine 1a, first time through (in the case of reset)
            frmCommunications.SendMessage("cpuId=" & Chr(13))
            ' The same wait pattern as the version query. Every query below repeats send, sleep,
            ' match, write and step in that order, and only the command and its marker text
            ' differ.
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' The marker is the command text without the carriage return, so any value after
                ' the equals sign is accepted.
                If InStr(frmCommunications.rxBuff, "cpuId=", CompareMethod.Binary) Then 'found it
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While

            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If

            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            '************************************************************************************************************************************************
            ' Get CPU TYPE from the controller.
            '************************************************************************************************************************************************
            TestDone = 0
            'routine 1a, first time through (in the case of reset)
            frmCommunications.SendMessage("cpuType=" & Chr(13))
            ' The cpuType line follows cpuId, keeping the identification lines together at the top
            ' of the file, after version.
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' As with cpuId, the marker is the key and its equals sign. The binary match tells
                ' it apart from "cpuId=" by its exact letters.
                If InStr(frmCommunications.rxBuff, "cpuType=", CompareMethod.Binary) Then 'found it
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While

            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If

            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The first analog-output query waits only for "aoCfg=", with no index, while the next
            ' three wait for "aoCfg=2", "aoCfg=3" and "aoCfg=4". The first wait therefore ends on
            ' any aoCfg= text, whatever index follows the equals sign.
            frmCommunications.SendMessage("aoCfg=1" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Any "aoCfg=" text already in rxBuff when this check first runs ends the wait at
                ' once.
                If InStr(frmCommunications.rxBuff, "aoCfg=", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The second aoCfg query. Its command and its marker both carry the index 2.
            frmCommunications.SendMessage("aoCfg=2" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Including the index in the marker means text containing only "aoCfg=1" does not
                ' end this wait; text containing "aoCfg=2" does, whether it comes from a reply or
                ' from an echo of the command.
                If InStr(frmCommunications.rxBuff, "aoCfg=2", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The third of the four aoCfg queries. They are written in index order, one line each.
            frmCommunications.SendMessage("aoCfg=3" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Matches only text carrying index 3, like the query before it with index 2.
                If InStr(frmCommunications.rxBuff, "aoCfg=3", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The last aoCfg query. After it, the file holds four aoCfg lines, and only the first
            ' of them came from a wait without an index.
            frmCommunications.SendMessage("aoCfg=4" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' The index in the marker keeps this wait separate from the three earlier aoCfg
                ' replies.
                If InStr(frmCommunications.rxBuff, "aoCfg=4", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' From here the queries are single keys without an index, and each marker is the key
            ' with its equals sign.
            frmCommunications.SendMessage("baPoll=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' The wait ends on any text containing "baPoll=", whatever value follows it.
                If InStr(frmCommunications.rxBuff, "baPoll=", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The command has nothing after the equals sign, so any value in the saved line comes
            ' from what the controller put in rxBuff.
            frmCommunications.SendMessage("eSn=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' A case-sensitive match on "eSn=", so a differently cased key would not end the
                ' wait.
                If InStr(frmCommunications.rxBuff, "eSn=", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The two cfmCal queries carry an index in both the command and the marker, as the
            ' indexed aoCfg queries do, so each waits for its own index.
            frmCommunications.SendMessage("cfmCal=0" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' "cfmCal=0" is not contained in "cfmCal=1", so the two waits cannot end on each
                ' other's text.
                If InStr(frmCommunications.rxBuff, "cfmCal=0", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The second cfmCal query, for index 1, written straight after index 0.
            frmCommunications.SendMessage("cfmCal=1" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends only on text containing index 1.
                If InStr(frmCommunications.rxBuff, "cfmCal=1", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query. Its line is written between the calibration pair and the
            ' hysteresis query.
            frmCommunications.SendMessage("actCh=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Any text containing "actCh=" ends the wait.
                If InStr(frmCommunications.rxBuff, "actCh=", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query. Its reply line is written as a whole buffer snapshot, like every
            ' other.
            frmCommunications.SendMessage("hyst=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' The marker is the key and its equals sign, matched case-sensitively.
                If InStr(frmCommunications.rxBuff, "hyst=", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The first of a run of single-key queries (fCut, fArea, flFact, flUnits, flPid), each
            ' written in the order sent.
            frmCommunications.SendMessage("fCut=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "fCut=".
                If InStr(frmCommunications.rxBuff, "fCut=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query that follows fCut in the file.
            frmCommunications.SendMessage("fArea=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' The equals sign in the marker keeps "fArea=" from matching text that only has
                ' "fArea" followed by something else.
                If InStr(frmCommunications.rxBuff, "fArea=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query. Its line sits after fArea in the file.
            frmCommunications.SendMessage("flFact=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "flFact=".
                If InStr(frmCommunications.rxBuff, "flFact=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query that follows flFact.
            frmCommunications.SendMessage("flUnits=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Case-sensitive match on "flUnits=".
                If InStr(frmCommunications.rxBuff, "flUnits=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The last of the fl-prefixed single-key queries in this run.
            frmCommunications.SendMessage("flPid=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "flPid=".
                If InStr(frmCommunications.rxBuff, "flPid=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The first of the lfec pair. Its marker and the one for lfecOff differ after "lfec",
            ' so neither wait can end on the other's key.
            frmCommunications.SendMessage("lfecOn=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "lfecOn=".
                If InStr(frmCommunications.rxBuff, "lfecOn=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The second of the lfec pair, sent after lfecOn.
            frmCommunications.SendMessage("lfecOff=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' "lfecOff=" is not a substring of "lfecOn=", nor the other way round, so this
                ' wait needs its own key.
                If InStr(frmCommunications.rxBuff, "lfecOff=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query written between the lfec pair and the setpoint queries.
            frmCommunications.SendMessage("adjCfm=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "adjCfm=".
                If InStr(frmCommunications.rxBuff, "adjCfm=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Sent before avSet. Its key also contains the letters of the next query's key.
            frmCommunications.SendMessage("cavSet=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "cavSet=".
                If InStr(frmCommunications.rxBuff, "cavSet=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Sent straight after cavSet.
            frmCommunications.SendMessage("avSet=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' "avSet=" is also contained in "cavSet=", so any cavSet= text present in rxBuff
                ' when this check runs also ends this wait.
                If InStr(frmCommunications.rxBuff, "avSet=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The command has no space after the equals sign but the marker does. An echo of
            ' "aiScale=1" alone cannot end the wait; the buffer has to contain "aiScale= 1", with
            ' the space.
            frmCommunications.SendMessage("aiScale=1" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Only text with the space form for index 1 ends this wait.
                If InStr(frmCommunications.rxBuff, "aiScale= 1", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The second analog-input scale query, index 2.
            frmCommunications.SendMessage("aiScale=2" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Needs "aiScale= 2", with the space, like the index 1 query.
                If InStr(frmCommunications.rxBuff, "aiScale= 2", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The third analog-input scale query, index 3.
            frmCommunications.SendMessage("aiScale=3" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Needs "aiScale= 3", with the space.
                If InStr(frmCommunications.rxBuff, "aiScale= 3", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The last analog-input scale query. The file then holds four aiScale lines in index
            ' order.
            frmCommunications.SendMessage("aiScale=4" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Needs "aiScale= 4", with the space.
                If InStr(frmCommunications.rxBuff, "aiScale= 4", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The analog-output scale queries use the same space-after-equals marker form as the
            ' aiScale queries.
            frmCommunications.SendMessage("aoScale=1" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' The command "aoScale=1" lacks the space, so only text containing "aoScale= 1"
                ' ends the wait.
                If InStr(frmCommunications.rxBuff, "aoScale= 1", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The second analog-output scale query, index 2.
            frmCommunications.SendMessage("aoScale=2" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Needs "aoScale= 2", with the space.
                If InStr(frmCommunications.rxBuff, "aoScale= 2", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The third analog-output scale query, index 3.
            frmCommunications.SendMessage("aoScale=3" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Needs "aoScale= 3", with the space.
                If InStr(frmCommunications.rxBuff, "aoScale= 3", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The last analog-output scale query, index 4.
            frmCommunications.SendMessage("aoScale=4" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Needs "aoScale= 4", with the space.
                If InStr(frmCommunications.rxBuff, "aoScale= 4", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query with an fl prefix, sent after the scaling queries instead of with
            ' the earlier fl run.
            frmCommunications.SendMessage("flSafeSet=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "flSafeSet=".
                If InStr(frmCommunications.rxBuff, "flSafeSet=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query. Its line follows flSafeSet.
            frmCommunications.SendMessage("maxCfm=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "maxCfm=".
                If InStr(frmCommunications.rxBuff, "maxCfm=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query, written before actOvr.
            frmCommunications.SendMessage("actLimit=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' "actLimit=" differs from the earlier "actCh=" after "act", so neither wait can
                ' end on the other.
                If InStr(frmCommunications.rxBuff, "actLimit=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If


            TestDone = 0
            ' Single-key query, written after actLimit.
            frmCommunications.SendMessage("actOvr=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "actOvr=".
                If InStr(frmCommunications.rxBuff, "actOvr=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query. It is the last one before the revision-gated devAlrm query.
            frmCommunications.SendMessage("cfmAlrm=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "cfmAlrm=".
                If InStr(frmCommunications.rxBuff, "cfmAlrm=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            ' Strictly greater: a revision of 3.0 skips devAlrm and 3.01 includes it. When it is
            ' skipped, the file has no devAlrm line and the next line written is cfmBiasSet.
            If AVCConfiguration.FWRevision > 3.0 Then
                TestDone = 0


                ' Sent only inside the revision test. Its wait, timeout exit and line writing are
                ' all inside it as well.
                frmCommunications.SendMessage("devAlrm=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Ends on any text containing "devAlrm=".
                    If InStr(frmCommunications.rxBuff, "devAlrm=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                        ' A timeout here closes the file and exits like the unconditional queries.
                        ' Inside the revision test the exit is the same.
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  

                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

                End If

            End If

            ' These steps sit outside the revision test, so the bars advance for devAlrm whether
            ' or not it was queried. The step count is the same for every revision.
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Unconditional again. Every revision gets a cfmBiasSet line.
            frmCommunications.SendMessage("cfmBiasSet=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "cfmBiasSet=".
                If InStr(frmCommunications.rxBuff, "cfmBiasSet=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The valve identity queries use the space-after-equals marker form, like aiScale and
            ' aoScale.
            frmCommunications.SendMessage("vlvId=1" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Only text containing "vlvId= 1", with the space, ends this wait. An echo of the
                ' command "vlvId=1" does not.
                If InStr(frmCommunications.rxBuff, "vlvId= 1", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The second valve identity query, index 2.
            frmCommunications.SendMessage("vlvId=2" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Needs "vlvId= 2", with the space.
                If InStr(frmCommunications.rxBuff, "vlvId= 2", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The four name queries send "cavSetName" with an index. Their markers leave out the
            ' leading c.
            frmCommunications.SendMessage("cavSetName=0" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' "avSetName=0" is contained in "cavSetName=0", so text with the full key and
                ' index ends the wait, and so does an echo of the command itself.
                If InStr(frmCommunications.rxBuff, "avSetName=0", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The second name query, index 1.
            frmCommunications.SendMessage("cavSetName=1" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' As with index 0, "avSetName=1" is found inside "cavSetName=1".
                If InStr(frmCommunications.rxBuff, "avSetName=1", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The third name query, index 2.
            frmCommunications.SendMessage("cavSetName=2" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "avSetName=2", including inside "cavSetName=2".
                If InStr(frmCommunications.rxBuff, "avSetName=2", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The last name query. After it the file holds four name lines in index order.
            frmCommunications.SendMessage("cavSetName=3" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "avSetName=3".
                If InStr(frmCommunications.rxBuff, "avSetName=3", CompareMethod.Binary) Then 'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  

            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 

            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Sent with no equals sign, and the marker has none either. Any text containing
            ' "tagString" ends the wait.
            frmCommunications.SendMessage("tagString" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Without an equals sign, "tagString" also matches text where the key is followed
                ' by any other character.
                If InStr(frmCommunications.rxBuff, "tagString", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Like tagString, this command and its marker carry no equals sign.
            frmCommunications.SendMessage("modelString" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "modelString".
                If InStr(frmCommunications.rxBuff, "modelString", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Another query with no equals sign in either the command or the marker.
            frmCommunications.SendMessage("mfrDate" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "mfrDate".
                If InStr(frmCommunications.rxBuff, "mfrDate", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' The last of the four queries without an equals sign.
            frmCommunications.SendMessage("insertPr" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "insertPr".
                If InStr(frmCommunications.rxBuff, "insertPr", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query with the equals sign again. "lfecCut=" differs from "lfecOn=" and
            ' "lfecOff=" after "lfec".
            frmCommunications.SendMessage("lfecCut=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "lfecCut=".
                If InStr(frmCommunications.rxBuff, "lfecCut=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Single-key query. Its marker is lowercase, unlike "Dtune=" further down.
            frmCommunications.SendMessage("ftune=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Case-sensitive: "ftune=" does not match "Dtune=", and the letters before "tune"
                ' differ anyway.
                If InStr(frmCommunications.rxBuff, "ftune=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            TestDone = 0
            ' Unconditional single-key query, written before the revision-gated queries that
            ' follow.
            frmCommunications.SendMessage("bacBaud=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "bacBaud=".
                If InStr(frmCommunications.rxBuff, "bacBaud=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If


            ' Strictly greater than 1.4: a revision of 1.4 skips bacDevId, 1.5 includes it. The
            ' threshold is lower than the 3.0 used by the other revision tests.
            If AVCConfiguration.FWRevision > 1.4 Then
                TestDone = 0
                ' Sent only inside the revision test. The wait, the timeout and the line writing
                ' are all inside it.
                frmCommunications.SendMessage("bacDevId=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Ends on any text containing "bacDevId=".
                    If InStr(frmCommunications.rxBuff, "bacDevId=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If
            End If

            ' The steps are outside the revision test, so the bars advance the same amount whether
            ' bacDevId was queried or not.
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            ' Same threshold as devAlrm: only revisions above 3.0 get a doKiCal line.
            If AVCConfiguration.FWRevision > 3.0 Then
                TestDone = 0
                ' Sent only inside the revision test. Below the threshold the file has no line for
                ' this key.
                frmCommunications.SendMessage("doKiCal=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Ends on any text containing "doKiCal=".
                    If InStr(frmCommunications.rxBuff, "doKiCal=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While

                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If
            End If
            ' Stepped outside the revision test, like the other revision-gated queries.
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If


            ' A separate test with the same threshold as doKiCal, so both lines are present or
            ' both absent.
            If AVCConfiguration.FWRevision > 3.0 Then
                TestDone = 0
                ' Sent only for revisions above 3.0.
                frmCommunications.SendMessage("doKpCal=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' "doKpCal=" and "doKiCal=" differ in one letter, and the binary match tells
                    ' them apart.
                    If InStr(frmCommunications.rxBuff, "doKpCal=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If
            End If
            ' Stepped outside the revision test.
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()

            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If


            ' The third consecutive query gated on revisions above 3.0.
            If AVCConfiguration.FWRevision > 3.0 Then
                TestDone = 0
                ' Sent only inside the revision test.
                frmCommunications.SendMessage("Dtune=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Case-sensitive: only "Dtune=" with a capital D ends the wait.
                    If InStr(frmCommunications.rxBuff, "Dtune=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If
            End If

            ' Stepped outside the revision test, as for the other revision-gated queries.
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()
            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If


            ' Val turns FirmwareLevelTest into a number, and both bounds are inclusive. A level
            ' equal to FirmwareLevelFHMStart or FirmwareLevelFHMEnd runs the nine queries in this
            ' block; anything outside the range skips them and their progress steps.
            If Val(FirmwareLevelTest) >= FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= FirmwareLevelFHMEnd Then


                TestDone = 0
                ' The first of nine queries that run only inside the firmware-level range.
                frmCommunications.SendMessage("sashDef=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Ends on any text containing "sashDef=".
                    If InStr(frmCommunications.rxBuff, "sashDef=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        ' Timeouts in this block show the connection-error text instead of the
                        ' timeout text used above. The cleanup and exit are the same.
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                ' Unlike the revision-gated queries above, these steps are inside the range test.
                ' Outside the range the bars advance nine steps fewer.
                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If



                TestDone = 0
                ' Second query of the range block.
                frmCommunications.SendMessage("purgeCfg=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Ends on any text containing "purgeCfg=".
                    If InStr(frmCommunications.rxBuff, "purgeCfg=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If


                TestDone = 0
                ' The four vavCfg queries use the space-after-equals marker form, like aiScale,
                ' aoScale and vlvId.
                frmCommunications.SendMessage("vavCfg=0" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Only text containing "vavCfg= 0", with the space, ends the wait. An echo of
                    ' the command "vavCfg=0" does not.
                    If InStr(frmCommunications.rxBuff, "vavCfg= 0", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If

                TestDone = 0
                ' The second vavCfg query, index 1.
                frmCommunications.SendMessage("vavCfg=1" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Needs "vavCfg= 1", with the space.
                    If InStr(frmCommunications.rxBuff, "vavCfg= 1", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If

                TestDone = 0
                ' The third vavCfg query, index 2.
                frmCommunications.SendMessage("vavCfg=2" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Needs "vavCfg= 2", with the space.
                    If InStr(frmCommunications.rxBuff, "vavCfg= 2", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If

                TestDone = 0
                ' The last vavCfg query, index 3.
                frmCommunications.SendMessage("vavCfg=3" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Needs "vavCfg= 3", with the space.
                    If InStr(frmCommunications.rxBuff, "vavCfg= 3", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If

                TestDone = 0
                ' The diCfg queries use an indexed marker without a space, the same form as
                ' cfmCal.
                frmCommunications.SendMessage("diCfg=0" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Ends on text containing "diCfg=0", which includes an echo of the command.
                    If InStr(frmCommunications.rxBuff, "diCfg=0", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If


                TestDone = 0
                ' The second diCfg query, index 1.
                frmCommunications.SendMessage("diCfg=1" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' "diCfg=1" is not contained in "diCfg=0", so this wait needs its own index.
                    If InStr(frmCommunications.rxBuff, "diCfg=1", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If


                TestDone = 0
                ' The last query of the range block. Its steps are still inside the range test.
                frmCommunications.SendMessage("filtc=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Ends on any text containing "filtc=".
                    If InStr(frmCommunications.rxBuff, "filtc=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If

                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If

            End If

            TestDone = 0
            ' Unconditional again. Every run that gets this far writes a doSet line, whether or
            ' not the range block ran.
            frmCommunications.SendMessage("doSet=" & Chr(13))
            Threading.Thread.Sleep(SleepX)
            StartTime = Now
            While TestDone = 0
                ' Ends on any text containing "doSet=".
                If InStr(frmCommunications.rxBuff, "doSet=", CompareMethod.Binary) Then  'we need to capture the response 
                    TestDone = 1
                End If

                NowTime = Now
                TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If TimeDiff > TotalWaitSeconds Then
                    LastRxbyteTime = frmCommunications.rxBuff
                    ' Uses the connection-error text on timeout, like the range block.
                    MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                    FileClose(1)
                    frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                    SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                    Exit Sub

                End If
            End While
            If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                PrintLine(1, frmCommunications.rxBuff) 'print to disk  
            Else
                PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
            End If

            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()
            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            ' Val must reach the constant, and equal counts. Text that Val cannot read as a number
            ' gives 0 and skips the query.
            If Val(FirmwareLevelTest) >= 5002009002.0 Then
                TestDone = 0
                ' Sent only when the level test passes. The wait and the line writing are inside
                ' the test too.
                frmCommunications.SendMessage("EnrgConsAlrm=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Mixed case in the marker: the binary match needs exactly "EnrgConsAlrm=".
                    If InStr(frmCommunications.rxBuff, "EnrgConsAlrm=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If
            End If

            ' Stepped outside the level test, so the bars advance whether or not the query ran.
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()
            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            ' BACnetFHSetpoint is only queried when the firmware version, compared field by field
            ' from major to beta, is newer than 5.2.9, as in GetConfigurationData and the restore.
            If AVCConfiguration.FWVersionMajor > 5 Or _
                (AVCConfiguration.FWVersionMajor = 5 And (AVCConfiguration.FWVersionMinor > 2 Or _
                (AVCConfiguration.FWVersionMinor = 2 And AVCConfiguration.FWVersionBeta > 9))) Then
                ' Traced through the condition: major 6 passes on major alone; 5.3 with any beta
                ' passes on minor; 5.2 with beta 10 passes on the last clause; 5.2.9 fails because
                ' beta must exceed 9; 4.9 fails at once.
                TestDone = 0
                ' Sent only when the version condition holds, and the line is written only then.
                frmCommunications.SendMessage("BACnetFHSetpoint=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' Ends on any text containing "BACnetFHSetpoint=".
                    If InStr(frmCommunications.rxBuff, "BACnetFHSetpoint=", CompareMethod.Binary) Then  'we need to capture the response 
                        TestDone = 1
                    End If

                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub

                    End If
                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If
            End If

            ' Stepped outside the version condition, like the other gated queries except the range
            ' block.
            If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                frmSystem.DiskProgressBar.PerformStep()
            End If
            If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                frmSelectSetpointInput.ProgressBar1.PerformStep()

            End If

            '
            '******   FLASH COUNTER
            '
            If Val(FirmwareLevelTest) >= 5001002002.0 Then
                ' Below the level threshold the Else branch writes a fixed line instead of
                ' querying, so the query's timeout exit can only happen on this branch.
                TestDone = 0
                frmCommunications.SendMessage("flshCnt=" & Chr(13))
                Threading.Thread.Sleep(SleepX)
                StartTime = Now
                While TestDone = 0
                    ' The marker has no equals sign, although the command has one. Text with the
                    ' key followed by anything ends the wait, including an echo of the command.
                    If InStr(frmCommunications.rxBuff, "flshCnt", CompareMethod.Binary) Then
                        TestDone = 1
                    End If
                    NowTime = Now
                    TimeDiff = DateDiff(DateInterval.Second, StartTime, NowTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                    If TimeDiff > TotalWaitSeconds Then
                        LastRxbyteTime = frmCommunications.rxBuff
                        ' Uses the connection-error text on timeout, like doSet and the range
                        ' block.
                        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                        FileClose(1)
                        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
                        SleepX = tempSavedSleepX 'Return this back to previously prolonged delay, so that normal diagnostics will not be compromised
                        Exit Sub
                    End If

                End While
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    PrintLine(1, frmCommunications.rxBuff) 'print to disk  
                Else
                    PrintLine(1, Scramble(frmCommunications.rxBuff)) ' print to disk 
                End If
                ' These steps are inside the level test, and the Else branch takes none. Below the
                ' threshold the bars advance one step fewer.
                If frmSystem.DiskProgressBar.Value < frmSystem.DiskProgressBar.Maximum Then
                    frmSystem.DiskProgressBar.PerformStep()
                End If
                If frmSelectSetpointInput.ProgressBar1.Value < frmSelectSetpointInput.ProgressBar1.Maximum Then
                    frmSelectSetpointInput.ProgressBar1.PerformStep()

                End If
            Else
                ' Written so the file has a flash-counter line even when the controller is not
                ' asked. The same plain-text or Scramble choice applies as for replies.
                If frmSystem.chkUsePlainText.CheckState = CheckState.Checked Then
                    ' A fixed text with a space after the equals sign and a value of 1, written in
                    ' place of a reply.
                    PrintLine(1, "flshCnt= 1") 'print to disk  
                Else
                    PrintLine(1, Scramble("flshCnt= 1")) ' print to disk 
                End If

            End If

        Else
            ' Reached only when the port closed after the check above. The restore and the saved
            ' message below still follow.
            AutopollEnable = 0
        End If
        ' The single close for both the completed run and the closed-port branch. The timeout
        ' exits closed the file themselves before leaving.
        FileClose(1)
        ' Puts auto-polling back to its state on entry, after the file is closed.
        frmCommunications.chkAutoPollEnable.CheckState = TempCurrentCheckState
        ' Restores the caller's delay, replacing the 100 milliseconds used during the save.
        SleepX = tempSavedSleepX
        ' Shown only after every query has finished, or when the port closed meanwhile. A
        ' timeout exits before this point.
        MsgBox("Configuration has been saved To Disk", MsgBoxStyle.OkOnly, "Save To Disk")

    End Sub


End Module
