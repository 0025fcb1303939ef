Module Module3_IniFileManagement
    Public TempBatFileName As String
    ' <VB Ini Module>
    Public Const INI_FILE As String = "Default Settings.ini" ' Default Ini File Name
    'Declares
    Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" _
           (ByVal lpApplicationName As String, ByVal lpKeyName As String, _
           ByVal lpString As String, ByVal lpFileName As String) As Integer

    Declare Function GetPrivateProfileInt Lib "kernel32" Alias "GetPrivateProfileIntA" _
           (ByVal lpApplicationName As String, ByVal lpKeyName As String, _
           ByVal nDefault As Integer, ByVal lpFileName As String) As Integer

    Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" _
           (ByVal lpApplicationName As String, ByVal lpKeyName As String, _
           ByVal lpDefault As String, ByVal lpReturnedString As String, _
           ByVal nSize As Integer, ByVal lpFileName As String) As Integer


    Public Sub WriteString(ByRef Section As String, ByRef Key As String, ByRef Value As String, ByRef File As String)
        ' Writes a value for key and section to an Ini file.
        Call WritePrivateProfileString(Section, Key, Value, File)
    End Sub

    Public Function ReadNumber(ByRef Section As String, ByRef Key As String, _
               ByRef FileName As String) As Integer
        ' Returns a value from specified section-key for a file.
        ReadNumber = GetPrivateProfileInt(Section, Key, 0, FileName)
    End Function

    Public Function ReadString(ByRef Section As String, ByRef Key As String, ByRef FileName As String) As String
        ' Returns a value from specified section-key for a file.
        Dim RetVal As String
        RetVal = New String(vbNullChar, 255)
        GetPrivateProfileString(Section, Key, "", RetVal, Len(RetVal), FileName)
        RetVal = Left(RetVal, InStr(RetVal, vbNullChar) - 1)
        ReadString = RetVal
    End Function

    Public Function GetIniFileName() As String
        ' Returns Ini File Name.
        If Right(My.Application.Info.DirectoryPath, 1) <> "\" Then
            GetIniFileName = My.Application.Info.DirectoryPath & "\" & _
                             "Default Settings.ini"
        Else
            GetIniFileName = My.Application.Info.DirectoryPath & INI_FILE
        End If
    End Function
    ' </VB Ini Module>
End Module
