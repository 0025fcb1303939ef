''' <summary>
''' The stand-in controller (stubs/controller) on its virtual serial line (stubs/line.sh), reached
''' through the program's own frmCommunications. Call inside Ui.Run. The test process must run
''' with MONO_CONFIG=$(bash stubs/line.sh --mono-config) for Mono's SerialPort to open the line.
''' </summary>
Module Controller
    ReadOnly Port As String = If(Environment.GetEnvironmentVariable("LINE_PORT"), "/dev/ttyUSB0")
    Dim LineStarted As Boolean

    ''' <summary>
    ''' Connects frmCommunications to the stand-in unless it is connected. The first call of a test
    ''' run (re)starts the line and the stand-in, so every run starts from its shipped values.
    ''' </summary>
    Public Sub Connect()
        If frmCommunications.SerialPort1.IsOpen Then Exit Sub
        If Not LineStarted Then
            Dim Script As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "line.sh")
            Process.Start(New ProcessStartInfo("bash", """" & Script & """") With {.UseShellExecute = False}).WaitForExit()
            LineStarted = True
        End If
        frmCommunications.cmboCommPortSelect.Text = Port
        frmCommunications.Connect_Disconnect()
    End Sub

    ''' <summary>Sends one request through SendMessage and returns the reply the program received.</summary>
    Public Function Query(ByVal request As String) As String
        frmCommunications.SendMessage(request & vbCr)
        Return frmCommunications.rxBuff
    End Function

    ''' <summary>Factory defaults: the stand-in's memory goes back to controller.dat as shipped.</summary>
    Public Sub Reset()
        Query("flshDflt")
    End Sub
End Module
