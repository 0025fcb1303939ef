' Wraps a System.IO.Ports.SerialPort for talking to LED controllers and keeps a shared in-memory
' error log. The module's helpers open the port at fixed 19200-8-N-1 settings, write commands, and
' read replies up to a terminator, turning time-outs into empty strings. The clsLEDC constructor
' opens the port, reads one identification line to set the controller type and status text, then
' purges both buffers. The voltage methods reuse that port, which callers pass in on every call.
Imports Microsoft.Win32
Imports System.Threading
Imports System.IO.Ports
Imports WindowsApplication1.clsLEDC

Module Terminal_mod
    Public lbErrors As New List(Of String)
    Public Function TimeStamp() As String
        TimeStamp = Format(Now, "dd-MMM-yy HH:mm") & vbTab
    End Function

    ''' <summary>
    ''' TimeStamp already ends in a tab, so each entry has two tabs between the time and the
    ''' function name.
    ''' </summary>
    Public Sub addError(ByVal FncName As String, ByVal ErrDesc As String)
        lbErrors.Add(TimeStamp & vbTab & FncName & vbTab & ErrDesc)
    End Sub

#Region "Common Serial Data Parsing"
    Dim DelimiterWhiteSpace() As Char = New [Char]() {" ", ControlChars.Verticaltab, ControlChars.Formfeed, ControlChars.CrLf}

    Public Sub OpenSerialPort(ByVal strPort As String, ByVal msPort As IO.Ports.SerialPort)
        Dim varsplit As Object
        ' An already open port is returned as is, so its existing settings are kept.
        If msPort.IsOpen = True Then Exit Sub
        ' Only the first space-separated token is used as the port name, so "COM3 USB Serial"
        ' opens "COM3".
        varsplit = Split(strPort, " ")
        If UBound(varsplit) >= 0 Then
            msPort.PortName = varsplit(0) 'Which COM port to open
        Else : Exit Sub
        End If
        msPort.BaudRate = 19200
        msPort.DataBits = 8
        msPort.Parity = System.IO.Ports.Parity.None
        msPort.DiscardNull = False
        msPort.StopBits = StopBits.One
        msPort.ReadTimeout = 2000
        msPort.WriteTimeout = 500
        msPort.Open()

    End Sub

    ''' <summary>
    ''' Reads until the terminator (not returned) or until the time-out; "" on time-out.
    ''' </summary>
    Public Function ReadSerialData(ByVal msPort As IO.Ports.SerialPort, ByVal strTerminator As String, ByVal dblTimeout As Double) As String
        ' The time-out is given in seconds and converted to milliseconds, so 0.3 becomes 300 ms.
        msPort.ReadTimeout = dblTimeout * 1000
        Try
            ReadSerialData = msPort.ReadTo(strTerminator)
        Catch ex As TimeoutException
            ReadSerialData = ""
        End Try
    End Function

    ''' <summary>
    ''' Writes the command, then reads its CR-ended reply.
    ''' </summary>
    Public Function WriteSerialData(ByVal msPort As IO.Ports.SerialPort, ByVal strCommand As String, ByVal dblTimeout As Double) As String
        WriteSerialData_no_response(msPort, strCommand)
        WriteSerialData = ReadSerialData(msPort, vbCr, dblTimeout)
    End Function

    ''' <summary>
    ''' Writes the command only; returns "" or the error met.
    ''' </summary>
    Public Function WriteSerialData_no_response(ByVal msPort As IO.Ports.SerialPort, ByVal strCommand As String) As String
        Try
            ' Any write failure, including the 500 ms write time-out, is returned as message text
            ' rather than thrown.
            msPort.Write(strCommand)
            WriteSerialData_no_response = ""
        Catch ex As Exception
            WriteSerialData_no_response = ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Discards what is waiting in both buffers.
    ''' </summary>
    Public Sub PurgeSerialPort(ByVal msPort As IO.Ports.SerialPort)
        msPort.DiscardInBuffer()
        msPort.DiscardOutBuffer()
    End Sub

    Public Enum eLEDC_Type
        LEDC
        LEDCD
    End Enum

    Public Class eAddress
        Public Const CR As String = vbCr
    End Class

#End Region

End Module

Class clsLEDC
    Dim lngControllerCount As Long
    Dim eLEDCType As eLEDC_Type
    Dim strStatusMessage As String
    Dim myControllerList As List(Of clsLEDC)
    Dim lngCommPort As Long

    Public Sub New(ByVal strPort As String, ByVal msPort As IO.Ports.SerialPort, Optional ByVal matchWithName As Boolean = False)
        Dim varSplit() As String
        Dim strTempName As String

        myControllerList = New List(Of clsLEDC)
        If strPort = "" Then
            strStatusMessage = "No controller detected on " & strPort
            Exit Sub
        End If
        OpenSerialPort(strPort, msPort)
        If Not msPort.IsOpen Then
            Exit Sub
        End If

        ' Waits 0.3 s for a CR-ended identification line such as "LEDC:name". On a time-out the
        ' reply is "", so varSplit(0) is "" and the else branch sets the status message.
        Dim strResp = ReadSerialData(msPort, vbCr, 0.3)
        varSplit = strResp.Split(":")

        If varSplit(0) = "LEDCD" Or varSplit(0) = "LEDC" Then
            ' The identifier is the type's own name, so "LEDCD" gives eLEDC_Type.LEDCD.
            eLEDCType = [Enum].Parse(GetType(eLEDC_Type), varSplit(0))
        Else
            strStatusMessage = "Controller not determined: " & varSplit(0)
            Exit Sub
        End If
        ' A response without a colon leaves the name unset.
        If varSplit.Length > 1 Then strTempName = varSplit(1)
        lngControllerCount += 1 'Will not support multiple controllers
        'Save the status string.
        strStatusMessage = eLEDCType.ToString() & ":  Connected successfully"
        ' Discards leftover bytes from the identification exchange, so later reads start from
        ' fresh data.
        PurgeSerialPort(msPort)

    End Sub

    Public Function [Type]() As eLEDC_Type
        Return eLEDCType
    End Function

    Public Function Status() As String
        Return strStatusMessage
    End Function

#Region "Specialized Functions and its overloads"

    Public Function SetVoltage(ByVal CHID As String, ByVal msPort As IO.Ports.SerialPort, ByVal Value As Double) As String
        ' With Value 12.5 and CHID "1", this sends "12.5V1" followed by CRLF. The result is "" on
        ' success or the write error message.
        SetVoltage = WriteSerialData_no_response(msPort, Value & "V" & CHID & vbCrLf) 'Command, exit on error or timeout
    End Function

    Public Function GetVoltage(ByVal CHID As String, ByVal msPort As IO.Ports.SerialPort) As Double
        Dim lf_string, VR_string As String
        lf_string = ReadSerialData(msPort, vbCr, 0.3)

        Dim varsplit As Object
        varsplit = Split(lf_string, ":")
        ' A status line must arrive first, and its second colon field must be "PS". Otherwise,
        ' including on a time-out, the method returns 0 without querying.
        If UBound(varsplit) < 1 OrElse Not varsplit(1) = "PS" Then Return 0

        Dim strResp = WriteSerialData(msPort, "GV" & CHID & vbCrLf, 0.3)

        VR_string = strResp
        ' Strips the echoed prefix, so the reply "VR1 12.5" for channel "1" leaves "12.5".
        If VR_string.StartsWith("VR" & CHID & " ") Then VR_string = VR_string.Substring(("VR" & CHID & " ").Length)
        varsplit = Split(VR_string, eAddress.CR)
        GetVoltage = CDbl(varsplit(0))
    End Function

#End Region
End Class
