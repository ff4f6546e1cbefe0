' Holds the state all forms share, along with helpers that test files and split file names. The
' file form fills inputfile, ofile, ifilepath, Q, ioq, npts, Qmax_input, dQ and ihist, and other
' forms read them from here. The name helpers scan backwards for the last separator or dot.
' FileExists and FileIsBinary open the file under a fresh FreeFile number.
#Region " Imports "

Imports System
Imports System.Math

#End Region

''' <summary>
''' Shared state for all forms. The point arrays run from index 0 to 3000. The reader fills Q and
''' ioq from index 1, and grows them for a longer file; index 0 stays unused.
''' </summary>
Partial Public Module modI2T

#Region " variables "

    Public inputfile, outputfile As String
    Public ofile, ifilepath As String

    Public QI(3000) As Double
    Public ioq(3000) As Double
    Public ioq_sum(3000) As Double
    Public ioq_av(3000) As Double
    Public ioq_avg(3000) As Double
    ''' <summary>
    ''' Q and ioq hold the first two columns of each point, and the reader may enlarge both, so they
    ''' can outgrow the other 3000-bound arrays.
    ''' </summary>
    Public Q(3000) As Double
    Public ioq_t(3000) As Double
    Public r(3000) As Double
    Public Diff(3000) As Double
    Public sum(3000) As Double
    Public ioq_diff(3000) As Double
    Public ioq_diff1(3000) As Double
    Public ioq_prime(3000) As Double
    Public ng(3000) As Double
    Public summ As Double

    Public dr As Double
    Public dQ As Double
    Public rmax, porod, Qmax_input, qp, propq As Double
    Public valuestate As Double
    Public maxstate As Double
    Public sinstate As Double
    Public warnstate As Double

    Public np, npts, fpts As Short
    Public ihist, iPorod As Short
    ''' <summary>
    ''' i is also the loop counter in DelFileExt and FilePath, so calling either one overwrites its
    ''' value.
    ''' </summary>
    Public i As Integer

    Public rho0, pi, cut1, cut2, rhoo, f0, Qs As Double

#End Region

#Region " Function FileIsBinary "

    ''' <summary>
    ''' Only the first character is read; its code is compared with &amp;H4D, and a match counts as
    ''' binary.
    ''' </summary>
    Public Function FileIsBinary(ByRef path As String) As Boolean

        ' Purpose : Decide whether the given file is a executable binary 
        '                file by reading the file's file header. 
        Dim f As Short
        Dim m As Integer

        m = FreeFile()

        FileOpen(m, path, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)

        f = Asc(InputString(m, 1))

        FileClose(m)

        If f = &H4D Then
            FileIsBinary = True
        Else
            FileIsBinary = False

        End If

    End Function

#End Region

#Region " Function FileExists "

    Public Function FileExists(ByRef path As String) As Boolean
        ' Purpose : Return whether or not the given file exists. 

        Dim m As Integer
        Dim strString As String
        m = FreeFile()


        ' Any error while opening the file or reading its first line jumps to None, so an empty
        ' file is also reported as not existing.
        On Error GoTo None

        FileOpen(m, path, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
        strString = LineInput(m)
        FileClose(m)
        FileExists = True
        Exit Function


None:
        FileClose(m)
        FileExists = False


    End Function

#End Region

#Region " function DelFileExt: from a filename "

    Public Function DelFileExt(ByRef f As String) As String

        Dim s As Integer

        Dim c As String
        Dim out As String

        Dim b As Boolean

        c = ""
        out = ""

        b = False
        s = Len(f)

        ' Scans back to the last dot and drops it and what follows: run1.dat becomes run1 and
        ' a.b.txt becomes a.b, while a name with no dot comes back unchanged.
        For i = s To 1 Step -1

            c = Mid(f, i, 1)

            If c = "." Then

                out = Mid(f, 1, (i - 1))
                DelFileExt = out
                Exit Function

            End If

            If b = True Then
                DelFileExt = out
            Else
                DelFileExt = f
            End If
        Next i

    End Function

#End Region

#Region " function DelFilePath"

    Public Function DelFilePath(ByRef f As String) As String


        Dim s As Integer
        Dim d As String
        Dim out As String
        Dim i As Integer

        d = ""
        out = ""
        s = Len(f)


        For i = s To 1 Step -1

            d = Mid(f, i, 1)

            ' Keeps the text after the last / or \, so C:\data\run1.dat gives run1.dat; with no
            ' separator the whole name is returned.
            If d = "/" Or d = "\" Then
                out = Mid(f, i + 1, s)
                DelFilePath = out
                Exit Function


            End If

        Next i

        DelFilePath = f
        Exit Function

    End Function

#End Region

#Region " function FilePath"

    Public Function FilePath(ByRef f As String) As String

        Dim s As Integer
        Dim d As String
        Dim out As String

        d = ""
        out = ""
        s = Len(f)


        For i = s To 1 Step -1

            d = Mid(f, i, 1)

            If d = "/" Or d = "\" Then

                ' Keeps everything up to and including the last separator, so C:\data\run1.dat
                ' gives C:\data\; with no separator the whole name is returned, not an empty path.
                out = Mid(f, 1, i)
                FilePath = out
                Exit Function


            End If


        Next i

        FilePath = f
        Exit Function

    End Function

#End Region

End Module
