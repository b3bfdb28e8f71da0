''' <summary>
''' Lets the user choose which particles, components, devices, watersheds and terms go into program
''' output, or, when TraceWindow is set, one device to trace hourly. On load, Populate fills each
''' list box from the shared 1-based arrays and preselects items from their Used flags. The Select
''' All and Clear All buttons go through SetAll. OK writes every list's selection back into the Used
''' flags and TermUsed, then validates the result. Ier is left True unless OK passes validation, so
''' a caller can tell a confirmed selection from a cancel or a plain close.
''' </summary>
Public Class frmWindow2
    Private Sub frmWindow2_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The form is shown before the lists are filled, so population happens on a visible
        ' window.
        Me.Show()
        Populate()
        ' Ier starts True, so closing the window any way other than a valid OK counts as not
        ' confirmed.
        Ier = True
        SetTips(Me)
    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        GetHelpTopic(Me, "program_interface.htm")
    End Sub

    Sub Populate()
        Dim i As Integer
        With lbParticles
            .Items.Clear()
            ' The arrays are 1-based while list box indices are 0-based, hence i - 1 throughout.
            For i = 1 To Nparticles
                .Items.Add(Particle(i).Plab)
                ' In trace mode every particle and component is selected even though these lists
                ' are hidden, so OK marks them all Used.
                If Particle(i).Used Or TraceWindow Then .SetSelected(i - 1, True)
            Next i
        End With
        With lbComponents
            .Items.Clear()
            For i = 1 To Ncomponents
                .Items.Add(Component(i).Clab)
                If Component(i).Used Or TraceWindow Then .SetSelected(i - 1, True)
            Next i
        End With
        With lbDevices
            .Items.Clear()
            For i = 1 To Ndevices
                .Items.Add(Device(i).DLab)
                ' In trace mode every device is deselected, and then only the first device is
                ' selected as the default choice.
                If TraceWindow Then
                    .SetSelected(i - 1, False)
                Else
                    If Device(i).Used Then .SetSelected(i - 1, True)
                End If
            Next i
            If TraceWindow Then .SetSelected(0, True)
        End With
        With lbWatersheds
            .Items.Clear()
            For i = 1 To Nwatersheds
                .Items.Add(Watershed(i).Wlab)
                If Watershed(i).Used Then .SetSelected(i - 1, True)
            Next i
        End With
        With lbTerms
            .Items.Clear()
            .SelectionMode = SelectionMode.MultiExtended
            ' The term list has a fixed 15 entries, taken from Mlab(1) to Mlab(15).
            For i = 1 To 15
                .Items.Add(Mlab(i))
                ' In trace mode no term is preselected here; the inflow and outflow terms are
                ' selected further below instead.
                If TermUsed(i) And Not TraceWindow Then .SetSelected(i - 1, True)
            Next i
        End With
        If TraceWindow Then
            lbDevices.SelectionMode = SelectionMode.One
            Text = "Select One Device to be Traced (Hourly Output)"
            ' These selections still count while lbTerms is hidden, because OK reads them into
            ' TermUsed.
            lbTerms.SetSelected(OutflowTerm - 1, True)
            lbTerms.SetSelected(InflowTerm - 1, True)

        Else
            lbDevices.SelectionMode = SelectionMode.MultiExtended
            Text = "Select Items to Be Included in Program Output"
        End If
        lbTerms.Visible = Not TraceWindow
        lbParticles.Visible = Not TraceWindow
        lbComponents.Visible = Not TraceWindow
        lblTerms.Visible = Not TraceWindow
        lblParticles.Visible = Not TraceWindow
        lblComponents.Visible = Not TraceWindow
        lblSelect.Visible = Not TraceWindow
    End Sub

    ''' <summary>
    ''' io is True to select and False to clear every item. Particles, components and terms are left
    ''' alone in trace mode, which keeps the selections Populate forced there.
    ''' </summary>
    Private Sub SetAll(ByVal io As Boolean)
        Dim i, k, n As Integer
        If Not TraceWindow Then
            n = Nparticles
            For i = 1 To n
                lbParticles.SetSelected(i - 1, io)
            Next i
            k = Ncomponents
            For i = 1 To k
                lbComponents.SetSelected(i - 1, io)
            Next i
        End If
        n = Ndevices
        For i = 1 To n
            lbDevices.SetSelected(i - 1, io)
        Next i
        k = Nwatersheds
        For i = 1 To k
            lbWatersheds.SetSelected(i - 1, io)
        Next i
        If Not TraceWindow Then
            For i = 1 To 15
                lbTerms.SetSelected(i - 1, io)
            Next i
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim i, n, k As Integer
        n = Nparticles
        For i = 1 To n
            Particle(i).Used = lbParticles.GetSelected(i - 1)
        Next i
        k = Ncomponents
        For i = 1 To k
            Component(i).Used = lbComponents.GetSelected(i - 1)
        Next i
        n = Ndevices
        For i = 1 To n
            Device(i).Used = lbDevices.GetSelected(i - 1)
        Next i
        k = Nwatersheds
        For i = 1 To k
            Watershed(i).Used = lbWatersheds.GetSelected(i - 1)
        Next i
        For i = 1 To 15
            TermUsed(i) = lbTerms.GetSelected(i - 1)
        Next i
        ' The check below reads NdevM, Nvar and NuTerms after this call.
        InitializeVariableIndex()
        ' If any count is zero the form stays open and Ier stays True; for example, a selection
        ' with devices and terms but no particle or component fails here.
        If NdevM = 0 Or Nvar = 0 Or NuTerms = 0 Then
            MsgBox("You must select at least one device, one particle (or wq component), and one term")
            Me.Show()
        Else
            Ier = False
            Close()
        End If   'selections
    End Sub

    Private Sub btnAbhort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes the form with Ier True, but any Used flags already written by an earlier
        ' failed OK stay as they were set.
        Ier = True
        Me.Close()
    End Sub
    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click
        SetAll(False)
    End Sub
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        SetAll(True)
    End Sub

End Class
