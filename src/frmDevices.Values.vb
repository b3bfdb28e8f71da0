' Shows one stormwater device from the shared P8Case at a time and writes edits back to it.
' AssignValues copies P8Case.Device(Idev) into the working object DeviceSelected, fills every
' control from it, then calls ShowPanels. SaveValues reads back the combos, the name and only the
' fields for the chosen device type, then copies DeviceSelected into the case slot. ShowPanels
' brings one type panel on screen and parks the rest far outside the form. The list, add,
' duplicate, delete and clear handlers each change the case or Idev, then call UpdateCombos and
' AssignValues; OK and Check save first and then run P8Case.CheckDevices.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmDevices
    Inherits System.Windows.Forms.Form

    Private Sub AssignValues()
        ' DeviceSelected is a working copy, so edits stay out of the case until SaveValues copies
        ' it back. DeviceSave takes a second copy of the same state.
        DeviceSelected.Copyfrom(P8Case.Device(Idev))
        DeviceSave.Copyfrom(DeviceSelected)


        With DeviceSelected
            ' Each outflow combo index equals the stored Jo value: Jo(1) is the infiltration
            ' route, Jo(2) the normal route and Jo(3) the spillway route. Setting these raises the
            ' outflow handlers below, which write the same values back into Jo.
            cmbOutflowNormal.SelectedIndex = .Jo(2)
            cmbOutflowSpillway.SelectedIndex = .Jo(3)
            cmbOutflowInfilt.SelectedIndex = .Jo(1)

            ' Setting the type index raises cmbDevicetype_SelectedIndexChanged, which updates
            ' IdType and calls ShowPanels before the remaining fields are filled.
            CmbDeviceType.SelectedIndex = .IdType
            cmbOutletType.SelectedIndex = .IdOutletType
            cmbSwaleType.SelectedIndex = MAx(0, .SwaleType)
            txtDeviceName.Text = .DLab

            ' Several boxes show one field: Ebase feeds four elevation boxes, Rinf three rate
            ' boxes and Tstore three boxes. SaveValues reads back only the box that belongs to the
            ' current type, so the other copies are for display only.
            txtPondBottomArea.Text = CStr(.Abot)
            txtPondBottomElev.Text = CStr(.Ebase)
            txtSwaleBottomElev.Text = CStr(.Ebase)
            txtFlowPathLength.Text = CStr(.Sleng)
            txtFlowPathSlope.Text = CStr(.Slope)
            txtWidth.Text = CStr(.Bwidth)
            txtSideSlope.Text = CStr(.Sidesl)
            txtRiserHoles.Text = CStr(.Rholes)
            txtRiserHoleDiameter.Text = CStr(.Rdiam)
            txtRiserHeight.Text = CStr(.Rleng)
            txtRiserOrifCoef.Text = CStr(.Corif)
            txtMaxDepth.Text = CStr(.Zmax)
            txtManningsN.Text = CStr(.Devn)
            txtVoidVolume.Text = CStr(.Pvoid)
            txtInfiltBottomElev.Text = CStr(.Ebase)
            ' Vflood is assigned here without CStr, which Option Strict Off allows through
            ' implicit conversion. Abot and Aflood below are assigned the same way.
            txtStoragePoolVolume.Text = .Vflood
            txtSwaleInfiltRate.Text = CStr(.Rinf)
            txtInfiltInfiltRate.Text = CStr(.Rinf)
            txtFloodInfilt.Text = CStr(.Rinf)
            txtPermInfilt.Text = CStr(.Wpinf)
            txtInfiltBottomArea.Text = .Abot
            txtStoragePoolArea.Text = .Aflood
            txtOverflowElev.Text = CStr(.Ebase)
            txtPipeTOC.Text = CStr(.Tstore)
            txtAquiferTOC.Text = CStr(.Tstore)
            txtSplitTOC.Text = CStr(.Tstore)
            txtPermArea.Text = CStr(.Aperm)
            txtPermVolume.Text = CStr(.Vperm)
            txtFloodArea.Text = CStr(.Aflood)
            txtFloodVolume.Text = CStr(.Vflood)
            txtOrificeDiam.Text = CStr(.Orifice)
            txtOrificeCoef.Text = CStr(.Corif)
            txtWeirLength.Text = CStr(.Weir)
            txtWeirCoef.Text = CStr(.Cweir)
            txtDrawdownTime.Text = CStr(.Tdrain)
            txtParticleScale.Text = CStr(.Enhance)


            ' The twelve-row general table takes elevation from Elev, area from Area and three
            ' outflow columns from Qo. Qo column 1 feeds the I_ boxes, column 3 the S_ boxes and
            ' column 2 the N_ boxes, the same mapping SaveValues uses.
            E_1.Text = CStr(.Elev(1))
            E_2.Text = CStr(.Elev(2))
            E_3.Text = CStr(.Elev(3))
            E_4.Text = CStr(.Elev(4))
            E_5.Text = CStr(.Elev(5))
            E_6.Text = CStr(.Elev(6))
            E_7.Text = CStr(.Elev(7))
            E_8.Text = CStr(.Elev(8))
            E_9.Text = CStr(.Elev(9))
            E_10.Text = CStr(.Elev(10))
            E_11.Text = CStr(.Elev(11))
            E_12.Text = CStr(.Elev(12))

            A_1.Text = CStr(.Area(1))
            A_2.Text = CStr(.Area(2))
            A_3.Text = CStr(.Area(3))
            A_4.Text = CStr(.Area(4))
            A_5.Text = CStr(.Area(5))
            A_6.Text = CStr(.Area(6))
            A_7.Text = CStr(.Area(7))
            A_8.Text = CStr(.Area(8))
            A_9.Text = CStr(.Area(9))
            A_10.Text = CStr(.Area(10))
            A_11.Text = CStr(.Area(11))
            A_12.Text = CStr(.Area(12))

            I_1.Text = CStr(.Qo(1, 1))
            I_2.Text = CStr(.Qo(2, 1))
            I_3.Text = CStr(.Qo(3, 1))
            I_4.Text = CStr(.Qo(4, 1))
            I_5.Text = CStr(.Qo(5, 1))
            I_6.Text = CStr(.Qo(6, 1))
            I_7.Text = CStr(.Qo(7, 1))
            I_8.Text = CStr(.Qo(8, 1))
            I_9.Text = CStr(.Qo(9, 1))
            I_10.Text = CStr(.Qo(10, 1))
            I_11.Text = CStr(.Qo(11, 1))
            I_12.Text = CStr(.Qo(12, 1))

            S_1.Text = CStr(.Qo(1, 3))
            S_2.Text = CStr(.Qo(2, 3))
            S_3.Text = CStr(.Qo(3, 3))
            S_4.Text = CStr(.Qo(4, 3))
            S_5.Text = CStr(.Qo(5, 3))
            S_6.Text = CStr(.Qo(6, 3))
            S_7.Text = CStr(.Qo(7, 3))
            S_8.Text = CStr(.Qo(8, 3))
            S_9.Text = CStr(.Qo(9, 3))
            S_10.Text = CStr(.Qo(10, 3))
            S_11.Text = CStr(.Qo(11, 3))
            S_12.Text = CStr(.Qo(12, 3))

            N_1.Text = CStr(.Qo(1, 2))
            N_2.Text = CStr(.Qo(2, 2))
            N_3.Text = CStr(.Qo(3, 2))
            N_4.Text = CStr(.Qo(4, 2))
            N_5.Text = CStr(.Qo(5, 2))
            N_6.Text = CStr(.Qo(6, 2))
            N_7.Text = CStr(.Qo(7, 2))
            N_8.Text = CStr(.Qo(8, 2))
            N_9.Text = CStr(.Qo(9, 2))
            N_10.Text = CStr(.Qo(10, 2))
            N_11.Text = CStr(.Qo(11, 2))
            N_12.Text = CStr(.Qo(12, 2))
        End With
        ' ShowPanels runs last because it reads the type and outlet combos that were set above.
        ShowPanels()
    End Sub

    ''' <summary>
    ''' Fields that belong to types other than the selected one are left untouched in
    ''' DeviceSelected. Switching a device's type therefore keeps its earlier values for the old
    ''' type.
    ''' </summary>
    Private Sub SaveValues()

        With DeviceSelected
            .IdType = CmbDeviceType.SelectedIndex
            .IdOutletType = cmbOutletType.SelectedIndex
            .SwaleType = cmbSwaleType.SelectedIndex
            .Jo(2) = cmbOutflowNormal.SelectedIndex
            .Jo(3) = cmbOutflowSpillway.SelectedIndex
            .Jo(1) = cmbOutflowInfilt.SelectedIndex
            .DLab = txtDeviceName.Text


            Select Case .IdType
                ' Type 0 has no type-specific inputs, so only the combos, the name and Enhance are
                ' saved.
                Case 0

                Case 1
                    .Ebase = ToVal(1, txtPondBottomElev.Text)
                    .Abot = ToVal(1, txtPondBottomArea.Text)
                    .Aperm = ToVal(1, txtPermArea.Text)
                    .Vperm = ToVal(1, txtPermVolume.Text)
                    .Aflood = ToVal(1, txtFloodArea.Text)
                    .Vflood = ToVal(1, txtFloodVolume.Text)
                    .Wpinf = ToVal(1, txtPermInfilt.Text)
                    .Rinf = ToVal(1, txtFloodInfilt.Text)
                    .Rholes = ToVal(1, txtRiserHoles.Text)
                    .Rleng = ToVal(1, txtRiserHeight.Text)
                    .Rdiam = ToVal(1, txtRiserHoleDiameter.Text)
                    .Orifice = ToVal(1, txtOrificeDiam.Text)
                    ' Corif comes from the orifice box for outlet type 1 and from the riser box
                    ' for type 3. Any other outlet type leaves Corif at its previous value.
                    If .IdOutletType = 1 Then
                        .Corif = ToVal(1, txtOrificeCoef.Text)
                    ElseIf .IdOutletType = 3 Then
                        .Corif = ToVal(1, txtRiserOrifCoef.Text) ' this should be assigned to outlet Type 1 or 3
                    End If
                    .Weir = ToVal(1, txtWeirLength.Text)
                    .Cweir = ToVal(1, txtWeirCoef.Text)
                    .Tdrain = ToVal(1, txtDrawdownTime.Text)
                Case 2
                    .Ebase = ToVal(1, txtInfiltBottomElev.Text)
                    .Rinf = ToVal(1, txtInfiltInfiltRate.Text)
                    .Abot = ToVal(1, txtInfiltBottomArea.Text)
                    .Pvoid = ToVal(1, txtVoidVolume.Text)
                    .Vflood = ToVal(1, txtStoragePoolVolume.Text)
                    .Aflood = ToVal(1, txtStoragePoolArea.Text)
                Case 3
                    .Bwidth = ToVal(1, txtWidth.Text)
                    .Sidesl = ToVal(1, txtSideSlope.Text)
                    .Ebase = ToVal(1, txtSwaleBottomElev.Text)
                    .Sleng = ToVal(1, txtFlowPathLength.Text)
                    .Slope = ToVal(1, txtFlowPathSlope.Text)
                    .Zmax = ToVal(1, txtMaxDepth.Text)
                    .Devn = ToVal(1, txtManningsN.Text)
                    .Rinf = ToVal(1, txtSwaleInfiltRate.Text)
                Case 4
                    ' Saves the general table row by row, with the same Qo column mapping as
                    ' AssignValues.
                    .Elev(1) = ToVal(1, E_1.Text)
                    .Elev(2) = ToVal(1, E_2.Text)
                    .Elev(3) = ToVal(1, E_3.Text)
                    .Elev(4) = ToVal(1, E_4.Text)
                    .Elev(5) = ToVal(1, E_5.Text)
                    .Elev(6) = ToVal(1, E_6.Text)
                    .Elev(7) = ToVal(1, E_7.Text)
                    .Elev(8) = ToVal(1, E_8.Text)
                    .Elev(9) = ToVal(1, E_9.Text)
                    .Elev(10) = ToVal(1, E_10.Text)
                    .Elev(11) = ToVal(1, E_11.Text)
                    .Elev(12) = ToVal(1, E_12.Text)

                    .Area(1) = ToVal(1, A_1.Text)
                    .Area(2) = ToVal(1, A_2.Text)
                    .Area(3) = ToVal(1, A_3.Text)
                    .Area(4) = ToVal(1, A_4.Text)
                    .Area(5) = ToVal(1, A_5.Text)
                    .Area(6) = ToVal(1, A_6.Text)
                    .Area(7) = ToVal(1, A_7.Text)
                    .Area(8) = ToVal(1, A_8.Text)
                    .Area(9) = ToVal(1, A_9.Text)
                    .Area(10) = ToVal(1, A_10.Text)
                    .Area(11) = ToVal(1, A_11.Text)
                    .Area(12) = ToVal(1, A_12.Text)

                    .Qo(1, 1) = ToVal(1, I_1.Text)
                    .Qo(2, 1) = ToVal(1, I_2.Text)
                    .Qo(3, 1) = ToVal(1, I_3.Text)
                    .Qo(4, 1) = ToVal(1, I_4.Text)
                    .Qo(5, 1) = ToVal(1, I_5.Text)
                    .Qo(6, 1) = ToVal(1, I_6.Text)
                    .Qo(7, 1) = ToVal(1, I_7.Text)
                    .Qo(8, 1) = ToVal(1, I_8.Text)
                    .Qo(9, 1) = ToVal(1, I_9.Text)
                    .Qo(10, 1) = ToVal(1, I_10.Text)
                    .Qo(11, 1) = ToVal(1, I_11.Text)
                    .Qo(12, 1) = ToVal(1, I_12.Text)

                    .Qo(1, 3) = ToVal(1, S_1.Text)
                    .Qo(2, 3) = ToVal(1, S_2.Text)
                    .Qo(3, 3) = ToVal(1, S_3.Text)
                    .Qo(4, 3) = ToVal(1, S_4.Text)
                    .Qo(5, 3) = ToVal(1, S_5.Text)
                    .Qo(6, 3) = ToVal(1, S_6.Text)
                    .Qo(7, 3) = ToVal(1, S_7.Text)
                    .Qo(8, 3) = ToVal(1, S_8.Text)
                    .Qo(9, 3) = ToVal(1, S_9.Text)
                    .Qo(10, 3) = ToVal(1, S_10.Text)
                    .Qo(11, 3) = ToVal(1, S_11.Text)
                    .Qo(12, 3) = ToVal(1, S_12.Text)

                    .Qo(1, 2) = ToVal(1, N_1.Text)
                    .Qo(2, 2) = ToVal(1, N_2.Text)
                    .Qo(3, 2) = ToVal(1, N_3.Text)
                    .Qo(4, 2) = ToVal(1, N_4.Text)
                    .Qo(5, 2) = ToVal(1, N_5.Text)
                    .Qo(6, 2) = ToVal(1, N_6.Text)
                    .Qo(7, 2) = ToVal(1, N_7.Text)
                    .Qo(8, 2) = ToVal(1, N_8.Text)
                    .Qo(9, 2) = ToVal(1, N_9.Text)
                    .Qo(10, 2) = ToVal(1, N_10.Text)
                    .Qo(11, 2) = ToVal(1, N_11.Text)
                    .Qo(12, 2) = ToVal(1, N_12.Text)

                Case 5
                    .Tstore = ToVal(1, txtPipeTOC.Text)

                Case 6
                    .Ebase = ToVal(1, txtOverflowElev.Text)
                    .Tstore = ToVal(1, txtSplitTOC.Text)

                Case 7
                    .Tstore = ToVal(1, txtAquiferTOC.Text)
            End Select
            ' Enhance is saved for every type, including types 5 to 7, where ShowPanels disables
            ' its box.
            .Enhance = ToVal(1, txtParticleScale.Text)
        End With
        ' Without this copy, the edits would stay only in DeviceSelected and be overwritten by the
        ' next AssignValues.
        P8Case.Device(Idev).Copyfrom(DeviceSelected)
    End Sub

    ''' <summary>
    ''' Panels are shown by moving them rather than by hiding them. The position good (485,56) holds
    ''' the active type panel, OutletLoc (30,315) holds the pond outlet sub-panel, and Bad
    ''' (2000,2000) parks a panel outside the visible form.
    ''' </summary>
    Private Sub ShowPanels()
        Dim good As Point
        good = New Point
        good.X = 485
        good.Y = 56

        Dim OutletLoc As Point
        OutletLoc = New Point
        OutletLoc.X = 30
        OutletLoc.Y = 315

        Dim Bad As Point
        Bad = New Point
        Bad.X = 2000
        Bad.Y = 2000

        Panel_Swale.Location = Bad
        Panel_Pond.Location = Bad
        Panel_Infilt.Location = Bad
        Panel_Aquifer.Location = Bad
        Panel_Pipe.Location = Bad
        Panel_Splitter.Location = Bad
        Panel_General.Location = Bad

        ' Every outflow combo and the particle box are re-enabled first, so nothing stays disabled
        ' from the previously selected type. The branches below then disable only what the current
        ' type leaves unused.
        cmbOutflowNormal.Visible = True
        cmbOutflowSpillway.Visible = True
        cmbOutflowInfilt.Visible = True
        cmbOutflowNormal.Enabled = True
        cmbOutflowSpillway.Enabled = True
        cmbOutflowInfilt.Enabled = True
        txtParticleScale.Enabled = True

        Select Case CmbDeviceType.SelectedIndex

            ' Type 0 leaves every type panel parked and every combo enabled.
            Case 0

            Case 1
                ' The four outlet sub-panels are repositioned only in this pond branch. All four
                ' are parked first, and then at most one is placed at OutletLoc according to the
                ' outlet type. Outlet type 0 shows none of them.
                Panel_Orifice.Location = Bad
                Panel_Weir.Location = Bad
                Panel_Riser.Location = Bad
                Panel_Drawdown.Location = Bad
                Panel_Pond.Location = good
                Select Case cmbOutletType.SelectedIndex

                    Case 0


                    Case 1
                        Panel_Orifice.Location = OutletLoc
                    Case 2
                        Panel_Weir.Location = OutletLoc
                    Case 3
                        Panel_Riser.Location = OutletLoc
                    Case 4
                        Panel_Drawdown.Location = OutletLoc
                End Select

            Case 2
                ' Infiltration devices have no normal outflow, so that combo is disabled.
                Panel_Infilt.Location = good
                cmbOutflowNormal.Enabled = False
            Case 3
                Panel_Swale.Location = good
                cmbOutflowSpillway.Enabled = False
            Case 4
                Panel_General.Location = good
            Case 5
                ' Type 5 keeps only the normal outflow combo enabled and also disables the
                ' particle scale box.
                Panel_Pipe.Location = good
                cmbOutflowSpillway.Enabled = False
                cmbOutflowInfilt.Enabled = False
                txtParticleScale.Enabled = False
            Case 6
                Panel_Splitter.Location = good
                cmbOutflowInfilt.Enabled = False
                txtParticleScale.Enabled = False
            Case 7
                Panel_Aquifer.Location = good
                cmbOutflowInfilt.Enabled = False
                cmbOutflowSpillway.Enabled = False
                txtParticleScale.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Nothing runs while UpdatingCombos is true, so changes made to the list while it is flagged
    ''' do not save or reload a device.
    ''' </summary>
    Private Sub lstDeviceSelected_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstDeviceSelected.SelectedIndexChanged
        If UpdatingCombos Then
            Exit Sub
        End If
        ' The save must come before Idev changes, or the edits would be written into the newly
        ' selected device. The list index is zero-based and Idev is one-based, so list index 2
        ' selects device 3.
        SaveValues()
        Idev = lstDeviceSelected.SelectedIndex + 1
        UpdateCombos()
        AssignValues()
    End Sub
    Private Sub cmbDevicetype_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbDeviceType.SelectedIndexChanged
        ' IdType is updated at once, so DeviceSelected follows the combo even before the next
        ' save. Unlike the list and outlet handlers, this handler has no UpdatingCombos guard.
        DeviceSelected.IdType = CmbDeviceType.SelectedIndex
        ShowPanels()
    End Sub
    Private Sub cmboutflownormal_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbOutflowNormal.SelectedIndexChanged
        ' The outflow combos write straight into Jo. This also happens while AssignValues sets
        ' them, when the value written is the one just loaded.
        DeviceSelected.Jo(2) = cmbOutflowNormal.SelectedIndex
    End Sub
    Private Sub cmboutflowspillway_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbOutflowSpillway.SelectedIndexChanged
        DeviceSelected.Jo(3) = cmbOutflowSpillway.SelectedIndex
    End Sub
    Private Sub cmboutflowinfilt_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbOutflowInfilt.SelectedIndexChanged
        DeviceSelected.Jo(1) = cmbOutflowInfilt.SelectedIndex
    End Sub
    Private Sub cmboutlettype_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbOutletType.SelectedIndexChanged
        ' The outlet-type handler skips while UpdatingCombos is true, so ShowPanels is not called
        ' for intermediate states.
        If UpdatingCombos Then
            Exit Sub
        End If
        ShowPanels()
    End Sub
    ''' <summary>
    ''' Walks the control tree recursively and attaches OnTextboxChange to every TextBox. A TextBox
    ''' is not searched for child controls. Each call adds another handler, so calling this twice on
    ''' one container makes every box run the check twice.
    ''' </summary>
    Private Sub HandleTextBoxes(ByVal container As System.Windows.Forms.Control)
        Dim ctrl As System.Windows.Forms.Control
        For Each ctrl In container.Controls
            If TypeOf ctrl Is System.Windows.Forms.TextBox Then
                AddHandler CType(ctrl, System.Windows.Forms.TextBox).TextChanged, AddressOf OnTextboxChange
            ElseIf ctrl.Controls.Count > 0 Then
                HandleTextBoxes(ctrl)
            End If
        Next

    End Sub
    Public Sub OnTextboxChange(ByVal sender As Object, ByVal e As EventArgs)
        ' Boxes whose Tag is "txt" skip the check entirely. The properties are late-bound through
        ' Option Strict Off.
        If sender.tag = "txt" Then Exit Sub
        Dim str As String
        With sender
            str = .Text
            ' The box is cleared whenever VerifyPositive returns False. Assigning a different Text
            ' raises TextChanged again, so the handler re-enters with the new text.
            Dim isPositive As Boolean = VerifyPositive(str)
            .Text = str
            If Not isPositive Then
                sender.Text = ""
            End If
        End With


    End Sub

    Private Sub btnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOK.Click
        Dim ostat As Integer
        HasRun = False  'Outputs are erased when any data is changed
        ' The save runs before the check, so CheckDevices sees the values currently on screen.
        ' NErrors is reset so only errors from this check count.
        SaveValues()
        P8Case.NErrors = 0
        P8Case.CheckDevices()

        ' The form closes only when Ier is false and the check found no errors. Otherwise
        ' PostErrorCancel decides the result: True restores through CaseBackup, as Cancel does,
        ' and closes the form, while False leaves the form open for correction.
        If Not Ier And P8Case.NErrors = 0 Then
            Me.Close()
        ElseIf P8Case.PostErrorCancel() Then
            ostat = 1
            P8Case.CaseBackup(ostat)
            P8Case.NErrors = 0
            Me.Close()
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click

        Dim ostat As Integer

        ' On No, nothing changes and the form stays open. On Yes, the case is restored through
        ' CaseBackup with status 1 and the form closes.
        If MsgBox("Cancel all changes and return to menu?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ostat = 1
            P8Case.CaseBackup(ostat)

            P8Case.NErrors = 0
            Me.Close()
        End If
    End Sub

    Private Sub btnDuplicate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDuplicate.Click
        ' Duplication needs at least one device and fewer than 75, so the count reaches at most
        ' 75; for example, 74 becomes 75, and at 75 the click does nothing.
        If P8Case.Ndevices > 0 And P8Case.Ndevices < 75 Then


            ' Saving first means the copy includes edits not yet saved. The copy is taken from
            ' DeviceSelected, and its label is the current name box text plus "-Copy".
            SaveValues()
            P8Case.Ndevices = P8Case.Ndevices + 1
            P8Case.Device(P8Case.Ndevices).Copyfrom(DeviceSelected)
            P8Case.Device(P8Case.Ndevices).DLab = txtDeviceName.Text & "-Copy"
            Idev = P8Case.Ndevices
            UpdateCombos()
            AssignValues()
            HasRun = False
        End If
    End Sub
    Private Sub btnAdd2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAdd2.Click
        SaveValues()
        P8Case.Ndevices = P8Case.Ndevices + 1
        ' The new slot gets a fresh initialised device, labelled from the new count; with 4
        ' devices, the new one becomes DEV_5. Idev then moves to it so it is displayed.
        P8Case.Device(P8Case.Ndevices) = New clsDevice
        P8Case.Device(P8Case.Ndevices).Init()
        P8Case.Device(P8Case.Ndevices).DLab = "DEV_" & P8Case.Ndevices
        Idev = P8Case.Ndevices
        UpdateCombos()
        AssignValues()
        HasRun = False
    End Sub
    Private Sub btnDelete2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDelete2.Click
        ' Deletion needs at least two devices, so one device always remains. Edits on the form are
        ' not saved before the delete.
        If P8Case.Ndevices > 1 Then

            If MsgBox("Delete selected device ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            P8Case.DeleteDevice(Idev)
            ' When the last device is deleted, Idev is clamped to the new count; deleting device 5
            ' of 5 leaves Idev at 4.
            If Idev > P8Case.Ndevices Then Idev = P8Case.Ndevices
            UpdateCombos()
            AssignValues()
            HasRun = False
        End If
    End Sub
    Private Sub btnClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClear.Click
        If MsgBox("Clear inputs for selected device ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Init runs on the case slot rather than on DeviceSelected. AssignValues then reloads
            ' that slot, which discards edits on the form that were not yet saved.
            P8Case.Device(Idev).Init()
            UpdateCombos()
            AssignValues()
            HasRun = False
        End If
    End Sub
    Private Sub btnCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCheck.Click
        P8Case.NErrors = 0
        SaveValues()
        P8Case.CheckDevices()
        Dim ostat As Integer
        ' On success, AssignValues reloads the saved slot, so the form shows the values as stored.
        ' On errors, PostErrorCancel decides whether to restore and close the form or to keep it
        ' open.
        If P8Case.NErrors = 0 Then
            MsgBox("Input values seem OK")
            AssignValues()
        ElseIf P8Case.PostErrorCancel() Then
            ostat = 1
            P8Case.CaseBackup(ostat)
            Me.Close()
        End If
    End Sub
    Private Sub cmbSwaleType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbSwaleType.SelectedIndexChanged
        ' The Manning's n box and its label are shown only for swale type 0.
        If cmbSwaleType.SelectedIndex = 0 Then
            txtManningsN.Visible = True
            lblManningsN.Visible = True
        Else
            txtManningsN.Visible = False
            lblManningsN.Visible = False
        End If
    End Sub
    Private Sub ToolTip2_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PopupEventArgs) Handles ToolTip2.Popup

    End Sub
End Class
