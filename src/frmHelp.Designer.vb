<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmHelp
	Inherits System.Windows.Forms.Form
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
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents lblVersion As System.Windows.Forms.Label
	Public WithEvents lblAuthor As System.Windows.Forms.Label
	Public WithEvents lblProg As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelp))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.cmdOK = New System.Windows.Forms.Button
		Me.lblVersion = New System.Windows.Forms.Label
		Me.lblAuthor = New System.Windows.Forms.Label
		Me.lblProg = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Picture1.BackColor = System.Drawing.SystemColors.Control
		Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
		Me.Picture1.Location = New System.Drawing.Point(185, 8)
		Me.Picture1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(48, 51)
		Me.Picture1.TabIndex = 4
		Me.Picture1.TabStop = False
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Location = New System.Drawing.Point(388, 8)
		Me.cmdOK.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(62, 26)
		Me.cmdOK.TabIndex = 3
		Me.cmdOK.Text = "&OK"
		Me.cmdOK.UseVisualStyleBackColor = False
		Me.lblVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVersion.Location = New System.Drawing.Point(8, 65)
		Me.lblVersion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblVersion.Name = "lblVersion"
		Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVersion.Size = New System.Drawing.Size(200, 18)
		Me.lblVersion.TabIndex = 2
		Me.lblVersion.Text = "version 2.0"
		Me.lblAuthor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblAuthor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAuthor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAuthor.Location = New System.Drawing.Point(8, 32)
		Me.lblAuthor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblAuthor.Name = "lblAuthor"
		Me.lblAuthor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAuthor.Size = New System.Drawing.Size(210, 30)
		Me.lblAuthor.TabIndex = 1
		Me.lblAuthor.Text = "Author: Jane Doe " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "jane.doe@example.com"
		Me.lblProg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblProg.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProg.Location = New System.Drawing.Point(8, 8)
		Me.lblProg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblProg.Name = "lblProg"
		Me.lblProg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProg.Size = New System.Drawing.Size(200, 18)
		Me.lblProg.TabIndex = 0
		Me.lblProg.Text = "I2T: Fourier transform i(Q)"
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 91)
		Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(451, 97)
		Me.Label1.TabIndex = 5
		Me.Label1.Text = resources.GetString("Label1.Text")
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(470, 193)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Picture1)
		Me.Controls.Add(cmdOK)
		Me.Controls.Add(lblVersion)
		Me.Controls.Add(lblAuthor)
		Me.Controls.Add(lblProg)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(5, 38)
		Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.Name = "frmHelp"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "I2T Help"
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
