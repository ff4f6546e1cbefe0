' Lets the user choose a two- or three-column text data file, checks it, loads its first two
' columns into the shared Q and ioq arrays and then passes control to I2Tparm. cmdSelectFile_Click
' sets inputfile and derives ofile and ifilepath. cmdReadFile_Click then validates the file, fills
' npts, Qmax_input, dQ and ihist in modI2T and hides this form, so all data reaches the next form
' through module state.
#Region " Imports "

Imports System
Imports System.Math
Imports Microsoft.VisualBasic.ControlChars

#End Region

Friend Class frmInputFile

#Region " Sub Form_Load "

    ''' <summary>
    ''' A file name already held in the shared inputfile is shown; an empty one leaves the label as
    ''' designed.
    ''' </summary>
    Private Sub frmInputFile_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        If inputfile <> "" Then
            lblInputFileName.Text = inputfile
        End If

    End Sub

#End Region

#Region " Sub cmdSelectFile_Click  "


    Private Sub cmdSelectFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectFile.Click


        cdlSelectFileOpen.ShowDialog()

        inputfile = cdlSelectFileOpen.FileName

        ' An empty name becomes the text "not selected", which passes the empty check in
        ' cmdReadFile_Click and is left to the later file tests.
        If inputfile = "" Then
            inputfile = "not selected"
        End If

        lblInputFileName.Text = inputfile

        ' For C:\data\run1.dat the output name becomes run1.tor and ifilepath becomes C:\data\
        ' with its trailing separator.
        ofile = DelFilePath(inputfile)
        ofile = DelFileExt(ofile)

        ofile = ofile + ".tor"

        ifilepath = FilePath(inputfile)

    End Sub

#End Region

#Region " Sub cmdAbout_Click "

    Private Sub cmdAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAbout.Click

        frmHelp.Show()

    End Sub

#End Region

#Region " Sub cmdHelp_Click "

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click

        frmHelp.Show()

    End Sub

#End Region

#Region " Sub cmdQuit_Click "

    Private Sub cmdQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQuit.Click

        Me.Close()

    End Sub

#End Region

#Region " Sub cmdReadFile_Click "

    Private Sub cmdReadFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReadFile.Click


        Dim ncol As Short
        Dim errr As Single

        If inputfile = "" Then

            MsgBox("Please select an input file first", , "Error")
            cmdSelectFile.Focus()
            Exit Sub
        End If

        ' These checks keep this order because FileIsBinary opens and reads the file without
        ' catching errors, so the file must be known to exist first.
        If FileExists(inputfile) = False Then

            MsgBox("Input file does not exist", , "Error")
            cmdSelectFile.Focus()
            Exit Sub
        End If

        If FileIsBinary(inputfile) = True Then

            MsgBox("Program cannot read a binary file", , "Error")
            cmdSelectFile.Focus()
            Exit Sub
        End If

        If opt2Col.Checked Then
            ncol = 2
        ElseIf opt3Col.Checked Then
            ncol = 3
        Else
            MsgBox("Number of columns not defined", , "Error")
            Exit Sub
        End If

        Dim fn As Short

        fn = FreeFile()

        FileOpen(fn, inputfile, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)

        ' Points go into indices 1 to npts. After the loop npts is one past the last point read,
        ' hence the decrement below. Q and ioq grow when a file has more points than they hold.
        npts = 1

        Try
            If ncol = 2 Then

                Do While Not EOF(fn)

                    ' Only Q and ioq are grown: when npts reaches 3001 with bounds at 3000, both
                    ' become 0 to 6002 and keep their contents.
                    If npts > UBound(Q) Then ReDim Preserve Q(2 * npts), ioq(2 * npts)
                    Input(fn, Q(npts))
                    Input(fn, ioq(npts))

                    npts = npts + 1

                Loop

            ElseIf ncol = 3 Then

                Do While Not EOF(fn)

                    If npts > UBound(Q) Then ReDim Preserve Q(2 * npts), ioq(2 * npts)
                    Input(fn, Q(npts))
                    Input(fn, ioq(npts))
                    ' The third column goes into errr only to step past it and is then discarded.
                    Input(fn, errr)

                    npts = npts + 1

                Loop

            End If
        Finally
            FileClose(fn)
        End Try

        npts = npts - 1

        ' The last Q read becomes Qmax_input and dQ is the mean step from zero: 500 points ending
        ' at Q = 0.25 give dQ = 0.0005.
        Qmax_input = Q(npts)

        dQ = Qmax_input / npts

        ' An exact floating-point comparison, so ihist is 1 only when the last intensity is
        ' precisely zero.
        If ioq(npts) = 0.0 Then
            ihist = 1
        Else
            ihist = 0
        End If

        ' I2Tparm reads the loaded data from the module variables; Hide keeps this form and its
        ' selection in memory.
        I2Tparm.Show()

        Me.Hide()

    End Sub

#End Region

    Private Sub opt2Col_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt2Col.CheckedChanged

    End Sub

    Private Sub opt3Col_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt3Col.CheckedChanged

    End Sub
End Class
