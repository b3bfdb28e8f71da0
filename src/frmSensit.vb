' Runs a one-at-a-time sensitivity analysis on a model that has already been run, using the chosen
' devices, one output variable, a group of inputs and a percentage increase. For each input in the
' group, XmodiF scales it across every watershed, device or particle, Run recomputes the model,
' Ycalc stores each device's removal and outflow load, and XmodiF is called again with the inverse
' factor to restore the input. Sensit captures base results before any change, reruns the base
' case afterwards, and writes one table per device to the Sensitivity sheet. The form works on
' shared model state (Device, Watershed, Particle, W, HasRun, Ier), and SensitivityMode stays True
' from load until Quit.
Imports Microsoft.Office.Interop.Excel

Public Class frmSensit

    ''' <summary>
    ''' Removal result W(1) per device row and tested-variable column, written by Ycalc after each
    ''' change run and compared with BaseRemove in Sensit; the column is the same j (1 to 38) used
    ''' by XmodiF and varname.
    ''' </summary>
    Dim rP(76, 40) As Double 'WK[1,1-6]
    ''' <summary>
    ''' Outflow load W(4) per device row and tested-variable column, filled alongside rP and
    ''' compared with Base in Sensit.
    ''' </summary>
    Dim cP(76, 40) As Double 'WK[4,1-6]
    ' Impervious fractions held before a clamped change, so the reset call can put them back.
    Dim FimpSaved As New Dictionary(Of clsWatershed, Double())
    ''' <summary>
    ''' Topic passed to GetHelpTopic by the Help button.
    ''' </summary>
    Dim HelpTopic As String = "Run_procedures.htm"

    ''' <summary>
    ''' Fills the three lists; list position i-1 in lbDevices stands for Device(Idind(i)), and
    ''' btnRun_Click reads the selections back through the same mapping, so both loops must keep
    ''' that order.
    ''' </summary>
    Private Sub frmSensit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not HasRun Then Close()
        SensitivityMode = True
        With lbDevices
            .Items.Clear()
            .SelectionMode = SelectionMode.MultiExtended
            For i As Integer = 1 To Ndev
                .Items.Add(Device(Idind(i)).DLab)
                .SetSelected(i - 1, Device(Idind(i)).Used)
            Next i
            ' When no device is marked Used, the first one is selected so a run can start with at
            ' least one device.
            If .SelectedIndex < 0 Then .SelectedIndex = 0
        End With
        With lbVariables
            .Items.Clear()
            For i As Integer = 1 To NVariables
                .Items.Add(VariableName(i))
            Next i
            .SelectedIndex = 0
            ' Single selection, because Sensit reads only SelectedIndex to choose the variable it
            ' reports.
            .SelectionMode = SelectionMode.One
        End With
        With lbOptions
            .Items.Clear()
            .Items.Add("Watersheds")
            .Items.Add("Devices")
            .Items.Add("Watersheds & Devices")
            .Items.Add("Particles")
            .Items.Add("All")
            ' The order of these five entries matters: SelectedIndex+1 indexes jfirst/jlast in
            ' Sensit, e.g. "Particles" gives 4, which tests inputs 26 to 38.
            .SelectedIndex = 0
            .SelectionMode = SelectionMode.One
        End With
        ' Default increase of 25 percent, which Sensit turns into a multiplying factor of 1.25.
        tbChange.Text = "25"
    End Sub

    ''' <summary>
    ''' Stores the user's choices into the shared model flags, rebuilds the variable index, and
    ''' starts the analysis only when that step reports no error.
    ''' </summary>
    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        If Not HasRun Then Exit Sub
        If (lbDevices.SelectedItems.Count = 0) Or (lbVariables.SelectedItems.Count = 0) Then
            MsgBox("You must select at least one device and one variable")
            Exit Sub
        End If
        ' Device Used flags are rewritten from the list in Idind order, matching how the load
        ' handler filled it.
        For i As Integer = 1 To Ndev
            Device(Idind(i)).Used = lbDevices.GetSelected(i - 1)
        Next i
        For i As Integer = 1 To NVariables
            VariableUsed(i) = lbVariables.GetSelected(i - 1)
        Next i
        ' Errors are cleared first so that only problems found by InitializeVariableIndex stop the
        ' run.
        NErrors = 0
        Calcs.InitializeVariableIndex()
        If Ier Or NErrors > 0 Then Exit Sub
        Sensit() 'output goes directly to results sheet--post printing disabled
    End Sub

    ''' <summary>
    ''' Drives the whole analysis: captures base results, perturbs and reruns each input of the
    ''' chosen group, restores it, reruns the base case, then writes the tables.
    ''' </summary>
    Sub Sensit()
        Dim i, j As Integer
        Dim Flag As Boolean
        Dim Base(75) As Double
        Dim BaseRemove(75) As Double
        Dim rng As Range

        '****************************************************************************
        ' a "Run" must have been previously executed before entering Sensit
        '****************************************************************************

        'jfirst/jlast are the first and last variable subscripts tested for each option
        ' modifiables       first column    last column
        ' watershed         1               6
        ' device            7               25
        ' water quality     26              38

        Dim jfirst() As Integer = {0, 1, 7, 1, 26, 1}
        ' Indexed by option number 1 to 5; for example option 3 ("Watersheds & Devices") tests j =
        ' 1 to 25 and option 5 tests every input from 1 to 38. Entry 0 is never used.
        Dim jlast() As Integer = {0, 6, 25, 25, 38, 38}

        ' Labels indexed by the same j as XmodiF's iO, so entry j names the input perturbed in
        ' pass j; entry 0 is a blank placeholder.
        Dim varname() As String = {" ", "watershed area", "imperv fraction", "depression stor", "sweeping freq", 'WK[8,1]
                                "curve number", "wtshd load fac", "bottom area", "perm pool area",
                                "perm pool volume",
                                "flood pool area", "flood pool vol", "drawdown time", "orifice diam",
                                "weir length", "riser length", "riser n holes", "riser hole dia", "infilt rate",
                                "buffer length", "buffer width", "buf side slope", "mannings n", "buffer slope",
                                "buffer max depth", "time of conc", "accumulation rate", "accum decay",
                                "washoff coeff", "washoff expon", "sweeper effic", "imperv runoff c",
                                "perv runoff c", "settling veloc", "1st-order decay", "2nd-order decay",
                                "filtration effic", "storm volume fac", "snow melt coef"}
        ' Any failure while clearing the old sheet is ignored so the analysis still runs.
        Try
            Wko.Sheets("sensitivity").clearcontents()
        Catch
        End Try
        frmParent.txtOutput.Text = Nothing 'clear output text box
        ' A zero or unreadable entry is refused here, because the sensitivity coefficient later
        ' divides by change - 1.
        Dim change As Double = ToVal(1, tbChange.Text)
        If change = 0 Then
            MsgBox("Change % must be > 0")
            Exit Sub
        End If
        ' Percent becomes a multiplier: 25 becomes 1.25, and the restoring call uses 1/1.25 = 0.8.
        change = 1 + change / 100
        ' Variables are numbered from 1, so list index 0 maps to variable 1.
        Dim imodi As Integer = lbVariables.SelectedIndex + 1

        ' Base removal and load come from the earlier Run, so they must be read before any input
        ' is altered.
        For i = IdZero To NdevM 'first save base 1,5 results excl removal only run command
            Device(IdevM(i)).Cload(imodi, OutflowTerm)
            BaseRemove(i) = W(1)
            Base(i) = W(4)
        Next i

        Dim iopt = lbOptions.SelectedIndex + 1
        TraceStep = 0
        Dim lfirst As Integer = jfirst(iopt)
        Dim llast As Integer = jlast(iopt)
        Dim modflag(50) As Boolean
        ' Each pass changes one input only, runs, records and restores it before the next, so the
        ' results for j reflect that input alone.
        For j = lfirst To llast
            XmodiF(j, Flag, change)
            modflag(j) = Flag
            ' When XmodiF reports no positive value was set, the input is neither run nor restored
            ' and modflag keeps its row out of the output.
            If Flag Then
                tbTesting.Text = varname(j)
                Run()
                If Ier Then
                    MsgBox("Fatal Error")
                    ' The input is restored before leaving so the model is not left in its
                    ' perturbed state; HasRun is cleared so another Run is needed.
                    XmodiF(j, Flag, 1 / change) 'reset devices to original values
                    HasRun = False
                    Exit Sub
                End If
                Ycalc(imodi, j)
                ' Multiplying by 1/change undoes the scaling; for clamped impervious fractions
                ' XmodiF restores the saved values instead.
                XmodiF(j, Flag, 1 / change) 'reset devices to original values
            End If
        Next j
        tbTesting.Text = "Repeating Base Run.."
        Calcs.Run() 'get base results again because base run may have been altered by change run

        Dim k As Integer
        tbTesting.Text = "Writing Output..."
        StartSheet("Sensitivity", 1)
        k = 0
        ' Output starts OutputRowStart rows below A1 of the sheet that StartSheet prepared, and k
        ' counts rows down from there.
        rng = Sht.Range("a1").Offset(OutputRowStart, 0)
        ' Each device gets a block: title line, coefficient definition, column headers, the base
        ' row, one row per changed input, and a blank separator row.
        For idev As Integer = IdZero To NdevM
            k += 1
            rng.Offset(k, 0).Value = "SENSITIVITY ANALYSIS FOR VARIABLE: " & VariableName(imodi)
            rng.Offset(k, 4).Value = "Input Increase = " & (change - 1) * 100 & "%,  Device = " & Device(IdevM(idev)).DLab
            k += 1 : rng.Offset(k, 0).Value = "Sensit = Sensitivity Coefficient = % Change in Removal or Load  /  % Change in Input Variable"
            k += 1
            rng.Offset(k, 0).Value = "Input Variable"
            rng.Offset(k, 1).Value = "Removal"
            rng.Offset(k, 2).Value = "Change"
            rng.Offset(k, 3).Value = "Change%"
            rng.Offset(k, 4).Value = "Sensit"
            rng.Offset(k, 5).Value = "OutLoad"
            rng.Offset(k, 6).Value = "Change"
            rng.Offset(k, 7).Value = "Change%"
            rng.Offset(k, 8).Value = "Sensit"
            For j = 1 To 8
                rng.Offset(k, j).HorizontalAlignment = Microsoft.Office.Interop.Excel.Constants.xlRight
            Next j
            k += 1
            rng.Offset(k, 0).Value = "Base Result -->"
            rng.Offset(k, 1).Value = BaseRemove(idev)
            rng.Offset(k, 5).Value = Base(idev)
            For j = jfirst(iopt) To jlast(iopt)
                If modflag(j) Then
                    Dim p As Double = rP(idev, j)
                    Dim c As Double = cP(idev, j)
                    ' Inputs whose change moved neither removal nor load by more than 0.0001 in
                    ' total are left out of the table.
                    Dim del As Double = Math.Abs(p - BaseRemove(idev)) + Math.Abs(c - Base(idev))
                    If del > 0.0001 Then
                        k += 1
                        rng.Offset(k, 0).Value = varname(j)
                        rng.Offset(k, 1).Value = p
                        rng.Offset(k, 2).Value = p - BaseRemove(idev)
                        rng.Offset(k, 3).Value = 100 * Ratv((p - BaseRemove(idev)), BaseRemove(idev))
                        ' Sensitivity coefficient: the same Ratv value shown times 100 in Change%
                        ' is divided by the fractional input change, which is 0.25 at the default
                        ' 25 percent.
                        rng.Offset(k, 4).Value = Ratv((p - BaseRemove(idev)), BaseRemove(idev)) / (change - 1)
                        rng.Offset(k, 5).Value = c
                        rng.Offset(k, 6).Value = c - Base(idev)
                        rng.Offset(k, 7).Value = 100 * Ratv((c - Base(idev)), Base(idev))
                        rng.Offset(k, 8).Value = Ratv((c - Base(idev)), Base(idev)) / (change - 1)
                    End If
                End If
            Next j
            ' Adds one empty row before the next device block.
            k += 1
        Next idev
        rng = Nothing
        tbTesting.Text = "Done"
        ViewSheet("Sensitivity")
    End Sub

    ''' <summary>
    ''' Scales input iO by factO everywhere it occurs and sets iflaG when a positive value was set,
    ''' which Sensit uses to decide whether to run and report that input.
    ''' </summary>
    Sub XmodiF(ByVal iO As Integer, ByRef iflaG As Boolean, ByVal factO As Double)
        'called from Sensit
        'variable value is changed by factO, caller resets to original value by inverting factO
        ' 1 = watershed area
        '2 = impervious fraction
        '3 = depression storage
        '4 = sweeping frequency
        '5 = curve number
        ' 6 = Load Fact
        '7 - Bottom area
        '8 - Permanent Pool Area
        '9 - Permanent Pool Volume
        '10 - Flood Bowl Area
        '11 - Flood Bowl Volume
        '12 - Drawdown Time
        '13 - Orifice Diameter
        '14 - Weir Length
        '15 - Riser Length
        '16 - Riser Perforations
        '17 - Riser Diameter
        '18 - Specific Infiltration Rate
        '19 - Buffer Length
        '20 - Buffer Width
        '21 - Side Slope
        '22 - Mannings N
        '23 - Buffer Slope
        '24 - Buffer Max Depth
        '25 - Storm Time of Conc.
        '26 - Accumulation rate
        '27 - Accumulation decay
        '28 - Washoff coefficient
        '29 - Washoff exponent
        '30 - Sweeping efficiency
        '31 - Impervious RunoffC
        '32 - Pervious RunoffC
        '33 - SettlingVelocity
        '34 - 1st Order Decay
        '35 - 2nd Order Decay
        '36 - Filtration efficiency
        '37 - El-s factor
        '38 - Snowmelt coefficient

        Dim aset, bl, factOr As Double
        Dim wtshd As clsWatershed
        Dim dev As clsDevice
        Dim part As clsParticle
        Dim kk As Integer

        ' Starts False so that an input with nothing positive to change is skipped by Sensit.
        iflaG = False
        If iO <= 6 Then  'watershed variables
            ' Reset once before the loop, not per watershed, so the flag reflects the last value
            ' set.
            aset = 0
            For kk = 1 To Nwat
                wtshd = Watershed(Iwind(kk))
                Select Case iO
                    Case 1 'watershed area
                        wtshd.Warea = wtshd.Warea * factO
                        aset = wtshd.Warea
                    Case 2 'imperv fraction
                        If FimpSaved.ContainsKey(wtshd) Then
                            ' A clamped pair is put back to the values held before the change.
                            wtshd.Fimp(1) = FimpSaved(wtshd)(0)
                            wtshd.Fimp(2) = FimpSaved(wtshd)(1)
                            FimpSaved.Remove(wtshd)
                            aset = wtshd.Fimp(1) + wtshd.Fimp(2)
                        Else
                            Dim f1 As Double = wtshd.Fimp(1)
                            Dim f2 As Double = wtshd.Fimp(2)
                            wtshd.Fimp(1) = wtshd.Fimp(1) * factO
                            wtshd.Fimp(2) = wtshd.Fimp(2) * factO
                            aset = wtshd.Fimp(1) + wtshd.Fimp(2)
                            ' When the scaled fractions plus the indirect part exceed 1, both are
                            ' rescaled to fill exactly 1 - IndirectImperv; e.g. 0.5 and 0.3 with
                            ' 0.1 indirect and factor 1.25 give 0.625 + 0.375 = 1.0, 1.1 in total,
                            ' so they become 0.5625 and 0.3375, with the originals saved for the
                            ' restoring call.
                            If aset + wtshd.IndirectImperv > 1 Then
                                FimpSaved(wtshd) = New Double() {f1, f2}
                                factOr = aset
                                aset = 1 - wtshd.IndirectImperv
                                wtshd.Fimp(1) = wtshd.Fimp(1) * aset / factOr
                                wtshd.Fimp(2) = wtshd.Fimp(2) * aset / factOr
                            End If
                        End If
                    Case 3 'Depression storage
                        wtshd.Depres(1) = wtshd.Depres(1) * factO
                        wtshd.Depres(2) = wtshd.Depres(2) * factO
                        aset = wtshd.Depres(1) + wtshd.Depres(2)
                    Case 4 'Sweeping frequency
                        wtshd.SwFreq = wtshd.SwFreq * factO
                        aset = wtshd.SwFreq
                    Case 5 'Curve Number
                        ' Scales the retention term 1000/CN - 10 rather than CN itself, so the
                        ' inverse factor restores it exactly: CN 80 gives 2.5, divided by 1.25
                        ' gives 2 and CN 83.33; the restoring call turns 2 back into 2.5 and CN
                        ' 80. Watersheds with CN at or below 10 are left unchanged.
                        If wtshd.Cnperv > 10 Then
                            bl = (1000 / wtshd.Cnperv - 10) / factO
                            wtshd.Cnperv = 1000 / (bl + 10)
                            aset = wtshd.Cnperv
                        End If
                    Case 6 'Load factor
                        wtshd.Fqual(1) = wtshd.Fqual(1) * factO
                        aset = wtshd.Fqual(1)
                End Select
                If aset > 0 Then iflaG = True
                wtshd = Nothing
            Next kk
        ElseIf iO <= 25 Then  'Devices
            aset = 0
            For kk = 1 To NdevM
                dev = Device(IdevM(kk))
                ' Buffer inputs 19 to 24 are applied only to devices whose IdType is 3; other
                ' inputs apply to every device in the IdevM list.
                If Not ((iO > 18 And iO < 25) And dev.IdType <> 3) Then
                    Select Case iO
                        Case 7  'bottom area
                            dev.Abot = dev.Abot * factO
                            aset = dev.Abot
                        Case 8 'permanent pool area
                            dev.Aperm = dev.Aperm * factO
                            aset = dev.Aperm
                        Case 9 'permanent pool volume
                            dev.Vperm = dev.Vperm * factO
                            aset = dev.Vperm
                        Case 10 'Flood bowl area
                            dev.Aflood = dev.Aflood * factO
                            aset = dev.Aflood
                        Case 11 'flood bowl volume
                            dev.Vflood = dev.Vflood * factO
                            aset = dev.Vflood
                        Case 12 'drawdown time
                            dev.Tdrain = dev.Tdrain * factO
                            aset = dev.Tdrain
                        Case 13 'orifice diam
                            dev.Orifice = dev.Orifice * factO
                            aset = dev.Orifice
                        Case 14 ' weir length
                            dev.Weir = dev.Weir * factO
                            aset = dev.Weir
                        Case 15 'riser length
                            dev.Rleng = dev.Rleng * factO
                            aset = dev.Rleng
                        Case 16 'number of riser perforations
                            dev.Rholes = dev.Rholes * factO
                            aset = dev.Rholes
                        Case 17 'riser perforation diameter
                            dev.Rdiam = dev.Rdiam * factO
                            aset = dev.Rdiam
                        Case 18 'specific infiltration rate
                            dev.Rinf = dev.Rinf * factO
                            aset = dev.Rinf
                        Case 19 'buffer length
                            dev.Sleng = dev.Sleng * factO
                            aset = dev.Sleng
                        Case 20 'buffer width
                            dev.Bwidth = dev.Bwidth * factO
                            aset = dev.Bwidth
                        Case 21 'buffer side slope
                            dev.Sidesl = dev.Sidesl * factO
                            aset = dev.Sidesl
                        Case 22 'mannings n
                            dev.Devn = dev.Devn * factO
                            aset = dev.Devn
                        Case 23 'slope
                            dev.Slope = dev.Slope * factO
                            aset = dev.Slope
                        Case 24 'zmax
                            dev.Zmax = dev.Zmax * factO
                            aset = dev.Zmax
                        Case 25 'tstore
                            dev.Tstore = dev.Tstore * factO
                            aset = dev.Tstore
                    End Select
                End If
                If aset > 0 Then iflaG = True
                dev = Nothing
            Next kk
        ElseIf iO <= 36 Then  'water quality variables
            ' Inputs 26 to 36 are scaled in every particle.
            For kk = 1 To Nparticles
                part = Particle(kk)
                Select Case iO
                    Case 26 'accumulation rate
                        part.Wacc = part.Wacc * factO
                        aset = part.Wacc
                    Case 27 'accumulation decay
                        part.Kacc = part.Kacc * factO
                        aset = part.Kacc
                    Case 28 'washoff coefficient
                        part.Kwash = part.Kwash * factO
                        aset = part.Kwash
                    Case 29 'washoff exponent
                        part.Washpo = part.Washpo * factO
                        aset = part.Washpo
                    Case 30 'sweeping efficiency
                        part.Sweepef = part.Sweepef * factO
                        aset = part.Sweepef
                    Case 31 'impervious runoff coeff
                        part.Cimp = part.Cimp * factO
                        aset = part.Cimp
                    Case 32 'pervious runoff coeff
                        part.Cper = part.Cper * factO
                        aset = part.Cper
                    Case 33 'settling velocity
                        part.Veloc = part.Veloc * factO
                        aset = part.Veloc
                    Case 34 'first-order decay
                        part.Dec1 = part.Dec1 * factO
                        aset = part.Dec1
                    Case 35 'second-order decay
                        part.Dec2 = part.Dec2 * factO
                        aset = part.Dec2
                    Case 36 'filtration efficiency
                        ' Filtration efficiency changes nothing and leaves aset at 0, so the flag
                        ' stays False and Sensit skips this input.
                        aset = 0
                End Select
                If aset > 0 Then iflaG = True
                part = Nothing
            Next kk
        Else  'storm volume and snowmelt variables
            ' Inputs 37 and 38 are single values in Header and EtSnow rather than per-item lists.
            If iO = 37 Then 'storm volume factor
                Header.Facv = Header.Facv * factO
                aset = Header.Facv
                If aset > 0 Then iflaG = True
            ElseIf iO = 38 Then 'snowmelt coeff
                EtSnow.Smcoef = EtSnow.Smcoef * factO
                aset = EtSnow.Smcoef
                If aset > 0 Then iflaG = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads removal W(1) and outflow load W(4) for variable jP from each device through the same
    ''' Cload call used for the base results, so base and change results compare like for like.
    ''' </summary>
    Sub Ycalc(ByVal jP As Integer, ByVal j As Integer)
        For i As Integer = IdZero To NdevM
            Device(IdevM(i)).Cload(jP, OutflowTerm)
            rP(i, j) = W(1)
            cP(i, j) = W(4)
        Next i
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        GetHelpTopic(Me, HelpTopic)
    End Sub

    ''' <summary>
    ''' Clearing HasRun and SensitivityMode means a new model run is needed before this form can be
    ''' used again, and UpdateMenu refreshes the parent menu to match.
    ''' </summary>
    Private Sub btnQuit_Click(sender As Object, e As EventArgs) Handles btnQuit.Click
        SensitivityMode = False
        HasRun = False
        frmParent.UpdateMenu()
        Close()
    End Sub

End Class
