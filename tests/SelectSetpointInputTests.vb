''' <summary>
''' frmSelectSetpointInput (Select Mode of Operation) against the stand-in controller.
''' </summary>
Public Class SelectSetpointInputTests

    ''' <summary>The fields of a "key=v1,v2,..." reply.</summary>
    Friend Shared Function Fields(ByVal Reply As String) As String()
        Return Mid(Reply, InStr(Reply, "=") + 1).Split(","c).Select(Function(v) v.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub TheWindowShowsTheControllersModeAndValues()
        Ui.Run(Sub()
                   Controller.Connect()
                   Dim Mode As Integer = Fields(Controller.Query("avSet="))(0)
                   Dim Scale() As String = Fields(Controller.Query("aiScale=1"))
                   Dim Doors() As String = Fields(Controller.Query("cavSet="))
                   Dim Fallback As String = Fields(Controller.Query("flSafeSet="))(0)
                   ShowUiWindow("frmSelectSetpointInput", 0, 0)
                   With frmSelectSetpointInput
                       Assert.True({ .rbAnalogInput, .rbDryContactInput, .rbCommunicationsBacnet, .rbFumehoodMode}(Mode).Checked)
                       Assert.True({ .pnlAnalogInput, .pnlDigitalInputs, .pnlBACnetInput, .pnlFumehoodCmds}(Mode).Visible)
                       Assert.Equal({Scale(12), Scale(13), Scale(14), Scale(15)}, { .txtMuLow.Text, .txtEuLow.Text, .txtMuHigh.Text, .txtEuHigh.Text})
                       Assert.Equal(Fallback, .txtBACnetDefaultSetpoint.Text)
                       Assert.Equal(Doors(0), .txtDi00Setpoint.Text)
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub AValveSizeFillsTheScalingBoxesAndTheSensitivity()
        Ui.Run(Sub()
                   ShowUiWindow("frmSelectSetpointInput", 0, 0)
                   With frmSelectSetpointInput
                       .cmboValveSize.SelectedIndex = 3 ' 12" = 0,10,150,2000 in Default Settings.ini
                       Assert.Equal({"0", "10", "150", "2000"}, { .txtMuLow.Text, .txtMuHigh.Text, .txtEuLow.Text, .txtEuHigh.Text})
                       Assert.Equal("185", .lblSensitivity.Text)
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub AChangedModeAndValueAreReadBackFromTheController()
        Ui.Run(Sub()
                   Controller.Connect()
                   Controller.Query("avSet=3,10,250") ' from fume hood mode, as shipped
                   ShowUiWindow("frmSelectSetpointInput", 0, 0)
                   With frmSelectSetpointInput
                       Raise(.chkSetpointModeSelect, "Click", EventArgs.Empty)
                       .rbCommunicationsBacnet.PerformClick()
                       .cmdUpdateControllerAo.PerformClick()
                       Assert.StartsWith("avSet=2,", Controller.Query("avSet="))
                       Assert.True(.pnlBACnetInput.Visible)

                       .txtBACnetDefaultSetpoint.Text = "777"
                       Raise(.txtBACnetDefaultSetpoint, "KeyDown", New KeyEventArgs(Keys.D7))
                       .cmdUpdateControllerAo.PerformClick()
                       Assert.Equal("flSafeSet=777", Controller.Query("flSafeSet="))
                       .Close()
                   End With
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub LettersAreRefusedInTheNumberBoxes()
        Ui.Run(Sub()
                   With frmSelectSetpointInput
                       ' the setpoints take a decimal point, the BACnet device number does not
                       For Each k In {( .txtBACnetDefaultSetpoint, "a"c, True), ( .txtBACnetDefaultSetpoint, "."c, False), ( .txtbacDevId, "."c, True), ( .txtbacDevId, "7"c, False)}
                           Dim e As New KeyPressEventArgs(k.Item2)
                           Raise(k.Item1, "KeyPress", e)
                           Assert.Equal(k.Item3, e.Handled)
                       Next
                   End With
               End Sub)
    End Sub
End Class
