' Converts user-chosen precipitation and temperature files into the program's own text formats and
' opens help pages and other forms from the main form's menus. Precipitation spreadsheets are read
' through Excel into an in-memory array and folded into one output line per day of hourly values.
' Other precipitation formats go to an external converter through a control file and a shell call,
' and the work files are deleted afterwards. Temperature spreadsheets are folded into one line per
' month of daily values. The translators share file number 1, the Ier flag checked after
' LoadExcel, XlApp, the Directory path, and Status for progress text.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmParent
	Inherits Form
#Region "EarthInfo Precipitation Files Translator"
	Private Sub mnuTranslatePrecipFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTranslatePrecipFile.Click
        Dim mxls As Excel.Workbook
		
		' Ier is cleared so that an error left over from an earlier action cannot abort this
		' translation after LoadExcel.
		Ier = False
		
		Dim PrecConvPrograminputFile As String
		Dim PrecConvProgramOutputFile As String
		Dim PrecConvPrograminput2File As String
		Dim logFile As String

		' The converter's work files have fixed names in Directory and are deleted at the end of
		' the converter branch.
		PrecConvPrograminputFile = Directory & "precconv.in"
		PrecConvProgramOutputFile = Directory & "precconv.out"
		PrecConvPrograminput2File = Directory & "precconv.dat"
		logFile = Directory & "precconv.log"

		Dim NOAAPrecipFileName As String
        Dim Title As String
        Dim FormatCode As Integer
        Dim temp As Object
        Dim TempString As String
        Dim df As String

        Dim EnvVar As String

        EnvVar = "*.xls*"

		'Get Precip File
		With OpenFileDialog1
			.FileName = EnvVar
			.FilterIndex = 1
            .Filter = "Excel(*.xls*)|*.xls;*.xlsm;*.xlsx|NOAA Release B Format (*.prn)|*.prn|EarthInfo Format(*.pre;*.txt;*.dat)|*.pre;*.txt;*.dat|P8 Version 1 Storm File (*.stm)|*.stm"

			If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
				NOAAPrecipFileName = .FileName
				' Filter entries are Excel, .prn, .pre/.txt/.dat and .stm. Excel (index 1) becomes
				' code 4, which selects the in-process branch below. The others shift down by one,
				' so .prn gives 1, .pre/.txt/.dat gives 2 and .stm gives 3; these codes are passed
				' to the converter.
				FormatCode = .FilterIndex
				If FormatCode = 1 Then
					FormatCode = 4
				Else
					FormatCode = FormatCode - 1
				End If
			Else
				Exit Sub
			End If
        End With

        df = ExtractFile(NOAAPrecipFileName)
        ' The last three characters are replaced, so "rain.xls" suggests "rain.pcp", while
        ' "rain.xlsx" suggests "rain.xpcp".
        df = Mid(df, 1, Len(df) - 3) & "pcp"
        With SaveFileDialog1
            .FileName = df
            .Filter = "Precip Data Files (*.pcp)|*.pcp"

            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                df = .FileName
            Else
                Exit Sub
            End If
        End With


        ' Deleting the old output first means a failed conversion leaves no stale file under that
        ' name.
        If FileExists(df) Then Kill(df)

        If FormatCode = 4 Then
            Dim oDate As New DateTime
            Dim oDateHour As DateTime
            Dim day, hour As Integer
            FileClose(1)
            FileOpen(1, df, OpenMode.Output)


            Dim TheData As Object(,)
            Dim DateFinished As DateTime
            Dim oCurrentDate As DateTime
            Dim Precip() As Double

            temp = 0

            ' Slot 0 holds the running daily total, and slots 1 to 24 hold clock hours 0 to 23.
            ReDim Precip(24)

            ' Nothing is DateTime.MinValue. An empty date cell converts to the same value, so the
            ' first blank row in column A ends the loop.
            DateFinished = Nothing
            Try
                LoadExcel()
                If Ier Then FileClose(1) : Exit Sub
                XlApp.Workbooks.Open(NOAAPrecipFileName)

                mxls = XlApp.ActiveWorkbook
                ' Cell A2 must hold one of the accepted column labels. A1 is a title that is
                ' copied as the first output line.
                TempString = UCase(mxls.Sheets(1).range("a2").value)
                If TempString <> "DATE_HR" And TempString <> "DATE" And TempString <> "DATE_HOUR" Then
                    MsgBox("Invalid Precipitation File Format")
                    mxls.Close()
                    FileClose(1)
                    Exit Sub
                End If

                TempString = mxls.Sheets(1).range("A1").value
                WriteLine(1, TempString)
                TheData = New Object(60000, 2) {}
                ' The range value is a 1-based array whose row 1 is the label row. For that reason
                ' cursor starts at 1 and is incremented before each read.
                TheData = XlApp.ActiveWorkbook.Sheets(1).range("A2:b60000").value

                mxls.Close()
                mxls = Nothing

                Dim cursor As Integer
                cursor = 1
                ' Starting both dates at DateMissing makes the first data row set the current day
                ' at the check below instead of triggering a write.
                oCurrentDate = DateMissing
                oDate = oCurrentDate
                For day = 0 To 24
                    Precip(day) = 0
                Next day
                Do While Not (DateTime.Compare(oDate, oCurrentDate) < 0 Or DateTime.Compare(oDate, DateFinished) = 0)
                    cursor = cursor + 1
                    oDateHour = TheData(cursor, 1)
                    oDate = oDateHour.Date

                    'if it's a new day then save the old day
                    If DateTime.Compare(oCurrentDate, DateMissing) = 0 Then oCurrentDate = oDate
                    If DateTime.Compare(oDate, oCurrentDate) <> 0 Then


                        ' Only days with a positive total are written, as year, month, day and 24
                        ' values scaled by 100; for example, 0.25 becomes 25. Hour slots are
                        ' cleared as they are written.
                        If (Precip(0) > 0) Then
                            Write(1, oCurrentDate.Year)
                            Write(1, oCurrentDate.Month)
                            Write(1, oCurrentDate.Day)
                            For hour = 1 To 24
                                If hour = 24 Then
                                    WriteLine(1, Precip(hour) * 100)
                                Else
                                    Write(1, Precip(hour) * 100)
                                End If
                                Precip(hour) = 0
                            Next hour
                            Precip(0) = 0
                        End If
                        ' The blank row that ends the data also reaches this branch, so the last
                        ' real day is written before the loop ends. Status is skipped for that
                        ' sentinel date.
                        oCurrentDate = oDate
                        If (DateTime.Compare(oDate, DateFinished) <> 0) Then Status(oDate.ToShortDateString)
                    End If

                    ' A reading at hour h goes to slot h+1 and is added to the daily total.
                    Precip(oDateHour.Hour + 1) = TheData(cursor, 2)
                    Precip(0) = Precip(0) + Precip(oDateHour.Hour + 1)

                Loop
                FileClose(1)

                TheData = Nothing

                MsgBox("Translation Successful")
            Catch
                ' Closing the workbook is wrapped in its own Try blocks so that a failure while
                ' cleaning up is ignored.
                MsgBox("Precipitation File: " & P8Case.Header.StormFile & " missing or corrupt")
                FileClose(1)

                Try
                    Try

                        If (Not IsNothing(mxls)) Then mxls.Close()
                        mxls = Nothing
                    Catch
                    End Try
                Catch
                End Try
            End Try
        Else

            Try

                ' The input is copied to a fixed name because the control file below tells the
                ' converter which file to read.
                FileCopy(NOAAPrecipFileName, PrecConvPrograminputFile)
                Title = InputBox("Enter Title: ", df)

                ' Cancelling the InputBox returns an empty string, which ends the action before
                ' the control file is written.
                If Title = "" Then Exit Sub


                ' Control file lines, in order: input name, output name, format code, and output
                ' name followed by the title. Names are written without folders because ChDir
                ' below makes Directory the working folder.
                FileOpen(1, PrecConvPrograminput2File, OpenMode.Output)

                WriteLine(1, ExtractFile(PrecConvPrograminputFile))
                WriteLine(1, ExtractFile(PrecConvProgramOutputFile))

                WriteLine(1, FormatCode)
                WriteLine(1, ExtractFile(df) + " " + Title)


                FileClose(1)

                'shell to the conversion program

                ChDir(Directory)
                TempString = Chr(34) & Directory & "precconv.exe" & Chr(34) & " " & ExtractFile(PrecConvPrograminput2File)
                ' With Wait set to True, Shell returns 0 only if the program ends within 2000 ms;
                ' otherwise it returns the process ID. Success therefore needs both a finished run
                ' and an existing output file.
                temp = Shell(TempString, AppWinStyle.Hide, True, 2000)
                If FileExists(PrecConvProgramOutputFile) And temp = 0 Then
                    FileCopy(PrecConvProgramOutputFile, df)

                    MsgBox("Translation Successful")
                    ViewFileTextBox(logFile)
                    If MsgBox("View Output File?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then ViewFileTextBox(df)
                Else
                    MsgBox("Translation Failed")
                    ViewFileTextBox(logFile)

                End If


            Catch
                MsgBox("File Conversion Failed")
            End Try
            ' All four deletions share one Try, so the first Kill that fails skips the remaining
            ' ones.
            Try
                Kill(PrecConvPrograminputFile)
                Kill(PrecConvProgramOutputFile)
                Kill(logFile)
                Kill(PrecConvPrograminput2File)
            Catch
            End Try

        End If
            Status("Ready")
    End Sub
#End Region
#Region "Sensitivity Analyzer"
    Private Sub mnuRunSensitivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunSensitivity.Click
        ' The sensitivity form opens only after a model run has set HasRun.
        If HasRun Then frmSensit.Show()
	End Sub
#End Region
	Private Sub btnDetails_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDetails.Click
		GetHelpTopic(Me, "devices.htm")
	End Sub
	
	Private Sub bnTerms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnTerms.Click
		GetHelpTopic(Me, "mass_balance_terms.htm")
	End Sub
	
#Region "EarthInfo Temperature File Translator"
    Private Sub mnuTranslateTemperature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTranslateTemperature.Click
        Dim tmpFile As String
        Dim mxls As Excel.Workbook
        Dim EnvVar As String
        Dim day As Integer
        Dim dhr As Date
        Dim oDay As DateTime
        Dim oYear As Integer
        Dim lym, tempLym As Integer
        Dim TempF() As Double
        Dim TempString As String

        EnvVar = "*.xls"

        'Get Temperature File
        With OpenFileDialog1
            .FileName = EnvVar
            .FilterIndex = 1
            .Filter = "Excel File(*.xls,*.xlsm,.xlsx)|*.xls;*.xlsm;*.xlsx"

            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                tmpFile = .FileName

            Else
                Exit Sub
            End If
        End With


        EnvVar = ExtractFile(tmpFile)
        ' The output name is built the same way as for precipitation, with the last three
        ' characters replaced by "tmp".
        EnvVar = Mid(EnvVar, 1, Len(EnvVar) - 3) & "tmp"
        With SaveFileDialog1
            .FileName = EnvVar
            .Filter = "Temperature Data Files (*.tmp)|*.tmp"

            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                EnvVar = .FileName
            Else
                Exit Sub
            End If
        End With


        If FileExists(EnvVar) Then Kill(EnvVar)
        FileClose(1)
        FileOpen(1, EnvVar, OpenMode.Output)

        Dim FirstOver As Integer
        Dim dtemp As Date
        Dim LastDateRead As Date
        'Get the temperatures

        ReDim TempF(31)

        ' As in the precipitation translator, MinValue marks the blank row that ends the data.
        dhr = Nothing

        Try

            LoadExcel()
            If Ier Then FileClose(1) : Exit Sub
            XlApp.Workbooks.Open(tmpFile)


            mxls = XlApp.ActiveWorkbook
            TempString = UCase(mxls.Sheets(1).range("a2").value)
            If TempString <> "DATE" Then
                MsgBox("Invalid Temperature File Format")
                mxls.Close()
                FileClose(1)
                mxls = Nothing
                Exit Sub
            End If

            TempString = mxls.Sheets(1).range("A1").value
            WriteLine(1, TempString)
            Dim tempData(,) As Object = New Object(60000, 2) {}
            tempData = XlApp.ActiveWorkbook.Sheets(1).range("A2:b60000").value

            mxls.Close()
            mxls = Nothing

            FirstOver = 1
            tempLym = 0
            oYear = tempLym
            ' oDay starts one day after the sentinel so that the loop condition lets the first
            ' pass run.
            oDay = dhr.AddDays(1)

            For day = 1 To 31
                TempF(day) = 0
            Next day

            Do While Not (oYear < tempLym Or DateTime.Compare(oDay, dhr) = 0)
                FirstOver = FirstOver + 1

                LastDateRead = tempData(FirstOver, 1)
                oDay = LastDateRead.Date
                ' The month key is year*100+month, so a change of month or year shows up as a
                ' change in a single integer.
                oYear = LastDateRead.Year * 100 + LastDateRead.Month
                ' The first data row seeds the current month, so nothing is written before any
                ' values have been collected.
                If FirstOver = 2 Then
                    dtemp = oDay
                    tempLym = oYear
                End If

                ' On a month change, the year, the month and Mday(year, month) daily values are
                ' written. Days with no reading are written as 0. A blank row gives key 101 and
                ' flushes the last month before the loop exits.
                If tempLym <> oYear Then
                    Write(1, dtemp.Year) : Write(1, dtemp.Month)
                    lym = Mday(dtemp.Year, dtemp.Month)
                    For day = 1 To lym
                        If day = lym Then
                            WriteLine(1, TempF(day))
                        Else
                            Write(1, TempF(day))
                        End If
                        TempF(day) = 0
                    Next day
                    dtemp = oDay
                    tempLym = oYear
                    Status(oDay.ToShortDateString)
                End If

                ' A later row for the same day overwrites the earlier value.
                TempF(LastDateRead.Day) = tempData(FirstOver, 2)

                'Loop through the dates
            Loop
            FileClose(1)
            If MsgBox("View Output File?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then ViewFileTextBox(EnvVar)
            tempData = Nothing
        Catch
            ' The output file is closed and the workbook close is attempted, ignoring any error,
            ' so that neither stays open after a failure.
            MsgBox("Error Converting Temperature File: " & P8Case.Header.StormFile & " missing or corrupt")
            FileClose(1)
            Try
                mxls.Close()
            Catch
            End Try
            mxls = Nothing
        End Try
        Status("Ready")

    End Sub
#End Region
	
    Private Sub mnuTributaryAreas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTributaryAreas.Click
        ' The tributary list is built first, then the output sheet that shows it is displayed.
        ListTributaries()
        ViewOutputSheet()


    End Sub

#Region "Version Notes"
    Private Sub VersionNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionNotesToolStripMenuItem.Click
        GetHelpTopic(Me, "version_notes.htm")

    End Sub
#End Region

    Private Sub mnuWebHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWebHelp.Click
        ' frmBrowser opens the page named in the shared BrowserFile value.
        BrowserFile = "http://www.p8model.example/p8/v35/webhelp/p8HelpWebMain.html"
        frmBrowser.Show()
    End Sub

End Class
