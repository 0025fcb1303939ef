' Holds the form-wide state that the other parts of this partial form share, such as
' timer-callback flags, plot and averaging arrays, alarm texts and colors read from user settings,
' together with the constructor and disposal.
Partial Public Class frmMainUI
    Inherits System.Windows.Forms.Form

#Region " Main variable Declarations "

    ''' <summary>
    ''' Declared with upper bound 10, so it holds 11 flags, indices 0 through 10.
    ''' </summary>
    Dim OkTc(10) As Boolean      'Flags for ok to calculate sample timer callback
    Dim Plot1Y(1, 0) As Double

    Dim CfmAvgPt(12) As Integer

    Dim AlarmRelayStatus As Boolean = False
    ''' <summary>
    ''' Message 3 joins the two alarm kinds of messages 1 and 2, while message 0 is empty.
    ''' </summary>
    Dim AlarmMessage0 As String = ""
    Dim AlarmMessage1 As String = "Min/Max CFM Alarm"
    Dim AlarmMessage2 As String = "Setpoint Deviation Alarm"
    Dim AlarmMessage3 As String = "Min/Max and Setpoint Deviation Alarms"

    Dim SetpointMarkerColor = My.Settings.SetpointMarkerColorSelect
    Dim CfmHiLoAlarmBandColor = My.Settings.CfmHiLoAlarmBandColorSelect

    Dim SetpointDeviationAlarmColor = My.Settings.SetpointDeviationAlarmColorSelect

    Dim MainGuageNeedleOverRangeColor As Color = My.Settings.MainGuageNeedleOverRangeColor
    Dim MainGuageDigitalFlowMeasurementOverRangeColor As Color = My.Settings.MainGuageDigitalFlowMeasurementOverRangeColor

#End Region

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
