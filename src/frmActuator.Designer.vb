<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActuator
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
        Me.gbActuatorOverride = New System.Windows.Forms.GroupBox()
        Me.gbCtrlLimits = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'gbActuatorOverride
        '
        Me.gbActuatorOverride.Location = New System.Drawing.Point(12, 12)
        Me.gbActuatorOverride.Name = "gbActuatorOverride"
        Me.gbActuatorOverride.Size = New System.Drawing.Size(280, 150)
        Me.gbActuatorOverride.TabIndex = 0
        Me.gbActuatorOverride.TabStop = False
        Me.gbActuatorOverride.Text = "Actuator Override"
        '
        'gbCtrlLimits
        '
        Me.gbCtrlLimits.Location = New System.Drawing.Point(304, 12)
        Me.gbCtrlLimits.Name = "gbCtrlLimits"
        Me.gbCtrlLimits.Size = New System.Drawing.Size(280, 150)
        Me.gbCtrlLimits.TabIndex = 1
        Me.gbCtrlLimits.TabStop = False
        Me.gbCtrlLimits.Text = "Control Limits"
        '
        'frmActuator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 174)
        Me.Controls.Add(Me.gbCtrlLimits)
        Me.Controls.Add(Me.gbActuatorOverride)
        Me.Name = "frmActuator"
        Me.Text = "Actuator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbActuatorOverride As System.Windows.Forms.GroupBox
    Friend WithEvents gbCtrlLimits As System.Windows.Forms.GroupBox
End Class
