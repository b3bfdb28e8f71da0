' Models one treatment device in a network of devices. It holds the device's geometry and outlet
' settings, checks them, and builds a rating table of elevation, area, volume and outflow. It then
' routes water and particle mass through the device one time step at a time and sums the results
' into the Dy balance terms used for reporting. Update(id,0) calls GetRoutingTable, which calls
' GetDischargeTable, and then InitOutput. Update(id,2) calls Simulate, which collects upstream
' Qout and CMean, runs VolumeStep, LookupArea and ConcStep, and then UpdateBalances. Simulate adds
' to Qin(2) and Win(,2), so these must be zeroed before each step, as InitializeStep does.
Option Strict Off
Option Explicit On
Public Class clsDevice
    Public DLab As String     'device label
    ''' <summary>
    ''' Drives the branching throughout the class. Types 1 to 4 (detention, storage, swale, general)
    ''' get a rating table and are routed by volume. Types 5 to 7 get Nelev = 0 and go through the
    ''' Tstore branch of Simulate. A value of 0 makes IsValid reject any device that discharges
    ''' here.
    ''' </summary>
    Public IdType As Integer
    ''' <summary>
    ''' Each area/volume pair (Aperm/Vperm, Aflood/Vflood) becomes a layer depth in
    ''' GetDischargeTable of 2*V/(lower area + upper area). For example, Vperm 2 over Abot 1 and
    ''' Aperm 3 gives a depth of 1.
    ''' </summary>
    Public Aperm As Double
    Public Vperm As Double
    Public Abot As Double
    Public Aflood As Double
    Public Vflood As Double
    ''' <summary>
    ''' Used only by outlet type 4, where a row's outflow is 3*Area*H/Tdrain*FlowConvert. It must be
    ''' above 0 for GetOutletType to pick that type.
    ''' </summary>
    Public Tdrain As Double
    ''' <summary>
    ''' In detention and storage rows, Rinf multiplies area outside the permanent pool footprint and
    ''' Wpinf multiplies that footprint; both feed column 1 of Qo.
    ''' </summary>
    Public Rinf As Double
    Public Wpinf As Double
    Public Sleng As Double
    Public Slope As Double
    Public Bwidth As Double
    Public Sidesl As Double
    Public Devn As Double
    ''' <summary>
    ''' Passed as the Category of GetManningsN; 0 uses Devn as a fixed roughness, other values
    ''' compute it from hydraulic radius.
    ''' </summary>
    Public SwaleType As Long
    ''' <summary>
    ''' Swale depth that Elset spreads over rows 2 to 12 of the table.
    ''' </summary>
    Public Zmax As Double
    Public Ebase As Double
    ''' <summary>
    ''' Orifice and Rdiam are squared and divided by 144 in the flow coefficients, and Orifice/12 is
    ''' compared with head to switch the orifice formula.
    ''' </summary>
    Public Orifice As Double
    Public Weir As Double
    ''' <summary>
    ''' For types 5 to 7 only: above 0 it gives exponential storage with rate 2.303/Tstore,
    ''' otherwise inflow passes straight through.
    ''' </summary>
    Public Tstore As Double
    Public Rleng As Double
    Public Rholes As Double
    Public Rdiam As Double
    ''' <summary>
    ''' Init defaults these to 0.6 and 3.3; a zero product with Orifice, Weir or the riser values
    ''' stops GetOutletType from choosing that outlet.
    ''' </summary>
    Public Corif As Double
    Public Cweir As Double
    ''' <summary>
    ''' Multiplies the settling and decay loss in both Simulate and UpdateBalances, so the two stay
    ''' consistent; Init sets it to 1.
    ''' </summary>
    Public Enhance As Double
    'component variables
    Public Elev(12) As Double
    ''' <summary>
    ''' Elev, Area and Qo make the rating table, rows 1 to 12 with row 0 left at zero, which IsValid
    ''' reads as the predecessor of row 1.
    ''' </summary>
    Public Area(12) As Double
    ''' <summary>
    ''' Columns 1 to 3 are per-outlet flows held multiplied by FlowConvert (VolumeStep divides it
    ''' back out); column 4 is their sum, filled by GetRoutingTable.
    ''' </summary>
    Public Qo(12, 4) As Double
    ''' <summary>
    ''' Jo(k) is the index of the device receiving outlet k, 0 for none; other devices' Simulate
    ''' matches their own index against it.
    ''' </summary>
    Public Jo(4) As Integer
    Public Itrace As Boolean
    'output variables
    Public Used As Boolean, UsedSaved As Boolean
    ''' <summary>
    ''' 0 none, 1 orifice, 2 weir, 3 riser, 4 drawdown time; chosen by GetOutletType and only set
    ''' for IdType 1.
    ''' </summary>
    Public IdOutletType As Integer
    ''' <summary>
    ''' Count of leading rows whose elevations strictly rise; 0 makes every table lookup return zero
    ''' or skip.
    ''' </summary>
    Public Nelev As Integer
    Public Aread As Double
    ''' <summary>
    ''' Volu(J) is cumulative storage at Elev(J) with Volu(1) = 0; Xsec is filled only for swales
    ''' and feeds VelocityCalc.
    ''' </summary>
    Public Volu(12) As Double, Xsec(12) As Double
    Public Manningsn(12) As Double
    Public Velocity(12) As Double
    Public Elevd As Double
    ''' <summary>
    ''' Qout(1..3) are this step's outlet flows and Qout(4) their total; downstream devices read
    ''' Qout and CMean in their own Simulate.
    ''' </summary>
    Public Qout(4) As Double
    ''' <summary>
    ''' Vzero(k) is the stored volume at which outlet k starts to flow; VolumeStep returns zero flow
    ''' at or below it.
    ''' </summary>
    Public Vzero(3) As Double
    Public Qet As Double
    ''' <summary>
    ''' Volmin is a floor on stored volume, at least 0.000001; at or below it ConcStep treats the
    ''' device as holding no mixing volume.
    ''' </summary>
    Public Pvoid, Volmin As Double
    ''' <summary>
    ''' Elmin starts at 1e10 in InitOutput so the first EMean replaces it; Qomax tracks outlets 2
    ''' and 3 only.
    ''' </summary>
    Public Elmin, Elmax, Qomax As Double
    Public Fwet As Double, Qimax As Double
    ''' <summary>
    ''' VFirst and VLast are the volumes at the start and end of a step and VMean their average;
    ''' AMean and EMean are area and elevation at VMean from LookupArea.
    ''' </summary>
    Public EMean As Double, AMean As Double, VMean As Double, VLast As Double, VFirst As Double
    Public SumEt As Double, SumLoss As Double, MaxVariables As Double = 15
    Public CqwHr(MaxVariables) As Double ' quickflow concs used only for cso storage
    Public CqwDay(MaxVariables) As Double ' quickflow concs used only for cso storage
    ''' <summary>
    ''' Per-particle concentration at step start (CFirst), step end (CLast) and averaged over the
    ''' step (CMean); index 0 is water and stays 0.
    ''' </summary>
    Public CLast(MaxVariables) As Double, CMean(MaxVariables) As Double, CFirst(MaxVariables) As Double
    Public Xmean As Double, Xcv As Double, Xlow As Double, Xhigh As Double, Swt As Double 'xcv, xlow and xhigh used only for cso storage
    ''' <summary>
    ''' Row 0 is water, rows 1..Nparticles particles, higher rows components from CalcComponents.
    ''' Columns used: 1 direct inflow net of Qet, 2 upstream inflow, 3/6/7 outlets 1/2/3, 8 settling
    ''' and decay loss, 14 storage change. FillTerms adds 4/5 as the passed and retained parts of
    ''' outlet 1, 9 total in, 10 routed outflow, 11 unrouted outflow, 12 all out, 13 removed, 15
    ''' residual.
    ''' </summary>
    Public Dy(MaxVariables, 17) As Double ' results summed over internal interval
    Public DyHr(MaxVariables, 17) As Double ' results during this hour
    ''' <summary>
    ''' Holds cumulative Dy at the previous GetHourly call, so DyHr is the increase since then.
    ''' </summary>
    Public DyHrSave(MaxVariables, 17) As Double ' cumulative results during this hour
    Public DyDay(MaxVariables, 17) As Double ' results during this day
    ''' <summary>
    ''' Qin(1) is direct inflow set outside this class; Qin(2) is summed from upstream device
    ''' outflows in Simulate.
    ''' </summary>
    Public Qin(2) As Double            'this hours inflow
    Public Win(5, 2) As Double       'inflows of pollutants
    ''' <summary>
    ''' FWMConc(var, term) is Dy(var, term)/Dy(0, term), set by CalCFWM.
    ''' </summary>
    Public FWMConc(MaxVariables, 15) As Double
    ''' <summary>
    ''' Filled by CStats: 0 current event, 1 event count, 2 overall value, 3 mean, 4 coefficient of
    ''' variation, 5 min, 6 max, 7 to 9 exceedance fractions, 10 to 12 criteria.
    ''' </summary>
    Public CS(20) As Double
    Public Nchoices As Integer = 4
    ''' <summary>
    ''' Nchoices counts the entries after "None", so valid selections are 1 to 4.
    ''' </summary>
    Public Choices() As String = {"None", "Load Reduction %", "Outflow Volume (ac-ft)", "Outflow Load (lbs)", "Outflow Conc (ppm)"}
    ''' <summary>
    ''' Summary values 1 to 21 filled by HydroCalc.
    ''' </summary>
    Public Hydro(21) As Double
    ''' <summary>
    ''' Posts one error through P8Case.PostError for each failed check and returns False if any were
    ''' posted during this call. For some types it also rewrites Jo so that GetDischargeTable and
    ''' Simulate see only the outlets that type uses.
    ''' </summary>
    Public Function IsValid() As Boolean      'check if device is valid & resolve outlets
        Dim J6 As Boolean
        Dim J7 As Boolean
        Dim I As New Integer
        Dim Inc As New Integer
        Dim Q1 As clsDevice
        Dim NError As Integer = 0               'no. of validity errors
        IsValid = True
        ' Recording the error count first lets the test at the end count only errors posted here,
        ' not earlier ones from other devices.
        NError = P8Case.NErrors
        ' Outlets 1 to 3 are checked: discharge to a device with the same label counts as
        ' discharge to itself, and a target with IdType 0 has no routing.
        For Inc = 1 To 3
            J7 = (Jo(Inc) > 0)
            If J7 Then
                Q1 = P8Case.Device(Jo(Inc))
                If Q1.DLab = DLab Then P8Case.PostError(1, DLab & "- Illegal Outflow Device")
                J6 = (Q1.IdType = 0)
                If J6 Then P8Case.PostError(1, DLab & "- Discharges to a device with no assigned type =" & Q1.DLab)
            End If
        Next Inc
        Select Case IdType
            Case 1
                Select Case IdOutletType
                    Case 1
                        ' A zero product catches either factor being zero, so a missing diameter
                        ' or a zero coefficient both fail the check.
                        J6 = (Orifice * Corif = 0)
                        If J6 Then P8Case.PostError(1, DLab & " - Problem with orifice outlet parameters")
                    Case 2
                        J6 = (Cweir * Weir = 0)
                        If J6 Then P8Case.PostError(1, DLab & " - Problem with weir outlet parameters")
                    Case 3
                        J6 = (Corif * Rholes * Rdiam * Rleng = 0)
                        If J6 Then P8Case.PostError(1, DLab & " - Problem with riser outlet parameters")
                    Case 4
                        J6 = Tdrain <= 0
                        If J6 Then P8Case.PostError(1, DLab & " - Drawdown time must be > 0")
                End Select
                J6 = (Aperm + Aflood = 0)
                If J6 Then P8Case.PostError(1, DLab & " - Total area = 0")
                J6 = (Vperm + Vflood = 0)
                If J6 Then P8Case.PostError(1, DLab & " - Total volume = 0")
                J6 = ((Vflood > 0) And (Aflood = 0))
                If J6 Then P8Case.PostError(1, DLab & " - Flood pool volume >0 and area = 0")
                J6 = ((Vperm > 0) And (Aperm = 0))
                If J6 Then P8Case.PostError(1, DLab & " - Permanent pool volume >0 and area = 0")

                ' Area ordering checks are skipped in sensitivity mode, where varied inputs may
                ' break the bottom, permanent and flood order.
                J6 = Not SensitivityMode
                If J6 Then
                    J7 = ((Aperm > 0) And (Aperm < Abot))
                    If J7 Then P8Case.PostError(1, DLab & " - Permanent pool area < bottom area")
                    J6 = ((Aflood > 0) And (Aperm > 0) And (Aflood < Aperm))
                    If J6 Then P8Case.PostError(1, DLab & " - Flood pool area < permanent pool area")
                    J6 = ((Aflood > 0) And (Abot > 0) And (Aflood < Abot))
                    If J6 Then P8Case.PostError(1, DLab & " - Flood pool area < bottom area")
                End If
            Case 2
                ' Storage devices never use outlet 2, so it is cleared before the checks.
                Jo(2) = 0
                J6 = (Vflood <= 0 Or Pvoid <= 0)
                If J6 Then P8Case.PostError(1, DLab & " - No void volume")
                J6 = (Pvoid > 100)
                If J6 Then P8Case.PostError(1, DLab & " - Void fraction > 100%")
                J6 = (Aflood <= 0)
                If J6 Then P8Case.PostError(1, DLab & "- No area")
                J6 = ((SensitivityMode = False) And (Aflood < Abot))
                If J6 Then P8Case.PostError(1, DLab & "- Storage pool area < bottom area")
            Case 3
                J6 = (Sleng * Bwidth = 0)
                If J6 Then P8Case.PostError(1, DLab & " - Swale has no length or no width")
                J6 = (Zmax * Slope <= 0)
                If J6 Then P8Case.PostError(1, DLab & " - Swale has max depth or slope = 0")
                J6 = ((SwaleType = 0) And (Devn <= 0))
                If J6 Then P8Case.PostError(1, DLab & " - Swale manning's n = 0")
                ' A swale's outlet 3 is made to follow outlet 2; GetDischargeTable repeats this.
                Jo(3) = Jo(2)
            Case 4
                ' Finds I, the last filled row. Row 1 is always accepted, and a later row stops
                ' the scan when Area*Elev is 0. With rows 1 to 4 filled and row 5 empty, I = 4,
                ' and I = 1 means no volume.
                I = 1
                For Inc = 1 To 12
                    J6 = ((Inc > 1) And (Area(Inc) * Elev(Inc) = 0))
                    If J6 Then Exit For
                    I = Inc
                Next Inc
                J6 = (I = 1)
                If J6 Then P8Case.PostError(1, DLab & " - General device has no volume")
                J6 = (Area(I) <= 0)
                If J6 Then P8Case.PostError(1, DLab & " - General device has no area")

                ' At Inc = 1 the comparisons read row 0, which is zero, so row 1 can never fail
                ' the ordering tests.
                For Inc = 1 To 12
                    J6 = ((Elev(Inc) > 0) And (Elev(Inc) < Elev(Inc - 1)))
                    If J6 Then P8Case.PostError(1, DLab & " - Elevation not in increasing order")
                    J6 = ((Area(Inc) > 0) And (Area(Inc) < Area(Inc - 1)))
                    If J6 Then P8Case.PostError(1, DLab & " - Area not in increasing order")
                    J6 = ((Area(Inc) <= 0) And (Inc <= I))
                    If J6 Then P8Case.PostError(1, DLab & " - Area = 0 in increment " & CStr(Inc))
                    ' Rows past the elevation table must also carry no area and no outflow, or
                    ' Nelev in GetRoutingTable would cut off data the user entered.
                    J6 = ((Elev(Inc) <= 0) And (Inc > 1))
                    If J6 Then
                        J7 = (Area(Inc) > 0)
                        If J7 Then P8Case.PostError(1, DLab & " - Area > 0 and Elev = 0 in increment " & CStr(Inc))
                        J6 = ((Qo(Inc, 1) > 0) Or (Qo(Inc, 2) > 0) Or (Qo(Inc, 3) > 0))
                        If J6 Then P8Case.PostError(1, DLab & " - Outflow > 0 and Elev = 0 in increment " & CStr(Inc))
                    End If
                Next Inc
            ' Types 5 and 7 keep only outlet 2; type 6 requires outlet 2 and drops outlet 1.
            Case 5
                Jo(1) = 0
                Jo(3) = 0
            Case 6
                J6 = (Jo(2) = 0)
                If J6 Then P8Case.PostError(1, DLab & " - Splitter normal outlet must be routed to another device")
                Jo(1) = 0
            Case 7
                'mark I storm and CSO (for CSLC)
                Jo(1) = 0
                Jo(3) = 0
            Case Else
                'none
        End Select
        J6 = (P8Case.NErrors > NError)
        If J6 Then IsValid = False
    End Function
    ''' <summary>
    ''' Resets inputs to defaults: coefficients 0.6 and 3.3, Enhance 1, Pvoid 100, everything else
    ''' zero and the label "Empty". Output fields such as Volu, Dy and Nelev are left as they were.
    ''' </summary>
    Public Sub Init()
        Dim Inc As New Integer, J As New Integer  'loop counters
        DLab = "Empty"
        IdType = 0
        Abot = 0
        Aperm = 0
        Vperm = 0
        Aflood = 0
        Vflood = 0
        Tdrain = 0
        Rinf = 0
        Wpinf = 0
        Sidesl = 0
        Sleng = 0
        Slope = 0
        Bwidth = 0
        Zmax = 0
        Devn = 0
        SwaleType = 0
        Ebase = 0
        Rholes = 0
        Orifice = 0
        Weir = 0
        Tstore = 0
        Rleng = 0
        Rdiam = 0
        IdOutletType = 0
        Corif = 0.6
        Cweir = 3.3
        Enhance = 1
        Pvoid = 100
        For Inc = 1 To 12
            Elev(Inc) = 0
            Area(Inc) = 0
            ' Jo is cleared on every row pass; only the first pass matters.
            For J = 1 To 3
                Qo(Inc, J) = 0
                Jo(J) = 0
            Next J
        Next Inc
        Itrace = False
        Used = True
        UsedSaved = True
    End Sub
    ''' <summary>
    ''' Copies the input fields and rating-table entries from x but not derived or output state
    ''' (Volu, Xsec, Nelev, Vzero, Dy, concentrations). Call GetRoutingTable afterwards before
    ''' routing the copy.
    ''' </summary>
    Public Sub Copyfrom(ByVal x As clsDevice)
        Dim I As New Integer, J As New Integer
        With x
            DLab = .DLab
            IdType = .IdType
            Abot = .Abot
            Aperm = .Aperm
            Vperm = .Vperm
            Aflood = .Aflood
            Vflood = .Vflood
            Tdrain = .Tdrain
            Rinf = .Rinf
            Wpinf = .Wpinf
            Sidesl = .Sidesl
            Sleng = .Sleng
            Slope = .Slope
            Bwidth = .Bwidth
            Zmax = .Zmax
            Devn = .Devn
            SwaleType = .SwaleType
            Ebase = .Ebase
            Orifice = .Orifice
            Weir = .Weir
            Tstore = .Tstore
            Rholes = .Rholes
            Rleng = .Rleng
            Rdiam = .Rdiam
            Corif = .Corif
            Cweir = .Cweir
            Enhance = .Enhance
            Pvoid = .Pvoid
            For I = 1 To 12
                Elev(I) = .Elev(I)
                Area(I) = .Area(I)
                For J = 1 To 3
                    Qo(I, J) = .Qo(I, J)
                    Jo(J) = .Jo(J)
                Next J
            Next I
            Itrace = .Itrace
            Used = .Used
            UsedSaved = .UsedSaved
            IdOutletType = .IdOutletType
        End With
    End Sub
    ''' <summary>
    ''' Writes fields to file number io in the exact order Read expects; changing either order
    ''' breaks files written by the other.
    ''' </summary>
    Public Sub Save(ByVal io As Integer)
        Dim I As Integer, J As Integer
        Write(io, Trim(DLab))
        Write(io, IdType)
        Write(io, IdOutletType)
        Write(io, Abot)
        Write(io, Aperm)
        Write(io, Vperm)
        Write(io, Aflood)
        Write(io, Vflood)
        Write(io, Tdrain)
        Write(io, Rinf)
        Write(io, Wpinf)
        Write(io, Sidesl)
        Write(io, Sleng)
        Write(io, Slope)
        Write(io, Bwidth)
        Write(io, Zmax)
        Write(io, Devn)
        ' SwaleType is written as a Long so it reads back into the Long field.
        Write(io, CLng(SwaleType))
        Write(io, Ebase)
        Write(io, Rholes)
        Write(io, Rleng)
        Write(io, Orifice)
        Write(io, Weir)
        Write(io, Tstore)
        Write(io, Rdiam)
        Write(io, Corif)
        Write(io, Cweir)
        Write(io, Enhance)
        Write(io, Pvoid)
        For j = 1 To 2
            Write(io, Jo(j))
        Next j
        ' WriteLine ends a record after outlet 3, and each table row ends after its third Qo, so a
        ' file has one line per rating row.
        WriteLine(io, Jo(3))
        For I = 1 To 12
            Write(io, Elev(I))
            Write(io, Area(I))
            For J = 1 To 3
                If J = 3 Then
                    WriteLine(io, Qo(I, J))
                Else
                    Write(io, Qo(I, J))
                End If
            Next J
        Next I
        Write(io, Itrace)
        WriteLine(io, Used)
    End Sub
    ''' <summary>
    ''' Reads a device in Save's order, skipping fields by P8Case.Header.VersionNumber. SwaleType
    ''' appears only after 3.2, Rholes in any version except 3, and Rleng from 3.4. Any read failure
    ''' sets Ier and shows a message, leaving fields read so far in place.
    ''' </summary>
    Public Sub Read(ByVal io As Integer)
        Dim I As New Integer, J As New Integer
        Ier = False
        Try
            Input(io, DLab)
            Input(io, IdType)
            Input(io, IdOutletType)
            Input(io, Abot)
            Input(io, Aperm)
            Input(io, Vperm)
            Input(io, Aflood)
            Input(io, Vflood)
            Input(io, Tdrain)
            Input(io, Rinf)
            Input(io, Wpinf)
            Input(io, Sidesl)
            Input(io, Sleng)
            Input(io, Slope)
            Input(io, Bwidth)
            Input(io, Zmax)
            Input(io, Devn)
            If P8Case.Header.VersionNumber > 3.2 Then Input(io, SwaleType)
            Input(io, Ebase)
            If P8Case.Header.VersionNumber <> 3 Then Input(io, Rholes)
            If P8Case.Header.VersionNumber >= 3.4 Then Input(io, Rleng)
            Input(io, Orifice)
            Input(io, Weir)
            Input(io, Tstore)
            Input(io, Rdiam)
            Input(io, Corif)
            Input(io, Cweir)
            Input(io, Enhance)
            Input(io, Pvoid)
            For j = 1 To 3
                Input(io, Jo(j))
            Next j
            For I = 1 To 12
                Input(io, Elev(I))
                Input(io, Area(I))
                For J = 1 To 3
                    Input(io, Qo(I, J))
                Next J
            Next I
            Input(io, Itrace)
            Input(io, Used)
        Catch
            Ier = True
            MsgBox("Error reading device data")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the running statistics and sets the starting volume before a run. Types up to 4 start
    ''' at the larger of Vzero(2) and Volmin, filled to where outlet 2 begins to flow. LookupArea
    ''' then sets EMean and AMean from that volume.
    ''' </summary>
    Public Sub InitOutput()
        Dim j As Integer, K As Integer
        Qomax = 0.0
        Elmin = 10000000000.0#
        Qimax = 0.0
        Fwet = 0.0
        SumEt = 0.0
        SumLoss = 0.0
        If IdType > 4 Then
            Elmax = 0
        Else
            Elmax = Elev(1)
        End If
        If IdType > 4 Then
            Elmax = 0
            EMean = 0
            AMean = 0
            ' For types above 4, a Tstore of 0 means pass-through with no storage, so the start
            ' volume is 0; otherwise it starts at Volmin.
            If Tstore <= 0 Then
                VLast = 0
            Else
                VLast = Volmin
            End If
        Else
            VLast = MAx(Vzero(2), Volmin)
            LookupArea(VLast)
            If Ier Then Exit Sub
        End If
        ' Index 0 is included so the water row of Dy is cleared along with every particle row.
        For j = 0 To P8Case.Nparticles
            CMean(j) = 0.0
            CLast(j) = 0.0
        Next j
        For j = 0 To P8Case.Nparticles
            For K = 1 To 15
                Dy(j, K) = 0.0
            Next K
        Next j
    End Sub
    ''' <summary>
    ''' Sets AMean and EMean by linear interpolation in the Volu column, clamped to the first and
    ''' last rows. With Volu 0 and 10, Areas 1 and 3, and v = 5, IBsearch gives J = 2, Wt = 0.5 and
    ''' AMean = 2. It does nothing once Ier is set.
    ''' </summary>
    Public Sub LookupArea(ByVal v As Double)
        Dim J As New Integer, Wt As Double

        If Ier Then Exit Sub

        If Nelev <= 0 Then
            AMean = 0
            EMean = 0
        ElseIf v <= Volu(1) Then
            EMean = Elev(1)
            AMean = Area(1)
        ElseIf v >= Volu(Nelev) Then
            EMean = Elev(Nelev)
            AMean = Area(Nelev)
        Else
            J = IBsearch(v, Volu, Nelev)

            ' IBsearch returns 0 when no bracketing row is found, which happens only if Volu is
            ' not increasing; stopping here avoids reading Volu(-1).
            If J = 0 Then
                MsgBox("Error in rating table for device " & DLab)
                Wt = 0
                Ier = True
                Exit Sub
            End If
            Wt = (v - Volu(J - 1)) / (Volu(J) - Volu(J - 1))
            AMean = Wt * Area(J) + (1 - Wt) * Area(J - 1)
            EMean = Wt * Elev(J) + (1 - Wt) * Elev(J - 1)
        End If
    End Sub
    ''' <summary>
    ''' Gives the same interpolation as LookupArea but finds the bracket by linear scan, ignores Ier
    ''' and has no error path.
    ''' </summary>
    Public Sub LookupArea2(ByVal v As Double)
        Dim J As New Integer, Wt As Double
        Dim Inc As Integer
        If Nelev <= 0 Then
            AMean = 0
            EMean = 0
        ElseIf v <= Volu(1) Then
            EMean = Elev(1)
            AMean = Area(1)
        ElseIf v >= Volu(Nelev) Then
            EMean = Elev(Nelev)
            AMean = Area(Nelev)
        Else
            For J = 2 To Nelev
                If v <= Volu(J) Then Exit For
            Next J
            If J > Nelev Then J = Nelev
            Wt = (v - Volu(J - 1)) / (Volu(J) - Volu(J - 1))
            AMean = Wt * Area(J) + (1 - Wt) * Area(J - 1)
            EMean = Wt * Elev(J) + (1 - Wt) * Elev(J - 1)
        End If
    End Sub
    ''' <summary>
    ''' Binary search over xa(1..n) for the index jm with xa(jm-1) &lt;= x &lt;= xa(jm). With xa =
    ''' 0,10,20 and x = 15: jm = 2 fails, jl becomes 3, and jm = 3 is returned. If the loop ends
    ''' without a match, the function returns 0 and sets Ier.
    ''' </summary>
    Public Function IBsearch(ByVal x As Double, ByVal xa() As Double, ByVal n As Integer) As Integer
        Dim jm As Integer, jr As Integer, jl As Integer = 1
        jr = n
        Do
            ' The / gives a Double that converts back to Integer by rounding half to even, so jl 1
            ' and jr 2 give jm 2.
            jm = (jl + jr) / 2
            If x <= xa(jm) Then
                If jm = 1 Or x >= xa(jm - 1) Then
                    IBsearch = jm
                    Exit Function
                Else
                    jr = jm - 1
                End If
            Else
                jl = jm + 1
            End If
        Loop While jl <= jr
        MsgBox("elevation table is not sorted correctly for device " & DLab)
        Ier = True
    End Function
    ''' <summary>
    ''' Interpolates the swale cross-section Xsec at elevation eL, using the same bracketing as
    ''' VolumeCalc, then returns Ratv(Q, section). It returns 0 when there is no table.
    ''' </summary>
    Public Function VelocityCalc(ByVal eL As Double, ByVal Q As Double) As Double
        Dim Area As New Double
        Dim J As New Integer
        Dim W As Double
        If Nelev <= 0 Then
        Else
            If eL <= Elev(1) Then
                Area = Xsec(1)
            Else
                For J = 2 To Nelev
                    If eL <= Elev(J) Then Exit For
                Next J
                If J > Nelev Then
                    Area = Xsec(Nelev)
                Else
                    W = (eL - Elev(J - 1)) / (Elev(J) - Elev(J - 1))
                    Area = (1.0 - W) * Xsec(J - 1) + (W * Xsec(J))
                End If
            End If
            Area = Ratv(Q, Area)
        End If
        VelocityCalc = Area
    End Function
    ''' <summary>
    ''' Interpolates stored volume at elevation eL. Below row 1 it returns Volu(1) and above the top
    ''' row Volu(Nelev). With Elev 100 and 101, Volu 0 and 8, and eL 100.25, W is 0.25 and V is 2.
    ''' </summary>
    Public Function VolumeCalc(ByVal eL As Double) As Double
        Dim V As New Double
        Dim W As Double
        Dim J As New Integer
        V = 0
        If Nelev <= 0 Then
        Else
            If eL <= Elev(1) Then
                V = Volu(1)
            Else
                For J = 2 To Nelev
                    If eL <= Elev(J) Then Exit For
                Next J
                If J > Nelev Then
                    V = Volu(Nelev)
                Else
                    W = (eL - Elev(J - 1)) / (Elev(J) - Elev(J - 1))
                    V = (1.0 - W) * Volu(J - 1) + (W * Volu(J))
                End If
            End If
        End If
        VolumeCalc = V
    End Function
    ''' <summary>
    ''' Same interpolation as VolumeCalc over the Area column; the local variable hides the field,
    ''' so the field is reached through Me.
    ''' </summary>
    Public Function AreaCalc(ByVal eL As Double) As Double
        Dim Area As New Double
        Dim W As Double
        Dim J As New Integer

        Area = 0

        If Nelev <= 0 Then
        Else
            If eL <= Elev(1) Then
                Area = Me.Area(1)
            Else
                For J = 2 To Nelev
                    If eL <= Elev(J) Then Exit For
                Next J
                If J > Nelev Then
                    Area = Me.Area(Nelev)
                Else
                    W = (eL - Elev(J - 1)) / (Elev(J) - Elev(J - 1))
                    Area = (1.0 - W) * Me.Area(J - 1) + (W * Me.Area(J))
                End If
            End If
        End If
        AreaCalc = Area
    End Function
    ''' <summary>
    ''' Builds rows 1 to 12 of Elev, Area and Qo from the type's parameters. The first row sits at
    ''' Ebase, and the remaining rows are placed by Elset with a small first step of Shave. The
    ''' general type (4) keeps the rows the user entered, and types 5 to 7 leave the table cleared.
    ''' Any exception posts an error and sets Ier, which GetRoutingTable checks.
    ''' </summary>
    Public Sub GetDischargeTable()
        Dim Width As New Double, AddA As New Double, At1 As New Double
        Dim At0 As New Double, V As New Double, Slp As New Double
        Dim Area0 As New Double, Qe0 As New Double, Dqd As New Double
        Dim Area1 As New Double, Wpp As New Double, Qe1 As New Double, Q2 As Double
        Dim H As New Double, Qw As New Double, Ah As New Double
        Dim Shave As Double ' storage device height spacing in ft
        Dim A As New Double, Zin As New Double, Htrel As New Double
        Dim J As New Integer, I As New Integer, Pd As New Double
        Dim Sumar As New Double
        Dim C As New Double
        Dim Criser As New Double
        Dim De As Double
        Dim Heff As Double
        Dim R As New Double
        Dim Rh As Double

        Shave = 0.01
        Ier = False
        Try
            If IdType <> 4 Then
                For J = 1 To 12
                    Xsec(J) = 0
                    Elev(J) = 0
                    Area(J) = 0
                    For I = 1 To 3
                        Qo(J, I) = 0
                    Next I
                Next J
            End If
            ' Only storage devices have a void fraction; others hold full volume in every layer.
            If IdType <> 2 Then
                Pvoid = 100
            End If
            Select Case IdType
                Case 1 'detention
                    J = 1
                    Elev(1) = Ebase
                    Area(1) = Abot
                    Qo(1, 1) = Abot * Wpinf * FlowConvert / 12
                    ' Permanent-pool depth from the average-end-area rule: depth =
                    ' 2*Vperm/(Abot+Aperm). With no permanent pool, Pd is 0 and row 2 is not
                    ' added.
                    Sumar = Vperm * 2
                    V = Abot + Aperm
                    Pd = Ratv(Sumar, V)
                    Zin = 0
                    A = Abot
                    Wpp = Ebase
                    If Pd > 0 Then
                        J = J + 1
                        Elev(J) = Pd + Elev(1)
                        Area(J) = Aperm
                        Zin = Aperm
                        A = Aperm
                        Wpp = Elev(J)
                        Qo(J, 1) = Zin * Wpinf * FlowConvert / 12
                    End If
                    Sumar = Vflood * 2
                    V = Aflood + A
                    Pd = Ratv(Sumar, V)
                    ' Without a flood pool the table stops at the permanent pool, and
                    ' GetRoutingTable sees only those rows.
                    If Pd <= 0 Then Exit Sub

                    ' Slp is the area gained per unit height in the flood layer, so areas rise
                    ' linearly from A to Aflood over Pd.
                    Slp = (Aflood - A) / Pd

                    C = 0
                    Ah = 0
                    Criser = 0
                    Select Case IdOutletType
                        Case 0
                            Weir = 0
                            Tdrain = 0
                            Rholes = 0
                            Rdiam = 0
                            Rleng = 0
                            Orifice = 0
                        Case 1 'orifice
                            Weir = 0
                            Tdrain = 0
                            Rholes = 0
                            Rdiam = 0
                            Rleng = 0
                            ' C and Qw are set so that, below the orifice top, the linear branch
                            ' equals C*Sqrt(Orifice/24) at H = Orifice/12, matching the upper
                            ' branch there with no jump in flow.
                            C = Corif * 3.14159 * Orifice ^ 2 / 144 / 4 * System.Math.Sqrt(64.4)
                            Qw = C * System.Math.Sqrt(Orifice / 24)
                        Case 2 'weir flow
                            Ah = Cweir * Weir
                            Tdrain = 0
                            Rholes = 0
                            Rdiam = 0
                            Rleng = 0
                        Case 3 'riser flow  not true weir
                            ' Qw = 1.5*Criser*Rleng^1.5 makes both riser branches equal at H =
                            ' Rleng, where Sqrt(2*H/Rleng-1) is 1.
                            Criser = Corif * 3.14159 * System.Math.Sqrt(64.4) * Rholes * Rdiam ^ 2 / 144 / Rleng
                            Tdrain = 0
                            Qw = 1.5 * Criser * Rleng ^ 1.5
                    End Select
                    ' Places rows J+1 to 12 over depth Pd. With Pd 1 and J 2, De is first 0.1,
                    ' which exceeds Shave 0.01, so De becomes 0.99/9 = 0.11. Rows then sit at H =
                    ' 0.01, 0.12, and so on up to exactly 1.0.
                    Elset(Pd, Shave, Dqd, 12, J)
                    For I = J + 1 To 12
                        H = Shave + (Dqd * (I - J - 1))
                        Elev(I) = Wpp + H
                        Area(I) = A + (Slp * H)

                        Select Case IdOutletType
                            Case 0
                                Qo(I, 2) = 0
                            Case 1 'orifice
                                Htrel = H - Orifice / 12
                                If Htrel >= 0 Then
                                    Qo(I, 2) = C * System.Math.Sqrt(Htrel + Orifice / 24)
                                Else
                                    Qo(I, 2) = Qw * (Elev(I) - Wpp) * 12 / Orifice
                                End If
                            Case 2 'weir/total overflow
                                Qo(I, 2) = Ah * H ^ 1.5
                            Case 3 'riser/hybrid
                                If H > Rleng Then
                                    Qo(I, 2) = Qw * System.Math.Sqrt(2 * H / Rleng - 1)
                                Else
                                    Qo(I, 2) = 1.5 * Criser * H ^ 1.5
                                End If
                            Case 4 'use
                                If Tdrain > 0 Then
                                    Qo(I, 2) = 3 * Area(I) * H / Tdrain * FlowConvert
                                Else
                                    Qo(I, 2) = 0
                                End If
                        End Select
                        ' Column 1 charges Rinf on area outside the permanent pool footprint Zin
                        ' and Wpinf on the footprint itself.
                        Qo(I, 1) = (((Area(I) - Zin) * Rinf) + (Zin * Wpinf)) * FlowConvert / 12
                    Next I
                Case 2 'storage
                    J = 1
                    Elev(1) = Ebase
                    Area(1) = Abot
                    Sumar = Vflood * 2
                    V = Aflood + Abot
                    Pd = Ratv(Sumar, V)
                    ' Ne is 1 here, so rows 2 to 12 span the storage depth, the first at Shave
                    ' above Ebase.
                    Elset(Pd, Shave, Dqd, 12, 1)
                    Slp = (Aflood - Abot) / Pd
                    For I = 2 To 12
                        H = Shave + (Dqd * (I - 2))
                        Elev(I) = Ebase + H
                        Area(I) = Abot + (Slp * H)
                        Qo(I, 1) = (Rinf * Area(I)) / 12 * FlowConvert
                    Next I
                Case 3 'swale
                    Jo(3) = Jo(2)
                    Elev(1) = Ebase
                    ' Swale rows come from a trapezoidal channel: bottom width Bwidth, side slope
                    ' Sidesl and depth H. Plan area grows by 2*Sidesl*Sleng per unit depth, and
                    ' both area terms are divided by 43560.
                    Area(1) = (Sleng * Bwidth) / 43560.0#
                    Slp = (Sleng * 2 * Sidesl) / 43560.0#
                    Elset(Zmax, Shave, Dqd, 12, 1)
                    Manningsn(1) = 0
                    For I = 2 To 12
                        H = Shave + (Dqd * (I - 2))
                        Elev(I) = Ebase + H
                        Area(I) = Area(1) + (Slp * H)
                        Qo(I, 1) = (Rinf * Area(I)) / 12 * FlowConvert


                        At0 = (Bwidth + (Sidesl * H)) * H
                        Xsec(I) = At0
                        Wpp = Bwidth + 2.0# * H * Math.Sqrt(1.0# + Sidesl ^ 2)
                        ' R is hydraulic radius, section area over wetted perimeter, used for
                        ' roughness and Manning's equation. Slope is divided by 100 there.
                        R = Ratv(At0, Wpp)
                        Manningsn(I) = GetManningsN(SwaleType, R, Slope)
                        Qo(I, 2) = Ratv(1.49 * System.Math.Sqrt(Slope / 100) * R ^ 0.6666 * Xsec(I), Manningsn(I))
                    Next I
                Case 4 'general
                Case 6
                Case 7
                    'mark1 CSO storage
            End Select

        Catch
            P8Case.PostError(1, DLab & " - Error in computing discharge table")
            Ier = True

        End Try

    End Sub
    ''' <summary>
    ''' Returns a Manning's n for the swale. Category 0 uses Devn, and 1 is a piecewise line in rh.
    ''' Categories 2 to 6 iterate toward a fixed point using row Category-2 of B, and 7 and 8 are
    ''' power laws in rh. rh at or below 0 returns 0, which Ratv then receives as the divisor.
    ''' </summary>
    Public Function GetManningsN(ByVal Category As Integer, ByVal rh As Double, ByVal sl As Double) As Double
        Dim Rn As New Double, B() As Double = {10, 7.643, 5.601, 4.436, 2.876}
        Dim Toler As Double = 0.001
        Dim Zeta As Double
        Dim Rat As Double
        Dim Newt As Long
        Dim N As Double, Xf As Double, Vf1, Xz As Double
        Dim M As Double, Un, Vf2 As Double
        Dim X As Double
        Zeta = 0.4
        If rh <= 0 Then
            Return (0)
        End If
        Select Case Category
            Case 0
                Rn = Devn
            Case 1
                ' Line from 0.15 at rh = 1/3 down to 0.03 at rh = 1: at rh = 1, 0.15 -
                ' 0.015*(12-4) gives 0.03, so both ends join the flat parts.
                If rh < 1 / 3 Then
                    Rn = 0.15
                ElseIf rh > 1 Then
                    Rn = 0.03
                Else
                    Rn = 0.15 + (-0.015 * ((rh * 12 - 4)))
                End If
            Case Is < 7
                If rh = 0 Then Return (Zeta)
                Rn = 0.1
                'iteration loop
                For Newt = 1 To 100
                    Un = 1.49 * (sl / 100) ^ 0.5 * rh ^ 0.6666 / Rn
                    Xf = 20.0#
                    Xz = 0.1
                    X = Un * rh
                    M = MAx(Xz, X)
                    N = MIn(Xf, M)
                    Vf2 = Math.Exp((B(Category - 2) * (0.01329 * (Math.Log(N) ^ 2) - 0.09543 * Math.Log(N) + 0.2971)) - 4.16)


                    Rat = Math.Abs((Vf2 - Rn) / Rn)

                    If (Rat < Toler) Then Exit For

                    Rn = Vf2

                Next Newt
                ' The iterated value is capped at Zeta, 0.4.
                If Rn > Zeta Then Rn = Zeta
            Case 7 ' use Iowa SUDAS definition
                Xz = 0.3
                Xf = 3.3
                ' rh is clamped to 0.3..3.3 before the power law; at rh = 1 this gives 7.53 here
                ' and 1.51 in category 8.
                M = MIn(rh, Xf)
                N = MAx(Xz, M)
                Rn = 7.53 * N ^ -1.7
            Case 8
                Xz = 0.3
                Xf = 3.3
                M = MIn(rh, Xf)
                N = MAx(Xz, M)
                Rn = 1.51 * N ^ -1.7
        End Select
        Return (Rn)
    End Function
    ''' <summary>
    ''' Sets the row spacing De so that Nemax-Ne rows reach Dz. If even spacing exceeds Shave, the
    ''' first row sits at Shave and the rest share Dz-Shave equally. Otherwise Shave is reduced to
    ''' De through ByRef, which changes the caller's first-row height too.
    ''' </summary>
    Public Sub Elset(ByVal Dz As Double, ByRef Shave As Double, ByRef De As Double, ByVal Nemax As Integer, ByVal Ne As Integer)
        De = Dz / (Nemax - Ne)
        If De > Shave Then
            De = (Dz - Shave) / ((Nemax - Ne) - 1)
        Else
            Shave = De
        End If
    End Sub
    ''' <summary>
    ''' Completes the rating table for routing. It counts the rows with rising elevations, sets
    ''' Volmin, fills the total column Qo(,4), and builds cumulative volumes. It also finds each
    ''' outlet's zero-flow volume Vzero. Types 5 and above end with Nelev = 0.
    ''' </summary>
    Public Sub GetRoutingTable()        'create rating table for mass balance 
        Dim J As Integer, Vv As Double, k As Integer
        GetDischargeTable()
        If Ier Then Exit Sub
        If IdType <> 2 Then Pvoid = 100
        Nelev = 0
        If IdType >= 5 Then Exit Sub
        ' Volmin is 1% of the bottom area, or of the first positive area if the bottom is 0.
        Volmin = Area(1) * 0.01

        For J = 2 To 12
            If Volmin = 0 And Area(J) > 0 Then Volmin = 0.01 * Area(J)
            ' The first row whose elevation does not rise ends the table. If all 12 rise, the loop
            ' leaves J at 13 and Nelev is 12.
            If Elev(J) <= Elev(J - 1) Then Exit For
        Next J
        Nelev = J - 1
        If Volmin < 0.000001 Then Volmin = 0.000001
        Volu(1) = 0
        Qo(1, 4) = Qo(1, 1) + Qo(1, 2) + Qo(1, 3)
        For J = 2 To Nelev
            Qo(J, 4) = Qo(J, 1) + Qo(J, 2) + Qo(J, 3)
            ' Trapezoid volume between rows scaled by the void fraction. Areas 1 and 3 over 0.5 of
            ' height with Pvoid 40 add (1+3)*0.4*0.5/2 = 0.4.
            Volu(J) = Volu(J - 1) + (Area(J) + Area(J - 1)) * Pvoid / 100 * (Elev(J) - Elev(J - 1)) / 2
        Next J
        ' Vzero(k) is the volume at the row just below the first row with positive flow in column
        ' k. With no flow at all, it is the top volume, so the outlet stays shut until
        ' overtopping. It never goes below Volmin.
        For k = 1 To 3
            For J = 2 To Nelev
                If Qo(J, k) > 0 Then
                    Vzero(k) = Volu(J - 1)
                    Exit For
                End If
            Next J
            If J > Nelev Then
                Vzero(k) = Volu(Nelev)
            End If
            If Vzero(k) < Volmin Then Vzero(k) = Volmin
        Next k
    End Sub
    ''' <summary>
    ''' io chooses the phase: 0 builds tables and starting state, 1 clears running statistics when
    ''' Keep is set, and 2 routes one step and, when Keep is set, adds it to the balances.
    ''' </summary>
    Public Sub Update(ByVal id As Integer, ByVal io As Integer)
        Dim j As Integer, K As Integer
        Select Case io
            Case 0      'device initialization
                GetRoutingTable()
                InitOutput()
            Case 1      'initialize for routing
                If Keep Then
                    Elmax = Elev(1)
                    Qomax = 0
                    Qimax = 0
                    Elmin = 10000000000.0#
                    Fwet = 0
                    For K = 1 To 15
                        For j = 0 To P8Case.Nparticles
                            Dy(j, K) = 0
                        Next j
                    Next K
                End If
            Case 2
                Simulate(id, 1)

                If Keep Then UpdateBalances()
            Case Else
                'none
        End Select
    End Sub
    ''' <summary>
    ''' Picks the first outlet with complete parameters in a fixed order: orifice, weir, riser, then
    ''' drawdown time. Types other than detention always get 0.
    ''' </summary>
    Public Sub GetOutletType()
        IdOutletType = 0
        If IdType <> 1 Then Exit Sub
        If Corif * Orifice > 0 Then
            IdOutletType = 1
        ElseIf Cweir * Weir > 0 Then
            IdOutletType = 2
        ElseIf Corif * Rleng * Rholes * Rdiam > 0 Then
            IdOutletType = 3
        ElseIf Tdrain > 0 Then
            IdOutletType = 4
        End If
    End Sub
    ''' <summary>
    ''' Adds the current step's rates times Calcs.Deltat to Dy and updates the extremes. It must
    ''' follow Simulate, whose Qout, CMean, VFirst and VLast it reads. Particle removal in column 8
    ''' uses the same expression as Qe in Simulate, times Facs, so types 5 to 7 record none.
    ''' </summary>
    Public Sub UpdateBalances()          'routing step
        Dim I As New Integer, Dv As New Double
        For I = 1 To P8Case.Nparticles
            Dy(I, 1) = Dy(I, 1) + (Win(I, 1) - Qet * CMean(I)) * Calcs.Deltat
            Dy(I, 2) = Dy(I, 2) + Win(I, 2) * Calcs.Deltat
            Dy(I, 3) = Dy(I, 3) + Qout(1) * CMean(I) * Calcs.Deltat
            Dy(I, 6) = Dy(I, 6) + Qout(2) * CMean(I) * Calcs.Deltat
            Dy(I, 7) = Dy(I, 7) + Qout(3) * CMean(I) * Calcs.Deltat
            Dy(I, 8) = Dy(I, 8) + Calcs.Deltat * Facs * CMean(I) * ((AMean * P8Case.Particle(I).Veloc) + VMean * (P8Case.Particle(I).Dec1 + P8Case.Particle(I).Dec2 * CMean(I)) / 24) * Enhance
            ' Column 14 accumulates the change in stored mass, concentration times volume, from
            ' step start to step end.
            Dy(I, 14) = Dy(I, 14) + CLast(I) * VLast - CFirst(I) * VFirst
        Next I
        Dy(0, 1) = Dy(0, 1) + ((Qin(1) - Qet) * Calcs.Deltat)
        Dy(0, 2) = Dy(0, 2) + (Qin(2) * Calcs.Deltat)
        Dy(0, 3) = Dy(0, 3) + (Qout(1) * Calcs.Deltat)
        Dy(0, 6) = Dy(0, 6) + (Qout(2) * Calcs.Deltat)
        Dy(0, 7) = Dy(0, 7) + (Qout(3) * Calcs.Deltat)
        Dy(0, 14) = Dy(0, 14) + VLast - VFirst
        Elmax = MAx(Elmax, EMean)
        Elmin = MIn(Elmin, EMean)
        Qomax = MAx(Qomax, FlowConvert * (Qout(2) + Qout(3)))
        Qimax = MAx(Qimax, FlowConvert * (Qin(1) + Qin(2)))
        ' Wet time counts steps where the mean water level is more than 0.0833 above the base.
        If EMean - Ebase > 0.0833 Then Fwet = Fwet + Calcs.Deltat
    End Sub
    ''' <summary>
    ''' Routes one step for device id. It sums upstream outflows into Qin(2) and Win(,2), solves the
    ''' end volume and outlet flows, and then solves each particle's concentration. Errors post a
    ''' message and set Ier. Outlet 1 loads from upstream are reduced by the particle's Retf
    ''' percent; a Retf of 30 passes 70%.
    ''' </summary>
    Public Sub Simulate(ByVal id As Integer, ByVal ko As Integer)
        Dim V1 As Double, V2 As Double, V3 As Double
        Dim Iko(75) As Integer
        Dim I As Integer, Jd As Integer, Ji As Integer
        Dim Qi As Double, q As Double, D As Double, Jdum As Integer
        Dim Veloc As Double, Dv As Double, A As Double
        Dim Qo4 As Double, R As Double, Qe As Double, Fc As Double
        Try
            'get inflows
            For I = 1 To Ndev
                Jd = Idind(I)
                If Jd = id Then Continue For
                With P8Case.Device(Jd)
                    For Ji = 1 To 4
                        If .Jo(Ji) = id And .Qout(Ji) > 0 Then
                            Qin(2) = Qin(2) + .Qout(Ji)
                            For Jdum = 1 To P8Case.Nparticles
                                If Ji = 1 Then
                                    D = (1 - (P8Case.Particle(Jdum).Retf / 100))
                                Else
                                    D = 1
                                End If
                                Win(Jdum, 2) = Win(Jdum, 2) + (.Qout(Ji) * .CMean(Jdum)) * D
                            Next Jdum
                        End If
                    Next Ji
                End With
            Next I
            'get volume change
            Qi = Qin(1) + Qin(2)
            q = 0
            For Jdum = 1 To P8Case.Nparticles
                q = (q + Win(Jdum, 1)) + Win(Jdum, 2)
            Next Jdum
            VFirst = VLast
            ' convert flow into device and initial volume in storage to final storage volume and outflow
            If IdType >= 5 Then
                Facs = 0
                Qo4 = 2
                If IdType = 6 Then
                    ' A splitter sends its flow to outlet 3 instead once the device on outlet 2
                    ' has a mean elevation at or above this device's Ebase.
                    If P8Case.Device(Jo(2)).EMean >= Ebase Then Qo4 = 3
                End If
                If Tstore <= 0 Then
                    ' With no storage, losses cannot exceed inflow and the rest passes on in the
                    ' same step.
                    Qet = MIn(Qet, Qi)
                    Qout(Qo4) = Qi - Qet
                Else
                    R = 2.303 / Tstore
                    A = Qi - Qet
                    If Keep Then SumEt = SumEt + Qet * Calcs.Deltat
                    If A < 0 Then
                        D = VFirst + (A - (R * VFirst)) * Calcs.Deltat
                        ' Only type 7 drops the loss Qet when the store would fall below Volmin;
                        ' other types keep it and are floored at Volmin.
                        If D < Volmin Then
                            If IdType = 7 Then
                                Qet = 0
                                A = Qi
                            End If
                        End If
                    End If
                    ' Exact solution of dV/dt = A - R*V over one step. With A = 0, the volume
                    ' falls by exp(-2.303), to about a tenth, over a time Tstore. Outflow then
                    ' follows from the mass balance.
                    VLast = A / R + (VFirst - A / R) * Math.Exp(-R * Calcs.Deltat)
                    VLast = MAx(VLast, Volmin)
                    Qout(Qo4) = A - (VLast - VFirst) / Calcs.Deltat
                End If
            Else
                Facs = 1
                'use improved euler method
                VolumeStep(Qi, VFirst, VFirst, VLast)   'initial estimate
                A = (VLast + VFirst) / 2
                VolumeStep(Qi, VFirst, A, VLast)    'iterate using improved slope estimate
                A = (VLast + VFirst) / 2
                VolumeStep(Qi, VFirst, A, VLast)
                ' When the table is exceeded, volume is held at the top row and the unstored
                ' inflow not taken by outlets 1 and 2 goes to outlet 3, floored at 0.
                If VLast >= Volu(Nelev) Then         ' pond is overtopped
                    V1 = Nelev
                    VLast = Volu(V1)
                    AMean = Area(V1)
                    EMean = Elev(V1)
                    Veloc = Qi - ((VLast - VFirst) / Calcs.Deltat)
                    Qout(3) = MAx(Veloc - Qout(1) - Qout(2), 0)
                    If ko > 0 And Iko(id) <= 0 Then Iko(id) = 1
                ElseIf VLast < Volmin Then ''''''''''added 6/15/2009 to correct  infinite detention bug
                    'mark2
                    'device  is dry
                    Veloc = Qout(1) + Qout(2) + Qout(3)
                    ' When the step would drain below Volmin, volume is held there. The outlets
                    ' are scaled by Ratv(available flow, computed total) when that factor is
                    ' positive, so outflow matches what the inflow and storage can supply.
                    VLast = Volmin
                    D = Qi - (VLast - VFirst) / Calcs.Deltat
                    Dv = Ratv(D, Veloc)
                    If Dv > 0 Then
                        For Ji = 1 To 3
                            Qout(Ji) = Qout(Ji) * Dv

                        Next Ji
                    End If
                End If
            End If
            'get mean storage variables
            VMean = (VFirst + VLast) / 2
            ' Mean area and elevation come from the average volume, so settling area and wet time
            ' reflect the whole step.
            LookupArea(VMean)
            Qout(4) = 0
            For Ji = 1 To 3
                ' Negative flows from the volume solution are dropped before the total is formed.
                Qout(Ji) = MAx(0, Qout(Ji))
                Qout(4) = Qout(4) + Qout(Ji)
            Next Ji
            ' conduct mass balance routing of water quality variables
            For Ji = 1 To P8Case.Nparticles
                CFirst(Ji) = CLast(Ji)
                Qi = Win(Ji, 1) + Win(Ji, 2)
                Jdum = 0
                Do
81:                 Jdum = Jdum + 1
                    ' Loss rate for particle Ji: decay per 24 time units on VMean plus settling
                    ' velocity on AMean, times Enhance. Because Dec2 makes the loss depend on
                    ' CMean, which ConcStep updates, the step is repeated up to 3 times when that
                    ' term is nonzero.
                    Qe = Facs * (((VMean * (P8Case.Particle(Ji).Dec1 + P8Case.Particle(Ji).Dec2 * CMean(Ji))) / 24) + (P8Case.Particle(Ji).Veloc * AMean)) * Enhance
                    ConcStep(VMean, VLast, CFirst(Ji), CLast(Ji), CMean(Ji), Qi, Qout(4) + Qe + Qet)
                Loop While Qe * P8Case.Particle(Ji).Dec2 > 0 And Jdum < 3
            Next Ji
        Catch
            P8Case.PostError(1, DLab & " - Mass balance solution error")
            Ier = True
        End Try
    End Sub
    ''' <summary>
    ''' Solves one particle's concentration over a step. Here a is the inflow load rate and B the
    ''' total removal flow (outflow, loss and Qet), with V1 the end volume and Vm the average. It
    ''' returns c1 at the end of the step and Cm averaged over it.
    ''' </summary>
    Public Sub ConcStep(ByVal Vm As Double, ByVal V1 As Double, ByVal C0 As Double, ByRef c1 As Double, ByRef Cm As Double, ByVal a As Double, ByVal B As Double)
        Dim Br As Double
        If Vm <= Volmin Then
            ' low or zero volume, set concentration to output concentration
            ' if there is an output flow, otherwise retain old value
            If B > 0 Then
                c1 = a / B
            Else
                c1 = C0
            End If
            Cm = c1
        Else
            Dim v0 As Double, br0 As Double
            ' regular solution
            ' get fictitious initial volume
            v0 = 2 * Vm - V1
            If B <= 0 Then
                ' no removal, both volume and concentration rise
                c1 = (C0 * v0 + a * Calcs.Deltat) / V1
                Cm = (C0 + c1) / 2
            Else
                ' removal occurs, concentration decays
                ' get averaged BR, avoid divide by 0
                br0 = B / Vm
                Br = MAx(br0, 0.0000001)
                ' do steady state calculation
                Dim s As Double
                ' Exponential approach of mass to a/Br at rate Br = B/Vm. With a = 0, C0 = 10, v0
                ' = V1 = Vm = 100, B = 10 and Deltat 1, Br is 0.1, s is 904.8, c1 is 9.05 and Cm
                ' is (1000-904.8)/(0.1*100) = 9.52.
                s = a / Br + (C0 * v0 - a / Br) * Math.Exp(-Br * Calcs.Deltat)

                ' convert to final concentration
                c1 = s / V1
                ' get time-averaged concentration
                Cm = (a + (((C0 * v0) - s) / Calcs.Deltat)) / (Br * Vm)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Prepares a new step: start volume and concentrations take the last step's end values, and
    ''' the summed inflows, loads, losses and outflows are zeroed so that Simulate can add into
    ''' them.
    ''' </summary>
    Public Sub InitializeStep()
        Dim j As Integer, K As Integer

        VFirst = VLast
        Qet = 0.0

        For j = 1 To P8Case.Nparticles
            CFirst(j) = CLast(j)
            For K = 1 To 2
                Qin(K) = 0
                Win(j, K) = 0
            Next K
        Next j
        For K = 1 To 4
            Qout(K) = 0
        Next K
    End Sub
    ''' <summary>
    ''' Linearizes each open outlet about volume vderiV as Qout + Tder*(V - vderiV) and solves dV/dt
    ''' = sumoUt - SUMK*V exactly from vstarT over Deltat. If one outlet gives Qout = 0.1*V, the
    ''' volume approaches sumiN/0.1. Qout is left at its value at vderiV.
    ''' </summary>
    Public Sub VolumeStep(ByVal sumiN As Double, ByVal vstarT As Double, ByVal vderiV As Double, ByRef vstoP As Double)
        Dim sumoUt As Double, SUMK As Double, Tder As Double, V1 As Double, E1 As Double, I As Integer, J As Integer, K As Integer, Wt As Double
        sumoUt = sumiN
        SUMK = 0
        For J = 2 To Nelev
            If vderiV <= Volu(J) Then Exit For
        Next J
        ' Above the top row, the last segment's slope and top-row flows are used (Wt 1).
        If J > Nelev Then
            J = Nelev
            I = J - 1
            Wt = 1.0
        Else
            I = J - 1
            Wt = (vderiV - Volu(I)) / (Volu(J) - Volu(I))
        End If
        For K = 1 To 3
            If vderiV <= Vzero(K) Or vderiV <= Volmin Then
                '       no outflow until the null-flow volume is reached, or if the volume has been
                '       reduced to volmin
                Qout(K) = 0
            Else
                Qout(K) = (((1.0 - Wt) * Qo(I, K)) + (Wt * Qo(J, K))) / FlowConvert
                Tder = ((Qo(J, K) - Qo(I, K)) / (Volu(J) - Volu(I))) / FlowConvert
                SUMK = SUMK + Tder
                sumoUt = (sumoUt - Qout(K)) + (Tder * vderiV)
            End If
        Next K
        ' With every outlet shut the volume changes linearly at the inflow rate.
        If SUMK = 0 Then
            vstoP = vstarT + sumoUt * Calcs.Deltat
        Else
            vstoP = (sumoUt / SUMK) + ((vstarT - sumoUt / SUMK) * Math.Exp(-SUMK * Calcs.Deltat))
        End If
    End Sub
    ''' <summary>
    ''' Derives the reporting columns of Dy from the routed ones for water and every particle row.
    ''' It must run before Removal, BalanceError, CalCFWM or Cload read columns 4 and 9 to 15.
    ''' </summary>
    Public Sub FillTerms()
        Dim R As Double
        Dim Ji As Integer
        For Ji = 0 To P8Case.Nparticles
            If Ji > 0 Then
                R = P8Case.Particle(Ji).Retf / 100.0#
            Else
                R = 0
            End If
            Dy(Ji, 4) = Dy(Ji, 3) * (1 - R)
            Dy(Ji, 5) = Dy(Ji, 3) * R
            Dy(Ji, 9) = Dy(Ji, 1) + Dy(Ji, 2)
            Dy(Ji, 10) = Dy(Ji, 6) + Dy(Ji, 7)
            ' Passed outlet-1 flow counts as routed outflow when it feeds another device, except a
            ' type 7 device, where it is booked as unrouted outflow in column 11.
            If Jo(1) = 0 Or P8Case.Device(Jo(1)).IdType = 7 Then
                ' send surface outflow downstream if no device or a mark-1 cso
                Dy(Ji, 11) = Dy(Ji, 4)
            Else
                Dy(Ji, 10) = Dy(Ji, 10) + Dy(Ji, 4)
            End If
            Dy(Ji, 12) = Dy(Ji, 11) + Dy(Ji, 10)
            Dy(Ji, 13) = Dy(Ji, 8) + Dy(Ji, 5)
            ' Residual of inflow minus outflow, removal and storage change; near zero when the
            ' balance closes.
            Dy(Ji, 15) = Dy(Ji, 9) - Dy(Ji, 12) - Dy(Ji, 13) - Dy(Ji, 14)
        Next Ji
    End Sub
    ''' <summary>
    ''' Percent removal for variable k, either removed over inflow (RemovalOption 0) or inflow minus
    ''' routed outflow over inflow. With inflow 100 and removed 60, it returns 60; no inflow gives
    ''' 0.
    ''' </summary>
    Public Function Removal(ByVal k As Integer) As Double
        If Dy(k, 9) > 0 Then
            If RemovalOption = 0 Then
                Removal = (100.0 * Dy(k, 13)) / Dy(k, 9)
            Else
                Removal = (100.0 * (Dy(k, 9) - Dy(k, 10))) / Dy(k, 9)
            End If
        Else
            Removal = 0
        End If
    End Function
    Public Function RemovalInOut(ByVal k As Integer) As Double
        If Dy(k, 9) > 0 Then
            RemovalInOut = 100.0 * (Dy(k, 9) - Dy(k, 10)) / Dy(k, 9)
        Else
            RemovalInOut = 0
        End If
    End Function
    ''' <summary>
    ''' Residual as a percent of inflow, 0 when there is no inflow.
    ''' </summary>
    Public Function BalanceError(ByVal k As Integer) As Double
        If Dy(k, 9) > 0 Then
            BalanceError = (100.0 * Dy(k, 15)) / Dy(k, 9)
        Else
            BalanceError = 0
        End If
    End Function
    ''' <summary>
    ''' Refreshes derived and component terms, then turns cumulative Dy into hourly increments and
    ''' adds them to daily totals. Hourly saves reset when Nint is 1 and daily totals when Ihr is 1.
    ''' It also sets per-variable concentrations of total outflow (term 12) with a floor of 0.001. A
    ''' load of 5 over water 100 gives 0.05.
    ''' </summary>
    Public Sub GetHourly()
        Dim I As Integer, J As Integer, K As Integer, L As Integer
        Dim X As Double, y As Double
        FillTerms()
        CalcComponents()
        For I = 0 To Calcs.Nvar
            K = Calcs.IVar(I)
            For J = 1 To NuTerms
                L = IuTerm(J)
                If Nint = 1 Then DyHrSave(K, L) = 0
                DyHr(K, L) = Dy(K, L) - DyHrSave(K, L)
                DyHrSave(K, L) = Dy(K, L)
                If Ihr = 1 Then DyDay(K, L) = 0
                DyDay(K, L) = DyDay(K, L) + DyHr(K, L)
            Next J


            If K = 0 Then  ' quickflow variables will be needed for proper computation of cso outflow concentration
                CqwHr(K) = 0
                CqwDay(K) = 0
            Else
                y = DyHr(0, 12)
                X = DyDay(0, 12)
                If y > 0 Then
                    CqwHr(K) = MAx(DyHr(K, 12) / y, 0.001)
                Else
                    CqwHr(K) = 0.001
                End If
                If X > 0 Then
                    CqwDay(K) = MAx(DyDay(K, 12) / X, 0.001)
                Else
                    CqwDay(K) = 0.001
                End If
            End If
        Next I
    End Sub
    ''' <summary>
    ''' Each component row is the sum over particles of Dy times that particle's Comp share, times
    ''' Cscale and 0.000001. It is rebuilt from zero on every call, so repeated calls do not add up.
    ''' </summary>
    Public Sub CalcComponents()
        Dim K As Integer, Jcomp As Integer, Ji As Integer
        For K = 1 To P8Case.Ncomponents
            For Ji = 1 To 15
                Dy(P8Case.Nparticles + K, Ji) = 0
                For Jcomp = 1 To P8Case.Nparticles
                    Dy(K + P8Case.Nparticles, Ji) = Dy(K + P8Case.Nparticles, Ji) + (Dy(Jcomp, Ji) * P8Case.Component(K).Comp(Jcomp)) * P8Case.Component(K).Cscale * 0.000001
                Next Jcomp
            Next Ji
        Next K
    End Sub
    Public Sub CalcVariableConcs()
        Dim K As Integer
        For K = P8Case.Nparticles + 1 To P8Case.Nparticles + P8Case.Ncomponents
            CLast(K) = VariableConc(K)
        Next K
    End Sub
    ''' <summary>
    ''' Water returns 0 and a particle its CMean. A component returns the same weighted sum
    ''' CalcComponents uses for loads, applied to mean concentrations.
    ''' </summary>
    Public Function VariableConc(ByVal k As Integer) As Double
        Dim I As Integer
        If k = 0 Then
            VariableConc = 0
        ElseIf k <= P8Case.Nparticles Then
            VariableConc = CMean(k)
        Else
            VariableConc = 0
            For I = 1 To P8Case.Nparticles
                VariableConc = VariableConc + ((CMean(I) * P8Case.Component(k - P8Case.Nparticles).Comp(I)) * P8Case.Component(k - P8Case.Nparticles).Cscale) * 0.000001
            Next I
        End If
    End Function
    ''' <summary>
    ''' Fills the shared W array for variable kk and term j: removal, balance error, water and load
    ''' totals, their ratio for j below 13, and scaled loads and flows per interval and per year.
    ''' With no intervals (Nint 0), everything stays zero.
    ''' </summary>
    Public Sub Cload(ByVal kk As Integer, ByVal j As Integer)
        Dim I As Integer
        For I = 0 To UBound(W)
            W(I) = 0
        Next I
        If Nint = 0 Then Exit Sub
        W(1) = Removal(kk)
        W(2) = BalanceError(kk)
        W(3) = Dy(0, j)
        W(4) = Dy(kk, j)
        If j < 13 Then W(5) = Ratv(W(4), W(3))
        W(4) = W(4) * LoadConvert
        W(6) = W(4) / Nint * 24 * 365.25
        W(7) = W(4) / Nint
        W(8) = W(3) * FlowConvert / Nint
        W(9) = Qomax
        W(10) = Elmax
    End Sub
    ''' <summary>
    ''' Flow-weighted mean per term is load over water; terms 13 to 15 and terms with no water get
    ''' 0.
    ''' </summary>
    Public Sub CalCFWM()
        Dim k As Integer, Ji As Integer
        For k = 1 To 15
            For Ji = 1 To Calcs.NVariables
                If Dy(0, k) <= 0 Or k > 12 Then
                    FWMConc(Ji, k) = 0
                Else
                    FWMConc(Ji, k) = Dy(Ji, k) / Dy(0, k)
                End If
            Next Ji
        Next k
    End Sub
    ''' <summary>
    ''' Fills Hydro after re-reading storm 0: inflow and outflow volumes and rates, maximum flows
    ''' and elevations, wet-time percent and balance error. Tribarea gives the tributary area. For
    ''' types up to 4 it adds the area at maximum elevation and loading rates, plus sediment
    ''' accumulation when TSSvar is set.
    ''' </summary>
    Public Sub HydroCalc()
        Dim I As Integer
        For I = 1 To UBound(Hydro)
            Hydro(I) = 0
        Next I
        Calcs.Storm(0).Read()
        Hydro(1) = Dy(0, 9)
        Hydro(2) = Dy(0, OutflowTerm)
        Hydro(3) = Dy(0, 9) * FlowConvert / Nint
        Hydro(4) = (Dy(0, OutflowTerm) * FlowConvert) / Nint
        Hydro(5) = Qimax
        Hydro(6) = Qomax
        Hydro(7) = Elmin
        Hydro(8) = Elmax
        ' Swale velocity is taken at the highest level reached and the largest outflow.
        If IdType = 3 Then Hydro(9) = VelocityCalc(Elmax, Hydro(6))
        Hydro(10) = (Fwet / Nint) * 100
        Hydro(11) = Dy(0, 15)
        Hydro(12) = BalanceError(0)
        If IdType <= 4 Then
            Hydro(13) = AreaCalc(Elmax)

            Hydro(14) = Dy(0, 9) / Hydro(13) * 12 / Nint * 24
            Hydro(15) = ((((12.0# * Qimax) * 3600) / 43560) / Hydro(13))
            If ((Hydro(13) > 0 And TSSvar > 0) And IdType < 5) Then
                Hydro(16) = (((LoadConvert * Dy(TSSvar, 13)) / 2000) / Nint) * 365.25 * 24 / Hydro(13)
                Hydro(17) = Hydro(13) * Hydro(16) / SedimentDensity
                Hydro(18) = (Hydro(16) / SedimentDensity) * 27 * 12 / 43560
            End If
        End If
        Hydro(19) = VolumeCalc(Elmax)
        Hydro(20) = Tribarea()
        If Hydro(20) > 0 Then Hydro(21) = 12 * Dy(0, 1) / Hydro(20) / Nint * 365.25 * 24
    End Sub
    ''' <summary>
    ''' Sums Warea of watersheds whose device has this device's label, so devices sharing a label
    ''' receive the same total.
    ''' </summary>
    Public Function Tribarea() As Double
        Dim I As Integer
        Tribarea = 0
        Dim w As clsWatershed
        For I = 1 To P8Case.Nwatersheds
            w = P8Case.Watershed(I)
            If P8Case.Device(w.Jdev).DLab = DLab Then Tribarea = Tribarea + w.Warea
        Next I
    End Function
    ''' <summary>
    ''' Gathers event statistics of term jt for variable kv over all storms. Each storm's Read is
    ''' followed by FWMConc, and only events with over 0.05 rain plus snowmelt and some load count.
    ''' For event values 1 and 3, the mean is 2 and CS(4) is sqrt((10-2*4)/1)/2 = 0.71.
    ''' </summary>
    Public Sub CStats(ByVal kv As Integer, ByVal jt As Integer)
        Dim Pctlimit As Double, I As Integer, J As New Integer, K As New Integer
        Dim Csbck As clsEvent
        If Not HasRun Then Exit Sub
        Pctlimit = 0.05
        For I = 0 To Ncs
            CS(I) = 0
        Next
        If Not TermHasConc(jt) Then Exit Sub
        ' get full set of summary storm event observations
        For I = 1 To Nstorm
            Csbck = Calcs.Storm(I)
            Csbck.Read()
            If Calcs.Crain + Calcs.Csmelt > Pctlimit And Dy(kv, jt) > 0 Then
                'event met threshold for metering and had some load
                CS(0) = FWMConc(kv, jt)  'observed storm concentration
                CS(1) = CS(1) + 1
                CS(3) = CS(3) + CS(0)
                CS(4) = CS(4) + CS(0) ^ 2
                ' CS(5) starts at 0, so 0 marks the minimum as not yet set.
                If CS(0) < CS(5) Or CS(5) = 0 Then CS(5) = CS(0)
                If CS(0) > CS(6) Then CS(6) = CS(0)
                If kv > P8Case.Nparticles Then ''' only apply criteria reliability to pollutant concentrations
                    For J = 1 To 3
                        If CS(0) > P8Case.Component(kv - P8Case.Nparticles).Crit(J) Then CS(6 + J) = CS(6 + J) + 1
                    Next J
                End If
            End If
        Next I
        ' Re-reads storm 0 so CS(2) is taken from its state and not from the last event's.
        Calcs.Storm(0).Read()
        CS(2) = FWMConc(kv, jt)
        If CS(1) < 1 Then Exit Sub
        CS(3) = CS(3) / CS(1)             'wt mean observed storm concentration
        If CS(1) > 1 And CS(3) > 0 Then
            CS(4) = ((CS(4) - CS(1) * CS(3) ^ 2) / (CS(1) - 1)) ^ 0.5 / CS(3)
        Else
            CS(4) = 0
        End If
        ' Exceedance counts become fractions of counted events, and the three criteria are copied
        ' beside them.
        If kv > P8Case.Nparticles Then  ' only apply criteria reliability to pollutant concentrations
            For J = 1 To 3
                CS(6 + J) = CS(6 + J) / CS(1)
                CS(9 + J) = P8Case.Component(kv - P8Case.Nparticles).Crit(J)
            Next J
        End If
    End Sub
End Class
