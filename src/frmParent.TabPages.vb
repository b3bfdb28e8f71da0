' Event handlers and helpers for the main form's tabs and menus: saving the Excel output workbook,
' opening web and help pages, running the output window dialog, listing a case summary, and
' driving the output explorer. SummarizeCase builds a two-column label/value table for dgCase, and
' HasRun decides whether it shows the specified dates or the results of a run. In the explorer,
' Populate fills the four selector combo boxes and sets Jdev, Jvar, Jstat and Jterm. Each
' selector's change handler then updates one of those indexes and calls FillTable. Populate keeps
' IsPop set while it fills, so the change events its own selections raise do not refill the table
' part-way.
Option Strict Off
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Office.Interop


Partial Public Class frmParent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Number of statistics offered in cmbReport; Populate adds Statlab(1) through Statlab(10), and
    ''' the combo's zero-based index plus one gives Jstat.
    ''' </summary>
    Private Const Nstats As Integer = 10

    Public Sub SaveOutputWorkbook()

        Dim Filename As String, MyBook As Excel._Workbook

        ' The workbook can only be saved when OutputMode is 2; in any other mode the method
        ' returns before any dialog is shown.
        If OutputMode <> 2 Then Exit Sub

        ' The output is hidden before the save dialog opens, and the dialog starts from the
        ' workbook's current name.
        HideOutput()
        Filename = Wko.Name
        With Me.SaveFileDialog1
            .FileName = Filename
            .Filter = "Excel Files (*.xls,*.xlsm,*.xlsx)|*.xlsm;*.xlsx;*.xls"
            .FilterIndex = 1

            ' A ShowDialog result of 1 is DialogResult.OK. On Cancel nothing is saved and no
            ' message is shown.
            If .ShowDialog = 1 Then
                Filename = .FileName
                MyBook = Wko
                ' SaveAs writes Wko under the name chosen in the dialog, so the open workbook then
                ' refers to that file.
                MyBook.SaveAs(Filename)
                MsgBox("Excel File Saved: " & Filename)
            End If
        End With
    End Sub


    Private Sub mnuWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb.Click
        BrowserFile = "http://www.stormwater-model.example/p8/index.htm" 'Defined in Public Variables as string
        frmBrowser.Show()
    End Sub

    Private Sub mnuSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSettings.Click
    End Sub

    Private Sub btnWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWindow.Click
        ' The dialog sits between FetchUsed and SaveUsed. ShowDialog blocks until it closes, so
        ' SaveUsed runs only after every change made in it. The menu handler below repeats the
        ' same three calls.
        P8Case.FetchUsed()
        frmWindow2.ShowDialog(Me)
        P8Case.SaveUsed()
    End Sub

    Private Sub mnuRestrictOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRestrictOutput.Click
        P8Case.FetchUsed()
        frmWindow2.ShowDialog(Me)
        P8Case.SaveUsed()
    End Sub

    Private Sub mnuExplore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExplore.Click
        ExploreDisplay()
    End Sub

    Private Sub btnExplore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExplore.Click
        ExploreDisplay()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Computer.Keyboard.SendKeys(Chr(27))
    End Sub


    Private Sub mnuReadParticles_Click(sender As System.Object, e As System.EventArgs)
        frmParticles.ReadFile()
        UpdateMenu()
    End Sub

    Private Sub mnuSaveParticles_Click(sender As System.Object, e As System.EventArgs)
        frmParticles.SaveFile()
        UpdateMenu()
    End Sub

#Region "Summarize"
    Public Sub ListPanel()
        Dim String1 As String
        With P8Case.Header
            String1 = "CASE FILE          = " & .CaseFile & vbCrLf
            String1 = String1 & "DIR: " & UserDirectory & vbCrLf
            String1 = String1 & "CASE TITLE         = " & .Title & vbCrLf
            String1 = String1 & "STORM FILE         = " & .StormFile & vbCrLf
            String1 = String1 & "SIMULATION DATES   = " & .Dstart & "   " & .Dkeep & "   " & .Dstop & vbCrLf
            String1 = String1 & "AIR TEMP. FILE     = " & .TemperatureFile & vbCrLf
            String1 = String1 & "PARTICLE FILE      = " & .ParticleFile & vbCrLf
            String1 = String1 & "WATERSHEDS         = " & P8Case.Nwatersheds & vbCrLf
            String1 = String1 & "TREATMENT DEVICES  = " & P8Case.Ndevices & vbCrLf
            String1 = String1 & "TRACED DEVICES     = " & Ntrace & vbCrLf
            String1 = String1 & "PARTICLE FRACTIONS = " & P8Case.Nparticles & vbCrLf
            String1 = String1 & "WATER QUALITY COMP = " & P8Case.Ncomponents & vbCrLf & vbCrLf

            String1 = String1 & "FIRST EVENT = " & Dsave & ", LAST EVENT = " & Dlast & vbCrLf
            String1 = String1 & "EVENTS =  " & Nstorm & ", WET HRS = " & NWet & ", TOTAL HRS =" & Nint & vbCrLf

            String1 = String1 & "RAINFALL =" & Format(Crain, "###0.00") & ", SNOWMELT =" & Format(Csmelt, "###0.00")

            String1 = String1 & ", TOTAL = " & Format(Cprec, "###0.00 INCHES") & vbCrLf
            String1 = String1 & "ET_MAX =  " & Format(Etmax, "###0.0 INCHES") & vbCrLf
        End With

    End Sub

    Public Sub SummarizeCase()

        Dim DataTable As New DataTable
        Dim Years = Nint / 24 / 365.25
        Dim DataRow As DataRow
        Dim Header As clsHeader

        ' Every row is added to DataTable, which is already bound to dgCase. The table is rebuilt
        ' from scratch on each call, so nothing from an earlier summary remains.
        With dgCase
            DataTable.Columns.Add("Label")
            DataTable.Columns.Add("Value")
            ' Bound once its columns are there: Mono's grid does not take up columns added later.
            .DataSource = DataTable
            Header = P8Case.Header

            With Header
                ' Rows address columns as "label" and "value" although they were created as
                ' "Label" and "Value". DataTable column lookup falls back to a case-insensitive
                ' match, so both names reach the same columns. Later rows use ordinals 0 and 1 for
                ' the same two columns.
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "File Directory"
                DataRow.Item("value") = UserDirectory
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Case File"
                DataRow.Item("value") = .CaseFile
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Case Title"
                DataRow.Item("value") = .Title
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Precip. File"
                DataRow.Item("value") = .StormFile
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Temp. File"
                DataRow.Item("value") = .TemperatureFile
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Particle File"
                DataRow.Item("value") = .ParticleFile
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Watersheds"
                DataRow.Item("value") = P8Case.Nwatersheds
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Devices"
                DataRow.Item("value") = P8Case.Ndevices
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Particles"
                DataRow.Item("value") = P8Case.Nparticles
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "WQ Components"
                DataRow.Item("value") = P8Case.Ncomponents
                DataTable.Rows.Add(DataRow)
                ' Before a run the table shows the dates entered in the header. A date equal to
                ' Calcs.DateMISSING leaves its value cell empty instead of printing the
                ' placeholder date.
                If Not HasRun Then
                    DataRow = DataTable.NewRow
                    DataRow.Item("label") = "Specified Start Date"
                    If .Dstart <> Calcs.DateMISSING Then DataRow.Item("value") = CStr(.Dstart)
                    DataTable.Rows.Add(DataRow)
                    DataRow = DataTable.NewRow
                    DataRow.Item("label") = "Specified Keep Date"
                    If .Dkeep <> Calcs.DateMISSING Then DataRow.Item("value") = CStr(.Dkeep)
                    DataTable.Rows.Add(DataRow)
                    DataRow = DataTable.NewRow
                    DataRow.Item("label") = "Specified Stop Date"
                    If .Dstop <> Calcs.DateMISSING Then DataRow.Item("value") = CStr(.Dstop)
                    DataTable.Rows.Add(DataRow)
                End If
            End With
            ' After a run the rows report the dates actually simulated (Dfirst, Dsave, Dlast) and
            ' the event, hour and precipitation totals.
            If HasRun Then
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Actual Start Date"
                DataRow.Item("value") = CStr(Dfirst)
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Actual Keep Date"
                DataRow.Item("value") = CStr(Dsave)
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Actual Stop Date"
                DataRow.Item("value") = CStr(Dlast)
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Storm Events"
                DataRow.Item("value") = Nstorm
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Total Hours"
                DataRow.Item("value") = Nint
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Wet Hours"
                DataRow.Item("value") = NWet
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Precip (in)"
                DataRow.Item("value") = Format(Cprec, "##0.00")
                DataTable.Rows.Add(DataRow)

                DataRow = DataTable.NewRow
                DataRow.Item(0) = "Rainfall(in)"
                DataRow.Item(1) = Format(Crain, "##0.00")
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item(0) = "Snowmelt(in)"
                DataRow.Item(1) = Format(Csmelt, "##0.00")
                DataTable.Rows.Add(DataRow)

                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Total Years"
                ' Years is total hours over hours per year. For example, Nint = 87660 gives 87660
                ' / 24 = 3652.5 days, and 3652.5 / 365.25 = 10.00 years. With Nint = 0 the Total
                ' Years cell is left empty.
                If Nint > 0 Then DataRow.Item("value") = Format(Years, "#0.00")
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item("label") = "Precip (in/yr)"
                DataRow.Item("value") = Format(Cprec / Years, "##0.00")
                DataTable.Rows.Add(DataRow)

                DataRow = DataTable.NewRow
                DataRow.Item(0) = "Rainfall(in/yr)"
                DataRow.Item(1) = Format(Crain / Years, "##0.00")
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item(0) = "Snowmelt(in/yr)"
                DataRow.Item(1) = Format(Csmelt / Years, "##0.00")
                DataTable.Rows.Add(DataRow)

                ' The TSS row appears only when TSSvar is positive. It reads the removal for that
                ' variable from Device(0).
                If TSSvar > 0 Then
                    DataRow = DataTable.NewRow
                    DataRow.Item(0) = "Overall TSS Removal(%)"
                    DataRow.Item(1) = Format(P8Case.Device(0).Removal(TSSvar), "##0.0")
                    DataTable.Rows.Add(DataRow)
                End If

                DataRow = DataTable.NewRow
                DataRow.Item(0) = "Run Time(sec)"
                DataRow.Item(1) = Format(ExecTime, "##0.0")
                DataTable.Rows.Add(DataRow)
                DataRow = DataTable.NewRow
                DataRow.Item(0) = "Run Time(sec/dev-yr)"
                DataRow.Item(1) = Format(ExecSpeed, "##0.00")
                DataTable.Rows.Add(DataRow)
            End If
            ' The ten rows added before the HasRun branch always exist, so Rows(0) is valid here.
            ' Clearing its selection removes the grid's default highlight on the first row.
            With dgCase
                .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Visible = True
                .Rows(0).Selected = False
                .DefaultCellStyle.BackColor = Color.WhiteSmoke
            End With
            ' The case notes are shown next to the summary every time it is rebuilt.
            txtNotes.Text = P8Case.Header.Note

        End With
    End Sub

#End Region


    Private Sub mnuPlotWeb_Click(sender As System.Object, e As System.EventArgs) Handles mnuPlotWeb.Click
        frmPlot.Show()
    End Sub

    Private Sub tabAbout_Load(sender As System.Object, e As System.EventArgs) Handles tabAbout.Enter
        lblTitle.Text = "Version 3.5"
        lblRelease.Text = "Release: April 1, 2015"
    End Sub

    Private Sub btnWeb_Click(sender As System.Object, e As System.EventArgs) Handles btnWebSite.Click
        ' The tab is chosen by name, and selecting it raises its Enter event; tabWeb's Enter
        ' handler reloads the splash page.
        TabControl1.SelectTab("tabweb")
    End Sub

    Private Sub btnDisclaimer_Click(sender As System.Object, e As System.EventArgs) Handles btnDisclaimer.Click
        GetHelpTopic(Me, "disclaimer.htm")
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        TabControl1.SelectTab("tabinfo")
    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        GetHelpTopic(Me, "introduction.htm")
    End Sub

    Private Sub tabWeb_Click(sender As System.Object, e As System.EventArgs) Handles tabWeb.Enter
        ' The splash page loads each time the tab is entered, so any page browsed to earlier in
        ' this tab is replaced.
        webSplash.Navigate("http://www.stormwater-model.example/p8/v35/webhelp/splash.htm")
    End Sub

    Private Sub btnWebGoForward_Click(sender As System.Object, e As System.EventArgs) Handles btnWebGoForward.Click
        webSplash.GoForward()
    End Sub

    Private Sub btnWebHome_Click(sender As System.Object, e As System.EventArgs) Handles btnWebHome.Click
        webSplash.Navigate("http://www.stormwater-model.example/p8/v35/webhelp/splash.htm")
    End Sub

    Private Sub btnWebRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnWebRefresh.Click
        webSplash.Refresh()
    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles btnWebGoBack.Click
        webSplash.GoBack()
    End Sub

    Private Sub btnP8Help_Click(sender As System.Object, e As System.EventArgs) Handles btnP8Help.Click
        webSplash.Navigate("http://www.stormwater-model.example/p8/v35/webhelp/p8HelpWebMain.html")
    End Sub

    Private Sub btnP8Home_Click(sender As System.Object, e As System.EventArgs) Handles btnP8Home.Click
        webSplash.Navigate("http://www.stormwater-model.example/p8/index.htm")
    End Sub
    Private Sub tabOutput_Leave(sender As System.Object, e As System.EventArgs)
        txtOutput.Text = Nothing
    End Sub

    Private Sub tabExplore_Click(sender As System.Object, e As System.EventArgs) Handles tabExplore.Enter
        ' Mono raises Enter again when FillTable selects the grid inside this tab, so a fill
        ' under way is not started over.
        Static Filling As Boolean
        ' Populate runs before FillTable so that the selector lists and the Jdev, Jvar, Jstat and
        ' Jterm indexes are in place when the table is filled. Before any run, entering the tab
        ' does nothing.
        If HasRun And Not Filling Then
            Filling = True
            Populate()
            FillTable()
            Filling = False
        End If
    End Sub

    Private Sub btnQuit_Click(sender As System.Object, e As System.EventArgs) Handles btnQuit.Click
        TabControl1.SelectTab("tabinfo")
    End Sub

    Private Sub cmbDevice_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbDevice.SelectedIndexChanged
        ' The combo index is zero-based and maps to a device through IdevM, as Populate fills it.
        Jdev = IdevM(cmbDevice.SelectedIndex)
        FillTable()
    End Sub

    Private Sub cmbVariable_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVariable.SelectedIndexChanged
        ' IVar is read from index 1 to Nvar, as Populate lists it, so the zero-based combo index
        ' is shifted by one. Entry 0 maps to IVar(1).
        Jvar = IVar(cmbVariable.SelectedIndex + 1)
        FillTable()
    End Sub

    ''' <summary>
    ''' Statistics 3 and 4 are only shown for the outflow term. If another term is selected, moving
    ''' cmbTermx to the outflow entry raises cmbTermx_SelectedIndexChanged, which refills the table, so FillTable is
    ''' called directly only when no switch happens.
    ''' </summary>
    Private Sub cmbReport_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbReport.SelectedIndexChanged
        ' Both indexes are read from their combos, so Jterm is current even when the term combo
        ' has not been touched.
        Jstat = cmbReport.SelectedIndex + 1
        Jterm = cmbTermx.SelectedIndex + 1
        If Jstat = 3 Or Jstat = 4 Then
            If Jterm <> OutflowTerm Then
                ' Example: with statistic 3 chosen while Jterm is 1, the term combo moves to
                ' OutflowTerm - 1. Its handler sets Jterm to OutflowTerm and fills the table, so
                ' no second fill happens here.
                cmbTermx.SelectedIndex = OutflowTerm - 1
            Else
                FillTable()
            End If
        Else
            FillTable()
        End If
    End Sub

    Private Sub cmbTermx_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbTermx.SelectedIndexChanged
        ' Term entries are listed from Mlab(1), so Jterm is the combo index plus one.
        Jterm = cmbTermx.SelectedIndex + 1
        FillTable()
    End Sub

    ''' <summary>
    ''' The table is refilled whenever the decimals value changes, by the arrows or typed in. The
    ''' value is also set while the form is built, before there are results to fill it with.
    ''' </summary>
    Private Sub numDecimals_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDecimals.ValueChanged
        ' Before a run there are no results, so value changes only store the number.
        If HasRun Then FillTable()
    End Sub

    Private Sub btnCopy_Click(sender As System.Object, e As System.EventArgs) Handles btnCopy.Click
        'Copy table to clipboard
        dgOutput.SelectAll()
        Clipboard.SetDataObject(dgOutput.GetClipboardContent)
    End Sub
    Private Sub btnTranspose_Click(sender As System.Object, e As System.EventArgs) Handles btnTranspose.Click
        TransPose()
    End Sub

    Private Sub btnHelpExplore_Click(sender As System.Object, e As System.EventArgs) Handles btnHelpExplore.Click
        GetHelpTopic(Me, "Output_Explorer.htm")
    End Sub

    ''' <summary>
    ''' Fills the explorer selectors from the current case and resets the four selection indexes.
    ''' Setting each SelectedIndex raises that combo's change handler, and those handlers call
    ''' FillTable. IsPop is set first and cleared only at the end so that those calls do nothing.
    ''' The caller then fills the table once.
    ''' </summary>
    Sub Populate()
        P8Case.FetchUsed()  ' calls procedures in clsStation and clsBmp for data on which variables have been used
        InitializeVariableIndex()
        IsPop = True
        Dim J As Integer
        ' With nothing to list the lists are left as they are, and IsPop stays set so that
        ' FillTable does nothing either.
        If (Nvar = 0 Or nuTerms = 0 Or NdevM = 0) Then Exit Sub

        Jdev = 1
        Jvar = 1
        Jstat = 1
        ' Jdec is also reset, and numDecimals is put back to 1 near the end.
        Jterm = 1  'Initialize terminology to total
        Jdec = 1

        cmbTermx.Enabled = True
        cmbDevice.Enabled = True
        cmbVariable.Enabled = True

        With cmbVariable
            .Items.Clear()
            For J = 1 To Nvar
                .Items.Add(VariableName(IVar(J)))
                ' The default variable is picked by name. If no name matches, Jvar stays 1 and the
                ' first variable is selected.
                If VariableName(IVar(J)) = DefaultSelectedVariable Then Jvar = J
            Next J
            ' Setting the index here fires cmbVariable's handler, which turns this list position
            ' into a variable number through IVar.
            .SelectedIndex = Jvar - 1
        End With

        With cmbDevice
            .Items.Clear()
            ' Unlike the other lists, devices run from index 0, so the combo holds NdevM + 1
            ' entries. Jdev = 1 selects the second entry, and the change handler turns it into
            ' IdevM(1).
            For J = 0 To NdevM
                .Items.Add(P8Case.Device(IdevM(J)).DLab)
            Next J
            .SelectedIndex = Jdev
        End With

        With cmbReport
            .Items.Clear()
            For J = 1 To Nstats
                .Items.Add(Statlab(J))
            Next
            .SelectedIndex = Jstat - 1
        End With


        With cmbTermx
            .Items.Clear()
            ' Always exactly 15 terms are listed. DefaultSelectedTerm becomes the selection only
            ' if it lies between 1 and 15; otherwise Jterm stays 1.
            For J = 1 To 15
                .Items.Add(Mlab(J))
                If J = DefaultSelectedTerm Then Jterm = J
            Next

            .SelectedIndex = Jterm - 1
        End With
        ' IsPop is still set here, so the ValueChanged this may raise does not refill the table.
        numDecimals.Value = 1
        IsPop = False
    End Sub

End Class
