<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlarms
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
        Me.gbActuatorFaultAlarmSettings = New System.Windows.Forms.GroupBox()
        Me.gbRebeep = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'gbActuatorFaultAlarmSettings
        '
        Me.gbActuatorFaultAlarmSettings.Location = New System.Drawing.Point(12, 12)
        Me.gbActuatorFaultAlarmSettings.Name = "gbActuatorFaultAlarmSettings"
        Me.gbActuatorFaultAlarmSettings.Size = New System.Drawing.Size(280, 150)
        Me.gbActuatorFaultAlarmSettings.TabIndex = 0
        Me.gbActuatorFaultAlarmSettings.TabStop = False
        Me.gbActuatorFaultAlarmSettings.Text = "Actuator Fault Alarm"
        '
        'gbRebeep
        '
        Me.gbRebeep.Location = New System.Drawing.Point(304, 12)
        Me.gbRebeep.Name = "gbRebeep"
        Me.gbRebeep.Size = New System.Drawing.Size(280, 150)
        Me.gbRebeep.TabIndex = 1
        Me.gbRebeep.TabStop = False
        Me.gbRebeep.Text = "Re-Beep"
        '
        'frmAlarms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 174)
        Me.Controls.Add(Me.gbRebeep)
        Me.Controls.Add(Me.gbActuatorFaultAlarmSettings)
        Me.Name = "frmAlarms"
        Me.Text = "Alarms"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbActuatorFaultAlarmSettings As System.Windows.Forms.GroupBox
    Friend WithEvents gbRebeep As System.Windows.Forms.GroupBox
End Class
