<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputFile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public cdlSelectFileOpen As System.Windows.Forms.OpenFileDialog
    Public WithEvents cmdSelectFile As System.Windows.Forms.Button
    Public WithEvents opt3Col As System.Windows.Forms.RadioButton
    Public WithEvents opt2Col As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdAbout As System.Windows.Forms.Button
    Public WithEvents cmdReadFile As System.Windows.Forms.Button
    Public WithEvents cmdQuit As System.Windows.Forms.Button
    Public WithEvents lblInputFileName As System.Windows.Forms.Label
    Public WithEvents lblInputFile As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInputFile))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cdlSelectFileOpen = New System.Windows.Forms.OpenFileDialog
        Me.cmdSelectFile = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.opt3Col = New System.Windows.Forms.RadioButton
        Me.opt2Col = New System.Windows.Forms.RadioButton
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdAbout = New System.Windows.Forms.Button
        Me.cmdReadFile = New System.Windows.Forms.Button
        Me.cmdQuit = New System.Windows.Forms.Button
        Me.lblInputFileName = New System.Windows.Forms.Label
        Me.lblInputFile = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSelectFile
        '
        Me.cmdSelectFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelectFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelectFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectFile.Location = New System.Drawing.Point(8, 41)
        Me.cmdSelectFile.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cmdSelectFile.Name = "cmdSelectFile"
        Me.cmdSelectFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelectFile.Size = New System.Drawing.Size(136, 26)
        Me.cmdSelectFile.TabIndex = 9
        Me.cmdSelectFile.Text = "&Select File"
        Me.cmdSelectFile.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame1.Controls.Add(Me.opt3Col)
        Me.Frame1.Controls.Add(Me.opt2Col)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 138)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(286, 81)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Does input file contain errors?"
        '
        'opt3Col
        '
        Me.opt3Col.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.opt3Col.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt3Col.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt3Col.Location = New System.Drawing.Point(8, 49)
        Me.opt3Col.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.opt3Col.Name = "opt3Col"
        Me.opt3Col.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt3Col.Size = New System.Drawing.Size(219, 18)
        Me.opt3Col.TabIndex = 8
        Me.opt3Col.TabStop = True
        Me.opt3Col.Text = "File contains errors (3 columns)"
        Me.opt3Col.UseVisualStyleBackColor = False
        '
        'opt2Col
        '
        Me.opt2Col.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.opt2Col.Checked = True
        Me.opt2Col.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt2Col.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt2Col.Location = New System.Drawing.Point(8, 24)
        Me.opt2Col.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.opt2Col.Name = "opt2Col"
        Me.opt2Col.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt2Col.Size = New System.Drawing.Size(219, 18)
        Me.opt2Col.TabIndex = 7
        Me.opt2Col.TabStop = True
        Me.opt2Col.Text = "File does not contain errors (2 columns)"
        Me.opt2Col.UseVisualStyleBackColor = False
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Location = New System.Drawing.Point(82, 236)
        Me.cmdHelp.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(62, 38)
        Me.cmdHelp.TabIndex = 5
        Me.cmdHelp.Text = "&Help"
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'cmdAbout
        '
        Me.cmdAbout.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAbout.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAbout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAbout.Location = New System.Drawing.Point(158, 236)
        Me.cmdAbout.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAbout.Size = New System.Drawing.Size(62, 38)
        Me.cmdAbout.TabIndex = 3
        Me.cmdAbout.Text = "&About"
        Me.cmdAbout.UseVisualStyleBackColor = False
        '
        'cmdReadFile
        '
        Me.cmdReadFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReadFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReadFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReadFile.Location = New System.Drawing.Point(8, 236)
        Me.cmdReadFile.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cmdReadFile.Name = "cmdReadFile"
        Me.cmdReadFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReadFile.Size = New System.Drawing.Size(62, 38)
        Me.cmdReadFile.TabIndex = 2
        Me.cmdReadFile.Text = " &Read File"
        Me.cmdReadFile.UseVisualStyleBackColor = False
        '
        'cmdQuit
        '
        Me.cmdQuit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQuit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQuit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQuit.Location = New System.Drawing.Point(232, 236)
        Me.cmdQuit.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cmdQuit.Name = "cmdQuit"
        Me.cmdQuit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQuit.Size = New System.Drawing.Size(62, 38)
        Me.cmdQuit.TabIndex = 1
        Me.cmdQuit.Text = "&Quit"
        Me.cmdQuit.UseVisualStyleBackColor = False
        '
        'lblInputFileName
        '
        Me.lblInputFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblInputFileName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputFileName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputFileName.Location = New System.Drawing.Point(8, 91)
        Me.lblInputFileName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblInputFileName.Name = "lblInputFileName"
        Me.lblInputFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputFileName.Size = New System.Drawing.Size(286, 45)
        Me.lblInputFileName.TabIndex = 11
        Me.lblInputFileName.Text = "not selected"
        '
        'lblInputFile
        '
        Me.lblInputFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblInputFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputFile.Location = New System.Drawing.Point(8, 73)
        Me.lblInputFile.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblInputFile.Name = "lblInputFile"
        Me.lblInputFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputFile.Size = New System.Drawing.Size(212, 18)
        Me.lblInputFile.TabIndex = 10
        Me.lblInputFile.Text = "Input i(Q) file:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 285)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(249, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Author: Jane Doe jane.doe@lab.example " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version2 2016"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(256, 26)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Input file containing i(Q) data"
        '
        'frmInputFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(302, 328)
        Me.Controls.Add(Me.cmdSelectFile)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.cmdReadFile)
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.lblInputFileName)
        Me.Controls.Add(Me.lblInputFile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 38)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "frmInputFile"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "I2T: Fourier Transfrom i(Q)"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
