Class I2Tparm

    Private Sub I2TParm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        lblInputFile.Text = "Input i(Q) file: " & inputfile
        txtOutputFile.Text = ofile
        txtQmax.Text = Qmax_input


        'Initialise input data type
        If ihist = 0 Then
            optPoint.Checked = True
        Else
            optHist.Checked = True
        End If


    End Sub

    Private Sub cmdNewInput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNewInput.Click

        'Check if new input file
        frmInputFile.Show()
        Close()

        Close()
    End Sub

    Private Sub cmdAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAbout.Click
        frmHelp.Show()
    End Sub

    Private Sub cmdFT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFT.Click
        ' The data type chosen here goes into the shared ihist, which Load reads.
        Dim datatype As String
        Dim iMopt As Short
        Dim latype As String
        Dim constant As Single
        Dim Qmax As Single
        Dim t0const As Single
        Dim rmax As Single
        Dim deltar As Single
        Dim dQfactor As Single
        Dim rc As Short
        Dim fexe As String
        Dim cmd As String
        Dim fnamepar As String
        Dim iunit As Short
        Dim fnamebat As String
        Dim ferrfile As String

        'Test for data type
        If optHist.Checked Then
            ihist = 1
            datatype = "Histogram"
        ElseIf optPoint.Checked Then
            ihist = 0
            datatype = "Point"
        Else
            ihist = 99
            datatype = "not defined"
            MsgBox("Data type not defined", vbOKOnly, "Error")
            Exit Sub
        End If

        'Test for modification function
        If optLorch.Checked Then
            iMopt = 1
            latype = "Lorch"
        ElseIf optStep.Checked Then
            iMopt = 0
            latype = "Step"
        Else
            iMopt = 99
            latype = "not defined"
            MsgBox("Modification function not defined", vbOKOnly, "Error")
            Exit Sub
        End If

        'Set up variable strings for writing
        constant = Val(txtConst.Text)
        Qmax = Val(txtQmax.Text)
        t0const = Val(txtT0Const.Text)
        rmax = Val(txtRmax.Text)
        deltar = Val(txtDeltaR.Text)


        'Check for valid values 
        'Assume data have been obtained using gfc (added to i2t names)
        dQfactor = 2.001

        If Qmax <= 0 Then
            MsgBox("Qmax must be a positive number", vbOKOnly, "Error")
            txtQmax.Focus()
            Exit Sub
        End If
        ' For example, Qmax_input 30 and dQ 0.02 give a limit of 30 + 2.001 * 0.02 = 30.04002.
        If Qmax > Qmax_input + dQfactor * dQ Then
            MsgBox("Requested Qmax is too high", vbOKOnly, "Error")
            txtQmax.Focus()
            Exit Sub
        End If

        If rmax <= 0 Then
            MsgBox("rmax must be a positive number", vbOKOnly, "Error")
            txtRmax.Focus()
            Exit Sub
        End If

        If deltar <= 0 Then
            MsgBox("delta-r must be a positive number", vbOKOnly, "Error")
            txtDeltaR.Focus()
            Exit Sub
        End If

        'NB parameter file will be overwritten without asking

        ofile = txtOutputFile.Text
        ' The path is built before the blank check. An empty name would give just the folder and a
        ' trailing backslash, so the check below must stay before any file use.
        outputfile = ifilepath & "\" & ofile

        If ofile = "" Then
            MsgBox("Output file not defined", vbOKOnly, "Error")
            txtOutputFile.Focus()
            Exit Sub
        End If

        If FileExists(outputfile) Then
            rc = MsgBox("Previous version of output file already exists - overwrite it?", MsgBoxStyle.YesNo, "I2T: Overwrite output file?")

            'Stop if requested not to overwrite
            If rc = vbNo Then
                txtOutputFile.Focus()
                Exit Sub
            End If
        End If

        ' ----------------------------
        ' Create input parameter file
        'Assume data are not in i think format so that gfc can be used to enforce
        ' decaying function to zero and convert to q units
        'Hence add _i2t and _q to names of i and q files
        'Add tmp to Q filename since this is never saved by user
        ' ----------------------------

        fnamepar = ifilepath & "\i2t_vb.par"
        iunit = FreeFile()

        ' Output mode replaces any existing i2t_vb.par, and there is no prompt, unlike for the
        ' output file.
        FileOpen(iunit, fnamepar, OpenMode.Output)
        PrintLine(iunit, "! Input and output filenames follow")
        PrintLine(iunit, inputfile)
        PrintLine(iunit, outputfile)
        ' Each line puts the value first and a ! note after it. Keep this line order in step with
        ' the program that reads the file.
        PrintLine(iunit, CStr(ihist) & "  ! Data type: " & datatype)
        PrintLine(iunit, CStr(constant) & "  ! i(Q) Constant")
        PrintLine(iunit, CStr(iMopt) & "  ! iMopt modification function: " & latype)
        PrintLine(iunit, CStr(Qmax) & "  ! Qmax")
        PrintLine(iunit, CStr(t0const) & "  ! T0 constant")
        PrintLine(iunit, CStr(rmax) & "  ! rmax")
        PrintLine(iunit, CStr(deltar) & "  ! delta-r")
        FileClose(iunit)

        ' ----------------------------
        ' Create input batch file
        ' ----------------------------

        'Does the executable file exist?
        fexe = My.Application.Info.DirectoryPath & "\i2t_for.exe"
        'Ensure surrounded by quotes
        cmd = Chr(34) & fexe & Chr(34)
        If Not FileExists(fexe) Then
            MsgBox("Missing program: " & fexe, vbOKOnly, "Error")
            Exit Sub
        Else
            fnamebat = My.Application.Info.DirectoryPath & "\" & "i2t_vb.bat"
            iunit = FreeFile()
            FileOpen(iunit, fnamebat, OpenMode.Output)
            PrintLine(iunit, "prompt $g")
            ' Changing to the data folder runs the program where i2t_vb.par and i2t_for.err are
            ' kept.
            PrintLine(iunit, "cd /d " & Chr(34) & ifilepath & Chr(34))
            PrintLine(iunit, cmd)
            FileClose(iunit)

            ' ----------------------------
            ' Delete error messages file from previous runs
            ' ----------------------------
            ferrfile = ifilepath & "\i2t_for.err"
            ' Removing the old error file means any error file found after this run came from this
            ' run.
            If FileExists(ferrfile) Then
                My.Computer.FileSystem.DeleteFile(ferrfile)
            End If

            RunCommandCom("i2t_vb", " ", False)

            Me.Hide()
            Call frmFTDone.Show()

            'Error file will be created later containing makefile messages (if any) 
            'and those from FORTRAN
            Exit Sub

        End If

    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click

        MsgBox("No help exists yet!", vbOKOnly, "I2T: Help")

    End Sub

    Private Sub cmdQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQuit.Click
        frmInputFile.Close()
        Close()
    End Sub

    Private Sub lblInputFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInputFile.Click

    End Sub
End Class
