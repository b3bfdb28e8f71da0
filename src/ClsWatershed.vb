''' <summary>
''' Represents one drainage area and simulates its runoff, percolation and pollutant loads each time
''' step. Input fields describe area, pervious curve number, two impervious types and street
''' sweeping. Update is called with 0 to reset storages and set particle buildup, 1 to reset
''' storages only, and 2 each step to fill the working fields. DischargeCalc then adds those flows
''' and loads to the outflow and percolation devices, so it must follow Update(2) within a step.
''' </summary>
Public Class clsWatershed

    Public Wlab As String
    Public Warea As Double
    Public Jdev As Integer
    Public Jperc As Integer
    Public Cnperv As Double
    Public Fqualp As Double
    Public Fimp(2) As Double
    Public Depres(2) As Double
    Public Rcoef(2) As Double
    Public Fqual(2) As Double
    Public SwFreq As Double
    Public SwStart As Double
    Public SwStop As Double
    Public SwEff As Double
    Public Used As Boolean
    Public UsedSaved As Boolean

    Public IndirectImperv As Double
    Public SSHCategory As String

    Public DevOutSurf As String
    Public DevOutPerc As String
    Public S As Double
    Public Vper As Double
    Public Qrun As Double
    ''' <summary>
    ''' Buildup per particle (rows 1-5) and impervious type (columns 1-2); index 0 is unused, as in
    ''' the other arrays.
    ''' </summary>
    Public Acc(5, 2) As Double '[particle, impervious]
    Public Wrun(5) As Double
    Public Wper(5) As Double
    Public Wunu3 As Double
    Public Qperc As Double
    Public Vimp(2) As Double
    Public Qimpp(2) As Double
    Public Qimp(2) As Double
    Public Qimpr(2) As Double

    ''' <summary>
    ''' Compares the shared error count before and after the checks, so it returns False only if one
    ''' of its own PostError calls fired.
    ''' </summary>
    Function IsValid() As Boolean
        IsValid = True
        Dim n As Integer = P8Case.NErrors
        ' Index 0 means no device; DischargeCalc then skips that route.
        If Jdev < 0 Or Jdev > P8Case.Ndevices Then P8Case.PostError(1, Wlab + " - Invalid outflow device")
        If Jperc < 0 Or Jperc > P8Case.Ndevices Then P8Case.PostError(1, Wlab + " - Invalid percolation device")
        If Not SensitivityMode Then
            If SwEff > 100 Then P8Case.PostError(1, Wlab + " - Invalid sweeper efficiency")
            ' A curve number below 10 is accepted only when the impervious fractions cover the
            ' whole area.
            If Cnperv > 98 Or (Cnperv < 10 And (Fimp(1) + Fimp(2) + IndirectImperv) < 1.0) Then P8Case.PostError(1, Wlab + " - Invalid curve number [ allowed range = 10-98 ]")
        End If

        If IndirectImperv + Fimp(1) + Fimp(2) > 1.0 Then P8Case.PostError(1, Wlab + " - Total impervious fraction > 1.0")
        ' Dates are month*100+day, so 101 is January 1 and 1231 is December 31.
        If SwStart < 101 Or SwStart > 1231 Then P8Case.PostError(1, Wlab + " - Invalid sweep start date: " & SwStart)
        If SwStop < 101 Or SwStop > 1231 Then P8Case.PostError(1, Wlab + " - Invalid sweep stop date: " & SwStop)

        If P8Case.NErrors > n Then IsValid = False

    End Function
    Sub Init()
        Dim j As Integer
        Wlab = "Wat"
        Warea = 10
        Jdev = 1
        Jperc = 0
        Cnperv = 80
        Fqualp = 1.0
        Fimp(1) = 0.3
        Fimp(2) = 0
        IndirectImperv = 0
        SSHCategory = "None"
        For j = 1 To 2
            Depres(j) = 0.02
            Rcoef(j) = 1
            Fqual(j) = 1
        Next
        SwFreq = 0.5
        SwStart = 101
        SwStop = 1231
        SwEff = 1
        Used = True
    End Sub
    Sub CopyFrom(w As clsWatershed)
        Dim j As Integer
        With w
            Wlab = .Wlab
            Warea = .Warea
            Jdev = .Jdev
            Jperc = .Jperc
            Cnperv = .Cnperv
            Fqualp = .Fqualp
            IndirectImperv = .IndirectImperv
            SSHCategory = .SSHCategory
            For j = 1 To 2
                Fimp(j) = .Fimp(j)
                Depres(j) = .Depres(j)
                Rcoef(j) = .Rcoef(j)
                Fqual(j) = .Fqual(j)
            Next j
            SwFreq = .SwFreq
            SwStart = .SwStart
            SwStop = .SwStop
            SwEff = .SwEff
            Used = .Used
        End With
    End Sub
    Sub Save(ByVal io As Integer)
        Dim j As Integer
        Write(io, Trim(Wlab))
        Write(io, SSHCategory)
        Write(io, Jdev)
        Write(io, Jperc)
        Write(io, Warea)
        Write(io, Cnperv)
        Write(io, IndirectImperv)
        Write(io, Fqualp)
        Write(io, SwFreq)
        Write(io, SwEff)
        Write(io, SwStart)
        Write(io, SwStop)
        For j = 1 To 2
            Write(io, Fimp(j))
            Write(io, Depres(j))
            Write(io, Rcoef(j))
            Write(io, Fqual(j))
        Next j
        WriteLine(io, Used)
    End Sub
    Sub Read(ByVal io As Integer)
        Dim j As Integer
        Ier = False
        Try
            Input(io, Wlab)
            ' Only files above version 3.2 carry SSHCategory and IndirectImperv; older files leave
            ' those fields unchanged, while Save always writes the newer layout.
            If P8Case.Header.VersionNumber > 3.2 Then
                Input(io, SSHCategory)
            End If
            Input(io, Jdev)
            Input(io, Jperc)
            Input(io, Warea)
            Input(io, Cnperv)
            If P8Case.Header.VersionNumber > 3.2 Then
                Input(io, IndirectImperv)
            End If
            Input(io, Fqualp)
            Input(io, SwFreq)
            Input(io, SwEff)
            Input(io, SwStart)
            Input(io, SwStop)
            For j = 1 To 2
                Input(io, Fimp(j))
                Input(io, Depres(j))
                Input(io, Rcoef(j))
                Input(io, Fqual(j))
            Next j
            Input(io, Used)
        Catch
            Ier = True
            MsgBox("error in watershed data")
        End Try
    End Sub
    Sub Update(ByVal io As Integer)
        Dim j As Integer, e As Double, ea As Double
        Dim i(2) As Double
        Dim k As Integer
        Dim xchng As Double, eimp As Double, x As Double, x0 As Double
        Dim x1 As Double, x2 As Double, x3 As Double, e1 As Double
        Dim xdep As Double, xhr As Double, xi As Double, eper As Double
        Dim xkap As Double, xqpag As Double, xs As Double
        Dim i1 As Integer, xcp As Double, xqpan As Double, xckperc As Double, xckimp As Double
        Select Case io
            Case 0
                For k = 1 To P8Case.Nparticles
                    Acc(k, 1) = P8Case.Particle(k).Wacc
                    Acc(k, 2) = P8Case.Particle(k).Wacc
                Next k
                Vper = 0
                Vimp(1) = 0
                Vimp(2) = 0
            Case 1
                Vper = 0 : Vimp(1) = 0 : Vimp(2) = 0
            Case Is = 2
                ' Vper is cumulative pervious runoff depth; keeping its old value lets eper become
                ' this step's increment divided by Deltat.
                xchng = Vper
                ' Indirect impervious area enters the composite curve number at 98; the result is
                ' combined with the pervious fraction through Ratv.
                x1 = Cnperv * (1 - Fimp(1) - Fimp(2) - IndirectImperv) + 98 * IndirectImperv
                xs = Ratv(x1, 1 - Fimp(1) - Fimp(2))
                If xs > 98 Then xs = 98
                ' Lower and higher curve-number variants, each capped at 98: xs = 80 gives x3 =
                ' 80/1.267 ≈ 63.2 and x2 = 80/0.876 ≈ 91.4, blended with xs by F1-F3.
                x3 = xs / (2.334 - 0.01334 * xs)
                If x3 > 98 Then x3 = 98
                x2 = xs / (0.4036 + 0.0059 * xs)
                If x2 > 98 Then x2 = 98
                x1 = F1 * x3 + F2 * xs + F3 * x2
                ' Max(x1, 10) keeps the retention below 90 before F4 scaling; the runoff below is
                ' the SCS curve-number equation on cumulative rain plus melt.
                xs = (1000 / Max(x1, 10) - 10) * F4 'F4 added 5.0.009
                If CRainMelt > 0 Then
                    Vper = Max(CRainMelt - 0.2 * xs, 0) ^ 2 / (CRainMelt + 0.8 * xs)
                Else
                    Vper = 0
                End If

                eper = (Vper - xchng) / Deltat
                ' Water reaching the pervious surface that does not run off is counted as
                ' percolation.
                xqpan = Max(Smelt + Rain - eper, 0)
                i1 = 100 * Imo + Ida
                Sweepon = False
                ' A start after the stop wraps the season over the year end: start 1101 and stop
                ' 301 sweep from November 1 through March 1.
                If SwStart <= SwStop Then
                    If i1 >= SwStart And i1 <= SwStop Then Sweepon = True
                Else
                    If i1 >= SwStart Or i1 <= SwStop Then Sweepon = True
                End If
                xcp = P8Case.Header.RcBreakPoint
                For j = 1 To 2
                    eimp = Vimp(j)
                    ' Cumulative impervious runoff is the depth above depression storage; its step
                    ' increment gives the rate Qimp.
                    Vimp(j) = Max(CRainMelt - Depres(j), 0)
                    Qimp(j) = (Vimp(j) - eimp) / Deltat
                    ' i(j) is the share that runs off rather than percolating, zero until
                    ' depression storage fills or while the total is not rising. Example:
                    ' breakpoint 1, Rcoef 0.5, Depres 0.02, last 0.5, now 1.5 gives x = 0.5, x0 =
                    ' 0.52, i = 0.76/1.02 ≈ 0.745.
                    If CRainMelt < Depres(j) Or CRainMelt <= cRainMeltLast Then
                        i(j) = 0
                    ElseIf CRainMelt < xcp Then
                        i(j) = Rcoef(j)
                    Else
                        x = CRainMelt - xcp
                        x0 = Max(0, xcp - Max(0, cRainMeltLast - Depres(j)))
                        i(j) = (x0 * Rcoef(j) + x) / (x0 + x)
                    End If
                    Qimpr(j) = Qimp(j) * i(j)
                    Qimpp(j) = Qimp(j) * (1 - i(j))
                Next j
                For k = 1 To P8Case.Nparticles
                    With P8Case.Particle(k)
                        e = 0 : e1 = 0
                        For j = 1 To 2
                            'Adjust washoff for net rain 4.2.018
                            If Qimp(j) > 0 Then x = .Kwash * Qimp(j) ^ .Washpo Else x = 0
                            ' Hourly loss rate of buildup: daily decay made hourly plus washoff,
                            ' plus sweeping on impervious type 1 only while the season is on.
                            xhr = .Kacc / 24 + x
                            If j = 1 And Sweepon Then xhr += Min(100, SwEff) * SwFreq * .Sweepef * 0.01 / 7 / 24
                            xi = Acc(k, j)
                            xdep = .Wacc / 24
                            If Snowpack > 0 Then xdep = xdep * 1! 'SNOWDEP
                            If xhr <= 0 Then
                                Acc(k, j) = xi + xdep * Deltat
                                xqpag = 0
                            Else
                                xkap = xdep / xhr
                                ' Exact solution of buildup change = deposition - xhr*buildup over
                                ' Deltat, approaching xkap; with no loss rate buildup grows
                                ' linearly instead.
                                Acc(k, j) = xkap + (xi - xkap) * Math.Exp(-xhr * Deltat)
                                ' Mass lost this step is deposition plus the drop in buildup; its
                                ' washoff share, x against xhr through Ratv, gives the washed-off
                                ' rate.
                                xqpag = (xi + xdep * Deltat - Acc(k, j)) * Ratv(x, xhr) / Deltat
                            End If
                            ' Fixed impervious concentration on flow plus washed-off buildup,
                            ' weighted by area fraction and Fqual, then split by i(j) between
                            ' runoff (e) and percolation (e1).
                            x3 = (.Cimp * Qimp(j) / 12 + xqpag / LoadConvert) * Fimp(j) * Fqual(j)
                            e += x3 * i(j)
                            e1 += x3 * (1 - i(j))
                        Next
                        ' The same runoff-rate-dependent pervious concentration is applied to both
                        ' pervious runoff and pervious percolation.
                        ea = .Cper * eper ^ .Cpexp * Fqualp
                        xckperc = ea * eper * (1 - Fimp(1) - Fimp(2)) / 12
                        xckimp = ea * xqpan * (1 - Fimp(1) - Fimp(2)) / 12
                        Wrun(k) = Warea * (xckperc + e)
                        Wper(k) = Warea * (xckimp + e1)
                    End With
                Next k
                Qrun = (eper * (1 - Fimp(1) - Fimp(2)) + Qimpr(1) * Fimp(1) + Qimpr(2) * Fimp(2)) * Warea / 12
                Qperc = Warea * ((1 - Fimp(1) - Fimp(2)) * xqpan + Fimp(1) * Qimpp(1) + Fimp(2) * Qimpp(2)) / 12
        End Select
    End Sub
    Sub DischargeCalc()
        ' pass on runoffs and percolations 
        Dim d As clsDevice
        Dim k As Integer
        Dim dPerc As clsDevice
        Dim i As Integer
        ' Nothing is passed when there is no outflow device or no runoff this step.
        If Jdev > 0 And Qrun > 0 Then
            d = P8Case.Device(Jdev)
            d.Qin(1) += Qrun
            For k = 1 To P8Case.Nparticles
                d.Win(k, 1) += Wrun(k)
            Next

        End If
        If Jperc > 0 Then
            dPerc = P8Case.Device(Jperc)
            ' Evapotranspiration demand from the pervious part is added every call, even when
            ' there is no percolation.
            dPerc.Qet += Warea * (1 - Fimp(1) - Fimp(2)) * Etrate(Iday) / 24.0 / 12.0
            If Qperc > 0 Then
                dPerc.Qin(1) += Qperc
                For i = 1 To P8Case.Nparticles
                    ' Retf, the filtration percentage, removes that share of each load before it
                    ' reaches the device: Retf 20 passes 80%.
                    dPerc.Win(i, 1) += Wper(i) * (1.0 - P8Case.Particle(i).Retf / 100.0)

                Next

            End If
        End If
    End Sub

End Class
