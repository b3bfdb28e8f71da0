Imports P8

''' <summary>
''' Tests in one xUnit collection run one at a time, not in parallel. That matters here because
''' every test reads and writes the same shared state: the P8Case and modMain globals, Calcs, and
''' the one main form that ProgramFixture.Main holds.
''' </summary>
<Collection("Program")>
Public Class CaseTests

    <Fact>
    Public Sub StartShowsTheDefaultCaseSummaryWithoutAnyMessage()
        ' This is checked before anything runs, so it covers only what the fixture gathered while
        ' starting the program.
        Assert.Empty(ProgramFixture.StartDialogs)
        ProgramFixture.Run(Sub()
                               Dim rows = ProgramFixture.Main.dgCase.Rows.Cast(Of DataGridViewRow)
                               ' The default case's file name must appear in the second cell of
                               ' some row of the case grid.
                               Assert.Contains(rows, Function(r) CStr(r.Cells(1).Value) = modMain.DefaultFile)
                           End Sub)
    End Sub

    <Fact>
    Public Sub SavedCaseReadsBackTheSame()
        ' This is a round trip: read the demo case, save it as first, reset, read first, save it
        ' as second. If anything is lost or changed in the save or the read, the two saved texts
        ' differ.
        Dim first = ProgramFixture.WorkFolder & "first.p8c", second = ProgramFixture.WorkFolder & "second.p8c"
        ProgramFixture.Run(Sub()
                               P8Case.CaseRead(ProgramFixture.WorkFolder & modMain.DemoFile)
                               P8Case.CaseSave(first)
                               ' CaseInit clears the case before the reread, so a field the file
                               ' fails to carry cannot survive from the demo read and hide the
                               ' loss.
                               P8Case.CaseInit()
                               P8Case.CaseRead(first)
                               Assert.False(modMain.Ier)
                               P8Case.CaseSave(second)
                           End Sub)
        ' The texts are compared outside Run, after both files are fully written.
        Assert.Equal(IO.File.ReadAllText(first), IO.File.ReadAllText(second))
    End Sub

    <Theory>
    <InlineData("P8_default.p8c")>
    <InlineData("P8_demo.p8c")>
    Public Sub ShippedCaseRunsToAPositiveTssRemoval(ByVal file As String)
        Dim shown = ProgramFixture.Run(Sub()
                                           P8Case.CaseRead(ProgramFixture.WorkFolder & file)
                                           ProgramFixture.Main.mnuRunModel.PerformClick()
                                           Assert.True(modMain.HasRun)
                                           ' The run must have finished and reported a TSS removal
                                           ' above zero for Device(0).
                                           Assert.True(P8Case.Device(0).Removal(modMain.TSSvar) > 0)
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub RunStopsOnAnInvalidGeneralInput()
        Dim shown = ProgramFixture.Run(Sub()
                                           P8Case.CaseRead(ProgramFixture.WorkFolder & modMain.DemoFile)
                                           ' A zero precipitation scale factor must stop the run
                                           ' before it starts. The message that stops it must name
                                           ' the factor.
                                           P8Case.Header.Facv = 0
                                           ProgramFixture.Main.mnuRunModel.PerformClick()
                                           Assert.False(modMain.HasRun)
                                       End Sub)
        Assert.Contains(shown, Function(s) s.Contains("Precip Scale Factor = 0"))
    End Sub

    <Fact>
    Public Sub ShippedCutoffsShiftTheMoistureWeightsFromAmcIIToAmcIII()
        ProgramFixture.Run(Sub()
                               P8Case.CaseRead(ProgramFixture.WorkFolder & modMain.DefaultFile)
                               Dim et = P8Case.EtSnow
                               ' A warm July day whose five-day rain lies halfway between the growing
                               ' season's AMC-II and AMC-III cutoffs.
                               modMain.Imo = 7 : Calcs.Iday = 1 : Calcs.T5(0) = 70 : Calcs.Smelt = 0
                               ' Calcs holds shared arrays, so leftovers from earlier tests are
                               ' cleared first. Only P5(1) then counts toward the five-day rain.
                               Array.Clear(Calcs.P5, 0, Calcs.P5.Length)
                               Calcs.P5(1) = (et.Pcut1(2) + et.Pcut2(2)) / 2
                               et.AMCCalc()
                               Assert.Equal(0.0, Calcs.F1)
                               ' With the rain exactly at the midpoint, the weights split evenly:
                               ' F1 is 0 and F3 is 0.5. The 6 rounds both values to six decimals,
                               ' which absorbs rounding in the halving.
                               Assert.Equal(0.5, Calcs.F3, 6)
                           End Sub)
    End Sub
End Class
