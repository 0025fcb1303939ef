<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmboCommPortSelect As System.Windows.Forms.ComboBox
    Friend WithEvents txtMessageToSend As System.Windows.Forms.TextBox
    Friend WithEvents cmdSendMessage As System.Windows.Forms.Button
    ''' <summary>
    ''' SerialPort raises DataReceived on a thread-pool thread, so its handlers must marshal to the
    ''' UI thread before touching rtbMessages or the packet-count labels. Handlers bound with
    ''' Handles follow this WithEvents field, so assigning a new SerialPort moves them to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents cmdGetConfigData As System.Windows.Forms.Button
    Friend WithEvents cmdGetMeasuredData As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so poll handlers may update controls directly,
    ''' but a slow serial write inside a tick freezes the window.
    ''' </summary>
    Friend WithEvents tmrPollMeasuredData As System.Windows.Forms.Timer
    Friend WithEvents cmdConnection As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    ''' <summary>
    ''' Both poll timers run their tick handlers one after another on the UI thread, never at the
    ''' same time.
    ''' </summary>
    Friend WithEvents tmrPollConfigData As System.Windows.Forms.Timer
    Friend WithEvents chkAutoPollEnable As System.Windows.Forms.CheckBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActuatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlarmsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalogInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalogOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolumeControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerIdentificationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkAutoPollConfigEnable As System.Windows.Forms.CheckBox
    Friend WithEvents txtSleepX As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkEcho As System.Windows.Forms.CheckBox
    Friend WithEvents BeepOnControllerPollToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblRxPacketCount As System.Windows.Forms.Label
    ''' <summary>
    ''' Public rather than Friend, so code outside this assembly can reach the message log.
    ''' </summary>
    Public WithEvents rtbMessages As System.Windows.Forms.RichTextBox
    Friend WithEvents lblRxPacketProcessedCount As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblTxPacketCount As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MeasuredDataPollRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationDataPollRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
End Class
