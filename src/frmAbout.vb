''' <summary>
''' The flag the update checks read and the way to Revision History: the rest of its screen is not in this commit.
''' </summary>
Public Class frmAbout

    ''' <summary>
    ''' While True, CheckForUpdates and CheckForRSD show their results and errors to the user;
    ''' CheckForUpdates clears it once it has shown "up to date".
    ''' </summary>
    Public DisplayInetVersionInfo As Boolean

    Private Sub btnRevisions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRevisions.Click
        ShowUiWindow("FrmRevisions", 0, 0)
    End Sub

End Class
