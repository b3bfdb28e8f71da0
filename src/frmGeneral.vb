''' <summary>
''' Edits the case's general inputs through a working copy of the shared Header. On load, Header is
''' copied into HeaderSelected and the text boxes are filled from it. SaveValues parses the boxes
''' back into the copy and copies it over Header only when the copy reports itself valid. Parse
''' failures are counted through PostError into NErrors, which the OK and Check menus consult before
''' closing. CaseBackup is called with 0 on load and with 1 on Cancel, and numeric boxes are
''' screened on every edit once loading is done.
''' </summary>
Friend Class frmGeneral

    Dim HeaderSelected As New clsHeader
    Dim StartingUp As Boolean

    Private hlpTopic As String = "general_inputs.htm"

    Private Sub frmfront_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The error count is reset so errors counted before this form opened do not block its OK
        ' button.
        NErrors = 0
        Call CaseBackup(0)
        Call HeaderSelected.CopyFrom(Header)
        ' While StartingUp is True, OnTextboxChange returns at once, so values filled in during
        ' load are neither screened nor blanked.
        StartingUp = True
        Call AssignValues()
        Call HandleTextBoxes(Me.Panel1)
        StartingUp = False
        Call SetTips(Me)
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        Call GetHelpTopic(Me, hlpTopic)
    End Sub

    Public Sub AssignValues()
        Dim WithStmt As clsHeader
        WithStmt = HeaderSelected
        txtTitle.Text = WithStmt.Title
        txtFile.Text = WithStmt.CaseFile
        txtParticleFile.Text = WithStmt.ParticleFile

        TxtPrecipFile.Text = WithStmt.StormFile
        txtTempFile.Text = WithStmt.TemperatureFile
        txtPasses.Text = (WithStmt.Maxloop)
        txtPrecipScale.Text = (WithStmt.Facv)
        txtAirTemp.Text = (WithStmt.Airtoff)

        ' A DateMissing date shows as an empty box, and CheckDate turns empty text back into
        ' DateMissing, so a missing date survives a load and save unchanged.
        If WithStmt.Dstart = DateMissing Then
            txtStartDate.Text = ""
        Else
            txtStartDate.Text = (WithStmt.Dstart)
        End If
        If WithStmt.Dkeep = DateMissing Then
            txtKeepDate.Text = ""
        Else
            txtKeepDate.Text = (WithStmt.Dkeep)
        End If
        If WithStmt.Dstop = DateMissing Then
            txtStopDate.Text = ""
        Else
            txtStopDate.Text = (WithStmt.Dstop)
        End If
        txtNotes.Text = WithStmt.Note
        txtMIT.Text = (WithStmt.Mit)
        txtContinuity.Text = (WithStmt.Ermax)
        txtTimeStep.Text = (WithStmt.Mhr)
        txtBreakPoint.Text = (WithStmt.RcBreakPoint)
        WithStmt = Nothing
    End Sub

    ''' <summary>
    ''' Empty text and text CDate cannot parse both store DateMissing; text that cannot be parsed
    ''' also counts an error.
    ''' </summary>
    Public Sub CheckDate(ByRef txt As String, ByRef dd As Date)
        If txt = "" Then
            dd = DateMissing
        Else
            Try
                dd = CDate(txt)
            Catch
                dd = DateMissing
                PostError(1, "Invalid date: " & txt)
            End Try
        End If
    End Sub

    Public Sub SaveValues()
        Dim WithStmt As clsHeader
        WithStmt = HeaderSelected
        WithStmt.Title = txtTitle.Text
        WithStmt.StormFile = TxtPrecipFile.Text
        WithStmt.TemperatureFile = txtTempFile.Text
        ' CInt rounds to the nearest integer with halves going to even, so a value of 2.5 is
        ' stored as 2 and 3.5 as 4.
        WithStmt.Maxloop = CInt(ToVal(1, txtPasses.Text))
        WithStmt.Facv = ToVal(1, txtPrecipScale.Text)
        WithStmt.Airtoff = ToVal(0, txtAirTemp.Text)
        ' The dates are properties passed ByRef, so VB copies the value CheckDate sets back into
        ' HeaderSelected after the call returns.
        CheckDate(txtStartDate.Text, WithStmt.Dstart)
        CheckDate(txtStopDate.Text, WithStmt.Dstop)
        CheckDate(txtKeepDate.Text, WithStmt.Dkeep)
        WithStmt.Note = txtNotes.Text
        WithStmt.Mit = CInt(ToVal(1, txtMIT.Text))
        WithStmt.Ermax = ToVal(1, txtContinuity.Text)
        WithStmt.Mhr = CInt(ToVal(1, txtTimeStep.Text))
        WithStmt.RcBreakPoint = ToVal(1, txtBreakPoint.Text)
        WithStmt = Nothing
        ' When the copy is invalid, Header keeps its earlier values while HeaderSelected keeps the
        ' edits.
        If (HeaderSelected.IsValid) Then
            Header.CopyFrom(HeaderSelected)
        End If
    End Sub

    Private Sub mnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnOK.Click
        Call SaveValues()
        If NErrors = 0 Then
            HasRun = False
            Me.Close()
        Else
            ' With errors counted, PostErrorCancel decides the outcome: True closes the form, and
            ' any other answer leaves it open for corrections.
            If PostErrorCancel() = True Then
                Me.Close()
            Else
                'keep form active
            End If
        End If
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        ' Cancel saves nothing from the boxes before closing.
        Call CaseBackup(1)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Walks nested containers recursively so text boxes inside panels or groups also get the
    ''' change handler; the search does not descend into a TextBox's own children.
    ''' </summary>
    Private Sub HandleTextBoxes(ByVal container As Control)
        For Each ctrl As Control In container.Controls
            If TypeOf ctrl Is TextBox Then
                AddHandler CType(ctrl, TextBox).TextChanged, AddressOf OnTextboxChange
            ElseIf ctrl.Controls.Count > 0 Then
                HandleTextBoxes(ctrl)
            End If
        Next
    End Sub

    Public Sub OnTextboxChange(ByVal sender As Object, ByVal e As System.EventArgs)
        'this sub checks only for positive values. The date entries are handled elsewhere
        If (StartingUp Or sender.tag = "txt" Or sender.tag = "date") Then Exit Sub
        Dim txt As String = sender.text
        ' The text is assigned back to the box so any change VerifyPositive makes through txt
        ' shows. A failed check empties the box.
        Dim ok As Boolean = VerifyPositive(txt)
        sender.text = txt
        If Not ok Then
            sender.Text = ("")
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCheck.Click
        'Check only
        Call SaveValues()
        ' Closing here does not stop the next check, which still runs after Close.
        If PostErrorCancel() = True Then
            Me.Close()
        End If
        If Ier = False And NErrors = 0 Then
            MsgBox("Input values seem OK")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the chosen file exists and either already sits in UserDirectory or
    ''' has just been copied there. infilE receives the bare file name; for example, "*.pcp" gives
    ''' the filter "(*.pcp)|*.pcp".
    ''' </summary>
    Public Function SelectFile(ByRef infilE As String, ByVal filterexT As String) As Boolean

        'filterexT is in form  "*.PCP" or "*.NC?"
        SelectFile = False
        ChDir(UserDirectory)
        Dim selfile As String = infilE
        Ier = False
        ' With no current name, the dialog opens showing the filter pattern instead.
        If selfile = "" Then selfile = filterexT
        With OpenFileDialog1
            .InitialDirectory = UserDirectory
            .FileName = selfile
            .Filter = "(" & filterexT & ")|" & filterexT
            .FilterIndex = 1
            If .ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then Exit Function
            selfile = .FileName
        End With
        ChDir(UserDirectory)
        If FileExists(selfile) = False Then Exit Function 'actually, windows should take care of this
        infilE = ExtractFile(selfile)
        Dim newfile As String = UserDirectory & infilE
        ' Answering No returns False even though infilE has already been set to the chosen name.
        ' The callers change their boxes only on True, so the boxes keep their old text.
        If FileExists(newfile) = False Then
            If MsgBox("File must be located in the same directory as the P8 case file. Would you like to make a copy?", vbYesNo) = vbNo Then Exit Function
            System.IO.File.Copy(selfile, UserDirectory & infilE)
        End If
        Return True
    End Function

    Private Sub BtnSelectPrecipFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectPrecipFile.Click
        Dim f As String = TxtPrecipFile.Text
        ' Only the file name is stored, matching the requirement that the file sit in
        ' UserDirectory.
        If SelectFile(f, "*.pcp") Then TxtPrecipFile.Text = ExtractFile(f)
    End Sub

    Private Sub BtnSelectTempFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectTempFile.Click
        Dim f As String = txtTempFile.Text
        If SelectFile(f, "*.tem") Then txtTempFile.Text = ExtractFile(f)
    End Sub
End Class
