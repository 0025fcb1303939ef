' Module-wide state and helpers shared by the forms: a key filter for text input, a pair of
' routines that mark edited controls yellow and later clear those marks, an exit prompt, and two
' routines that fetch files from an update server into the startup folder. CheckForUpdates
' compares the installed version with a downloaded version file and stores the downloaded text in
' CurrentVersionAvailable, which both download routines set to "n/a" on failure.
' frmAbout.DisplayInetVersionInfo decides whether the result is shown to the user, and it is
' cleared once the up-to-date message has been shown.
Imports System
Imports System.Management
Imports System.Threading.Thread
Imports System.IO
Imports System.Environment
Imports Microsoft.VisualBasic.FileIO
Imports System.Security.Permissions


Partial Module Module2_PublicFunctions

    ' -------------------- Global Variables Start ---------------------------------------
    Public ControllerUnits(10)               'variable to save values from controller read
    Public TestVersionNumber As Boolean = False
    ''' <summary>
    ''' Compared with the last four characters of the downloaded version file through Val, so "001"
    ''' counts as 1.
    ''' </summary>
    Public VersionCount As String = "001"
    Public SuperUser As Boolean = False
    Public QuestionBoxResponse As String
    Public StartupDirectory As String
    Private VelAvgPt(12) As Integer
    Public UserLevel As Integer
    Public DebugModeFlag As Boolean
    Private VelAvgPtHigh As Integer
    Private VelAvgPtLow As Integer
    Public VelAvg As Integer
    Public VolumeAlarmColor As Integer
    Public VelocityAlarmColor As Integer
    Public SashAlarmColor As Integer
    Private VelAvgPtTotal As Integer
    Public PrintAllPages As Boolean = False
    Public FlashSystemFirmware As Boolean = False
    Public CloneController As Boolean = False
    Public SkipFunction As Integer = 0
    Public ControllerSerialNumber As String
    Public PwUpdateController As Boolean
    Public TestForKeyBypass As Boolean = False
    Public FirmwareUpdateMessage As Boolean = False
    Public UpdateControllerFilename As String
    Public LastCheckForUpdate As String
    Public LastCheckForUpdateNumOFDays As Object
    ' -------------------- Global Variables End ---------------------------------------

    ''' <summary>
    ''' Lets Enter (13), Backspace (8) and the characters in AllowedCharacters through; any other
    ''' key beeps and is dropped.
    ''' </summary>
    Public Sub KeyPressService(ByVal sender As Object, ByVal e As KeyPressEventArgs, ByVal AllowedCharacters As String)
        ' An empty AllowedCharacters makes InStr return 0, so every key except Enter and Backspace
        ' is rejected.
        If Not Asc(e.KeyChar) = 13 And Not Asc(e.KeyChar) = 8 And InStr(AllowedCharacters, e.KeyChar) = 0 Then
            Beep()
            ' Setting Handled stops the rejected character from reaching the control.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Marks the edited control yellow. While the port is open the form's Cancel Change button
    ''' shows, and its Update Controller button too unless KeyOption16 is set; otherwise the user
    ''' is told to connect first.
    ''' </summary>
    Public Sub TestForSerialPort1Open(ByVal sender As Object)
        ' sender is late bound and must be a Control on a form, because FindForm and BackColor are
        ' called on it directly.
        Dim f As Form = sender.FindForm()
        sender.BackColor = Color.Yellow
        If frmCommunications.SerialPort1.IsOpen Then
            ' The form must contain a control named cmdUpdateScreen; Find returns an empty array
            ' otherwise and indexing it throws.
            f.Controls.Find("cmdUpdateScreen", True)(0).Visible = True
            If KeyOption16 = False Then
                ' Joining the two searches serves forms that have either button or both; a name
                ' that is missing adds nothing to the loop.
                For Each b In f.Controls.Find("cmdUpdateControllerAo", True).Concat(f.Controls.Find("cmdUpdateControllerView", True))
                    b.Visible = True
                Next
            End If
        Else
            MsgBox("Connect to Controller First", MsgBoxStyle.Exclamation, "Controller Not Connected")
        End If
    End Sub

    ''' <summary>
    ''' Puts back every control in Parent that TestForSerialPort1Open marked yellow: boxes white,
    ''' check boxes and radio buttons clear.
    ''' </summary>
    Public Sub ClearEditMarks(ByVal Parent As Control)
        For Each c As Control In Parent.Controls
            ' ButtonBase covers check boxes and radio buttons, which go back to Transparent rather
            ' than White.
            If c.BackColor = Color.Yellow Then c.BackColor = If(TypeOf c Is ButtonBase, Color.Transparent, Color.White)
            ' Recursing into every child reaches controls nested inside panels and group boxes.
            ClearEditMarks(c)
        Next
    End Sub

    Public Sub Exit_Program()
        Dim Exit_ProgramResult As Integer

        ' Button2 makes No the default, so pressing Enter does not end the program.
        Exit_ProgramResult = MessageBox.Show("Are you sure you want to END the program?", "End Insight", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If Exit_ProgramResult = vbYes Then
            frmCommunications.Close()
        End If
    End Sub

    ''' <summary>
    ''' When AutoCheckForUpdates is off, the version check is skipped but the RSD file is still
    ''' downloaded, and any failure of that download is reported through the outer handler.
    ''' </summary>
    Public Sub CheckForUpdates()
        Dim VersionPath As String
        Dim RSDPath As String
        Try
            If (AutoCheckForUpdates) Then
                VersionPath = Application.StartupPath & "\Version.txt"

                ' GET THE VERSION CURRENTLY INSTALLED
                Dim InstalledVersion As String = My.Application.Info.Version.ToString
                Dim InstalledVersionTemp As String = My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString

                ' DOWNLOAD INFO ON WHAT AVC INSIGHT VERSION IS CURRENTLY AVAILABLE
                If My.Computer.FileSystem.FileExists(VersionPath) Then
                    ' DownloadFile is called without its overwrite flag and fails if the target
                    ' file exists, so any old copy is removed first.
                    My.Computer.FileSystem.DeleteFile(VersionPath)
                End If

                ' A failed download jumps to the outer Catch, which sets the available version to
                ' "n/a".
                My.Computer.Network.DownloadFile("http://updates.example/software/CurrentAvcInsightVersion.txt", VersionPath)

                Dim FullFileContents As String = ""
                Dim FileLines(10) As String
                Dim FileLineCount As Integer = 0

                ' OPEN AND READ THE DOWNLOADED INFO VERSION FILE
                If My.Computer.FileSystem.FileExists(VersionPath) Then
                    FullFileContents = My.Computer.FileSystem.ReadAllText(VersionPath)
                End If

                CurrentVersionAvailable = FullFileContents
                Dim CurrentVersion As String
                ' Val stops at the second dot, so a leading "2.6.1" compares as 2.6.
                CurrentVersion = Mid(FullFileContents, 1, 5)
                Dim CurrentFullVersion As String
                ' A trailing line break in the file would count among these four characters.
                CurrentFullVersion = Microsoft.VisualBasic.Right(FullFileContents, 4)

                ' STORE THE DATE/TIME THAT THIS WAS LAST CHECKED
                My.Settings.LastCheckForUpdate = Today
                LastCheckForUpdate = My.Settings.LastCheckForUpdate
                ' STORE THE NEXT TIME IT SHOULD CHECK
                My.Settings.LastCheckForUpdateNumOFDaysMax = 30

                If (TestVersionNumber = True) Then
                    ' Val of this string is 0, so any available Major.Minor above 0 shows the
                    ' update message.
                    InstalledVersionTemp = "0.0.0.01"
                End If

                ' The two tests are joined with Or, so either a newer Major.Minor or a higher
                ' four-character count in the file is enough to report an update.
                Dim TempString As String = ""
                ' IF A NEWER VERSION EXISTS, ALERT THE USER OF ITS AVAILABILITY
                If (Val(InstalledVersionTemp) < Val(CurrentVersion) Or Val(VersionCount) < Val(CurrentFullVersion)) Then
                    MessageBox.Show("AN AVC INSIGHT UPDATE IS AVAILABLE FOR" & vbCrLf & "          DOWNLOAD AT WWW.UPDATES.EXAMPLE" & vbCrLf & vbCrLf & "Installed Version: " & InstalledVersion & vbCrLf & vbCrLf & "Available Version: " & CurrentVersionAvailable, "Update Available", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' The up-to-date message appears only when frmAbout asked for it. Clearing the
                    ' flag afterwards keeps later automatic checks silent.
                    If (frmAbout.DisplayInetVersionInfo) Then
                        Dim TempStr As String

                        TempStr = "YOUR SOFTWARE IS UP TO DATE." & vbCrLf & _
                                     "     " & vbCrLf & _
                                     "Installed Version: " & _
                                     InstalledVersion & vbCrLf & vbCrLf & _
                                     "Available Version: " & _
                                     CurrentVersionAvailable & vbCr & vbCrLf
                        MessageBox.Show(TempStr, "Available Version Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        frmAbout.DisplayInetVersionInfo = False
                    End If
                    If (DebugModeFlag = True) Then
                        MsgBox("Program is up to date")
                    End If
                End If
                ' Deleting the version file afterwards leaves the path free for the next download.
                My.Computer.FileSystem.DeleteFile(VersionPath)
            End If

            RSDPath = Application.StartupPath & "\RSD.txt"
            If My.Computer.FileSystem.FileExists(RSDPath) Then
                My.Computer.FileSystem.DeleteFile(RSDPath)
            End If
            Try
                ' With automatic checks on, this inner handler absorbs the failure, so a
                ' successful version check keeps its result.
                My.Computer.Network.DownloadFile("http://updates.example/software/RSD.txt", RSDPath)
            Catch rsdEx As Exception
                If Not (AutoCheckForUpdates) Then Throw
                If (DebugModeFlag = True) Then
                    MsgBox(rsdEx.Message)
                End If
            End Try
        Catch ex As Exception
            If (DebugModeFlag = True) Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
            ' An RSD download failure lands here only when AutoCheckForUpdates is off, so the
            ' available version then becomes "n/a".
            CurrentVersionAvailable = "n/a"
            If (frmAbout.DisplayInetVersionInfo) Then
                MsgBox("Please Provide An Internet Connection Then Try Again.", MsgBoxStyle.Critical, "Can Not Find Available Version Info")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Performs the RSD download alone. A failure still marks the available version as "n/a" and
    ''' shows the connection message when frmAbout asked for version information.
    ''' </summary>
    Public Sub CheckForRSD()
        Try
            Dim RSDPath As String
            RSDPath = Application.StartupPath & "\RSD.txt"
            If My.Computer.FileSystem.FileExists(RSDPath) Then
                My.Computer.FileSystem.DeleteFile(RSDPath)
            End If
            ' The earlier delete is needed for the same reason as in CheckForUpdates, since this
            ' call does not overwrite.
            My.Computer.Network.DownloadFile("http://updates.example/software/RSD.txt", RSDPath)
        Catch ex As Exception
            If (DebugModeFlag = True) Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
            CurrentVersionAvailable = "n/a"
            If (frmAbout.DisplayInetVersionInfo) Then
                MsgBox("Please Provide An Internet Connection Then Try Again.", MsgBoxStyle.Critical, "Can Not Find Available Version Info")
            End If
        End Try
    End Sub

End Module
