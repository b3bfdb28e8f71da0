Option Strict Off
Option Explicit On
''' <summary>
''' Snapshot of module-level storm state and each treatment device's storage, so a run can restart
''' from this event.
''' </summary>
Public Class clsEvent
    ' event data will be kept on the 1st NEVNT (const - defined in module) events
    Public E_Nstorm As Integer ' id number of this storm
    Public E_TimeEv As Integer ' time of event from the beginning of storm
    Public E_DateEv As Date ' date and time of event
    Public E_NWet As Integer ' number of wet days before this storm
    Public E_Nint As Integer ' interval number - not needed but can be saved
    Public E_Crain As Double ' global variable needed by ctsv

    ' the following global variables need to be saved to allow a correct restat

    Public E_Csmelt As Double ' global variable that accumulates due to rain being absorbed by the snow and is needed if snowmelt is retained
    Public E_Cprec As Double ' global that accumulates rain volume over the entire time storm
    Public E_Temp5 As Double
    Public E_Prec5 As Double 'antecedentw moisture index variables
    ' and method to be used - needed by effra
    Public E_F1, E_F2, E_F3 As Double
    ''' <summary>
    ''' Indexed by device id from Idind, so ids must not exceed 75; E_Load also limits the particle
    ''' index to 5 and Jut values to 15.
    ''' </summary>
    Public E_Elmin(75) As Double ' lower bound of depression of each treatment device's 1st fluid component - long storage
    Public E_Elmax(75) As Double ' upper depression bound of each treatment device
    Public E_QiMax(75) As Double
    Public E_QoMax(75) As Double ' maximum infiltroation and outflow rates for each treatmnent device
    Public E_Fwet(75) As Double ' VAR device treatment performance coefficient, fwet for the amount 'wetted' by storm
    Public E_Load(75, 5, 15) As Double

    Public Sub [Save]()
        With Me
            .E_Nstorm = Nstorm
            .E_TimeEv = TimeEv
            .E_DateEv = DateEv
            .E_NWet = NWet
            .E_Nint = Nint
            .E_Crain = Crain
            .E_Csmelt = Csmelt
            .E_Cprec = Cprec
            .E_Temp5 = Temp5
            .E_Prec5 = Prec5

            ' all of the following must be restored for any pass
            .E_F1 = F1
            .E_F2 = F2
            .E_F3 = F3

            Dim idev, id, iut, ip As Integer
            ' Only devices listed in Idind(1) to Idind(Ndev) are stored; other slots keep whatever
            ' they held.
            For idev = 1 To Ndev
                id = Idind(idev)

                With Device(id)
                    E_Elmin(id) = .Elmin

                    E_Elmax(id) = .Elmax
                    E_QiMax(id) = .Qimax
                    E_QoMax(id) = .Qomax

                    E_Fwet(id) = .Fwet
                    For iut = 1 To Nut
                        For ip = 0 To Nparticles
                            ' All particle classes 0 to Nparticles are kept for each Jut entry in
                            ' use.
                            E_Load(id, ip, Jut(iut)) = .Dy(ip, Jut(iut))
                        Next
                    Next
                End With
            Next
        End With
    End Sub

    ''' <summary>
    ''' Restores every value Save stored, then rebuilds the derived device terms.
    ''' </summary>
    Public Sub Read()
        With Me
            Nstorm = .E_Nstorm
            TimeEv = .E_TimeEv
            DateEv = .E_DateEv
            NWet = .E_NWet
            Nint = .E_Nint
            Crain = .E_Crain
            Csmelt = .E_Csmelt
            Cprec = .E_Cprec
            Temp5 = .E_Temp5
            Prec5 = .E_Prec5

            F1 = .E_F1
            F2 = .E_F2
            F3 = .E_F3

            Dim idev, id, iut, ip As Integer
            For idev = 1 To Ndev
                id = Idind(idev)

                With Device(id)
                    .Elmin = E_Elmin(id)
                    .Elmax = E_Elmax(id)
                    .Qimax = E_QiMax(id)
                    .Qomax = E_QoMax(id)
                    .Fwet = E_Fwet(id)
                    For iut = 1 To Nut
                        For ip = 0 To Nparticles
                            .Dy(ip, Jut(iut)) = E_Load(id, ip, Jut(iut))
                        Next
                    Next
                End With
            Next
            ' Per-device terms must be filled before OverallTerms, and both before CalcComponents
            ' and CalCFWM use them.
            For idev = 1 To Ndev
                Device(Idind(idev)).FillTerms()
            Next
            OverallTerms()
            For idev = 0 To Ndev
                With Device(Idind(idev))
                    .CalcComponents()
                    .CalCFWM()
                End With
            Next
        End With
    End Sub

End Class
