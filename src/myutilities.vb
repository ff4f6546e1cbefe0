''' <summary>
''' Runs a command through cmd.exe without waiting: /K keeps the console open after it finishes, /C
''' closes it. Disposing releases only the local Process object.
''' </summary>
Public Class myutilities
    Public Shared Sub RunCommandCom(ByVal command As String, ByVal arguments As String, ByVal permanent As Boolean)
        Dim pProcess As New System.Diagnostics.Process
        Dim pInfo As New System.Diagnostics.ProcessStartInfo
        pInfo.Arguments = " " + If(permanent = True, "/K", "/C") + " " + command + " " + arguments
        pInfo.FileName = "cmd.exe"
        pProcess.StartInfo = pInfo
        pProcess.Start()
        pProcess.Dispose()
    End Sub
End Class
