' Stand-in for Windows' cmd.exe, which does not exist here. It runs only what I2Tparm writes into
' i2t_vb.bat: "cmd.exe /C <name>" (or /K, the same here) reads <name>.bat from the current folder
' and carries out its lines: "prompt ..." (nothing to do), cd [/d] "<folder>" and "<program>" (run
' it and wait). "\" in a path is taken as "/"; there are no drives, so /d changes nothing more.

Module Program

    Function Unquote(ByVal s As String) As String
        Return s.Trim().Trim(Chr(34)).Replace("\", "/")
    End Function

    Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then Return 1
        Dim batch As String = args(1)
        If Path.GetExtension(batch) = "" Then batch = batch & ".bat"
        Dim rc As Integer = 0

        For Each line As String In File.ReadAllLines(batch)
            line = line.Trim()
            If line = "" OrElse line.StartsWith("prompt ", StringComparison.OrdinalIgnoreCase) Then
                Continue For
            ElseIf line.StartsWith("cd ", StringComparison.OrdinalIgnoreCase) Then
                Dim folder As String = line.Substring(3).Trim()
                If folder.StartsWith("/d ", StringComparison.OrdinalIgnoreCase) Then folder = folder.Substring(3)
                Directory.SetCurrentDirectory(Unquote(folder))
            Else
                Dim p As Process = Process.Start(New ProcessStartInfo(Unquote(line)) With {.UseShellExecute = False})
                p.WaitForExit()
                rc = p.ExitCode
            End If
        Next
        Return rc
    End Function

End Module
