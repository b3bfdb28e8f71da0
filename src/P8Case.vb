''' <summary>
''' Holds one stormwater case in module-wide arrays of devices, watersheds, particles and
''' components, and handles saving, reading, backing up, validating, importing and exporting it.
''' CaseSave and CaseRead walk the same fixed sequence of records through VB file numbers 1 and 2,
''' and CaseRead starts from CaseInit so unread slots hold defaults. Validation runs CheckCase,
''' which sorts devices into flow order (Idind/Ndev) before SortWatersheds builds its list from that
''' order. Errors are gathered through PostError and shown together, while the shared Ier flag
''' carries failure from callee to caller.
''' </summary>
Public Module P8Case
    Public ParticleTitle As String
    Public ComponentTitle As String
    Public ParticlePath As String
    Public NErrors As Integer
    Public Ndevices As Integer
    Public Nwatersheds As Integer
    Public Nparticles As Integer
    Public Ncomponents As Integer
    Public EtSnow As clsEtSnow
    Public Header As clsHeader
    Public RestoringBackup As Boolean
    ''' <summary>
    ''' Slots run 0 to 75; SortDevices overwrites slot 0 as the "OVERALL" entry, so real devices
    ''' live in 1..Ndevices and watersheds and devices refer to each other by these slot numbers.
    ''' </summary>
    Public Device(75) As clsDevice
    ''' <summary>
    ''' Slot 0 is reserved by SortWatersheds as the "ALL" entry; real watersheds occupy
    ''' 1..Nwatersheds.
    ''' </summary>
    Public Watershed(250) As clsWatershed
    ''' <summary>
    ''' Slot 0 is labelled "Flow" by CaseRead; particle classes use 1..5, and CheckComponents ties
    ''' each component's Comp(j) to class j.
    ''' </summary>
    Public Particle(5) As clsParticle
    Public Component(10) As clsComponent
    Public DuLab(75) As String
    ''' <summary>
    ''' Filled per sorted device position by SortDevices, where each valid device's entry is reset
    ''' to zero.
    ''' </summary>
    Public IuD(75) As Integer

    ''' <summary>
    ''' Round-trips a default case through test.p8c in the user directory, replacing whatever case
    ''' is loaded with defaults.
    ''' </summary>
    Public Sub CaseTest()
        Dim fname As String
        fname = UserDirectory & "test.p8c"
        CaseInit()
        CaseSave(fname)
        CaseRead(fname)
    End Sub


    ''' <summary>
    ''' Each record sits behind a count and label line so CaseRead can size its loops; the order
    ''' here must match CaseRead step for step. On any exception the file is closed and Ier set, so
    ''' callers test Ier rather than catching.
    ''' </summary>
    Public Sub CaseSave(ByVal fN As String)
        Dim i As Integer
        Ier = False
        Try
            FileOpen(1, fN, OpenMode.Output)
            Header.Save(1)
            WriteLine(1, "ET & Snowmelt Values")
            EtSnow.Save(1)
            WriteLine(1, Ndevices, "Devices")
            For i = 1 To Ndevices
                Device(i).Save(1)
            Next
            WriteLine(1, Nwatersheds, "Watersheds")
            For i = 1 To Nwatersheds
                Watershed(i).Save(1)
            Next
            ' The particle file name goes out as its own record before the particle count, and
            ' CaseRead reads it back in that same position.
            WriteLine(1, Header.ParticleFile)
            WriteLine(1, Nparticles, "Particles", ParticleTitle)
            For i = 1 To Nparticles
                Particle(i).Save(1)
            Next
            WriteLine(1, Ncomponents, "Components", ComponentTitle)
            For i = 1 To Ncomponents
                Component(i).Save(1)
            Next
            FileClose(1)
        Catch
            FileClose(1)
            Ier = True
        End Try
    End Sub

    ''' <summary>
    ''' Starts from CaseInit so every slot beyond the stored counts holds fresh defaults. Ier is
    ''' checked after each object's Read so a failure flagged there jumps to the shared error exit,
    ''' which reports the file and leaves Ier True.
    ''' </summary>
    Public Sub CaseRead(ByVal fN As String)
        Dim i As Integer, d As String
        Dim FlowIndex As Integer
        Const Zap As Boolean = False
        Try
            Ier = False
            HasRun = False
            CaseInit()
            If Zap Then MsgBox("reading: " & fN)
            FileClose(2)
            FileOpen(2, fN, OpenMode.Input)
            Header.Read(2)
            If Ier Then GoTo errhandler
            d = ""
            ' Consumes the "ET & Snowmelt Values" label line written by CaseSave.
            Input(2, d)
            If Zap Then MsgBox(Ndevices & d)
            EtSnow.Read(2)
            If Ier Then GoTo errhandler
            Input(2, Ndevices)
            Input(2, d)
            If Zap Then MsgBox(Ndevices & d)
            For i = 1 To Ndevices
                Device(i).Read(2)
                If Ier Then GoTo errhandler
            Next i
            Input(2, Nwatersheds)
            Input(2, d)
            If Zap Then MsgBox(Nwatersheds & d)
            For i = 1 To Nwatersheds
                Watershed(i).Read(2)
                If Ier Then GoTo errhandler
            Next i
            Input(2, Header.ParticleFile)
            Input(2, Nparticles)
            Input(2, d)
            Input(2, ParticleTitle)
            If Zap Then MsgBox(Nparticles & d)
            ' After the loop, Nparticles becomes the highest slot with a label. For example,
            ' stored labels "TSS", "", "P", "", "" with a count of 5 give Nparticles = 3, so
            ' trailing unlabelled classes are dropped.
            FlowIndex = 0
            For i = 1 To Nparticles
                Particle(i).Read(2)
                If Particle(i).Plab <> "" Then FlowIndex = i
                If Ier Then GoTo errhandler
            Next i
            Nparticles = FlowIndex
            Particle(0).Plab = "Flow"
            Input(2, Ncomponents)
            Input(2, d)
            Input(2, ComponentTitle)
            If Zap Then MsgBox(Ncomponents & d)
            ' Same trimming as for particles: Ncomponents ends as the last labelled component
            ' slot, or 0 if none has a label.
            FlowIndex = 0
            For i = 1 To Ncomponents
                Component(i).Read(2)
                If Component(i).Clab <> "" Then FlowIndex = i
                If Ier Then GoTo errhandler
            Next i
            Ncomponents = FlowIndex
            ' Snapshots the Used flags just read, after CheckUsed has ensured each group has
            ' something marked, so FetchUsed can return to them later.
            SaveUsed()
            ' A backup restore keeps the existing variable index; only a normal case load rebuilds
            ' it.
            If RestoringBackup = False Then InitializeVariableIndex()

            FileClose(2)
            Exit Sub
        Catch
            GoTo errhandler
        End Try
errhandler:
        MsgBox("Error reading case file: " & fN)
        FileClose(2)
        Ier = True

    End Sub

    ''' <summary>
    ''' Rebuilds every slot, including slot 0, with new objects rather than clearing the existing
    ''' ones. Default counts are one device, one watershed and all 10 components and 5 particle
    ''' classes.
    ''' </summary>
    Public Sub CaseInit()
        Dim i As Integer

        Ndevices = 1
        Nwatersheds = 1
        Ncomponents = 10
        Nparticles = 5
        Header = New clsHeader
        Header.Init()
        EtSnow = New clsEtSnow
        EtSnow.Init()
        For i = 0 To 75
            Device(i) = New clsDevice
            Device(i).Init()
        Next i
        For i = 0 To 250
            Watershed(i) = New clsWatershed
            Watershed(i).Init()
        Next i
        For i = 0 To 5
            Particle(i) = New clsParticle
            Particle(i).Init()
        Next i
        For i = 0 To 10
            Component(i) = New clsComponent
            Component(i).Init()
        Next i
    End Sub
    ''' <summary>
    ''' With io = 0 the current case is saved to the work-directory backup and its case file name
    ''' remembered. With any other value that backup is read back and the remembered name restored,
    ''' since CaseRead replaces Header with the one stored in the file.
    ''' </summary>
    Public Sub CaseBackup(ByRef io As Integer)
        ' Static initializers run only on the first call; the io = 0 branch resets both values on
        ' every save.
        Static BackupCase As String = UserDirectory & Header.CaseFile
        Static CopyBackupCase As String = WorkDirectory & BackupFile

        Ier = False

        If io = 0 Then
            BackupCase = Header.CaseFile
            CopyBackupCase = WorkDirectory & BackupFile
            CaseSave(CopyBackupCase) : If Ier Then GoTo errhandler
        Else
            HasRun = False
            ' Set only for the duration of CaseRead so that it skips InitializeVariableIndex
            ' during a restore.
            RestoringBackup = True
            CaseRead(CopyBackupCase)
            RestoringBackup = False
            If Ier Then GoTo errhandler
            Header.CaseFile = BackupCase
        End If
        On Error GoTo 0
        Exit Sub
errhandler:
        MsgBox("Error Creating or Restoring Backup File")
        On Error GoTo 0
    End Sub
    ''' <summary>
    ''' Builds Iwind(1..Nwat), the slots of labelled watersheds whose outflow (Jdev) or percolation
    ''' (Jperc) target appears in the sorted device list Idind. It therefore needs SortDevices to
    ''' have run first.
    ''' </summary>
    Public Sub SortWatersheds()
        Dim i As Integer, iwindex As Integer, j As Integer
        Iwind(0) = 0
        Nwat = 0
        Watershed(0).Wlab = "ALL"
        Watershed(0).used = True

        For iwindex = 1 To Nwatersheds
            With Watershed(iwindex)
                j = 0
                If .Wlab <> "" Then
                    ' A percolation target must be a device of IdType 7, which the message treats
                    ' as an aquifer; other types are reported but the watershed is still linked.
                    If .Jperc > 0 Then
                        If Device(.Jperc).IdType <> 7 Then PostError(1, .Wlab & " - Percolates to a device that is not an aquifer: " & Device(.Jperc).DLab)
                    End If
                    For i = 1 To Ndev
                        If .Jdev = Idind(i) Or .Jperc = Idind(i) Then j = 1
                    Next i
                End If
                If j > 0 Then
                    Nwat = Nwat + 1
                    Iwind(Nwat) = iwindex
                End If
            End With
        Next iwindex
        If Nwat = 0 Then
            PostError(1, "No Watersheds Linked to Valid Devices")
            Ier = True
        End If
        ' Also fails on errors posted earlier in the same check, not only on those found here.
        If NErrors > 0 Then Ier = True
    End Sub
    ''' <summary>
    ''' iO selects the mode: 0 clears the count and text and closes the message box, 1 appends one
    ''' message, and any other value shows all gathered messages in one dialog. NErrors is left as
    ''' is after showing, so callers can still test it.
    ''' </summary>
    Public Sub PostError(ByVal iO As Integer, ByVal sN As String)
        If iO = 0 Then
            NErrors = 0
            ErrorMessages = ""
            frmBox.Close()
            Exit Sub
        End If

        If iO = 1 Then
            Try
                NErrors = NErrors + 1
                ErrorMessages = ErrorMessages & sN & vbCrLf
            Catch
                NErrors = 1
                ErrorMessages = sN & vbCrLf
            End Try
            Exit Sub
        End If

        If NErrors > 0 Then
            frmBox.Text = " Error Messages"
            frmBox.txtBox.Text = ErrorMessages
            frmBox.ShowDialog()
            ErrorMessages = ""
            HasRun = False
            ' Showing errors marks the case as not run and sets Ier, so any displayed error fails
            ' the caller.
            Ier = True
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when errors were shown and the user picks Cancel to discard edits. NErrors
    ''' is cleared either way so the next check starts from zero.
    ''' </summary>
    Public Function PostErrorCancel() As Boolean
        PostErrorCancel = False
        PostError(2, "")
        If NErrors = 0 Then Exit Function
        If MsgBox(NErrors & " Errors Encountered. Click 'Cancel' to ignore all edits and return to menu.  Click 'OK' to continue editing.", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then PostErrorCancel = True
        NErrors = 0
    End Function
    ''' <summary>
    ''' Same flow as PostErrorCancel, but here Cancel means stop the run; OK ignores the messages.
    ''' </summary>
    Public Function PostErrorAbhort() As Boolean
        PostErrorAbhort = False
        PostError(2, "")
        If NErrors = 0 Then Exit Function
        If MsgBox(NErrors & " Errors Encountered. Click 'Cancel' to cancel run.  Click 'OK' to ignore error messages.", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then PostErrorAbhort = True
        NErrors = 0
    End Function
    ''' <summary>
    ''' Clears earlier messages, then validates in an order that matters: CheckDevices sorts devices
    ''' before CheckWatersheds links watersheds to them. All messages are shown once at the end, and
    ''' Ier reflects whether any were posted.
    ''' </summary>
    Public Sub CheckCase()
        Dim OkEtSnow As Boolean, OkHeader As Boolean
        PostError(0, "")
        Ier = False
        CheckUsed()
        CheckDevices()
        OkEtSnow = EtSnow.IsValid()
        OkHeader = Header.IsValid()
        CheckWatersheds()
        CheckParticles()
        CheckComponents()
        PostError(2, "")
        If NErrors > 0 Then
            Ier = True
        Else
            Ier = False
        End If
    End Sub
    ''' <summary>
    ''' Each labelled duplicate pair is reported from both sides, so one repeated name yields two
    ''' messages.
    ''' </summary>
    Public Sub CheckWatersheds()
        Dim i As Integer, j As Integer
        If Nwatersheds = 0 Then PostError(1, "No Watersheds")
        For i = 1 To Nwatersheds
            If Not Watershed(i).IsValid() Then Ier = True
            For j = 1 To Nwatersheds
                If Watershed(i).Wlab <> "" And i <> j Then
                    If UCase(Watershed(i).Wlab) = UCase(Watershed(j).Wlab) Then PostError(1, Watershed(i).Wlab & " - Duplicate watershed name")
                End If
            Next j
        Next i
        Call SortWatersheds()
        If NErrors > 0 Then Ier = True
    End Sub
    Public Sub CheckDevices()
        Dim j As Integer, i As Integer
        ' Resets the count directly, so this must run before the other checks in CheckCase for
        ' their errors to be kept.
        NErrors = 0
        If Ndevices = 0 Then PostError(1, "No Devices")
        ' A linkage loop leaves Ier set and Idind only partly ordered, so per-device validation is
        ' skipped.
        Call SortDevices()
        If Ier Then Exit Sub
        For j = 1 To Ndev
            If Device(Idind(j)).IsValid() = False Then Ier = True
        Next j
        ' The j < i test reports each duplicate device name once, from the lower slot.
        For j = 1 To Ndevices
            For i = 1 To Ndevices
                If Device(j).DLab <> "" And j <> i Then
                    If j < i Then
                        If UCase(Device(j).DLab) = UCase(Device(i).DLab) Then
                            PostError(1, Device(j).DLab & "- Duplicate Device Name")
                            Ier = True
                        End If
                    End If
                End If
            Next i
        Next j
        If NErrors > 0 Then Ier = True
    End Sub
    ''' <summary>
    ''' Labels are compared without regard to case. Slots from Nparticles + 1 to 5 are reset to
    ''' defaults, while the active ones are validated.
    ''' </summary>
    Public Sub CheckParticles()
        Dim i As Integer, j As Integer
        If Nparticles = 0 Then
            PostError(1, "Number of particles = 0")
        Else
            For i = 1 To Nparticles
                For j = 1 To Nparticles
                    If i <> j And UCase(Particle(j).Plab) = UCase(Particle(i).Plab) Then
                        PostError(1, "Duplicate Particle Label: " & Particle(i).Plab)
                        Ier = True
                    End If
                Next j
            Next i
            For i = 1 To 5
                If i > Nparticles Then
                    Particle(i).Init()
                Else
                    If Not Particle(i).IsValid() Then Ier = True
                End If
            Next i
        End If
    End Sub
    ''' <summary>
    ''' A component may not give a nonzero fraction to a particle class beyond Nparticles; for
    ''' example, with Nparticles = 3 any Comp(4) or Comp(5) not equal to 0 fails.
    ''' </summary>
    Public Sub CheckComponents()
        Dim i As Integer, j As Integer
        For i = 1 To Ncomponents
            For j = Nparticles + 1 To 5
                If Component(i).Comp(j) <> 0 Then
                    MsgBox("Component: " & Component(i).Clab & " -  Particle class " & j & " not defined")
                    Ier = True
                End If
            Next j
        Next i
    End Sub
    ''' <summary>
    ''' Orders valid devices (type 1 to 7 with a label) so that every device comes before those its
    ''' Jo outputs feed. Each pass n picks the first remaining device that no remaining device lists
    ''' in Jo(1..3).
    ''' </summary>
    Public Sub SortDevices()
        Dim i As Integer, j As Integer, k As Integer, n As Integer, iwindex As Integer, Indx(75) As Integer

        Ndev = 0
        Ntrace = 0
        Idind(0) = 0
        Device(0).DLab = "OVERALL"
        Device(0).Used = True
        For iwindex = 1 To Ndevices
            With Device(iwindex)
                If .IdType > 0 And .IdType < 8 And Not .DLab = "" Then
                    Ndev = Ndev + 1
                    Idind(Ndev) = 0
                    ' Indx holds device slot numbers compacted to 1..Ndev; Jo values are slot
                    ' numbers too, so they are compared with Indx entries, not positions.
                    Indx(Ndev) = iwindex
                    If .Itrace Then Ntrace = Ntrace + 1
                    IuD(Ndev) = 0
                End If
            End With
        Next iwindex
        Ier = False
        ' Example: device 1 with Jo(1) = 2 and device 2 with no outputs. On pass 1, device 1 has
        ' no feeder and becomes Idind(1); on pass 2, device 1 is removed (Indx = 0), so device 2
        ' becomes Idind(2).
        For n = 1 To Ndev
            For j = 1 To Ndev
                If Indx(j) > 0 Then
                    For i = 1 To Ndev
                        If Indx(i) > 0 Then
                            For k = 1 To 3
                                If Device(Indx(i)).Jo(k) = Indx(j) Then GoTo SkipDev
                            Next k
                        End If
                    Next i
                    Idind(n) = Indx(j)
                    Indx(j) = 0
                    GoTo NextDev
                End If
SkipDev:
            Next j
            ' Reached when no remaining device is free of feeders, which means a loop, including a
            ' device that lists itself in Jo. Remaining entries are copied over so Idind still has
            ' Ndev values, then the linkage error is posted.
            For j = 1 To Ndev
                Idind(j) = Indx(j)
            Next j
            Ier = True
            PostError(1, "Invalid Device Linkage")
            Exit Sub
NextDev:
        Next n

        If Ndev = 0 Then PostError(1, "No Valid Devices")
    End Sub
    ''' <summary>
    ''' Shifts later devices down one slot, then renumbers every watershed and device reference.
    ''' Example: deleting slot 3 of 5 sets references to 3 to 0 and turns 4 and 5 into 3 and 4. The
    ''' last remaining device is never deleted.
    ''' </summary>
    Public Sub DeleteDevice(ByVal iD As Integer)
        Dim i As Integer, j As Integer
        If Ndevices <= 1 Then Exit Sub
        For i = iD To Ndevices - 1
            Device(i).Copyfrom(Device(i + 1))
        Next i
        Device(Ndevices).Init()
        Ndevices = Ndevices - 1
        For j = 1 To Nwatersheds
            With Watershed(j)
                If .Jdev = iD Then
                    .Jdev = 0
                ElseIf .Jdev > iD Then
                    .Jdev = .Jdev - 1
                End If
                If .Jperc = iD Then
                    .Jperc = 0
                ElseIf .Jperc > iD Then
                    .Jperc = .Jperc - 1
                End If
            End With
        Next j
        For i = 1 To Ndevices
            With Device(i)
                For j = 1 To 3
                    If .Jo(j) = iD Then
                        .Jo(j) = 0
                    ElseIf .Jo(j) > iD Then
                        .Jo(j) = .Jo(j) - 1
                    End If
                Next j
            End With
        Next i
    End Sub
    ''' <summary>
    ''' Only shifts later slots down; device references do not point at watersheds, so nothing else
    ''' is renumbered. At least one watershed is always kept.
    ''' </summary>
    Public Sub DeleteWatershed(ByVal iD As Integer)
        Dim i As Integer
        If Nwatersheds <= 1 Then Exit Sub
        For i = iD To Nwatersheds - 1
            Watershed(i).CopyFrom(Watershed(i + 1))
        Next i
        Watershed(Nwatersheds).Init()
        Nwatersheds = Nwatersheds - 1
    End Sub

    ''' <summary>
    ''' Removes watersheds and devices with blank trimmed labels, always keeping at least one of
    ''' each, then runs the full CheckCase.
    ''' </summary>
    Public Sub CleanCase()
        Dim i As Integer
        If Nwatersheds > 1 Then
            i = 0
Testw:
            i = i + 1
            ' After a delete, i is stepped back so the slot that just shifted into position i is
            ' tested too.
            If Trim(Watershed(i).Wlab) = "" And Nwatersheds > 1 Then DeleteWatershed(i) : i = i - 1
            If i < Nwatersheds Then GoTo Testw
        End If

        If Ndevices > 1 Then
            i = 0
Testd:
            i = i + 1
            If Trim(Device(i).DLab) = "" And Ndevices > 1 Then DeleteDevice(i) : i = i - 1
            If i < Ndevices Then GoTo Testd
        End If
        CheckCase()
    End Sub
    ''' <summary>
    ''' Matches the trimmed label without regard to case against slots 1..Ndevices. It returns 0 for
    ''' a blank name, the first matching slot, or -1 when nothing matches, and the warning is posted
    ''' only in that last case.
    ''' </summary>
    Public Function LookupDeviceNumber(ByVal w As String, ByVal s As String, ByVal ShowWarning As Boolean) As Long
        Dim d As String, i As Integer
        LookupDeviceNumber = 0
        d = UCase(Trim(s))
        If d = "" Then Exit Function
        For i = 1 To Ndevices
            If Trim(UCase(Device(i).DLab)) = d Then
                LookupDeviceNumber = i
                Exit Function
            End If
        Next i
        LookupDeviceNumber = -1
        If ShowWarning Then PostError(1, w & " - Outflow device not found in current case: " & s)
    End Function
    ''' <summary>
    ''' Replaces the watershed list from a spreadsheet (XLS family or CSV, read through Excel) or
    ''' from a space-separated text file. It then re-sorts devices and watersheds and shows any
    ''' messages. It returns False when the file cannot be opened or holds no data; Ier ends True if
    ''' any errors were posted.
    ''' </summary>
    Public Function ImportWatersheds(ByVal infilE As String) As Boolean
        Dim iwindex As Long, ok As Boolean, i As Long
        Dim find As Long, fext As String, vin As String, vinc As String
        Dim irD As Long
        Dim iP As Long
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet
        Dim vers As String
        Dim objParam As Object
        ok = True
        ' Ier starts True and is cleared only once a sheet carrying the "P8-V3.X" marker is found.
        Ier = True
        PostError(0, "")

        ' The extension's first three letters: .xls, .xlsm and .xlsx all give XLS.
        fext = UCase(Microsoft.VisualBasic.Left(Mid(System.IO.Path.GetExtension(infilE), 2), 3))
        If fext = "XLS" Or fext = "CSV" Then
            With XlApp
                If WorkbookIsOpen(ExtractFile(infilE)) Then
                    MsgBox("Close file: " & ExtractFile(infilE) & " before importing data.")
                    ok = False
                    Return ok
                End If
                Try
                    .Workbooks.Open(infilE, ReadOnly:=True)
                Catch
                    MsgBox("Unable to open file: " & infilE)
                    ok = False
                    Return ok
                End Try
                Try
                    If fext = "CSV" Then
                        vers = UCase(Trim(.Sheets(1).range("a1").value))
                        If vers = "P8-V3.X" Then Ier = False
                    Else
                        ' An XLS workbook needs a sheet with the marker in A1 and "1/WEEK" in S5.
                        ' Activating it here makes it the ActiveSheet read below.
                        For Each ws In .ActiveWorkbook.Worksheets
                            ws.Activate()
                            If ws.Range("A1").value = "P8-V3.X" And UCase(ws.Range("S5").value) = "1/WEEK" Then
                                Ier = False
                                Exit For
                            End If
                        Next
                    End If
                Catch
                End Try
                If Ier Then
                    MsgBox("Watershed input data not found or has incorrect format. File must contain a worksheet with P8-V3.X in Cell A1")
                    .ActiveWorkbook.Close()
                    ok = False
                    Return ok
                End If
            End With
            objParam = XlApp.ActiveWorkbook.ActiveSheet.Range("a1")
            ' Data starts one row below irD's first increment: row 6 for XLS, matching
            ' ExportWatersheds' layout under A5, and row 2 for CSV. Columns 0 to 18 follow the
            ' same order ExportWatersheds writes.
            If fext = "XLS" Then irD = 4 Else irD = 0
            iwindex = 0
            For find = 1 To 250
                irD = irD + 1
                vin = objParam.Offset(irD, 0).value
                ' The first blank label ends the table; rows with a blank outflow device in column
                ' 2 are skipped without using a slot.
                If vin = "" Then Exit For
                vinc = objParam.offset(irD, 2).value
                If vinc <> "" Then
                    iwindex = iwindex + 1
                    Watershed(iwindex).Wlab = vin
                    Watershed(iwindex).Warea = ToVal(1, objParam.Offset(irD, 1).Value)
                    iP = LookupDeviceNumber(vin, vinc, False)
                    ' An unknown outflow name creates a new device of IdType 5, which the message
                    ' calls a pipe, while fewer than 75 exist. Once the table is full, the lookup
                    ' is repeated with a warning and Jdev becomes -1.
                    If iP < 0 And Ndevices < 75 Then
                        Ndevices = Ndevices + 1
                        Device(Ndevices).Init()
                        Device(Ndevices).DLab = vinc
                        Device(Ndevices).IdType = 5
                        Watershed(iwindex).Jdev = Ndevices
                        Watershed(iwindex).Jperc = LookupDeviceNumber(vin, objParam.Offset(irD, 3).value, True)
                        PostError(1, "Watershed: " & vin & " outflow device: " & vinc & " not found in current case; pipe device " & vinc & " created.")
                    Else
                        Watershed(iwindex).Jdev = LookupDeviceNumber(vin, objParam.Offset(irD, 2).value, True)
                        Watershed(iwindex).Jperc = LookupDeviceNumber(vin, objParam.Offset(irD, 3).value, True)
                    End If
                    Watershed(iwindex).Cnperv = ToVal(1, objParam.Offset(irD, 4).Value)
                    Watershed(iwindex).IndirectImperv = ToVal(1, objParam.offset(irD, 5).value)
                    Watershed(iwindex).Fqualp = ToVal(1, objParam.Offset(irD, 6).Value)
                    Watershed(iwindex).Fimp(2) = ToVal(1, objParam.Offset(irD, 7).Value)
                    Watershed(iwindex).Depres(2) = ToVal(1, objParam.Offset(irD, 8).Value)
                    Watershed(iwindex).Rcoef(2) = ToVal(1, objParam.Offset(irD, 9).Value)
                    Watershed(iwindex).Fqual(2) = ToVal(1, objParam.Offset(irD, 10).Value)
                    Watershed(iwindex).Fimp(1) = ToVal(1, objParam.Offset(irD, 11).Value)
                    Watershed(iwindex).Depres(1) = ToVal(1, objParam.Offset(irD, 12).Value)
                    Watershed(iwindex).Rcoef(1) = ToVal(1, objParam.Offset(irD, 13).Value)
                    Watershed(iwindex).Fqual(1) = ToVal(1, objParam.Offset(irD, 14).Value)
                    Watershed(iwindex).SwStart = ToVal(1, objParam.Offset(irD, 15).Value)
                    Watershed(iwindex).SwStop = ToVal(1, objParam.Offset(irD, 16).Value)
                    Watershed(iwindex).SwEff = ToVal(1, objParam.Offset(irD, 17).Value)
                    Watershed(iwindex).SwFreq = ToVal(1, objParam.Offset(irD, 18).Value)
                    ' An invalid watershed is still imported, but its label gets a "!" prefix so
                    ' it stands out.
                    If Not Watershed(iwindex).IsValid Then Watershed(iwindex).Wlab = "!" & vin
                End If
            Next find
            Nwatersheds = iwindex
            objParam = Nothing
            XlApp.CutCopyMode = False
            XlApp.ActiveWorkbook.Close()
        Else
            Nwatersheds = 0
            Dim Strings(25) As String
            FileClose(2)
            FileOpen(2, infilE, OpenMode.Input)
            Try
                vin = LineInput(2)
                vin = LineInput(2)
                ' The text format has a title line, then a heading line that must begin "NO", then
                ' one record per line.
                If UCase(Microsoft.VisualBasic.Left(vin, 2)) = "NO" Then
                    irD = 0
                    Do Until FileSystem.EOF(2) Or irD = 250
                        irD = irD + 1
                        With Watershed(irD)
                            vin = LineInput(2)
                            ParseString(vin, Strings, i)
                            ' A record must parse into exactly 19 tokens. Device links here are
                            ' slot numbers, not names, and the token order differs from the
                            ' spreadsheet columns (Fimp(1) before Fimp(2), SwFreq before SwStart).
                            ' A malformed record sets the count to 0, which then reports no
                            ' watersheds found.
                            If i = 19 Then
                                .Wlab = Strings(2)
                                .Warea = ToVal(1, Strings(3))
                                .Jdev = ToVal(1, Strings(4))
                                .Jperc = ToVal(1, Strings(5))
                                .Cnperv = ToVal(1, Strings(6))
                                .IndirectImperv = 0
                                .Fqualp = ToVal(1, Strings(7))
                                .Fimp(1) = ToVal(1, Strings(8))
                                .Fimp(2) = ToVal(1, Strings(9))
                                .Depres(1) = ToVal(1, Strings(10))
                                .Depres(2) = ToVal(1, Strings(11))
                                .Rcoef(1) = ToVal(1, Strings(12))
                                .Rcoef(2) = ToVal(1, Strings(13))
                                .Fqual(1) = ToVal(1, Strings(14))
                                .Fqual(2) = ToVal(1, Strings(15))
                                .SwFreq = ToVal(1, Strings(16))
                                .SwStart = ToVal(1, Strings(17))
                                .SwStop = ToVal(1, Strings(18))
                                .SwEff = ToVal(1, Strings(19))
                                If Not .IsValid Then .Wlab = "!" & .Wlab
                            Else
                                MsgBox("File import error at record: " & irD)
                                irD = 0
                                Exit Do
                            End If
                        End With
                    Loop
                    Nwatersheds = irD
                End If
                If Nwatersheds = 0 Then
                    MsgBox("Invalid file format - no watersheds found")
                    ok = False
                End If
            Catch
                MsgBox("Watershed file import error")
                ok = False
            End Try
            FileClose(2)
        End If
        If Not ok Then Return ok
        SortDevices()
        SortWatersheds()
        If NErrors > 0 Then
            PostError(2, "")
            Ier = True
        Else
            Ier = False
        End If
        Return ok
    End Function
    ''' <summary>
    ''' Writes every watershed as one row of a new workbook built from the "WatershedTemplate" sheet
    ''' of Wkb, with the marker in A1 that ImportWatersheds looks for. It returns False only when a
    ''' workbook of that name is already open.
    ''' </summary>
    Public Function ExportWatersheds(ByVal ofile As String) As Boolean
        Dim rd As Long, ws As Microsoft.Office.Interop.Excel.Worksheet
        Dim rng As Microsoft.Office.Interop.Excel.Range
        ExportWatersheds = True

        With XlApp
            If WorkbookIsOpen(ExtractFile(ofile)) Then
                MsgBox("Please close file: " & ExtractFile(ofile) & " before exporting data.")
                ExportWatersheds = False
                Exit Function
            End If
            .Workbooks.Add()
            ' Alerts are off only around SaveAs, so an existing file of that name is overwritten
            ' without a prompt.
            .DisplayAlerts = False
            .ActiveWorkbook.SaveAs(ofile)
            .DisplayAlerts = True
            ws = .ActiveSheet()
            With ws
                .Cells.ClearContents()
                Wkb.Sheets("WatershedTemplate").cells.copy(.Range("A1"))
                .Range("A1").Value = "P8-V3.X"
                .Range("B1").Value = Header.Title
            End With
            XlApp.CutCopyMode = False
        End With

        With ws
            ' Row offsets start at 1 from A5, so data begins on row 6, which is where the XLS
            ' import path starts reading.
            rng = .Range("a5")
            For rd = 1 To Nwatersheds
                rng.Offset(rd, 0).Value = Watershed(rd).Wlab
                rng.Offset(rd, 1).Value = Watershed(rd).Warea
                ' Device links are written as labels, not slot numbers, so the import can resolve
                ' them by name; a link of 0 leaves the cell empty.
                If Watershed(rd).Jdev > 0 Then rng.Offset(rd, 2).Value = Device(Watershed(rd).Jdev).DLab
                If Watershed(rd).Jperc > 0 Then rng.Offset(rd, 3).Value = Device(Watershed(rd).Jperc).DLab
                rng.Offset(rd, 4).Value = Watershed(rd).Cnperv
                rng.Offset(rd, 5).Value = Watershed(rd).IndirectImperv
                rng.Offset(rd, 6).Value = Watershed(rd).Fqualp
                rng.Offset(rd, 7).Value = Watershed(rd).Fimp(2)
                rng.Offset(rd, 8).Value = Watershed(rd).Depres(2)
                rng.Offset(rd, 9).Value = Watershed(rd).Rcoef(2)
                rng.Offset(rd, 10).Value = Watershed(rd).Fqual(2)
                rng.Offset(rd, 11).Value = Watershed(rd).Fimp(1)
                rng.Offset(rd, 12).Value = Watershed(rd).Depres(1)
                rng.Offset(rd, 13).Value = Watershed(rd).Rcoef(1)
                rng.Offset(rd, 14).Value = Watershed(rd).Fqual(1)
                rng.Offset(rd, 15).Value = Watershed(rd).SwStart
                rng.Offset(rd, 16).Value = Watershed(rd).SwStop
                rng.Offset(rd, 17).Value = Watershed(rd).SwEff
                rng.Offset(rd, 18).Value = Watershed(rd).SwFreq
            Next
            rng.ColumnWidth = 20
            ' Selecting the first data row before FreezePanes freezes the heading rows above it.
            rng.Offset(1, 0).Select()
            rng = Nothing
        End With


        With XlApp
            .ActiveWindow.FreezePanes = True
            .ActiveWorkbook.Save()
            .ActiveWorkbook.Close()
        End With
        ws = Nothing

    End Function
    ''' <summary>
    ''' Splits on spaces and apostrophes into v(1..n), with runs of separators counting as one and
    ''' leading ones ignored. For example, "12  abc'x" gives v(1) = "12", v(2) = "abc", v(3) = "x"
    ''' and n = 3. A trailing separator adds one more, empty token, so "ab " gives n = 2.
    ''' </summary>
    Public Sub ParseString(ByVal sinpuT As String, ByRef v() As String, ByRef n As Long)
        Dim c As String, cp As String, i As Long

        n = 1
        v(1) = ""
        cp = ""
        For i = 1 To Len(sinpuT)
            c = Mid(sinpuT, i, 1)
            If c <> " " And c <> "'" Then
                v(n) = v(n) & c
                cp = c
            Else
                If cp <> "" Then n = n + 1 : v(n) = ""
                cp = ""
            End If
        Next i
    End Sub
    ''' <summary>
    ''' CheckUsed runs first, so every group has at least one flag set before the snapshot is taken.
    ''' </summary>
    Public Sub SaveUsed()
        Dim i As Long
        CheckUsed()
        For i = 1 To Ndevices
            Device(i).UsedSaved = Device(i).Used
        Next
        For i = 1 To Nwatersheds
            Watershed(i).UsedSaved = Watershed(i).Used
        Next
        For i = 1 To Nparticles
            Particle(i).UsedSaved = Particle(i).Used
        Next
        For i = 1 To Ncomponents
            Component(i).UsedSaved = Component(i).Used
        Next
    End Sub
    ''' <summary>
    ''' Restores the Used flags from the last SaveUsed snapshot, for the current counts only.
    ''' </summary>
    Public Sub FetchUsed()
        Dim i As Long
        For i = 1 To Ndevices
            Device(i).Used = Device(i).UsedSaved
        Next
        For i = 1 To Nwatersheds
            Watershed(i).Used = Watershed(i).UsedSaved
        Next
        For i = 1 To Nparticles
            Particle(i).Used = Particle(i).UsedSaved
        Next
        For i = 1 To Ncomponents
            Component(i).Used = Component(i).UsedSaved
        Next

    End Sub
    ''' <summary>
    ''' For each group with no Used entry, marks all of them used. Particles and components are
    ''' counted together, and when both have none only the particles are marked. The same rule
    ''' covers TermUsed(1..15).
    ''' </summary>
    Public Sub CheckUsed()
        Dim i As Long, j As Long
        j = 0
        For i = 1 To Ndevices
            If Device(i).Used Then j = j + 1
        Next
        If j = 0 Then
            For i = 1 To Ndevices
                Device(i).Used = True
            Next
        End If
        j = 0
        For i = 1 To Nwatersheds
            If Watershed(i).Used Then j = j + 1
        Next
        If j = 0 Then
            For i = 1 To Nwatersheds
                Watershed(i).Used = True
            Next
        End If
        j = 0
        For i = 1 To Nparticles
            If Particle(i).Used Then j = j + 1
        Next
        For i = 1 To Ncomponents
            If Component(i).Used Then j = j + 1
        Next
        If j = 0 Then
            For i = 1 To Nparticles
                Particle(i).Used = True
            Next
        End If

        j = 0
        For i = 1 To 15
            If TermUsed(i) Then j = j + 1
        Next
        If j = 0 Then
            For i = 1 To 15
                TermUsed(i) = True
            Next
        End If


    End Sub

End Module
