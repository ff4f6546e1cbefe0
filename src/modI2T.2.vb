Option Explicit On

Module modI2T

    Private Const NORMAL_PRIORITY_CLASS As Integer = &H20
    ''' <summary>
    ''' Passed as Integer this becomes -1, which WaitForSingleObject treats as no timeout.
    ''' </summary>
    Private Const INFINITE As Short = -1

    Private Declare Function WaitForSingleObject Lib "kernel32" (ByVal hHandle As Integer, ByVal dwMilliseconds As Integer) As Integer

    Private Declare Function CreateProcessA Lib "kernel32" (ByVal lpApplicationName As Integer, ByVal lpCommandLine As String, ByVal lpProcessAttributes As Integer, ByVal lpThreadAttributes As Integer, ByVal bInheritHandles As Integer, ByVal dwCreationFlags As Integer, ByVal lpEnvironment As Integer, ByVal lpCurrentDirectory As Integer, ByRef lpStartupInfo As STARTUPINFO, ByRef lpProcessInformation As PROCESS_INFORMATION) As Integer

    Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer

    Private Structure STARTUPINFO
        Dim cb As Integer
        Dim lpReserved As String
        Dim lpDesktop As String
        Dim lpTitle As String
        Dim dwX As Integer
        Dim dwY As Integer
        Dim dwXSize As Integer
        Dim dwYSize As Integer
        Dim dwXCountChars As Integer
        Dim dwYCountChars As Integer
        Dim dwFillAttribute As Integer
        Dim dwFlags As Integer
        Dim wShowWindow As Short
        Dim cbReserved2 As Short
        Dim lpReserved2 As Integer
        Dim hStdInput As Integer
        Dim hStdOutput As Integer
        Dim hStdError As Integer
    End Structure

    Private Structure PROCESS_INFORMATION
        Dim hProcess As Integer
        Dim hThread As Integer
        Dim dwProcessId As Integer
        Dim dwThreadID As Integer
    End Structure

    Public Sub ExecCmd(ByRef cmdline As String)

        Dim proc As PROCESS_INFORMATION
        Dim start As STARTUPINFO
        Dim ret As Integer

        ' CreateProcessA expects cb to hold the structure size before the call.
        start.cb = Len(start)
        ' A null application name makes the first token of cmdline the program; 1 lets the child
        ' inherit handles.
        ret = CreateProcessA(0, cmdline, 0, 0, 1, NORMAL_PRIORITY_CLASS, 0, 0, start, proc)
        ' Blocks the calling thread until the child exits, so a form calling this stops responding
        ' meanwhile.
        ret = WaitForSingleObject(proc.hProcess, INFINITE)
        ret = CloseHandle(proc.hProcess)

    End Sub

    Public Function FileExists0(ByRef Fullpathandfile As String) As Short
        On Error Resume Next
        'Returns true if 'Fullpathandfile' extsts.  Src:
        'http://msdn.microsoft.com/library/default.asp?url=/library/en-us/vbcon98/html/vafctfilelen.asp
        'If no error, the file is open and FileExists is True

        Dim FileLength As Long

        FileLength = FileLen(Fullpathandfile)

        If FileLength > 0 Then
            ' Returns -1 (True as Short) only for a file of nonzero length; a missing or empty
            ' file gives 0.
            If (Err.Number = 0) Then FileExists0 = True
        End If

    End Function

    Public Function FileExists(ByRef Fullpathandfile As String) As Boolean
        'Returns true if 'Fullpathandfile extsts.  Src:
        'http://msdn.microsoft.com/library/default.asp?url=/library/en-us/vbcon98/html/vafctfilelen.asp
        'If no error, the file is open and FileExists is True
        Dim FileLength As Long

        On Error GoTo hell

        FileLength = FileLen(Fullpathandfile)
hell:

        ' Any FileLen error lands here with Err.Number set, so the result stays False. Empty files
        ' count as existing.
        If (Err.Number = 0) Then FileExists = True

    End Function

    Public Function FileExt(ByRef filename As String) As String
        'Returns the file extension, without the dot.  EG 'file.sub => 'sub'
        '/ Returns "" if 'filemane' has no period.
        '3 Feb 2004
        Dim i As Short
        ' Scans from the end so the last dot wins: "a.b.txt" gives "txt". No dot returns Nothing.
        For i = Len(filename) To 1 Step -1
            If Mid(filename, i, 1) = "." Then Return Mid(filename, i + 1)
        Next

    End Function

    Public Function DelFileExt(ByRef filename As String) As String
        'Returns the filename without ext.  EG 'file.sub => 'file'
        '/ Returns the original file if 'filename' has no period.
        '3 Feb 2004
        Dim i As Short

        For i = Len(filename) To 1 Step -1

            ' "a.b.txt" gives "a.b".
            If Mid(filename, i, 1) = "." Then Return Mid(filename, 1, i - 1)

        Next
        Return filename
    End Function

    Public Function FilePath(ByRef filename As String) As String
        'Finds the last backslash in a string and returns everything before it
        '4 Feb 2004

        Dim i As Short

        For i = Len(filename) To 1 Step -1
            ' "C:\dir\f.txt" gives "C:\dir"; without a backslash the result is Nothing.
            If Mid(filename, i, 1) = "\" Then Return Mid(filename, 1, i - 1)
        Next

    End Function

    Public Function DelFilePath(ByRef filename As String) As String
        'Finds the last backslash in a string and returns everything after it
        '4 Feb 2004

        Dim i As Short

        For i = Len(filename) To 1 Step -1
            ' "C:\dir\f.txt" gives "f.txt".
            If Mid(filename, i, 1) = "\" Then Return Mid(filename, i + 1)
        Next

    End Function

    Public Function FileIsBinary(ByRef Fullpathandfile As String) As Boolean
        '/ Reads 'Fullpathandfile' and counts nulls, CP/M EOF chars, carriage
        '/ returns, newlines and chars above 127. If any char above 127 is
        '/ present the file is declared to be binary.
        '6 Feb 2004

        Dim s As String, c As Short

        Dim i As Integer, l As Integer
        Dim bNull, bHex1A, bCR, bNewLine, bHighAsciiChar As Integer
        Dim bHex7F, bHex0B, bHex0C, bHex0E, bHex0F, bHex1B As Short
        Dim j As Short

        bNull = 0 'Null
        bHex1A = 0 'EOF in CP/M
        bCR = 0    'Carriage Return (CR)
        bNewLine = 0    'Newline (LF)

        bHighAsciiChar = 0 'Char between 128 and 255

        j = FreeFile()
        FileOpen(j, Fullpathandfile, OpenMode.Input)

        Do While Not EOF(j)

            ' Input reads one delimited field at a time; the separators are not part of s.
            Input(j, s)

            For i = 1 To Len(s)

                c = Asc(Mid(s, i, 1))
                If c = 0 Then bNull = bNull + 1
                If c = 26 Then bHex1A = bHex1A + 1
                If c = 10 Then bNewLine = bNewLine + 1
                If c = 13 Then bCR = bCR + 1

                If c > 127 Then bHighAsciiChar = bHighAsciiChar + 1
            Next
        Loop

        FileClose(j)

        ' Only characters above 127 decide the result; the other counts do not affect it.
        If bHighAsciiChar > 0 Then
            FileIsBinary = True
        Else
            FileIsBinary = False
        End If

    End Function

    Public ifilepath, outputfile, inputfile As String, Qmax_input As Single

    Public ofile As String

    Public dQ As Single

    ''' <summary>
    ''' Indexes run 0 to 10000, so each array holds 10001 values.
    ''' </summary>
    Public Q(10000) As Single, ioq(10000) As Single

    Public Qmax As Single

    Public ihist As Short, npts As Short

End Module
