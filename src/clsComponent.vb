Public Class clsComponent
  Public Clab As String        ' The component name
  Public Comp() As Double      ' component mole fractions
  Public Crit() As Double      ' critical properties Tc,Pc,w of components
  Public Cscale As Double      ' ratio of Md to Mc for gas apis
  Public Used As Boolean       ' 1 only if used in cost calculation
  Public UsedSaved As Boolean  ' variable to temporarily save the state of Used

  Sub New()
    ' Indexes start at 1, so slot 0 of each array is never used.
    ReDim Comp(5), Crit(3)
  End Sub

  Public Function IsValid() As Boolean
    ' Checks the validity of the component data
    Dim i1 As Integer, tf As Boolean
    ' Good until proven otherwise
    tf = True
    ' Track number of errors prior to sub
    i1 = P8Case.NErrors
    ' Perform the cost calculation
    If Cscale > 100000 Then P8Case.PostError(1, Clab + " - Scale Factor")
    ' Check if any error occured
    If (P8Case.NErrors > i1) Then tf = False
    ' return result
    Return tf
  End Function

  Public Sub CopyFrom(other As clsComponent)
    ' Copies all of the values of the class from another class
    Dim i As Integer
    With other
      Clab = .Clab
      Cscale = .Cscale
      For i = 1 To 5
        Comp(i) = .Comp(i)
        If i < 4 Then Crit(i) = .Crit(i)
      Next
      ' UsedSaved is left as it was.
      Used = .Used
    End With
  End Sub

  Sub Init()
    Dim i As Integer
    Clab = "None"
    Cscale = 1
    For i = 1 To 5
      Comp(i) = 2
      If i < 4 Then Crit(i) = 0.4
    Next i
    Used = True
  End Sub

  ''' <summary>
  ''' The field order must match Read: name, scale, Comp(1), Crit(1) through Comp(3), Crit(3), then
  ''' Comp(4), Comp(5) and Used.
  ''' </summary>
  Public Sub Save(io As Integer)
    Dim i As Integer
    Write(io, Trim(Me.Clab))
    Write(io, Me.Cscale)
    For i = 1 To 5
      Write(io, Comp(i))
      If i < 4 Then Write(io, Crit(i))
    Next
    WriteLine(io, Used)
  End Sub
  
  Sub Read(ByVal io As Integer)
    Dim i As Integer
    ' Any read failure leaves Ier True, and fields read before the failure keep their new values.
    Ier = False
    Try
      Input(io, Clab)
      Input(io, Cscale)
      For i = 1 To 5
        Input(io, Comp(i))
        If i < 4 Then Input(io, Crit(i))
      Next i
      Input(io, Used)
    Catch ex As Exception
      MsgBox("error in component data")
      Ier = True
    End Try
  End Sub

End Class
