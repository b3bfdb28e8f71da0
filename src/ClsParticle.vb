''' <summary>
''' Holds the input parameters of one pollutant particle class: buildup and decay, washoff, runoff
''' concentrations, settling, sweeping and filtration. Init gives defaults and CopyFrom duplicates
''' another instance. Save and Read move the fields as one delimited record in a fixed shared order.
''' PrintData fills a report sheet column by column.
''' </summary>
Public Class clsParticle
    Public Plab As String
    Public Cimp As Double
    Public Cper As Double
    Public Wacc As Double
    Public Kacc As Double
    Public Kwash As Double
    Public Washpo As Double
    Public Retf As Double
    Public Veloc As Double
    Public Sweepef As Double
    Public Dec1 As Double
    Public Dec2 As Double
    Public Cpexp As Double
    Public Used As Boolean
    Public UsedSaved As Boolean
    Function IsValid() As Boolean
        IsValid = True
        Dim n As Integer = P8Case.NErrors
        If P8Case.NErrors > n Then IsValid = False
    End Function
    ''' <summary>
    ''' With Cper 1 and Cpexp 0.5, pervious concentration in the watershed step grows with the
    ''' square root of the runoff rate.
    ''' </summary>
    Sub Init()
        Plab = ""
        Cimp = 0
        Cper = 1
        Wacc = 2
        Kacc = 80
        Kwash = 1
        Washpo = 1
        Retf = 0
        Veloc = 0.1
        Sweepef = 20
        Dec1 = 0.5
        Dec2 = 0.5
        Cpexp = 0.5
        Used = True
    End Sub
    ''' <summary>
    ''' Copies every input field except UsedSaved, so the copy keeps its own UsedSaved flag.
    ''' </summary>
    Sub CopyFrom(other As clsParticle)
        With other
            Plab = .Plab
            Cimp = .Cimp
            Cper = .Cper
            Wacc = .Wacc
            Kacc = .Kacc
            Kwash = .Kwash
            Washpo = .Washpo
            Retf = .Retf
            Veloc = .Veloc
            Sweepef = .Sweepef
            Dec1 = .Dec1
            Dec2 = .Dec2
            Cpexp = .Cpexp
            Used = .Used
        End With
    End Sub
    Sub Save(ByVal io As Integer)
        ' Field order here must match Read exactly; WriteLine ends the record after Used.
        Write(io, Trim(Plab)) : Write(io, Cimp) : Write(io, Cper) : Write(io, Wacc) : Write(io, Kacc) : Write(io, Kwash)
        Write(io, Washpo) : Write(io, Retf) : Write(io, Veloc) : Write(io, Sweepef) : Write(io, Dec1) : Write(io, Dec2)
        Write(io, Cpexp) : WriteLine(io, Used)
    End Sub
    Sub Read(ByVal io As Integer)
        ' Any failed Input, such as a short or malformed record, sets the shared Ier flag and
        ' shows a message; fields read before the failure keep their new values.
        Ier = False
        Try
            Input(io, Plab) : Input(io, Cimp) : Input(io, Cper) : Input(io, Wacc) : Input(io, Kacc) : Input(io, Kwash)
            Input(io, Washpo) : Input(io, Retf) : Input(io, Veloc) : Input(io, Sweepef) : Input(io, Dec1) : Input(io, Dec2)
            Input(io, Cpexp) : Input(io, Used)
        Catch
            Ier = True
            MsgBox("error in particle data")
        End Try
    End Sub
    ''' <summary>
    ''' Called with k = 0 to start the Particles sheet and write captions in column 0, then with k =
    ''' 1, 2, ... to put each particle in its own column; rows follow the captions, not the field
    ''' order.
    ''' </summary>
    Sub PrintData(ByVal k As Integer, ByVal Rng As Object)
        If k = 0 Then
            StartSheet("Particles", 1)
            Rng(1, 0) = "Particle Label"
            Rng(2, 0) = "Accumulation Rate (lbs/acre-day)"
            Rng(3, 0) = "Accumulation Decay Rate (1/day)"
            Rng(4, 0) = "Washoff Coefficient"
            Rng(5, 0) = "Washoff Exponent"
            Rng(6, 0) = "Impervious Runoff Conc (ppm)"
            Rng(7, 0) = "Pervious Runoff Conc (ppm)"
            Rng(8, 0) = "Pervious Runoff Exponent"
            Rng(9, 0) = "Settling Velocity (ft/hr)"
            Rng(10, 0) = "Sweeper Efficiency %"
            Rng(11, 0) = "First-Order Decay Rate (1/hr)"
            Rng(12, 0) = "2nd-Order Decay Rate (1/hr-ppm)"
            Rng(13, 0) = "Filtration Efficiency (%)"
        Else
            Rng(1, k) = Plab
            Rng(2, k) = Wacc
            Rng(3, k) = Kacc
            Rng(4, k) = Kwash
            Rng(5, k) = Washpo
            Rng(6, k) = Cimp
            Rng(7, k) = Cper
            Rng(8, k) = Cpexp
            Rng(9, k) = Veloc
            Rng(10, k) = Sweepef
            Rng(11, k) = Dec1
            Rng(12, k) = Dec2
            Rng(13, k) = Retf
        End If
    End Sub
End Class
