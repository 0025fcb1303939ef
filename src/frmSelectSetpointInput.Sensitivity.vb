' Lets the user set an input's scaling, whose slope is shown as the control's sensitivity.
' Choosing a valve size reads a comma-separated record from the ini file and splits it into four
' boxes: two raw input limits (Mu) and two engineering limits (Eu), with the Eu values converted
' from cfm to display units. Calculate_Sensitivity divides the Eu span by the Mu span. It runs
' after each valve selection and whenever one of the four boxes loses focus. The four-value record
' passes through the form-level ValveDefaultSettings string, which the split consumes one field at
' a time.
Imports System.IO

Partial Public Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    ' used to set the scaling for the input, which will set the sensitivity of the control


    Private Sub cmboValveSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboValveSize.SelectedIndexChanged
        Dim NameOfDataSetField As String
        Dim DefaultData As String
        Dim FileNameWithPath As String

        ' Every valve size is read with this same field name and differs only in the size string
        ' passed as the second argument to ReadString.
        NameOfDataSetField = "ValveScale"


        ' The file name is fetched once and shared by whichever branch below runs.
        FileNameWithPath = GetIniFileName()

        ' retrieve default values from ini file
        Select Case cmboValveSize.SelectedIndex
            ' The size string in each branch is also the fallback value ReadString is given. If
            ' SelectedIndex is outside 0 to 8, such as -1 with nothing selected, no branch runs
            ' and the parsing below works on whatever ValveDefaultSettings last held.
            Case 0
                DefaultData = "6"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)

            Case 1
                DefaultData = "8"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)
            Case 2
                DefaultData = "10"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)
            Case 3
                DefaultData = "12"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)
            Case 4
                DefaultData = "14"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)
            Case 5
                DefaultData = "12x18"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)
            Case 6
                DefaultData = "12x24"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)
            Case 7
                DefaultData = "12x36"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)
            Case 8
                DefaultData = "12x48"
                ValveDefaultSettings = ReadString(NameOfDataSetField, DefaultData, FileNameWithPath)
        End Select

        ' Val reads only the leading number and stops at the first comma. The Mid step then drops
        ' everything through that comma. For "0.5,2.5,100,1200" this yields MuLow 0.5, MuHigh 2.5,
        ' EuLow from 100 and EuHigh from 1200. If no comma is left, InStr returns 0 and Mid keeps
        ' the whole string, so the same number repeats into the later boxes.
        txtMuLow.Text = Val(ValveDefaultSettings)
        ValveDefaultSettings = Mid(ValveDefaultSettings, InStr(ValveDefaultSettings, ",") + 1)

        txtMuHigh.Text = Val(ValveDefaultSettings)
        ValveDefaultSettings = Mid(ValveDefaultSettings, InStr(ValveDefaultSettings, ",") + 1)

        ' Only the two Eu values go through ConvertCfmToUiUnits, so the record stores them in cfm
        ' while the Mu values are used as read.
        txtEuLow.Text = ConvertCfmToUiUnits(Val(ValveDefaultSettings))
        ValveDefaultSettings = Mid(ValveDefaultSettings, InStr(ValveDefaultSettings, ",") + 1)

        txtEuHigh.Text = ConvertCfmToUiUnits(Val(ValveDefaultSettings))

        ' Recomputed here because filling the boxes from code does not raise their LostFocus
        ' events.
        Calculate_Sensitivity()
    End Sub

    ''' <summary>
    ''' Sensitivity is the slope (EuHigh - EuLow) / (MuHigh - MuLow). With 0.5, 2.5, 100 and 1200
    ''' (if conversion leaves the Eu values unchanged), it is 1100 / 2 = 550.
    ''' </summary>
    Friend Sub Calculate_Sensitivity()
        ' will calculate the sensitivity based on the four entries
        Try
            ' CDbl throws on an empty or non-numeric box, which lands in the Catch and leaves the
            ' label unchanged. Equal Mu values do not throw, because Double division by zero
            ' yields Infinity or NaN, and that text is written to the label.
            lblSensitivity.Text = (CDbl(txtEuHigh.Text) - CDbl(txtEuLow.Text)) / (CDbl(txtMuHigh.Text) - CDbl(txtMuLow.Text))
        Catch ex As Exception
            ' The error is recognised only by this text inside the exception message. When it
            ' matches, the serial port and its receive buffer are reset before the communications
            ' form is closed.
            If InStr(ex.Message, "A device attached to the system") Then
                frmCommunications.SerialPort1.Close()
                frmCommunications.rxBuff = ""
                ' pass the error message to the parent form for axes setting
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical)
                ' close communications
                frmCommunications.Close()
            End If
            ' This runs whether or not the device branch above matched, so in debug mode a device
            ' error is reported twice.
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub


    ''' <summary>
    ''' One handler serves the KeyDown of many setpoint, alarm and purge boxes. It is also wired to
    ''' txtbacDevId.KeyUp, so that box is checked on key release rather than key press.
    ''' </summary>
    Private Sub txtMuLow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMuLow.KeyDown, txtAirfoilSlotHeight.KeyDown, txtBACnetDefaultSetpoint.KeyDown, txtBypassSlotHeight.KeyDown, _
        txtDi00Setpoint.KeyDown, txtDi01Setpoint.KeyDown, txtDi10Setpoint.KeyDown, txtMaxHorzSashHeight.KeyDown, _
        txtMaxHorzSashWidth.KeyDown, txtMaxVertSashHeight.KeyDown, txtMaxVertSashWidth.KeyDown, txt_vav0_Cfg_cfmAlarm_lower_limit.KeyDown, _
        txt_vav0_Cfg_cfmAlarm_upper_limit.KeyDown, txt_vav0_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav0_Cfg_cfmDevalarm_upper_limit.KeyDown, txt_vav0_Cfg_cfmMaxVol.KeyDown, _
        txt_vav0_Cfg_cfmMinVol.KeyDown, txt_vav0_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav0_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav0_Cfg_fvdevAlarm_lower_limit.KeyDown, _
        txt_vav0_Cfg_fvdevAlarm_upper_limit.KeyDown, txt_vav0_Cfg_sashpositionalarm_upper_limit.KeyDown, txt_vav0_cfg_setpoint.KeyDown, txt_vav1_Cfg_cfmAlarm_lower_limit.KeyDown, _
        txt_vav1_Cfg_cfmAlarm_upper_limit.KeyDown, txt_vav1_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav1_Cfg_cfmDevalarm_upper_limit.KeyDown, txt_vav1_Cfg_cfmMaxVol.KeyDown, _
        txt_vav1_Cfg_cfmMinVol.KeyDown, txt_vav1_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav1_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav1_Cfg_fvdevAlarm_lower_limit.KeyDown, _
        txt_vav1_Cfg_fvdevAlarm_upper_limit.KeyDown, txt_vav1_Cfg_sashpositionalarm_upper_limit.KeyDown, txt_vav1_cfg_setpoint.KeyDown, txt_vav2_Cfg_cfmAlarm_lower_limit.KeyDown, _
        txt_vav2_Cfg_cfmAlarm_upper_limit.KeyDown, txt_vav2_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav2_Cfg_cfmDevalarm_upper_limit.KeyDown, txt_vav2_Cfg_cfmMaxVol.KeyDown, _
        txt_vav2_Cfg_cfmMinVol.KeyDown, txt_vav2_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav2_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav2_Cfg_fvdevAlarm_lower_limit.KeyDown, _
        txt_vav2_Cfg_fvdevAlarm_upper_limit.KeyDown, txt_vav2_Cfg_sashpositionalarm_upper_limit.KeyDown, txt_vav2_cfg_setpoint.KeyDown, txt_vav3_Cfg_cfmAlarm_lower_limit.KeyDown, _
        txt_vav3_Cfg_cfmAlarm_upper_limit.KeyDown, txt_vav3_Cfg_cfmDevalarm_lower_limit.KeyDown, txt_vav3_Cfg_cfmDevalarm_upper_limit.KeyDown, txt_vav3_Cfg_cfmMaxVol.KeyDown, _
        txt_vav3_Cfg_cfmMinVol.KeyDown, txt_vav3_Cfg_fvAlarm_lower_limit.KeyDown, txt_vav3_Cfg_fvAlarm_upper_limit.KeyDown, txt_vav3_Cfg_fvdevAlarm_lower_limit.KeyDown, _
        txt_vav3_Cfg_fvdevAlarm_upper_limit.KeyDown, txt_vav3_Cfg_sashpositionalarm_upper_limit.KeyDown, txt_vav3_cfg_setpoint.KeyDown, txtpurgeCfgPurgeAct.KeyDown, _
        txtpurgeCfgPurgeCfm.KeyDown, txtvav0123_Cfg_cfmAlarm_enable.KeyDown, txtvav0123_Cfg_cfmAlarm_indelay.KeyDown, txtvav0123_Cfg_cfmAlarm_outdelay.KeyDown, _
        txtvav0123_Cfg_cfmDevalarm_enable.KeyDown, txtvav0123_Cfg_cfmDevalarm_indelay.KeyDown, txtvav0123_Cfg_cfmDevalarm_outdelay.KeyDown, txtvav0123_Cfg_fvAlarm_enable.KeyDown, _
        txtvav0123_Cfg_fvAlarm_indelay.KeyDown, txtvav0123_Cfg_fvAlarm_outdelay.KeyDown, txtvav0123_Cfg_fvdevAlarm_enable.KeyDown, txtvav0123_Cfg_fvdevAlarm_indelay.KeyDown, _
        txtvav0123_Cfg_fvdevAlarm_outdelay.KeyDown, txtvav0123_Cfg_sashpositionalarm_enable.KeyDown, txtvav0123_Cfg_sashpositionalarm_indelay.KeyDown, txtvav0123_Cfg_sashpositionalarm_outdelay.KeyDown, _
        txtbacDevId.KeyUp
        ' make sure the serial port 1 is still connectged
        TestForSerialPort1Open(sender)
    End Sub

    ''' <summary>
    ''' The four scaling boxes share this filter, so a typed character can only be one the float
    ''' character set accepts.
    ''' </summary>
    Private Sub txtMuLow_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMuLow.KeyPress
        ' filter out any non-numeric characters except for the "."
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    ''' <summary>
    ''' Recalculating on LostFocus rather than on each key means the sensitivity label only updates
    ''' once the user leaves the box.
    ''' </summary>
    Private Sub txtMuLow_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMuLow.LostFocus
        ' will calculate the sensitivity based on the four entries
        Calculate_Sensitivity()
    End Sub

    ''' <summary>
    ''' Unlike txtMuLow, the other three scaling boxes each have their own KeyDown handler, though
    ''' all make the same check.
    ''' </summary>
    Private Sub txtMuHigh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMuHigh.KeyDown
        ' make sure the serial port 1 is still connectged
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtMuHigh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMuHigh.KeyPress
        ' filter out any non-numeric characters except for the "."
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtMuHigh_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMuHigh.LostFocus
        ' will calculate the sensitivity based on the four entries
        Call Calculate_Sensitivity()
    End Sub

    Private Sub txtEuLow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEuLow.KeyDown
        ' make sure the serial port 1 is still connectged
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtEuLow_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEuLow.KeyPress
        ' filter out any non-numeric characters except for the "."
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtEuLow_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEuLow.LostFocus
        ' will calculate the sensitivity based on the four entries
        Calculate_Sensitivity()
    End Sub

    Private Sub txtEuHigh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEuHigh.KeyDown
        ' make sure the serial port 1 is still connectged
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtEuHigh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEuHigh.KeyPress
        ' filter out any non-numeric characters except for the "."
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtEuHigh_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEuHigh.LostFocus
        ' will calculate the sensitivity based on the four entries
        Call Calculate_Sensitivity()
    End Sub

    ''' <summary>
    ''' Exit and Close on the menu both just close this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        ' Reloads the form's values through RefreshScreenData. The sensitivity label is recomputed
        ' only if that path triggers Calculate_Sensitivity.
        RefreshScreenData()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub


    Private Sub ControllerInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerInformationToolStripMenuItem.Click
        ' Opens the form-selection window through its default instance while this form stays open.
        frmSelectFormToDisplay.Show()
    End Sub

End Class
