' Stand-in for the transform program i2t_for.exe, which is not in this repository. It reads
' i2t_vb.par from the current folder (in the order I2Tparm writes it), transforms the i(Q) file
'   T(r) = T0*r + (2/pi) * integral from 0 to Qmax of Q*(i(Q) - constant)*M(Q)*sin(Qr) dQ
' with M = 1 (step) or sin(pi*Q/Qmax)/(pi*Q/Qmax) (Lorch), and writes "r T(r)" lines to the
' output file, with i2t_for.log and i2t_for.err (first value 0 on success, 1 on failure) in the
' current folder.

Module Program

    Dim log As New List(Of String)

    Function M(ByVal q As Double, ByVal qmax As Double, ByVal lorch As Boolean) As Double
        Dim x As Double = Math.PI * q / qmax
        If Not lorch OrElse x = 0 Then Return 1
        Return Math.Sin(x) / x
    End Function

    ' Integral of Q*sin(Qr) dQ from a to b.
    Function QSinIntegral(ByVal a As Double, ByVal b As Double, ByVal r As Double) As Double
        Return (Math.Sin(b * r) - Math.Sin(a * r)) / (r * r) - (b * Math.Cos(b * r) - a * Math.Cos(a * r)) / r
    End Function

    Sub Finish(ByVal ierr As Integer, ByVal message As String)
        log.Add(message)
        File.WriteAllLines("i2t_for.log", log)
        File.WriteAllText("i2t_for.err", ierr & Environment.NewLine & message & Environment.NewLine)
    End Sub

    Function Main() As Integer
        Dim par() As String, inputfile, outputfile As String
        Dim hist, lorch As Boolean
        Dim constant, qmax, t0, rmax, dr As Double
        Dim q As New List(Of Double), ioq As New List(Of Double)

        Try
            par = File.ReadAllLines("i2t_vb.par")
            inputfile = par(1).Trim().Replace("\", "/")
            outputfile = par(2).Trim().Replace("\", "/")
            hist = Val(par(3)) = 1
            constant = Val(par(4))
            lorch = Val(par(5)) = 1
            qmax = Val(par(6))
            t0 = Val(par(7))
            rmax = Val(par(8))
            dr = Val(par(9))
        Catch ex As Exception
            Finish(1, "Cannot read i2t_vb.par: " & ex.Message)
            Return 1
        End Try
        log.Add("Input file: " & inputfile)
        log.Add("Data type: " & If(hist, "histogram", "point") & ", constant: " & constant & ", modification: " & If(lorch, "Lorch", "step"))
        log.Add("Qmax: " & qmax & ", T0 constant: " & t0 & ", rmax: " & rmax & ", delta-r: " & dr)

        Try
            For Each line As String In File.ReadAllLines(inputfile)
                Dim f() As String = line.Split(New Char() {" "c, Chr(9), ","c}, StringSplitOptions.RemoveEmptyEntries)
                Dim x, y As Double
                If f.Length >= 2 AndAlso Double.TryParse(f(0), NumberStyles.Float, CultureInfo.InvariantCulture, x) _
                    AndAlso Double.TryParse(f(1), NumberStyles.Float, CultureInfo.InvariantCulture, y) Then
                    q.Add(x)
                    ioq.Add(y - constant)
                End If
            Next
        Catch ex As Exception
            Finish(1, "Cannot read input file: " & ex.Message)
            Return 1
        End Try

        Dim used As Integer = q.FindAll(Function(v) v <= qmax).Count
        If used = 0 Then
            Finish(1, "No point at or below Qmax " & qmax)
            Return 1
        End If
        log.Add("Points read: " & q.Count & ", used (Q <= Qmax): " & used)

        Dim out As New List(Of String)
        Dim k As Integer = 1
        Do While k * dr <= rmax * (1 + 0.000001)
            Dim r As Double = k * dr
            Dim s As Double = 0
            For j As Integer = 0 To q.Count - 2
                If q(j) >= qmax Then Continue For
                If hist Then
                    Dim b As Double = Math.Min(q(j + 1), qmax)
                    s += ioq(j) * M((q(j) + q(j + 1)) / 2, qmax, lorch) * QSinIntegral(q(j), b, r)
                ElseIf q(j + 1) <= qmax Then
                    s += (q(j + 1) - q(j)) / 2 * (q(j) * ioq(j) * M(q(j), qmax, lorch) * Math.Sin(q(j) * r) _
                        + q(j + 1) * ioq(j + 1) * M(q(j + 1), qmax, lorch) * Math.Sin(q(j + 1) * r))
                End If
            Next
            out.Add(r.ToString("G6", CultureInfo.InvariantCulture) & "  " & (t0 * r + 2 / Math.PI * s).ToString("G8", CultureInfo.InvariantCulture))
            k += 1
        Loop
        File.WriteAllLines(outputfile, out)
        Finish(0, "Output file: " & outputfile & " (" & out.Count & " points)")
        Return 0
    End Function

End Module
