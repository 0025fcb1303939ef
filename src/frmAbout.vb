''' <summary>
''' Only the window and the flag the update checks read: its screen is not in this commit.
''' </summary>
Public Class frmAbout

    ''' <summary>
    ''' While True, CheckForUpdates and CheckForRSD show their results and errors to the user;
    ''' CheckForUpdates clears it once it has shown "up to date".
    ''' </summary>
    Public DisplayInetVersionInfo As Boolean

End Class
