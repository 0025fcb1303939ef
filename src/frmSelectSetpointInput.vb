' Declares the controls and a few private fields of a Windows Forms dialog. It is one part of a
' partial class, so the controls' creation, layout and event code belong to the class as a whole
' rather than to these declarations. The fields include a menu, buttons, a progress bar, panels,
' group boxes and labels. They also include radio buttons named for analog, dry-contact and BACnet
' input and for voltage or current, text boxes named for low and high range values, digital-input
' setpoints and descriptions and a device ID, and two combo boxes. Two string constants at the end
' list the characters accepted for whole and decimal numbers.
Imports System.Management
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Math
Imports NationalInstruments
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method in the class that names one of these fields in a Handles clause
    ''' receive that control's events. The handlers follow the field, so assigning a new control to
    ''' it moves them to the new control. Friend makes each control reachable from anywhere in the
    ''' assembly.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlAnalogInput As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblSensitivity As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four range boxes come in low/high pairs, two named Mu and two named Eu; as TextBox
    ''' controls they hold only text, so any numeric use needs parsing.
    ''' </summary>
    Friend WithEvents txtMuLow As System.Windows.Forms.TextBox
    Friend WithEvents txtMuHigh As System.Windows.Forms.TextBox
    Friend WithEvents txtEuHigh As System.Windows.Forms.TextBox
    Friend WithEvents txtEuLow As System.Windows.Forms.TextBox
    Friend WithEvents cmboValveSize As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateControllerAo As System.Windows.Forms.Button
    ''' <summary>
    ''' Radio buttons exclude each other only among siblings in the same parent container, so moving
    ''' one of these three into another panel or group box makes it selectable independently of the
    ''' rest.
    ''' </summary>
    Friend WithEvents rbCommunicationsBacnet As System.Windows.Forms.RadioButton
    Friend WithEvents rbDryContactInput As System.Windows.Forms.RadioButton
    Friend WithEvents rbAnalogInput As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' This voltage/current pair forms its own exclusive group only if it sits in a different
    ''' container from the three input-type buttons above.
    ''' </summary>
    Friend WithEvents rbVoltage As System.Windows.Forms.RadioButton
    Friend WithEvents rbCurrent As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pnlBACnetInput As System.Windows.Forms.Panel
    Friend WithEvents pnlDigitalInputs As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtDi11SetpointDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDi10SetpointDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDi01SetpointDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDi00SetpointDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDi11Setpoint As System.Windows.Forms.TextBox
    Friend WithEvents cmdConfigureAlarms As System.Windows.Forms.Button
    Friend WithEvents lblConfigureDigitalInputs As System.Windows.Forms.Label
    Friend WithEvents lblConfigureFumeHoodType As System.Windows.Forms.Label
    Friend WithEvents pnlButtonSelect As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurePurgeMode As System.Windows.Forms.Label
    Friend WithEvents cmdFaceVelocityAdjust As System.Windows.Forms.Button
    Friend WithEvents lblFaceVelocityAdjust As System.Windows.Forms.Label
    Friend WithEvents chkFumeHoodModeSelect As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetpointModeSelect As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDiskAction As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents lblSashAlarms As System.Windows.Forms.Label
    Friend WithEvents lblVelocityAlarms As System.Windows.Forms.Label
    Friend WithEvents lblVolumeAlarms As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtbacDevId As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents CmboUnits As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' At class level Dim gives Private access, so these fields are shared by every method of the
    ''' form across all its partial parts.
    ''' </summary>
    Dim SashModeSelect As String
    Dim PurgeCfgHowPurgeTemp As String
    ''' <summary>
    ''' A Boolean field starts as False, and stays False until some code in the class sets it.
    ''' </summary>
    Dim FormLoading As Boolean
    ''' <summary>
    ''' An Integer field starts at zero.
    ''' </summary>
    Dim AlertUser As Integer
    ''' <summary>
    ''' A character-by-character check against this set accepts only 0 through 9, so a minus sign,
    ''' decimal point, digit grouping or exponent cannot be typed; "-5" fails on its first
    ''' character.
    ''' </summary>
    Private Const AllowedCharactersInt As String = "0123456789"
    ''' <summary>
    ''' This set adds the period as the only decimal separator, so a comma separator or a minus sign
    ''' still fails a per-character check against it.
    ''' </summary>
    Private Const AllowedCharactersFloat As String = "0123456789."
End Class
