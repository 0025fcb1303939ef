<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEncodeDecodeDataFile
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents btnEncodeDataFile As System.Windows.Forms.Button
	Friend WithEvents btnDecodeDataFile As System.Windows.Forms.Button
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Friend WithEvents txtLineIn As System.Windows.Forms.TextBox
	Friend WithEvents txtLineOut As System.Windows.Forms.TextBox
	Friend WithEvents lblLineIn As System.Windows.Forms.Label
	Friend WithEvents lblLineOut As System.Windows.Forms.Label
	Friend WithEvents btnDecodeDataLine As System.Windows.Forms.Button
	Friend WithEvents btnEncodeDataLine As System.Windows.Forms.Button
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnEncodeDataFile = New System.Windows.Forms.Button
        Me.btnDecodeDataFile = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.txtLineIn = New System.Windows.Forms.TextBox
        Me.txtLineOut = New System.Windows.Forms.TextBox
        Me.lblLineIn = New System.Windows.Forms.Label
        Me.lblLineOut = New System.Windows.Forms.Label
        Me.btnDecodeDataLine = New System.Windows.Forms.Button
        Me.btnEncodeDataLine = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnEncodeDataFile
        '
        Me.btnEncodeDataFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEncodeDataFile.Location = New System.Drawing.Point(124, 68)
        Me.btnEncodeDataFile.Name = "btnEncodeDataFile"
        Me.btnEncodeDataFile.Size = New System.Drawing.Size(180, 32)
        Me.btnEncodeDataFile.TabIndex = 0
        Me.btnEncodeDataFile.Text = "Encode Data File"
        Me.btnEncodeDataFile.UseVisualStyleBackColor = True
        '
        'btnDecodeDataFile
        '
        Me.btnDecodeDataFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecodeDataFile.Location = New System.Drawing.Point(124, 112)
        Me.btnDecodeDataFile.Name = "btnDecodeDataFile"
        Me.btnDecodeDataFile.Size = New System.Drawing.Size(180, 32)
        Me.btnDecodeDataFile.TabIndex = 1
        Me.btnDecodeDataFile.Text = "Decode Data File"
        Me.btnDecodeDataFile.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txtLineIn
        '
        Me.txtLineIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLineIn.Location = New System.Drawing.Point(112, 288)
        Me.txtLineIn.Name = "txtLineIn"
        Me.txtLineIn.Size = New System.Drawing.Size(976, 23)
        Me.txtLineIn.TabIndex = 2
        '
        'txtLineOut
        '
        Me.txtLineOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLineOut.Location = New System.Drawing.Point(112, 388)
        Me.txtLineOut.Name = "txtLineOut"
        Me.txtLineOut.Size = New System.Drawing.Size(976, 23)
        Me.txtLineOut.TabIndex = 4
        '
        'lblLineIn
        '
        Me.lblLineIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineIn.Location = New System.Drawing.Point(20, 288)
        Me.lblLineIn.Name = "lblLineIn"
        Me.lblLineIn.Size = New System.Drawing.Size(92, 20)
        Me.lblLineIn.TabIndex = 3
        Me.lblLineIn.Text = "Line:"
        Me.lblLineIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLineOut
        '
        Me.lblLineOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineOut.Location = New System.Drawing.Point(20, 388)
        Me.lblLineOut.Name = "lblLineOut"
        Me.lblLineOut.Size = New System.Drawing.Size(92, 20)
        Me.lblLineOut.TabIndex = 5
        Me.lblLineOut.Text = "Result:"
        Me.lblLineOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnDecodeDataLine
        '
        Me.btnDecodeDataLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecodeDataLine.Location = New System.Drawing.Point(600, 316)
        Me.btnDecodeDataLine.Name = "btnDecodeDataLine"
        Me.btnDecodeDataLine.Size = New System.Drawing.Size(88, 32)
        Me.btnDecodeDataLine.TabIndex = 7
        Me.btnDecodeDataLine.Text = "Decode"
        Me.btnDecodeDataLine.UseVisualStyleBackColor = True
        '
        'btnEncodeDataLine
        '
        Me.btnEncodeDataLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEncodeDataLine.Location = New System.Drawing.Point(508, 316)
        Me.btnEncodeDataLine.Name = "btnEncodeDataLine"
        Me.btnEncodeDataLine.Size = New System.Drawing.Size(88, 32)
        Me.btnEncodeDataLine.TabIndex = 6
        Me.btnEncodeDataLine.Text = "Encode"
        Me.btnEncodeDataLine.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(332, 176)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmEncodeDecodeDataFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(419, 207)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnDecodeDataLine)
        Me.Controls.Add(Me.btnEncodeDataLine)
        Me.Controls.Add(Me.lblLineOut)
        Me.Controls.Add(Me.txtLineOut)
        Me.Controls.Add(Me.lblLineIn)
        Me.Controls.Add(Me.txtLineIn)
        Me.Controls.Add(Me.btnDecodeDataFile)
        Me.Controls.Add(Me.btnEncodeDataFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmEncodeDecodeDataFile"
        Me.Text = "Encode / Decode Data File"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
