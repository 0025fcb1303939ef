''' <summary>
''' frmConfigureAlarms (Configure Alarms) against the stand-in controller. The form is opened with
''' Show: ShowUiWindow opens it modally.
''' </summary>
Public Class ConfigureAlarmsTests

    <Fact>
    Public Sub TheWindowShowsTheControllersAlarmSettings()
        Ui.Run(Sub()
                   Controller.Connect()
                   Dim Row0() As String = SelectSetpointInputTests.Fields(Controller.Query("vavCfg=0"))
                   Dim Row1() As String = SelectSetpointInputTests.Fields(Controller.Query("vavCfg=1"))
                   Dim Act() As String = SelectSetpointInputTests.Fields(Controller.Query("actLimit="))
                   Dim DoSet() As String = SelectSetpointInputTests.Fields(Controller.Query("doSet="))
                   Dim Enrg() As String = SelectSetpointInputTests.Fields(Controller.Query("EnrgConsAlrm="))
                   frmConfigureAlarms.Show()
                   With frmConfigureAlarms
                       Assert.Equal({Row1(16), Row1(27), Row0(14)}, { .txt_vav1_Cfg_fvAlarm_lower_limit.Text, .txt_vav1_Cfg_sashpositionalarm_upper_limit.Text, .txtvav0123_Cfg_fvAlarm_indelay.Text})
                       Assert.Equal({Act(3), DoSet(3), Enrg(4)}, { .txtActuatorFaultInDelay.Text, .txtReBeepIntMins.Text, .txtEnrgConsAlrmSashMax.Text})
                       ' an alarm's check box and limit boxes follow its enable
                       Assert.Equal({Row0(8) = "1", Row0(23) = "1"}, { .chkvav0123_Cfg_cfmAlarm_enable.Checked, .chkvav0123_Cfg_fvdevAlarm_enable.Checked})
                       Assert.Equal(Row0(23) = "1", .txt_vav3_Cfg_fvdevAlarm_upper_limit.Enabled)
                       Assert.Equal(Enrg(1) = "1", .chkEnrgConsAlrm.Checked)
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEditedLimitAndAToggledEnableAreReadBackFromTheController()
        Ui.Run(Sub()
                   Controller.Connect()
                   frmConfigureAlarms.Show()
                   With frmConfigureAlarms
                       Dim Limit As String = CStr(Val(.txt_vav2_Cfg_cfmAlarm_upper_limit.Text) + 10)
                       Dim Enable As String = If(.chkvav0123_Cfg_fvdevAlarm_enable.Checked, "0", "1")
                       .txt_vav2_Cfg_cfmAlarm_upper_limit.Text = Limit
                       Raise(.txt_vav2_Cfg_cfmAlarm_upper_limit, "KeyDown", New KeyEventArgs(Keys.D1))
                       Raise(.chkvav0123_Cfg_fvdevAlarm_enable, "Click", EventArgs.Empty)
                       ' a delay typed on the row labelled "Alarm In Delay" is the in-delay
                       Dim Top = Function(c As Control) .PointToClient(c.Parent.PointToScreen(c.Location)).Y
                       Dim InDelay As TextBox = { .txtvav0123_Cfg_cfmAlarm_indelay, .txtvav0123_Cfg_cfmAlarm_outdelay}.OrderBy(Function(b) Math.Abs(Top(b) - Top(.Label76))).First()
                       Assert.Equal("Alarm In Delay (sec.)", .Label76.Text)
                       InDelay.Text = "7"
                       Raise(InDelay, "KeyDown", New KeyEventArgs(Keys.D7))
                       .cmdUpdateControllerAo.PerformClick()
                       Dim Row2() As String = SelectSetpointInputTests.Fields(Controller.Query("vavCfg=2"))
                       Assert.Equal({Limit, Enable, "7", "10"}, {Row2(7), Row2(23), Row2(4), Row2(5)})
                       Assert.False(.cmdUpdateControllerAo.Visible)
                       .Close()
                   End With
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelPutsTheScreenBack()
        Ui.Run(Sub()
                   Controller.Connect()
                   frmConfigureAlarms.Show()
                   With frmConfigureAlarms
                       Dim Minutes As String = .txtReBeepExpMins.Text
                       Dim Enabled As Boolean = .chkEnrgConsAlrm.Checked
                       .txtReBeepExpMins.Text = Minutes & "1"
                       Raise(.txtReBeepExpMins, "KeyDown", New KeyEventArgs(Keys.D1))
                       Raise(.chkEnrgConsAlrm, "Click", EventArgs.Empty)
                       .cmdUpdateScreen.PerformClick()
                       Assert.Equal(Minutes, .txtReBeepExpMins.Text)
                       Assert.Equal(Color.White, .txtReBeepExpMins.BackColor)
                       Assert.Equal({Enabled, Enabled}, { .chkEnrgConsAlrm.Checked, .pnlEnrgConsAlrm.Enabled})
                       Assert.False(.cmdUpdateScreen.Visible)
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub LettersAreRefusedInTheNumberBoxes()
        Ui.Run(Sub()
                   With frmConfigureAlarms
                       ' limits take a decimal point, delays do not
                       For Each k In {( .txt_vav0_Cfg_cfmAlarm_lower_limit, "a"c, True), ( .txt_vav0_Cfg_cfmAlarm_lower_limit, "."c, False),
                                      ( .txtvav0123_Cfg_cfmAlarm_indelay, "."c, True), ( .txtvav0123_Cfg_cfmAlarm_indelay, "7"c, False)}
                           Dim e As New KeyPressEventArgs(k.Item2)
                           Raise(k.Item1, "KeyPress", e)
                           Assert.Equal(k.Item3, e.Handled)
                       Next
                       .Close()
                   End With
               End Sub)
    End Sub
End Class
