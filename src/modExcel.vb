''' <summary>
''' Keeps one shared Excel instance and three workbooks open for the program: a source workbook
''' opened read-only whose sheets are copied out and then cleared, an output workbook recreated on
''' disk at each load, and a charts workbook. ExcelIsOK probes the three module-level handles and
''' calls LoadExcel to reopen whatever is missing. LoadExcel reports failure by setting Ier instead
''' of throwing, so callers test Ier after it. ViewSheet moves a named sheet from the source into
''' the output workbook through SheetCopy, then either shows Excel or exports the sheet as printer
''' text and reloads. CleanUp and the Kill routines close everything and end Excel processes.
''' </summary>
Module modExcel

    ''' <summary>
    ''' Nothing until LoadExcel first creates the instance, and set back to Nothing by CleanUp.
    ''' </summary>
    Public WithEvents XlApp As Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' Wkb holds the source workbook, Wko the output workbook and Wkc the charts workbook; any of
    ''' them may be Nothing or point at a closed workbook, so routines test them with
    ''' WorkbookIsThere first.
    ''' </summary>
    Public Wkb As Microsoft.Office.Interop.Excel.Workbook
    Public Wko As Microsoft.Office.Interop.Excel.Workbook
    Public Wkc As Microsoft.Office.Interop.Excel.Workbook
    Public Shto As Microsoft.Office.Interop.Excel.Worksheet
    Public Sht As Microsoft.Office.Interop.Excel.Worksheet
    Public ShtIndex As Microsoft.Office.Interop.Excel.Worksheet
    Public ShtWork As Microsoft.Office.Interop.Excel.Worksheet
    Public CurrentCht As Microsoft.Office.Interop.Excel.Chart
    Public Const TrimExcelScreen As Boolean = False
    ''' <summary>
    ''' While True, every load and view routine hides Excel unless OutputMode 2 asks for it to be
    ''' shown.
    ''' </summary>
    Public Const ExcelInVisible As Boolean = True

    'returns true if all workbooks are present
    Function ExcelIsOK() As Boolean
        ' Defaults to True, so when all three handles still answer the function returns without
        ' touching Excel.
        ExcelIsOK = True
        If WorkbookIsThere(Wko) And WorkbookIsThere(Wkc) And WorkbookIsThere(Wkb) Then
            Exit Function
        End If
        LoadExcel()
        ' The result is the inverse of Ier as LoadExcel left it.
        ExcelIsOK = Not Ier
        Err.Clear()
    End Function

    'just opens the 3 workbooks (if closed)
    Sub LoadExcel()
        ' Cleared at entry so a failure from an earlier call does not carry into this call's
        ' result.
        Ier = False
        Err.Clear()
        If IsNothing(XlApp) Then
            Dim clsid As New Guid("00024500-0000-0000-C000-000000000046") ' Excel.Application
            XlApp = CreateObject("Excel.Application")
            ' Handles from any earlier instance are dropped, so each block below reopens its
            ' workbook inside the new instance.
            Wko = Nothing : Wkc = Nothing : Wkb = Nothing
        End If
        With XlApp
            If ExcelInVisible Then .Visible = False
            If Not WorkbookIsThere(Wkb) Then
                Try
                    ' The third argument of Workbooks.Open is ReadOnly, so the source file on disk
                    ' is never written.
                    .Workbooks.Open(Directory & "p8.xlam", , True)
                    Wkb = .Workbooks("p8.xlam")
                    ShtIndex = Wkb.Worksheets("Index")
                Catch 'is failureproof?
                    MsgBox("Problem Loading Workbook " & Directory & "p8.xlam")
                    Wkb = Nothing
                    ' CleanUp quits Excel entirely, so the next ExcelIsOK starts again from a new
                    ' instance.
                    CleanUp()
                    Ier = True
                    Exit Sub
                End Try
            End If
            If Not WorkbookIsThere(Wko) Then
                ' Add creates a blank active workbook, which the SaveAs below turns into the
                ' output file.
                .Workbooks.Add()
                .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMinimized
                ' The old output file is deleted first, and alerts are turned off, so SaveAs does
                ' not stop to ask about overwriting.
                If FileExists(Directory & "p8_output.xlsm") Then Kill(Directory & "p8_output.xlsm")
                .DisplayAlerts = False
                Try
                    .Visible = True
                    .ActiveWorkbook.SaveAs(Directory & "p8_output.xlsm", Microsoft.Office.Interop.Excel.XlFileFormat.xlOpenXMLWorkbookMacroEnabled)
                Catch 'is failureproof?
                    MsgBox("Problem creating Excel output workbook.  Try closing all open Excel files and restart P8")
                    Ier = True
                    Wko = Nothing
                    Exit Sub
                End Try
                ' After SaveAs the workbook is found under its new file name.
                Wko = .Workbooks("p8_output.xlsm")
                Wko.EnableAutoRecover = False
            End If
            If Not WorkbookIsThere(Wkc) Then
                Try
                    .DisplayAlerts = False
                    .Workbooks.Open(Directory & "p8_charts.xlsm")
                    .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMinimized

                    Wkc = .Workbooks("p8_charts.xlsm")
                    Wkc.EnableAutoRecover = False
                Catch 'is failureproof?
                    MsgBox("Problem Opening Workbook " & Directory & "p8_charts.xlsm")
                    Wkc = Nothing
                    CleanUp()
                    Ier = True
                    Exit Sub
                End Try
            End If
            ' If even minimizing fails, the three handles are cleared so a later call reopens
            ' every workbook.
            Try
                .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMinimized
                If ExcelInVisible Then .Visible = False
            Catch 'is failureproof?
                MsgBox("Excel Error - Restart Program...")
                Ier = True
                Wkb = Nothing
                Wko = Nothing
                Wkc = Nothing
                Exit Sub
            End Try
        End With
        Wko.Activate()
        ' Manual calculation keeps Excel from recalculating while sheets are copied in.
        XlApp.Calculation = Microsoft.Office.Interop.Excel.XlCalculation.xlCalculationManual
        SetExcelView(0)
        If OutputMode = 2 Then
            XlApp.Visible = True
            Wko.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Reads the sheet count as a probe: a Nothing handle, or one whose workbook or Excel instance
    ''' has gone and throws on access, both give False.
    ''' </summary>
    Function WorkbookIsThere(wk As Microsoft.Office.Interop.Excel.Workbook) As Boolean
        Dim ns As Long : WorkbookIsThere = False
        If IsNothing(wk) Then Exit Function
        Try
            ns = wk.Sheets.Count
        Catch
            Err.Clear() : Exit Function
        End Try
        WorkbookIsThere = True
    End Function
    ''' <summary>
    ''' Deletes from the output workbook each sheet whose name starts with "Sheet", such as the
    ''' default sheet Workbooks.Add creates; alerts are off so Excel does not ask to confirm, and
    ''' any error ends the loop silently.
    ''' </summary>
    Sub CleanWorkbook()
        'removes all 'sheets if there is a chart upon activation
        Dim wksht As Microsoft.Office.Interop.Excel.Worksheet
        Try
            XlApp.DisplayAlerts = False
            With Wko
                For Each wksht In .Worksheets
                    If Left(wksht.Name, 5) = "Sheet" Then
                        wksht.Delete()
                    End If
                Next
            End With
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' In OutputMode 2 Excel is shown on the output workbook; in any other mode the sheet is
    ''' exported as fixed-width text to Directory plus the sheet name plus ".prn", shown in Notepad
    ''' (mode 1) or in the text box, and the output workbook is rebuilt.
    ''' </summary>
    Sub ViewSheet(ByRef sheeTname As String)
        If Not ExcelIsOK() Then Exit Sub
        SheetCopy(sheeTname)
        If OutputMode = 2 Then
            Wko.Activate()
            CleanWorkbook()
            XlApp.Visible = True
            XlApp.WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlNormal
            SetWindowView(0)
        Else
            If ExcelInVisible Then XlApp.Visible = False
            Dim file As String = Directory & sheeTname & ".prn"
            If FileExists(file) Then Kill(file)
            Try
                With Wko
                    .Save()
                    ' Saving as printer text writes only the active sheet and renames the open
                    ' workbook to the .prn file, so it is then closed without prompting.
                    .SaveAs(file, Microsoft.Office.Interop.Excel.XlFileFormat.xlTextPrinter, , , , False)
                    .Saved = True
                    .Close()
                End With
            Catch
            End Try
            ' With the handle dropped, LoadExcel deletes the old output file and creates a new
            ' empty output workbook.
            Wko = Nothing
            LoadExcel()
            If Ier Then Exit Sub
            If OutputMode = 1 Then ViewFileNotepad(file) Else ViewFileTextBox(file)
            ' Kill the file, except Notepad's: Mono's Shell returns before Notepad has read it. The
            ' next listing of this sheet replaces it.
            If OutputMode <> 1 Then Kill(file)
        End If
        Status("Ready")
    End Sub


    ''' <summary>
    ''' Mode 1 needs no action, and mode 2 only minimizes Excel.
    ''' </summary>
    Sub HideOutput()
        'hide output, invoked by new analysis
        frmParent.txtOutput.Text = (Nothing)
        Select Case OutputMode
            Case 0 : frmParent.txtOutput.Text = (Nothing)
            Case 1
            Case 2 : XlApp.WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMinimized
        End Select
        Dim ua As Integer
    End Sub

    ''' <summary>
    ''' Moves the used range of the named source sheet to A1 of a same-named output sheet, creating
    ''' that sheet if needed.
    ''' </summary>
    Sub SheetCopy(ByRef sheeTname As String)
        'output the perspective table into p8_output.xlsm
        Dim wscols() As Integer
        Dim WKs As Object
        Dim zs, zc As Short
        ' Holds the widths of up to 300 columns, indexed from 1.
        ReDim wscols(300)
        If Ier Then Exit Sub
        If sheeTname = "" Or sheeTname = Nothing Then Exit Sub
        ScreenOff()
        With Wko
            Try
                ' Activate throws when no sheet has this name, so the Catch adds a sheet and names
                ' it.
                .Sheets(sheeTname).Activate()
            Catch
                .Sheets.Add()
                .ActiveSheet.Name = sheeTname
            End Try
            Shto = .ActiveSheet
            Shto.Cells.Clear()
            SetWindowView(0)
        End With
        WKs = Wkb.Sheets(sheeTname)
        ' The count comes from the used range but widths are read from column A onward; for a used
        ' range of B2:D9, the count is 3 and the widths of A, B and C are saved.
        zc = CShort(WKs.UsedRange.Columns.Count)
        For zs = 1 To zc
            wscols(zs) = WKs.Range("A1").Offset(0, zs - 1).ColumnWidth
        Next zs
        ' Range.Copy to a destination does not carry column widths, which is why they are saved
        ' above and reapplied below.
        WKs.UsedRange.Copy(Shto.Range("a1"))
        ' Clearing values while leaving formats means each sheet is moved rather than copied.
        If True Then WKs.cells.clearcontents()
        WKs = Nothing
        Shto.Activate()
        For zs = 1 To zc
            Shto.Range("a1").Offset(0, zs - 1).ColumnWidth = wscols(zs)
        Next zs
        ' Zero ends copy mode so the copied range is no longer marked.
        XlApp.CutCopyMode = 0
        ScreenOn()
    End Sub

    ''' <summary>
    ''' Sht must already be set by the caller; the name is added through the used range of that
    ''' sheet.
    ''' </summary>
    Sub SetPrintArea()
        With Sht
            With .UsedRange
                .Name = "print_area"
            End With
        End With
    End Sub


    ''' <summary>
    ''' Closes the output and charts workbooks without saving, since Saved set to True suppresses
    ''' the prompt, then LoadExcel creates an empty output workbook and reopens the charts workbook
    ''' from disk.
    ''' </summary>
    Sub ClearOutputWorkbook()
        'call if worksheet has changed
        Try
            If WorkbookIsThere(Wko) Then
                With Wko
                    .Saved = True
                    .Close()
                    Wko = Nothing
                End With
            End If
            If WorkbookIsThere(Wkc) Then
                With Wkc
                    .Saved = True
                    .Close()
                    Wkc = Nothing
                End With
            End If
        Catch
        End Try
        LoadExcel()
    End Sub

    ''' <summary>
    ''' Only the output workbook is replaced; OutputBookIndex(0) runs only when LoadExcel reported
    ''' no failure.
    ''' </summary>
    Sub StartOutputWorkbook()
        'call to load a new p8_output workbook
        Try
            If WorkbookIsThere(Wko) Then
                With Wko
                    .Saved = True
                    .Close()
                    Wko = Nothing
                End With
            End If
        Catch
        End Try
        LoadExcel()
        If Not Ier Then OutputBookIndex(0)

    End Sub
    ''' <summary>
    ''' Paired with ScreenOn around bulk changes, as SheetCopy does.
    ''' </summary>
    Sub ScreenOff()
        XlApp.ScreenUpdating = False
    End Sub
    Sub ScreenOn()
        'call to turn display on
        XlApp.ScreenUpdating = True
    End Sub

    ''' <summary>
    ''' Ends each Excel process whose main window title is empty, as a hidden instance like this
    ''' module's has, so Excel windows the user has open survive; GC.Collect then lets leftover COM
    ''' wrappers be released.
    ''' </summary>
    Sub KillExcelP8()
        Dim p() As System.Diagnostics.Process
        Dim i As Integer
        p = System.Diagnostics.Process.GetProcessesByName("EXCEL")
        With p
            For i = 0 To .Length - 1
                If p(i).MainWindowTitle = "" Then p(i).Kill()
            Next
        End With
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Ends every Excel process, including ones with visible windows.
    ''' </summary>
    Sub KillExcel()
        Dim p() As System.Diagnostics.Process
        Dim i As Integer
        p = System.Diagnostics.Process.GetProcessesByName("EXCEL")
        With p
            For i = 0 To .Length - 1
                p(i).Kill()
            Next
        End With
        GC.Collect()

    End Sub

    Sub SetWindowView(ByVal io As Integer)
        Dim ua As Integer
        If True Then Exit Sub
        With XlApp
            With .ActiveWindow
                Select Case io
                    Case 0 : .DisplayGridlines = False
                    Case 1 : .DisplayGridlines = True
                End Select
            End With
        End With
    End Sub

    ''' <summary>
    ''' Whatever io is, this hides and minimizes Excel and sets manual calculation, and it does
    ''' nothing when no instance exists yet.
    ''' </summary>
    Sub SetExcelView(ByVal io As Integer)
        'io =1 turn off most of the view 0=turn on
        Dim id As Boolean, w As Microsoft.Office.Interop.Excel.Window, i As Integer
        If IsNothing(XlApp) Then Exit Sub
        ScreenOff()
        If io > 0 Then id = True Else id = False
        With XlApp
            .Calculation = Microsoft.Office.Interop.Excel.XlCalculation.xlCalculationManual
            If ExcelInVisible Then .Visible = False
            .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMinimized
        End With
        If True Then Exit Sub 'nothing below here
        Try
            For Each w In XlApp.Windows
                With w
                    .Activate()
                    .DisplayGridlines = id
                    .DisplayWorkbookTabs = True
                    .DisplayHeadings = id
                End With
            Next
        Catch
        End Try
        With XlApp
            .DisplayFormulaBar = id
            .DisplayStatusBar = id
            .ShowWindowsInTaskbar = id
            .CommandBars.Item("Standard").Visible = id
            .CommandBars.Item("Formatting").Visible = id
        End With
    End Sub

    ''' <summary>
    ''' Shows Excel at normal size with the source workbook active and events and screen updating
    ''' switched on.
    ''' </summary>
    Sub PopupSheet(ByVal s As String)
        With XlApp
            .EnableEvents = True
            .Visible = True
            .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlNormal
        End With
        Wkb.Activate()
        ScreenOn()
    End Sub

    Sub CleanUp() 'do not think there is any structure preventing/capturing an abnormal exit
        'you dont always get back the excel process id (within excel); kill it in task manager if needed.
        On Error Resume Next
        SetExcelView(1)
        XlApp.DisplayAlerts = False
        With Wko
            .Saved = True
            .Close()
            Wko = Nothing
        End With
        With Wkb
            .Saved = True
            .Close()
            Wkb = Nothing
        End With
        With Wkc
            .Saved = True
            .Close()
            Wkc = Nothing
        End With
        XlApp.Quit()
        XlApp = Nothing
        KillExcelP8()
        On Error GoTo 0
    End Sub


    Sub dummy()
        'program hangs on excel fails if a tick executes after an mdi dismantles
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Looks the name up in the Workbooks of ExcelGlobal_definst; an error from the lookup means no
    ''' open workbook has that name.
    ''' </summary>
    Function WorkbookIsOpen(ByRef wbname As String) As Boolean
        On Error Resume Next
        Dim wk As Microsoft.Office.Interop.Excel.Workbook
        wk = ExcelGlobal_definst.Workbooks(wbname)
        If Err.Number = 0 Then
            WorkbookIsOpen = True
        Else
            WorkbookIsOpen = False
        End If
        Err.Clear()
        Exit Function
    End Function

End Module
