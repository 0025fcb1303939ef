''' <summary>
''' Only the window that ShowUiWindow opens: its screen is not in this commit.
''' </summary>
Public Class frmConfigFormPg1_8x11

End Class
