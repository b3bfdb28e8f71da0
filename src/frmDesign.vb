' Finds the scale for one device's sizes or outlet settings that brings the removal percentage of
' a chosen particle or component to a target. On load, the form fills its pick lists from the
' shared case data. RunDesign saves the case and runs the model through frmParent.RunTraced to get
' a starting removal. It then repeats a scale, rerun and re-estimate cycle and logs each pass in
' the grid. At the end the user either keeps the scaled device or restores the saved input. Load
' needs a prior run (HasRun), and each pass reads Device removals after RunTraced.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Public Class frmDesign

    Dim HelpTopic As String = "Run_procedures.htm"

    Private Sub frmDesign_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        Dim Target As Double
        Dim lb As ListBox

        ' The lists are built from device and case data, so nothing is filled until a run has been
        ' made.
        If HasRun = False Then Exit Sub
        Me.dgListDesign.DataSource = Nothing
        Me.dgListDesign.Show()

        lb = lbDevices
        lb.Items.Clear()
        ' Idind maps list order to device indexes, and only devices with IdType below 5 are
        ' offered.
        For I = 1 To Ndev
            If P8Case.Device(Idind(I)).IdType < 5 Then lb.Items.Add(P8Case.Device(Idind(I)).DLab)
        Next I
        If lb.Items.Count > 0 Then lb.SelectedIndex = 0
        If lbDevices.Items.Count = 0 Then
            MsgBox("There are no candidate devices for rescaling.")
            Me.Close()
            Exit Sub
        End If
        lb = Nothing

        lb = lbVariables
        lb.Items.Clear()
        For I = 1 To P8Case.Nparticles
            lb.Items.Add(P8Case.Particle(I).Plab)
        Next I
        For I = 1 To P8Case.Ncomponents
            lb.Items.Add(P8Case.Component(I).Clab)
        Next I
        ' Particles fill positions 0 to Nparticles-1, so index Nparticles selects the first
        ' component.
        lb.SelectedIndex = P8Case.Nparticles
        lb = Nothing

        lb = lbOptions
        lb.Items.Clear()
        lb.Items.Add("Areas & Volumes")
        lb.Items.Add("Volumes")
        lb.Items.Add("Perm Pool Volumes")
        lb.Items.Add("Outlet Capacity")
        lb.SelectedIndex = 0
        lb = Nothing

        lb = lbTarget
        lb.Items.Clear()
        lb.Items.Add("Selected Device")
        lb.Items.Add("Entire Network")
        lb.SelectedIndex = 0
        lb = Nothing

        Target = ToVal(1, Me.tbTarget.Text)
        ' Any target outside (0, 99.99] is replaced by 80 so the box opens with a usable value.
        If Target <= 0.0 Or Target > 99.99 Then Me.tbTarget.Text = "80"

    End Sub

    Private Sub btnHelp_Click(sender As Object, e As System.EventArgs) Handles btnHelp.Click
        GetHelpTopic(Me, HelpTopic)
    End Sub

    Private Sub btnQuit_Click(sender As Object, e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The scale is tracked as a base-10 exponent. iSavedScaleFactor is the exponent wanted, and
    ''' fSolFactor is the exponent already applied to the device. Each pass multiplies the device
    ''' fields by 10 to the difference, so they always equal the original values times
    ''' 10^iSavedScaleFactor.
    ''' </summary>
    Public Sub RunDesign()

        Dim dr As DataRow
        Dim dt As DataTable
        Dim CompLen As Double
        Const CompTol As Double = 0.1 '                 ' Target close enough: within plus/minus 0.1%
        Dim BackupIndex As Integer

        Dim iSavedScaleFactor As Double
        Dim fSolFactor As Double
        Dim G As Double
        Dim Slope0 As Double
        Dim Slope, G1 As Double
        Dim SlopeL As Double '  left bounds for slope and induced G change
        Dim SlopeB As Double
        Dim G1L As Double
        Dim G1B As Double
        Dim oldG As Double
        Dim Target As Double
        Dim DevIndex, TargetIndex, OptionIndex, VarIndex As Integer
        Dim I, J, N As Integer
        Dim Dev As clsDevice


        Target = 85.0
        BackupIndex = 0
        ' Slot 0 keeps the unscaled input so slot 1 can bring it back if the user declines the
        ' result.
        CaseBackup(BackupIndex) '                 save input
        Target = ToVal(1, Me.tbTarget.Text)
        If Target <= 0.0 Or Target > 99.99 Then
            MsgBox("Invalid Target")
            Exit Sub
        End If
        ' VarIndex is one-based, matching the list order: particles first, then components.
        VarIndex = lbVariables.SelectedIndex + 1
        DevIndex = 0
        For I = 1 To Ndev
            ' The device is found by label match, and DevIndex stays 0 if no label matches.
            If lbDevices.SelectedItem = Device(Idind(I)).DLab Then DevIndex = Idind(I)
        Next I
        If DevIndex = 0 Then
            MsgBox("No Selected Device")
            Exit Sub
        End If
        ' TargetIndex 0 reads the removal from Device(0), the whole-network result, instead of the
        ' selected device.
        If lbTarget.SelectedIndex = 0 Then TargetIndex = DevIndex Else TargetIndex = 0
        OptionIndex = lbOptions.SelectedIndex + 1
        ' Outlet scaling applies only to devices with IdType 0 or 1 that have a nonzero
        ' IdOutletType.
        If OptionIndex = 4 And (P8Case.Device(DevIndex).IdType > 1 Or P8Case.Device(DevIndex).IdOutletType = 0) Then
            MsgBox("Invalid Option. Selected device does not have a specified outlet.")
            Exit Sub
        End If

        dt = New DataTable
        dt.Clear()
        For I = 1 To 5
            dt.Columns.Add()
        Next I
        ' Bound once its columns are there: Mono's grid does not take up columns added later.
        Me.dgListDesign.DataSource = dt
        Me.dgListDesign.Show()
        dr = dt.NewRow
        ' Column headers are hidden, so this first row, frozen below, serves as the header.
        dr(0) = "Iteration"
        dr(1) = " Scale Factor"
        dr(2) = " Removal%"
        dr(3) = " Target%"
        dr(4) = " Convergence"
        dt.Rows.Add(dr)

        With Me.dgListDesign
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Rows(0).Frozen = True
            .Rows(0).DefaultCellStyle.BackColor = Color.WhiteSmoke
            .Rows(0).Selected = False
        End With


        ' The baseline run gives G, the unscaled removal the first step is chosen from.
        frmParent.RunTraced(0)                    ' generate all device removals
        If Ier Then Exit Sub                                        ' end if error

        G = Device(TargetIndex).Removal(VarIndex)
        If OptionIndex = 4 Then
            Slope0 = -0.5 '          start of with 1% change in G for OUTLET CAPACITY only because is is log type variable, so the other options need about 2% (0.5) to be comparable
        Else
            Slope0 = 0.5
        End If
        iSavedScaleFactor = 0.0
        fSolFactor = 0.0

        ' initial slope

        If G >= 99.99 Then
            Slope = -3 * Slope0
        ElseIf G > Target Then
            Slope = -Slope0
        ElseIf G = Target Then
            Slope = 0.0
        Else
            Slope = Slope0
        End If


        ' N starts at -1 so the first logged row is iteration 0 with scale 10^0 = 1.00.
        N = -1                                                              ' go to while, priming equation
        Do While True


            oldG = G
            N = N + 1
            CompLen = Math.Abs(oldG - Target)

            dr = dt.NewRow
            dr(0) = N
            dr(1) = Format(10 ^ iSavedScaleFactor, "0.00")
            dr(2) = Format(oldG, "0.00")
            dr(3) = Format(Target, "0.00")
            dr(4) = Format(CompLen, "0.00")
            dt.Rows.Add(dr)
            Me.dgListDesign.Show()
            If Not (CompLen > CompTol) Then
                Exit Do
            End If

            iSavedScaleFactor = iSavedScaleFactor + Slope           '    new scale factor -adjust slope

            ' The search stops after iteration 10. It also stops when the new exponent equals the
            ' one already applied, meaning the step was zero, and then asks whether to keep the
            ' partial result.
            If N > 10 Or Math.Abs(CompLen) <= 0.0 Or (N > 0 And fSolFactor = iSavedScaleFactor) Then
                If MsgBox("Solution Not Reached. Keep Results?", vbYesNo) = vbNo Then
                    BackupIndex = 1
                    CaseBackup(BackupIndex) '                 restore input
                    HasRun = False
                    Me.dgListDesign.DataSource = Nothing
                    Exit Sub
                End If
                Exit Sub
            End If


            ' While both exponents are zero there is nothing to apply, so the device is left
            ' unchanged.
            If iSavedScaleFactor <> 0.0 Or fSolFactor <> 0.0 Then '    save last scale factor

                ' Example: going from exponent 0 to 0.5 gives G1 = 10^0.5 ≈ 3.16; going next to
                ' 0.3 gives 10^-0.2 ≈ 0.63.
                G1 = 10 ^ (iSavedScaleFactor - fSolFactor)  '    multiplier for new iteration
                fSolFactor = iSavedScaleFactor

                Dev = Device(DevIndex)
                ' For IdType up to 2, option 4 scales the four outlet fields. Option 1 scales the
                ' three areas plus both volumes, option 2 scales both volumes, and option 3 scales
                ' only Vperm.
                If Dev.IdType <= 2 Then
                    If OptionIndex = 4 Then                                         '        outlet capacity
                        Dev.Orifice = Dev.Orifice * G1                               '       geometry storage pourpoint outflow
                        Dev.Tdrain = Dev.Tdrain * G1                               '
                        Dev.Rdiam = Dev.Rdiam * G1
                        Dev.Weir = Dev.Weir * G1
                    Else
                        If OptionIndex = 1 Then '             areas and volumes
                            Dev.Abot = Dev.Abot * G1
                            Dev.Aperm = Dev.Aperm * G1
                            Dev.Aflood = Dev.Aflood * G1
                        End If
                        Dev.Vperm = Dev.Vperm * G1
                        If OptionIndex <> 3 Then Dev.Vflood = Dev.Vflood * G1
                    End If
                Else
                    ' For other types, option 1 scales Sleng on type 3 or every Area on type 4.
                    ' Option 4 scales column 2 of Qo on type 4, and every other combination leaves
                    ' the device unchanged.
                    If OptionIndex = 1 And Dev.IdType = 3 Then
                        Dev.Sleng = Dev.Sleng * G1
                    ElseIf Dev.IdType = 4 Then '          control rates
                        For J = 1 To Dev.Nelev
                            If OptionIndex = 1 Then
                                Dev.Area(J) = Dev.Area(J) * G1
                            Else
                                If OptionIndex = 4 Then Dev.Qo(J, 2) = Dev.Qo(J, 2) * G1
                            End If
                        Next J
                    End If
                End If
                Dev = Nothing

            Else
                fSolFactor = 0.0
            End If


            frmParent.RunTraced(0)              '      return with a new G
            G = Device(TargetIndex).Removal(VarIndex)

            ' Secant step in logit space: the logit change the last step caused is related to that
            ' step through Ratv. The remaining logit gap to the target is then related back
            ' through it to set the next step.
            G1 = rT(G) - rT(oldG)                      '' and the induced change in G

            SlopeB = Ratv(G1, Slope)
            G1 = rT(G) - rT(Target)

            Slope = -Ratv(G1, SlopeB)
            SlopeL = 0.5
            G1L = -0.5
            G1B = MAx(Slope, G1L)
            Slope = MIn(SlopeL, G1B)                                                           ' limit slope to plus/minus 0.5

        Loop ' until solution reached

        If MsgBox("Solution Reached. Keep Results?", vbYesNo) = vbNo Then

            BackupIndex = 1
            CaseBackup(BackupIndex) '                 restore input
            ' Clearing HasRun marks the shown results as no longer matching the restored case.
            HasRun = False
            Me.dgListDesign.DataSource = Nothing
        End If

    End Sub

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        RunDesign()
    End Sub

    ''' <summary>
    ''' rT returns log10(r/(100-r)) after clamping r to [0.001, 99.99], which keeps the log finite
    ''' at 0% and 100%. For example, 80 gives log10(4) ≈ 0.602 and 50 gives 0.
    ''' </summary>
    Public Function rT(ByVal r As Double) As Double
        rT = MAx(r, 0.001)
        rT = MIn(rT, 99.99)
        rT = Math.Log10(rT / (100.0 - rT))
    End Function
End Class
