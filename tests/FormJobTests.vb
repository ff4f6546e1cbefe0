<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The forms are the program's default instances, as its own code calls them. Each test shows
' them and closes them again, so that one test's windows do not stand in the next one's.
Public Class FormJobTests
    Implements IDisposable

    ''' <summary>
    ''' Returns the project's default form instances, the same objects the program's own code calls,
    ''' so each test drives exactly the windows the program would.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.I2T.My.MyProject.MyForms
        Get
            Return Global.I2T.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' OnCreateMainForm is protected in the application base class, so a subclass is needed to call
    ''' it; this sets MainForm without starting the message loop.
    ''' </summary>
    Private Class StartOfTheProgram
        Inherits Global.I2T.My.MyApplication

        Public Function FirstWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' xUnit disposes this class after each test. Closing a shown default form disposes it, and
    ''' My.Forms answers a disposed form with a new instance, so the next test starts from freshly
    ''' loaded windows.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In New Form() {Forms.frmInputFile, Forms.I2Tparm, Forms.frmFTDone, Forms.frmHelp}
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub Start_MainFormIsTheInputWindow_AndItLoads()
        ' Checking that the startup code's main form is the default frmInputFile ties the Quit
        ' tests below to the window whose closing ends the program.
        Dim first As Form = New StartOfTheProgram().FirstWindow()

        Assert.Same(Forms.frmInputFile, first)
        first.Show()
        Assert.True(Forms.frmInputFile.Visible)
        Assert.Equal("I2T: Fourier Transfrom i(Q)", Forms.frmInputFile.Text)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub HelpAndAbout_OpenTheHelpWindowWithItsText(ByVal help As Boolean)
        Forms.frmInputFile.Show()
        If help Then Forms.frmInputFile.cmdHelp.PerformClick() Else Forms.frmInputFile.cmdAbout.PerformClick()

        Assert.True(Forms.frmHelp.Visible)
        Assert.Equal("I2T Help", Forms.frmHelp.Text)
        Assert.Contains("i2t_for.err", Forms.frmHelp.Label1.Text)
    End Sub

    <Theory>
    <InlineData(2, "3.5", 0, "optPoint")>
    <InlineData(3, "0", 1, "optHist")>
    Public Sub ReadFile_FillsThePointsAndOpensTheParameters(ByVal columns As Short, ByVal lastIoq As String, ByVal hist As Short, ByVal dataType As String)
        Dim d As String = NewFolder()
        ' With three columns each line gets a third field, such as "0.5 7.5 0.01"; Q and i(Q) are
        ' still expected from the first two fields.
        Dim err As String = If(columns = 3, " 0.01", "")
        File.WriteAllLines(d & "sample.dat", New String() {"0.5 7.5" & err, "1.0 5.5" & err, "1.5 4.5" & err, "2.0 " & lastIoq & err})
        ' These module variables are set directly in place of choosing the file in the window;
        ' ofile is the output name the parameters window is expected to offer.
        inputfile = d & "sample.dat"
        ofile = "sample.tor"

        Forms.frmInputFile.Show()
        Forms.frmInputFile.opt3Col.Checked = (columns = 3)
        Forms.frmInputFile.opt2Col.Checked = (columns = 2)
        Forms.frmInputFile.cmdReadFile.PerformClick()

        ' The arrays are read from index 1. From Q = 0.5 to 2.0, Qmax_input is expected to be the
        ' last Q, 2.0, and dQ the spacing, 0.5; ihist is expected to be 1 for three columns and 0
        ' for two.
        Assert.Equal(4, npts)
        Assert.Equal(New Double() {0.5, 1.0, 1.5, 2.0}, New Double() {Q(1), Q(2), Q(3), Q(4)})
        Assert.Equal(New Double() {7.5, 5.5, 4.5, Val(lastIoq)}, New Double() {ioq(1), ioq(2), ioq(3), ioq(4)})
        Assert.Equal(2.0, Qmax_input)
        Assert.Equal(0.5, dQ)
        Assert.Equal(hist, ihist)
        Assert.False(Forms.frmInputFile.Visible)
        Assert.True(Forms.I2Tparm.Visible)
        Assert.Equal("sample.tor", Forms.I2Tparm.txtOutputFile.Text)
        Assert.Equal("2", Forms.I2Tparm.txtQmax.Text)
        Assert.True(CType(Forms.I2Tparm.fraDataType.Controls(dataType), RadioButton).Checked)
    End Sub

    ' A file longer than the 3000 points that the arrays first hold is read to its end.
    <Fact>
    Public Sub ReadFile_ReadsMoreThan3000Points()
        Dim d As String = NewFolder()
        File.WriteAllLines(d & "long.dat", Enumerable.Range(1, 3500).Select(Function(k) k & " 1.5"))
        inputfile = d & "long.dat"

        Forms.frmInputFile.Show()
        Forms.frmInputFile.opt2Col.Checked = True
        Forms.frmInputFile.cmdReadFile.PerformClick()

        Assert.Equal(3500, npts)
        Assert.Equal(3500.0, Qmax_input)
        Assert.True(Forms.I2Tparm.Visible)
    End Sub

    <Fact>
    Public Sub SelectNewInput_BringsTheInputWindowBack()
        ' The instance is kept in a variable because cmdNewInput disposes it, after which
        ' Forms.I2Tparm would give a new instance.
        Dim parms As I2Tparm = Forms.I2Tparm
        parms.Show()
        parms.cmdNewInput.PerformClick()

        Assert.True(Forms.frmInputFile.Visible)
        Assert.True(parms.IsDisposed)
    End Sub

    <Fact>
    Public Sub FourierTransform_WritesTheParameterAndBatchFiles()
        Dim d As String = NewFolder()
        File.WriteAllText(d & "sample.dat", "0.5 1.0" & vbCrLf & "25 0.5" & vbCrLf)
        inputfile = d & "sample.dat"
        ifilepath = d
        ofile = "sample.tor"
        ' Module state that reading a file would otherwise set; ihist 0 gives the point data type
        ' written below.
        Qmax_input = 25
        dQ = 0.02
        ihist = 0

        Forms.I2Tparm.Show()
        Forms.I2Tparm.optStep.Checked = True
        Forms.I2Tparm.txtT0Const.Text = "0.5"
        Forms.I2Tparm.cmdFT.PerformClick()

        ' The line order matches what the i2t_for stub reads by index. The output line joins the
        ' data folder, which already ends in "/", with "\sample.tor". rmax and delta-r are not set
        ' by the test, so they come from the parameters window itself.
        Assert.Equal(New String() {
            "! Input and output filenames follow",
            d & "sample.dat",
            d & "\sample.tor",
            "0  ! Data type: Point",
            "0  ! i(Q) Constant",
            "0  ! iMopt modification function: Step",
            "25  ! Qmax",
            "0.5  ! T0 constant",
            "10  ! rmax",
            "0.01  ! delta-r"}, File.ReadAllLines(d & "i2t_vb.par"))
        Dim exeDir As String = Global.I2T.My.Application.Info.DirectoryPath
        ' The batch file goes in the program's folder, not the data folder: it changes to the data
        ' folder with cd /d and runs i2t_for.exe by full path, the line forms the cmd stub
        ' handles.
        Assert.Equal(New String() {"prompt $g", "cd /d """ & d & """", """" & exeDir & "\i2t_for.exe"""},
                     File.ReadAllLines(Path.Combine(exeDir, "i2t_vb.bat")))
        Assert.True(Forms.frmFTDone.Visible)
    End Sub

    <Theory>
    <InlineData("0", "Fourier transform completed successfully")>
    <InlineData("1", "An error occurred during the Fourier transform")>
    <InlineData(Nothing, "Error file not found")>
    Public Sub FTDone_ReportsWhatTheErrorFileSays(ByVal ierr As String, ByVal message As String)
        ifilepath = NewFolder()
        ' The first line of i2t_for.err holds the status code; when ierr is Nothing no file is
        ' written, which covers the missing-file message.
        If ierr IsNot Nothing Then File.WriteAllText(ifilepath & "i2t_for.err", ierr & vbLf & "message" & vbLf)

        Forms.frmFTDone.Show()

        Assert.Equal(message, Forms.frmFTDone.lblIerr.Text)
    End Sub

    <Fact>
    Public Sub FTDone_RedoTransform_BringsTheParametersBack()
        ifilepath = NewFolder()
        Dim done As frmFTDone = Forms.frmFTDone
        done.Show()
        done.cmdFTagain.PerformClick()

        Assert.True(Forms.I2Tparm.Visible)
        Assert.True(done.IsDisposed)
    End Sub

    ' Quit on any window closes the input window, the main form, and so ends the program.
    <Theory>
    <InlineData("frmInputFile")>
    <InlineData("I2Tparm")>
    <InlineData("frmFTDone")>
    Public Sub Quit_OnEachWindow_ClosesTheMainForm(ByVal window As String)
        ' frmFTDone reads i2t_for.err from ifilepath when shown, so it is given an empty folder of
        ' its own.
        ifilepath = NewFolder()
        Dim main As frmInputFile = Forms.frmInputFile
        main.Show()
        Dim quitter As Form = main
        If window <> "frmInputFile" Then
            ' The input window is hidden, not closed, so its disposal can only come from the other
            ' window's Quit.
            main.Hide()
            quitter = If(window = "I2Tparm", CType(Forms.I2Tparm, Form), Forms.frmFTDone)
            quitter.Show()
        End If
        CType(quitter.Controls("cmdQuit"), Button).PerformClick()

        Assert.True(main.IsDisposed)
        Assert.True(quitter.IsDisposed)
    End Sub

End Class
