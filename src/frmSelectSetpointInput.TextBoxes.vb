' Filters keystrokes for the form's setpoint and reinit text boxes by passing each KeyPress, with
' the AllowedCharactersFloat set, to KeyPressService. Text-change events for these boxes, the
' range boxes and txtbacDevId, plus the units combo's selection change, go to handlers with empty
' bodies, so edits cause no action in this part of the class.
Partial Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves four setpoint boxes; sender is passed on so KeyPressService gets the box
    ''' the key came from.
    ''' </summary>
    Private Sub txtDi01Setpoint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDi01Setpoint.KeyPress, _
        txtBACnetDefaultSetpoint.KeyPress, txtDi00Setpoint.KeyPress, txtDi10Setpoint.KeyPress
        Call KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtDi01Setpoint_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDi01Setpoint.TextChanged, _
        txtBACnetDefaultSetpoint.TextChanged, txtDi00Setpoint.TextChanged, txtDi10Setpoint.TextChanged, txtbacDevId.TextChanged, CmboUnits.SelectedIndexChanged


    End Sub


    Private Sub txtDi11Setpoint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDi11Setpoint.KeyPress
        Call KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtDi11Setpoint_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDi11Setpoint.TextChanged

    End Sub

    ''' <summary>
    ''' Uses the same float character set as the setpoint boxes.
    ''' </summary>
    Private Sub txtReinitDevice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtReinitDevice.KeyPress
        Call KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtReinitDevice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReinitDevice.TextChanged

    End Sub

    ''' <summary>
    ''' The range boxes get no KeyPress handler here, so their keys are not filtered in this part.
    ''' </summary>
    Private Sub txtMuLow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMuLow.TextChanged

    End Sub


    Private Sub txtMuHigh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMuHigh.TextChanged

    End Sub

    Private Sub txtEuLow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEuLow.TextChanged

    End Sub


    Private Sub txtEuHigh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEuHigh.TextChanged

    End Sub
End Class
