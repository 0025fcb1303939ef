Partial Public Class frmAirflow
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtSensor4MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor3MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor2MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor1MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtMeasuredFlow As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2CfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents txtSensorPair1CfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2FullScaleCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtSensorPair1FullScaleCfm As System.Windows.Forms.TextBox
    Friend WithEvents cmdUpdateControllerView As System.Windows.Forms.Button
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Enabled only between activation and deactivation, so readings are polled only while this
    ''' screen is active.
    ''' </summary>
    Friend WithEvents tmrUpdateData As System.Windows.Forms.Timer
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtTotalHz As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmsLFECcutoff As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents csmConfigLFECLowThresholdValues As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair1LfecPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2LfecPercent As System.Windows.Forms.TextBox
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents pnlValve2 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtAvcFullScale As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlEnable As System.Windows.Forms.Panel

    ''' <summary>
    ''' Runs each time the form gains focus, not only when it is first shown, so the refresh and the
    ''' counter change happen on every return to this screen.
    ''' </summary>
    Private Sub frmAirflow_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Refreshing before the timer is enabled shows current readings at once instead of waiting
        ' for the first tick.
        RefreshScreenData()
        ' The counter goes up on every activation and down on every deactivation, so it stays
        ' balanced only while each Activated is paired with a Deactivate; a separate increment or
        ' decrement elsewhere would leave it off by one.
        MeasurementDisplayWindowOpen = MeasurementDisplayWindowOpen + 1
        tmrUpdateData.Enabled = True
    End Sub

    ''' <summary>
    ''' A click re-reads the values on demand, in addition to the timed polling.
    ''' </summary>
    Private Sub frmAirflow_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RefreshScreenData()
    End Sub
    Private Sub frmAirflow_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The timer is stopped first so polling ends before the open count drops.
        tmrUpdateData.Enabled = False
        MeasurementDisplayWindowOpen = MeasurementDisplayWindowOpen - 1
    End Sub

    Private Sub frmAirflow_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        RefreshScreenData()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        RefreshScreenData()
    End Sub
End Class
