Imports P8

<Collection("Program")>
Public Class FileMenuTests
    ''' <summary>
    ''' Bare file names are appended straight to this folder, with no separator added, for every
    ''' case these tests read or write.
    ''' </summary>
    Private Shared ReadOnly Work As String = ProgramFixture.WorkFolder

    ''' <summary>
    ''' Loads a case with the program's own reader inside ProgramFixture.Run. Each test calls it
    ''' first, so its checks do not depend on the case an earlier test left loaded.
    ''' </summary>
    Private Shared Sub ReadCase(ByVal file As String)
        ProgramFixture.Run(Sub() P8Case.CaseRead(Work & file))
    End Sub

    <Fact>
    Public Sub NewCaseStartsFromTheDefaultUnderANewName()
        ' Starting from the eight-device demo makes the one-device default that follows
        ' distinguishable. Yes answers the question asked before the case is replaced.
        ReadCase(modMain.DemoFile)
        ' Click returns the texts of the message boxes shown during the click, so an empty list
        ' means nothing was reported.
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuNewCase, "Yes"))
        ProgramFixture.Run(Sub()
                               Assert.Equal("New_Case.p8c", P8Case.Header.CaseFile)
                               Assert.Equal("Default Case", P8Case.Header.Title)
                               Assert.Equal(1, P8Case.Ndevices)
                           End Sub)
    End Sub

    <Fact>
    Public Sub ReadCaseReadsTheChosenFileAndShowsItsSummary()
        ' The default is loaded first, so the demo's name and its eight devices can only come from
        ' the chosen file. The full path answers the open dialog.
        ReadCase(modMain.DefaultFile)
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuReadCase, Work & modMain.DemoFile))
        ProgramFixture.Run(Sub()
                               Assert.Equal(modMain.DemoFile, P8Case.Header.CaseFile)
                               Assert.Equal(8, P8Case.Ndevices)
                               ' The summary grid must hold a row whose second cell is the name of
                               ' the file just read.
                               Dim rows = ProgramFixture.Main.dgCase.Rows.Cast(Of DataGridViewRow)
                               Assert.Contains(rows, Function(r) Convert.ToString(r.Cells(1).Value) = modMain.DemoFile)
                           End Sub)
    End Sub

    <Fact>
    Public Sub ReadDefaultReplacesTheCaseWithTheDefault()
        ' The demo is loaded first, so one device and the default name after the click show that
        ' the default replaced it.
        ReadCase(modMain.DemoFile)
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuReadDefault, "Yes"))
        ProgramFixture.Run(Sub()
                               Assert.Equal(modMain.DefaultFile, P8Case.Header.CaseFile)
                               Assert.Equal(1, P8Case.Ndevices)
                           End Sub)
    End Sub

    <Fact>
    Public Sub SaveCaseWritesTheCaseUnderItsName()
        ReadCase(modMain.DemoFile)
        ProgramFixture.Run(Sub()
                               ' The save writes to UserDirectory under Header.CaseFile, so both
                               ' point into the work folder. The changed title is what the re-read
                               ' below checks, which shows the file holds the case in memory.
                               modMain.UserDirectory = Work
                               P8Case.Header.CaseFile = "saved.p8c"
                               P8Case.Header.Title = "Saved title"
                           End Sub)
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuSaveCase))
        ReadCase("saved.p8c")
        ProgramFixture.Run(Sub()
                               Assert.Equal("Saved title", P8Case.Header.Title)
                               Assert.Equal(8, P8Case.Ndevices)
                           End Sub)
    End Sub

    <Fact>
    Public Sub SaveCaseAsWritesTheChosenFileAndTakesItsName()
        ReadCase(modMain.DemoFile)
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuSaveCaseAs, Work & "saved_as.p8c"))
        ProgramFixture.Run(Sub() Assert.Equal("saved_as.p8c", P8Case.Header.CaseFile))
        ' The new file must equal the demo's text with each occurrence of the demo's name
        ' replaced, so the name stored inside the case is the only difference.
        Assert.Equal(IO.File.ReadAllText(Work & modMain.DemoFile).Replace(modMain.DemoFile, "saved_as.p8c"), IO.File.ReadAllText(Work & "saved_as.p8c"))
    End Sub

    <Fact>
    Public Sub LoadDemoReadsTheDemoCase()
        ReadCase(modMain.DefaultFile)
        ' The demo tab is selected before its button is clicked.
        ProgramFixture.Run(Sub() ProgramFixture.Main.TabControl1.SelectTab("tabDemo"))
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.btnLoadDemo, "Yes"))
        ProgramFixture.Run(Sub()
                               Assert.Equal(modMain.DemoFile, P8Case.Header.CaseFile)
                               Assert.Equal(8, P8Case.Ndevices)
                           End Sub)
    End Sub

    <Fact>
    Public Sub QuitAnsweredNoKeepsTheProgramRunning()
        ' Answering No to quit must leave the window undisposed and visible, and keep the Excel
        ' application object.
        Assert.Empty(ProgramFixture.Click(ProgramFixture.Main.mnuQuit, "No"))
        ProgramFixture.Run(Sub()
                               Assert.False(ProgramFixture.Main.IsDisposed)
                               Assert.True(ProgramFixture.Main.Visible)
                               Assert.NotNull(modExcel.XlApp)
                           End Sub)
    End Sub

    <Fact>
    Public Sub TranslateCaseEndsInTheReadFailureWhenTheConverterMakesNoCase()
        ReadCase(modMain.DemoFile)
        ' A one-line old-format file. The test expects the converter's log, no .p8c beside the
        ' input, the reader's failure message and a case left unrun.
        IO.File.WriteAllText(Work & "old.cas", "version 2 case" & vbCrLf)
        Dim shown = ProgramFixture.Click(ProgramFixture.Main.mnuTranslateCase, Work & "old.cas")
        Assert.Contains(shown, Function(s) s.Contains("Error reading case file"))
        Assert.True(IO.File.Exists(Work & "convert.log"))
        Assert.False(IO.File.Exists(Work & "old.p8c"))
        ProgramFixture.Run(Sub() Assert.False(modMain.HasRun))
    End Sub

    <Fact>
    Public Sub TranslatePrecipitationShowsTheConvertersLogWhenItFails()
        IO.File.WriteAllText(Work & "rain.prn", "precipitation" & vbCrLf)
        ' The answers fill the open dialog, where |2 picks the second entry of its file-type list,
        ' then the output file, then the title. The output box must echo the output name and the
        ' title.
        Dim shown = ProgramFixture.Click(ProgramFixture.Main.mnuTranslatePrecipFile, Work & "rain.prn|2", Work & "rain.pcp", "Test rain")
        Assert.Contains(shown, Function(s) s.EndsWith("Translation Failed"))
        ProgramFixture.Run(Sub()
                               Dim log = ProgramFixture.Main.txtOutput.Text
                               Assert.Contains("Format code: 1", log)
                               Assert.Contains("rain.pcp Test rain", log)
                           End Sub)
        ' A failed translation leaves no output file behind.
        Assert.False(IO.File.Exists(Work & "rain.pcp"))
    End Sub
End Class
