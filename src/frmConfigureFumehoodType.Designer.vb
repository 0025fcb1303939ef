<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigureFumehoodType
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
        Me.pnl5000000046 = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'pnl5000000046
        '
        Me.pnl5000000046.Location = New System.Drawing.Point(12, 12)
        Me.pnl5000000046.Name = "pnl5000000046"
        Me.pnl5000000046.Size = New System.Drawing.Size(376, 150)
        Me.pnl5000000046.TabIndex = 0
        '
        'frmConfigureFumehoodType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 174)
        Me.Controls.Add(Me.pnl5000000046)
        Me.Name = "frmConfigureFumehoodType"
        Me.Text = "Configure Fume Hood Type"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnl5000000046 As System.Windows.Forms.Panel
End Class
