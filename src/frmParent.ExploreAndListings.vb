' Builds the tabular result views shown in the dgOutput grid and handles the toolbar and menu
' commands around them. FillTable reads Jstat together with Jdev, Jvar and Jterm, and fills a
' fresh DataTable whose row 0 holds the labels, because the grid's own headers are hidden. It
' enables only the combo boxes that the chosen view uses, then calls dgFormat. TransPose swaps the
' rows and columns of whatever table is bound and formats the grid again. The other handlers load
' a demo case, copy or save the txtOutput text, run an external converter on a version 2 case
' file, and write list reports to the output workbook before showing it.
Partial Public Class frmParent

    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Rebuilds the grid from scratch on every call: a new DataTable is bound, and the Jstat case
    ''' decides its columns and rows. Device results come from the Device array, through IdevM for
    ''' multi-device views or Jdev for single-device ones.
    ''' </summary>
    Public Sub FillTable()

        'fills dgOutput datagrid with formatted output

        Dim Dset As New DataTable
        Dim dr As DataRow
        Dim Form1, Form2 As String
        Dim ij, i, j, k As Integer
        Dim Dv As clsDevice
        Dim D1 As clsDevice
        Dim D8 As clsDevice

        ' Returns before touching the grid or the combo boxes while IsPop is set.
        If IsPop Then Exit Sub

        ' Builds the number format from the decimal count: Jdec = 2 gives 0.00, and Jdec = 0 gives
        ' 0 with no decimal point.
        Jdec = numDecimals.Value
        Form1 = "0"
        If Jdec > 0 Then
            Form1 &= "."
            For i = 1 To Jdec
                Form1 &= "0"
            Next
        End If
        Form2 = Form1

        ' Called once per refresh, before any view is built, whatever Jstat is.
        Storm(0).Read()

        dgOutput.DataSource = Dset
        ' Mono's grid does not take up columns added to a table it is bound to, so the table is
        ' bound again as each column is added.
        AddHandler Dset.Columns.CollectionChanged, Sub()
                                                       dgOutput.DataSource = Nothing
                                                       dgOutput.DataSource = Dset
                                                   End Sub

        ' The combo boxes enabled in each case match the selectors that case reads: cmbDevice for
        ' Jdev, cmbVariable for Jvar and cmbTermx for Jterm.
        Select Case Jstat
            Case 2
                ' Termx Variable Device: Results for 1 Device, 1 Variable, all Terms
                cmbTermx.Enabled = False
                cmbDevice.Enabled = True
                cmbVariable.Enabled = True

                Dset.Clear()

                For i = 1 To 6
                    Dset.Columns.Add()
                Next

                dr = Dset.NewRow
                dr(0) = "Term       "
                dr(1) = " Flow ac-ft"
                dr(2) = "   Load lbs"
                dr(3) = "   Conc ppm"
                dr(4) = "   Flow cfs"
                dr(5) = "Load lbs/yr"
                Dset.Rows.Add(dr)

                Dv = Device(Jdev)
                ' Lists terms 1 to 15 and skips a term whose flow is not positive and whose Jvar
                ' load is zero. The concentration cell stays blank unless the term carries
                ' concentrations and the flow-weighted mean is positive.
                For i = 1 To 15
                    If Dv.Dy(0, i) > 0 Or Dv.Dy(Jvar, i) <> 0 Then
                        dr = Dset.NewRow
                        dr(0) = Mlab(i)
                        dr(1) = Format(Dv.Dy(0, i), Form1)
                        dr(2) = Format(Dv.Dy(Jvar, i) * LoadConvert, Form1)
                        If TermHasConc(i) And Dv.FWMConc(Jvar, i) > 0 Then dr(3) = Format(Dv.FWMConc(Jvar, i), Form1)
                        ' Flow in acre-feet times 43560 gives cubic feet, spread over Nint times
                        ' 3600 seconds; for example 10 ac-ft with Nint = 8766 gives about 0.0138
                        ' cfs.
                        dr(4) = Format(Dv.Dy(0, i) * 43560.0 / Nint / 3600.0, Form1)
                        ' The load per Nint is scaled by 24 times 365.25 (8766) to a yearly rate,
                        ' so with Nint = 8766 the yearly load equals the total load.
                        dr(5) = Format(Dv.Dy(Jvar, i) * LoadConvert / Nint * 24.0 * 365.25, Form1)
                        Dset.Rows.Add(dr)
                    End If
                Next
                ' The reduction and balance rows fill only the flow and load columns; index 0 is
                ' flow and Jvar is the chosen variable.
                dr = Dset.NewRow
                dr(0) = "Load Reduction %"
                dr(1) = Format(Dv.Removal(0), Form2)
                dr(2) = Format(Dv.Removal(Jvar), Form2)
                Dset.Rows.Add(dr)

                dr = Dset.NewRow
                dr(0) = "Mass Balance Error %"
                dr(1) = Format(Dv.BalanceError(0), Form2)
                dr(2) = Format(Dv.BalanceError(Jvar), Form2)
                Dset.Rows.Add(dr)
                Dv = Nothing


            Case 3
                ' Hydrology : Results for all Devices, all Hydrologic Variables
                cmbTermx.Enabled = False
                cmbDevice.Enabled = False
                cmbVariable.Enabled = False

                ' One label column, one units column, and one column per device from IdevM(1) to
                ' IdevM(NdevM).
                For i = 1 To NdevM + 2
                    Dset.Columns.Add()
                Next
                dr = Dset.NewRow
                dr(0) = "Variable"
                dr(1) = "Units"

                For i = 1 To NdevM
                    dr(i + 1) = " " & Device(IdevM(i)).DLab
                Next
                Dset.Rows.Add(dr)

                ' Adds one row for each HydroVar entry from index 1 to its upper bound, so
                ' HydroUnits needs at least as many entries.
                k = UBound(HydroVar)
                For i = 1 To k
                    dr = Dset.NewRow
                    dr(0) = HydroVar(i)
                    dr(1) = HydroUnits(i)
                    For j = 1 To NdevM
                        Dv = Device(IdevM(j))
                        ' HydroCalc runs before Hydro(i) is read, once for each variable and
                        ' device pair.
                        Dv.HydroCalc()
                        dr(j + 1) = Format(Dv.Hydro(i), Form1)
                        Dv = Nothing
                    Next
                    Dset.Rows.Add(dr)
                Next
                dgOutput.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            Case 4
                ' Term Variable : Statistics for all Devices, 1 Variable, 1 Term 
                cmbTermx.Enabled = True
                cmbDevice.Enabled = False
                cmbVariable.Enabled = True

                Dset.Clear()
                Dset.Columns.Add()
                dr = Dset.NewRow
                dr(0) = "Device"
                ' The header row gets one column per statistic name, CSName(1) to CSName(Ncs), and
                ' the columns are added while the row is filled.
                For j = 1 To Ncs
                    Dset.Columns.Add()
                    dr(j) = CSName(j)
                Next
                Dset.Rows.Add(dr)

                For i = 1 To NdevM
                    D1 = Device(IdevM(i))
                    dr = Dset.NewRow
                    dr(0) = D1.DLab

                    ' A device gets a label-only row when the term carries no concentrations or
                    ' CS(1) is not positive.
                    If TermHasConc(Jterm) Then
                        ' CStats fills the device's CS array, which is read straight after, so
                        ' this call must come before any CS read.
                        D1.CStats(Jvar, Jterm)
                        If D1.CS(1) > 0 Then
                            ' CS(1) is written unformatted; statistics 7 to 9 use Form2 and the
                            ' rest use Form1.
                            dr(1) = D1.CS(1)
                            For j = 2 To Ncs
                                If j = 7 Or j = 8 Or j = 9 Then
                                    dr(j) = Format(D1.CS(j), Form2)
                                Else
                                    dr(j) = Format(D1.CS(j), Form1)
                                End If
                                ' For particle variables (Jvar up to Nparticles), the jump leaves
                                ' the loop right after column 6 is written, so columns 7 onward
                                ' stay blank in that row.
                                If j = 6 And Jvar <= Nparticles Then GoTo KeepGoing 'skip toprange count for particles
                            Next
                        End If
KeepGoing:
                    End If


                    Dset.Rows.Add(dr)
                    D1 = Nothing
                Next


            Case 5
                ' Term Device : Statistics for 1 Device, all Variables, 1 Term
                cmbTermx.Enabled = True
                cmbDevice.Enabled = True
                cmbVariable.Enabled = False

                Dset.Clear()
                Dset.Columns.Add()
                dr = Dset.NewRow
                dr(0) = "Variable"
                For j = 1 To Ncs
                    Dset.Columns.Add()
                    dr(j) = CSName(j)
                Next
                Dset.Rows.Add(dr)

                D1 = Device(Jdev)
                ' Same layout as the device view, but with one row per variable, IVar(1) to
                ' IVar(Nvar), and CStats rerun on the same device for each variable.
                For i = 1 To Nvar
                    dr = Dset.NewRow
                    dr(0) = VariableName(IVar(i))

                    If TermHasConc(Jterm) Then
                        D1.CStats(IVar(i), Jterm)

                        If D1.CS(1) > 0 Then
                            dr(1) = D1.CS(1)
                            For j = 2 To Ncs
                                If j = 7 Or j = 8 Or j = 9 Then
                                    dr(j) = Format(D1.CS(j), Form2)
                                Else
                                    dr(j) = Format(D1.CS(j), Form1)
                                End If
                                ' For a particle variable the loop ends after column 6, leaving
                                ' the later statistic cells empty.
                                If j = 6 And IVar(i) <= Nparticles Then GoTo KeepGoing2 'skip toprange count for particles
                            Next
                        End If
KeepGoing2:
                    End If

                    Dset.Rows.Add(dr)
                Next
                D1 = Nothing

            Case 6
                'Variable: Results for all Devices, 1 Variable, 1 Term 
                cmbTermx.Enabled = True
                cmbDevice.Enabled = False
                cmbVariable.Enabled = True

                Dset.Clear()

                For i = 1 To 6
                    Dset.Columns.Add()
                Next

                dr = Dset.NewRow
                dr(0) = "Device"
                dr(1) = " Flow ac-ft"
                dr(2) = "   Load lbs"
                dr(3) = "   Conc ppm"
                dr(4) = "   Flow cfs"
                dr(5) = "Load lbs/yr"
                Dset.Rows.Add(dr)

                ' This loop starts at IdevM(0), so it lists one more device than the hydrology and
                ' statistics views, which start at index 1.
                For i = 0 To NdevM
                    D8 = Device(IdevM(i))
                    dr = Dset.NewRow
                    dr(0) = D8.DLab
                    dr(1) = Format(D8.Dy(0, Jterm), Form1)
                    dr(2) = Format(D8.Dy(Jvar, Jterm) * LoadConvert, Form1)
                    If TermHasConc(Jterm) And D8.FWMConc(Jvar, Jterm) > 0 Then dr(3) = Format(D8.FWMConc(Jvar, Jterm), Form1)

                    ' Uses the same flow and yearly-load conversions as the single-device view,
                    ' here for term Jterm only.
                    dr(4) = Format(D8.Dy(0, Jterm) * 43560.0 / Nint / 3600.0, Form1)
                    dr(5) = Format(D8.Dy(Jvar, Jterm) * LoadConvert / Nint * 24.0 * 365.25, Form1)

                    Dset.Rows.Add(dr)
                    D8 = Nothing
                Next

            ' The remaining Jstat values show one W statistic for every variable and every device
            ' from IdevM(0) to IdevM(NdevM).
            Case Else
                cmbDevice.Enabled = False
                cmbVariable.Enabled = False

                Select Case Jstat
                    Case 1, 11
                        Form1 = Form2
                        cmbTermx.Enabled = False
                    Case Else
                        cmbTermx.Enabled = True
                End Select

                Dset.Clear()
                Dset.Columns.Add()
                ' A label column plus NdevM + 1 device columns, matching the zero-based device
                ' loops below.
                For j = 0 To NdevM
                    Dset.Columns.Add()
                Next
                dr = Dset.NewRow()
                dr(0) = "Variable"

                For j = 0 To NdevM
                    dr(j + 1) = " " & Device(IdevM(j)).DLab
                Next
                Dset.Rows.Add(dr)
                ' ij picks which W entry is shown: Jstat 1 gives W(1), Jstat 11 gives W(2), and
                ' any other value maps to Jstat - 4, so Jstat 7 reads W(3).
                If Jstat = 1 Then
                    ij = 1
                ElseIf Jstat = 11 Then
                    ij = 2
                Else
                    ij = Jstat - 4
                End If

                For i = 1 To Nvar

                    dr = Dset.NewRow()

                    dr(0) = VariableName(IVar(i))
                    ' Rows are dropped only for Jstat 9 when the term carries no concentrations;
                    ' every other view keeps all variables.
                    If TermHasConc(Jterm) Or Jstat <> 9 Then
                        For j = 0 To NdevM
                            ' Cload writes into the shared W array, which is read at once, before
                            ' the next device overwrites it. A zero value leaves the cell blank.
                            Device(IdevM(j)).Cload(IVar(i), Jterm)
                            If W(ij) <> 0 Then dr(j + 1) = Format(W(ij), Form1)
                        Next
                        Dset.Rows.Add(dr)
                    End If
                Next
        End Select

        ' Formatting runs after the table is filled, because it indexes row 0 and column 1.
        dgFormat()

    End Sub

    ''' <summary>
    ''' Builds a new table in which each original row becomes a column named after its column 0
    ''' label, and each original column becomes a row, with every value copied as text. The column 0
    ''' labels must be distinct, since DataTable column names cannot repeat. The old label column
    ''' ends up as row 0, which dgFormat then treats as the header row.
    ''' </summary>
    Public Sub TransPose()
        'transposes the output datatable 
        Dim Dset As DataTable = New DataTable
        Dim dr As DataRow
        Dim i, j As Integer

        ' The new table made above is replaced by the bound one, so this works on whatever
        ' FillTable or an earlier transpose left in the grid.
        Dset = dgOutput.DataSource
        Dim Dset2 As DataTable = New DataTable

        'Add Columns for each row of origianl table
        For i = 0 To Dset.Rows.Count - 1
            Dset2.Columns.Add(Dset.Rows(i)(0).ToString())
        Next

        'write values to new table
        For i = 0 To Dset.Columns.Count - 1
            dr = Dset2.NewRow()
            For j = 0 To Dset.Rows.Count - 1
                dr(j) = Dset.Rows(j)(i).ToString()
            Next
            Dset2.Rows.Add(dr)
        Next
        dgOutput.DataSource = Dset2
        dgFormat()

    End Sub


    ''' <summary>
    ''' Row 0 and column 0 act as headers: they are frozen and shaded while the built-in headers
    ''' stay hidden. Setting the first displayed row and column to index 1 needs at least two of
    ''' each in the grid.
    ''' </summary>
    Public Sub dgFormat()
        'format the datagrideview control

        With dgOutput
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft


            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCellsExceptHeader


            .FirstDisplayedScrollingColumnIndex = 1
            .FirstDisplayedScrollingRowIndex = 1

            'set color of header rows
            .Rows(0).Frozen = True
            .Rows(0).DefaultCellStyle.BackColor = Color.WhiteSmoke
            .Columns(0).DefaultCellStyle.BackColor = Color.WhiteSmoke
            .Columns(0).Frozen = True
            ' Clears the selection on the label row and gives the grid focus.
            .Rows(0).Selected = False
            .Select()

        End With

    End Sub

    Private Sub btnLoadDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadDemo.Click
        Dim s As String
        s = "Load Demo Case ?"

        ' The demo case is read from Directory only after the user confirms, and the menu is then
        ' refreshed for it.
        If MsgBox(s, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            CaseRead(Directory & "P8_demo.p8c")
            UpdateMenu()
        End If

    End Sub


    Private Sub tbCopy_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles tbCopy.Click
        'copies text to clipboard
        If txtOutput.Text = Nothing Then Exit Sub
        ' Comparing to Nothing with = also catches empty text, so SetText is never reached with an
        ' empty string.
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(txtOutput.Text)

    End Sub

    Private Sub tbSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tbSave.Click
        'saves text in textbox to a file
        Dim s As String
        If txtOutput.Text = Nothing Then Exit Sub

        With SaveFileDialog1
            .FileName = "*.txt"
            .Filter = "Text File(*.txt)|*.txt"
            .FilterIndex = 1
            If (.ShowDialog = DialogResult.OK) Then
                s = .FileName
                ' Uses file number 1 directly; Print writes the text without adding a trailing
                ' line break.
                FileOpen(1, s, OpenMode.Output)
                Print(1, txtOutput.Text)
                FileClose(1)
                MsgBox("File: " & s & " Saved")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Takes a backup with CaseBackup(0) before anything else; the failure path at Dispose calls
    ''' CaseBackup again with 1.
    ''' </summary>
    Private Sub TranslateCase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTranslateCase.Click
        'translates a P8 v2 case to p8v3 case and saves as a new file with same name but different extension
        Dim CaseFile As String
        Dim drct, fil, fout As String
        Dim ig As Integer = 0
        Dim dmy As Object    'shell result code
        Dim cmdc As String

        Ier = False

        'save current case to backup 
        CaseBackup(ig)

        'pull filename
        CaseFile = "*.cas"
        With OpenFileDialog1
            .FileName = CaseFile
            .Filter = "P8 Version 2.x Files (*.cas)|*.cas"
            .FilterIndex = 1
            .ShowDialog()
            ' A cancelled dialog leaves the pattern *.cas as the name.
            CaseFile = .FileName

        End With

        If FileExists(CaseFile) = False Then GoTo Dispose

        drct = ExtractPath(CaseFile)
        fil = ExtractFile(CaseFile)
        ' Replaces the last three characters with p8c, so model.cas becomes model.p8c; this relies
        ' on a three-letter extension.
        fout = Mid(fil, 1, Len(fil) - 3) & "p8c"
        ' Any older output is deleted first, so a file from an earlier run cannot be read as this
        ' conversion's result.
        If FileExists(drct & "\" & fout) Then Kill(drct & "\" & fout)
        ' The converter is given bare file names, so the working folder has to be the case folder.
        ChDir(drct)
        cmdc = Chr(34) & Directory & "convert.exe" & Chr(34) & " " & Chr(34) & fil & Chr(34) & " " & Chr(34) & fout & Chr(34)

        ' With Wait set, Shell returns 0 only if the process ends within 1000 ms; otherwise it
        ' returns the process ID, which sends control to the failure path.
        dmy = Shell(cmdc, vbHide, True, 1000)
        If dmy <> 0 Then GoTo Dispose
        ' Loads the case by its relative name, which resolves because the working folder is still
        ' the case folder.
        CaseRead(fout)
        CleanCase()
        Header.CaseFile = fout

        UserDirectory = drct & "\"
        HasRun = False

        UpdateMenu()

        ChDir(UserDirectory)

        Exit Sub

' Failure path: CaseBackup is called with 1, and the case is marked as not run.
Dispose:

        ig = 1
        CaseBackup(ig)

        HasRun = False

    End Sub


    ''' <summary>
    ''' Each list handler writes its report into the output workbook and then shows it.
    ''' </summary>
    Private Sub mnuListInputsCase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListInputsCase.Click
        'list Case information in output workbook
        ListInputs()
        ViewOutputSheet()
    End Sub

    Private Sub mnuListWatersheds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListWatersheds.Click
        'list Wshd information in output workbook
        ListWatersheds()
        ViewOutputSheet()
    End Sub

    Private Sub mnuListInputsParticles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListInputsParticles.Click
        ListParticles()
        ViewOutputSheet()
    End Sub

    Private Sub mnuListInputsNetwork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListInputsNetwork.Click
        'list Device information in output workbook
        ListNetwork()
        ViewOutputSheet()
    End Sub

    Private Sub mnuListInputsStageDischarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListInputsStageDischarge.Click
        'list Device information in output workbook
        ListRouting()
        ViewOutputSheet()
    End Sub

    Private Sub SummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryToolStripMenuItem.Click
        'Summary of program run
        ListInfo()
        ViewOutputSheet()
    End Sub

    ''' <summary>
    ''' Hides the output view before saving and refreshes the menu afterwards.
    ''' </summary>
    Private Sub mnuSaveOutputWorkbook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveOutputWorkbook.Click
        HideOutput()
        SaveOutputWorkbook()
        UpdateMenu()
    End Sub

    ''' <summary>
    ''' Unlike the other list commands, this one needs a completed run and shows a warning
    ''' otherwise.
    ''' </summary>
    Private Sub mnuListPrecipitation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListPrecipitation.Click
        'list Precipitation stats in output workbook
        If HasRun Then
            ListPrecip()
            ViewOutputSheet()
        Else
            MsgBox("You must run the simulation before listing precipitation data.")
        End If

    End Sub
    Private Sub mnuListCrossTabConcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListCrossTabConcs.Click
        'list time series of device concentrations for each variable in output workbook
        ListXTab(1)
        ViewOutputSheet()
    End Sub

    Private Sub mnuListCrossTabLoads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListCrossTabLoads.Click
        'list time series of device loads for each variable in output workbook
        ListXTab(2)
        ViewOutputSheet()
    End Sub

    Private Sub mnuListCrossTabRemovals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListCrossTabRemovals.Click
        'list time series of device removals for each variable in output workbook
        ListXTab(3)
        ViewOutputSheet()
    End Sub

    Private Sub mnuListCrossTabAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListCrossTabAll.Click
        'list time series of all device results for each variable in output workbook
        ListXTab(0)
        ViewOutputSheet()
    End Sub

    Private Sub mnuListMassBalancesByBoth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListMassBalancesByBoth.Click
        'list time series mass balances for each variable in output workbook
        ListMassBalances()
        ViewOutputSheet()
    End Sub

End Class
