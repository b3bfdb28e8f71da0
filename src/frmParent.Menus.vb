' Menu, startup and shutdown handlers for the main form. Loading calls modMain.StartUp, and the
' menu items then read, save or import case data, open the input dialogs, run the simulation and
' send results to a textbox, Notepad or Excel workbooks. Nearly every handler finishes with
' UpdateMenu, which enables controls from the shared flags HasRun and TraceStep and then reapplies
' the output mode through SetOutputMode. HasRun is cleared here whenever case data is read,
' created or imported, so result menus stay disabled until RunTraced succeeds again. The shared
' flag Ier carries failure out of StartUp, saves, dialogs and runs, and is checked right after
' each of them.
Imports Microsoft.Office.Interop

Partial Public Class frmParent
    Inherits System.Windows.Forms.Form

#Region "Startup/Shutdown"

    ' the Parent form loaded
    Private Sub frmParent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' set up the text items
        Text = "  Version 3.5"

        ' Start the program
        TabControl1.SelectTab("tababout")
        ' The wait cursor covers StartUp and is reset below only on the success path; on failure
        ' the form closes instead.
        Cursor = Cursors.WaitCursor
        modMain.StartUp()
        ' Ier set by StartUp means startup failed, so the form closes before it is ever shown.
        If Ier Then
            Close()
            Exit Sub
        End If

        ' No results exist yet, so every control keyed on HasRun starts out disabled.
        HasRun = False

        'display webpage on load in webbrowser pane, if available
        webSplash.Refresh()
        ' The web tab is selected only when the splash page reports it is online; otherwise the
        ' about tab chosen earlier stays in front.
        If webSplash.IsOffline = False Then TabControl1.SelectTab("tabweb")

        'display form
        Status("Starting Up...")
        Show()
        Cursor = Cursors.Default
        Status("Ready")
    End Sub

    Sub mnuQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _
    mnuQuit.Click
        'exit program
        On Error Resume Next
        ' Marking the workbook as saved keeps Excel from prompting to save it during cleanup. On
        ' Error Resume Next lets quitting go ahead even if the workbook object is no longer valid.
        Wkb.Saved = True
        If MsgBox("Quit?", vbYesNo + vbQuestion, "End Program") = vbYes Then
            modExcel.CleanUp()
            Me.Close()
            Exit Sub
        End If
    End Sub

#End Region

#Region "Overall Methods"
    ''' <summary>
    ''' Single place that syncs controls with project state, called after almost every action. Order
    ''' matters: the case summary is refreshed first, then the enable flags are set, then
    ''' SetOutputMode runs and has the last word on tabOutput.
    ''' </summary>
    Sub UpdateMenu()

        ' Enable or disable the menu items according to project state

        ' assume case file summary is always up to date
        SummarizeCase()

        ' analyze data details
        btnWindow.Enabled = HasRun
        btnExplore.Enabled = HasRun

        'Run
        If HasRun = False Then
            ' With no current run, old output is cleared so it is not shown next to changed
            ' inputs.
            txtOutput.Text = Nothing
            dgOutput.DataSource = Nothing
            TabControl1.SelectTab("tabInfo")
        End If

        mnuList.Enabled = True
        mnuXtab.Enabled = HasRun
        mnuListHydraulics.Enabled = HasRun
        mnuListPrecipitation.Enabled = HasRun
        mnuExplore.Enabled = HasRun
        mnuListBalances.Enabled = HasRun
        mnuStatistics.Enabled = HasRun
        mnuListAll.Enabled = HasRun
        mnuListTimeSeries.Enabled = HasRun
        mnuRunSensitivity.Enabled = HasRun
        mnuTributaryAreas.Enabled = HasRun

        ' The run button is the inverse of the result items: it is enabled only while there are no
        ' current results.
        btnRun.Enabled = Not HasRun
        mnuRunDesign.Enabled = HasRun
        mnuDesignLookup.Enabled = HasRun
        mnuExplore.Enabled = HasRun
        tabExplore.Enabled = HasRun
        tabOutput.Enabled = HasRun


        If True Then
            mnuModelTraced.Enabled = True
        Else
            mnuModelTraced.Enabled = False
        End If

        ' TraceStep holds the trace mode of the last run (0 plain, 1 daily, 2 hourly, set by
        ' RunTraced). The traced items need both a traced run and HasRun; for example TraceStep=2
        ' with HasRun=True enables them, while TraceStep=0 disables them whatever HasRun is.
        If TraceStep < 1 Then
            mnuPlot.Enabled = False
            mnuViewTracedOutput.Enabled = False
            mnuHourlyOutflows.Enabled = False
            mnuHourlyPrecip.Enabled = False
            mnuHourlyInflows.Enabled = False

        Else
            mnuHourlyOutflows.Enabled = HasRun
            mnuHourlyPrecip.Enabled = HasRun
            mnuHourlyInflows.Enabled = HasRun
            mnuViewTracedOutput.Enabled = HasRun
            If True Then mnuPlot.Enabled = HasRun
        End If

        pbProgress.Visible = False


        'check output mode, prepare appropriate menu displays accordingly
        SetOutputMode(OutputMode)
        lblStatus.Text = "Ready"


        Cursor = Cursors.Default
        ' Without results the output workbook is cleared, so it cannot show the results of an
        ' earlier case.
        If HasRun = False Then ClearOutputWorkbook()
        ' Sensitivity mode is switched off by every UpdateMenu call, so it never outlasts the
        ' action that set it.
        SensitivityMode = False

    End Sub

    ''' <summary>
    ''' The HasRun guard makes this a no-op after a failed or cleared run, so Populate and FillTable
    ''' only ever see current results.
    ''' </summary>
    Sub ExploreDisplay()
        'transfer dgOutput data to the DGE controls and resize appropriately 
        If HasRun = False Then Exit Sub
        Populate()
        FillTable()
        TabControl1.SelectTab("tabExplore")
    End Sub

    ''' <summary>
    ''' io=0 sets up the bar, io=1 advances it one step, and any other value hides it. Maximum is
    ''' one step per day per loop; for example Ndays=365 and Maxloop=2 give 730 steps, with Value
    ''' starting at 1.
    ''' </summary>
    Sub ProgressBar(ByVal io As Integer)
        With pbProgress
            If io = 0 Then
                .Minimum = 0
                .Maximum = Ndays * P8Case.Header.Maxloop
                .Value = 1
                .Step = 1
                .Visible = True
                lblStatus.Visible = True
            ElseIf io = 1 Then
                .PerformStep()
            Else
                .Visible = False
            End If
        End With
    End Sub


    ''' <summary>
    ''' Excel is minimized whenever this form regains focus so it does not cover it; the empty Catch
    ''' covers the case where XlApp cannot be reached.
    ''' </summary>
    Private Sub frmParent_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            XlApp.WindowState = Excel.XlWindowState.xlMinimized
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Escape only sets the shared Interrupt flag when the answer is No; answering Yes leaves it
    ''' untouched so execution carries on.
    ''' </summary>
    Private Sub frmParent_KeyPress(ByVal sender As Object, _
 ByVal e As System.Windows.Forms.KeyPressEventArgs) _
Handles Me.KeyPress
        ' see if escape key pressed, and ask about halting execution
        If e.KeyChar = Chr(27) Then
            Select Case MsgBox("Execution Paused.  Continue ?", MsgBoxStyle.YesNo)
                Case Windows.Forms.DialogResult.Yes
                Case Else ' vbNo
                    Interrupt = True
            End Select
        End If

    End Sub

#End Region

#Region "File"

#Region "File-Case"

    ''' <summary>
    ''' The default case is read from the program Directory, and that folder also becomes the user
    ''' folder and the working directory.
    ''' </summary>
    Private Sub mnuReadDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReadDefault.Click

        If MsgBox("Read Default Case File?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        P8Case.CaseRead(Directory & "P8_default.p8c")
        UserDirectory = Directory
        ChDir(Directory)
        HasRun = False
        UpdateMenu()
    End Sub

    ''' <summary>
    ''' After CaseInit the default file supplies starting values. Renaming the case to New_Case.p8c
    ''' means a later Save writes to that name in UserDirectory rather than over the default.
    ''' </summary>
    Sub mnuNewCase_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNewCase.Click
        If MsgBox("Create New Case ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        CaseInit()
        CaseRead(Directory & "P8_default.p8c")
        Header.CaseFile = "New_Case.p8c"
        HasRun = False
        UpdateMenu()
    End Sub

    Sub mnuSaveCase_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveCase.Click
        ' An empty case name diverts to Save As so the user must pick a file.
        If Header.CaseFile = "" Then
            mnuSaveCaseAs_Click(mnuSaveCaseAs, New System.EventArgs())
        Else
            P8Case.CaseSave(UserDirectory & Header.CaseFile)
            ' CaseSave reports failure through Ier, not through an exception.
            If Ier Then MsgBox("File Not Saved")
        End If
        UpdateMenu()
    End Sub

    Sub mnuSaveCaseAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveCaseAs.Click
        ' Errors, a failed save and a cancelled dialog all end at L0.
        On Error GoTo L0
        Dim Str As String = Header.CaseFile
        With SaveFileDialog1
            .InitialDirectory = UserDirectory
            .FileName = Str
            .Filter = "P8 File(*.p8c)|*.p8c"
            .FilterIndex = 1
            If .ShowDialog = DialogResult.OK Then
                Str = .FileName
                Header.CaseFile = modUtilities.ExtractFile(Str)
                P8Case.CaseSave(Str)
                If Ier Then GoTo L0
                ' UserDirectory keeps a trailing backslash because other handlers join it directly
                ' to file names.
                UserDirectory = modUtilities.ExtractPath(Str) & "\"
                UpdateMenu()
                Exit Sub
            End If
        End With
' Also reached when the dialog is cancelled, so cancelling reports the file as not saved.
L0:
        MsgBox("File Not Saved")
    End Sub

    Sub mnuReadCase_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuReadCase.Click
        HasRun = False
        Ier = False
        Dim Str As String
        Dim k As Integer = 0
        ' CaseBackup(0) takes a snapshot before reading, and CaseBackup(1) in the Catch restores
        ' it, so a failed read leaves the previous case in place.
        P8Case.CaseBackup(k)
        Try
            Str = "*.p8c"
            With OpenFileDialog1
                .InitialDirectory = UserDirectory
                .FileName = Str
                .Filter = "P8 Case Files (*.p8c)|*.p8c"
                .FilterIndex = 1
                If .ShowDialog <> DialogResult.OK Then Exit Sub
                Str = .FileName
            End With
            If FileExists(Str) = False Then Exit Sub
            P8Case.CaseRead(Str)
            Header.CaseFile = modUtilities.ExtractFile(Str)
            UserDirectory = modUtilities.ExtractPath(Str) & "\"
            HasRun = False
            UpdateMenu()
        Catch
            MsgBox("File Not Read")
            k = 1
            P8Case.CaseBackup(k)
            UpdateMenu()
        End Try
    End Sub
#End Region

#Region "File-Watershed Data"
    Private Sub mnuWatershedsImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWatershedsImport.Click
        HasRun = False

        Dim Str As String
        Dim k As Integer = 0
        ' The same snapshot lets the user reject the import below and keep the original values.
        P8Case.CaseBackup(k)
        ChDir(UserDirectory)
        Str = ""
        With OpenFileDialog1
            ' get DOS-prepared watershed file 
            .FileName = Str
            .Filter = "Windows Vers Watershed File (*.xls,*.xlsm,*.xlsx,*.csv)|*.xls;*.xlsm;*.xlsx;*.csv|DOS Vers Watershed File(*.txt)|*.txt"
            .FilterIndex = 1
            If .ShowDialog <> DialogResult.OK Then
                Exit Sub
            Else
                Str = .FileName
            End If
        End With
        ChDir(UserDirectory)
        If FileExists(Str) = False Then Exit Sub
        ' A False return aborts without a message. Ier instead marks data errors that the user may
        ' accept or reject.
        If ImportWatersheds(Str) = False Then Exit Sub
        If Ier Then
            If (MsgBox("Errors were found. Click 'OK' to accept new values. 'Cancel' to keep original values", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel) Then
                'restore original values
                k = 1
                P8Case.CaseBackup(k)
                Exit Sub
            End If
        End If
        MsgBox("Watershed data imported from file: " & Str)
        'reset for next step
        Ier = False
        HasRun = False

        UpdateMenu()
    End Sub
    Private Sub mnuWatershedsExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWatershedsExport.Click
        Try

            Dim Str As String
            ' The default file name is a wildcard pattern inside the user folder.
            Str = UserDirectory & "*.xlsm"
            With SaveFileDialog1
                .FileName = Str
                .Filter = "Excel File(*.xlsm,*.xlsx,*.xls)|*.xlsm;*.xlsx;*.xls"
                .FilterIndex = 1
                If .ShowDialog = DialogResult.OK Then
                    Str = .FileName
                    ' The success message appears only when ExportWatersheds returns True. A False
                    ' result, a cancelled dialog or an exception all fall through to the
                    ' not-exported message.
                    If ExportWatersheds(Str) Then
                        MsgBox("Watershed Data Exported to File: " & Str)
                        UpdateMenu()
                        ChDir(UserDirectory)


                        Exit Sub
                    End If
                End If
            End With
        Catch
        End Try
        ' The working directory is reset to the user folder, since the file dialog can change it.
        ChDir(UserDirectory)
        MsgBox("Watershed Data Not Exported.")


    End Sub


#End Region

#Region "Help"

    Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
        TabControl1.SelectTab("tabAbout")
    End Sub
#End Region

#Region "Plot"

    ''' <summary>
    ''' Needs a traced run. Wkc is activated, then the charts workbook is brought forward by name,
    ''' maximized and recalculated.
    ''' </summary>
    Sub mnuChart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPlot.Click

        ' display the charts workbook
        If TraceStep = 0 Or HasRun = False Then Exit Sub
        Try
            With Wkc
                .Activate()
            End With
            With XlApp
                .Workbooks("p8_charts.xlsm").Activate()
                .Visible = True
                .WindowState = Excel.XlWindowState.xlMaximized
                .Calculate()
            End With

        Catch
            MsgBox("Charts not available")

        End Try

        ' If the charts workbook is no longer open, Excel is reloaded and HasRun cleared, so
        ' result menus disable until another run.
        If WorkbookIsThere(Wkc) = False Then
            LoadExcel()
            HasRun = False
        End If
        UpdateMenu()


    End Sub

#End Region


#End Region

#Region "Run"
    ''' <summary>
    ''' The button and Run Model both do a plain run (0); the traced menu items pass 1 for daily and
    ''' 2 for hourly.
    ''' </summary>
    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        RunTraced(0)
    End Sub
    Private Sub mnuRunTracedDaily_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunTracedDaily.Click
        RunTraced(1)
    End Sub
    Private Sub mnuRunTracedHourly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunTracedHourly.Click
        RunTraced(2)
    End Sub

    Sub mnuRunModel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRunModel.Click
        RunTraced(0)
    End Sub

    ''' <summary>
    ''' Clears the previous output, sets up tracing when io&gt;0, runs the model and refreshes the
    ''' display. io becomes TraceStep only if trace setup succeeds. For example, io=2 with three
    ''' devices opens frmWindow2; if the user confirms and Run succeeds, TraceStep stays 2 and the
    ''' hourly menus enable.
    ''' </summary>
    Sub RunTraced(ByVal io As Integer)
        If Now > #2/28/2149# Then
            MsgBox("Sorry. This version of P8 has expired. Please download the latest version.")
            Exit Sub
        End If

        SensitivityMode = False
        dgOutput.DataSource = Nothing
        txtOutput.Text = Nothing
        ' TraceStep is reset first so a setup that is aborted leaves the state untraced.
        TraceStep = 0
        If io > 0 Then
            'trace run: call traced output conc or load
            TraceWindow = True
            ' A trace run follows exactly two terms, inflow and outflow, in slots 1 and 2 of
            ' IuTerm.
            NuTerms = 2
            IuTerm(1) = InflowTerm
            IuTerm(2) = OutflowTerm

            ' give option of overriding device selection for tracing flows, as n/a for stormwater or if
            ' limiting factors cause problems in ID'ing flows
            If Ndev = 1 Then
                Device(1).Used = True ' single device trace run: no need for confirm window
            Else
                frmWindow2.ShowDialog(Me)
                If Ier Then Exit Sub
            End If

            TraceWindow = False
            If Ier Then Exit Sub
            TraceStep = io
        End If

        'perform simulation
        Cursor = Cursors.WaitCursor
        ' The explore controls stay off during the run; UpdateMenu re-enables them according to
        ' HasRun.
        btnExplore.Enabled = False
        mnuExplore.Enabled = False
        tabExplore.Enabled = False
        Run()
        ' A failed run drops trace mode so the traced menus stay off.
        If Ier Then TraceStep = 0
        ' Results are shown only when the run succeeded and set HasRun; SelectEverything
        ' initializes the selection arrays before ExploreDisplay reads them.
        If Ier = False And HasRun Then
            'initialize selection arrays, display results in explore tab
            modUtilities.SelectEverything()
            ExploreDisplay()

        End If
        UpdateMenu()
    End Sub


    ''' <summary>
    ''' Lookup and design both work on existing results, so they do nothing before a run.
    ''' </summary>
    Private Sub mnuDesignLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDesignLookup.Click
        If HasRun = False Then Exit Sub
        frmLookup.ShowDialog()
        UpdateMenu()
    End Sub
    Private Sub mnuRunDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunDesign.Click
        If HasRun = False Then Exit Sub
        frmDesign.ShowDialog()
        UpdateMenu()
    End Sub


#End Region

#Region "Input Data: via Menu"

    ''' <summary>
    ''' Each input dialog is followed by UpdateMenu so the case summary and menu states reflect the
    ''' edits.
    ''' </summary>
    Sub mnuWatersheds_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWatersheds.Click
        frmWatersheds.ShowDialog()
        UpdateMenu()
    End Sub
    Private Sub mnuDevices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevices.Click
        frmDevices.ShowDialog()
        UpdateMenu()
    End Sub

    Private Sub mnuParticles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuParticles.Click
        frmParticles.ShowDialog()
        UpdateMenu()
    End Sub

    Private Sub mnuGeneral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGeneral.Click
        frmGeneral.ShowDialog()
        UpdateMenu()
    End Sub

    Private Sub mnuETSnow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuETSnow.Click
        frmETSnow.ShowDialog()
        UpdateMenu()
    End Sub

    Private Sub mnuWQComponents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWQComponents.Click
        frmWQComponents.ShowDialog()
        UpdateMenu()
    End Sub

#End Region

#Region "Output"

#Region "Menu"

    ''' <summary>
    ''' Modes 0 and 1 hide Excel; the Try ignores the case where Excel cannot be reached.
    ''' </summary>
    Sub mnuOutput_TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOutput_TextBox.Click
        SetOutputMode(0)
        Try
            XlApp.Visible = False
        Catch
        End Try
    End Sub

    Sub mnuOutput_Notepad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOutput_Notepad.Click
        SetOutputMode(1)
        Try
            XlApp.Visible = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Workbook mode shows Excel and brings the output workbook forward when it is open.
    ''' </summary>
    Private Sub mnuOutput_Workbook_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOutput_Workbook.Click
        SetOutputMode(2)
        If WorkbookIsThere(Wko) Then Wko.Activate()
        XlApp.Visible = True
    End Sub

    ''' <summary>
    ''' A negative io keeps the current mode and only refreshes the menu state, which is how
    ''' UpdateMenu uses it.
    ''' </summary>
    Sub SetOutputMode(ByVal io As Integer)
        ' reset menu checking status and OutputMode variable
        ' io=0 -> to textbox
        ' io=1 -> to notepad
        ' io=2 --> to workbooks 

        ' dont alter if value for io sent as a negative number
        If io >= 0 Then OutputMode = io

        'init menu states
        mnuOutput_TextBox.Checked = False
        mnuOutput_Workbook.Checked = False
        mnuOutput_Notepad.Checked = False
        ' The list-all and save-workbook items are hidden by default and shown again below only in
        ' workbook mode.
        mnuListAll.Visible = False
        mnuSaveOutputWorkbook.Visible = False

        'reset menu checking status
        Select Case OutputMode
            ' Only 0, 1 and 2 check an item; any other mode leaves all three unchecked.
            Case 0
                mnuOutput_TextBox.Checked = True
            Case 1
                mnuOutput_Notepad.Checked = True
            Case 2
                mnuOutput_Workbook.Checked = True
                mnuListAll.Visible = True
                mnuSaveOutputWorkbook.Visible = True
        End Select

        'actions based on menu selection

        tabOutput.Enabled = True

        ' output tab is used only when output goes to the textbox
        If OutputMode <> 0 Then
            ' In Notepad or workbook mode the textbox output is cleared and its tab disabled.
            txtOutput.Text = Nothing
            tabOutput.Enabled = False

        End If
    End Sub

#End Region

#Region "Lists"

    Sub mnuListAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuListAll.Click
        ' ListAll is guarded to workbook mode even though the item is hidden in the other modes.
        If OutputMode <> 2 Then
            MsgBox("This routine runs only if output is directed to an excel workbook")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        ListAll()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Each list handler writes its table to the output sheet through modOutput and then shows that
    ''' sheet.
    ''' </summary>
    Private Sub mnuListAllStorms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListMassBalbyDevice.Click
        modOutput.ListMassBalbyDevice()
        modOutput.ViewOutputSheet()
    End Sub
    Private Sub mnuListEachStorm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListMassBalbyStorm.Click

    End Sub

    Private Sub mnuListHydraulics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListHydraulics.Click
        modOutput.ListHydraulics()
        modOutput.ViewOutputSheet()
    End Sub

    Private Sub mnuListMassBalCrossTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListMassBalbyVar.Click
        modOutput.ListMassBalbyVar()
        modOutput.ViewOutputSheet()
    End Sub
    Private Sub mnuListPrecip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListPrecip.Click
        modOutput.ListPrecip()
        modOutput.ViewOutputSheet()
    End Sub

#End Region

#Region "Additional Outputs"

    Private Sub HelpIndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpIndexToolStripMenuItem.Click
        Help.ShowHelpIndex(Me, "p8help.chm")

    End Sub

    Private Sub HelpSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpSearchToolStripMenuItem.Click
        Help.ShowHelp(Me, "p8help.chm", HelpNavigator.Find, "")
    End Sub

    Private Sub mnuHelpContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpContents.Click
        Help.ShowHelp(Me, "p8help.chm")
    End Sub


    Private Sub TracedOutputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewTracedOutput.Click
        ' Traced output exists only after a traced run.
        If TraceStep = 0 Then Exit Sub

        frmDbView.ShowDialog(Me)
    End Sub


    Private Sub mnuStatistics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatistics.Click
        ' frmWindow2 supplies the selection for the statistics; Ier set there means it was
        ' cancelled.
        frmWindow2.ShowDialog(Me)
        If Ier Then Exit Sub
        Cursor = Cursors.WaitCursor
        modOutput.ListStatistics()

        modOutput.ViewOutputSheet()
        Cursor = Cursors.Default
    End Sub
    Private Sub mnuEventConcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEventConcs.Click
        If HasRun = False Then Exit Sub
        ' Argument 0 is used by the concentrations item and 1 by the loads item; both need a
        ' completed run.
        modOutput.ListEventSeries(0)
        modOutput.ViewOutputSheet()
    End Sub

    Private Sub mnuEventLoads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEventLoads.Click
        If HasRun = False Then Exit Sub
        modOutput.ListEventSeries(1)
        modOutput.ViewOutputSheet()
    End Sub
    ''' <summary>
    ''' Copies the sheet first, then shows it by the same name.
    ''' </summary>
    Sub SheetView(ByVal shtname As String)
        modExcel.SheetCopy(shtname)
        modExcel.ViewSheet(shtname)
    End Sub
    Private Sub mnuHourlyInflows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHourlyInflows.Click
        ' Hourly items need a traced run. Each copies the charts sheet into the template and shows
        ' the copy.
        If HasRun = False Or TraceStep <= 0 Then Exit Sub
        Call CopyTraced("inflows")
        modExcel.ViewSheet("tracedinflows")
    End Sub
    Private Sub mnuHourlyOutflows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHourlyOutflows.Click
        If HasRun = False Or TraceStep <= 0 Then Exit Sub
        Call CopyTraced("outflows")

        modExcel.ViewSheet("tracedoutflows")
    End Sub
    Private Sub mnuHourlyPrecip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHourlyPrecip.Click
        If HasRun = False Or TraceStep <= 0 Then Exit Sub
        Call CopyTraced("precip")

        modExcel.ViewSheet("tracedprecip")
    End Sub


    Sub CopyTraced(ByVal sN As String)
        'copy traced data back to the template workbook
        Dim st As String
        ' The template workbook sheet is "Traced" + sN and the charts workbook sheet is sN, e.g.
        ' "inflows" copies Wkc "inflows" into Wkb "Tracedinflows". Excel sheet names ignore case,
        ' so ViewSheet("tracedinflows") finds it.
        st = "Traced" + sN
        modExcel.Sht = Wkb.Sheets(st)
        ' Clearing first stops rows from a longer earlier copy from lingering. modExcel.Sht is
        ' left pointing at this traced sheet.
        Sht.Cells.ClearContents()
        Wkc.Sheets(sN).usedrange.copy(Sht.Range("A1"))
        ' Ends Excel's copy mode once the paste is done.
        XlApp.CutCopyMode = Nothing
    End Sub

    Private Sub DailyPrecip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListClimate.Click
        If HasRun = False Then Exit Sub

        ' Lists Climate.prn into the DailyClimate sheet, which is then shown.
        modOutput.ListOneFile("Climate.prn", "DailyClimate")
        modExcel.ViewSheet("DailyClimate")
        Exit Sub
    End Sub

#End Region


#End Region

End Class
