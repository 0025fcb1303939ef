Option Explicit On

Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainUI
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'object box size, used by the move and resize sub
    Dim PointX As Integer
    ''' <summary>
    ''' Both coordinates start at 0.
    ''' </summary>
    Dim PointY As Integer

    'size to reset when moving or resizing gauges below min size
    Dim GaugeMinCount As Integer

    ''' <summary>
    ''' This flag starts False, so no panel counts as captured until code sets it.
    ''' </summary>
    Dim PanelCaptured As Boolean
    'object used for moving the object
    Dim PanelGrabbed As Point

    'used to notify the user to store the changes to the configuration settings
    Dim DashboardConfigurationChanged As Boolean

    'CFM average test array
    ''' <summary>
    ''' All four names are Integer, because VB applies the trailing As clause to every name in the
    ''' list. The running total and the average therefore hold whole numbers only, and a total
    ''' beyond 2,147,483,647 does not fit.
    ''' </summary>
    Private CfmAvgPtTotal, CfmAvg, CfmAvgPtHigh, CfmAvgPtLow As Integer

    'gauge min/max values
    Dim GFEmin, GFEmax As Double
    ''' <summary>
    ''' Each pair is Double and both members start at 0, so until a pair is loaded its min and max
    ''' are equal.
    ''' </summary>
    Dim GAOmin, GAOmax As Double
    Dim GAO1min, GAO1max As Double
    Dim GAO2min, GAO2max As Double
    Dim GCSmin, GCSmax As Double
    ''' <summary>
    ''' Same rule as the gauge pairs above: Double, both starting at 0.
    ''' </summary>
    Dim nimMin, nimMax As Double

    ' airflow alarm type selection
    Private AirflowAlarmType As Integer
    'alarm messages, summed together to display on the UI

    'used to set the setpoint marker color parameter

    'used to change the deviation limit display
    Private ActiveCfmDeviationLowLimit, ActiveCfmDeviationHighLimit, ActiveCfmLowLimit, ActiveCfmHighLimit As Double
    ''' <summary>
    ''' All twelve limits are Double and start at 0 until the first assignment.
    ''' </summary>
    Private ActiveFvDeviationLowLimit, ActiveFvDeviationHighLimit, ActiveFvLowLimit, ActiveFvHighLimit As Double

    'holds the value of the set point for the gauge markers
    Private ActiveFaceVelocitySetpoint As Integer

    'holds the value of the average face velocity when manually deterimining the average face velocity
    Private VelocityAverage As Integer

    'set the needle color of the main gauge

    'set the digital flow measurement color

End Class
