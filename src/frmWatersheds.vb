' A Windows form that edits a shared, 1-based array of watersheds one at a time through a private
' working copy. On load it backs up the case, selects watershed 1, fills the watershed list and
' the two outlet-device combos, and copies the stored values into the controls. Every switch or
' toolbar action first runs SaveValues to push the controls into the working copy and back into
' the array slot at Iwat, then changes Iwat, rebuilds the combos and reloads. The UpdatingCombos
' flag keeps the list's selection event from firing while the list is rebuilt.
Imports VB = Microsoft.VisualBasic

Friend Class frmWatersheds
	Inherits System.Windows.Forms.Form
	Const nboX As Short = 23
    Private UpdatingCombos As Boolean 'flag to avoid combobox retrigger

	Private Iwat As Integer 'watershed currently in the editor
    Private WatershedSelected As New clsWatershed 'current copy of the watershed being edited

    Private hlpTopic As String = "watersheds.htm"
    Private hlpSSHCalib As String = "SLAMM_Calibrations.htm"

	Private Sub frmTribs_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Runs before any editing; Undo and Cancel later call CaseBackup(1) against this state.
		CaseBackup(0)
		NErrors = 0
        Iwat = 1
		UpdateCombos()
		AssignValues()
        ' Handlers are attached only after the first AssignValues, so the initial fill is not
        ' checked; later reloads are.
        HandleTextBoxes(Panel1)
	End Sub

	''' <summary>
	''' Dispatch goes by each button's Text caption, so changing a caption silently disconnects its
	''' case.
	''' </summary>
	Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAdd.Click, btnCancel.Click, btnClear.Click, btnDelete.Click, btnHelp.Click, btnDuplicate.Click, btnOK.Click, btnList.Click, ToolStripButton1.Click
		Dim Button As System.Windows.Forms.ToolStripItem = eventSender
		Select Case Button.Text
			Case "List"
				NErrors = 0
				' Saved first so the check and the listing see the edits that are still only in
				' the controls.
				SaveValues()
				CheckWatersheds()
				ListWatersheds()
				ViewSheet("watersheds")
			Case "Add"
				' At most 250 watersheds; Add at the cap does nothing.
				If Nwatersheds = 250 Then Exit Sub
				' Must precede the change of Iwat, or the current watershed's unsaved edits are
				' lost.
				SaveValues()
				Nwatersheds = Nwatersheds + 1
				Watershed(Nwatersheds) = New clsWatershed
                Watershed(Nwatersheds).Init()
				Iwat = Nwatersheds
				UpdateCombos()
				AssignValues()
			Case "Delete"
				' Only when more than one exists, so at least one watershed always remains.
				If Nwatersheds > 1 Then
					Dim ButtonPressed As MsgBoxResult = MsgBox("Delete Selected Watershed ? ", MsgBoxStyle.YesNo)
					If ButtonPressed = MsgBoxResult.No Then Exit Sub
                    DeleteWatershed(Iwat)
					' Keeps Iwat in range when the last entry was deleted, e.g. Iwat 5 with
					' Nwatersheds now 4 gives Iwat 4.
					If Iwat > Nwatersheds Then Iwat = Nwatersheds
					UpdateCombos()
					AssignValues()
				End If
			Case "Duplicate"
				If Nwatersheds > 0 And Nwatersheds < 250 Then
					SaveValues()
					Nwatersheds = Nwatersheds + 1
                    ' The copy comes from WatershedSelected, just refreshed by SaveValues, into
                    ' the new last slot. Iwat is unchanged, so the editor stays on the original,
                    ' e.g. "Main" yields a new "Main-Copy" entry.
                    Watershed(Nwatersheds).CopyFrom(WatershedSelected)
					Watershed(Nwatersheds).Wlab = txtName.Text & "-Copy"
					UpdateCombos()
					AssignValues()
				End If
			Case "Clear"
                Dim ButtonPressed As MsgBoxResult = MsgBox("Clear All Input Values for Selected Watershed?", MsgBoxStyle.YesNo)
                If ButtonPressed = MsgBoxResult.Yes Then
                    ' Resets the stored watershed, not the working copy; AssignValues then reloads
                    ' the cleared values into the controls.
                    Watershed(Iwat).Init()
                    UpdateCombos()
                    AssignValues()
                    HasRun = False
                End If
			Case "Undo"
				CaseBackup(1)
				' Selection goes back to the first watershed rather than keeping an Iwat that may
				' not fit the restored set.
				Iwat = 1
				UpdateCombos()
				AssignValues()
			Case "Check"
				SaveValues()
				NErrors = 0
				CheckWatersheds()
                If NErrors = 0 Then
                    MsgBox("Inputs seem OK")
                Else
                    ' Check closes without restoring when PostErrorCancel is true, whereas OK
                    ' restores with CaseBackup(1) before closing.
                    If PostErrorCancel() Then Me.Close()
                End If
			Case "Help"
                GetHelpTopic(Me, hlpTopic)
            Case "SSH Calib"
                GetHelpTopic(Me, hlpSSHCalib)
			Case "Cancel"
                Dim ButtonPressed As MsgBoxResult = MsgBox("Ignore all changes and return to menu? ", MsgBoxStyle.YesNo)
                If ButtonPressed = MsgBoxResult.Yes Then
                    CaseBackup(1)
                    Me.Close()
                End If
			Case "OK"
				SaveValues()
				NErrors = 0
				CheckWatersheds()
                If NErrors = 0 Then
                    Me.Close()
                Else
                    If PostErrorCancel() Then
                        CaseBackup(1)
                        Me.Close()
                    End If
                End If
		End Select
	End Sub

    Private Sub lstwatersheds_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles lstWatersheds.SelectedIndexChanged
        ' Rebuilding the list in UpdateCombos raises this event; without the flag it would save
        ' and reload mid-rebuild.
        If UpdatingCombos Then Exit Sub
        SaveValues()
        ' List rows are 0-based and watersheds 1-based: row 0 is watershed 1.
        Iwat = lstWatersheds.SelectedIndex + 1
        UpdateCombos()
        AssignValues()
    End Sub

    Public Sub UpdateCombos()
        'Update Watershed - device combos
        UpdatingCombos = True
        With lstWatersheds
            .Items.Clear()
            For i As Integer = 1 To Nwatersheds
                .Items.Add(Watershed(i).Wlab)
            Next i
            .SelectedIndex = Iwat - 1
        End With


        Dim E As clsDevice
        cmbOutletSurface.Items.Clear()
        cmbOutletPerc.Items.Clear()
        ' Slot 0 is labelled "None", so each combo holds Ndevices + 1 items and a combo index
        ' equals the device number.
        Device(0).DLab = "None"
        For i As Integer = 0 To Ndevices
            E = Device(i)
            cmbOutletSurface.Items.Add(E.DLab)
            cmbOutletPerc.Items.Add(E.DLab)
            E = Nothing
        Next i
        UpdatingCombos = False
    End Sub


	Sub AssignValues()
		'----------------------------------------------------------------
		'populates all the textboxes with infos from watershed structure
		'----------------------------------------------------------------

        WatershedSelected = New clsWatershed
        ' Edits go to this copy; the array slot changes only when SaveValues copies it back.
        WatershedSelected.CopyFrom(Watershed(Iwat))

        With WatershedSelected

            ' A device number beyond Ndevices shows as "None", e.g. Jdev 7 with Ndevices 5 selects
            ' index 0.
            If .Jdev > Ndevices Then
                cmbOutletSurface.SelectedIndex = 0 'no outlet
            Else
                cmbOutletSurface.SelectedIndex = .Jdev
            End If

            If .Jperc > Ndevices Then
                cmbOutletPerc.SelectedIndex = 0
            Else
                cmbOutletPerc.SelectedIndex = .Jperc
            End If

            txtName.Text = .Wlab
            ' Numbers are converted to text implicitly.
            txtArea.Text = .Warea
            txtCN.Text = .Cnperv

            txtIndirectImperv.Text = .IndirectImperv
            txtPScale.Text = .Fqualp

            'Fimp(2,.) = Impervious Runoff Fraction for Not-swept Area
            'Fimp(1,.) = Impervious Runoff Fraction for Swept Area
            txtNotSweptFimp.Text = .Fimp(2)
            txtSweptFimp.Text = .Fimp(1)

            txtNotSweptStorage.Text = .Depres(2)
            txtSweptStorage.Text = .Depres(1)

            'Rcoef(2,.) = Impervious Surface Routing Coefficient for Not-Swept Area
            'Rcoef(1,.) = Impervious Surface Routing Coefficient for Swept Area
            txtNotSweptRCoef.Text = .Rcoef(2)
            txtSweptRCoef.Text = .Rcoef(1)

            'Fqual(1,.) = scale factor for particle effluent loads,vacuum swept area
            'Fqual(2,.) = scale factor for particle effluent loads, non-swept area
            txtNotSweptPScale.Text = .Fqual(2)
            txtSweptPScale.Text = .Fqual(1)

            txtSweepFreq.Text = .SwFreq

            txtSweepStart.Text = .SwStart
            txtSweepStop.Text = .SwStop

            txtSweepEffic.Text = .SwEff

        End With
	End Sub

	Sub SaveValues()
		'----------------------------------------
		'updates watershed structure
		'----------------------------------------

        With WatershedSelected

            ' The combo index is stored directly as the device number, so 0 means no outlet.
            .Jdev = cmbOutletSurface.SelectedIndex
            .Jperc = cmbOutletPerc.SelectedIndex

            .Wlab = txtName.Text
            .Warea = ToVal(1, txtArea.Text)
            .Cnperv = ToVal(1, txtCN.Text)
            ' Only an upper bound is applied here, e.g. 100 is stored as 99.9.
            If .Cnperv > 99.9 Then .Cnperv = 99.9

            .IndirectImperv = ToVal(1, txtIndirectImperv.Text)
            ' Fractions and coefficients below are capped at 1; nothing here raises low values.
            If .IndirectImperv > 1 Then .IndirectImperv = 1

            .Fqualp = ToVal(1, txtPScale.Text)

            '.Fimp(2)=Impervious Runoff Fraction for Not-swept Area
            '.Fimp(1)=Impervious Runoff Fraction for Swept Area
            .Fimp(2) = ToVal(1, txtNotSweptFimp.Text)
            If .Fimp(2) > 1 Then .Fimp(2) = 1

            .Fimp(1) = ToVal(1, txtSweptFimp.Text)
            If .Fimp(1) > 1 Then .Fimp(1) = 1

            .Depres(2) = ToVal(1, txtNotSweptStorage.Text)
            .Depres(1) = ToVal(1, txtSweptStorage.Text)

            '.Rcoef(2)=Impervious Surface Routing Coefficient for Not-Swept Area
            '.Rcoef(1)=Impervious Surface Routing Coefficient for Swept Area
            .Rcoef(2) = ToVal(1, txtNotSweptRCoef.Text)
            If .Rcoef(2) > 1 Then .Rcoef(2) = 1

            .Rcoef(1) = ToVal(1, txtSweptRCoef.Text)
            If .Rcoef(1) > 1 Then .Rcoef(1) = 1

            '.Fqual(1)=scale factor for particle effluent loads,vacuum swept area
            '.Fqual(2)=scale factor for particle effluent loads, non-swept area
            .Fqual(2) = ToVal(1, txtNotSweptPScale.Text)
            .Fqual(1) = ToVal(1, txtSweptPScale.Text)

            .SwFreq = ToVal(1, txtSweepFreq.Text)

            ' Converted from the raw text implicitly rather than through ToVal, then clamped to no
            ' less than 101; e.g. 50 becomes 101.
            .SwStart = txtSweepStart.Text
            If .SwStart < 101 Then .SwStart = 101

            .SwStop = txtSweepStop.Text
            ' Clamped to no more than 1231.
            If .SwStop > 1231 Then .SwStop = 1231

            .SwEff = ToVal(1, txtSweepEffic.Text)

        End With

        ' Any save marks earlier results as not current.
        HasRun = False
        ' This copy back is how edits reach the shared array; all the form's navigation and
        ' toolbar paths go through it.
        Watershed(Iwat).CopyFrom(WatershedSelected)
	End Sub

    ''' <summary>
    ''' Recurses into nested containers so text boxes inside panels also get the handler.
    ''' </summary>
    Private Sub HandleTextBoxes(ByVal container As Control)
        Dim c As Control
        For Each c In container.Controls
            If TypeOf c Is TextBox Then
                AddHandler CType(c, TextBox).TextChanged, AddressOf OnTextboxChange
            Else
                If c.Controls.Count > 0 Then HandleTextBoxes(c)
            End If
        Next c
    End Sub


    Public Sub OnTextboxChange(ByVal sender As Object, ByVal e As EventArgs)
        If sender.tag = "txt" Then Exit Sub 'no verification required - probably a watershed name
        With sender
            ' sender is late-bound, so .Text and .Tag are resolved at run time.
            Dim TextVal As String = .Text
            Dim IsPositive As Boolean = VerifyPositive(TextVal)
            ' VerifyPositive may have rewritten TextVal; writing it back, and clearing it when not
            ' positive, raises TextChanged again and reruns this check on the new text.
            .Text = TextVal
            If Not IsPositive Then .Text = ""
        End With

    End Sub

    Private Sub btnSSHCalib_Click(sender As System.Object, e As System.EventArgs)
        GetHelpTopic(Me, hlpSSHCalib)
    End Sub
End Class
