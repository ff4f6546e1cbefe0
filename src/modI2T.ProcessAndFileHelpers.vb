' Runs external command lines that block until they finish, and checks or parses file names.
' ExecCmd fills the STARTUPINFO and PROCESS_INFORMATION structures declared here and passes them
' to kernel32's CreateProcessA, WaitForSingleObject and CloseHandle, so the caller resumes only
' after the child exits. FileExists0 and FileExt use only the path string they receive.
Option Explicit On

Partial Module modI2T

    Private Const NORMAL_PRIORITY_CLASS As Integer = &H20
    ''' <summary>
    ''' As a Short, -1 widens to Integer -1 when passed to WaitForSingleObject, which the API takes
    ''' as waiting with no timeout.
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

        ' CreateProcessA reads cb as the structure's size, so it must be set first; the other
        ' fields stay zero, leaving defaults.
        start.cb = Len(start)
        ret = CreateProcessA(0, cmdline, 0, 0, 1, NORMAL_PRIORITY_CLASS, 0, 0, start, proc)
        ' Blocks this thread until the child exits; both returned handles are then closed.
        ret = WaitForSingleObject(proc.hProcess, INFINITE)
        ret = CloseHandle(proc.hProcess)
        ret = CloseHandle(proc.hThread)

    End Sub

    Public Function FileExists0(ByRef Fullpathandfile As String) As Short
        On Error Resume Next
        'Returns true if 'Fullpathandfile' extsts.  Src:
        'http://msdn.microsoft.com/library/default.asp?url=/library/en-us/vbcon98/html/vafctfilelen.asp
        'If no error, the file is open and FileExists is True

        Dim FileLength As Long

        FileLength = FileLen(Fullpathandfile)

        ' With errors suppressed, a missing file leaves FileLength at 0, so the result stays 0; a
        ' non-empty file gives True, stored as -1, while an empty file also gives 0.
        If FileLength > 0 Then
            If (Err.Number = 0) Then FileExists0 = True
        End If

    End Function

    Public Function FileExt(ByRef filename As String) As String
        'Returns the file extension, without the dot.  EG 'file.sub => 'sub'
        '/ Returns "" if 'filemane' has no period.
        '3 Feb 2004
        Dim i As Short
        ' Scanning backward finds the last dot, so "a.tar.gz" gives "gz".
        For i = Len(filename) To 1 Step -1
            If Mid(filename, i, 1) = "." Then Return Mid(filename, i + 1)
        Next

    End Function

    Public Qmax As Single

End Module
