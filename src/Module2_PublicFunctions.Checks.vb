Partial Module Module2_PublicFunctions

    '********************************************************************
    Public Sub CalcAverageVelocity()
        Dim I As Integer
        VelAvgPtHigh = 0
        VelAvgPtLow = 100000
        VelAvgPtTotal = 0

        For I = 12 To 2 Step -1
            VelAvgPt(I) = VelAvgPt(I - 1)
        Next

        VelAvgPt(1) = Val(AVCMeasuredData.pidFlow_fv)
        For I = 1 To 12
            If VelAvgPt(I) > VelAvgPtHigh Then VelAvgPtHigh = VelAvgPt(I)
            If VelAvgPt(I) < VelAvgPtLow Then VelAvgPtLow = VelAvgPt(I)
            VelAvgPtTotal = VelAvgPtTotal + VelAvgPt(I)
        Next
        VelAvg = (VelAvgPtTotal - (VelAvgPtHigh + VelAvgPtLow)) / 10 'Average of the samples
    End Sub
    '**************************************************************************************
    Public Sub TestForAlarmCondition()
        '       Volume Alarms
        VolumeAlarmColor = 2
        If Val(AVCConfiguration.cfmAlrm_enable) = 0 And Val(AVCConfiguration.devAlrm_enable) = 0 Then VolumeAlarmColor = 1
        If (Val(AVCMeasuredData.pidFlow_gAlarmStatus) And 1) <> 0 Then VolumeAlarmColor = 3
        If (Val(AVCMeasuredData.pidFlow_gAlarmStatus) And 2) <> 0 Then VolumeAlarmColor = 3
        If (Val(AVCMeasuredData.pidFlow_gAlarmStatus) And 4) <> 0 Then VolumeAlarmColor = 3
        '       Velocity Alarms
        VelocityAlarmColor = 2
        If Val(AVCConfiguration.vav0_Cfg_fvAlarm_enable) = 0 And Val(AVCConfiguration.vav0_Cfg_fvdevAlarm_enable) = 0 Then VelocityAlarmColor = 1
        If (Val(AVCMeasuredData.pidFlow_gAlarmStatus) And 8) <> 0 Then VelocityAlarmColor = 3
        If (Val(AVCMeasuredData.pidFlow_gAlarmStatus) And 16) <> 0 Then VelocityAlarmColor = 3
        If (Val(AVCMeasuredData.pidFlow_gAlarmStatus) And 32) <> 0 Then VelocityAlarmColor = 3

        '       Sash Alarms
        SashAlarmColor = 2
        If AVCConfiguration.sashDefSashMode = "0" Or Val(AVCConfiguration.vav0_Cfg_sashpositionalarm_enable) = 0 Then SashAlarmColor = 1
        If (Val(AVCMeasuredData.pidFlow_gAlarmStatus) And 64) <> 0 Then SashAlarmColor = 3

    End Sub
    '*****************************************************************************************
    Public Sub CheckForKeyBypass(ByVal InsightSerialNumber As Object)
        Dim FullFileName As String
        Dim FullFileName2 As String
        Dim ValueRead
        Dim ValueToWrite As String
        Dim TempString1 As String
        Dim TempString2 As String

        Try

            Select Case InsightSerialNumber
                Case "76487-0103"
                    TestForKeyBypass = True
                Case "00326-A389"
                    TestForKeyBypass = True
                Case "00326-A060"
                    TestForKeyBypass = True

            End Select

            If IsConnectionAvailable() = True Then
                FullFileName = Application.StartupPath & "\CFKB.isn"
                If My.Computer.FileSystem.FileExists(FullFileName) Then
                    My.Computer.FileSystem.DeleteFile(FullFileName)
                End If
                My.Computer.Network.DownloadFile("http://vendor.example/software/CFKB.isn", FullFileName)
            End If
            TestForKeyBypass = False

            FullFileName = Application.StartupPath & "\CFKB.isn"
            If My.Computer.FileSystem.FileExists(FullFileName) = True Then
                FileOpen(5, FullFileName, OpenMode.Input)


                Do

                    ValueRead = LineInput(5)
                    ValueToWrite = Unscramble(ValueRead)

                    If InStr(ValueToWrite, InsightSerialNumber) <> False Then TestForKeyBypass = True


                    If InsightSerialNumber = ValueToWrite Then TestForKeyBypass = True
                Loop While Not EOF(5)
                FileClose()
            End If
        Catch ex As Exception
            FileClose()
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

        Try
            If IsConnectionAvailable() = True Then
                FullFileName = Application.StartupPath & "\CFKB.isn"
                If My.Computer.FileSystem.FileExists(FullFileName) Then
                    My.Computer.FileSystem.DeleteFile(FullFileName)
                End If

                My.Computer.Network.DownloadFile("http://vendor.example/software/CFKB.isn", FullFileName)

                TestForKeyBypass = False

                FullFileName2 = Application.StartupPath & "\CFKB.isn"
                If My.Computer.FileSystem.FileExists(FullFileName2) = True Then
                    FileOpen(5, FullFileName2, OpenMode.Input)


                    Do

                        TempString1 = LineInput(5)
                        TempString2 = Unscramble(TempString1)

                        If InStr(TempString2, InsightSerialNumber) <> False Then TestForKeyBypass = True


                        If InsightSerialNumber = Unscramble(TempString1) Then TestForKeyBypass = True
                    Loop While Not EOF(5)
                    FileClose()


                End If

            End If

        Catch ex As Exception
            FileClose()
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

    Public Function CheckForVersionServiceBulletin(ByVal NumberOfServiceBulletins) As Integer
        If Val(FirmwareLevelTest) >= 5002000000.0# And Val(FirmwareLevelTest) < 5002005000.0# Then    'AVC 5.2.0.0 to 5.2.5.0
            MsgBox("CONTROLLER FIRMWARE UPDATE IS REQUIRED     " & vbNewLine & _
                   vbNewLine & "Please Contact Your Local Valdarel Representative     " & _
                   vbNewLine & vbNewLine & "                               Or                          " & _
                   vbNewLine & vbNewLine & " Valdarel Field Service Support at: 555-555-0199     " & _
                   vbNewLine & vbNewLine & "                 Reference Code: SB-008            ", MsgBoxStyle.Exclamation, "Service Bulletin 008")
        End If
    End Function


    Function IsConnectionAvailable() As Boolean

        Dim Url As New System.Uri("http://www.vendor.example")
        Dim Req As System.Net.WebRequest
        ' ' Best used inside a Try/Catch block for exception handling...
        Req = System.Net.WebRequest.Create(Url)
        Dim resp As System.Net.WebResponse

        Try
            ' ' ' Attempt to open the Uri
            resp = Req.GetResponse()
            ' ' ' If we get here, Yea!
            resp.Close()
            resp = Nothing
            Return True
        Catch ex As Exception
            ' ' ' ' If we get here, there was some kind of trouble opening the Uri...
            ' ' ' ' We might be off the 'Net, or the page may not be available, etc etc.
            resp = Nothing
            Req = Nothing
            Return False
        End Try

    End Function
    Public Function CalculateTimeBetweenDates(ByVal StartDate As Object, ByVal EndDate As Object, ByVal TimePeriod As Object)
        Dim StartInGeneralFormat As DateTime
        Dim EndInGeneralFormat As DateTime
        Dim ReturnValue

        Try

            StartInGeneralFormat = Convert.ToDateTime(StartDate)
            EndInGeneralFormat = Convert.ToDateTime(EndDate)

            'Calculate the difference between the two dates. 
            Dim diff As TimeSpan = EndInGeneralFormat.Subtract(StartInGeneralFormat)

            Select Case TimePeriod
                Case "Days"
                    ReturnValue = diff.Days
                Case "Hours"
                    ReturnValue = Convert.ToInt32(Math.Truncate(diff.TotalHours))
                Case "Minutes"
                    ReturnValue = Convert.ToInt32(Math.Truncate(diff.TotalMinutes))
                Case "Seconds"
                    ReturnValue = Convert.ToInt32(Math.Truncate(diff.TotalSeconds))
            End Select
            CalculateTimeBetweenDates = ReturnValue
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Function
End Module
