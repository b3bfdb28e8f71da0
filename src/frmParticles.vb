Option Strict Off
Option Explicit On
Imports P8.modUtilities
Imports P8.modMain
Imports P8.P8Case

''' <summary>
''' Particle editor: one column per particle class 1..5, one row per field. Also reads and writes
''' particle files (*.p8p), which hold the particle and component sections of a case file.
''' </summary>
Public Class frmParticles

    Private hlpTopic As String = "particles.htm"
    ' Set once the text boxes have their change handler, so a second ShowDialog does not add it
    ' again.
    Private Handled As Boolean = False

    ' Number of fields per particle. A field box's TabIndex is 13 * (particle - 1) + field, so
    ' TabIndex 27 is field 1 of particle 3. Other controls on the panel have TabIndex 100 or more.
    Private Const NFields As Integer = 13

#Region "Form Assign / Save"

    ''' <summary>
    ''' Back up the case before anything is edited, so Cancel, or giving up after errors on OK, can
    ''' restore it with CaseBackup(1).
    ''' </summary>
    Private Sub frmParticles_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CaseBackup(0)
        NErrors = 0
        Call AssignValues()
        ' Handlers are attached only after the boxes are filled, so the fill does not raise
        ' OnTextboxChange.
        If Not Handled Then HandleTextBoxes(pnlAll)
        Handled = True
    End Sub

    ''' <summary>
    ''' Fills the panel from Particle(1..5). Slots above Nparticles show a blank label.
    ''' </summary>
    Public Sub AssignValues()
        Dim ctrl As Control
        Dim i As Integer, j As Integer

        txtTitle.Text = ParticleTitle
        txtFileName.Text = Header.ParticleFile

        For Each ctrl In pnlAll.Controls
            If TypeOf ctrl Is TextBox And ctrl.TabIndex < 5 * NFields Then
                i = ctrl.TabIndex \ NFields + 1  'particle number
                j = ctrl.TabIndex Mod NFields    'field number
                With Particle(i)
                    Select Case j
                        Case 0
                            If i <= Nparticles Then ctrl.Text = .Plab Else ctrl.Text = ""
                        Case 1 : ctrl.Text = Cstr2(.Wacc)
                        Case 2 : ctrl.Text = Cstr2(.Kacc)
                        Case 3 : ctrl.Text = Cstr2(.Kwash)
                        Case 4 : ctrl.Text = Cstr2(.Washpo)
                        Case 5 : ctrl.Text = Cstr2(.Cimp)
                        Case 6 : ctrl.Text = Cstr2(.Cper)
                        Case 7 : ctrl.Text = Cstr2(.Cpexp)
                        Case 8 : ctrl.Text = Cstr2(.Veloc)
                        Case 9 : ctrl.Text = Cstr2(.Sweepef)
                        Case 10 : ctrl.Text = Cstr2(.Dec1)
                        Case 11 : ctrl.Text = Cstr2(.Dec2)
                        Case 12 : ctrl.Text = Cstr2(.Retf)
                    End Select
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes every box back into Particle(1..5), sets Nparticles to the last particle with a
    ''' label (as CaseRead does), checks the particles and refills the boxes.
    ''' </summary>
    Public Sub SaveValues()
        Dim ctrl As Control
        Dim i As Integer, j As Integer
        Dim x As Double

        ParticleTitle = txtTitle.Text

        For Each ctrl In pnlAll.Controls
            If TypeOf ctrl Is TextBox And ctrl.TabIndex < 5 * NFields Then
                i = ctrl.TabIndex \ NFields + 1
                j = ctrl.TabIndex Mod NFields
                If j > 0 Then x = ToVal(1, ctrl.Text)
                With Particle(i)
                    Select Case j
                        Case 0 : .Plab = Trim(ctrl.Text)
                        Case 1 : .Wacc = x
                        Case 2 : .Kacc = x
                        Case 3 : .Kwash = x
                        Case 4 : .Washpo = x
                        Case 5 : .Cimp = x
                        Case 6 : .Cper = x
                        Case 7 : .Cpexp = x
                        Case 8 : .Veloc = x
                        Case 9 : .Sweepef = x
                        Case 10 : .Dec1 = x
                        Case 11 : .Dec2 = x
                        Case 12 : .Retf = x
                    End Select
                End With
            End If
        Next

        ' Particles keep their slots, because component fractions refer to particle classes by
        ' number. Example: labels "A", "", "C" give Nparticles = 3.
        Nparticles = 0
        For i = 1 To 5
            If Particle(i).Plab <> "" Then Nparticles = i
        Next i

        ' Reset the error flag before checking, so only errors from this save are counted.
        Ier = False
        NErrors = 0
        Call CheckParticles()

        'recheck results
        Call AssignValues()
    End Sub

#End Region

#Region "Particle File"

    ''' <summary>
    ''' Asks for a particle file and reads its particles and components into the case. Ier is set
    ''' when the dialog is cancelled or the file cannot be read.
    ''' </summary>
    Public Sub ReadFile()
        Dim fN As String
        Ier = False
        With OpenFileDialog1
            If UserDirectory <> "" Then .InitialDirectory = UserDirectory
            .FileName = IIf(Header.ParticleFile = "", DefaultParticleFile, Header.ParticleFile)
            .Filter = "P8 Particle Files (" & P8ExtensionParticle & ")|" & P8ExtensionParticle
            .FilterIndex = 1
            If .ShowDialog() <> DialogResult.OK Then
                Ier = True
                Exit Sub
            End If
            fN = .FileName
        End With
        If Not FileExists(fN) Then
            MsgBox("File not found: " & fN)
            Ier = True
            Exit Sub
        End If
        ReadParticleFile(fN)
    End Sub

    ''' <summary>
    ''' Asks for a file name and writes the case's particles and components to it. Ier is set when
    ''' the dialog is cancelled or the file cannot be written.
    ''' </summary>
    Public Sub SaveFile()
        Dim fN As String
        Ier = False
        With SaveFileDialog1
            If UserDirectory <> "" Then .InitialDirectory = UserDirectory
            .FileName = IIf(Header.ParticleFile = "", DefaultParticleFile, Header.ParticleFile)
            .Filter = "P8 Particle Files (" & P8ExtensionParticle & ")|" & P8ExtensionParticle
            .FilterIndex = 1
            If .ShowDialog() <> DialogResult.OK Then
                Ier = True
                Exit Sub
            End If
            fN = .FileName
        End With
        SaveParticleFile(fN)
    End Sub

    ''' <summary>
    ''' Reads the particle and component sections, in the order CaseRead reads them, into spare
    ''' objects first, so a file that fails part way leaves the case as it was.
    ''' </summary>
    Public Sub ReadParticleFile(ByVal fN As String)
        Dim P(5) As clsParticle
        Dim C(10) As clsComponent
        Dim np As Integer, nc As Integer
        Dim i As Integer, io As Integer
        Dim d As String = "", pTitle As String = "", cTitle As String = ""

        For i = 1 To 5
            P(i) = New clsParticle
            P(i).Init()
        Next i
        For i = 1 To 10
            C(i) = New clsComponent
            C(i).Init()
            ' Slots the file does not fill stay unnamed.
            C(i).Clab = ""
        Next i

        Ier = False
        io = FreeFile()
        Try
            FileOpen(io, fN, OpenMode.Input)
            Input(io, np)
            Input(io, d)
            Input(io, pTitle)
            If np < 0 Or np > 5 Then GoTo errhandler
            For i = 1 To np
                P(i).Read(io)
                If Ier Then GoTo errhandler
            Next i
            Input(io, nc)
            Input(io, d)
            Input(io, cTitle)
            If nc < 0 Or nc > 10 Then GoTo errhandler
            For i = 1 To nc
                C(i).Read(io)
                If Ier Then GoTo errhandler
            Next i
            FileClose(io)
        Catch
            GoTo errhandler
        End Try

        ' The whole file was read, so it replaces the case's particles and components. The counts
        ' become the last slot with a label, as in CaseRead.
        Nparticles = 0
        For i = 1 To 5
            Particle(i).CopyFrom(P(i))
            If Particle(i).Plab <> "" Then Nparticles = i
        Next i
        Ncomponents = 0
        For i = 1 To 10
            Component(i).CopyFrom(C(i))
            If Component(i).Clab <> "" Then Ncomponents = i
        Next i
        ParticleTitle = pTitle
        ComponentTitle = cTitle
        Particle(0).Plab = "Flow"
        Header.ParticleFile = ExtractFile(fN)
        SaveUsed()
        HasRun = False
        Exit Sub

errhandler:
        FileClose(io)
        MsgBox("Error reading particle file: " & fN)
        Ier = True
    End Sub

    ''' <summary>
    ''' Writes the particle and component sections exactly as CaseSave writes them: count, label
    ''' and title, then one record per particle or component.
    ''' </summary>
    Public Sub SaveParticleFile(ByVal fN As String)
        Dim i As Integer, io As Integer
        Ier = False
        io = FreeFile()
        Try
            FileOpen(io, fN, OpenMode.Output)
            WriteLine(io, Nparticles, "Particles", ParticleTitle)
            For i = 1 To Nparticles
                Particle(i).Save(io)
            Next
            WriteLine(io, Ncomponents, "Components", ComponentTitle)
            For i = 1 To Ncomponents
                Component(i).Save(io)
            Next
            FileClose(io)
            Header.ParticleFile = ExtractFile(fN)
        Catch
            FileClose(io)
            MsgBox("Error writing particle file: " & fN)
            Ier = True
        End Try
    End Sub

#End Region

#Region "Menu Items"

    Private Sub mnuOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOK.Click
        Call SaveValues()
        HasRun = False
        ' Closes only when there are no errors. Otherwise, if PostErrorCancel returns True, the
        ' backup is restored and the form closes. If not, the form stays open for correction.
        If NErrors = 0 And Not Ier Then
            Me.Close()
        ElseIf PostErrorCancel() Then
            CaseBackup(1)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Discards all edits by restoring the case saved on load.
    ''' </summary>
    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        CaseBackup(1)
        Me.Close()
    End Sub

    Private Sub mnuCheck_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCheck.Click
        Dim n As Integer
        SaveValues()
        n = NErrors
        ' A True result restores the backup and closes the form.
        If PostErrorCancel() Then
            CaseBackup(1)
            Me.Close()
        ElseIf n = 0 And Not Ier Then
            MsgBox("Inputs seem OK")
        End If
    End Sub

    Private Sub mnuRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRead.Click
        ReadFile()
        ' Ier reports a cancelled or failed read, so the form is not refilled from it.
        If Ier Then Exit Sub
        AssignValues()
    End Sub

    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSave.Click
        ' Values are stored first so the file gets what is in the boxes now.
        SaveValues()
        If PostErrorCancel() Then Exit Sub
        SaveFile()
        If Ier Then Exit Sub
        AssignValues()
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        GetHelpTopic(Me, hlpTopic)
    End Sub

#End Region

#Region "Controls Changed"

    ''' <summary>
    ''' Recurses into nested containers so text boxes inside sub-panels also get the handler.
    ''' </summary>
    Private Sub HandleTextBoxes(ByVal container As Control)
        Dim ctl As Control
        For Each ctl In container.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler DirectCast(ctl, TextBox).TextChanged, AddressOf OnTextboxChange
            ElseIf ctl.Controls.Count > 0 Then
                Call HandleTextBoxes(ctl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Numeric boxes accept only positive numbers. Boxes tagged "txt" take free text.
    ''' </summary>
    Sub OnTextboxChange(ByVal sender As Object, ByVal e As EventArgs)
        If sender.Tag = "txt" Or sender.ReadOnly Then Exit Sub
        Dim S As String = sender.Text
        If Not VerifyPositive(S) Then sender.Text = ""
    End Sub

#End Region

End Class
