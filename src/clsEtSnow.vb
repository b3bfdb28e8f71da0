Option Strict Off
Option Explicit On
''' <summary>
''' Monthly ET and snow inputs, growing-season months and the two precipitation cutoffs that set the
''' antecedent-moisture weights.
''' </summary>
Public Class clsEtSnow
    Public ETcal As Double ' ET calibration parameter - a factor
    ''' <summary>
    ''' Declared with upper bound 12, so indexes run 0 to 12; every loop here uses 1 to 12 as the
    ''' month number and index 0 stays unused.
    ''' </summary>
    Public Cover(12) As Double ' Fraction of area covered by snow for 12 months
    Public Airt(12) As Double ' Average air temperature for the 12 calendar months
    Public Dhours(12) As Double ' mean day length for the 12 months
    Public ETmon(12) As Double ' average day ET rate for each of 12 months - no value needed
    Public ETyear As Double ' day 0 ET rate - has no input value needed
    Public Smcoef As Double ' snow melt coefficient related to antecedent moisture
    Public Absmelt As Double ' snow absorbs rain artificial multiplier
    Public Tsnow As Double ' lowest, in degrees fahrenheight, average hourly temperature recorded during a storm 
    Public Tmelt As Double ' snow melt temperature - degrees F
    Public Tamc3 As Double ' temperature at which snow starts to melt if smc is 3 - degrees F
    Public Igs(2) As Integer ' values: index 1 gives start growing season month number;
    ' index 2 gives end growing season month number
    Public Pcut1(2) As Double ' precip amount, inches, for winter (index1) and growing season (index 2)
    ' at which the curve number reaches AMC-II
    Public Pcut2(2) As Double ' upper level of probable saturation - for winter and growing season
    ' precip (inches) .gt. Pcut2 means saturation (AMC-III)
    Public Function IsValid() As Boolean
        ' Valid only if no error is posted during this call, since the count is compared with
        ' NErrors on entry. The growing-season start month must lie in 1 to 12.
        IsValid = True
        Dim n As Integer = NErrors
        If Igs(1) < 1 Or Igs(1) > 12 Then PostError(1, "Invalid Growing Season Months")
        If NErrors > n Then IsValid = False
    End Function

    ''' <summary>
    ''' ETmon and ETyear are not copied; EtLoad recomputes both from the daily rates.
    ''' </summary>
    Public Sub CopyFrom(ByVal other As clsEtSnow)
        With other
            ETcal = .ETcal
            Dim i As Integer
            For i = 1 To 12
                Cover(i) = .Cover(i)
                Airt(i) = .Airt(i)
                Dhours(i) = .Dhours(i)
            Next i
            Smcoef = .Smcoef
            Absmelt = .Absmelt
            Tsnow = .Tsnow
            Tmelt = .Tmelt
            Tamc3 = .Tamc3
            Igs(1) = .Igs(1)
            Igs(2) = .Igs(2)
            Pcut1(1) = .Pcut1(1)
            Pcut1(2) = .Pcut1(2)
            Pcut2(1) = .Pcut2(1)
            Pcut2(2) = .Pcut2(2)
        End With
    End Sub

    Public Sub Init()
        Dim i As Integer
        ETcal = 1
        For i = 1 To 12
            Cover(i) = 0.5
            Airt(i) = 60
            Dhours(i) = 12
        Next
        Smcoef = 0.06
        Absmelt = 1
        Tsnow = 32
        Tmelt = 32
        Tamc3 = 32
        Igs(1) = 5
        Igs(2) = 9
        Pcut1(1) = 0.5
        Pcut1(2) = 1.4
        Pcut2(1) = 1.1
        Pcut2(2) = 2.1
    End Sub
    ''' <summary>
    ''' Field order and line breaks must match Read: ETcal, one line per month with Cover, Airt and
    ''' Dhours, then the scalars and the Igs and Pcut pairs on one line.
    ''' </summary>
    Public Sub Save(ByVal io As Integer)
        With Me
            Dim i As Integer
            Write(io, .ETcal)
            For i = 1 To 12
                Write(io, .Cover(i))
                Write(io, .Airt(i))
                WriteLine(io, .Dhours(i))
            Next i
            Write(io, .Smcoef)
            Write(io, .Absmelt)
            Write(io, .Tsnow)
            Write(io, .Tmelt)
            Write(io, .Tamc3)
            Write(io, .Igs(1))
            Write(io, .Igs(2))
            Write(io, .Pcut1(1))
            Write(io, .Pcut1(2))
            Write(io, .Pcut2(1))
            WriteLine(io, .Pcut2(2))
        End With
    End Sub

    ''' <summary>
    ''' Any read failure sets Ier and stops; fields read before the failure keep their new values
    ''' and the rest keep their old ones.
    ''' </summary>
    Public Sub Read(ByVal io As Integer)
        With Me
            Ier = False
            Try
                Input(io, .ETcal)
                Dim i As Integer
                For i = 1 To 12
                    Input(io, .Cover(i))
                    Input(io, .Airt(i))
                    Input(io, .Dhours(i))
                Next i
                Input(io, .Smcoef)
                Input(io, .Absmelt)
                Input(io, .Tsnow)
                Input(io, .Tmelt)
                Input(io, .Tamc3)
                Input(io, .Igs(1))
                Input(io, .Igs(2))
                Input(io, .Pcut1(1))
                Input(io, .Pcut1(2))
                Input(io, .Pcut2(1))
                Input(io, .Pcut2(2))
            Catch
                MsgBox("error in et/snowfall parameters")
                Ier = True
            End Try
        End With

    End Sub
    ''' <summary>
    ''' Sets F1, F2 and F3, which sum to 1 in every branch, and the multiplier F4 from the five-day
    ''' temperature and recent precipitation.
    ''' </summary>
    Public Sub AMCCalc()
        With Me
            ' Prec5 is the sum of all 120 entries of P5.
            Prec5 = 0
            Dim i As Integer
            For i = 1 To 120
                Prec5 = Prec5 + P5(i)
            Next i
            ' Uses the previous day's five-day mean; EtLoad sets T5(0) so that day 1 has a value.
            Temp5 = T5(Iday - 1)
            Dim isg As Integer
            ' The growing season includes both end months; with the defaults 5 and 9, May through
            ' September use index 2 and the other months index 1.
            If Imo < .Igs(1) Or Imo > .Igs(2) Then
                isg = 1
            Else
                isg = 2
            End If
            F4 = 1
            ' Snowmelt conditions override the precipitation tests: all weight goes to F3 and F4
            ' takes Absmelt.
            If Temp5 < .Tamc3 Or Smelt > 0 Then
                ' conditions for method 1 calcs - snowmelt
                F4 = .Absmelt
                F1 = 0
                F2 = 0
                F3 = 1
            ElseIf Prec5 < .Pcut1(isg) Then
                ' conditions for method1 - season
                F2 = Prec5 / .Pcut1(isg)
                ' Below Pcut1 the weight moves linearly from F1 to F2: with Pcut1 = 1.4 and Prec5
                ' = 0.7, F2 = 0.5 and F1 = 0.5.
                F1 = 1 - F2
                F3 = 0
            ElseIf Prec5 < .Pcut2(isg) Then
                'method 2
                F3 = (Prec5 - .Pcut1(isg)) / (.Pcut2(isg) - .Pcut1(isg))
                ' This branch runs only when Pcut1 <= Prec5 < Pcut2, so the divisor above is
                ' positive; the weight moves linearly from F2 to F3.
                F1 = 0
                F2 = 1 - F3
            Else
                'method 3
                F1 = 0
                F2 = 0
                F3 = 1
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds daily temperature and ET rate for days 1 to Ndays from Dfirst, the five-day mean
    ''' temperatures T5, and monthly and annual ET totals. Does nothing if Ndays is zero or less.
    ''' </summary>
    Public Sub EtLoad()
        Dim i As Integer
        Dim mo(12) As Integer
        With Me
            If Ndays <= 0 Then Exit Sub
            Ier = False
            Dim thisDate As Date = Dfirst
            For i = 1 To Ndays
                Dim mon As Integer = thisDate.Month
                ' The default daily temperature is the month's mean plus Airtoff; values from the
                ' temperature file overwrite it below.
                Tempf(i) = .Airt(mon) + Header.Airtoff
                Etrate(i) = .Fet(mon, Tempf(i))
                thisDate = thisDate.AddDays(1)
            Next
            ' now read in the user provided daily temperatures, which replace those generated from month average temps just above

            If Not (Header.TemperatureFile = "") Then
                Try
                    FileOpen(1, UserDirectory & Header.TemperatureFile, OpenMode.Input)
                    ' The first line of the file is skipped; each record after it is year, month,
                    ' then one temperature per day of that month.
                    LineInput(1)
                    Dim n As Integer
                    Dim nmon As Integer
                    Dim nyr As Integer
                    Dim tday As Double
                    Do Until EOF(1) Or n >= Ndays
                        Input(1, nyr)
                        ' Years 0 to 9 become 2000 to 2009 and 10 to 99 become 1910 to 1999;
                        ' four-digit years pass unchanged.
                        If nyr < 10 Then nyr = nyr + 2000 Else If nyr < 100 Then nyr = nyr + 1900
                        Input(1, nmon)
                        Dim td, nt As Integer
                        nt = Mday(nyr, nmon)
                        For td = 1 To nt
                            Input(1, tday)
                            thisDate = DateSerial(nyr, nmon, td)
                            ' Dfirst is day 1; values dated outside 1 to Ndays are read but
                            ' discarded. Reading stops at end of file or once a value lands on day
                            ' Ndays or later.
                            n = CInt(DateDiff("d", Dfirst, thisDate, _
                                FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1)
                            If (n > 0 And n <= Ndays) Then
                                Tempf(n) = tday + Header.Airtoff
                                Etrate(n) = .Fet(nmon, Tempf(n))
                            End If
                        Next td
                    Loop
                Catch ex As Exception
                    ' On failure Ier is set; days already read keep the file values and the others
                    ' keep the monthly defaults.
                    MsgBox("Temperature file: " & Header.TemperatureFile & " is corrupt or not found in directory: " & UserDirectory)
                    FileClose(1) : Ier = True
                End Try
                FileClose(1)

            End If

            ' now find the temperature for 5 days before each day for use in AMC index
            Dim n30, j As Integer
            For i = 1 To Ndays
                Dim tsum As Double = 0

                ' T5(i) averages day i and up to four days before it, fewer at the start: T5(3) =
                ' (Tempf(1) + Tempf(2) + Tempf(3)) / 3.
                If i < 5 Then n30 = i Else n30 = 5
                For j = 1 To n30
                    tsum = tsum + Tempf(i - j + 1)
                Next j
                T5(i) = tsum / n30
            Next i
            ' AMCCalc reads T5(Iday - 1), so day 1 needs a value at index 0.
            T5(0) = T5(1)

            For i = 1 To 12
                ETmon(i) = 0
                mo(i) = 0
            Next i
            ETyear = 0
            thisDate = Dfirst
            For i = 1 To Ndays
                Dim mon As Integer = thisDate.Month
                ETmon(mon) += Etrate(i)
                mo(mon) += 1
                ETyear += Etrate(i)
                thisDate = thisDate.AddDays(1)
            Next i
            ' Scaled to a 365.25-day year: a total of 60 over 730 days gives 30.02.
            ETyear = 365.25 * ETyear / Ndays
            For i = 1 To 12
                If mo(i) > 0 Then
                    ' The month's daily mean times its day count; 1984 is a leap year, so February
                    ' counts 29 days. Months with no simulated day stay 0.
                    ETmon(i) = Mday(1984, i) * ETmon(i) / mo(i)
                End If
            Next i
        End With
    End Sub
    ''' <summary>
    ''' Returns 0 at or below 32 F. Month i, 1 to 12, selects Cover and Dhours; the rate grows with
    ''' the square of day length.
    ''' </summary>
    Public Function Fet(ByVal i As Integer, ByVal tair As Double) As Double

        ' this function calculates et rate in inches/hour for month number i

        Dim kh, krp, ta As Double
        With Me
            If tair <= 32 Then
                Fet = 0
            Else
                ' convert air t to celsius
                ta = 5 * (tair - 32) / 9
                kh = 32.86 * ((0.00738 * ta + 0.8072) ^ 8 - 1.9 * 10 ^ -5 * Math.Abs(1.8 * ta + 48) + 0.001316)
                krp = kh * .ETcal * .Cover(i) * 0.021 * .Dhours(i) ^ 2 / (273 + ta)
                Fet = krp / 2.54
            End If
        End With

    End Function
End Class
