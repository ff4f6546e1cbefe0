<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmFTDone
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdNewIoq As System.Windows.Forms.Button
	Public WithEvents cmdFTagain As System.Windows.Forms.Button
	Public WithEvents cmdQuit As System.Windows.Forms.Button
	Public WithEvents lblIerr As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents lblLogFile As System.Windows.Forms.Label
	Public WithEvents lblFTDone As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFTDone))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdNewIoq = New System.Windows.Forms.Button
		Me.cmdFTagain = New System.Windows.Forms.Button
		Me.cmdQuit = New System.Windows.Forms.Button
		Me.lblIerr = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.lblLogFile = New System.Windows.Forms.Label
		Me.lblFTDone = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.cmdNewIoq.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNewIoq.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNewIoq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNewIoq.Location = New System.Drawing.Point(112, 121)
		Me.cmdNewIoq.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdNewIoq.Name = "cmdNewIoq"
		Me.cmdNewIoq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNewIoq.Size = New System.Drawing.Size(94, 40)
		Me.cmdNewIoq.TabIndex = 3
		Me.cmdNewIoq.Text = "Select new input"
		Me.cmdNewIoq.UseVisualStyleBackColor = False
		Me.cmdFTagain.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFTagain.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFTagain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFTagain.Location = New System.Drawing.Point(8, 121)
		Me.cmdFTagain.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdFTagain.Name = "cmdFTagain"
		Me.cmdFTagain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFTagain.Size = New System.Drawing.Size(94, 40)
		Me.cmdFTagain.TabIndex = 2
		Me.cmdFTagain.Text = "Redo transform"
		Me.cmdFTagain.UseVisualStyleBackColor = False
		Me.cmdQuit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdQuit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdQuit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdQuit.Location = New System.Drawing.Point(218, 121)
		Me.cmdQuit.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdQuit.Name = "cmdQuit"
		Me.cmdQuit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdQuit.Size = New System.Drawing.Size(94, 40)
		Me.cmdQuit.TabIndex = 1
		Me.cmdQuit.Text = "&Quit"
		Me.cmdQuit.UseVisualStyleBackColor = False
		Me.lblIerr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblIerr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIerr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIerr.Location = New System.Drawing.Point(8, 41)
		Me.lblIerr.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblIerr.Name = "lblIerr"
		Me.lblIerr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIerr.Size = New System.Drawing.Size(312, 18)
		Me.lblIerr.TabIndex = 6
		Me.lblIerr.Text = "Fourier transform completed successfully"
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(8, 170)
		Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(249, 18)
		Me.Label8.TabIndex = 5
		Me.Label8.Text = "Author: Jane Doe jane.doe@example.com 2016"
		Me.lblLogFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblLogFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLogFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLogFile.Location = New System.Drawing.Point(8, 65)
		Me.lblLogFile.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblLogFile.Name = "lblLogFile"
		Me.lblLogFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLogFile.Size = New System.Drawing.Size(312, 45)
		Me.lblLogFile.TabIndex = 4
		Me.lblLogFile.Text = "Log file: not defined"
		Me.lblFTDone.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblFTDone.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFTDone.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFTDone.ForeColor = System.Drawing.Color.Red
		Me.lblFTDone.Location = New System.Drawing.Point(8, 8)
		Me.lblFTDone.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblFTDone.Name = "lblFTDone"
		Me.lblFTDone.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFTDone.Size = New System.Drawing.Size(249, 34)
		Me.lblFTDone.TabIndex = 0
		Me.lblFTDone.Text = "Fourier transform completed"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(322, 197)
		Me.Controls.Add(cmdNewIoq)
		Me.Controls.Add(cmdFTagain)
		Me.Controls.Add(cmdQuit)
		Me.Controls.Add(lblIerr)
		Me.Controls.Add(Label8)
		Me.Controls.Add(lblLogFile)
		Me.Controls.Add(lblFTDone)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(5, 38)
		Me.Margin = New System.Windows.Forms.Padding(2)
		Me.Name = "frmFTDone"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "I2T: Fourier Transform Completed"
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
