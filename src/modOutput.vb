' Builds the model's text and spreadsheet listings: short text goes to a temporary file or a
' dialog box, while case inputs and run results go onto named sheets of a template workbook
' through Excel interop. The sheet listings call StartSheet, which makes the named sheet the
' shared Sht, clears it, stamps a title block and records its name in OutputSheet. Each listing
' then fills a 2-D Object array or single cells starting OutputRowStart rows down. Result listings
' read shared run state (HasRun, storm totals, the Device and Watershed arrays, the sort indexes
' Idind/IdevM) and return at once when no run exists. ListAll chains a fixed set of listings,
' copying each finished sheet with SheetCopy, and sets IsBatch so StartSheet leaves the wait
' cursor up.
Imports Excel = Microsoft.Office.Interop.Excel

Module modOutput
    ''' <summary>
    ''' StartSheet writes this into cell A1 of the index sheet, so it heads the title block copied
    ''' onto each listing sheet when io &gt; 0.
    ''' </summary>
    Public P8Title As String = "P8 Urban Catchment Model, Version 3.5"
    ''' <summary>
    ''' Zero-based row offset from A1 where listing bodies begin. A value of 7 puts the first body
    ''' row on sheet row 8, below the title block. ListOneFile pastes one row higher, and ListInputs
    ''' copies from A8 of the Particles sheet to match it.
    ''' </summary>
    Public OutputRowStart As Integer = 7
    ''' <summary>
    ''' True only while ListAll runs. StartSheet checks it so the wait cursor stays up between the
    ''' many sheets of a batch, and ListAll restores the cursor itself at the end.
    ''' </summary>
    Public IsBatch As Boolean = False

    ''' <summary>
    ''' Shows a block of text through ListToNotepad, with no other processing.
    ''' </summary>
    Public Sub QuickList(ByVal txt As String)
        ListToNotepad(txt)
    End Sub

    ''' <summary>
    ''' Writes the text to a listing file in the current directory, shows it with ViewFileNotepad,
    ''' then deletes it, so nothing is left on disk after the view call returns.
    ''' </summary>
    Public Sub ListToNotepad(ByVal txt As String)
        Dim fn As String
        fn = "P8 Listing.txt"
        ' File number 1 is fixed, so this must not run while another routine holds file number 1
        ' open.
        FileOpen(1, fn, OpenMode.Output)
        Dim S(0) As String
        S(0) = txt
        ' WriteLine takes the one-element array as its list of items and writes the whole text as
        ' a single quoted item followed by a line end.
        WriteLine(1, S)
        FileClose(1)
        ViewFileNotepad(fn)
        Kill(fn)
    End Sub

    ''' <summary>
    ''' Shows the text in the modal frmBox text box. ShowDialog blocks until the user closes it.
    ''' </summary>
    Public Sub ListToBox(ByVal txt As String)
        With frmBox
            .txtBox.Text = txt
            .txtBox.SelectionStart = 0 ' start at top of text 
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Brings the sheet last prepared by StartSheet, whose name is held in OutputSheet, into view.
    ''' </summary>
    Public Sub ViewOutputSheet()
        ViewSheet(OutputSheet)
    End Sub

    ''' <summary>
    ''' Prepares sheet sN of Wkb as the target of a listing. It loads Excel if needed, points the
    ''' shared Sht at the sheet and clears it. When io &gt; 0 it rebuilds the header on ShtIndex and
    ''' copies its TitleBlock range to the top of Sht. On a load failure or a missing sheet it sets
    ''' Ier and returns early, leaving Sht and OutputSheet as they were.
    ''' </summary>
    Public Sub StartSheet(ByRef sN As String, ByVal io As Integer)
        HideOutput()
        Status(sN)
        frmParent.Cursor = Cursors.WaitCursor
        Dim cr As Excel.Range
        If Not ExcelIsOK() Then Call LoadExcel()
        ' Ier is tested after the load step whether or not a load happened, so a flag left set by
        ' earlier code also stops the routine here.
        If Ier Then Exit Sub
        Call InitializeVariableIndex()
        ' Screen updating is switched off here and is not switched back on in this routine.
        XlApp.ScreenUpdating = False
        Try
            ' Wkb.Sheets throws for an unknown sheet name; the Catch turns that into a message and
            ' sets the Ier flag.
            Sht = Wkb.Sheets(sN)
        Catch
            MsgBox("Template file is missing sheet: " & sN)
            Ier = True
            Exit Sub
        End Try
        ' ClearContents removes only values and formulas, so the template sheet's formatting is
        ' kept.
        Sht.Cells.ClearContents()
        If io > 0 Then
            ' The header is assembled on ShtIndex and then copied. The named range TitleBlock must
            ' therefore cover the cells written below (rows 1 to 5, columns A to I) for them to
            ' reach the listing.
            ShtIndex.Range("a1:x6").ClearContents()
            cr = ShtIndex.Range("A1")
            cr.Offset(0, 0).Value = P8Title
            cr.Offset(1, 0).Value = "Case"
            cr.Offset(1, 1).Value = P8Case.Header.CaseFile
            cr.Offset(2, 0).Value = "Title"
            cr.Offset(2, 1).Value = P8Case.Header.Title
            cr.Offset(3, 0).Value = "PrecFile"
            cr.Offset(3, 1).Value = P8Case.Header.StormFile
            cr.Offset(4, 0).Value = "PartFile"
            cr.Offset(4, 1).Value = P8Case.Header.ParticleFile
            ' Run totals are added only after a run. Storm(0).Read() is called first, so the
            ' shared totals copied below (Dsave, Dlast, Nstorm, Nint, Cprec, Crain) are taken as
            ' that call leaves them.
            If HasRun Then
                Storm(0).Read()
                cr.Offset(0, 7).Value = "Run Date"
                cr.Offset(0, 8).Value = Today.ToShortDateString
                cr.Offset(1, 4).Value = "FirstDate"
                cr.Offset(1, 5).Value = Dsave.ToShortDateString
                cr.Offset(2, 4).Value = "LastDate"
                cr.Offset(2, 5).Value = Dlast.ToShortDateString
                cr.Offset(3, 4).Value = "Events"
                cr.Offset(3, 5).Value = Nstorm
                cr.Offset(4, 4).Value = "TotalHrs"
                cr.Offset(4, 5).Value = Nint
                cr.Offset(1, 7).Value = "Precip(in)"
                cr.Offset(1, 8).Value = Cprec
                cr.Offset(2, 7).Value = "Rain(in)"
                cr.Offset(2, 8).Value = Crain
                cr.Offset(3, 7).Value = "Snow(in)"
                ' Snowfall is not stored but derived as precipitation minus rain; for example, 40
                ' in of precipitation and 32 in of rain give 8 in.
                cr.Offset(3, 8).Value = Cprec - Crain
                cr.Offset(4, 7).Value = "TotalYrs"
                ' Nint counts hours, so years = hours / 365.25 / 24; for example, 87660 hours
                ' gives 10.0 years.
                cr.Offset(4, 8).Value = Nint / 365.25 / 24
            End If
            cr = Nothing
            ' The title block is pasted with its formatting at A1 of the target sheet, in the rows
            ' above OutputRowStart.
            ShtIndex.Range("TitleBlock").Copy(Sht.Range("a1"))
        End If
        Sht.Cells.Font.Size = 8
        ' Recorded so that ViewOutputSheet and the SheetCopy calls in ListAll act on the sheet
        ' just prepared.
        OutputSheet = sN
        Call OutputBookIndex(1)
        ' Outside a batch the cursor is reset here; during a batch, ListAll resets it at the end.
        If Not IsBatch Then frmParent.Cursor = Cursors.Default
    End Sub

    Public Sub OutputBookIndex(ByVal io As Integer)
    End Sub


    ''' <summary>
    ''' Produces the full chain of result sheets in one pass, and only after a run with OutputMode
    ''' 2. Each List call fills one template sheet through StartSheet. The SheetCopy(OutputSheet)
    ''' after it copies that sheet before the next listing changes OutputSheet, so this pairing must
    ''' be kept when listings are added or reordered. Any exception in the chain ends the batch with
    ''' a message, and the clean-up steps after the Try run in both cases.
    ''' </summary>
    Public Sub ListAll()
        If (Not HasRun) Or OutputMode <> 2 Then Exit Sub
        frmParent.Cursor = Cursors.WaitCursor
        frmWindow2.ShowDialog()
        ' An Ier flag set while frmWindow2 is open cancels the batch before any sheet is cleared.
        If Ier Then Exit Sub
        Status("Listing...")
        ' Set before any listing so that StartSheet keeps the wait cursor for the whole batch. It
        ' is cleared at the end whether or not the batch failed.
        IsBatch = True
        Try
            ' Excel stays hidden while the sheets are filled and is made visible again after the
            ' Try block.
            XlApp.Visible = False
            ' This loop reuses the shared Sht variable to clear each worksheet of Wko; the next
            ' StartSheet reassigns it.
            For Each Sht In Wko.Worksheets  ' clear contents from each worksheet
                Sht.Cells.ClearContents()
            Next
            ' Traced series are copied only when tracing was on (TraceStep > 0). Each CopyTraced
            ' call is followed by copying the sheet it filled.
            If TraceStep > 0 Then
                With frmParent
                    .CopyTraced("Precip")
                    Call SheetCopy("TracedPrecip")
                    .CopyTraced("Inflows")
                    Call SheetCopy("TracedInflows")
                    .CopyTraced("Outflows")
                    Call SheetCopy("TracedOutflows")
                End With
            End If
            ' The daily climate text file is loaded into the DailyClimate sheet before the result
            ' tables.
            Call ListOneFile("Climate.prn", "DailyClimate")
            Call SheetCopy(OutputSheet)
            ' io values 0 and 1 give the concentration and load versions of the event series, on
            ' separate sheets.
            Call ListEventSeries(0)
            Call SheetCopy(OutputSheet)
            Call ListEventSeries(1)
            Call SheetCopy(OutputSheet)
            ' io = 0 stacks all four cross-tab tables on one sheet.
            Call ListXTab(0)
            Call SheetCopy(OutputSheet)
            Call ListMassBalbyDevice()
            Call SheetCopy(OutputSheet)
            Call ListMassBalbyVar()
            Call SheetCopy(OutputSheet)
            Call ListMassBalances()
            Call SheetCopy(OutputSheet)
            Call ListHydraulics()
            Call SheetCopy(OutputSheet)
            Call ListStatistics()
            Call SheetCopy(OutputSheet)
            Call ListRouting()
            Call SheetCopy(OutputSheet)
            Call ListPrecip()
            Call SheetCopy(OutputSheet)
            ' ListInputs rebuilds the Particles sheet internally, but OutputSheet is "Inputs" when
            ' it returns. Only the inputs sheet is copied here; the particles sheet is copied
            ' after the next call.
            Call ListInputs()
            Call SheetCopy(OutputSheet)
            Call ListParticles()
            Call SheetCopy(OutputSheet)
            Call ListNetwork()
            Call SheetCopy(OutputSheet)
            Call ListTributaries()
            Call SheetCopy(OutputSheet)
            Call ListInfo()
            Call SheetCopy(OutputSheet)
            Wko.Activate()
            Status("Ready")
        Catch
            MsgBox("Batch Listing Failed")
        End Try
        ' Runs after success or failure and restores Excel's visibility and window state, the
        ' batch flag and the cursor.
        Call CleanWorkbook()
        XlApp.Visible = True
        Wko.Activate()
        XlApp.WindowState = Excel.XlWindowState.xlNormal
        IsBatch = False
        frmParent.Cursor = Cursors.Default ' back to normal.
    End Sub

    ''' <summary>
    ''' Writes a summary with labels in column A and values in column C. It covers the case files
    ''' and counts and, after a run, the run totals. The 29 x 4 array is assigned to a range of
    ''' exactly that size, rows OutputRowStart to OutputRowStart + 28 and columns A to D.
    ''' </summary>
    Public Sub ListInfo()
        Call StartSheet("Info", 1)
        Dim txt(28, 3) As Object
        Dim d As clsDevice
        With Sht
            txt(0, 0) = "File Directory"
            txt(1, 0) = "Case Title"
            txt(2, 0) = "Case File"
            txt(3, 0) = "Particle File"
            txt(4, 0) = "Temperature File"
            txt(5, 0) = "Storm File"
            txt(6, 0) = "Precip Scale Factor"
            txt(0, 2) = UserDirectory
            txt(1, 2) = P8Case.Header.Title
            txt(2, 2) = P8Case.Header.CaseFile
            txt(3, 2) = P8Case.Header.ParticleFile
            txt(4, 2) = P8Case.Header.TemperatureFile
            txt(5, 2) = P8Case.Header.StormFile
            txt(6, 2) = P8Case.Header.Facv
            txt(8, 0) = "Watersheds"
            txt(9, 0) = "Devices"
            txt(10, 0) = "Particles"
            txt(11, 0) = "WQ Components"
            txt(8, 2) = P8Case.Nwatersheds
            txt(9, 2) = P8Case.Ndevices
            txt(10, 2) = P8Case.Nparticles
            txt(11, 2) = P8Case.Ncomponents
            ' Before a run, rows 13 onward stay empty and are written as blank cells.
            If HasRun Then
                txt(13, 0) = "Start Date"
                txt(14, 0) = "Keep Date"
                txt(15, 0) = "Stop Date"
                txt(16, 0) = "Storm Count"
                txt(17, 0) = "Total Hours"
                txt(18, 0) = "Wet Hours"
                txt(19, 0) = "Precip (in)"
                txt(20, 0) = "Rain (in)"
                txt(21, 0) = "Snowfall (in)"
                txt(22, 0) = "Snowmelt (in)"
                txt(23, 0) = "EvapoTran(in)"
                txt(13, 2) = Dfirst.ToShortDateString
                txt(14, 2) = Dsave.ToShortDateString
                txt(15, 2) = Dlast.ToShortDateString
                txt(16, 2) = Nstorm
                txt(17, 2) = Nint
                txt(18, 2) = NWet
                txt(19, 2) = Cprec
                txt(20, 2) = Crain
                txt(21, 2) = Cprec - Crain
                txt(22, 2) = Csmelt
                txt(23, 2) = Etmax
                txt(25, 0) = "Overall TSS Removal(%)"
                txt(26, 0) = "Water Balance Error(%)"
                txt(27, 0) = "TSS Mass Balance Error (%)"
                ' Device(0) supplies the "Overall" removal and balance-error figures.
                d = Device(0)
                ' The TSS rows are filled only when a TSS variable index is set (TSSvar > 0). The
                ' water balance row, variable 0, is written either way.
                If TSSvar > 0 Then
                    ' Percent values are divided by 100, so a removal of 87.5 is stored as 0.875.
                    txt(25, 2) = d.Removal(TSSvar) / 100
                    txt(27, 2) = d.BalanceError(TSSvar) / 100
                End If
                txt(26, 2) = d.BalanceError(0) / 100
                d = Nothing
            End If
            Dim cr As Excel.Range = .Range("A1")
            cr.Range(cr.Offset(OutputRowStart, 0), cr.Offset(OutputRowStart + 28, 3)).Value = txt
            cr = Nothing
        End With
    End Sub

    ''' <summary>
    ''' Describes the drainage network in downstream order, taking devices through the sort index
    ''' Idind after SortDevices. Each device gets a header row, then a row per outlet that has a
    ''' target device, then a row per watershed sending runoff or infiltration to it. Rows are
    ''' placed one at a time through the running offset k, with a blank row before each device.
    ''' </summary>
    Public Sub ListNetwork()
        Call StartSheet("Network", 1)
        Call SortDevices()
        If PostErrorCancel() Then Exit Sub
        Dim cr As Excel.Range = Sht.Range("a1").Offset(OutputRowStart, 0)
        Dim i, j, k, m As Integer
        k = 0
        cr.Offset(k, 0).Value = "Devices Listed in Downstream Order"
        For i = 1 To Ndev
            k = k + 2
            j = Idind(i)
            cr.Offset(k, 0).Value = "Device:"
            cr.Offset(k, 1).Value = Device(j).DLab
            cr.Offset(k, 3).Value = "Type:"
            cr.Offset(k, 4).Value = DeviceType(Device(j).IdType)
            ' Outlets 1 to 3 are looked up in Jo; an entry of 0 or less means no target and adds
            ' no row.
            For m = 1 To 3  ' outflow devices
                If Device(j).Jo(m) > 0 Then
                    k = k + 1
                    cr.Offset(k, 1).Value = "Discharges " & Outlab(m) & " to"
                    cr.Offset(k, 4).Value = Device(Device(j).Jo(m)).DLab
                End If
            Next
            For m = 1 To Nwatersheds
                ' Because of the ElseIf, a watershed whose runoff and infiltration both go to this
                ' device is listed once, as runoff.
                If Watershed(m).Jdev = j Then
                    k = k + 1
                    cr.Offset(k, 1).Value = "Runoff from watershed "
                    cr.Offset(k, 4).Value = Watershed(m).Wlab
                ElseIf Watershed(m).Jperc = j Then
                    k = k + 1
                    cr.Offset(k, 1).Value = "Infilt from watershed "
                    cr.Offset(k, 4).Value = Watershed(m).Wlab
                End If
            Next
        Next
        cr = Nothing
    End Sub

    ''' <summary>
    ''' Lists the case inputs on the Inputs sheet: header and settings, snow and ET settings, a
    ''' watershed table and a device table (one column per item, one row per parameter), rating
    ''' tables for type-4 devices, and a copy of the particle listing. ListParticles runs first so
    ''' the Particles sheet is current when its body is copied at the end. StartSheet("Inputs") must
    ''' come after it because both share Sht.
    ''' </summary>
    Public Sub ListInputs()
        Call SortDevices()
        Call SortWatersheds()
        Call CheckCase()
        If PostErrorCancel() Then Exit Sub
        Call ListParticles()
        Call StartSheet("Inputs", 1)
        Dim cr As Excel.Range = Sht.Range("a1").Offset(OutputRowStart, 0)
        Dim i, j, m, di, v As Integer
        Dim k As Integer = 0
        cr.Offset(k, 0).Value = "Case Title"
        cr.Offset(k, 3).Value = P8Case.Header.Title
        k = k + 1
        cr.Offset(k, 0).Value = "Case Data File"
        cr.Offset(k, 3).Value = P8Case.Header.CaseFile
        k = k + 1
        cr.Offset(k, 0).Value = "Path"
        cr.Offset(k, 3).Value = UserDirectory
        k = k + 1
        cr.Offset(k, 0).Value = "Case Notes:"
        cr.Offset(k, 3).Value = P8Case.Header.Note
        k = k + 1
        cr.Offset(k, 0).Value = "Storm Data File"
        cr.Offset(k, 3).Value = P8Case.Header.StormFile
        k = k + 1
        cr.Offset(k, 0).Value = "Particle File"
        cr.Offset(k, 3).Value = P8Case.Header.ParticleFile
        k = k + 1
        cr.Offset(k, 0).Value = "Air Temp File File"
        cr.Offset(k, 3).Value = P8Case.Header.TemperatureFile
        ' Steps of 2 leave a blank row between groups of settings.
        k = k + 2
        cr.Offset(k, 0).Value = "Time Steps Per Hour"
        cr.Offset(k, 3).Value = P8Case.Header.Mhr
        k = k + 1
        cr.Offset(k, 0).Value = "Minimum Inter-Event Time (hrs)"
        cr.Offset(k, 3).Value = P8Case.Header.Mit
        k = k + 1
        cr.Offset(k, 0).Value = "Maximum Continuity Error %"
        cr.Offset(k, 3).Value = P8Case.Header.Ermax
        k = k + 1
        cr.Offset(k, 0).Value = "Rainfall Breakpoint (inches)"
        cr.Offset(k, 3).Value = P8Case.Header.RcBreakPoint
        k = k + 1
        cr.Offset(k, 0).Value = "Precipitation Scale Factor"
        cr.Offset(k, 3).Value = P8Case.Header.Facv
        k = k + 1
        cr.Offset(k, 0).Value = "Air Temp Offset (deg-F)"
        cr.Offset(k, 3).Value = P8Case.Header.Airtoff
        k = k + 1
        cr.Offset(k, 0).Value = "Loops Thru Storm File"
        cr.Offset(k, 3).Value = P8Case.Header.Maxloop
        k = k + 1
        cr.Offset(k, 0).Value = "Simulation Dates"
        k = k + 1
        cr.Offset(k, 0).Value = "Start"
        cr.Offset(k, 3).Value = P8Case.Header.Dstart
        k = k + 1
        cr.Offset(k, 0).Value = "Keep"
        cr.Offset(k, 3).Value = P8Case.Header.Dkeep
        k = k + 1
        cr.Offset(k, 0).Value = "Stop"
        cr.Offset(k, 3).Value = P8Case.Header.Dstop
        k = k + 2
        cr.Offset(k, 0).Value = "Max Snowfall Temperature (deg-f)"
        cr.Offset(k, 3).Value = EtSnow.Tsnow
        k = k + 1
        cr.Offset(k, 0).Value = "SnowMelt Temperature (deg-f)"
        cr.Offset(k, 3).Value = EtSnow.Tmelt
        k = k + 1
        cr.Offset(k, 0).Value = "Snowmelt Coef (in/degF-Day) "
        cr.Offset(k, 3).Value = EtSnow.Smcoef
        k = k + 1
        cr.Offset(k, 0).Value = "Soil Freeze Temp (deg-F)"
        cr.Offset(k, 3).Value = EtSnow.Tamc3
        k = k + 1
        cr.Offset(k, 0).Value = "Snowmelt Abstraction Factor"
        cr.Offset(k, 3).Value = EtSnow.Absmelt
        k = k + 1
        cr.Offset(k, 0).Value = "Evapo-Trans. Calibration Factor"
        cr.Offset(k, 3).Value = EtSnow.ETcal
        k = k + 1
        cr.Offset(k, 0).Value = "Growing Season Start Month"
        cr.Offset(k, 3).Value = EtSnow.Igs(1)
        k = k + 1
        cr.Offset(k, 0).Value = "Growing Season End Month"
        cr.Offset(k, 3).Value = EtSnow.Igs(2)
        k = k + 2
        ' Heading row for the threshold table below. Columns D and E hold the AMC-II and AMC-III
        ' values: the growing season uses index 2 of Pcut1/Pcut2, and the non-growing season uses
        ' index 1.
        cr.Offset(k, 0).Value = "5-Day Antecedent Rainfall + Runoff (inches)"
        k = k + 1
        cr.Offset(k, 0).Value = "CN Antecedent Moisture Condition"
        cr.Offset(k, 3).Value = "AMC-II"
        cr.Offset(k, 4).Value = "AMC-III"
        k = k + 1
        cr.Offset(k, 0).Value = "Growing Season"
        cr.Offset(k, 3).Value = EtSnow.Pcut1(2)
        cr.Offset(k, 4).Value = EtSnow.Pcut2(2)
        k = k + 1
        cr.Offset(k, 0).Value = "NonGrowing Season"
        cr.Offset(k, 3).Value = EtSnow.Pcut1(1)
        cr.Offset(k, 4).Value = EtSnow.Pcut2(1)
        ' k jumps by 3 so the section title sits at k-1 with a blank row above it; the 19
        ' parameter labels then fill rows k to k+18.
        k = k + 3
        cr.Offset(k - 1, 0).Value = "Watershed Data"
        cr.Offset(k, 0).Value = "Watershed Name"
        cr.Offset(k + 1, 0).Value = "Runoff to Device"
        cr.Offset(k + 2, 0).Value = "Infiltration to Device"
        cr.Offset(k + 3, 0).Value = "Watershed Area"
        cr.Offset(k + 4, 0).Value = "SCS Curve Number (Pervious)"
        cr.Offset(k + 5, 0).Value = "Scale Factor for Pervious Runoff Load"
        cr.Offset(k + 6, 0).Value = "Indirectly Connected Imperv Fraction"
        ' The UnSwept rows read index 2 of Fimp, Depres, Rcoef and Fqual; the Swept rows further
        ' down read index 1.
        cr.Offset(k + 7, 0).Value = "UnSwept Impervious Fraction"
        cr.Offset(k + 8, 0).Value = "UnSwept Depression Storage (inches)"
        cr.Offset(k + 9, 0).Value = "UnSwept Imperv. Runoff Coefficient"
        cr.Offset(k + 10, 0).Value = "UnSwept Scale Factor for Particle Loads"
        cr.Offset(k + 11, 0).Value = "Swept Impervious Fraction"
        cr.Offset(k + 12, 0).Value = "Swept Depression Storage (inches)"
        cr.Offset(k + 13, 0).Value = "Swept Imperv. Runoff Coefficient"
        cr.Offset(k + 14, 0).Value = "Swept Scale Factor for Particle Loads"
        cr.Offset(k + 15, 0).Value = "Sweeping Frequency"
        cr.Offset(k + 16, 0).Value = "Sweeping Efficiency"
        cr.Offset(k + 17, 0).Value = "Sweeping Start Date (MMDD)"
        cr.Offset(k + 18, 0).Value = "Sweeping Stop Date (MMDD)"
        Dim id As Integer
        ' Watersheds are visited in sorted order (Iwind), but the column comes from the watershed
        ' number itself (j = id + 2). Watershed 1 therefore lands in column C whatever its sort
        ' position.
        For i = 1 To Nwat
            id = Iwind(i)
            j = id + 2
            cr.Offset(k, j).Value = Watershed(id).Wlab
            ' Target devices are named only when set (index > 0); otherwise the cell stays empty.
            If Watershed(id).Jdev > 0 Then cr.Offset(k + 1, j).Value = Device(Watershed(id).Jdev).DLab
            If Watershed(id).Jperc > 0 Then cr.Offset(k + 2, j).Value = Device(Watershed(id).Jperc).DLab
            cr.Offset(k + 3, j).Value = Watershed(id).Warea
            cr.Offset(k + 4, j).Value = Watershed(id).Cnperv
            cr.Offset(k + 5, j).Value = Watershed(id).Fqualp
            cr.Offset(k + 6, j).Value = Watershed(id).IndirectImperv
            cr.Offset(k + 7, j).Value = Watershed(id).Fimp(2)
            cr.Offset(k + 8, j).Value = Watershed(id).Depres(2)
            cr.Offset(k + 9, j).Value = Watershed(id).Rcoef(2)
            cr.Offset(k + 10, j).Value = Watershed(id).Fqual(2)
            cr.Offset(k + 11, j).Value = Watershed(id).Fimp(1)
            cr.Offset(k + 12, j).Value = Watershed(id).Depres(1)
            cr.Offset(k + 13, j).Value = Watershed(id).Rcoef(1)
            cr.Offset(k + 14, j).Value = Watershed(id).Fqual(1)
            cr.Offset(k + 15, j).Value = Watershed(id).SwFreq
            cr.Offset(k + 16, j).Value = Watershed(id).SwEff
            cr.Offset(k + 17, j).Value = Watershed(id).SwStart
            cr.Offset(k + 18, j).Value = Watershed(id).SwStop
        Next
        ' Skips past the 19 watershed rows plus a blank row, so "Device Data" at k-1 has a gap
        ' above it.
        k = k + 21
        cr.Offset(k - 1, 0).Value = "Device Data"
        cr.Offset(k, 0).Value = "Device Name"
        cr.Offset(k + 1, 0).Value = "Device Type"
        cr.Offset(k + 2, 0).Value = "Infiltration Outlet"
        cr.Offset(k + 3, 0).Value = "Normal Outlet"
        cr.Offset(k + 4, 0).Value = "Spillway Outlet"
        cr.Offset(k + 5, 0).Value = "Particle Removal Scale Factor"
        cr.Offset(k + 6, 0).Value = "Bottom Elevation (ft)"
        cr.Offset(k + 7, 0).Value = "Bottom Area (acres)"
        cr.Offset(k + 8, 0).Value = "Permanent Pool Area (acres)"
        cr.Offset(k + 9, 0).Value = "Permanent Pool Volume (ac-ft)"
        cr.Offset(k + 10, 0).Value = "Perm Pool Infilt Rate (in/hr)"
        cr.Offset(k + 11, 0).Value = "Flood Pool Area (acres)"
        cr.Offset(k + 12, 0).Value = "Flood Pool Volume (ac-ft)"
        cr.Offset(k + 13, 0).Value = "Flood Pool Infilt Rate (in/hr)"
        cr.Offset(k + 14, 0).Value = "Infilt Basin Void Fraction (%)"
        cr.Offset(k + 15, 0).Value = "Detention Pond Outlet Parameters"
        cr.Offset(k + 16, 0).Value = "Outlet Type"
        cr.Offset(k + 17, 0).Value = "Outlet Orifice Diameter (in)"
        cr.Offset(k + 18, 0).Value = "Orifice Discharge Coef"
        cr.Offset(k + 19, 0).Value = "Outlet Weir Length (ft)"
        cr.Offset(k + 20, 0).Value = "Weir Discharge Coef"
        cr.Offset(k + 21, 0).Value = "Perforated Riser Height (ft)"
        cr.Offset(k + 22, 0).Value = "Number of Holes in Riser"
        cr.Offset(k + 23, 0).Value = "Holes Diameter"
        cr.Offset(k + 24, 0).Value = "Flood Pool Drain Time (hrs)"
        cr.Offset(k + 25, 0).Value = "Swale Parameters"
        cr.Offset(k + 26, 0).Value = "Length of Flow Path (ft)"
        cr.Offset(k + 27, 0).Value = "Slope of Flow Path %"
        cr.Offset(k + 28, 0).Value = "Bottom Width (ft)"
        cr.Offset(k + 29, 0).Value = "Side Slope (ft-v/ft-h)"
        cr.Offset(k + 30, 0).Value = "Maximum Depth of Flow (ft)"
        cr.Offset(k + 31, 0).Value = "Mannings n Constant"
        cr.Offset(k + 32, 0).Value = "Hydraulic Model"
        cr.Offset(k + 33, 0).Value = "Pipe, Splitter, Aquifer Parameter"
        cr.Offset(k + 34, 0).Value = "Hydraulic Res. Time (hrs)"
        ' As with watersheds, the column comes from the device number (di = 2 + j), not from the
        ' sort position i.
        For i = 1 To Ndev
            j = Idind(i)
            m = Device(j).IdType
            di = 2 + j
            cr.Offset(k, di).Value = Device(j).DLab
            cr.Offset(k + 1, di).Value = DeviceType(Device(j).IdType)
            If Device(j).Jo(1) <> 0 Then cr.Offset(k + 2, di).Value = Device(Device(j).Jo(1)).DLab
            If Device(j).Jo(2) <> 0 Then cr.Offset(k + 3, di).Value = Device(Device(j).Jo(2)).DLab
            If Device(j).Jo(3) <> 0 Then cr.Offset(k + 4, di).Value = Device(Device(j).Jo(3)).DLab
            ' The rows filled depend on the device type m. Types below 4 get the removal factor,
            ' base elevation and infiltration rate. Among those, type 3 skips every area and
            ' volume row, and type 2 skips the permanent pool rows. Type 2 adds the void fraction,
            ' type 1 its outlet parameters and type 3 the swale rows. Types above 4 get only the
            ' residence time, and rows that do not apply stay blank.
            If m < 4 Then
                cr.Offset(k + 5, di).Value = Device(j).Enhance
                cr.Offset(k + 6, di).Value = Device(j).Ebase
                If m <> 3 Then
                    cr.Offset(k + 7, di).Value = Device(j).Abot
                    If m <> 2 Then
                        cr.Offset(k + 8, di).Value = Device(j).Aperm
                        cr.Offset(k + 9, di).Value = Device(j).Vperm
                        cr.Offset(k + 10, di).Value = Device(j).Wpinf
                    End If
                    cr.Offset(k + 11, di).Value = Device(j).Aflood
                    cr.Offset(k + 12, di).Value = Device(j).Vflood
                End If
                cr.Offset(k + 13, di).Value = Device(j).Rinf
            End If
            If m = 2 Then cr.Offset(k + 14, di).Value = Device(j).Pvoid
            If m = 1 Then
                cr.Offset(k + 16, di).Value = OutletType(Device(j).IdOutletType)
                ' Only the parameters of the chosen outlet type are written: 1 orifice, 2 weir, 3
                ' perforated riser, 4 drain time. Any other value leaves all outlet rows blank.
                Select Case Device(j).IdOutletType
                    Case 1
                        cr.Offset(k + 17, di).Value = Device(j).Orifice
                        cr.Offset(k + 18, di).Value = Device(j).Corif
                    Case 2
                        cr.Offset(k + 19, di).Value = Device(j).Weir
                        cr.Offset(k + 20, di).Value = Device(j).Cweir
                    Case 3
                        cr.Offset(k + 21, di).Value = Device(j).Rleng
                        cr.Offset(k + 22, di).Value = Device(j).Rholes
                        cr.Offset(k + 23, di).Value = Device(j).Rdiam
                    Case 4
                        cr.Offset(k + 24, di).Value = Device(j).Tdrain
                End Select
            End If
            If m = 3 Then
                cr.Offset(k + 26, di).Value = Device(j).Sleng
                cr.Offset(k + 27, di).Value = Device(j).Slope
                cr.Offset(k + 28, di).Value = Device(j).Bwidth
                cr.Offset(k + 29, di).Value = Device(j).Sidesl
                cr.Offset(k + 30, di).Value = Device(j).Zmax
                ' Manning's n is listed only when SwaleType is 0. The SwaleType value itself goes
                ' on the "Hydraulic Model" row.
                If Device(j).SwaleType = 0 Then cr.Offset(k + 31, di).Value = Device(j).Devn
                cr.Offset(k + 32, di).Value = Device(j).SwaleType
            End If
            If m > 4 Then cr.Offset(k + 34, di).Value = Device(j).Tstore
        Next
        ' k now points at the last device row, "Hydraulic Res. Time".
        k = k + 34
        ' i is reused as a flag so the rating-table heading is written once, before the first
        ' type-4 device.
        i = 0
        Dim kt As Integer
        For v = 1 To Ndev
            j = Idind(v)
            If Device(j).IdType = 4 Then
                k = k + 2
                If i = 0 Then
                    cr.Offset(k, 0).Value = "Rating Tables for General Devices"
                    k = k + 1
                    i = i + 1
                End If
                ' The named range generalblock on this same sheet is pasted as a template for each
                ' table. Its first cells are then overwritten with the device name.
                Sht.Range("generalblock").Copy(cr.Offset(k, 0))
                cr.Offset(k, 0).Value = "Device "
                cr.Offset(k, 1).Value = Device(j).DLab
                k = k + 1
                cr.Offset(k, 0).Value = "Elevation (ft)"
                cr.Offset(k + 1, 0).Value = "Area (acres)"
                cr.Offset(k + 2, 0).Value = "Infilt (cfs)"
                cr.Offset(k + 3, 0).Value = "NormalOut (cfs)"
                cr.Offset(k + 4, 0).Value = "Spillway (cfs)"
                ' Exactly 12 rating rows (indexes 1 to 12) are written per device, in columns B to
                ' M. Elevation, area and the three outflows Qo(kt,1..3) are stacked as five rows.
                kt = 1
                Do
                    cr.Offset(k, kt).Value = Device(j).Elev(kt)
                    cr.Offset(k + 1, kt).Value = Device(j).Area(kt)
                    cr.Offset(k + 2, kt).Value = Device(j).Qo(kt, 1)
                    cr.Offset(k + 3, kt).Value = Device(j).Qo(kt, 2)
                    cr.Offset(k + 4, kt).Value = Device(j).Qo(kt, 3)
                    kt = kt + 1
                Loop Until kt > 12
                k = k + 4
            End If
        Next
        cr = Nothing
        ShtWork = Wkb.Sheets("Particles")
        ' A8:M50 is the body of the Particles listing, starting OutputRowStart rows below A1. It
        ' is pasted two rows below the last line written here, so only rows 8 to 50 and columns A
        ' to M are carried over.
        ShtWork.Range("A8:m50").Copy(Sht.Range("A1").Offset(k + 2 + OutputRowStart, 0))
        ' Clears the copy marquee left by the Copy calls above.
        XlApp.CutCopyMode = False
        ' Rounds the numeric cells on the Inputs sheet to 6 decimals, including the pasted
        ' particle data.
        Call RoundNumbers()
    End Sub

    ''' <summary>
    ''' Lists particle classes and water-quality components as a grid: one column per particle or
    ''' component starting at column C, one row per property. k advances by one per property and by
    ''' two between sections. The last block is the composition matrix, one row per particle and one
    ''' column per component, read from Component(m).Comp(i).
    ''' </summary>
    Public Sub ListParticles()
        Call StartSheet("Particles", 1)
        Call CheckParticles()
        If PostErrorCancel() Then Exit Sub
        Dim k As Integer = 0
        Dim i, m As Integer
        With Sht.Range("a1").Offset(OutputRowStart, 0)
            .Offset(k, 0).Value = "Particle Data"
            k = k + 1
            .Offset(k, 0).Value = "Particle File"
            .Offset(k, 2).Value = P8Case.Header.ParticleFile
            k = k + 1
            .Offset(k, 0).Value = "Particle Class"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Plab
            Next
            k = k + 1
            .Offset(k, 0).Value = "Filtration Efficiency (%)"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Retf
            Next
            k = k + 1
            .Offset(k, 0).Value = "Settling Velocity (ft/hr)"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Veloc
            Next
            k = k + 1
            .Offset(k, 0).Value = "First Order Decay Rate (1/day)"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Dec1
            Next
            k = k + 1
            .Offset(k, 0).Value = "2nd Order Decay (1/day-ppm)"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Dec2
            Next
            k = k + 1
            .Offset(k, 0).Value = "Impervious Runoff Conc (ppm)"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Cimp
            Next
            k = k + 1
            .Offset(k, 0).Value = "Pervious Runoff Conc (ppm)"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Cper
            Next
            k = k + 1
            .Offset(k, 0).Value = "Pervious Conc Exponent"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Cpexp
            Next
            k = k + 1
            .Offset(k, 0).Value = "Accum. Rate (lbs-ac-day)"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Wacc
            Next
            k = k + 1
            .Offset(k, 0).Value = "Particle Removal Rate (1/day)"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Kacc
            Next
            k = k + 1
            .Offset(k, 0).Value = "Washoff Coefficient"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Kwash
            Next
            k = k + 1
            .Offset(k, 0).Value = "Washoff Exponent"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Washpo
            Next
            k = k + 1
            .Offset(k, 0).Value = "Sweeper Efficiency"
            For i = 1 To Nparticles
                .Offset(k, 1 + i).Value = Particle(i).Sweepef
            Next
            k = k + 2
            .Offset(k, 0).Value = "Water Quality Component Data"
            k = k + 1
            .Offset(k, 0).Value = "Component Name"
            For i = 1 To Ncomponents
                .Offset(k, 1 + i).Value = Component(i).Clab
            Next
            k = k + 2
            .Offset(k, 0).Value = "Water Quality Criteria (ppm)"
            ' Three criteria levels, each on its own row with "Level n" in column B.
            For m = 1 To 3
                k = k + 1
                .Offset(k, 1).Value = "Level " & m
                For i = 1 To Ncomponents
                    .Offset(k, 1 + i).Value = Component(i).Crit(m)
                Next
            Next
            k = k + 2
            .Offset(k, 0).Value = "Content Scale Factor"
            For i = 1 To Ncomponents
                .Offset(k, 1 + i).Value = Component(i).Cscale
            Next
            k = k + 2
            .Offset(k, 0).Value = "Particle Composition (mg/kg)"
            For i = 1 To Nparticles
                k = k + 1
                .Offset(k, 0).Value = Particle(i).Plab
                For m = 1 To Ncomponents
                    .Offset(k, 1 + m).Value = Component(m).Comp(i)
                Next
            Next
            ' Rounds the numeric cells of the Particles sheet, which is still Sht at this point.
            Call RoundNumbers()
        End With
    End Sub


    ''' <summary>
    ''' Writes the watershed table in watershed-number order onto the "watersheds" sheet, one row
    ''' per watershed starting at sheet row 6. StartSheet is called with io = 0, so no title block
    ''' is stamped; the header comes from A1:Z5 of watershedtemplate instead. The column order
    ''' differs from ListInputs: sweep start and stop come before efficiency and frequency.
    ''' </summary>
    Public Sub ListWatersheds()
        Dim i As Integer
        Call StartSheet("watersheds", 0)
        Wkb.Sheets("watershedtemplate").range("a1:z5").copy(Sht.Range("a1"))
        ' B1 is set after the header copy so the pasted header does not overwrite the case file
        ' name.
        Sht.Range("b1").Value = P8Case.Header.CaseFile
        With Sht.Range("A1").Offset(4, 0)
            For i = 1 To Nwatersheds
                .Offset(i, 0).Value = Watershed(i).Wlab
                .Offset(i, 1).Value = Watershed(i).Warea
                If Watershed(i).Jdev > 0 Then .Offset(i, 2).Value = Device(Watershed(i).Jdev).DLab
                If Watershed(i).Jperc > 0 Then .Offset(i, 3).Value = Device(Watershed(i).Jperc).DLab
                .Offset(i, 4).Value = Watershed(i).Cnperv
                .Offset(i, 5).Value = Watershed(i).IndirectImperv
                .Offset(i, 6).Value = Watershed(i).Fqualp
                .Offset(i, 7).Value = Watershed(i).Fimp(2)
                .Offset(i, 8).Value = Watershed(i).Depres(2)
                .Offset(i, 9).Value = Watershed(i).Rcoef(2)
                .Offset(i, 10).Value = Watershed(i).Fqual(2)
                .Offset(i, 11).Value = Watershed(i).Fimp(1)
                .Offset(i, 12).Value = Watershed(i).Depres(1)
                .Offset(i, 13).Value = Watershed(i).Rcoef(1)
                .Offset(i, 14).Value = Watershed(i).Fqual(1)
                .Offset(i, 15).Value = Watershed(i).SwStart
                .Offset(i, 16).Value = Watershed(i).SwStop
                .Offset(i, 17).Value = Watershed(i).SwEff
                .Offset(i, 18).Value = Watershed(i).SwFreq
            Next
        End With
    End Sub

    ''' <summary>
    ''' Lays out the daily climate after a run. Each day from Dfirst gets one row with air
    ''' temperature, ET, the daily total and 24 hourly values. Everything is assembled in one array
    ''' and written with a single range assignment.
    ''' </summary>
    Public Sub ListPrecip()
        If Not HasRun Then Exit Sub
        Dim i, m As Integer
        Call StartSheet("Precip", 1)
        ' The array has 30 spare rows but only Ndays + 4 rows are written; Excel takes the
        ' top-left part of an array larger than the range.
        Dim txt(Ndays + 30, 30) As Object
        txt(0, 0) = "Date"
        txt(0, 1) = "AirTemp"
        txt(0, 2) = "ET_in"
        txt(0, 3) = "Total"
        For i = 1 To 24
            txt(0, 3 + i) = "Hr" & i
        Next
        For m = 1 To Ndays
            ' Day m is Dfirst plus m - 1 days, so m = 1 is Dfirst itself.
            txt(m, 0) = Dfirst.AddDays(m - 1)
            txt(m, 1) = Tempf(m)
            txt(m, 2) = Etrate(m)
            For i = 0 To 24
                ' Zero or negative values are left empty so dry hours show as blank cells. The
                ' Total column comes from index 0, and Hr1 to Hr24 from indexes 1 to 24.
                If Precip(m, i) > 0 Then txt(m, 3 + i) = Precip(m, i)
            Next
        Next
        With Sht.Range("A1")
            .Range(.Offset(OutputRowStart, 0), .Offset(OutputRowStart + 3 + Ndays, 30)).Value = txt
        End With
    End Sub

    ''' <summary>
    ''' For each device in IdevM order and each listed variable, writes a block of mass balance
    ''' terms with flow and load, both as totals and as rates, plus concentration.
    ''' Device(c).Cload(variable, term) fills the shared W array for one term, and the values are
    ''' read right away. Per the column headings, W(3) is acre-ft, W(8) cfs, W(4) lbs, W(6) lbs/yr
    ''' and W(5) ppm.
    ''' </summary>
    Public Sub ListMassBalances()
        Call StartSheet("MassBalances", 1)
        Dim k, i, c, m, j, k1 As Integer
        Dim txt(((Ndev + 2) * Nvar * 18), 10) As Object
        k = 0
        txt(k, 0) = "Mass Balances by Device and Variable"
        For i = IdZero To NdevM
            c = IdevM(i)
            For m = 1 To Nvar
                k1 = IVar(m)
                k = k + 2
                txt(k, 0) = "Device: " & Device(c).DLab
                txt(k, 2) = "Type: " & DeviceType(Device(c).IdType)
                txt(k, 5) = "Variable: " & VariableName(k1)
                k = k + 2
                txt(k, 0) = "Mass Balance Term"
                txt(k, 1) = "Flow_acft"
                txt(k, 2) = "Flow_cfs"
                txt(k, 3) = "Load_lbs"
                txt(k, 4) = "Load_lbs/yr"
                txt(k, 5) = "Conc_ppm"
                For j = 1 To 15
                    Call Device(c).Cload(k1, j)
                    ' A term is skipped when both its flow and its load are zero.
                    If W(3) <> 0 Or W(4) <> 0 Then
                        k = k + 1
                        txt(k, 0) = Mlab(j)
                        txt(k, 1) = W(3)
                        txt(k, 2) = W(8)
                        txt(k, 3) = W(4)
                        txt(k, 4) = W(6)
                        ' Concentration is shown only for the terms TermHasConc marks.
                        If TermHasConc(j) Then txt(k, 5) = W(5)
                    End If
                Next
                k = k + 1
                txt(k, 0) = "Reduction (%)"
                ' The flow columns show the water reduction, Removal(0). The load columns show
                ' W(1) as left by the loop's last Cload call, for term 15.
                txt(k, 1) = Device(c).Removal(0)
                txt(k, 2) = txt(k, 1)
                txt(k, 3) = W(1)
                txt(k, 4) = W(1)
            Next
        Next
        With Sht.Range("A1")
            .Range(.Offset(OutputRowStart, 0), .Offset(OutputRowStart + k, 10)).Value = txt
        End With
    End Sub

    ''' <summary>
    ''' Writes one block per used device. Columns are flow (variable index IVar(0)), then Nvar
    ''' loads, then Nvar concentrations; rows are the mass balance terms. A term row appears only
    ''' when some variable of the device has a non-zero Dy for that term.
    ''' </summary>
    Public Sub ListMassBalbyDevice()
        Call StartSheet("MassBal_byDevice", 1)
        Dim txt(((Ndev + 2) * 18), (2 * Nvar + 10)) As Object
        Dim m, k1, c, i, k, j As Integer
        k = 0
        txt(k, 0) = "Mass Balances by Device"
        k = k + 2
        For i = IdZero To NdevM
            c = IdevM(i)
            If Device(c).Used Then
                txt(k, 0) = "Device: " & Device(c).DLab
                txt(k, 1) = "Type:"
                txt(k, 2) = DeviceType(Device(c).IdType)
                k = k + 2
                txt(k, 0) = "Mass Balance Term"
                txt(k - 1, 1) = "Flow"
                txt(k, 1) = "acre-ft"
                txt(k - 1, 2) = "Loads(lbs)"
                txt(k - 1, 2 + Nvar + 1) = "Concentrations (ppm)    "
                For m = 1 To Nvar
                    txt(k, 1 + m) = VariableName(IVar(m))
                    txt(k, 1 + m + Nvar) = VariableName(IVar(m))
                Next
                For j = 1 To 15
                    ' Searches for any non-zero value. When none is found, the loop ends with m =
                    ' Nvar + 1 (Nvar = 3 leaves m = 4), and the next line uses that to skip the
                    ' term.
                    For m = 0 To Nvar
                        If Device(c).Dy(IVar(m), j) <> 0 Then Exit For
                    Next
                    If m > Nvar Then GoTo gotonxtd
                    k = k + 1
                    txt(k, 0) = Mlab(j)
                    For m = 0 To Nvar
                        k1 = IVar(m)
                        Call Device(c).Cload(k1, j)
                        ' Variable index 0 is flow and takes W(3) in acre-ft; other variables take
                        ' the load W(4).
                        If k1 = 0 Then
                            txt(k, 1 + m) = W(3)
                        Else
                            txt(k, 1 + m) = W(4)
                            ' Concentrations are written only for terms below 13 with a positive
                            ' load.
                            If (m > 0 And j < 13 And W(4) > 0) Then txt(k, 1 + m + Nvar) = W(5)
                        End If
                    Next
gotonxtd:
                Next
                k = k + 1
                txt(k, 0) = "Load Reduction (%)"
                For m = 0 To Nvar
                    ' Reduction is listed only for variables with a positive term-9 value, so
                    ' Removal is not called where that term is empty.
                    If Device(c).Dy(IVar(m), 9) > 0 Then txt(k, 1 + m) = Device(c).Removal(IVar(m))
                Next
                k = k + 2
            End If
        Next
        With Sht.Range("A1")
            .Range(.Offset(OutputRowStart, 0), .Offset(OutputRowStart + 5 + k, (2 * Nvar + 10))).Value = txt
        End With
    End Sub

    ''' <summary>
    ''' Transposes the by-device table: one block per variable (index 0 first), with devices across
    ''' in IdevM order. Loads fill the first set of columns; for variables other than flow,
    ''' concentrations fill a second set to the right. Every column position subtracts IdZero, so
    ''' the first device lands in column B whether IdZero is 0 or 1.
    ''' </summary>
    Public Sub ListMassBalbyVar()
        If Not HasRun Then Exit Sub
        Call StartSheet("MassBal_byVar", 1)
        Dim k, j, m, i, k1, c As Integer
        Dim txt(((Nvar + 2) * 18), (2 * NdevM + 10)) As Object
        k = 0
        txt(k, 0) = "Mass Balances by Variable"
        k = k + 2
        For i = 0 To Nvar
            k1 = IVar(i)
            txt(k, 0) = "Variable: " & VariableName(k1)
            k = k + 1
            txt(k, 0) = "Mass Balance Term"
            If k1 = 0 Then
                txt(k - 1, 1) = "Flow ac-ft"
            Else
                txt(k - 1, 1) = "Loads(lbs)"
                txt(k - 1, NdevM + 3 - 2 * IdZero) = "Concs (ppm)"
            End If
            For j = IdZero To NdevM
                c = IdevM(j)
                txt(k, 1 + j - IdZero) = Device(c).DLab
                ' Example with IdZero = 1 and NdevM = 4: device j goes to load column j and
                ' concentration column j + 4, so concentration labels fill columns 5 to 8 beside
                ' load columns 1 to 4.
                txt(k, 2 + j + NdevM - 2 * IdZero) = Device(c).DLab
            Next
            For j = 1 To 15
                For m = IdZero To NdevM
                    If Device(IdevM(m)).Dy(k1, j) <> 0 Then Exit For
                Next
                ' After a search loop that finds no non-zero value, m is NdevM + 1, so the term is
                ' skipped.
                If m > NdevM Then GoTo gotonxt
                k = k + 1
                txt(k, 0) = Mlab(j)
                For m = IdZero To NdevM
                    c = IdevM(m)
                    Call Device(c).Cload(k1, j)
                    If k1 = 0 Then
                        txt(k, m + 1 - IdZero) = W(3)
                    Else
                        txt(k, m + 1 - IdZero) = W(4)
                        If (TermHasConc(j) And W(4) > 0) Then txt(k, m + 1 - IdZero + NdevM - IdZero + 1) = W(5)
                    End If
                Next
gotonxt:
            Next
            k = k + 1
            txt(k, 0) = "Load Reduction (%)"
            For m = IdZero To NdevM
                If Device(IdevM(m)).Dy(k1, 9) > 0 Then txt(k, m + 1 - IdZero) = Device(IdevM(m)).Removal(k1)
            Next
            k = k + 2
        Next
        With Sht.Range("A1")
            .Range(.Offset(OutputRowStart, 0), .Offset(OutputRowStart + 5 + k, (2 * NdevM + 10))).Value = txt
        End With
    End Sub

    ''' <summary>
    ''' Lists one row per event and used device: event number, device, start date, hours, rain and
    ''' melt, peak elevation and outflow, and outflow volume. Per variable it adds either
    ''' flow-weighted concentrations (io = 0) or loads (io = 1) for OutflowTerm. Storm(k).Read() is
    ''' called for each event before its rows are built. The shared values read after it (DateEv,
    ''' NWet, Nint, Crain, Csmelt and the device fields) are taken as that call leaves them.
    ''' </summary>
    Public Sub ListEventSeries(ByVal io As Integer)
        If Not HasRun Then Exit Sub
        Dim c As clsDevice
        Dim i, m, k, j, ky As Integer
        Dim lbl As String
        If io = 0 Then lbl = "Conc" Else lbl = "Load"
        Call StartSheet("EventSeries_" & lbl, 1)
        ' i=row; j=column.
        Dim txt(100 + (Nstorm + 1) * (NdevM + 2), Nvar + 15) As Object
        i = 0
        txt(i, 0) = "Mass Balance Term: " & Mlab(OutflowTerm)
        If io = 1 Then
            txt(i, 6) = "Event Time Series - Loads (lbs)"
        Else
            txt(i, 6) = "Event Time Series - Concentrations (ppm)"
        End If
        i = i + 1
        txt(i, 0) = "Event"
        txt(i, 1) = "Device"
        txt(i, 2) = "DateStart"
        txt(i, 3) = "WetHrs"
        txt(i, 4) = "TotalHrs"
        txt(i, 5) = "Rain"
        txt(i, 6) = "SnowMelt"
        txt(i, 7) = "Rain+Melt"
        txt(i, 8) = "MaxElevFt"
        txt(i, 9) = "QMaxCfs"
        txt(i, 10) = "QVolAcft"
        For m = 1 To Nvar
            txt(i, 10 + m) = VariableName(IVar(m))
        Next
        For k = 0 To Nstorm
            Call Storm(k).Read()
            For ky = IdZero To Ndev
                j = Idind(ky)
                If Device(j).Used Then
                    c = Device(j)
                    ' Stops adding rows once the sheet row would reach 800000, staying under the
                    ' worksheet's row limit. Rows already built are still written at writeout.
                    If i + OutputRowStart >= 800000 Then
                        GoTo writeout
                    End If
                    i = i + 1
                    txt(i, 0) = k
                    txt(i, 1) = c.DLab
                    ' Event 0 is dated with Dsave, the others with the DateEv of the event just
                    ' read.
                    If (k = 0) Then txt(i, 2) = Dsave Else txt(i, 2) = DateEv
                    txt(i, 3) = NWet
                    txt(i, 4) = Nint
                    txt(i, 5) = Crain
                    txt(i, 6) = Csmelt
                    txt(i, 7) = Crain + Csmelt
                    txt(i, 8) = c.Elmax
                    txt(i, 9) = c.Qomax
                    txt(i, 10) = c.Dy(0, OutflowTerm)
                    For m = 1 To Nvar
                        If io = 0 Then
                            txt(i, 10 + m) = c.FWMConc(IVar(m), OutflowTerm)
                        Else
                            ' Loads are scaled by LoadConvert before listing.
                            txt(i, 10 + m) = c.Dy(IVar(m), OutflowTerm) * LoadConvert
                        End If
                    Next
                    c = Nothing
                End If
            Next
        Next
writeout:
        With Sht.Range("A1")
            ' A single range assignment writes every row built so far.
            .Range(.Offset(OutputRowStart, 0), .Offset(i + OutputRowStart, Nvar + 15)).Value = txt
        End With
    End Sub

    ''' <summary>
    ''' Builds the same sheet as ListEventSeries, but writes each row to the sheet as soon as it is
    ''' built, reusing a single row array. Memory stays at one row and there is no 800000-row stop,
    ''' at the cost of one range write per row.
    ''' </summary>
    Public Sub ListEventSeries2(ByVal io As Integer)
        If Not HasRun Then Exit Sub
        Dim c As clsDevice
        Dim i, m, k, j, ky As Integer
        Dim lbl As String
        If io = 0 Then lbl = "Conc" Else lbl = "Load"
        Call StartSheet("EventSeries_" & lbl, 1)
        ' i=row; j=column.
        Dim txt(Nvar + 15) As Object
        With Sht.Range("A1")
            i = 0
            txt(0) = "Mass Balance Term: " & Mlab(OutflowTerm)
            If io = 1 Then
                txt(6) = "Event Time Series - Loads (lbs)"
            Else
                txt(6) = "Event Time Series - Concentrations (ppm)"
            End If
            .Range(.Offset(i + OutputRowStart, 0), .Offset(i + OutputRowStart, Nvar + 15)).Value = txt
            i = i + 1
            txt(0) = "Event"
            txt(1) = "Device"
            txt(2) = "DateStart"
            txt(3) = "WetHrs"
            txt(4) = "TotalHrs"
            txt(5) = "Rain"
            txt(6) = "SnowMelt"
            txt(7) = "Rain+Melt"
            txt(8) = "MaxElevFt"
            txt(9) = "QMaxCfs"
            txt(10) = "QVolAcft"
            For m = 1 To Nvar
                txt(10 + m) = VariableName(IVar(m))
            Next
            .Range(.Offset(i + OutputRowStart, 0), .Offset(i + OutputRowStart, Nvar + 15)).Value = txt
            For k = 0 To Nstorm
                Call Storm(k).Read()
                For ky = IdZero To Ndev
                    j = Idind(ky)
                    If Device(j).Used Then
                        c = Device(j)
                        i = i + 1
                        txt(0) = k
                        txt(1) = c.DLab
                        If (k = 0) Then txt(2) = Dsave Else txt(2) = DateEv
                        txt(3) = NWet
                        txt(4) = Nint
                        txt(5) = Crain
                        txt(6) = Csmelt
                        txt(7) = Crain + Csmelt
                        txt(8) = c.Elmax
                        txt(9) = c.Qomax
                        txt(10) = c.Dy(0, OutflowTerm)
                        For m = 1 To Nvar
                            If io = 0 Then
                                txt(10 + m) = c.FWMConc(IVar(m), OutflowTerm)
                            Else
                                txt(10 + m) = c.Dy(IVar(m), OutflowTerm) * LoadConvert
                            End If
                        Next
                        c = Nothing
                        .Range(.Offset(i + OutputRowStart, 0), .Offset(i + OutputRowStart, Nvar + 15)).Value = txt
                    End If
                Next
            Next
        End With
    End Sub

    ''' <summary>
    ''' Cross-tabulates devices against variables for OutflowTerm. io = 0 stacks four tables
    ''' (concentration, load, removal, balance error) separated by two blank rows; io = 1 to 4 lists
    ''' only that table. Each table repeats the flow columns: mean outflow in cfs and volume in
    ''' acre-ft.
    ''' </summary>
    Public Sub ListXTab(ByVal io As Integer)
        Dim c As clsDevice
        Dim lbl(4) As String, txt(100 + Nstorm * Ndev, (Nvar + 10)) As Object
        Dim i, j, m, k, kc, v As Integer
        Dim cr As Excel.Range
        If Not HasRun Then Exit Sub
        lbl(0) = "All"
        lbl(1) = "Flow-Wtd-Mean Concs (ppm)"
        lbl(2) = "Outflow Loads (lbs)"
        lbl(3) = "Removal Efficiency (%)"
        lbl(4) = "Mass Balance Error (%)"
        lbl(2) &= "  Term = " & Mlab(OutflowTerm)
        lbl(1) &= "  Term = " & Mlab(OutflowTerm)
        ' Runs before StartSheet, so the table values are taken as storm record 0 leaves them.
        Storm(0).Read() 'read in the first storm
        Call StartSheet("CrossTab", 1)
        i = 0
        For m = 1 To 4
            ' With io > 0, k stays fixed at io and the loop exits after its first pass.
            If io = 0 Then k = m Else k = io
            txt(i, 0) = lbl(k)
            i = i + 1
            txt(i, 0) = "Device"
            txt(i, 1) = "Type"
            txt(i, 2) = "QoMeancfs"
            txt(i, 3) = "QVolAcft"
            For v = 1 To Nvar
                txt(i, 3 + v) = VariableName(IVar(v))
            Next
            For kc = IdZero To Ndev
                j = Idind(kc)
                If Device(j).Used Then
                    c = Device(j)
                    i = i + 1
                    txt(i, 0) = c.DLab
                    txt(i, 1) = DeviceType(c.IdType)
                    ' Mean flow = volume (acre-ft) * FlowConvert / Nint, which spreads the total
                    ' over the run length in hours.
                    txt(i, 2) = c.Dy(0, OutflowTerm) * FlowConvert / Nint
                    txt(i, 3) = c.Dy(0, OutflowTerm)
                    For v = 1 To Nvar
                        Select Case k
                            Case 1
                                txt(i, 3 + v) = c.FWMConc(IVar(v), OutflowTerm)

                            Case 2
                                txt(i, 3 + v) = c.Dy(IVar(v), OutflowTerm) * LoadConvert

                            Case 3
                                txt(i, 3 + v) = c.Removal(IVar(v))

                            Case 4
                                txt(i, 3 + v) = c.BalanceError(IVar(v))

                        End Select

                    Next
                    c = Nothing
                End If
            Next
            If io > 0 Then Exit For
            i = i + 2

        Next
        cr = Sht.Range("A1")
        ' One range assignment writes all stacked tables, plus six spare rows that are empty.
        cr.Range(cr.Offset(OutputRowStart, 0), cr.Offset(OutputRowStart + 6 + i, Nvar + 10)).Value = txt
        cr = Nothing
        Call RoundNumbers()
    End Sub

    ''' <summary>
    ''' Writes a single table for each used device, for OutflowTerm, after reading storm record 0.
    ''' Columns hold peak elevation, peak inflow and outflow, mean outflow, outflow volume and the
    ''' flow-weighted mean concentration per variable.
    ''' </summary>
    Public Sub ListEMCs()
        Dim sn As String
        If Not HasRun Then Exit Sub
        Storm(0).Read() 'read in the first storm
        sn = "EMCXtab"
        Call StartSheet(sn, 1)
        Dim c As clsDevice
        Dim i, k, m, j As Integer
        Dim txt(100 + Nstorm * Ndev, (Nvar + 10)) As Object
        j = 0
        txt(j, 0) = "Flow-Weighted-Mean Concentrations by Device and Variable"
        j = j + 1
        txt(j, 0) = "Device"
        txt(j, 1) = "ElevMaxft"
        txt(j, 2) = "QiMaxcfs"
        txt(j, 3) = "QoMaxcfs"
        txt(j, 4) = "QoMeancfs"
        txt(j, 5) = "FlowAcft"
        For k = 1 To Nvar
            txt(j, 5 + k) = VariableName(IVar(k))
        Next
        For m = IdZero To Ndev
            i = Idind(m)
            If Device(i).Used Then
                c = Device(i)
                j = j + 1
                txt(j, 0) = c.DLab
                txt(j, 1) = c.Elmax
                txt(j, 2) = c.Qimax
                txt(j, 3) = c.Qomax
                txt(j, 4) = c.Dy(0, OutflowTerm) * FlowConvert / Nint
                txt(j, 5) = c.Dy(0, OutflowTerm)
                For k = 1 To Nvar
                    txt(j, 5 + k) = c.FWMConc(IVar(k), OutflowTerm)
                Next
                c = Nothing
            End If
        Next
        With Sht.Range("A1")
            .Range(.Offset(OutputRowStart, 0), .Offset(j + OutputRowStart + 3, Nvar + 10)).Value = txt
        End With
        Call RoundNumbers()
    End Sub

    ''' <summary>
    ''' For each used device in sorted order, calls GetRoutingTable and lists its rating table, one
    ''' row per elevation (c.Nelev rows). Hydraulic load, mean depth and residence time are derived
    ''' from the stored elevation, area, volume and outflows. Swales get four extra columns
    ''' (cross-section, back-calculated Manning's n, flow per width, velocity) plus a scour warning.
    ''' Three rows are left after each device slot, including unused ones.
    ''' </summary>
    Public Sub ListRouting()
        Dim lab(), Units(), s As String
        Dim data() As Double
        Dim i, e, it, j, m As Integer
        Dim w, q As Double
        Dim c As clsDevice
        Call StartSheet("RatingTables", 1)
        ReDim lab(14)
        ReDim Units(14)
        Dim Txt(Ndev * 20, 16) As Object
        With Sht.Range("A1")
            lab(0) = "Elev"
            lab(1) = "Area"
            lab(2) = "Volume"
            lab(3) = "Qinflt"
            lab(4) = "Qnorm"
            lab(5) = "Qflood"
            lab(6) = "Qtotal"
            lab(7) = "HydLoad"
            lab(8) = "MnDepth"
            lab(9) = "ResTime"
            lab(10) = "XSec"
            lab(11) = "ManningsN"
            lab(12) = "Flow/Width"
            lab(13) = "Veloc"
            lab(14) = "Warning"

            Units(0) = "feet"
            Units(1) = "acres"
            Units(2) = "ac-ft"
            Units(3) = "cfs"
            Units(4) = "cfs"
            Units(5) = "cfs"
            Units(6) = "cfs"
            Units(7) = "in/day"
            Units(8) = "ft"
            Units(9) = "hrs"
            Units(10) = "ft2"
            Units(11) = ""
            Units(12) = "ft/sec2"
            Units(13) = "ft/sec"
            Units(14) = ""
            i = 0
            Txt(i, 0) = "Device Rating Tables"
            i = i + 1
            For e = 1 To Ndev
                c = Device(Idind(e))
                If c.Used Then
                    c.GetRoutingTable()
                    s = "Device: " & c.DLab & ",   Type: " & DeviceType(c.IdType)
                    If c.IdType = 1 Then s &= ",   Outlet Type: " & OutletType(c.IdOutletType)
                    Txt(i, 0) = s
                    i = i + 1
                    Txt(i, 0) = "Outflow Devices"
                    For m = 1 To 3
                        If c.Jo(m) > 0 Then Txt(i, 2 + m) = Device(c.Jo(m)).DLab
                    Next
                    ' Swales show columns 0 to 13 and other types 0 to 9. The check compares
                    ' type-name text, so it depends on DeviceType returning exactly "SWALE".
                    If DeviceType(c.IdType) = "SWALE" Then it = 13 Else it = 9
                    For m = 0 To it
                        Txt(i, m) = lab(m)
                        Txt(i + 1, m) = Units(m)
                    Next
                    i = i + 1
                    ReDim data(15)
                    For m = 1 To c.Nelev
                        i = i + 1
                        data(0) = c.Elev(m)
                        data(1) = c.Area(m)
                        data(2) = c.Volu(m)
                        data(3) = c.Qo(m, 1)
                        data(4) = c.Qo(m, 2)
                        data(5) = c.Qo(m, 3)
                        data(6) = c.Qo(m, 4)
                        ' Hydraulic load in in/day = cfs / acres * 86400 s/day / 43560 ft2/acre *
                        ' 12 in/ft; for example, 1 cfs on 1 acre is about 23.8 in/day.
                        data(7) = Ratv(data(6), data(1)) * 24 * 3600 / 43560 * 12
                        ' Mean depth in ft = volume (ac-ft) / area (acres).
                        data(8) = Ratv(data(2), data(1))
                        ' Residence time in hours = depth (ft) * 12 in/ft * 24 h/day / load
                        ' (in/day), hence the factor 288; for example, 2 ft at 23.8 in/day is
                        ' about 24 h.
                        data(9) = Ratv(288 * data(8), data(7))
                        If it > 9 Then
                            data(10) = c.Xsec(m)
                            ' Velocity = normal outflow / cross-section area.
                            data(13) = Ratv(c.Qo(m, 2), c.Xsec(m))
                            ' Wetted perimeter of a trapezoid: bottom width plus two sloped sides,
                            ' each depth (Elev - Ebase) times sqrt(1 + Sidesl^2).
                            w = c.Bwidth + 2 * (c.Elev(m) - c.Ebase) * Math.Sqrt(1 + c.Sidesl ^ 2)
                            q = Ratv(data(10), w)
                            ' q is the hydraulic radius (area / perimeter). Manning's n comes from
                            ' V = 1.49/n * R^(2/3) * S^(1/2), with Slope stored in percent: 1.49
                            ' R^(2/3) S^(1/2) is divided by the velocity on the next line.
                            data(11) = 1.49 * (c.Slope / 100) ^ 0.5 * q ^ 0.6666
                            data(11) = Ratv(data(11), data(13))
                            data(12) = q * data(13)
                            ' Flags velocities above 2 ft/sec in column 14, which lies outside the
                            ' 0 to 13 copy loop below and so is not overwritten.
                            If data(13) > 2 Then Txt(i, 14) = " > Scouring Veloc " & 2 & " ft/sec" Else Txt(i, 14) = ""
                        End If
                        For j = 0 To it
                            Txt(i, j) = data(j)
                        Next
                    Next
                End If
                i = i + 3
                c = Nothing
            Next
            .Range(.Offset(OutputRowStart, 0), .Offset(OutputRowStart + i, 16)).Value = Txt
        End With
    End Sub

    ''' <summary>
    ''' Lists the hydraulic summary for used devices: one row per HydroVar entry (indexes 1 to nu)
    ''' with its units, and one column per used device starting at column C. Each column is filled
    ''' from c.Hydro after c.HydroCalc(). Storm(0).Read() runs before the device values are
    ''' computed.
    ''' </summary>
    Public Sub ListHydraulics()
        Dim i, v, j, k, iu, nu, m As Integer
        If Not HasRun Then Exit Sub
        Call StartSheet("Hydraulics", 1)
        ' nu is the upper bound of HydroVar; index 0 is not listed because the loops start at 1.
        nu = UBound(HydroVar)
        Dim Txt(nu + 20, P8Case.Ndevices + 2) As Object
        Storm(0).Read()
        k = 0
        Txt(k, 0) = "Hydraulics"
        k = k + 1
        Txt(k, 0) = "Sedimentation rates assume bulk" & _
        " density of " & SedimentDensity & "  ton per cubic yard of wet sediment."
        k = k + 1
        Txt(k, 0) = "Variable"
        Txt(k, 1) = "Units"
        For iu = 1 To nu
            Txt(k + iu, 0) = HydroVar(iu)
            Txt(k + iu, 1) = HydroUnits(iu)
        Next
        v = 0
        Dim c As clsDevice
        For i = 1 To Ndev
            j = Idind(i)
            c = Device(j)
            If c.Used Then
                v = v + 1
                ' v counts used devices only, so the columns stay contiguous when unused devices
                ' are skipped.
                Txt(k, v + 1) = c.DLab
                c.HydroCalc()
                For m = 1 To nu
                    Txt(k + m, v + 1) = c.Hydro(m)
                Next
            End If
            c = Nothing
        Next
        With Sht.Range("A1")
            .Range(.Offset(OutputRowStart, 0), .Offset(OutputRowStart + k + nu + 5, NdevM + 2)).Value = Txt
        End With
        Call RoundNumbers()
    End Sub

    ''' <summary>
    ''' For each listed term (IuTerm) that has concentrations, builds a fresh array of statistics
    ''' rows and writes it below the previous term's block. There is one row per device and variable
    ''' with a positive load. cln holds the sheet row offset where the next block starts and k the
    ''' row within the current block. The heading line is written only for the first block.
    ''' </summary>
    Public Sub ListStatistics()
        Dim j, i, k, m, n, cln, lln, it As Integer
        If Not HasRun Then Exit Sub
        Dim c As clsDevice
        Call StartSheet("Statistics", 1)
        lln = 0 ' list row to start next variable
        cln = 0
        k = 0
        For it = 1 To NuTerms
            i = IuTerm(it) ' i is the term index
            If TermHasConc(i) Then
                ' A Dim inside the loop gives a new, empty array for each term.
                Dim Txt(((NdevM + 5) * (Nvar + 5)) + 10, Ncs + 1) As Object
                If cln = 0 Then Txt(k, 0) = "Concentration Statistics Events with Rainfall + Snowmelt > " & 0.05 & " inches"
                k = k + lln
                k = k + 1
                Txt(k, 0) = "Term: " & Mlab(i)
                k = k + 1
                Txt(k, 0) = "Device"
                Txt(k, 1) = "Variable"
                For j = 1 To Ncs
                    Txt(k, 1 + j) = CSName(j)
                Next
                For j = IdZero To NdevM
                    m = IdevM(j)
                    c = Device(m)
                    ' lln puts one blank row before a device's first statistics row. Once any
                    ' statistic is written it drops to 0, so later rows follow directly; its last
                    ' value also spaces the next term's block.
                    lln = 1
                    If c.Dy(0, i) > 0 Then
                        For m = 1 To Nvar
                            If c.Dy(IVar(m), i) > 0 Then ' skip blank header rows
                                ' CStats fills c.CS(1..Ncs) for this variable and term, and those
                                ' values are read just below.
                                c.CStats(IVar(m), i)
                                k = k + lln
                                k = k + 1
                                ' The device was captured in c before m was reused as the variable
                                ' counter, so the label is read through IdevM(j) rather than m.
                                Txt(k, 0) = Device(IdevM(j)).DLab
                                Txt(k, 1) = VariableName(IVar(m))
                                For n = 1 To Ncs
                                    ' For particle variables (index up to Nparticles), only
                                    ' statistics 1 to 6 are listed.
                                    If IVar(m) > Nparticles Or n < 7 Then 'don't list conc stats for partic siz dist
                                        Txt(k, 1 + n) = c.CS(n)
                                        lln = 0
                                    End If
                                Next
                            End If
                        Next
                    End If
                    c = Nothing
                Next
                With Sht.Range("A1")
                    .Range(.Offset(OutputRowStart + cln + 1, 0), .Offset(OutputRowStart + cln + k + 2, Ncs + 1)).Value = Txt
                End With
                Txt = Nothing
                ' The next block starts one row after the rows used by this one.
                cln = cln + k + 1
                k = 0
            End If
        Next
        Call Storm(0).Read() ' read latest storm before exit
    End Sub

    ''' <summary>
    ''' Builds two tables for devices of type below 5, in sorted order. The first shows the
    ''' watershed area draining runoff to each device, its impervious share and annual runoff depth,
    ''' and permanent-pool and full-storage area and volume. The second gives ratios of those
    ''' storages to drainage area, with hydraulic load and TSS removal. First-pass values are stored
    ''' in d at 7*i + 1 to 7*i + 7 for sort position i and reused in the second pass; totals go in
    ''' dtot.
    ''' </summary>
    Public Sub ListTributaries()
        Dim i, j, k, tot As Integer
        Dim Txt(180, 12) As Object
        ' d uses slots 1 to 7 as scratch and device slots from index 8 up; with indexes up to 531,
        ' sort positions up to 74 fit.
        Dim d(531), dtot(10) As Double
        Dim c1 As clsDevice
        Dim c2 As clsWatershed
        Call SortDevices()
        If Ier Then Exit Sub
        For i = 1 To 10
            dtot(i) = 0
        Next
        Call StartSheet("TributaryAreas", 1)
        k = 0
        Txt(k, 0) = "Watershed areas contributing surface runoff to each device"
        k = k + 2
        Txt(k - 1, 1) = "wtrshd"
        Txt(k, 1) = "total"
        Txt(k + 1, 1) = "acres"
        Txt(k, 2) = "imperv"
        Txt(k + 1, 2) = "acres"
        Txt(k, 3) = "imperv"
        Txt(k + 1, 3) = "%"
        Txt(k, 4) = "runoff"
        Txt(k + 1, 4) = "in/yr"

        Txt(k - 1, 5) = "perm p"
        Txt(k, 5) = "area"
        Txt(k + 1, 5) = "acres"
        Txt(k, 6) = "volume"
        Txt(k + 1, 6) = "ac-ft"
        Txt(k, 7) = "depth"
        Txt(k + 1, 7) = "ft"

        Txt(k - 1, 8) = "total p"
        Txt(k, 8) = "area"
        Txt(k + 1, 8) = "acres"
        Txt(k, 9) = "volume"
        Txt(k + 1, 9) = "ac-ft"
        Txt(k, 10) = "depth"
        Txt(k + 1, 10) = "ft"
        k = k + 2

        For i = 1 To Ndev
            c1 = Device(Idind(i))
            If c1.IdType < 5 Then
                c1.GetRoutingTable()
                ' Only devices with a rating table (Nelev > 0) get storage values; the others get
                ' zeros.
                If c1.Nelev > 0 Then
                    ' d(7) is the term-9 flow volume in acre-ft, and d(6) and d(5) are the volume
                    ' and area at the top table elevation.
                    d(7) = c1.Dy(0, 9)
                    d(6) = c1.Volu(c1.Nelev)
                    d(5) = c1.Area(c1.Nelev)
                    ' d(4) is the Vzero(2) volume; d(3) is the area that LookupArea leaves in
                    ' AMean for that volume.
                    d(4) = c1.Vzero(2)
                    c1.LookupArea(d(4))
                    d(3) = c1.AMean
                Else
                    For j = 3 To 7
                        d(j) = 0
                    Next
                End If
                d(1) = 0
                d(2) = 0
                For j = 1 To Nwat
                    c2 = Watershed(Iwind(j))
                    ' Only runoff targets (Jdev) count toward a device's drainage area;
                    ' infiltration targets do not.
                    If c2.Jdev = Idind(i) Then
                        d(1) = d(1) + c2.Warea
                        ' Impervious acres = area * (swept + unswept impervious fractions); for
                        ' example, 10 ac with fractions 0.2 and 0.3 gives 5 ac.
                        d(2) = d(2) + c2.Warea * (c2.Fimp(1) + c2.Fimp(2))
                    End If
                    c2 = Nothing
                Next
                For j = 1 To 7
                    d(j + 7 * i) = d(j)
                    dtot(j) = dtot(j) + d(j)
                Next
                k = k + 1
                Txt(k, 0) = c1.DLab
                Txt(k, 1) = d(1)
                Txt(k, 2) = d(2)
                Txt(k, 3) = Ratv(d(2), d(1)) * 100
                ' Runoff in in/yr = 12 * acre-ft / acres / years, with years = Nint / 8766 hours;
                ' for example, 100 ac-ft from 50 ac over 87660 hours gives 2.4 in/yr.
                If d(1) > 0 Then Txt(k, 4) = 12 * d(7) / d(1) / Nint * 24 * 365.25
                Txt(k, 5) = d(3)
                Txt(k, 6) = d(4)
                Txt(k, 7) = Ratv(d(4), d(3))
                Txt(k, 8) = d(5)
                Txt(k, 9) = d(6)
                Txt(k, 10) = Ratv(d(6), d(5))
            End If
            c1 = Nothing
        Next
        k = k + 1
        Txt(k, 0) = "TOTAL"
        Txt(k, 1) = dtot(1)
        Txt(k, 2) = dtot(2)
        Txt(k, 3) = Ratv(dtot(2), dtot(1)) * 100
        If dtot(1) > 0 Then Txt(k, 4) = 12 * dtot(7) / dtot(1) / Nint * 24 * 365.25
        Txt(k, 5) = dtot(3)
        Txt(k, 6) = dtot(4)
        Txt(k, 7) = Ratv(dtot(4), dtot(3))
        Txt(k, 8) = dtot(5)
        Txt(k, 9) = dtot(6)
        Txt(k, 10) = Ratv(dtot(6), dtot(5))

        k = k + 2
        Txt(k, 0) = "Normalized device areas & volumes vs. performance (tss removal)"
        k = k + 2
        Txt(k, 0) = "wi = impervious watershed area draining directly into device (acres)"
        Txt(k + 1, 0) = "wt = total watershed area draining directly into device(acres)"
        Txt(k + 2, 0) = "ap = permanent pool area (acres)"
        Txt(k + 3, 0) = "vp = permanent pool volume (ac-ft)"
        Txt(k + 4, 0) = "at = total device area (acres)"
        Txt(k + 5, 0) = "vt = total device volume (ac-ft)"

        k = k + 7

        Txt(k, 2) = "imperv"
        Txt(k + 1, 2) = "ap/wi"
        Txt(k + 1, 3) = "vp/wi"
        Txt(k + 2, 2) = "%"
        Txt(k + 2, 3) = "inches"

        Txt(k, 4) = "total"
        Txt(k + 1, 4) = "ap/wt"
        Txt(k + 1, 5) = "vp/wt"
        Txt(k + 2, 4) = "%"
        Txt(k + 2, 5) = "inches"

        Txt(k, 6) = "flood p"
        Txt(k + 1, 6) = "at/wt"
        Txt(k + 1, 7) = "vt/wt"
        Txt(k + 2, 6) = "%"
        Txt(k + 2, 7) = "inches"

        Txt(k, 8) = "hydraulic"
        Txt(k + 1, 8) = "load"
        Txt(k + 2, 8) = "ft/yr"
        Txt(k, 9) = "tss"
        Txt(k + 1, 9) = "removal"
        Txt(k + 2, 9) = "%"
        Txt(k + 2, 0) = "device"
        Txt(k + 2, 1) = "type"
        k = k + 2

        For j = 0 To Ndev
            ' Positions 1 to Ndev are listed first and the TOTAL row last. At j = Ndev, tot
            ' becomes 0, which reads dtot and takes type and removal from Device(Idind(0)).
            If j = Ndev Then tot = 0 Else tot = j + 1
            c1 = Device(Idind(tot))
            If c1.IdType < 5 Then
                For i = 1 To 7
                    ' d(1..7) are reloaded as scratch from the stored slot. Stored slots start at
                    ' index 8, so this does not overwrite stored data.
                    If tot = 0 Then d(i) = dtot(i) Else d(i) = d(i + tot * 7)
                Next
                k = k + 1
                If tot = 0 Then Txt(k, 0) = "TOTAL" Else Txt(k, 0) = c1.DLab
                Txt(k, 1) = DeviceType(c1.IdType)
                ' Ratios to drainage area are percentages for areas and inches (ratio * 12) for
                ' volumes; for example, 0.5 ac-ft of permanent pool over 5 impervious acres gives
                ' 1.2 inches.
                Txt(k, 2) = Ratv(d(3), d(2)) * 100
                Txt(k, 3) = Ratv(d(4), d(2)) * 12
                Txt(k, 4) = Ratv(d(3), d(1)) * 100
                Txt(k, 5) = Ratv(d(4), d(1)) * 12
                Txt(k, 6) = Ratv(d(5), d(1)) * 100
                Txt(k, 7) = Ratv(d(6), d(1)) * 12
                ' Hydraulic load in ft/yr = annual flow volume (acre-ft/yr) / full device area
                ' (acres).
                If d(5) > 0 Then Txt(k, 8) = d(7) / Nint * 24 * 365.25 / d(5)
                If TSSvar > 0 Then Txt(k, 9) = c1.Removal(TSSvar)
            End If
            c1 = Nothing
        Next
        With Sht.Range("A1")
            .Range(.Offset(OutputRowStart + 1, 0), .Offset(OutputRowStart + k + 2, 12)).Value = Txt
        End With
        Txt = Nothing
    End Sub

    ''' <summary>
    ''' Returns True when Device(0) has a positive flow (variable 0) or a positive value of variable
    ''' i for term j, and False otherwise.
    ''' </summary>
    Public Function HasSomething(ByVal i As Integer, ByVal j As Integer) As Boolean
        Dim k As Integer
        HasSomething = True
        With Device(0)
            If .Dy(0, j) > 0 Then Exit Function
            For k = 1 To Ndev
                If .Dy(i, j) > 0 Then Exit Function
            Next
            HasSomething = False
        End With
    End Function

    ''' <summary>
    ''' Loads text file fn from Directory into sheet sn. The file is opened as a comma-delimited
    ''' text workbook with double-quote qualifiers, and its used range is copied. Values only are
    ''' pasted at sheet row 7, one row above the usual listing start. The opened workbook is then
    ''' marked saved so it closes without a prompt. The copy relies on the opened file becoming the
    ''' active workbook.
    ''' </summary>
    Public Sub ListOneFile(ByVal fn As String, ByVal sn As String)
        Call StartSheet(sn, 1)
        With XlApp
            .ScreenUpdating = False
            ' The True in the ninth argument makes the comma the delimiter.
            .Workbooks.OpenText(Directory & fn, , , Excel.XlTextParsingType.xlDelimited, Excel.XlTextQualifier.xlTextQualifierDoubleQuote, , , , True)
            .ActiveSheet.UsedRange.Copy()
            Sht.Range("a1").Offset(OutputRowStart - 1, 0).PasteSpecial(Excel.XlPasteType.xlPasteValues)
            .CutCopyMode = False
            .ActiveWorkbook.Saved = True
            .ActiveWorkbook.Close()
        End With

    End Sub

    ''' <summary>
    ''' For each name in Efile, drops the last four characters ("abc.ext" becomes "abc") and loads
    ''' abc.prn into a sheet named abc through ListOneFile.
    ''' </summary>
    Public Sub ListWorkFiles()
        If Not HasRun Then Exit Sub
        Dim i As Integer
        Dim s As String
        XlApp.ScreenUpdating = False
        For i = 0 To UBound(Efile)
            s = Left(Efile(i), Len(Efile(i)) - 4)
            ListOneFile(s & ".prn", s)
        Next
    End Sub

    ''' <summary>
    ''' Loads Trace&lt;id&gt;.prn for each used device into a sheet of the same name, where id is
    ''' the device number, not its sort position.
    ''' </summary>
    Public Sub ListTraceFiles()
        Dim s As String
        Dim c As clsDevice
        Dim k, id As Integer
        If Not HasRun Then Exit Sub
        For k = 1 To Ndev
            id = Idind(k)
            c = Device(id)
            If c.Used Then
                s = "Trace" & id
                ListOneFile(s & ".prn", s)
            End If
            c = Nothing
        Next
        XlApp.CutCopyMode = False
    End Sub

    Public Sub ShowPlots()
        ' obsolete functin - 
    End Sub

    ''' <summary>
    ''' Rounds each numeric cell in the used range of the current Sht to 6 decimals, writing back
    ''' one cell at a time. Any exception ends the pass silently and leaves later cells unrounded.
    ''' </summary>
    Public Sub RoundNumbers()
        Try
            Dim cr As Excel.Range
            With Sht
                For Each cr In .UsedRange
                    If IsNumeric(cr.Value) Then
                        cr.Value = Math.Round(cr.Value, 6)
                    End If
                Next
            End With
        Catch
        End Try
    End Sub
End Module
