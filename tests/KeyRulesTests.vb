''' <summary>
''' The rules an edit box's keys go through (KeyPressService, TestForSerialPort1Open), reached
''' through frmSelectSetpointInput's number box as the user's keys reach them.
''' </summary>
Public Class KeyRulesTests

    <Fact>
    Public Sub ANumberBoxTakesDigitsAndThePointAndRefusesTheRest()
        Ui.Run(Sub()
                   For Each k In {("5"c, False), ("."c, False), (ChrW(8), False), ("a"c, True), ("-"c, True)}
                       Dim e As New KeyPressEventArgs(k.Item1)
                       Raise(frmSelectSetpointInput.txtMuLow, "KeyPress", e)
                       Assert.Equal(k.Item2, e.Handled)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEditShowsCancelAndUpdateOnlyWhileConnected()
        Ui.Run(Sub()
                   If frmCommunications.SerialPort1.IsOpen Then frmCommunications.Connect_Disconnect()
                   ShowUiWindow("frmSelectSetpointInput", 0, 0)
                   With frmSelectSetpointInput
                       Raise(.txtMuLow, "KeyDown", New KeyEventArgs(Keys.D5))
                       Assert.Equal(Color.Yellow, .txtMuLow.BackColor)
                       Assert.Contains(Ui.Dialogs, Function(d) d.StartsWith("Controller Not Connected"))
                       Assert.False(.cmdUpdateScreen.Visible Or .cmdUpdateControllerAo.Visible)
                       Controller.Connect()
                       Raise(.txtMuLow, "KeyDown", New KeyEventArgs(Keys.D5))
                       Assert.True(.cmdUpdateScreen.Visible And .cmdUpdateControllerAo.Visible)
                       .Close()
                   End With
               End Sub)
    End Sub
End Class
