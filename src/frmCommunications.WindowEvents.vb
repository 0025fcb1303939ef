Imports System.IO.Ports
Imports System.Threading


Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents gbCommTiming As System.Windows.Forms.GroupBox
    Friend WithEvents cmsAutopoll As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AutoPollConfigEvery5th As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UImainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblResize As System.Windows.Forms.Label
    Friend WithEvents chkDebugMode As System.Windows.Forms.CheckBox
    Friend WithEvents lblFallThroughClass As System.Windows.Forms.Label
    Friend WithEvents lblVreturn As System.Windows.Forms.Label
    Friend WithEvents chkLogTxDataPackets As System.Windows.Forms.CheckBox
    Friend WithEvents chkLogRxDataPackets As System.Windows.Forms.CheckBox
    Friend WithEvents chkTxLineMode As System.Windows.Forms.CheckBox
    Friend WithEvents ConfigSetpointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalWaitSeconds As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmboSelectUsbCmd As System.Windows.Forms.ComboBox
    Friend WithEvents DataFileUtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTxLogFilename As System.Windows.Forms.Label
    Friend WithEvents lblRxLogFilename As System.Windows.Forms.Label
    Friend WithEvents AirflowUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdClearTxBuffer As System.Windows.Forms.Button
    Friend WithEvents cmdClearRxBuffer As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents gbCommPortStopBit As System.Windows.Forms.GroupBox
    Friend WithEvents rbStopBit2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbStopBit1 As System.Windows.Forms.RadioButton
    Friend WithEvents DIConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayAndIOFiltersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AOConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VelocityAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pbConnect As System.Windows.Forms.ProgressBar
    Friend WithEvents lblTogglePassword As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents pnlShowAll1 As System.Windows.Forms.Panel
    Friend WithEvents pnlShowAll2 As System.Windows.Forms.Panel
    Friend WithEvents cmdBurnFlash As System.Windows.Forms.Button
    Friend WithEvents tmrBurnFlash As System.Windows.Forms.Timer
    Friend WithEvents ActuatorPositionCalibrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem


    ''' <summary>
    ''' Runs each time the form regains focus, so a masking choice changed while away takes effect
    ''' on return.
    ''' </summary>
    Private Sub frmCommunications_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtPassword.UseSystemPasswordChar = HidePassword
        P(100) = 1
    End Sub

    ''' <summary>
    ''' Echo is turned off whenever focus leaves, so it never stays on while the operator works in
    ''' another window.
    ''' </summary>
    Private Sub frmCommunications_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        chkEcho.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' A close forced by the main screen skips the confirmation prompt; any other close asks the
    ''' operator first.
    ''' </summary>
    Private Sub frmCommunications_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ForceCloseFromMainUI Then
            ' Teardown runs only when the port is open; if it is already closed, the connection
            ' flags are left as they are.
            If (SerialPort1.IsOpen = True) Then
                ' The checkbox is unchecked as well as AutopollEnable cleared below, so the screen
                ' shows polling as stopped.
                chkAutoPollEnable.CheckState = CheckState.Unchecked
                SerialPort1.DiscardOutBuffer()
                SerialPort1.DiscardInBuffer()
                SerialPort1.Dispose()
                SerialPort1.Close()
                ' Cleared so that no partial received text carries over into a later connection.
                rxBuff = ""
                CommPortStatus = False
                AutopollEnable = False
                ' The stop-bit choice is enabled again now that the port is shut.
                gbCommPortStopBit.Enabled = True
            End If
        Else
            Dim x As DialogResult

            x = MessageBox.Show("Exit Program, are you sure?", "Close Insight", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' Answering No cancels the close and leaves the port, polling and buffers untouched.
            If (x = Windows.Forms.DialogResult.No) Then
                e.Cancel = True
            Else


                ' Same teardown as the forced-close path; keep both blocks in step when changing
                ' either.
                If (SerialPort1.IsOpen = True) Then
                    chkAutoPollEnable.CheckState = CheckState.Unchecked
                    SerialPort1.DiscardOutBuffer()  'clear the serial port buffer
                    SerialPort1.DiscardInBuffer()
                    SerialPort1.Dispose()
                    SerialPort1.Close()
                    rxBuff = ""  'initialize the Rx buffer to null
                    CommPortStatus = False
                    AutopollEnable = False
                    gbCommPortStopBit.Enabled = True
                End If

            End If
        End If
    End Sub

End Class
