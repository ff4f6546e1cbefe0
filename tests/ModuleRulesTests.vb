''' <summary>
''' Gives each test its own empty temporary folder, named with a new GUID and ending in "/", and
''' checks the module's file helpers against it. FileExists must be false for a missing or empty
''' file and true for a file with one line. A file starting with "MZ" must count as binary and a
''' data file must not. The path helpers must split a full name into its folder, file name and stem.
''' </summary>
Public Module TestFolder
    ''' <summary>A new empty folder, with the trailing "/" that FilePath leaves on ifilepath.</summary>
    Public Function NewFolder() As String
        Dim d As String = Path.Combine(Path.GetTempPath(), "i2t-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d & "/"
    End Function
End Module

Public Class ModuleRulesTests

    <Fact>
    Public Sub FileExists_IsFalseForMissingAndEmptyFiles_TrueForOneLine()
        Dim d As String = NewFolder()
        File.WriteAllText(d & "empty.dat", "")
        File.WriteAllText(d & "one.dat", "0.1 2.0" & vbCrLf)

        Assert.False(FileExists(d & "missing.dat"))
        Assert.False(FileExists(d & "empty.dat"))
        Assert.True(FileExists(d & "one.dat"))
    End Sub

    <Fact>
    Public Sub FileIsBinary_OnlyALeadingMCountsAsBinary()
        Dim d As String = NewFolder()
        File.WriteAllText(d & "prog.exe", "MZ" & Chr(0) & Chr(1))
        File.WriteAllText(d & "data.dat", "0.1 2.0" & vbCrLf)

        Assert.True(FileIsBinary(d & "prog.exe"))
        Assert.False(FileIsBinary(d & "data.dat"))
    End Sub

    ' These rules make the output name and data folder that Select File sets.
    <Theory>
    <InlineData("/tmp/data/sample.dat", "sample.dat", "sample", "/tmp/data/")>
    <InlineData("/tmp/data/run.1.dat", "run.1.dat", "run.1", "/tmp/data/")>
    <InlineData("C:\data\sample.dat", "sample.dat", "sample", "C:\data\")>
    <InlineData("sample", "sample", "sample", "sample")>
    Public Sub PathRules_SplitFolderNameAndExtension(ByVal f As String, ByVal name As String, ByVal stem As String, ByVal folder As String)
        ' Only the last extension is removed, so "run.1.dat" gives the stem "run.1". In the
        ' "sample" case there is no separator, and FilePath is expected to return the whole
        ' string.
        Assert.Equal(name, DelFilePath(f))
        Assert.Equal(stem, DelFileExt(name))
        Assert.Equal(folder, FilePath(f))
    End Sub

End Class
