<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAoConfig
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.pnlAnalogOutputSelect = New System.Windows.Forms.Panel()
        Me.cmboAnalogOutputSelect = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PanelAoConfigConfigParms1 = New System.Windows.Forms.Panel()
        Me.PanelAoConfigConfigParms2 = New System.Windows.Forms.Panel()
        Me.pnlAnalogOutputSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(424, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'pnlAnalogOutputSelect
        '
        Me.pnlAnalogOutputSelect.Controls.Add(Me.cmboAnalogOutputSelect)
        Me.pnlAnalogOutputSelect.Location = New System.Drawing.Point(12, 30)
        Me.pnlAnalogOutputSelect.Name = "pnlAnalogOutputSelect"
        Me.pnlAnalogOutputSelect.Size = New System.Drawing.Size(400, 36)
        Me.pnlAnalogOutputSelect.TabIndex = 1
        '
        'cmboAnalogOutputSelect
        '
        Me.cmboAnalogOutputSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboAnalogOutputSelect.FormattingEnabled = True
        Me.cmboAnalogOutputSelect.Items.AddRange(New Object() {"Analog Output 1 (AO-1)", "Analog Output 2 (AO-2)"})
        Me.cmboAnalogOutputSelect.Location = New System.Drawing.Point(4, 8)
        Me.cmboAnalogOutputSelect.Name = "cmboAnalogOutputSelect"
        Me.cmboAnalogOutputSelect.Size = New System.Drawing.Size(200, 21)
        Me.cmboAnalogOutputSelect.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 13)
        Me.Label16.TabIndex = 2
        '
        'PanelAoConfigConfigParms1
        '
        Me.PanelAoConfigConfigParms1.Location = New System.Drawing.Point(12, 92)
        Me.PanelAoConfigConfigParms1.Name = "PanelAoConfigConfigParms1"
        Me.PanelAoConfigConfigParms1.Size = New System.Drawing.Size(400, 100)
        Me.PanelAoConfigConfigParms1.TabIndex = 3
        '
        'PanelAoConfigConfigParms2
        '
        Me.PanelAoConfigConfigParms2.Location = New System.Drawing.Point(12, 198)
        Me.PanelAoConfigConfigParms2.Name = "PanelAoConfigConfigParms2"
        Me.PanelAoConfigConfigParms2.Size = New System.Drawing.Size(400, 100)
        Me.PanelAoConfigConfigParms2.TabIndex = 4
        '
        'frmAoConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 310)
        Me.Controls.Add(Me.PanelAoConfigConfigParms2)
        Me.Controls.Add(Me.PanelAoConfigConfigParms1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.pnlAnalogOutputSelect)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmAoConfig"
        Me.Text = "Analog Output Configuration"
        Me.pnlAnalogOutputSelect.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents pnlAnalogOutputSelect As System.Windows.Forms.Panel
    Friend WithEvents cmboAnalogOutputSelect As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PanelAoConfigConfigParms1 As System.Windows.Forms.Panel
    Friend WithEvents PanelAoConfigConfigParms2 As System.Windows.Forms.Panel
End Class
