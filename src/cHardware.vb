' Reads identifying values from WMI through System.Management, with one shared function per WMI
' class and property. Each function runs a SelectQuery, loops over every returned instance and
' keeps only the last value, or returns an empty string when nothing matches. The functions share
' no state.
Imports System.Management

Public Class cHardware
    Public Shared Function GetInstalledSoftwareElement() As String
        Dim result = String.Empty
        Dim searcher As New ManagementObjectSearcher(New SelectQuery("Win32_InstalledSoftwareElement"))
        For Each obj As ManagementObject In searcher.Get()
            ' With several elements, the last one enumerated wins. If the property is Nothing,
            ' ToString throws to the caller.
            result = obj("SoftwareElement").ToString
        Next
        Return result
    End Function
    Public Shared Function GetHardDriveSerialNumber() As String
        Dim result = String.Empty
        Dim searcher As New ManagementObjectSearcher(New SelectQuery("Win32_DiskDrive"))
        For Each obj As ManagementObject In searcher.Get()
            ' This returns the DeviceID of the last disk enumerated, so with two disks the second
            ' value is returned.
            result = obj("DeviceID").ToString
        Next
        Return result
    End Function
    Public Shared Function GetProcessorId() As String
        Dim result = String.Empty
        Dim searcher As New ManagementObjectSearcher(New SelectQuery("Win32_processor"))
        For Each obj As ManagementObject In searcher.Get()
            result = obj("processorId").ToString
        Next
        Return result
    End Function
    Public Shared Function GetMotherBoardID() As String
        Dim result = String.Empty
        Dim searcher As New ManagementObjectSearcher(New SelectQuery("Win32_BaseBoard"))
        For Each obj As ManagementObject In searcher.Get()
            result = obj("SerialNumber").ToString()
        Next
        Return result
    End Function
    Public Shared Function GetGeneric() As String
        Dim result = String.Empty
        Dim searcher As New System.Management.ManagementObjectSearcher(New SelectQuery("Win32_OperatingSystem"))
        ' Failures here are caught, and the exception text is returned in place of a value.
        Try
            For Each obj As System.Management.ManagementObject In searcher.Get
                result = obj("SerialNumber").ToString()
            Next
            Return result
        Catch ex As Exception
            Return ex.ToString()
        End Try
    End Function
    Public Shared Function GetOSSn() As String
        Dim result = String.Empty
        ' This has the same query, property and error handling as GetGeneric.
        Dim searcher As New System.Management.ManagementObjectSearcher(New SelectQuery("Win32_OperatingSystem"))
        Try
            For Each obj As System.Management.ManagementObject In searcher.Get
                result = obj("SerialNumber").ToString()
            Next
            Return result
        Catch ex As Exception
            Return ex.ToString()
        End Try
    End Function


End Class
