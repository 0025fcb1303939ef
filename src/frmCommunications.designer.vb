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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tmrCOM1_Connection_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.COMMS = New System.IO.Ports.SerialPort(Me.components)
        Me.tmrCOM1_Connection = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrStartUpDone = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMainLoopDelayed = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPortControl1 = New WindowsApplication1.SerialPortControl
        Me.SuspendLayout()
        '
        'tmrCOM1_Connection_Timer
        '
        Me.tmrCOM1_Connection_Timer.Enabled = True
        Me.tmrCOM1_Connection_Timer.Interval = 500
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'tmrStartUpDone
        '
        Me.tmrStartUpDone.Interval = 1000
        '
        'tmrMainLoopDelayed
        '
        '
        'SerialPortControl1
        '
        Me.SerialPortControl1.Location = New System.Drawing.Point(43, 22)
        Me.SerialPortControl1.Name = "SerialPortControl1"
        Me.SerialPortControl1.Size = New System.Drawing.Size(270, 130)
        Me.SerialPortControl1.TabIndex = 1
        '
        'frmCommunications
        '
        Me.ClientSize = New System.Drawing.Size(372, 186)
        Me.Controls.Add(Me.SerialPortControl1)
        Me.Name = "frmCommunications"
        Me.Text = "Commands"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrCOM1_Connection_Timer As System.Windows.Forms.Timer
    Friend WithEvents COMMS As System.IO.Ports.SerialPort
    Friend WithEvents tmrCOM1_Connection As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tmrStartUpDone As System.Windows.Forms.Timer
    Friend WithEvents tmrMainLoopDelayed As System.Windows.Forms.Timer
    Friend WithEvents SerialPortControl1 As WindowsApplication1.SerialPortControl
End Class
