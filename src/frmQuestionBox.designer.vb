<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuestionBox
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
        Me.lblTextToDisplay = New System.Windows.Forms.Label
        Me.cmdAnswer1 = New System.Windows.Forms.Button
        Me.cmdAnswer2 = New System.Windows.Forms.Button
        Me.cmdAnswer3 = New System.Windows.Forms.Button
        Me.cmdAnswer4 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTextToDisplay
        '
        Me.lblTextToDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTextToDisplay.Location = New System.Drawing.Point(48, 28)
        Me.lblTextToDisplay.Name = "lblTextToDisplay"
        Me.lblTextToDisplay.Size = New System.Drawing.Size(480, 104)
        Me.lblTextToDisplay.TabIndex = 0
        Me.lblTextToDisplay.Text = "Line 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Li" & _
            "ne 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line 6"
        Me.lblTextToDisplay.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdAnswer1
        '
        Me.cmdAnswer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnswer1.Location = New System.Drawing.Point(64, 144)
        Me.cmdAnswer1.Name = "cmdAnswer1"
        Me.cmdAnswer1.Size = New System.Drawing.Size(108, 24)
        Me.cmdAnswer1.TabIndex = 1
        Me.cmdAnswer1.Text = "Button1"
        Me.cmdAnswer1.UseVisualStyleBackColor = True
        '
        'cmdAnswer2
        '
        Me.cmdAnswer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnswer2.Location = New System.Drawing.Point(176, 144)
        Me.cmdAnswer2.Name = "cmdAnswer2"
        Me.cmdAnswer2.Size = New System.Drawing.Size(108, 24)
        Me.cmdAnswer2.TabIndex = 2
        Me.cmdAnswer2.Text = "Button2"
        Me.cmdAnswer2.UseVisualStyleBackColor = True
        '
        'cmdAnswer3
        '
        Me.cmdAnswer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnswer3.Location = New System.Drawing.Point(288, 144)
        Me.cmdAnswer3.Name = "cmdAnswer3"
        Me.cmdAnswer3.Size = New System.Drawing.Size(108, 24)
        Me.cmdAnswer3.TabIndex = 3
        Me.cmdAnswer3.Text = "Button3"
        Me.cmdAnswer3.UseVisualStyleBackColor = True
        '
        'cmdAnswer4
        '
        Me.cmdAnswer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnswer4.Location = New System.Drawing.Point(400, 144)
        Me.cmdAnswer4.Name = "cmdAnswer4"
        Me.cmdAnswer4.Size = New System.Drawing.Size(108, 24)
        Me.cmdAnswer4.TabIndex = 4
        Me.cmdAnswer4.Text = "Button4"
        Me.cmdAnswer4.UseVisualStyleBackColor = True
        '
        'frmQuestionBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 188)
        Me.Controls.Add(Me.cmdAnswer4)
        Me.Controls.Add(Me.cmdAnswer3)
        Me.Controls.Add(Me.cmdAnswer2)
        Me.Controls.Add(Me.cmdAnswer1)
        Me.Controls.Add(Me.lblTextToDisplay)
        Me.Name = "frmQuestionBox"
        Me.Text = "frmQuestionBox"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTextToDisplay As System.Windows.Forms.Label
    Friend WithEvents cmdAnswer1 As System.Windows.Forms.Button
    Friend WithEvents cmdAnswer2 As System.Windows.Forms.Button
    Friend WithEvents cmdAnswer3 As System.Windows.Forms.Button
    Friend WithEvents cmdAnswer4 As System.Windows.Forms.Button
End Class
