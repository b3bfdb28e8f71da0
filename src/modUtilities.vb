' Shared helpers for the main forms. They mark every particle, component, device and watershed as
' used before rebuilding the variable index, and load text files into frmBox, into frmParent's
' output tab or into Notepad. They also parse, check and format numbers and dates, and update the
' status label. Both file readers use VB file number 1 and open it only after FileExists accepts
' the path. Help lookups scan the vbindex range on the P8vbind sheet of Wkb, matching control
' names against column 3, while the ShowHelp calls open topics in p8help.chm.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module modUtilities
    Private hlpTopic As String = "Output_Tables"
    Sub SelectEverything()
        Dim i As Integer
        'Particles 1st
        For i = 1 To Nparticles
            Particle(i).Used = True
        Next i
        'Components 2nd
        For i = 1 To Ncomponents
            Component(i).Used = True
        Next i
        'Devices 3rd
        For i = 1 To Ndevices
            Device(i).Used = True
        Next i
        'Watersheds 4th
        For i = 1 To Nwatersheds
            Watershed(i).Used = True
        Next i
        ' The 15 term flags are a fixed count, unlike the other loops, which run to their N*
        ' totals.
        For i = 1 To 15
            TermUsed(i) = True
        Next i
        ' Runs only after every Used flag above has been set.
        InitializeVariableIndex()
    End Sub


    Sub DeleteRows(ByVal dt As DataTable)
        Dim row As DataRow
        ' Select() returns an array snapshot, so marking rows deleted does not disturb the loop.
        ' Rows already committed stay in the table as Deleted until AcceptChanges, while newly
        ' added rows are removed at once.
        For Each row In dt.Select()
            row.Delete()
        Next
    End Sub

    Sub HelpSetup()

    End Sub
    Sub HelpMe(ByVal mm)

        On Error GoTo L0
L0:
    End Sub


    Public Sub ViewFileTextPopup(ByRef fna As String)
        Dim ln As String
        Try
            If FileExists(fna) Then
                FileOpen(1, fna, OpenMode.Input)
                ' LOF(1) gives the file length, so the whole file is read in one call.
                frmBox.txtBox.Text = InputString(1, LOF(1))
                FileClose(1)

            End If
        Catch
        End Try
    End Sub

    Public Sub ViewFileTextBox(ByRef fna As String)
        Dim ln As String
        Try
            If FileExists(fna) Then
                FileOpen(1, fna, OpenMode.Input)
                ln = InputString(1, LOF(1))
                FileClose(1)
                With frmParent
                    .txtOutput.Text = ln
                    .txtOutput.SelectionStart = 0
                    .TabControl1.SelectTab("taboutput")
                End With
            End If
        Catch
            ' Closes file number 1 if the read or the form update fails after the open.
            FileClose(1)
        End Try
    End Sub

    Public Sub ViewFileNotepad(ByRef fna As String)
        Dim task As String
        Dim x As Integer
        If FileExists(fna) Then
            ' The path is wrapped in quotes so that a path containing spaces reaches Notepad as
            ' one argument.
            task = "Notepad """ & fna & """"
            x = Shell(task, AppWinStyle.NormalFocus)
        End If
    End Sub

    ' Max of two reals
    Public Function MAx(ByRef x1 As Double, ByRef x2 As Double) As Double
        If x2 > x1 Then MAx = x2 Else MAx = x1
    End Function

    ' Min of two reals
    Public Function MIn(ByRef x1 As Double, ByRef x2 As Double) As Double
        If x2 > x1 Then MIn = x1 Else MIn = x2
    End Function

    ' Ratio, 0 if divisor=0
    Public Function Ratv(ByRef x1 As Double, ByRef x2 As Double) As Double
        ' The Double test is true for any nonzero divisor. For example, Ratv(6, 3) = 2 and Ratv(6,
        ' 0) = 0.
        If x2 Then Ratv = x1 / x2 Else Ratv = 0.0
    End Function

    ' Save error
    Public Sub Elist(ByRef io As Integer, ByRef em As String)
    End Sub


    ' Some VerifyUtilities
    Public Function VerifyNumber(ByRef s As String) As Boolean
        ' A lone "." or "-" also counts as valid, though IsNumeric rejects both.
        If IsNumeric(s) Or s = "." Or s = "-" Then VerifyNumber = True Else VerifyNumber = False
    End Function


    ' Verify number is positive
    Public Function VerifyPositive(ByRef s As String) As Boolean
        VerifyPositive = VerifyNumber(s)
        ' Only negatives fail the check. Val("-") and Val(".") give 0, so those entries, and "0",
        ' pass, while "-3" fails.
        If VerifyPositive Then If Val(s) < 0 Then VerifyPositive = False
    End Function


    Public Sub Status(ByRef msg As String)
        With frmParent
            ' "Ready" gets the plain border colour and any other message is highlighted.
            If msg = "Ready" Then
                .lblStatus.BackColor = SystemColors.InactiveBorder
            Else
                .lblStatus.BackColor = SystemColors.HighlightText
            End If
            .lblStatus.Text = msg
            ' Update forces the label to repaint now, before the caller continues with long work
            ' on the UI thread.
            .Update()
        End With
    End Sub


    Public Sub List_Errors()
        With frmBox
            .Text = "Error Messages"
            .txtBox.Text = ErrTxt
            ' ShowDialog blocks until the user closes the box.
            .ShowDialog()
        End With
    End Sub


    'Does a sheet exist?
    Public Function SheetExists(ByRef ShtName As String) As Boolean
        On Error Resume Next
        Dim Sht As Object
        Sht = ExcelGlobal_definst.ActiveWorkbook.Sheets(ShtName)

        ' Any failure, including a missing sheet or no active workbook, leaves Err.Number nonzero
        ' and gives False. Err.Clear stops the error from showing up in later checks.
        If Err.Number = 0 Then SheetExists = True Else SheetExists = False
        Err.Clear()
    End Function

    'does a file exist? Use My...
    Public Function FileExists(ByRef Fname As String) As Boolean
        FileExists = False
        ' An empty name returns False without touching the file system.
        If Fname = "" Then Exit Function
        If My.Computer.FileSystem.FileExists(Fname) Then
            FileExists = True
        End If
    End Function

    'Does a Path exist?
    Public Function PathExists(ByRef Pname As String) As Boolean
        If System.IO.Directory.Exists(Pname) = True Then PathExists = True Else PathExists = False

    End Function

    Public Function ExtractPath(ByRef Spec As String) As String
        If Spec = "" Then
            ExtractPath = ""
        Else
            ' For example, "C:\a\b.txt" gives "C:\a" here, and ExtractFile gives "b.txt". An empty
            ' spec gives "" in both.
            ExtractPath = System.IO.Path.GetDirectoryName(Spec)

        End If

    End Function

    Public Function ExtractFile(ByRef Spec As String) As String
        If Spec = "" Then
            ExtractFile = ""
        Else
            ExtractFile = System.IO.Path.GetFileName(Spec)
        End If

    End Function

    ' Format # with variable field size
    Public Function FormatF(ByRef xx As Double, ByRef fs As String) As String
        Dim i1, i2 As Integer
        i1 = Len(fs)
        FormatF = VB6.Format(xx, fs)
        i2 = Len(FormatF)
        ' i1 should be >= i2
        FormatF = Space(i1 - i2) & FormatF
    End Function


    ' Convert Year from Two to Four Digit representation
    Public Function Ky2K(ByVal ky As Integer) As Integer
        ' For example, 85 becomes 1985, 40 becomes 2040, 0 becomes 2000 and -1 becomes 1999.
        ' Values above 99, such as 1997, pass through unchanged.
        If ky > 40 And ky <= 99 Then
            ky = ky + 1900
        ElseIf ky <= 40 Then
            ky = ky + 2000
        End If
        Ky2K = ky
    End Function

    ' Return # days in month
    Public Function Mday(ByVal iy As Integer, ByVal im As Integer) As Integer
        Dim nd As Integer()
        nd = {0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        Mday = 0
        ' A month outside 1 to 12 returns 0. Index 0 of nd is only padding.
        If im > 12 Or im < 1 Then Exit Function
        Mday = nd(im)
        ' Check for leap year
        If im = 2 And iy Mod 4 = 0 Then Mday = Mday + 1
    End Function

    'Convert double to Cstr2 with special cases
    'purpose: Format value for Gen Data Form...for 6 decimle place
    Public Function Cstr2(ByVal x As Double) As String
        Cstr2 = ""
        Try
            ' The rounded Double is converted to text, e.g. 1.23456789 gives "1.234568". A failure
            ' returns "".
            Cstr2 = Math.Round(x, 6)
        Catch
        End Try
    End Function
    'convert string to Val with special cases
    'purpose: Format value for Gen Data Form...for 6 decimle place
    Public Function ToVal(ByVal io As Integer, ByVal s As String) As Double
        Try
            ' Implicit string-to-Double conversion: non-numeric text throws, and the Catch returns
            ' 0 without the sign checks.
            ToVal = s
            ToVal = Math.Round(ToVal, 6)
        Catch
            ToVal = 0
            GoTo L0
        End Try
        'Check special cases
        If io > 0 And ToVal < 0 Then ToVal = 0
        If io < 0 And ToVal > 0 Then ToVal = 0
L0:
    End Function


    'Return year,month,day from date
    Public Sub Y4mmdd(ByVal dd As Date, ByRef iy As Integer, ByRef im As Integer, ByRef id As Integer)
        ' Results come back through the ByRef arguments. On any failure all three are set to 0.
        Try
            iy = Year(dd)
            im = Month(dd)
            id = Microsoft.VisualBasic.DateAndTime.Day(dd)
        Catch
            iy = 0
            im = 0
            id = 0
        End Try
    End Sub


    'Delete a file
    Public Sub DeleteFile(ByVal fn As String)
        Try
            ' Errors such as a missing or locked file are swallowed, so the caller gets no signal.
            Kill(fn)
        Catch ex As Exception

        End Try
    End Sub

    Public Function SigDigit(ByVal x As Object, ByVal n As Integer) As String
        Dim t As String
        t = Format(x, ("SSS.XX"))
        Return (Nothing)
    End Function
    'Test Routine for help system
    Public Sub TestHelp()
        Dim who As Object = Nothing

        GetHelpID(who, "22010")
        MsgBox("topic=221010")
        GetHelpID(who, "1012")
        MsgBox("topic=1012")
        GetHelpID(who, "1015")
        MsgBox("topic=1015")
        GetHelpTopic(who, "dos_screens.htm")
        MsgBox("topic - dos")
        GetHelpTopic(who, "particles.htm")
        MsgBox("topic - particles")
    End Sub

    Public Sub GetHelpID(ByVal Who As Object, ByVal TopicId As String)
        ' Opens p8help.chm by numeric topic id, where GetHelpTopic opens it by topic file name.
        Help.ShowHelp(Who, "p8help.chm", HelpNavigator.TopicId, TopicId)
        Exit Sub

    End Sub

    Public Sub Gethelptopic1(ByVal who As Object, ByVal topic As String)
        frmBrowser.Show()

    End Sub


    Public Sub GetHelpTopic2(ByVal Who As Object, ByVal Topic As String)

    End Sub


    Public Sub GetHelpTopic3(ByVal Who As Object, ByVal Topic As String)
        Help.ShowHelp(Who, "p8help.chm", HelpNavigator.Topic, Topic)
        Exit Sub

    End Sub

    Public Sub GetHelpTopic(ByVal Who As Object, ByVal Topic As String)

        ' An empty topic returns without opening help.
        If Topic = "" Then Exit Sub
        If Left(Topic, 1) = "#" Then
        End If

        Help.ShowHelp(Who, "p8help.chm", HelpNavigator.Topic, Topic)
        Exit Sub

    End Sub

    Public Function FindHelpTopic(ByVal obj) As String
        Dim nm, ht, ts As String
        Dim nr As Integer, i As Integer

        FindHelpTopic = ""

        Try
            'Find Name of Control
            nm = obj.name

            'Try Finding it as a Row
            With Wkb.Sheets("P8vbind").range("vbindex")
                nr = .rows.count
                For i = 1 To nr
                    ts = .cells(i, 3).value
                    If UCase(nm) = UCase(ts) Then
                        FindHelpTopic = .cells(i, 6).value
                        Exit Function
                    End If
                Next i

                FindHelpTopic = ""
            End With

        Catch
            Exit Function

        End Try

    End Function

    Public Function FindHelpToolTip(ByVal obj) As String
        Dim nm, ht, ts, tnm As String
        Dim nr As Integer, i As Integer

        FindHelpToolTip = ""
        nm = obj.name
        tnm = Left(nm, 3)

        'Try Finding it as a Row
        If tnm <> "txt" And tnm <> "cmb" And tnm <> "lst" And tnm <> "mnu" Then Exit Function
        ' Same scan as FindHelpTopic but returns column 5. There is no Try here, so sheet or range
        ' errors reach the caller.
        With Wkb.Sheets("P8vbind").range("vbindex")
            nr = .Rows.Count
            For i = 1 To nr
                ts = .Cells(i, 3).value
                If UCase(nm) = UCase(ts) Then
                    FindHelpToolTip = .Cells(i, 5).value
                    Exit Function
                End If
            Next i

            FindHelpToolTip = ""
        End With

    End Function

    Sub SetTips(ByVal obJ)
        Exit Sub 'Removed tooltips
    End Sub

    Sub CloseBrowser()
        Try
            ' Any exception from closing the browser form is ignored.
            frmBrowser.Close()

        Catch ex As Exception
        End Try
    End Sub

End Module
