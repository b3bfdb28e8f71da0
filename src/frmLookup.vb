''' <summary>
''' Sizes a user-chosen device from one design row of the workbook's "Designs" range, runs the
''' model, and reports the device's removal for TSSvar. On load, the device, design and removal
''' lists are filled. Run calls DvLook, which first snapshots the case with CaseBackup(0). It then
''' sums the impervious area draining to the device, overwrites the device's parameters from the
''' design row and calls frmParent.RunTraced. If the run errors, or the user declines to save,
''' CaseBackup(1) restores the snapshot and HasRun is cleared.
''' </summary>
Public Class frmLookup

    Private Sub frmLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Jd, r As Integer
        With lbDevices
            .Items.Clear()
            For Jd = 1 To Ndev
                ' Labels are listed in Idind order, so list position Jd-1 corresponds to
                ' Idind(Jd).
                .Items.Add(Device(Idind(Jd)).DLab)
            Next
            .SelectedIndex = 0
        End With
        With lbDesigns
            .Items.Clear()
            With Wkb.Sheets("designs")
                With .range("Designs").cells(1, 1)
                    r = 1
                    Do While True
                        ' Reading starts at offset 1, below the range's first cell, and stops at
                        ' the first blank cell or after 100 names.
                        If .offset(r, 0).value = "" Then Exit Do
                        lbDesigns.Items.Add(.offset(r, 0).value)
                        r += 1
                        If r > 100 Then Exit Do
                    Loop
                End With
            End With
            .SelectedIndex = 0
        End With
        With lbRemoval
            .Items.Clear()
            ' The order matters: index 0 or 1 selects column 10 or 11 of the design row in DvLook.
            .Items.Add("70%")
            .Items.Add("85%")
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        GetHelpTopic(Me, "Run_Procedures.htm")
    End Sub

    Sub DvLook()

        Dim Jdl, id, Ic, Jc, Jdt, Jt As Integer
        Dim X1, Imarea, Zmax, Slope, Pore, Porz, Devn, Sat, Rain As Double

        CaseBackup(0)

        tbResult.Text = ""

        ' The device is found by its label; if no label matches, Jdt stays 0.
        For Jdl = 1 To Ndev
            If Device(Idind(Jdl)).DLab = lbDevices.SelectedItem Then Jdt = Idind(Jdl)
        Next

        Imarea = 0
        For Jt = 1 To Nwat
            With Watershed(Iwind(Jt))
                ' Each watershed routed to this device adds both impervious fractions times its
                ' area; for example, fractions 0.3 and 0.2 on an area of 10 add 5.
                If .Jdev = Jdt Then Imarea = Imarea + (.Fimp(1) + .Fimp(2)) * .Warea
            End With
        Next

        If Imarea = 0 Then
            MsgBox("There is no impervious area tributary to this device.  Can't continue.")
            Exit Sub
        End If

        With Device(Jdt)
            ' Jo(2) and Jo(3) are read before Init and written back after it, so the device keeps
            ' its links; if one is zero, it takes the other's value.
            Ic = .Jo(2) : Jc = .Jo(3)
            .Init()
            If Ic = 0 Then Ic = Jc
            If Jc = 0 Then Jc = Ic
            .Jo(2) = Ic : .Jo(3) = Jc
            .DLab = lbDevices.SelectedItem
        End With

        ' List index 0 maps to row 2 of the range, matching the load loop that skips the first
        ' row.
        id = lbDesigns.SelectedIndex + 2
        With Wkb.Sheets("Designs").range("Designs")
            Device(Jdt).IdType = CInt(.cells(id, 2).value)
            Sat = .cells(id, 3).value
            Slope = .cells(id, 4).value
            Pore = .cells(id, 5).value
            Rain = .cells(id, 6).value
            Devn = .cells(id, 7).value
            X1 = .cells(id, 8).value
            Zmax = .cells(id, 9).value
            Porz = .cells(id, (10 + lbRemoval.SelectedIndex)).value
        End With

        With Device(Jdt)
            ' Type 1 with a positive Rain value gets flood storage draining over Rain; otherwise
            ' it gets a permanent pool. Both are sized as Imarea*Porz, with volume Sat times that
            ' area.
            Select Case .IdType
                Case 1
                    If Rain > 0 Then
                        .IdOutletType = 4
                        .Aflood = Imarea * Porz
                        .Vflood = Sat * .Aflood
                        .Tdrain = Rain
                        .Abot = .Aflood * X1
                        .Aperm = 0
                        .Vperm = 0
                    Else
                        .IdOutletType = 0
                        .Aperm = Imarea * Porz
                        .Vperm = Sat * .Aperm
                        .Abot = .Aperm * X1
                    End If
                Case 2
                    .Rinf = Pore
                    .Aflood = Imarea * Porz
                    .Abot = .Aflood * X1
                    ' For example, Abot 1, Aflood 2, Rinf 0.5 and Rain 24 give 3*0.5*1 = 1.5.
                    .Vflood = (.Abot + .Aflood) * .Rinf * Rain / 24
                Case 3
                    .Devn = Devn
                    .SwaleType = 0
                    .Zmax = Zmax
                    .Sidesl = 5
                    .Slope = Slope
                    .Rinf = Pore
                    ' Sleng squared is five times the scaled area, and Bwidth is that area divided
                    ' by Sleng, so the length is five times the width.
                    .Sleng = (5 * Imarea * Porz * 43560) ^ 0.5
                    .Bwidth = Imarea * Porz * 43560 / .Sleng
            End Select
        End With

        frmParent.RunTraced(0)

        If Ier = True Then
            MsgBox("Design Lookup failed. Resetting Input Values")
            CaseBackup(1)
            tbResult.Text = ""
            HasRun = False
        Else
            frmParent.ExploreDisplay()
            tbResult.Text = Format(Device(Jdt).Removal(TSSvar), "0.0")
            If MsgBox(" Save Results? ", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                CaseBackup(1)
                tbResult.Text = ""
                HasRun = False
            End If
        End If

    End Sub

    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        DvLook()
    End Sub

End Class
