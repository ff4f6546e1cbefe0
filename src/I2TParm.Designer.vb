<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class I2Tparm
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
	Public WithEvents cmdNewInput As System.Windows.Forms.Button
	Public WithEvents cmdAbout As System.Windows.Forms.Button
	Public WithEvents cmdHelp As System.Windows.Forms.Button
	Public WithEvents txtDeltaR As System.Windows.Forms.TextBox
	Public WithEvents txtRmax As System.Windows.Forms.TextBox
	Public WithEvents cmdFT As System.Windows.Forms.Button
	Public WithEvents txtOutputFile As System.Windows.Forms.TextBox
	Public WithEvents txtConst As System.Windows.Forms.TextBox
    Public WithEvents optLorch As System.Windows.Forms.RadioButton
    Public WithEvents optStep As System.Windows.Forms.RadioButton
    Public WithEvents fraMoq As System.Windows.Forms.GroupBox
	Public WithEvents txtT0Const As System.Windows.Forms.TextBox
	Public WithEvents txtQmax As System.Windows.Forms.TextBox
    Public WithEvents optPoint As System.Windows.Forms.RadioButton
    Public WithEvents optHist As System.Windows.Forms.RadioButton
    Public WithEvents fraDataType As System.Windows.Forms.GroupBox
	Public WithEvents cmdQuit As System.Windows.Forms.Button
	Public WithEvents lblInputFile As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents lblFTParTitle As System.Windows.Forms.Label
	Public WithEvents lblDeltaR As System.Windows.Forms.Label
	Public WithEvents lblRmax As System.Windows.Forms.Label
	Public WithEvents lblOutputFile As System.Windows.Forms.Label
	Public WithEvents lblConst As System.Windows.Forms.Label
	Public WithEvents lblT0Const As System.Windows.Forms.Label
	Public WithEvents lblQmax As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(I2Tparm))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdNewInput = New System.Windows.Forms.Button()
		Me.cmdAbout = New System.Windows.Forms.Button()
		Me.cmdHelp = New System.Windows.Forms.Button()
		Me.txtDeltaR = New System.Windows.Forms.TextBox()
		Me.txtRmax = New System.Windows.Forms.TextBox()
		Me.cmdFT = New System.Windows.Forms.Button()
		Me.txtOutputFile = New System.Windows.Forms.TextBox()
		Me.txtConst = New System.Windows.Forms.TextBox()
		Me.fraMoq = New System.Windows.Forms.GroupBox()
		Me.optLorch = New System.Windows.Forms.RadioButton()
		Me.optStep = New System.Windows.Forms.RadioButton()
		Me.txtT0Const = New System.Windows.Forms.TextBox()
		Me.txtQmax = New System.Windows.Forms.TextBox()
		Me.fraDataType = New System.Windows.Forms.GroupBox()
		Me.optPoint = New System.Windows.Forms.RadioButton()
		Me.optHist = New System.Windows.Forms.RadioButton()
		Me.cmdQuit = New System.Windows.Forms.Button()
		Me.lblInputFile = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.lblFTParTitle = New System.Windows.Forms.Label()
		Me.lblDeltaR = New System.Windows.Forms.Label()
		Me.lblRmax = New System.Windows.Forms.Label()
		Me.lblOutputFile = New System.Windows.Forms.Label()
		Me.lblConst = New System.Windows.Forms.Label()
		Me.lblT0Const = New System.Windows.Forms.Label()
		Me.lblQmax = New System.Windows.Forms.Label()
		Me.fraMoq.SuspendLayout()
		Me.fraDataType.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdNewInput
		'
		Me.cmdNewInput.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNewInput.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNewInput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNewInput.Location = New System.Drawing.Point(127, 358)
		Me.cmdNewInput.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdNewInput.Name = "cmdNewInput"
		Me.cmdNewInput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNewInput.Size = New System.Drawing.Size(92, 38)
		Me.cmdNewInput.TabIndex = 25
		Me.cmdNewInput.Text = "Select new input"
		Me.cmdNewInput.UseVisualStyleBackColor = False
		'
		'cmdAbout
		'
		Me.cmdAbout.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAbout.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAbout.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAbout.Location = New System.Drawing.Point(301, 358)
		Me.cmdAbout.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdAbout.Name = "cmdAbout"
		Me.cmdAbout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAbout.Size = New System.Drawing.Size(62, 38)
		Me.cmdAbout.TabIndex = 23
		Me.cmdAbout.Text = "&About"
		Me.cmdAbout.UseVisualStyleBackColor = False
		'
		'cmdHelp
		'
		Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHelp.Location = New System.Drawing.Point(229, 358)
		Me.cmdHelp.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdHelp.Name = "cmdHelp"
		Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHelp.Size = New System.Drawing.Size(62, 38)
		Me.cmdHelp.TabIndex = 21
		Me.cmdHelp.Text = "&Help"
		Me.cmdHelp.UseVisualStyleBackColor = False
		'
		'txtDeltaR
		'
		Me.txtDeltaR.AcceptsReturn = True
		Me.txtDeltaR.BackColor = System.Drawing.SystemColors.Window
		Me.txtDeltaR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDeltaR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDeltaR.Location = New System.Drawing.Point(135, 252)
		Me.txtDeltaR.Margin = New System.Windows.Forms.Padding(2)
		Me.txtDeltaR.MaxLength = 0
		Me.txtDeltaR.Name = "txtDeltaR"
		Me.txtDeltaR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDeltaR.Size = New System.Drawing.Size(76, 20)
		Me.txtDeltaR.TabIndex = 19
		Me.txtDeltaR.Text = "0.01"
		'
		'txtRmax
		'
		Me.txtRmax.AcceptsReturn = True
		Me.txtRmax.BackColor = System.Drawing.SystemColors.Window
		Me.txtRmax.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRmax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRmax.Location = New System.Drawing.Point(15, 252)
		Me.txtRmax.Margin = New System.Windows.Forms.Padding(2)
		Me.txtRmax.MaxLength = 0
		Me.txtRmax.Name = "txtRmax"
		Me.txtRmax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRmax.Size = New System.Drawing.Size(76, 20)
		Me.txtRmax.TabIndex = 17
		Me.txtRmax.Text = "10.0"
		'
		'cmdFT
		'
		Me.cmdFT.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFT.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFT.Location = New System.Drawing.Point(15, 358)
		Me.cmdFT.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdFT.Name = "cmdFT"
		Me.cmdFT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFT.Size = New System.Drawing.Size(101, 38)
		Me.cmdFT.TabIndex = 15
		Me.cmdFT.Text = "&Fourier Transform"
		Me.cmdFT.UseVisualStyleBackColor = False
		'
		'txtOutputFile
		'
		Me.txtOutputFile.AcceptsReturn = True
		Me.txtOutputFile.BackColor = System.Drawing.SystemColors.Window
		Me.txtOutputFile.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOutputFile.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOutputFile.Location = New System.Drawing.Point(15, 317)
		Me.txtOutputFile.Margin = New System.Windows.Forms.Padding(2)
		Me.txtOutputFile.MaxLength = 0
		Me.txtOutputFile.Name = "txtOutputFile"
		Me.txtOutputFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOutputFile.Size = New System.Drawing.Size(420, 20)
		Me.txtOutputFile.TabIndex = 14
		'
		'txtConst
		'
		Me.txtConst.AcceptsReturn = True
		Me.txtConst.BackColor = System.Drawing.SystemColors.Window
		Me.txtConst.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtConst.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtConst.Location = New System.Drawing.Point(262, 122)
		Me.txtConst.Margin = New System.Windows.Forms.Padding(2)
		Me.txtConst.MaxLength = 0
		Me.txtConst.Name = "txtConst"
		Me.txtConst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtConst.Size = New System.Drawing.Size(76, 20)
		Me.txtConst.TabIndex = 12
		Me.txtConst.Text = "0.0"
		'
		'fraMoq
		'
		Me.fraMoq.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.fraMoq.Controls.Add(Me.optLorch)
		Me.fraMoq.Controls.Add(Me.optStep)
		Me.fraMoq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMoq.Location = New System.Drawing.Point(15, 146)
		Me.fraMoq.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMoq.Name = "fraMoq"
		Me.fraMoq.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMoq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMoq.Size = New System.Drawing.Size(243, 58)
		Me.fraMoq.TabIndex = 8
		Me.fraMoq.TabStop = False
		Me.fraMoq.Text = "Modification Function"
		'
		'optLorch
		'
		Me.optLorch.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.optLorch.Checked = True
		Me.optLorch.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLorch.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optLorch.Location = New System.Drawing.Point(148, 24)
		Me.optLorch.Margin = New System.Windows.Forms.Padding(2)
		Me.optLorch.Name = "optLorch"
		Me.optLorch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLorch.Size = New System.Drawing.Size(75, 18)
		Me.optLorch.TabIndex = 10
		Me.optLorch.TabStop = True
		Me.optLorch.Text = "Lorch"
		Me.optLorch.UseVisualStyleBackColor = False
		'
		'optStep
		'
		Me.optStep.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.optStep.Cursor = System.Windows.Forms.Cursors.Default
		Me.optStep.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optStep.Location = New System.Drawing.Point(8, 24)
		Me.optStep.Margin = New System.Windows.Forms.Padding(2)
		Me.optStep.Name = "optStep"
		Me.optStep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optStep.Size = New System.Drawing.Size(94, 18)
		Me.optStep.TabIndex = 9
		Me.optStep.TabStop = True
		Me.optStep.Text = "Step"
		Me.optStep.UseVisualStyleBackColor = False
		'
		'txtT0Const
		'
		Me.txtT0Const.AcceptsReturn = True
		Me.txtT0Const.BackColor = System.Drawing.SystemColors.Window
		Me.txtT0Const.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtT0Const.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtT0Const.Location = New System.Drawing.Point(262, 252)
		Me.txtT0Const.Margin = New System.Windows.Forms.Padding(2)
		Me.txtT0Const.MaxLength = 0
		Me.txtT0Const.Name = "txtT0Const"
		Me.txtT0Const.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtT0Const.Size = New System.Drawing.Size(76, 20)
		Me.txtT0Const.TabIndex = 7
		'
		'txtQmax
		'
		Me.txtQmax.AcceptsReturn = True
		Me.txtQmax.BackColor = System.Drawing.SystemColors.Window
		Me.txtQmax.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtQmax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtQmax.Location = New System.Drawing.Point(262, 179)
		Me.txtQmax.Margin = New System.Windows.Forms.Padding(2)
		Me.txtQmax.MaxLength = 0
		Me.txtQmax.Name = "txtQmax"
		Me.txtQmax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtQmax.Size = New System.Drawing.Size(76, 20)
		Me.txtQmax.TabIndex = 4
		'
		'fraDataType
		'
		Me.fraDataType.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.fraDataType.Controls.Add(Me.optPoint)
		Me.fraDataType.Controls.Add(Me.optHist)
		Me.fraDataType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDataType.Location = New System.Drawing.Point(15, 73)
		Me.fraDataType.Margin = New System.Windows.Forms.Padding(2)
		Me.fraDataType.Name = "fraDataType"
		Me.fraDataType.Padding = New System.Windows.Forms.Padding(0)
		Me.fraDataType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraDataType.Size = New System.Drawing.Size(243, 58)
		Me.fraDataType.TabIndex = 1
		Me.fraDataType.TabStop = False
		Me.fraDataType.Text = "Input data type"
		'
		'optPoint
		'
		Me.optPoint.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.optPoint.Cursor = System.Windows.Forms.Cursors.Default
		Me.optPoint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPoint.Location = New System.Drawing.Point(148, 24)
		Me.optPoint.Margin = New System.Windows.Forms.Padding(2)
		Me.optPoint.Name = "optPoint"
		Me.optPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optPoint.Size = New System.Drawing.Size(75, 18)
		Me.optPoint.TabIndex = 3
		Me.optPoint.TabStop = True
		Me.optPoint.Text = "Point data"
		Me.optPoint.UseVisualStyleBackColor = False
		'
		'optHist
		'
		Me.optHist.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.optHist.Checked = True
		Me.optHist.Cursor = System.Windows.Forms.Cursors.Default
		Me.optHist.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optHist.Location = New System.Drawing.Point(8, 24)
		Me.optHist.Margin = New System.Windows.Forms.Padding(2)
		Me.optHist.Name = "optHist"
		Me.optHist.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optHist.Size = New System.Drawing.Size(136, 18)
		Me.optHist.TabIndex = 2
		Me.optHist.TabStop = True
		Me.optHist.Text = "Histogram data (t-o-f)"
		Me.optHist.UseVisualStyleBackColor = False
		'
		'cmdQuit
		'
		Me.cmdQuit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdQuit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdQuit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdQuit.Location = New System.Drawing.Point(373, 358)
		Me.cmdQuit.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdQuit.Name = "cmdQuit"
		Me.cmdQuit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdQuit.Size = New System.Drawing.Size(62, 38)
		Me.cmdQuit.TabIndex = 0
		Me.cmdQuit.Text = "&Quit"
		Me.cmdQuit.UseVisualStyleBackColor = False
		'
		'lblInputFile
		'
		Me.lblInputFile.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.lblInputFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInputFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputFile.Location = New System.Drawing.Point(15, 41)
		Me.lblInputFile.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblInputFile.Name = "lblInputFile"
		Me.lblInputFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInputFile.Size = New System.Drawing.Size(392, 18)
		Me.lblInputFile.TabIndex = 24
		Me.lblInputFile.Text = "Input i(Q) file: not defined"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(15, 407)
		Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(249, 35)
		Me.Label8.TabIndex = 22
		Me.Label8.Text = "Author: Sam Sample sam.sample@lab.example " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version2 2016"
		'
		'lblFTParTitle
		'
		Me.lblFTParTitle.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.lblFTParTitle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFTParTitle.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFTParTitle.ForeColor = System.Drawing.Color.Red
		Me.lblFTParTitle.Location = New System.Drawing.Point(15, 8)
		Me.lblFTParTitle.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblFTParTitle.Name = "lblFTParTitle"
		Me.lblFTParTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFTParTitle.Size = New System.Drawing.Size(308, 34)
		Me.lblFTParTitle.TabIndex = 20
		Me.lblFTParTitle.Text = "Parameters for Fourier Transform"
		'
		'lblDeltaR
		'
		Me.lblDeltaR.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.lblDeltaR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDeltaR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDeltaR.Location = New System.Drawing.Point(135, 228)
		Me.lblDeltaR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblDeltaR.Name = "lblDeltaR"
		Me.lblDeltaR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDeltaR.Size = New System.Drawing.Size(94, 18)
		Me.lblDeltaR.TabIndex = 18
		Me.lblDeltaR.Text = "delta-r:"
		'
		'lblRmax
		'
		Me.lblRmax.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.lblRmax.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRmax.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRmax.Location = New System.Drawing.Point(15, 228)
		Me.lblRmax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblRmax.Name = "lblRmax"
		Me.lblRmax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRmax.Size = New System.Drawing.Size(88, 18)
		Me.lblRmax.TabIndex = 16
		Me.lblRmax.Text = "r-max:"
		'
		'lblOutputFile
		'
		Me.lblOutputFile.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.lblOutputFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOutputFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOutputFile.Location = New System.Drawing.Point(15, 292)
		Me.lblOutputFile.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblOutputFile.Name = "lblOutputFile"
		Me.lblOutputFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOutputFile.Size = New System.Drawing.Size(69, 18)
		Me.lblOutputFile.TabIndex = 13
		Me.lblOutputFile.Text = "Output File:"
		'
		'lblConst
		'
		Me.lblConst.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.lblConst.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblConst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConst.Location = New System.Drawing.Point(262, 81)
		Me.lblConst.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblConst.Name = "lblConst"
		Me.lblConst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblConst.Size = New System.Drawing.Size(173, 34)
		Me.lblConst.TabIndex = 11
		Me.lblConst.Text = "Constant to subtract from i(Q):"
		'
		'lblT0Const
		'
		Me.lblT0Const.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.lblT0Const.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblT0Const.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblT0Const.Location = New System.Drawing.Point(262, 228)
		Me.lblT0Const.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblT0Const.Name = "lblT0Const"
		Me.lblT0Const.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblT0Const.Size = New System.Drawing.Size(173, 18)
		Me.lblT0Const.TabIndex = 6
		Me.lblT0Const.Text = "T0(r) constant:"
		'
		'lblQmax
		'
		Me.lblQmax.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.lblQmax.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblQmax.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblQmax.Location = New System.Drawing.Point(262, 154)
		Me.lblQmax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblQmax.Name = "lblQmax"
		Me.lblQmax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblQmax.Size = New System.Drawing.Size(39, 18)
		Me.lblQmax.TabIndex = 5
		Me.lblQmax.Text = "Qmax:"
		'
		'I2Tparm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
		Me.ClientSize = New System.Drawing.Size(448, 453)
		Me.Controls.Add(Me.cmdNewInput)
		Me.Controls.Add(Me.cmdAbout)
		Me.Controls.Add(Me.cmdHelp)
		Me.Controls.Add(Me.txtDeltaR)
		Me.Controls.Add(Me.txtRmax)
		Me.Controls.Add(Me.cmdFT)
		Me.Controls.Add(Me.txtOutputFile)
		Me.Controls.Add(Me.txtConst)
		Me.Controls.Add(Me.fraMoq)
		Me.Controls.Add(Me.txtT0Const)
		Me.Controls.Add(Me.txtQmax)
		Me.Controls.Add(Me.fraDataType)
		Me.Controls.Add(Me.cmdQuit)
		Me.Controls.Add(Me.lblInputFile)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.lblFTParTitle)
		Me.Controls.Add(Me.lblDeltaR)
		Me.Controls.Add(Me.lblRmax)
		Me.Controls.Add(Me.lblOutputFile)
		Me.Controls.Add(Me.lblConst)
		Me.Controls.Add(Me.lblT0Const)
		Me.Controls.Add(Me.lblQmax)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(5, 38)
		Me.Margin = New System.Windows.Forms.Padding(2)
		Me.Name = "I2Tparm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "I2T: Fourier Transform i(Q)"
		Me.fraMoq.ResumeLayout(False)
		Me.fraDataType.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
