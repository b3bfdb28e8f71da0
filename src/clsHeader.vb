Option Strict Off
Option Explicit On
''' <summary>
''' Case-wide settings: file names, simulation controls, calibration factors and the recording date
''' range.
''' </summary>
Public Class clsHeader
    Public Title As String  ' name of study or case
    Public Mhr As Integer   ' time step in hours used to solve mass balance in simulation
    Public Ermax As Double  ' upper bound of mass balance error used in simulation
    Public Mit As Integer   ' max number of iterations allowed to attain ermax
    Public CaseFile As String  ' name of file where case data will be stored
    Public ParticleFile As String  ' name of file where particle data will be stored
    Public StormFile As String  ' name of file where precipitation data for case will be stored
    Public TemperatureFile As String  ' name of optional file where hourly temps for case will be stored
    Public Version As String ' version # for the code - read from file for compatibility
    Public Maxloop As Integer ' max number of time to prepare data and run simulation
    Public Facv As Double ' calibration factor for precip amounts
    Public Alpha As Double ' characteristic of shape of soil moisture graph
    Public Airtoff As Double ' additive factor for average monthly temperatures
    Public Dstart As Date ' date recording is to start - omit recording if the start date is after this date
    Public Dkeep As Date ' date at which hindcasting data is expected to start - only for documentation
    Public Dstop As Date ' date at which to record - recording will end after this date
    Public Note As String ' optional note giting the assumptions of the case
    Public RcBreakPoint As Double 'interval width in hours
    Public VersionNumber As Double
    ''' <summary>
    ''' Valid only if no error is posted during this call. Date checks run only when both dates are
    ''' set, and Dkeep must lie between Dstart and Dstop. The temperature file is optional; the
    ''' precipitation file must exist in UserDirectory.
    ''' </summary>
    Public Function IsValid() As Boolean
        IsValid = True
        Dim ErrorCount As Integer = NErrors
        If Maxloop <= 0 Then PostError(1, "Number of Iterations = 0")
        If Facv <= 0 Then PostError(1, "Precip Scale Factor = 0")
        If Dstop <> DateMissing And Dstart <> DateMissing _
            And Dstop < Dstart Then PostError(1, "Start date " & Dstart & "is after stop date " & Dstop)
        If Dkeep <> DateMissing And Dstart <> DateMissing _
            And Dkeep < Dstart Then PostError(1, "Keep date " & Dkeep & " is before start date " & Dstart)
        If Dkeep <> DateMissing And Dstop <> DateMissing _
            And Dkeep > Dstop Then PostError(1, "Keep date " & Dkeep & " is after stop date " & Dstop)

        If TemperatureFile <> "" And Not FileExists(UserDirectory & TemperatureFile) _
                Then PostError(1, "Missing Temperature File: " & UserDirectory & TemperatureFile)
        If Not FileExists(UserDirectory & StormFile) Then PostError(1, "Missing Precipitation File: " & UserDirectory & StormFile)
        If NErrors > ErrorCount Then IsValid = False
    End Function

    Public Sub CopyFrom(ByVal h As clsHeader)
        With h
            Version = .Version
            Title = .Title
            CaseFile = .CaseFile
            ParticleFile = .ParticleFile
            TemperatureFile = .TemperatureFile
            StormFile = .StormFile
            Maxloop = .Maxloop
            Facv = .Facv
            Airtoff = .Airtoff
            Mhr = .Mhr
            Mit = .Mit
            Ermax = .Ermax
            Dstart = .Dstart
            Dkeep = .Dkeep
            Dstop = .Dstop
            Note = .Note
            RcBreakPoint = .RcBreakPoint
        End With
    End Sub

    Public Sub Init()
        Version = "Version 3.5"
        Title = "New Case"
        CaseFile = ""
        ParticleFile = ""
        TemperatureFile = ""
        StormFile = ""
        Maxloop = 0
        Facv = 1
        Mhr = 4
        Mit = 10
        Ermax = 1.0#
        RcBreakPoint = 0.8
        ' DateMissing means no bound; IsValid skips the checks on missing dates.
        Dstart = DateMissing
        Dkeep = DateMissing
        Dstop = DateMissing
        Note = ""
    End Sub
    ''' <summary>
    ''' The layout must match Read line for line. Save also changes this object: Version is reset
    ''' and each file name is replaced by its ExtractFile result.
    ''' </summary>
    Public Sub Save(ByVal io As Integer)
        With Me
            ' Writing this version makes Read parse 3.5, above 3.2, so it expects RcBreakPoint and
            ' OutputMode.
            .Version = "Version 3.5"
            WriteLine(io, .Version)
            WriteLine(io, .Title)

            .CaseFile = ExtractFile(.CaseFile)
            Write(io, .CaseFile)
            .ParticleFile = ExtractFile(.ParticleFile)
            Write(io, .ParticleFile)
            .TemperatureFile = ExtractFile(.TemperatureFile)
            Write(io, .TemperatureFile)
            .StormFile = ExtractFile(.StormFile)
            WriteLine(io, .StormFile)
            Write(io, .Maxloop)
            Write(io, .Facv)
            Write(io, .Mhr)
            Write(io, .Mit)
            ' Sits between Mit and Ermax, the same place Read takes it for files above version
            ' 3.2.
            Write(io, .RcBreakPoint)
            WriteLine(io, .Ermax)
            Write(io, .Dstart)
            Write(io, .Dkeep)
            WriteLine(io, .Dstop)
            WriteLine(io, .Note)
            ' OutputMode is not a field of this class, yet it is part of the case file.
            WriteLine(io, OutputMode)
        End With
    End Sub

    Public Sub Read(ByVal io As Integer)
        With Me
            Ier = False

            Try
                Input(io, .Version)
                ' Takes the last three characters: "Version 3.5" gives 3.5.
                .VersionNumber = Val(Right(.Version, 3))
                Input(io, .Title)
                Input(io, .CaseFile)
                .CaseFile = ExtractFile(.CaseFile)
                Input(io, .ParticleFile)
                Input(io, .TemperatureFile)
                Input(io, .StormFile)
                .ParticleFile = ExtractFile(.ParticleFile)
                .TemperatureFile = ExtractFile(.TemperatureFile)
                .StormFile = ExtractFile(.StormFile)
                Input(io, .Maxloop)
                Input(io, .Facv)
                Input(io, .Mhr)
                Input(io, .Mit)
                ' Files at version 3.2 or below have no RcBreakPoint, so it takes the 0.8 default.
                If .VersionNumber > 3.2 Then
                    Input(io, .RcBreakPoint)
                Else
                    .RcBreakPoint = 0.8
                End If
                Input(io, .Ermax)
                ' Each date is read on its own; an unreadable one becomes DateMissing without
                ' aborting the rest.
                Try
                    Input(io, .Dstart)
                Catch
                    .Dstart = DateMissing
                End Try
                Try
                    Input(io, .Dkeep)
                Catch
                    .Dkeep = DateMissing
                End Try
                Try
                    Input(io, .Dstop)
                Catch
                    .Dstop = DateMissing
                End Try
                Input(io, .Note)
                If .VersionNumber > 3.2 Then
                    Input(io, OutputMode)
                End If
            Catch
                ' Any other failure stops the read; fields read so far keep their new values.
                Ier = True
                MsgBox("error in general inputs")
                Exit Sub
            End Try
        End With
    End Sub

End Class
