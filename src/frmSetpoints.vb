''' <summary>
''' Only the window that ShowUiWindow opens: its screen is not in this commit.
''' </summary>
Public Class frmSetpoints

End Class
