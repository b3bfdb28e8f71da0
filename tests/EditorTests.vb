Imports P8

<Collection("Program")>
Public Class EditorTests
    ''' <summary>
    ''' File names are appended straight onto this folder, so the folder string has to end with a
    ''' path separator.
    ''' </summary>
    Private Shared ReadOnly Work As String = ProgramFixture.WorkFolder

    ''' <summary>
    ''' Each test starts here. Rereading a shipped case replaces whatever an earlier test left in
    ''' the shared case. UserDirectory is pointed at the same work folder.
    ''' </summary>
    Private Shared Sub ReadCase(ByVal file As String)
        ProgramFixture.Run(Sub()
                               P8Case.CaseRead(Work & file)
                               modMain.UserDirectory = Work
                           End Sub)
    End Sub

    ''' <summary>The box of a particle editor field: TabIndex 13 * (particle - 1) + field.</summary>
    Private Shared Function ParticleBox(ByVal f As Form, ByVal tabIndex As Integer) As TextBox
        ' Find searches all child levels and returns an array; indexing it fails if there is no
        ' pnlAll. First throws if no box has that TabIndex. For example, particle 2 field 0 is
        ' 13*(2-1)+0 = 13, its label box. Particle 2 field 1 is 14, and particle 1 field 1 is 1.
        Return CType(f.Controls.Find("pnlAll", True)(0), Panel).Controls.OfType(Of TextBox).First(Function(t) t.TabIndex = tabIndex)
    End Function

    <Theory>
    <InlineData("mnuGeneral")>
    <InlineData("mnuDevices")>
    <InlineData("mnuWatersheds")>
    <InlineData("mnuWQComponents")>
    <InlineData("mnuParticles")>
    <InlineData("mnuETSnow")>
    Public Sub EditorOpensFromItsMenuAndOkClosesItWithoutMessages(ByVal item As String)
        ReadCase(modMain.DemoFile)
        ' A WithEvents control becomes a property in Visual Basic, so the menu item is found by
        ' name. NonPublic also reaches Friend members. A misspelt name makes GetProperty return
        ' Nothing, and GetValue then fails.
        Dim menu = GetType(frmParent).GetProperty(item, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(ProgramFixture.Main)
        ' Click gets the menu item and the answer "OK". It must hand back no collected texts.
        Assert.Empty(ProgramFixture.Click(menu, "OK"))
        ' After OK on an unedited editor, the demo case still has its eight devices. None were
        ' added or dropped.
        ProgramFixture.Run(Sub() Assert.Equal(8, P8Case.Ndevices))
    End Sub

    <Fact>
    Public Sub GeneralInputsShowTheCaseAndOkStoresAnEdit()
        ReadCase(modMain.DemoFile)
        Dim shown = ProgramFixture.Run(Sub()
                                           ' My.Forms gives the form's default instance, which is
                                           ' the same object the program itself uses.
                                           Dim f = P8.My.MyProject.Forms.frmGeneral
                                           f.Show()
                                           ' The editor must fill its boxes from the case when it
                                           ' is shown.
                                           Assert.Equal(P8Case.Header.Title, f.txtTitle.Text)
                                           f.txtTitle.Text = "Edited title"
                                           f.txtPasses.Text = "3"
                                           f.txtBreakPoint.Text = "0.5"
                                           ' PerformClick raises the handler at once on this
                                           ' thread, so the case can be checked on the very next
                                           ' line.
                                           f.mnOK.PerformClick()
                                           Assert.Equal("Edited title", P8Case.Header.Title)
                                           Assert.Equal(3, P8Case.Header.Maxloop)
                                           ' Each box maps to its own header field: txtPasses to
                                           ' Maxloop and txtBreakPoint to RcBreakPoint.
                                           Assert.Equal(0.5, P8Case.Header.RcBreakPoint)
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub GeneralCountsADateItCannotReadAsAnError()
        ReadCase(modMain.DemoFile)
        Dim shown = ProgramFixture.Run(Sub()
                                           Dim f = P8.My.MyProject.Forms.frmGeneral
                                           f.Show()
                                           ' The text cannot be parsed as a date, so OK must
                                           ' report it.
                                           f.txtStartDate.Text = "not a date"
                                           f.mnOK.PerformClick()
                                           ' The form is closed here in case it stayed open after
                                           ' the error.
                                           f.Close()
                                       End Sub)
        ' The error text repeats what was typed, so the user can see which entry was refused.
        Assert.Contains(shown, Function(s) s.Contains("Invalid date: not a date"))
    End Sub

    <Fact>
    Public Sub GeneralAirTemperatureOffsetMovesTheRunsDailyTemperatures()
        ReadCase(modMain.DemoFile)
        Dim first As Double
        Dim shown = ProgramFixture.Run(Sub()
                                           ' A first run records the unshifted temperature of day
                                           ' 1 as the baseline.
                                           ProgramFixture.Main.mnuRunModel.PerformClick()
                                           first = Calcs.Tempf(1)
                                           Dim f = P8.My.MyProject.Forms.frmGeneral
                                           f.Show()
                                           f.txtAirTemp.Text = "-1.5"
                                           f.mnOK.PerformClick()
                                           ' OK must parse the negative offset and store it as
                                           ' typed.
                                           Assert.Equal(-1.5, P8Case.Header.Airtoff)
                                           ProgramFixture.Main.mnuRunModel.PerformClick()
                                           ' The second run must move day 1 by exactly the offset.
                                           ' For example, a baseline of 70.0 would become 68.5,
                                           ' compared to six decimals.
                                           Assert.Equal(first - 1.5, Calcs.Tempf(1), 6)
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub DevicesShowTheCaseAndOkStoresAnEdit()
        ReadCase(modMain.DemoFile)
        Dim shown = ProgramFixture.Run(Sub()
                                           Dim f = P8.My.MyProject.Forms.frmDevices
                                           f.Show()
                                           ' The editor opens on Device(1), and its name box shows
                                           ' that device's label.
                                           Assert.Equal(P8Case.Device(1).DLab, f.txtDeviceName.Text)
                                           f.txtDeviceName.Text = "Renamed"
                                           f.btnOK.PerformClick()
                                           Assert.Equal("Renamed", P8Case.Device(1).DLab)
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub WatershedsShowTheCaseAndOkStoresAnEdit()
        ReadCase(modMain.DemoFile)
        Dim shown = ProgramFixture.Run(Sub()
                                           Dim f = P8.My.MyProject.Forms.frmWatersheds
                                           f.Show()
                                           Assert.Equal(P8Case.Watershed(1).Wlab, f.txtName.Text)
                                           f.txtArea.Text = "12.5"
                                           f.btnOK.PerformClick()
                                           ' The area text is parsed and stored as a number on
                                           ' Watershed(1).
                                           Assert.Equal(12.5, P8Case.Watershed(1).Warea)
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub WatershedsClearAnsweredYesShowsDefaultsAndNoKeepsTheWatershed()
        ReadCase(modMain.DemoFile)
        ' f is declared outside Run so the same form instance can be passed to Click and checked
        ' between calls.
        Dim f As P8.frmWatersheds = Nothing
        Dim name As String = Nothing
        ProgramFixture.Run(Sub()
                               f = P8.My.MyProject.Forms.frmWatersheds
                               f.Show()
                               name = f.txtName.Text
                           End Sub)
        ' Answering No to the clear button's question must keep the watershed: the name box still
        ' shows the name captured on opening.
        Assert.Empty(ProgramFixture.Click(f.ToolStripButton1, "No"))
        ProgramFixture.Run(Sub() Assert.Equal(name, f.txtName.Text))
        ' Answering Yes must reset the boxes.
        Assert.Empty(ProgramFixture.Click(f.ToolStripButton1, "Yes"))
        ProgramFixture.Run(Sub()
                               Dim defaults As New clsWatershed
                               defaults.Init()
                               Assert.Equal(defaults.Wlab, f.txtName.Text)
                               ' The defaults come from a fresh clsWatershed after Init. The area
                               ' is compared with CStr, so the box must show it in that form.
                               Assert.Equal(CStr(defaults.Warea), f.txtArea.Text)
                           End Sub)
        ' Cancel needs an answer too. The test gives Yes and does not check the result.
        ProgramFixture.Click(f.btnCancel, "Yes")
    End Sub

    <Fact>
    Public Sub ComponentsShowTheCaseAndOkStoresAnEdit()
        ReadCase(modMain.DemoFile)
        Dim shown = ProgramFixture.Run(Sub()
                                           Dim f = P8.My.MyProject.Forms.frmWQComponents
                                           f.Show()
                                           ' In the components panel, the box with TabIndex 0
                                           ' holds the first component's label.
                                           Dim label = f.pnlAll.Controls.OfType(Of TextBox).First(Function(t) t.TabIndex = 0)
                                           Assert.Equal(P8Case.Component(1).Clab, label.Text)
                                           label.Text = "TSS2"
                                           f.mnuOK.PerformClick()
                                           Assert.Equal("TSS2", P8Case.Component(1).Clab)
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub ComponentsSaveAndReadButtonsCarryComponentsThroughAParticleFile()
        ReadCase(modMain.DemoFile)
        Dim file = Work & "components.p8p"
        Dim f As P8.frmWQComponents = Nothing
        ProgramFixture.Run(Sub()
                               f = P8.My.MyProject.Forms.frmWQComponents
                               f.Show()
                           End Sub)
        ' The current components are saved to the file whose path is given as Click's answer.
        Assert.Empty(ProgramFixture.Click(f.mnuSave, file))
        ProgramFixture.Run(Sub()
                               ' The label and the case's particle file name are both altered, so
                               ' the read that follows has to restore the label from the file.
                               P8Case.Component(1).Clab = "Changed"
                               P8Case.Header.ParticleFile = ""
                           End Sub)
        Assert.Empty(ProgramFixture.Click(f.mnuRead, file))
        ProgramFixture.Run(Sub()
                               ' The file brings back the demo's first label, TSS, replacing
                               ' "Changed".
                               Assert.Equal("TSS", P8Case.Component(1).Clab)
                               ' The editor's own box must be refreshed as well, not just the
                               ' case.
                               Assert.Equal("TSS", f.pnlAll.Controls.OfType(Of TextBox).First(Function(t) t.TabIndex = 0).Text)
                               ' Cancel closes the editor so it does not linger into later tests.
                               f.mnuCancel.PerformClick()
                           End Sub)
    End Sub

    <Fact>
    Public Sub ParticleFileSavedFromTheEditorReadsBackIntoANewCase()
        ReadCase(modMain.DemoFile)
        Dim file = Work & "saved.p8p"
        Dim f As P8.frmParticles = Nothing
        ProgramFixture.Run(Sub()
                               f = P8.My.MyProject.Forms.frmParticles
                               f.Show()
                               ' This is particle 1, field 1, whose value is read back below as
                               ' Wacc.
                               ParticleBox(f, 1).Text = "7.5"
                           End Sub)
        ' The save comes before Cancel, so the edited 7.5 is already in the file whatever Cancel
        ' undoes.
        Assert.Empty(ProgramFixture.Click(f.mnuSave, file))
        ProgramFixture.Run(Sub()
                               f.mnuCancel.PerformClick()
                               ' CaseInit wipes the case, so every count and label checked below
                               ' can only have come from the particle file.
                               P8Case.CaseInit()
                               P8.My.MyProject.Forms.frmParticles.ReadParticleFile(file)
                               Assert.False(modMain.Ier)
                               Assert.Equal("Clay", P8Case.Particle(1).Plab)
                               Assert.Equal(7.5, P8Case.Particle(1).Wacc)
                               Assert.Equal(5, P8Case.Nparticles)
                               Assert.Equal(6, P8Case.Ncomponents)
                               ' The particle file carries the components as well as the
                               ' particles: six components, the last labelled Zn.
                               Assert.Equal("Zn", P8Case.Component(6).Clab)
                           End Sub)
    End Sub

    <Fact>
    Public Sub ParticleEditorOkStoresEditsAndCancelRestoresThem()
        ReadCase(modMain.DemoFile)
        Dim shown = ProgramFixture.Run(Sub()
                                           Dim f = P8.My.MyProject.Forms.frmParticles
                                           f.Show()
                                           ' Box 13 is particle 2's label, which the demo case
                                           ' names FSilt.
                                           Assert.Equal("FSilt", ParticleBox(f, 13).Text)
                                           ParticleBox(f, 13).Text = "Silt"
                                           ParticleBox(f, 14).Text = "3.5"
                                           f.mnuOK.PerformClick()
                                           Assert.Equal("Silt", P8Case.Particle(2).Plab)
                                           ' OK copies both the label and the value into
                                           ' Particle(2).
                                           Assert.Equal(3.5, P8Case.Particle(2).Wacc)
                                       End Sub)
        Assert.Empty(shown)
        shown = ProgramFixture.Run(Sub()
                                       Dim f = P8.My.MyProject.Forms.frmParticles
                                       f.Show()
                                       ParticleBox(f, 14).Text = "9"
                                       ' Check stores the box values into the case before checking
                                       ' them, so Wacc already reads 9.
                                       f.mnuCheck.PerformClick()
                                       Assert.Equal(9.0, P8Case.Particle(2).Wacc)
                                       f.mnuCancel.PerformClick()
                                       ' Cancel restores the value the case had when the editor
                                       ' opened, which is the 3.5 stored by OK in the first part.
                                       Assert.Equal(3.5, P8Case.Particle(2).Wacc)
                                   End Sub)
        ' Each collected text has a prefix up to ": ". Stripping it leaves just the message
        ' bodies. The only one expected is Check's report.
        Assert.Equal({"Inputs seem OK"}, shown.Select(Function(s) s.Substring(s.IndexOf(": ") + 2)))
    End Sub

    <Fact>
    Public Sub EtSnowOkStoresEditsThatAreSavedInTheCase()
        ReadCase(modMain.DemoFile)
        Dim file = Work & "etsnow.p8c"
        Dim shown = ProgramFixture.Run(Sub()
                                           Dim f = P8.My.MyProject.Forms.frmETSnow
                                           f.Show()
                                           ' The July air temperature box is filled from Airt(7).
                                           Assert.Equal(CStr(P8Case.EtSnow.Airt(7)), f.AT_7.Text)
                                           f.AT_7.Text = "75.5"
                                           f.txtMeltCoef.Text = "0.08"
                                           f.txtGrowing1.Text = "4"
                                           f.txtGrowing2.Text = "10"
                                           f.mnOK.PerformClick()
                                           ' The save and reread show that these edits go into the
                                           ' case file, not just into memory.
                                           P8Case.CaseSave(file)
                                           P8Case.CaseRead(file)
                                           With P8Case.EtSnow
                                               Assert.Equal(75.5, .Airt(7))
                                               Assert.Equal(0.08, .Smcoef)
                                               Assert.Equal(4, .Igs(1))
                                               ' txtGrowing1 and txtGrowing2 map to Igs(1) and
                                               ' Igs(2).
                                               Assert.Equal(10, .Igs(2))
                                           End With
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub EtSnowCancelLeavesTheCaseAsItWas()
        ReadCase(modMain.DemoFile)
        Dim shown = ProgramFixture.Run(Sub()
                                           Dim f = P8.My.MyProject.Forms.frmETSnow
                                           f.Show()
                                           f.AT_7.Text = "99"
                                           f.txtGrowing1.Text = "3"
                                           f.mnuCancel.PerformClick()
                                           Assert.Equal(73.0, P8Case.EtSnow.Airt(7))
                                           Assert.Equal(5, P8Case.EtSnow.Igs(1))
                                           ' 73 and 5 are the demo case's own values. Cancel also
                                           ' leaves the case's file name as the one ReadCase read.
                                           Assert.Equal(modMain.DemoFile, P8Case.Header.CaseFile)
                                       End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub EtSnowRefusesAGrowingSeasonMonthOutsideTheYear()
        ReadCase(modMain.DemoFile)
        Dim shown = ProgramFixture.Run(Sub()
                                           Dim f = P8.My.MyProject.Forms.frmETSnow
                                           f.Show()
                                           f.txtGrowing1.Text = "13"
                                           f.mnOK.PerformClick()
                                           ' A refused month leaves the stored value at the demo's
                                           ' 5.
                                           Assert.Equal(5, P8Case.EtSnow.Igs(1))
                                           ' The form is closed only if it is still open. Closing
                                           ' a form that is already disposed would throw.
                                           If Not f.IsDisposed Then f.Close()
                                       End Sub)
        Assert.Contains(shown, Function(s) s.Contains("Invalid Growing Season Months"))
        ' The error count must be exactly one: only the month entry is at fault.
        Assert.Contains(shown, Function(s) s.Contains("1 Errors Encountered"))
    End Sub

    <Fact>
    Public Sub EscapeDuringARunAnsweredNoStopsIt()
        ReadCase(modMain.DemoFile)
        ' The answer is queued before the run starts, ready for the question that Escape raises.
        ProgramFixture.Answers.Enqueue("No")
        Dim shown = ProgramFixture.Run(Sub()
                                           ' The key comes while the run is going, at its first DoEvents.
                                           Dim escape As New System.Windows.Forms.Timer With {.Interval = 1}
                                           AddHandler escape.Tick, Sub()
                                                                       ' The timer is stopped first so the key is sent only
                                                                       ' once. A Windows Forms timer ticks on the UI
                                                                       ' thread, which is why it cannot fire until the run
                                                                       ' pumps messages.
                                                                       escape.Stop()
                                                                       ' OnKeyPress is protected, so it is called through
                                                                       ' reflection. Chr(27) is the Escape character.
                                                                       ProgramFixture.Main.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ProgramFixture.Main, {New KeyPressEventArgs(Chr(27))})
                                                                   End Sub
                                           escape.Start()
                                           ProgramFixture.Main.mnuRunModel.PerformClick()
                                           ' Answering No must leave the run marked as not done.
                                           Assert.False(modMain.HasRun)
                                       End Sub)
        ' The stopped run must end with the general failure message.
        Assert.Contains(shown, Function(s) s.EndsWith("Simulation failed for some reason."))
    End Sub
End Class
