' Fills the shared OpenFileDialog2 on frmSystem with the caller's title, filter and default file
' name, then shows it modally.
Option Strict Off
Option Explicit On

Partial Module Module2_PublicFunctions

    Public Sub Get_User_File_Name(ByVal DialogBoxTitle, ByVal DialogBoxFilter, ByVal DialogBoxFilename)
        frmSystem.OpenFileDialog2.Title = DialogBoxTitle
        frmSystem.OpenFileDialog2.Filter = DialogBoxFilter
        frmSystem.OpenFileDialog2.FileName = DialogBoxFilename
        ' The dialog result is not returned; the chosen path stays in OpenFileDialog2.FileName.
        frmSystem.OpenFileDialog2.ShowDialog()
    End Sub

End Module
