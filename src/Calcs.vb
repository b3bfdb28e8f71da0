''' <summary>
''' Reads hourly precipitation from a text file, splits each hour into rain or snow, runs a
''' degree-day snowmelt and snowpack balance, and drives the watershed and device updates through
''' Mhr sub-steps of every hour. Run calls StartRun first, which indexes the output variables, loads
''' the precipitation and other inputs, sorts the devices and watersheds, and initializes them. It
''' then passes over every day and hour, starting a new event after a long enough dry gap. The
''' module's public fields hold the current date, hour and event totals that the update, save and
''' summary routines share. At the end it sums the saved events into Storm(0), checks device mass
''' balances, and closes the daily and traced outputs.
''' </summary>
Module Calcs

    Public dAccess As System.Data.OleDb.OleDbConnection
    Public ExecSpeed As Double
    Public ExecTime As Double
    Public DebugSwitch As Boolean
    Public DatePrecipMin As Date
    Public DatePrecipMax As Date

    ''' <summary>
    ''' Marks a date as not given; ReadPrecip compares header dates and its own trackers against it.
    ''' </summary>
    Public DateMissing As Date = DateSerial(9999, 1, 1)
    ''' <summary>
    ''' Replaces a missing stop date, so reading runs to the end of the precipitation file.
    ''' </summary>
    Public DateMax As Date = DateSerial(9999, 12, 31)
    ''' <summary>
    ''' One-based day index into the 36600-slot daily arrays; day 1 is Dfirst.
    ''' </summary>
    Public Iday As Integer

    ''' <summary>
    ''' Rolling window of rain plus melt. Each hour slot 121 gets the new value and slots 1 to 120
    ''' shift down one, so slot 120 holds the current hour and slot 1 the hour 119 hours earlier.
    ''' </summary>
    Public P5(150) As Double
    Public T5(36600) As Double
    Public Etrate(36600) As Double
    ''' <summary>
    ''' One temperature per day. Run applies it to all 24 hours of that day for the rain or snow
    ''' split and for melt.
    ''' </summary>
    Public Tempf(36600) As Double

    ''' <summary>
    ''' Precip(day, hour): hours 1 to 24 hold the scaled hourly values, and column 0 holds the day's
    ''' total built by ReadPrecip.
    ''' </summary>
    Public Precip(36600, 24) As Double
    ''' <summary>
    ''' Index 0 is Flow, then particles 1 to Nparticles, then components. Nparticles plus
    ''' Ncomponents must therefore fit within 15.
    ''' </summary>
    Public VariableName(15) As String
    Public VariableUsed(15) As Boolean
    ''' <summary>
    ''' Maps output column 1 to Nvar onto the index of a used variable.
    ''' </summary>
    Public IVar(15) As Integer
    ''' <summary>
    ''' Slots 1 to Nstorm hold saved events. Slot 0 holds the totals that SumOverStorms builds.
    ''' </summary>
    Public Storm(10000) As clsEvent

    Public Interrupt As Boolean
    Public Iend As Boolean
    Public Runtxt As String
    ''' <summary>
    ''' System-wide terms by particle and term number, filled by OverallTerms.
    ''' </summary>
    Public DY0(15, 15) As Double
    Public Runtxt2 As String

    Public Ndays As Integer
    Public Prec5 As Double
    Public Temp5 As Double
    Public F1 As Double
    Public F2 As Double
    Public F3 As Double
    Public F4 As Double

    Public TimeTotal As Integer
    Public TimeEv As Integer
    Public TimeW As Integer
    Public Time0 As Integer
    ''' <summary>
    ''' Hours since the last wet hour, i.e. TimeTotal minus TimeW; StartStorm resets it to 0.
    ''' </summary>
    Public Ndry As Integer

    Public Rain As Double
    Public Snow As Double
    Public Crain As Double
    Public Csmelt As Double
    ''' <summary>
    ''' Fraction of an hour per sub-step, set to 1/Mhr in Run.
    ''' </summary>
    Public Deltat As Double
    Public Smelt As Double
    Public Emax As Double
    Public Ddate As Double
    Public Snowpack As Double
    Public Erain As Double
    Public Emelt As Double
    Public Eprec As Double
    Public Etmax As Double

    Public Sweepon As Boolean
    Public Nstorms As Integer
    Public Cprec As Double
    ''' <summary>
    ''' Rain plus melt accumulated over the current event; cRainMeltLast holds its value from before
    ''' the latest sub-step.
    ''' </summary>
    Public CRainMelt As Double
    Public cRainMeltLast As Double
    ''' <summary>
    ''' Daily sums of rain, melt and snow, cleared at the start of each day and written by the daily
    ''' and projection-mode outputs.
    ''' </summary>
    Public draiN As Double
    Public dmelT As Double
    Public dsnoW As Double
    Public NVariables As Integer
    Public Nvar As Integer
    Public DateEv As Date
    Public Dfirst As Date
    Public Dlast As Date
    Public Dcurrent As Date
    Public DateTimeCurrent As Date
    Public Dsave As Date

    ''' <summary>
    ''' io 0 opens the file and writes its header, 1 writes one day, and 2 closes the file.
    ''' </summary>
    Sub SaveDaily(ByVal io As Integer)
        SaveClimate_ASCII(io)
    End Sub

    ''' <summary>
    ''' Runs Maxloop passes over the whole record. Only the last pass can set Keep, so earlier
    ''' passes only bring the model state up before output starts. Any failure jumps to the issue
    ''' label, which sets Ier.
    ''' </summary>
    Public Sub Run()

        Interrupt = False
        Ier = False
        HasRun = False
        Dim tmstart, tmEnd As Date
        Dim exectm As TimeSpan
        Dim istep, iloop, i, idnow, j As Integer

        Status("Starting")
        StartRun()
        ' A failed start returns before any old output file is deleted.
        If Ier Then PostError(2, "") : Exit Sub

        KillFiles()
        If TraceStep > 0 Then SaveTraced(0)
        SaveDaily(0)

        Status("Running..")
        frmParent.ProgressBar(0)

        ' With Mhr = 4, each sub-step is 0.25 h, so adding Rain * Deltat over the four steps adds
        ' exactly one hour's Rain.
        Deltat = 1 / Header.Mhr

        'iteration loop
        tmstart = Now
        Application.DoEvents()
        ' Snowpack is not cleared between passes; only StartRun zeroes it, so each pass inherits
        ' the snowpack left by the previous one.
        For iloop = 1 To Header.Maxloop 'iteration loop

            Tsim = 0
            Nstorm = 0
            TimeTotal = 0 'cum hours of calculation
            TimeEv = 0 'cum hours of calculation (end of event)
            TimeW = 0 'cum hour of wet
            ' Keep is 0 while not saving and -1, the Visual Basic True value, once saving starts,
            ' so it combines bitwise with Boolean terms.
            Keep = 0
            DebugSwitch = True

            For Iday = 1 To Ndays 'main calculation loop

                ' The first day of every pass opens a fresh event, resetting the accumulators and
                ' the watershed and device event state.
                If Iday = 1 Then StartStorm()

                frmParent.ProgressBar(1)

                Dcurrent = Dfirst.AddDays(Iday - 1)
                Y4mmdd(Dcurrent, Iyr, Imo, Ida)

                draiN = 0
                dmelT = 0
                dsnoW = 0

                For Ihr = 1 To 24 'hourly calc

                    TimeTotal = TimeTotal + 1
                    DateTimeCurrent = Dcurrent.AddHours(Ihr)

                    ' A temperature equal to Tsnow counts as snow; all of the hour's precipitation
                    ' goes to one form.
                    If Tempf(Iday) > EtSnow.Tsnow Then
                        Rain = Precip(Iday, Ihr) : Snow = 0
                    Else
                        Rain = 0 : Snow = Precip(Iday, Ihr)
                    End If

                    ' Degree-day melt spread over 24 hours: with Tempf 40, Tmelt 32 and Smcoef
                    ' 0.1, each hour melts 0.8/24, about 0.033. The next line caps melt at the
                    ' snowpack plus this hour's snow, so the pack never goes negative.
                    Smelt = MAx(0.0, (Tempf(Iday) - EtSnow.Tmelt) * EtSnow.Smcoef / 24)
                    Smelt = MIn((Snowpack + Snow), Smelt)
                    Snowpack = Snowpack + Snow - Smelt

                    'tracks antecedent dry times and wet time (Keep).
                    If Rain + Smelt = 0 Then 'is dry at end of hour
                        ' Example: with the last wet hour at TimeTotal 100 and the current hour
                        ' 106, Ndry becomes 6.
                        Ndry = TimeTotal - TimeW
                    Else 'is wet
                        ' A wet hour after more than Mit dry hours starts a new event. With Mit =
                        ' 6, the gap must be at least 7 hours.
                        If Ndry > Header.Mit Then 'a new event
                            ' The ending event is saved only while saving, and only when its
                            ' elapsed hours differ from its trailing dry hours, i.e. it had wet
                            ' time. NWet is then reset to the hours from event start to its last
                            ' wet hour.
                            If (Keep And (Nint <> Ndry)) Then
                                Nstorm += 1 'increment a storm number
                                NWet = Nint - Ndry
                                Status("Storm " & Nstorm)
                                ' Save is called before StartStorm clears the totals, so the
                                ' module fields still hold the ending event's values.
                                Storm(Nstorm) = New clsEvent
                                Storm(Nstorm).Save()
                            End If
                            StartStorm()
                            TimeEv = TimeTotal
                            DateEv = DateTimeCurrent
                            ' Saving begins at the first event onset on or after Dsave in the
                            ' final pass, so saved output always starts on an event boundary.
                            ' Time0 records that hour.
                            If (Not Keep) And (Dcurrent >= Dsave) And (iloop = Header.Maxloop) Then
                                Keep = -1
                                Time0 = TimeTotal
                            End If
                        End If
                        ' Counts wet hours; TimeW marks the last wet hour, which the next dry hour
                        ' uses to compute Ndry.
                        NWet += 1
                        TimeW = TimeTotal
                    End If
                    ' Hours since the event started, wet or dry.
                    Nint += 1

                    ' Tsim counts only the hours simulated while saving and is written as TimeHrs.
                    If Keep Then Tsim += 1

                    ' Every sub-step of the hour uses the same Rain, Snow and Smelt rates.
                    For istep = 1 To Header.Mhr

                        cRainMeltLast = CRainMelt

                        Crain += Rain * Deltat
                        Csmelt += Smelt * Deltat

                        CRainMelt = Crain + Csmelt
                        ' Cprec includes snowfall, while CRainMelt counts only rain and melt.
                        Cprec += (Rain + Snow) * Deltat

                        CalcStep(istep)

                    Next istep

                    P5(121) = Smelt + Rain

                    For j = 1 To 120
                        P5(j) = P5(j + 1)
                    Next j

                    ' Hourly values accumulate into the day's totals for the daily row.
                    draiN = draiN + Rain
                    dmelT = dmelT + Smelt
                    dsnoW = dsnoW + Snow

                    ' Hourly tracing happens only while saving.
                    If Keep And TraceStep > 0 Then SaveTraced(1)


                Next Ihr '---------- end of hourly calc --------------

                If Keep Then SaveDaily(1)

                Application.DoEvents()
                ' DoEvents lets the interface run once a day; a set Interrupt ends the run through
                ' the failure path.
                If Interrupt Then GoTo issue

            Next Iday '--------------------- end day loop ---------------------

            If Nstorm = 9999 Then GoTo lend
        Next iloop ' iterations loop
lend:

        Status("Wait...")

        ' The last event is still open when the loops end, so it is saved here if it has hours and
        ' saving was on.
        If Nint > 0 And Keep Then
            NWet = Nint - Ndry
            Nstorm += 1
            Storm(Nstorm) = New clsEvent
            Storm(Nstorm).Save()
        End If

        SaveDaily(2)
        If TraceStep > 0 Then SaveTraced(2)
        ' A run that saved no events is reported as failed, after the output files have already
        ' been closed.
        If Not Nstorm > 0 Then GoTo issue

        Ier = False
        tmEnd = Now
        exectm = New TimeSpan(tmEnd.Ticks - tmstart.Ticks)
        ' One second is 10,000,000 ticks, so this gives seconds.
        ExecTime = exectm.Ticks / 10000000
        ' The second argument is device-years simulated from the last pass's hours. Example: 3
        ' devices over 87,660 hours gives 3 * 87660 / 24 / 365.25 = 30.
        ExecSpeed = Ratv(ExecTime, Ndev * TimeTotal / 24 / 365.25)

        SumOverStorms()

        frmParent.ProgressBar(2)


        If Not SensitivityMode Then
            NErrors = 0
            For i = 1 To Ndev
                With Device(Idind(i))
                    For j = 0 To Nparticles
                        ' Balance errors are in percent and are checked for every particle index,
                        ' including 0. A warning is posted when the absolute value exceeds Ermax.
                        If Math.Abs(.BalanceError(j)) > Header.Ermax Then
                            PostError(1, "Warning--- Device " & .DLab & " mass balance error for " & Particle(j).Plab & " = " _
                                            & Format(.BalanceError(j), "##0.0") & "% - increase steps per hour")
                        End If
                    Next j
                End With
            Next i
        End If

        HasRun = True
        Status("Ready")

        ' Outside sensitivity mode, HasRun ends False when PostErrorAbhort returns True.
        If Not SensitivityMode Then HasRun = Not PostErrorAbhort()
        Ier = Not HasRun

        Exit Sub
issue:
        Ier = True
        frmParent.ProgressBar(2)
        MsgBox("Simulation failed for some reason.")
        Status("Simulation Failed")

    End Sub

    ''' <summary>
    ''' Each sub-step updates the watersheds, prepares every device, computes watershed discharge,
    ''' and then updates the devices in the Idind order that SortDevices sets in StartRun.
    ''' </summary>
    Sub CalcStep(ByVal isteP As Integer)


        Dim i As Integer

        For i = 1 To Nwat

            Watershed(Iwind(i)).Update(2)


        Next i

        For i = 1 To Ndev

            Device(Idind(i)).InitializeStep()

        Next i

        For i = 1 To Nwat

            Watershed(Iwind(i)).DischargeCalc()

        Next i

        For i = 1 To Ndev

            Device(Idind(i)).Update(Idind(i), 2)
            ' Hourly device values are collected only on the last sub-step of an hour, and only
            ' when tracing.
            If isteP = Header.Mhr And Device(Idind(i)).Used And TraceStep > 0 Then Device(Idind(i)).GetHourly()

        Next i

    End Sub

    ''' <summary>
    ''' Builds the index tables used by output: the used variables, the used devices and watersheds
    ''' in sorted order, and the used u terms.
    ''' </summary>
    Sub InitializeVariableIndex()

        Dim i, j, kk As Integer

        CheckCase()
        If Ier Then Exit Sub

        'these are the variables that are output in both daily and traced output
        VariableName(0) = "Flow" : VariableUsed(0) = True
        ' Flow sits at index 0 and is always used, but it is not counted in NVariables.
        For i = 1 To Nparticles

            VariableName(i) = Particle(i).Plab
            VariableUsed(i) = Particle(i).Used
        Next i

        For i = 1 To Ncomponents

            VariableName(i + Nparticles) = Component(i).Clab
            VariableUsed(i + Nparticles) = Component(i).Used

        Next i

        NVariables = Ncomponents + Nparticles

        IVar(0) = 0
        Nvar = 0

        TSSvar = 0
        ' Example: with particles TSS and TP used and one unused component, NVariables is 3, Nvar
        ' is 2 and IVar holds 0, 1, 2. TSSvar becomes the index whose name matches TSS in any
        ' case, or stays 0.
        For i = 1 To NVariables

            If UCase(VariableName(i)) = "TSS" Then TSSvar = i
            If VariableUsed(i) Then Nvar += 1 : IVar(Nvar) = i
        Next i

        NdevM = 0 'number of existent, connected devices
        IdevM(0) = 0
        ' IdZero is 1 only when there is a single device.
        If Ndev = 1 Then IdZero = 1 Else IdZero = 0
        For i = 1 To Ndev

            j = Idind(i)
            ' IdevM lists the used devices in sorted order, and IdevMInv maps a device number back
            ' to its position in that list.
            If Device(j).Used Then
                NdevM += 1
                IdevM(NdevM) = j
                IdevMInv(j) = NdevM
            End If
        Next i

        NwatM = 0 'number of connected watersheds
        IwatM(0) = 0
        For i = 1 To Nwat

            j = Iwind(i)
            If Watershed(j).Used Then
                NwatM += 1
                IwatM(NwatM) = j
            End If
        Next i

        'output an u term? used variables only in traced output file.
        'used variables are defined by the user as part of the case
        NuTerms = 0
        For i = 1 To 15

            ' IuTerm lists the used term numbers from 1 to 15.
            If TermUsed(i) Then NuTerms += 1 : IuTerm(NuTerms) = i
        Next i

    End Sub

    ''' <summary>
    ''' Each stage checks Ier and stops at the first failure. Variables are indexed and the
    ''' precipitation is read before the devices are sorted and initialized with Update(0), and
    ''' devices are initialized before watersheds.
    ''' </summary>
    Public Sub StartRun()

        Ier = False

        InitializeVariableIndex()

        If Ier Then Exit Sub

        ReadPrecip()
        If Ier Then Exit Sub

        EtSnow.EtLoad()
        If Ier Then Exit Sub

        CheckCase()
        If Ier Then Exit Sub

        SortDevices()
        If Ier Then Exit Sub

        Dim i As Integer
        For i = 1 To Ndev

            Device(Idind(i)).Update(Idind(i), 0)
            If Ier Then Return

        Next i

        SortWatersheds()
        If Ier Then Exit Sub

        For i = 1 To Nwat

            Watershed(Iwind(i)).Update(0)
            If Ier Then Return

        Next i

        '--- initialize flags and accumulator variables
        Snowpack = 0

    End Sub

    ''' <summary>
    ''' Clears the event accumulators, recomputes the AMC state, then starts the new event for the
    ''' watersheds before the devices.
    ''' </summary>
    Public Sub StartStorm()


        Dim i As Integer

        Nint = 0
        Ndry = 0
        Crain = 0
        Csmelt = 0
        Cprec = 0
        CRainMelt = 0
        EtSnow.AMCCalc()
        For i = 1 To Nwat

            Watershed(Iwind(i)).Update(1)

        Next i

        For i = 1 To Ndev

            Device(Idind(i)).Update(Idind(i), 1)

        Next i

    End Sub


    ''' <summary>
    ''' Expects one header line, then records of year, month, day and 24 hourly values. It fills
    ''' Precip from Dfirst onward and narrows Dfirst, Dsave and Dlast to the dates actually read.
    ''' </summary>
    Public Sub ReadPrecip()

        Dim yr, Mo, Dd, iday2, Id1, iplot, i, j As Integer
        Dim valu As Double
        Dim Dsave2, Dprecip As Date
        Dim inDayRange As Boolean
        Ier = False

        With Header
            Dfirst = .Dstart
            Dsave = .Dkeep
            Dlast = .Dstop
        End With

        If Dlast = DateMissing Then Dlast = DateMax

        DatePrecipMin = DateMissing
        DatePrecipMax = DateMissing
        Dsave2 = DateMissing
        iplot = 0
        ' Clears every day and hour, including the column 0 totals, so days missing from the file
        ' stay at zero.
        For Id1 = 1 To 36600

            For i = 0 To 24

                Precip(Id1, i) = 0
            Next i
        Next Id1

        ' With no file named, Precip stays at zero and only the date check at the end runs.
        If Not (Header.StormFile = "") Then

            ' With no start given, the loop starts before any date and reads from the file's start.
            If Dfirst = DateMissing Then Dprecip = Date.MinValue Else Dprecip = Dfirst
            Try
                FileOpen(1, UserDirectory & Header.StormFile, OpenMode.Input)
            Catch
                MsgBox("Precip file: " & Header.StormFile & " was not found in the case directory: " & UserDirectory)
                Ier = True
                Exit Sub
            End Try

            Try

                i = 0
                ' Skips the header line.
                LineInput(1)
                ' Reading stops at end of file, once a record on or after Dlast has been read, or
                ' when the day index reaches 36600.
                While Not (EOF(1) Or Dprecip >= Dlast Or i >= 36600)

                    iplot = iplot + 1

                    Input(1, yr)
                    ' Short years are expanded: 5 becomes 2005 and 85 becomes 1985.
                    If yr < 10 Then yr = 2000 + yr Else If yr < 100 Then yr = 1900 + yr
                    Input(1, Mo)
                    Input(1, Dd)
                    Dprecip = DateSerial(yr, Mo, Dd)
                    DatePrecipMax = Dprecip
                    If DatePrecipMin = DateMissing Then
                        DatePrecipMin = Dprecip
                        ' On the first record, Dfirst moves to the file's first date if no start
                        ' was given or the start is earlier than the file. A warning is shown if
                        ' the file begins after the requested start.
                        If Dfirst = DateMissing Or Dfirst < DatePrecipMin Then Dfirst = Dprecip
                        If Not (Header.Dstart = DateMissing) And Dprecip > Header.Dstart Then
                            MsgBox("Precip file starts on " & Dprecip & ", after specified start of simulation " & Header.Dstart)
                        End If

                    End If
                    ' Day offset from Dfirst: with Dfirst on January 1, a record for January 3
                    ' gives i = 3. Records before Dfirst give i of 0 or less and are read but not
                    ' stored.
                    i = DateDiff("d", Dfirst, Dprecip) + 1
                    If Dprecip <= Dlast And i > 0 Then
                        inDayRange = True
                        If Dsave2 = DateMissing Then Dsave2 = Dprecip
                    Else
                        inDayRange = False
                    End If

                    ' All 24 values are read even for days outside the range, which keeps the
                    ' input in step with the records.
                    For j = 1 To 24

                        Input(1, valu)
                        If inDayRange Then

                            ' Facv is a percentage: 100 keeps the values as read and 110 raises
                            ' them by 10%.
                            Precip(i, j) = valu * Header.Facv / 100
                            Precip(i, 0) = Precip(i, 0) + Precip(i, j)

                        End If
                    Next j

                End While

                FileClose(1)

                ' Dfirst becomes the first date actually stored, and Dsave defaults to it or is
                ' raised to it.
                Dfirst = Dsave2
                If (Dsave = DateMissing) Or (Dsave < Dfirst) Then Dsave = Dfirst
                ' Dlast is clipped to the last date read. For example, January 1 to December 31 of
                ' a non-leap year gives Ndays = 365.
                If Dlast > Dprecip Then Dlast = Dprecip

                Ndays = DateDiff("d", Dfirst, Dlast) + 1
                If Not (Header.Dstop = DateMissing) And Dlast < Header.Dstop Then MsgBox("Precip file ends on " & Dlast & ", before specified end of simulation " & Header.Dstop)

            Catch
                ' Any read or conversion error lands here and reports how many records were
                ' reached.
                MsgBox("Corrupt Precip File at Record Number" & iplot & "   " & Dprecip)
                FileClose(1)
                Ier = True
                Exit Sub
            End Try

        End If

        ' Rejects a save date before the start, an end before the start or the save date, or no
        ' days.
        If (Dsave < Dfirst Or Dlast < Dfirst Or Dlast < Dsave Or Ndays <= 0) Then
            MsgBox("Specified date range not found in precipitation file: " & Header.StormFile)
            Ier = True
        End If


    End Sub

    Public Sub Otitle(ByVal kout As Integer)

        ' Writes the title, case file and the start, save and end dates as one record to file
        ' number kout.
        WriteLine(kout, Header.Title, Header.CaseFile, DateDump(Dfirst), DateDump(Dsave), _
        DateDump(Dlast))

    End Sub

    ''' <summary>
    ''' Builds Storm(0) as the total over all saved events: rain, melt, precipitation and hour
    ''' counts are summed, peak flows and elevations become the maxima and minimum, and loads are
    ''' summed per device, particle and Jut term.
    ''' </summary>
    Public Sub SumOverStorms()

        Dim i, j, k1, k2, ib As Integer

        Storm(0) = New clsEvent
        Nstorms = Nstorm
        'zero out the event summary variables

        With Storm(0)

            For i = 0 To Ndev

                ib = Idind(i)
                .E_QoMax(ib) = 0
                .E_QiMax(ib) = 0
                .E_Elmax(ib) = 0
                ' Elevation minimum starts at 99999, so the first comparison takes the device's
                ' value.
                .E_Elmin(ib) = 99999
                .E_Fwet(ib) = 0
                For k1 = 0 To Nparticles

                    For k2 = 1 To Nut

                        .E_Load(ib, k1, Jut(k2)) = 0
                    Next k2 'k2
                Next k1 'k1
            Next i 'i

            .E_Nint = 0
            .E_Nstorm = Nstorm
            .E_Csmelt = 0
            .E_Crain = 0
            .E_Cprec = 0
            .E_NWet = 0
            .E_F1 = 0
            .E_F2 = 0
            .E_F3 = 0
            For j = 1 To Nstorms

                ' The sums use Crain, Csmelt, Cprec, Nint, NWet and each device's fields as they
                ' stand right after Storm(j).Read().
                Storm(j).Read()

                .E_Crain += Crain
                .E_Csmelt += Csmelt
                .E_Cprec += Cprec
                .E_Nint += Nint
                .E_NWet += NWet

                For i = 1 To Ndev

                    ib = Idind(i)
                    .E_Fwet(ib) += Device(ib).Fwet
                    .E_QoMax(ib) = MAx(.E_QoMax(ib), Device(ib).Qomax)
                    .E_QiMax(ib) = MAx(.E_QiMax(ib), Device(ib).Qimax)
                    .E_Elmax(ib) = MAx(.E_Elmax(ib), Device(ib).Elmax)
                    .E_Elmin(ib) = MIn(.E_Elmin(ib), Device(ib).Elmin)

                    For k1 = 0 To Nparticles

                        For k2 = 1 To Nut

                            .E_Load(ib, k1, Jut(k2)) += Device(ib).Dy(k1, Jut(k2))
                        Next k2 'k2
                    Next k1 'k1
                Next i 'i

            Next j
        End With 'object.storm(0)

        ' Read is called on Storm(0) after its totals are complete.
        Storm(0).Read()

    End Sub

    Sub OverallTerms()
        ' ''this sub calculates multiple device output terms for connected devices
        ' ''currently this includes D9, D10, D12, D13, D15

        Dim i, j As Integer

        ' Each particle's 15 system terms are rebuilt from zero on every call.
        For i = 0 To Nparticles
            For j = 1 To 15
                DY0(i, j) = 0
            Next j


            For j = 1 To Ndevices


                With Device(Idind(j)) 'for each connected device
                    DY0(i, 1) = DY0(i, 1) + .Dy(i, 1) 'add the load for each particle
                    ' Terms 3, 4 and 11 come only from devices whose Jo(1) is 0; terms 6 and 7
                    ' likewise depend on Jo(2) and Jo(3).
                    If .Jo(1) = 0 Then
                        DY0(i, 3) = DY0(i, 3) + .Dy(i, 3)
                        DY0(i, 4) = DY0(i, 4) + .Dy(i, 4)
                        DY0(i, 11) = DY0(i, 11) + .Dy(i, 4)
                    End If
                    DY0(i, 5) = DY0(i, 5) + .Dy(i, 5)
                    If .Jo(2) = 0 Then DY0(i, 6) = DY0(i, 6) + .Dy(i, 6)
                    If .Jo(3) = 0 Then DY0(i, 7) = DY0(i, 7) + .Dy(i, 7)
                    DY0(i, 8) = DY0(i, 8) + .Dy(i, 8)
                    DY0(i, 14) = DY0(i, 14) + .Dy(i, 14)
                End With
            Next j

            DY0(i, 9) = DY0(i, 1) 'source
            DY0(i, 10) = DY0(i, 6) + DY0(i, 7) 'total system inputs
            DY0(i, 12) = DY0(i, 10) + DY0(i, 11) 'system generated load
            DY0(i, 13) = DY0(i, 5) + DY0(i, 8) 'system removal
            ' Example: source 100, inputs 20 with term 11 at 5 gives 25, removal 30 and term 14 at
            ' 10, so the balance is 100 - 25 - 30 - 10 = 35.
            DY0(i, 15) = DY0(i, 9) - DY0(i, 12) - DY0(i, 13) - DY0(i, 14) 'balance

            ' The system totals are stored as Device(0)'s terms.
            With Device(0)
                For j = 1 To 15

                    .Dy(i, j) = DY0(i, j)
                Next j
            End With

        Next i
    End Sub
    Public Sub UpdateClimate(ByVal id As Integer)

    End Sub

    Public Function DateDump(ByVal d As Date) As String

        ' The Date is converted to its default string form by implicit conversion.
        DateDump = d

    End Function
    ''' <summary>
    ''' Collects traced rows for the first used device in three tables: climate columns,
    ''' TraceTerm(1) rows in Hp and TraceTerm(2) rows in Hp2. io 0 writes the headers, 1 adds a row,
    ''' and 2 copies the tables into the chart workbook. TraceStep 1 traces daily and 2 traces
    ''' hourly.
    ''' </summary>
    Public Sub SaveTraced_ASCII(ByVal io As Integer)

        ' The arrays keep their contents between calls; io = 0 sizes Hp and Hp2 again for the
        ' current Nvar.
        Static DyExcel(0 To 36600, 0 To 7) As Object
        Static Hp(0 To 36600, 0 To 8 + 2 * Nvar) As Object
        Static Hp2(0 To 36600, 0 To 8 + 2 * Nvar) As Object
        Static ip1, ip2, dmx1, dmx2 As Integer
        Dim i, j As Integer
        Dim d1 As clsDevice
        Dim d2 As clsDevice
        Dim Totdy0 As Double
        Dim totdy1 As Double
        Const icols0 As Integer = 8

        ' Nothing is traced when no device is in use.
        If NdevM = 0 Then Exit Sub

        Select Case io 'stored in the same array and destination workbook as projection mode.

            Case 0

                ' ReDim without Preserve clears both tables. Columns are 0 to 8 plus Nvar load and
                ' Nvar concentration columns, so Nvar = 2 gives 13 columns.
                ReDim Hp(0 To 36600, 0 To icols0 + 2 * Nvar)
                ReDim Hp2(0 To 36600, 0 To icols0 + 2 * Nvar)
                If TraceStep = 1 Then
                    DyExcel(0, 1) = "CumDays"
                    DyExcel(0, 2) = "Month"
                Else
                    DyExcel(0, 1) = "CumHours"
                    DyExcel(0, 2) = "Event"
                End If

                DyExcel(0, 0) = "Date"
                DyExcel(0, 3) = "Rain"
                DyExcel(0, 4) = "SnowMelt"
                DyExcel(0, 5) = "Snow"
                DyExcel(0, 6) = "SnowPack"
                DyExcel(0, 7) = "Temp"

                Hp(0, 0) = "Device"
                Hp(0, 1) = "Term"
                Hp(0, 2) = "Date"
                Hp(0, 3) = DyExcel(0, 1)
                Hp(0, 4) = DyExcel(0, 2)
                Hp(0, 5) = "Elevft"
                Hp(0, 6) = "DevVolacft"
                Hp(0, 7) = "FlowVolacft"
                Hp(0, 8) = "FlowRatecfs"

                For j = 1 To Nvar

                    Hp(0, icols0 + j) = TrimPct("L_" & VariableName(IVar(j)))
                    Hp(0, icols0 + j + Nvar) = TrimPct("C_" & VariableName(IVar(j)))
                Next j

                For j = 0 To icols0 + 2 * Nvar
                    Hp2(0, j) = Hp(0, j)
                Next j

                ip1 = 0
                ip2 = 0
                dmx2 = 0 'number of months
                Exit Sub
            Case 1

                ' Daily mode writes a row only at hour 24.
                If TraceStep = 1 And Ihr < 24 Then Exit Sub
                ' Dry rows are skipped unless zeros are traced or the mode is hourly. A dry row is
                ' still kept when any used device shows positive flow for either traced term.
                If Not (Rain > 0 Or Smelt > 0 Or TraceZeros Or TraceStep = 2) Then 'trace only wet times if daily trace, if TraceZeros=1 trace all times steps

                    For i = 1 To NdevM


                        With Device(IdevM(i))
                            If .DyHr(0, TraceTerm(1)) > 0 Or .DyHr(0, TraceTerm(2)) > 0 Then GoTo traget
                        End With
                    Next i
                    Exit Sub
                End If
traget:
                ' Rows beyond 36600 are dropped.
                If ip1 >= 36600 Then Exit Sub 'time
                ip1 = ip1 + 1

                DyExcel(ip1, 0) = DateTimeCurrent

                If TraceStep = 2 Then
                    DyExcel(ip1, 1) = TimeTotal
                    ' Nstorm + 1 is the number of the event in progress, since Nstorm counts
                    ' events already saved.
                    DyExcel(ip1, 2) = Nstorm + 1
                    DyExcel(ip1, 0) = DateTimeCurrent
                Else
                    dmx1 = Dcurrent.Month
                    ' Counts months in order: rows in January, January and February get 1, 1 and
                    ' 2. dmx2 starts at 0, so the first row gets 1.
                    If Not dmx1 = dmx2 Then

                        ip2 = ip2 + 1
                        dmx2 = dmx1
                    End If
                    DyExcel(ip1, 2) = ip2
                    DyExcel(ip1, 1) = Iday
                    DyExcel(ip1, 0) = Dcurrent
                End If

                DyExcel(ip1, 6) = Snowpack
                DyExcel(ip1, 7) = Tempf(Iday)

                d1 = Device(IdevM(1))

                Hp(ip1, 0) = d1.DLab
                Hp(ip1, 1) = TraceTerm(1)
                Hp(ip1, 2) = DyExcel(ip1, 0)
                Hp(ip1, 3) = DyExcel(ip1, 1)
                Hp(ip1, 4) = DyExcel(ip1, 2)
                Hp(ip1, 5) = d1.EMean
                Hp(ip1, 6) = d1.VMean

                Hp2(ip1, 0) = d1.DLab
                Hp2(ip1, 1) = TraceTerm(2)
                Hp2(ip1, 2) = DyExcel(ip1, 0)
                Hp2(ip1, 3) = DyExcel(ip1, 1)
                Hp2(ip1, 4) = DyExcel(ip1, 2)
                Hp2(ip1, 5) = d1.EMean
                Hp2(ip1, 6) = d1.VMean

                If TraceStep = 2 Then

                    DyExcel(ip1, 3) = Rain 'rainfall
                    DyExcel(ip1, 4) = Smelt 'snowmelt
                    DyExcel(ip1, 5) = Snow 'snowfall
                    Hp(ip1, 7) = MAx(0, d1.DyHr(0, TraceTerm(1))) 'flow
                    Hp(ip1, 8) = MAx(d1.DyHr(0, TraceTerm(1)) * FlowConvert, 0)
                    Hp2(ip1, 7) = MAx(0, d1.DyHr(0, TraceTerm(2))) 'flow
                    Hp2(ip1, 8) = MAx(d1.DyHr(0, TraceTerm(2)) * FlowConvert, 0)

                    For j = 1 To Nvar

                        i = IVar(j)
                        Hp(ip1, icols0 + j) = MAx(0, d1.DyHr(i, TraceTerm(1)) * LoadConvert) 'load
                        Hp2(ip1, icols0 + j) = MAx(0, d1.DyHr(i, TraceTerm(2)) * LoadConvert) 'load

                        If d1.DyHr(0, TraceTerm(1)) > 0 Then
                            ' Concentration is load divided by flow for the term. With no flow the
                            ' cell is set to Nothing instead.
                            Hp(ip1, icols0 + Nvar + j) = d1.DyHr(i, TraceTerm(1)) / d1.DyHr(0, TraceTerm(1))
                        Else
                            Hp(ip1, icols0 + Nvar + j) = Nothing ' conc
                        End If

                        If d1.DyHr(0, TraceTerm(2)) > 0 Then
                            Hp2(ip1, icols0 + Nvar + j) = d1.DyHr(i, TraceTerm(2)) / d1.DyHr(0, TraceTerm(2))
                        Else
                            Hp2(ip1, icols0 + Nvar + j) = Nothing ' conc
                        End If
                    Next j

                Else  'projection mode

                    DyExcel(ip1, 3) = draiN
                    DyExcel(ip1, 4) = dmelT
                    DyExcel(ip1, 5) = dsnoW
                    Hp(ip1, 7) = MAx(0, d1.DyDay(0, TraceTerm(1))) 'flow
                    ' Daily mode uses the day's flow sum, so the rate is converted and divided by
                    ' 24.
                    Hp(ip1, 8) = MAx(d1.DyDay(0, TraceTerm(1)) * FlowConvert / 24, 0)
                    Hp2(ip1, 7) = MAx(0, d1.DyDay(0, TraceTerm(2))) 'flow
                    Hp2(ip1, 8) = MAx(d1.DyDay(0, TraceTerm(2)) * FlowConvert / 24, 0)

                    For j = 1 To Nvar

                        i = IVar(j)
                        Hp(ip1, icols0 + j) = MAx(0, d1.DyDay(i, TraceTerm(1)) * LoadConvert)
                        Hp2(ip1, icols0 + j) = MAx(0, d1.DyDay(i, TraceTerm(2)) * LoadConvert)

                        If d1.DyDay(0, TraceTerm(1)) > 0 Then
                            Hp(ip1, icols0 + Nvar + j) = d1.DyDay(i, TraceTerm(1)) / d1.DyDay(0, TraceTerm(1))
                        Else
                            Hp(ip1, icols0 + Nvar + j) = Nothing ' conc
                        End If

                        If d1.DyDay(0, TraceTerm(2)) > 0 Then
                            Hp2(ip1, icols0 + Nvar + j) = d1.DyDay(i, TraceTerm(2)) / d1.DyDay(0, TraceTerm(2))
                        Else
                            Hp2(ip1, icols0 + Nvar + j) = Nothing ' conc
                        End If
                    Next j
                End If

                d1 = Nothing
                Exit Sub


            Case 2 'copy the traced data to Excel only if projection mode

                frmParent.lblStatus.Text = "Wait....."
                Try

                    ' The chart workbook is marked saved, closed and loaded again through
                    ' LoadExcel; Ier reports whether the reload worked.
                    Wkc.Saved = True
                    Wkc.Close()
                    LoadExcel()
                    If Ier Then MsgBox("Could not load chart workbook") : Exit Sub
                    Wkc.Activate()
                    XlApp.Visible = True

                Catch

                    MsgBox("Error loading chart workbook")
                    Exit Sub
                End Try

                Status("Storing Output Data..")

                Try
                    With Wkc

                        With .Sheets("charts")
                            If TraceStep = 1 Then

                                .range("xinterval").value = "Month"
                            Else
                                .range("xinterval").value = "Storm Event"
                            End If
                        End With

                        Status("Saving Precip Data..")
                        ' Rows are ip1 + 1 to include the header row 0, and each table is written
                        ' in one range assignment.
                        .Sheets("precip").range("a1").resize(ip1 + 1, 8).value = DyExcel

                        Status("Saving Inflow Data..")
                        .Sheets("inflows").range("a1").resize(ip1 + 1, 2 * Nvar + icols0 + 1).value = Hp

                        Status("Saving Outflow Data..")
                        .Sheets("outflows").range("a1").resize(ip1 + 1, 2 * Nvar + icols0 + 1).value = Hp2

                    End With

                Catch
                    MsgBox("Error copying output data to chart workbook")
                End Try
                Try

                    Status("Finishing..")
                    Wkc.Activate()

                Catch

                    MsgBox("Chart setup failed")

                End Try

                ' OutputMode 2 brings the output workbook forward and leaves Excel visible;
                ' otherwise Excel is hidden.
                If OutputMode = 2 Then

                    Wko.Activate()
                    XlApp.Visible = True
                Else
                    XlApp.Visible = False
                End If

                Exit Sub
        End Select

    End Sub
    Public Function TrimPct(ByVal s As String) As String

        ' Removes one trailing percent sign, so L_TP% becomes L_TP.
        If Right(s, 1) = "%" Then TrimPct = Left(s, Len(s) - 1) Else TrimPct = s

    End Function

    Public Sub SaveTraced(ByVal io As Integer)
        ' Not created: nothing uses it, and Mono's OleDb command fails when it is finalized.
        Static dhcmd As OleDb.OleDbCommand

        SaveTraced_ASCII(io)

    End Sub

    ''' <summary>
    ''' Deletes each file named in Efile, from index 0 to its upper bound, under Directory.
    ''' </summary>
    Public Sub KillFiles()
        Dim i As Integer

        For i = 0 To UBound(Efile)

            DeleteFile(Directory & Efile(i))
        Next i

    End Sub

    ''' <summary>
    ''' Uses file number 14. io 0 closes any earlier file on that number, opens Efile(2) and writes
    ''' a ten-column header. io 1 writes one day, and io 2 closes the file.
    ''' </summary>
    Public Sub SaveClimate_ASCII(ByVal io As Integer)
        Select Case io
            Case 0
                FileClose(14)
                FileOpen(14, WorkDirectory & Efile(2), OpenMode.Output)
                Etmax = 0
                Write(14, "Date")
                Write(14, "TimeHrs")
                Write(14, "Precip")
                Write(14, "Rain")
                Write(14, "Snow")
                Write(14, "SnowPack")
                Write(14, "SnowMelt")
                Write(14, "Rain+Melt")
                Write(14, "AirTemp")
                WriteLine(14, "EtRate")

            Case 1
                ' Etmax totals the daily Etrate over the saved days.
                Etmax = Etmax + Etrate(Iday)
                Write(14, DateDump(Dcurrent))
                Write(14, Tsim)
                ' The Precip column is rain plus snow, while the Rain+Melt column is the water
                ' that reached the surface.
                Write(14, draiN + dsnoW)
                Write(14, draiN)
                Write(14, dsnoW)
                Write(14, Snowpack)
                Write(14, dmelT)
                Write(14, draiN + dmelT)
                Write(14, Tempf(Iday))
                WriteLine(14, Etrate(Iday))

            Case 2
                FileClose(14)
        End Select

    End Sub


End Module
