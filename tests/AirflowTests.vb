''' <summary>
''' frmAirflow (Airflow Calibration, from the dashboard) against the stand-in controller.
''' </summary>
Public Class AirflowTests

    ''' <summary>
    ''' Opens the window as the dashboard's Airflow Calibration item does, then raises Activated (which
    ''' fills it and starts its timer; Xvfb has no window manager to raise it).
    ''' </summary>
    Private Shared Sub Open()
        ShowUiWindow("frmAirflow", 2, 0)
        Raise(frmAirflow, "Activated", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub TheWindowShowsTheControllersSensorSettings()
        Ui.Run(Sub()
                   Controller.Connect()
                   Dim Cal() As String = SelectSetpointInputTests.Fields(Controller.Query("cfmCal=0"))
                   Dim Hyst() As String = SelectSetpointInputTests.Fields(Controller.Query("hyst="))
                   Dim LfecOn() As String = SelectSetpointInputTests.Fields(Controller.Query("lfecOn="))
                   Dim MaxCfm() As String = SelectSetpointInputTests.Fields(Controller.Query("maxCfm="))
                   Open()
                   With frmAirflow
                       Assert.Equal({Cal(1), Cal(2), Cal(3), Cal(4)}, { .txtCh1LowHz.Text, .txtCh1LowCfm.Text, .txtCh1HighHz.Text, .txtCh1HighCfm.Text})
                       Assert.Equal(Hyst(0), .txtSensor1AmplitudeThreshold.Text)
                       Assert.Equal(LfecOn(1), .txtSensor2LfecOnAt.Text)
                       Assert.Equal(MaxCfm(0), .txtSensorPair1FullScaleCfm.Text)
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub LiveReadingsFollowTheController()
        Ui.Run(Sub()
                   Controller.Connect()
                   Open()
                   With frmAirflow
                       .txtCh1LowHz.Text = "77"
                       Controller.Query("rawHz=900,880,0,0")
                       Ui.Pump(1500)
                       Assert.Equal({"900", "880", "1780"}, { .txtSensor1MeasuredHz.Text, .txtSensor2MeasuredHz.Text, .txtTotalHz.Text})
                       ' The tick leaves a box being edited alone.
                       Assert.Equal("77", .txtCh1LowHz.Text)
                       .Close()
                   End With
                   Controller.Reset()
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEditedCalibrationPointIsSentAndReadBack()
        Ui.Run(Sub()
                   Controller.Connect()
                   Open()
                   With frmAirflow
                       .txtCh1HighCfm.Text = "1400"
                       Raise(.txtCh1HighCfm, "KeyDown", New KeyEventArgs(Keys.D0))
                       .cmdUpdateControllerView.PerformClick()
                       Assert.Equal("1400", SelectSetpointInputTests.Fields(Controller.Query("cfmCal=0"))(4))
                       Assert.False(.cmdUpdateControllerView.Visible)
                       .Close()
                   End With
                   Controller.Reset()
               End Sub)
    End Sub
End Class
