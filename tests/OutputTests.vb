Imports P8

''' <summary>
''' Listings, output destinations, workbook import and export, translations, design tools, traced
''' output and the explore tab, each run from the program's own menus and buttons.
''' </summary>
<Collection("Program")>
Public Class OutputTests
    ''' <summary>
    ''' Bare file names are appended straight to this folder, with no separator added.
    ''' </summary>
    Private Shared ReadOnly Work As String = ProgramFixture.WorkFolder

    ''' <summary>
    ''' Reads the demo case, puts output in the text box and runs it with the run menu given (a
    ''' traced run asks which device to trace: OK takes the first). A traced run covers June only:
    ''' the text box takes about a minute to show a year of hours, and the sample's winter falls as
    ''' snow.
    ''' </summary>
    Private Shared Function RunDemo(Optional ByVal runItem As String = "mnuRunModel") As List(Of String)
        ProgramFixture.Run(Sub()
                               P8Case.CaseRead(Work & modMain.DemoFile)
                               If runItem <> "mnuRunModel" Then P8Case.Header.Dstart = #6/1/2002# : P8Case.Header.Dstop = #6/30/2002#
                               ' Listings then go to txtOutput, where the tests read them.
                               ProgramFixture.Main.mnuOutput_TextBox.PerformClick()
                           End Sub)
        ' The menu name is turned into its item by reflection. OK answers the traced run's device
        ' prompt and is not needed by a plain run.
        Dim shown = ProgramFixture.Click(Item(runItem), "OK")
        ' HasRun confirms the run completed before any listing is asked for.
        ProgramFixture.Run(Sub() Assert.True(modMain.HasRun))
        Return shown
    End Function

    ''' <summary>A control or menu item of the main window by its name.</summary>
    Private Shared Function Item(ByVal name As String) As Object
        ' VB exposes designer controls declared WithEvents as properties, so GetProperty finds
        ' them, including non-public ones. A misspelt name makes GetProperty return Nothing, and
        ' GetValue then throws a NullReferenceException.
        Return GetType(frmParent).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(ProgramFixture.Main)
    End Function

    ''' <summary>The texts of the message boxes shown, without their title.</summary>
    Private Shared Function Texts(ByVal shown As List(Of String)) As String()
        ' Each text is cut after its first ": ", so "Title: Text" gives 5 + 2 = 7 and keeps
        ' "Text". A text with no ": " gives -1 + 2 = 1 and only loses its first character.
        Return shown.Select(Function(s) s.Substring(s.IndexOf(": ") + 2)).ToArray()
    End Function

    <Theory>
    <InlineData("mnuRunModel", "mnuListInputsCase")>
    <InlineData("mnuRunModel", "mnuListWatersheds")>
    <InlineData("mnuRunModel", "mnuListInputsParticles")>
    <InlineData("mnuRunModel", "mnuListInputsNetwork")>
    <InlineData("mnuRunModel", "mnuListInputsStageDischarge")>
    <InlineData("mnuRunModel", "SummaryToolStripMenuItem")>
    <InlineData("mnuRunModel", "mnuListHydraulics")>
    <InlineData("mnuRunModel", "mnuListMassBalbyDevice")>
    <InlineData("mnuRunModel", "mnuListMassBalbyVar")>
    <InlineData("mnuRunModel", "mnuListMassBalancesByBoth")>
    <InlineData("mnuRunModel", "mnuListCrossTabAll")>
    <InlineData("mnuRunModel", "mnuListCrossTabConcs")>
    <InlineData("mnuRunModel", "mnuListCrossTabLoads")>
    <InlineData("mnuRunModel", "mnuListCrossTabRemovals")>
    <InlineData("mnuRunModel", "mnuStatistics")>
    <InlineData("mnuRunModel", "mnuEventConcs")>
    <InlineData("mnuRunModel", "mnuEventLoads")>
    <InlineData("mnuRunModel", "mnuListPrecip")>
    <InlineData("mnuRunModel", "mnuListPrecipitation")>
    <InlineData("mnuRunModel", "mnuListClimate")>
    <InlineData("mnuRunModel", "mnuTributaryAreas")>
    <InlineData("mnuRunTracedHourly", "mnuHourlyInflows")>
    <InlineData("mnuRunTracedHourly", "mnuHourlyOutflows")>
    <InlineData("mnuRunTracedHourly", "mnuHourlyPrecip")>
    Public Sub ListingShowsItsTableInTheOutputTab(ByVal runItem As String, ByVal listItem As String)
        ' The three hourly listings are paired with a traced hourly run; every other listing
        ' follows a plain run of the whole demo period.
        RunDemo(runItem)
        ' The statistics listing first asks which items to include.
        Assert.Empty(ProgramFixture.Click(Item(listItem), "OK"))
        ProgramFixture.Run(Sub()
                               Dim main = ProgramFixture.Main
                               ' The listing must switch the window to the output tab and write
                               ' more than five lines. The listed text is the failure message, so
                               ' a short listing is shown in full.
                               Assert.Same(main.tabOutput, main.TabControl1.SelectedTab)
                               Assert.True(main.txtOutput.Lines.Length > 5, main.txtOutput.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub HourlyListingReopensAnOutputWorkbookThatWasClosed()
        RunDemo("mnuRunTracedHourly")
        ' Closing the output workbook Wko after the traced run checks that the hourly listing
        ' below opens it again without a message.
        ProgramFixture.Run(Sub() modExcel.Wko.Close())
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuHourlyInflows))
        ProgramFixture.Run(Sub() Assert.True(ProgramFixture.Main.txtOutput.Lines.Length > 5))
    End Sub

    <Fact>
    Public Sub ListAllInWorkbookModeIsSavedToTheChosenFile()
        Dim file = Work & "all_output.xlsm"
        RunDemo("mnuRunTracedHourly")
        Try
            ' Workbook mode sends listings to a workbook instead of the text box. The Finally
            ' switches back so a failed assertion cannot leave later tests in this mode.
            Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuOutput_Workbook))
            Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuListAll, "OK"))
            ' Exactly one message must appear, naming the chosen file as saved.
            Assert.Equal({"Excel File Saved: " & file}, Texts(ProgramFixture.Click(ProgramFixture.Main.mnuSaveOutputWorkbook, file)))
        Finally
            ProgramFixture.Click(ProgramFixture.Main.mnuOutput_TextBox)
        End Try
        ' The saved workbook is read as text in which each sheet starts on a line "[Name]". Case
        ' is ignored when the sheet names are matched.
        Dim text = IO.File.ReadAllText(file)
        For Each sheet In {"DailyClimate", "Hydraulics", "Inputs", "Statistics", "Info"}
            Assert.Contains("[" & sheet & "]", text, StringComparison.OrdinalIgnoreCase)
        Next
        ' The traced sheets hold the traced hours of June.
        For Each sheet In {"TracedPrecip", "TracedInflows", "TracedOutflows"}
            Dim at = text.IndexOf("[" & sheet & "]", StringComparison.OrdinalIgnoreCase)
            Assert.True(at >= 0, sheet)
            ' Each traced sheet's section runs from its own header to the next line starting with
            ' "[". It must contain a date literal from June 2002, the only month a traced RunDemo
            ' covers.
            Assert.Contains("#2002-06-", text.Substring(at).Split(New String() {vbCrLf & "["}, StringSplitOptions.None)(0))
        Next
    End Sub

    <Fact>
    Public Sub SummaryShowsTheRemovalAndBalanceErrorsAsPercentages()
        RunDemo()
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.SummaryToolStripMenuItem))
        ProgramFixture.Run(Sub()
                               ' The listing prints percentages with a % format, which multiplies
                               ' by 100, so each value is first divided by 100. For example, 85.26
                               ' becomes 0.8526 and prints as "85.3%". The invariant culture fixes
                               ' the decimal point.
                               Dim d = P8Case.Device(0), percent = Function(x As Double) (x / 100).ToString("0.0%", Globalization.CultureInfo.InvariantCulture)
                               Dim lines = ProgramFixture.Main.txtOutput.Lines
                               ' Each line is found by its label and must end with a space and the
                               ' formatted value. BalanceError(0) checks water and TSSvar checks
                               ' TSS, all on Device(0).
                               Assert.EndsWith(" " & percent(d.Removal(modMain.TSSvar)), lines.First(Function(l) l.StartsWith("Overall TSS Removal(%)")))
                               Assert.EndsWith(" " & percent(d.BalanceError(0)), lines.First(Function(l) l.StartsWith("Water Balance Error(%)")))
                               Assert.EndsWith(" " & percent(d.BalanceError(modMain.TSSvar)), lines.First(Function(l) l.StartsWith("TSS Mass Balance Error (%)")))
                           End Sub)
    End Sub

    <Fact>
    Public Sub NotepadModeOpensTheListingInNotepad()
        ' A folder named after the process id holds a script called Notepad that copies its first
        ' argument to seen.txt.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "notepad" & Process.GetCurrentProcess().Id)
        Dim seen = IO.Path.Combine(folder, "seen.txt"), path = Environment.GetEnvironmentVariable("PATH")
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "Notepad"), "#!/bin/sh" & vbLf & "cp ""$1"" """ & seen & """" & vbLf)
        ' The script is made executable and its folder is put first on PATH, so the program's call
        ' to Notepad runs it.
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "Notepad")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            RunDemo()
            ProgramFixture.Click(ProgramFixture.Main.mnuOutput_Notepad)
            Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuListHydraulics))
            Dim waited = 0
            ' The launched process runs on its own, so the test polls every 100 ms and gives up
            ' once waited reaches 101, about ten seconds.
            Do Until IO.File.Exists(seen) OrElse waited > 100
                Threading.Thread.Sleep(100) : waited += 1
            Loop
            Assert.Contains("Hydraulic", IO.File.ReadAllText(seen), StringComparison.OrdinalIgnoreCase)
        Finally
            ' PATH and the text-box output mode are restored even when an assertion fails, so
            ' later tests see neither change.
            Environment.SetEnvironmentVariable("PATH", path)
            ProgramFixture.Click(ProgramFixture.Main.mnuOutput_TextBox)
        End Try
    End Sub

    <Fact>
    Public Sub ExportedWatershedsImportBackFromWorkbooksAndCsv()
        Dim csv = Work & "sheds.csv"
        Dim expected As String = Nothing
        ' Builds one string per case from every watershed, 1-based, as label=area>device joined by
        ' semicolons, so a single equality compares all of them.
        Dim Sheds As Func(Of String) = Function() String.Join(";", Enumerable.Range(1, P8Case.Nwatersheds).Select(Function(i) P8Case.Watershed(i).Wlab & "=" & P8Case.Watershed(i).Warea & ">" & P8Case.Watershed(i).Jdev))
        ' Zeroes each area and sets each label to x, so only a successful import can bring the
        ' expected string back. Jdev is left as it is.
        Dim Scramble As Action = Sub()
                                     For i = 1 To P8Case.Nwatersheds
                                         P8Case.Watershed(i).Warea = 0
                                         P8Case.Watershed(i).Wlab = "x"
                                     Next
                                 End Sub
        ProgramFixture.Run(Sub()
                               P8Case.CaseRead(Work & modMain.DemoFile)
                               expected = Sheds()
                           End Sub)
        ' Each workbook format goes round the same loop: export, scramble, import and compare with
        ' the demo's watersheds.
        For Each book In {Work & "sheds.xls", Work & "sheds.xlsm", Work & "sheds.xlsx"}
            Assert.Equal({"Watershed Data Exported to File: " & book}, Texts(ProgramFixture.Click(ProgramFixture.Main.mnuWatershedsExport, book)))
            ProgramFixture.Run(Scramble)
            Assert.Equal({"Watershed data imported from file: " & book}, Texts(ProgramFixture.Click(ProgramFixture.Main.mnuWatershedsImport, book)))
            ProgramFixture.Run(Sub() Assert.Equal(expected, Sheds()))
        Next

        ' A comma-separated file carries the marker in A1 and one watershed a row from row 2.
        ProgramFixture.Run(Sub()
                               Dim lines As New List(Of String) From {"P8-V3.X"}
                               For i = 1 To P8Case.Nwatersheds
                                   ' Each row holds the label, the area, the device labels (blank
                                   ' when Jperc is 0), the scalar fields, then element 2 of each
                                   ' paired array before element 1, then the SW fields.
                                   With P8Case.Watershed(i)
                                       lines.Add(String.Join(",", .Wlab, .Warea, P8Case.Device(.Jdev).DLab, If(.Jperc > 0, P8Case.Device(.Jperc).DLab, ""), .Cnperv, .IndirectImperv, .Fqualp,
                                                             .Fimp(2), .Depres(2), .Rcoef(2), .Fqual(2), .Fimp(1), .Depres(1), .Rcoef(1), .Fqual(1), .SwStart, .SwStop, .SwEff, .SwFreq))
                                   End With
                               Next
                               IO.File.WriteAllLines(csv, lines)
                               Scramble()
                           End Sub)
        Assert.Equal({"Watershed data imported from file: " & csv}, Texts(ProgramFixture.Click(ProgramFixture.Main.mnuWatershedsImport, csv)))
        ProgramFixture.Run(Sub() Assert.Equal(expected, Sheds()))

        ' A workbook that cannot be opened closes none of the program's own.
        Dim bad = Work & "bad.xls", books = 0
        ' A file of a few bytes that cannot be opened as a workbook. The count taken before and
        ' after checks that the failed import leaves XlApp's open workbooks as they were.
        IO.File.WriteAllText(bad, "PK" & ChrW(0))
        ProgramFixture.Run(Sub() books = modExcel.XlApp.Workbooks.Count)
        Assert.Equal({"Unable to open file: " & bad}, Texts(ProgramFixture.Click(ProgramFixture.Main.mnuWatershedsImport, bad)))
        ProgramFixture.Run(Sub() Assert.Equal(books, modExcel.XlApp.Workbooks.Count))
    End Sub

    <Fact>
    Public Sub PrecipitationSheetTranslatesToAPrecipFileTheProgramReads()
        Dim sheet = Work & "rain.xlsx", pcp = Work & "rain.pcp"
        ' The sheet file starts with a marker line and a [Rain] section. Each cell is a line with
        ' its address and value, with strings quoted and dates between # signs. A1 holds the
        ' title, row 2 the DATE_HR and PRECIP headers, and rows 3 to 5 three hourly values.
        IO.File.WriteAllLines(sheet, {"EXCEL STAND-IN WORKBOOK", "[Rain]", "A1 ""Test rain""", "A2 ""DATE_HR""", "B2 ""PRECIP""",
                                      "A3 #2002-01-01 13:00:00#", "B3 0.12", "A4 #2002-01-01 14:00:00#", "B4 0.3", "A5 #2002-01-03 02:00:00#", "B5 0.05"})
        ' The first entry of the file dialog's list is the Excel sheet.
        Assert.Equal({"Translation Successful"}, Texts(ProgramFixture.Click(ProgramFixture.Main.mnuTranslatePrecipFile, sheet & "|1", pcp)))
        ProgramFixture.Run(Sub()
                               P8Case.CaseRead(Work & modMain.DemoFile)
                               With P8Case.Header
                                   .StormFile = "rain.pcp"
                                   ' With every date missing, the read covers the whole file.
                                   .Dstart = Calcs.DateMissing : .Dkeep = Calcs.DateMissing : .Dstop = Calcs.DateMissing
                                   .Facv = 100 ' keeps the file's hundredths of an inch as they are
                               End With
                               Calcs.ReadPrecip()
                               Assert.False(modMain.Ier)
                               ' The days are indexed from Dfirst, and an hour is stored at its
                               ' clock hour plus one. So 0.12 at 13:00 on Jan 1 lands in Precip(1,
                               ' 14) as 12, and 0.05 at 02:00 on Jan 3 lands in Precip(3, 3) as 5.
                               ' The three calendar days give Ndays = 3.
                               Assert.Equal(#1/1/2002#, Calcs.Dfirst)
                               Assert.Equal(3, Calcs.Ndays)
                               Assert.Equal({12.0, 30.0}, {Math.Round(Calcs.Precip(1, 14), 6), Math.Round(Calcs.Precip(1, 15), 6)})
                               Assert.Equal(5.0, Math.Round(Calcs.Precip(3, 3), 6))
                           End Sub)
    End Sub

    <Fact>
    Public Sub TemperatureSheetTranslatesToATemperatureFileARunReads()
        Dim sheet = Work & "temps.xls", tmp = Work & "temps.tmp"
        IO.File.WriteAllLines(sheet, {"EXCEL STAND-IN WORKBOOK", "[Temps]", "A1 ""Test temperatures""", "A2 ""DATE""", "B2 ""TEMP""",
                                      "A3 #2002-01-01#", "B3 11", "A4 #2002-01-02#", "B4 22", "A5 #2002-02-01#", "B5 33"})
        ' No to viewing the written file.
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuTranslateTemperature, sheet, tmp, "No"))
        ProgramFixture.Run(Sub()
                               P8Case.CaseRead(Work & modMain.DemoFile)
                               P8Case.Header.TemperatureFile = "temps.tmp"
                           End Sub)
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuRunModel))
        ProgramFixture.Run(Sub()
                               Assert.Equal(#1/1/2002#, Calcs.Dfirst)
                               ' Tempf is indexed by day from Dfirst and includes Airtoff, which
                               ' is subtracted to get the sheet's values back. Feb 1 is day 31 + 1
                               ' = 32.
                               Assert.Equal({11.0, 22.0}, {Calcs.Tempf(1) - P8Case.Header.Airtoff, Calcs.Tempf(2) - P8Case.Header.Airtoff})
                               Assert.Equal(33.0, Calcs.Tempf(32) - P8Case.Header.Airtoff)
                           End Sub)
    End Sub

    <Fact>
    Public Sub SheetsWithoutADateHeaderAreRefusedAndLeaveNoFileOpen()
        Dim sheet = Work & "nodate.xls"
        ' The date column is headed WHEN, so neither translator finds its date header.
        IO.File.WriteAllLines(sheet, {"EXCEL STAND-IN WORKBOOK", "[Bad]", "A1 ""Title""", "A2 ""WHEN""", "B2 ""VALUE"""})
        Assert.Equal({"Invalid Precipitation File Format"}, Texts(ProgramFixture.Click(ProgramFixture.Main.mnuTranslatePrecipFile, sheet & "|1", Work & "nodate.pcp")))
        ' After each refusal a save-as must still finish without a message, and its file must
        ' exist at the end.
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuSaveCaseAs, Work & "after_precip.p8c"))
        Assert.Equal({"Invalid Temperature File Format"}, Texts(ProgramFixture.Click(ProgramFixture.Main.mnuTranslateTemperature, sheet, Work & "nodate.tmp")))
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuSaveCaseAs, Work & "after_temperature.p8c"))
        Assert.True(IO.File.Exists(Work & "after_temperature.p8c"))
    End Sub

    <Fact>
    Public Sub RunWithOnlyAStopDateStartsAtTheFilesFirstDate()
        ' Both runs happen in one Run call, so any message from either one ends up in shown.
        Dim removal As Double
        Dim shown = ProgramFixture.Run(Sub()
                                           P8Case.CaseRead(Work & modMain.DemoFile)
                                           P8Case.Header.Dstop = #6/30/2002#
                                           ProgramFixture.Main.mnuRunModel.PerformClick()
                                           Assert.True(modMain.HasRun)
                                           removal = P8Case.Device(0).Removal(modMain.TSSvar)
                                           ' The first run sets only Dstop. Setting Dstart to the
                                           ' precipitation file's first date must then give the
                                           ' same TSS removal, so a missing start behaves as that
                                           ' date.
                                           P8Case.Header.Dstart = Calcs.DatePrecipMin
                                           ProgramFixture.Main.mnuRunModel.PerformClick()
                                           Assert.Equal(removal, P8Case.Device(0).Removal(modMain.TSSvar))
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub DesignLookupListsDesignsAndSizesTheChosenDevice()
        RunDemo()
        Dim form As frmLookup = Nothing
        ProgramFixture.Run(Sub()
                               ' The design list must offer more than one design.
                               form = P8.My.MyProject.Forms.frmLookup
                               form.Show()
                               Assert.True(form.lbDesigns.Items.Count > 1)
                           End Sub)
        ' Run sizes the chosen device from the first design and runs the case; Yes keeps the result.
        Assert.Empty(ProgramFixture.Click(form.btnRun, "Yes"))
        ProgramFixture.Run(Sub()
                               ' The device checked is the first in network order and must be the
                               ' one selected. Its type must match cell (2, 2) of the Designs
                               ' range, and the result box must show its TSS removal to one
                               ' decimal.
                               Dim dev = P8Case.Device(modMain.Idind(1))
                               Assert.Equal(CStr(form.lbDevices.SelectedItem), dev.DLab)
                               Assert.Equal(CInt(modExcel.Wkb.Sheets("Designs").Range("Designs").Cells(2, 2).Value), dev.IdType)
                               Assert.True(modMain.HasRun)
                               Assert.Equal(Format(dev.Removal(modMain.TSSvar), "0.0"), form.tbResult.Text)
                               form.Close()
                           End Sub)
    End Sub

    <Fact>
    Public Sub DesignRescalingReachesItsTarget()
        RunDemo()
        Dim form As frmDesign = Nothing
        ProgramFixture.Run(Sub()
                               form = P8.My.MyProject.Forms.frmDesign
                               form.Show()
                               ' The first target variable is aimed at a removal of 60.
                               form.lbTarget.SelectedIndex = 0
                               form.tbTarget.Text = "60"
                           End Sub)
        ' Yes keeps the rescaled device.
        Assert.Empty(ProgramFixture.Click(form.btnRun, "Yes"))
        ProgramFixture.Run(Sub()
                               Dim dev = 0
                               ' The device is found by its label among those in network order.
                               For i = 1 To modMain.Ndev
                                   If P8Case.Device(modMain.Idind(i)).DLab = CStr(form.lbDevices.SelectedItem) Then dev = modMain.Idind(i)
                               Next
                               ' The variable list is 0-based and Removal is 1-based, hence the +
                               ' 1. The result must land within 0.1 of the target.
                               Assert.InRange(P8Case.Device(dev).Removal(form.lbVariables.SelectedIndex + 1), 59.9, 60.1)
                               form.Close()
                           End Sub)
    End Sub

    <Fact>
    Public Sub SensitivityWritesItsSheet()
        RunDemo()
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuRunSensitivity))
        Dim form As frmSensit = Nothing
        Dim shed As clsWatershed = Nothing
        ProgramFixture.Run(Sub()
                               form = P8.My.MyProject.Forms.frmSensit
                               ' Every used device must be preselected, and more than one must be
                               ' in use.
                               Dim used = Enumerable.Range(1, modMain.Ndev).Count(Function(i) P8Case.Device(modMain.Idind(i)).Used)
                               Assert.True(used > 1)
                               Assert.Equal(used, form.lbDevices.SelectedItems.Count)
                               ' A 25% rise takes these fractions past 1, so the change is clamped.
                               shed = P8Case.Watershed(modMain.Iwind(1))
                               ' A 25% rise turns 0.6 and 0.3 into 0.75 and 0.375, which together
                               ' make 1.125.
                               shed.Fimp(1) = 0.6 : shed.Fimp(2) = 0.3 : shed.IndirectImperv = 0
                           End Sub)
        Assert.Empty(ProgramFixture.Click(form.btnRun))
        ProgramFixture.Run(Sub()
                               ' After the analysis both fractions are back at 0.6 and 0.3, so
                               ' each change is undone once it has been measured.
                               Assert.Equal({0.6, 0.3}, {shed.Fimp(1), shed.Fimp(2)})
                               Assert.Equal("Done", form.tbTesting.Text)
                               Assert.Contains("SENSITIVITY ANALYSIS FOR VARIABLE", ProgramFixture.Main.txtOutput.Text)
                               Assert.Contains("watershed area", ProgramFixture.Main.txtOutput.Text)
                               form.btnQuit.PerformClick()
                           End Sub)
    End Sub

    <Theory>
    <InlineData("mnuRunTracedDaily")>
    <InlineData("mnuRunTracedHourly")>
    Public Sub TracedRunFillsTheChartsBookThatPlotsAndViewerShow(ByVal runItem As String)
        Assert.Empty(RunDemo(runItem))
        ProgramFixture.Run(Sub()
                               For Each sheet In {"inflows", "outflows", "precip"}
                                   ' The traced run must write more than two rows to each of the
                                   ' three chart sheets.
                                   Assert.True(modExcel.Wkc.Sheets(sheet).UsedRange.Rows.Count > 2, sheet)
                               Next
                           End Sub)
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuPlot))
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuPlotWeb))
        ProgramFixture.Run(Sub()
                               Dim plot = P8.My.MyProject.Forms.frmPlot
                               ' frmPlot keeps its message and series in private fields, which are
                               ' read by reflection. An empty Msg and more than one X point per
                               ' series show the plot drew all three.
                               Dim field = Function(name As String) GetType(frmPlot).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(plot)
                               Assert.Equal("", field("Msg"))
                               Assert.True(field("Inflow").X.Count > 1 And field("Outflow").X.Count > 1 And field("Precip").X.Count > 1)
                               plot.Close()
                               Dim view = P8.My.MyProject.Forms.frmDbView
                               view.Show()
                               ' Each of the first three sheets in the viewer must report a record
                               ' count that starts with a digit from 1 to 9, so none is empty.
                               For i = 0 To 2
                                   view.cmbSheet.SelectedIndex = i
                                   Assert.Matches("^[1-9][0-9]* records$", view.lblRecords.Text)
                               Next
                               view.Close()
                           End Sub)
    End Sub

    <Fact>
    Public Sub TracedRunWithMoreVariablesThanTheOneBefore()
        ' Copies of component 1 with new labels take the count from one to ten. The second traced
        ' run therefore has more variables than the run before it.
        For Each count In {1, 10}
            ProgramFixture.Run(Sub()
                                   P8Case.CaseRead(Work & modMain.DemoFile)
                                   P8Case.Header.Dstart = #6/1/2002# : P8Case.Header.Dstop = #6/30/2002#
                                   For i = P8Case.Ncomponents + 1 To count
                                       P8Case.Component(i).CopyFrom(P8Case.Component(1))
                                       P8Case.Component(i).Clab = "Copy" & i
                                   Next
                                   P8Case.Ncomponents = count
                               End Sub)
            Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuRunTracedHourly, "OK"))
            ProgramFixture.Run(Sub() Assert.True(modMain.HasRun))
        Next
    End Sub

    <Fact>
    Public Sub ExploreTabChoicesTransposeAndCopyWork()
        RunDemo()
        ProgramFixture.Run(Sub()
                               Dim main = ProgramFixture.Main
                               main.TabControl1.SelectedTab = main.tabExplore
                               ' Each list gets its last entry picked, and the grid must still
                               ' have rows after each choice.
                               For Each cmb In {main.cmbReport, main.cmbTermx, main.cmbDevice, main.cmbVariable}
                                   Assert.True(cmb.Items.Count > 0)
                                   cmb.SelectedIndex = cmb.Items.Count - 1
                                   Assert.True(main.dgOutput.Rows.Count > 0)
                               Next
                               ' The mass balance report; a change of the decimals refills it.
                               main.cmbReport.SelectedIndex = 1
                               main.numDecimals.Value = 3
                               ' The value must show exactly three decimals, with either a point
                               ' or a comma.
                               Assert.Matches("^-?[0-9]+[.,][0-9]{3}$", CStr(main.dgOutput.DataSource.Rows(1)(1)))
                               Dim table = main.dgOutput.DataSource
                               ' Transposing must swap the table's row and column counts.
                               main.btnTranspose.PerformClick()
                               Assert.Equal(table.Columns.Count, main.dgOutput.DataSource.Rows.Count)
                               Assert.Equal(table.Rows.Count, main.dgOutput.DataSource.Columns.Count)
                               ' Copying must leave text on the clipboard.
                               main.btnCopy.PerformClick()
                               Assert.False(String.IsNullOrEmpty(Clipboard.GetText()))
                           End Sub)
    End Sub

    <Fact>
    Public Sub ExploreDeviceBoxShowsTheMassBalanceOfTheRestrictedDevice()
        RunDemo()
        ProgramFixture.Run(Sub()
                               ' Output restricted to the second device in network order.
                               Dim target = modMain.Idind(2)
                               For i = 1 To P8Case.Ndevices
                                   ' UsedSaved is set only for the target device, which restricts
                                   ' the output to that device.
                                   P8Case.Device(i).UsedSaved = (i = target)
                               Next
                               Dim main = ProgramFixture.Main
                               ' The explore tab is entered again after the output tab so that it
                               ' is filled with the restricted set.
                               main.TabControl1.SelectedTab = main.tabOutput
                               main.TabControl1.SelectedTab = main.tabExplore
                               main.cmbReport.SelectedIndex = 1
                               Assert.Equal(P8Case.Device(target).DLab, CStr(main.cmbDevice.SelectedItem))
                               Dim reduction As Object = Nothing
                               For Each r In main.dgOutput.DataSource.Rows
                                   If CStr(r(0)) = "Load Reduction %" Then reduction = r(2)
                               Next
                               ' The Load Reduction % row carries the device's value in its third
                               ' cell, formatted to one decimal like its TSS removal.
                               Assert.Equal(Format(P8Case.Device(target).Removal(modMain.TSSvar), "0.0"), reduction)
                           End Sub)
    End Sub

    <Fact>
    Public Sub OutputTextCopiesAndSaves()
        Dim file = Work & "output.txt"
        RunDemo()
        ProgramFixture.Click(ProgramFixture.Main.mnuListHydraulics)
        Dim text As String = Nothing
        ProgramFixture.Run(Sub()
                               text = ProgramFixture.Main.txtOutput.Text
                               ' The copy button must put exactly the listed text on the
                               ' clipboard.
                               ProgramFixture.Main.tbCopy.PerformClick()
                               Assert.Equal(text, Clipboard.GetText())
                           End Sub)
        ' The save must report the file once, and the file must hold the same text.
        Assert.Equal({"File: " & file & " Saved"}, Texts(ProgramFixture.Click(ProgramFixture.Main.tbSave, file)))
        Assert.Equal(text, IO.File.ReadAllText(file))
    End Sub
End Class
