''' <summary>
''' Only the window and the controls its callers set: its screen is not in this commit.
''' </summary>
Public Class frmAlarms

End Class
