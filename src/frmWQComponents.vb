' Edits the label and nine numeric settings of each of up to ten components held in the shared
' Component array. On load the form calls CaseBackup(0), fills pnlAll from the array, then hooks
' TextChanged on every text box. OK writes every field back, moves named components to the top of
' the array, recounts Ncomponents, runs CheckComponents and shows the result again. The form
' closes when NErrors is zero and Ier is false, or when PostErrorCancel agrees, in which case
' CaseBackup(1) runs first; Cancel always runs CaseBackup(1) before closing.
#Region "Namespaces"

Imports System.Math
Imports System.Array
Imports System.Object
Imports System.Collections.Generic
Imports System.String
Imports System.Windows.Forms
Imports P8.modUtilities
Imports P8.modDefines
Imports P8.modMain
Imports P8.P8Case

#End Region

Partial Public Class frmWQComponents
  Inherits System.Windows.Forms.Form
  '***************************************************************
  ' WQ Components form
  '***************************************************************

  Private hlpTopic As String = "wq_components.htm"

  ''' <summary>
  ''' AssignValues and SaveValues find pnlAll's controls by TabIndex, not by these field names, so
  ''' renaming a field changes nothing, while changing a TabIndex below 100 changes which value that
  ''' control edits.
  ''' </summary>
  Public WithEvents TextBox45 As System.Windows.Forms.TextBox
  Public WithEvents TextBox46 As System.Windows.Forms.TextBox
  Public WithEvents TextBox47 As System.Windows.Forms.TextBox
  Public WithEvents TextBox48 As System.Windows.Forms.TextBox
  Public WithEvents TextBox49 As System.Windows.Forms.TextBox
  Public WithEvents TextBox50 As System.Windows.Forms.TextBox
  Public WithEvents TextBox51 As System.Windows.Forms.TextBox
  Public WithEvents TextBox52 As System.Windows.Forms.TextBox
  Public WithEvents TextBox53 As System.Windows.Forms.TextBox
  Public WithEvents TextBox32 As System.Windows.Forms.TextBox
  Public WithEvents TextBox33 As System.Windows.Forms.TextBox
  Public WithEvents TextBox34 As System.Windows.Forms.TextBox
  Public WithEvents TextBox35 As System.Windows.Forms.TextBox
  Public WithEvents TextBox36 As System.Windows.Forms.TextBox
  Public WithEvents TextBox37 As System.Windows.Forms.TextBox
  Public WithEvents TextBox38 As System.Windows.Forms.TextBox
  Public WithEvents TextBox39 As System.Windows.Forms.TextBox
  Public WithEvents TextBox40 As System.Windows.Forms.TextBox
  Public WithEvents TextBox41 As System.Windows.Forms.TextBox
  Public WithEvents TextBox42 As System.Windows.Forms.TextBox
  Public WithEvents Label17 As System.Windows.Forms.Label
  Public WithEvents TextBox1 As System.Windows.Forms.TextBox
  Public WithEvents TextBox2 As System.Windows.Forms.TextBox
  Public WithEvents TextBox3 As System.Windows.Forms.TextBox
  Public WithEvents TextBox6 As System.Windows.Forms.TextBox
  Public WithEvents TextBox25 As System.Windows.Forms.TextBox
  Public WithEvents TextBox26 As System.Windows.Forms.TextBox
  Public WithEvents TextBox27 As System.Windows.Forms.TextBox
  Public WithEvents TextBox28 As System.Windows.Forms.TextBox
  Public WithEvents TextBox29 As System.Windows.Forms.TextBox
  Public WithEvents TextBox30 As System.Windows.Forms.TextBox
  Public WithEvents TextBox31 As System.Windows.Forms.TextBox
  Public WithEvents TextBox65 As System.Windows.Forms.TextBox
  Public WithEvents TextBox66 As System.Windows.Forms.TextBox
  Public WithEvents TextBox67 As System.Windows.Forms.TextBox
  Public WithEvents TextBox68 As System.Windows.Forms.TextBox
  Public WithEvents TextBox69 As System.Windows.Forms.TextBox
  Public WithEvents TextBox70 As System.Windows.Forms.TextBox
  Public WithEvents TextBox71 As System.Windows.Forms.TextBox
  Public WithEvents TextBox72 As System.Windows.Forms.TextBox
  Public WithEvents TextBox73 As System.Windows.Forms.TextBox
  Public WithEvents TextBox74 As System.Windows.Forms.TextBox
  Public WithEvents TextBox75 As System.Windows.Forms.TextBox
  Public WithEvents TextBox54 As System.Windows.Forms.TextBox
  Public WithEvents TextBox55 As System.Windows.Forms.TextBox
  Public WithEvents TextBox56 As System.Windows.Forms.TextBox
  Public WithEvents TextBox57 As System.Windows.Forms.TextBox
  Public WithEvents TextBox58 As System.Windows.Forms.TextBox
  Public WithEvents TextBox59 As System.Windows.Forms.TextBox
  Public WithEvents TextBox60 As System.Windows.Forms.TextBox
  Public WithEvents TextBox61 As System.Windows.Forms.TextBox
  Public WithEvents TextBox62 As System.Windows.Forms.TextBox
  Public WithEvents TextBox63 As System.Windows.Forms.TextBox
  Public WithEvents TextBox64 As System.Windows.Forms.TextBox
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents P8Help As System.Windows.Forms.HelpProvider
  Public WithEvents mnuCheck As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
  Public WithEvents Label10 As System.Windows.Forms.Label
  Public WithEvents txtFileName As System.Windows.Forms.TextBox

#Region "Form Assign / Save"

  ''' <summary>
  ''' The text boxes are filled before HandleTextBoxes attaches OnTextboxChange, so the initial fill
  ''' does not raise that handler.
  ''' </summary>
  Private Sub frmWQComponents_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Call CaseBackup(0)
    NErrors = 0
    Call AssignValues()
    HandleTextBoxes(pnlAll)
  End Sub

  ''' <summary>
  ''' Each pnlAll control with TabIndex below 100 encodes a slot: the tens digit plus one is the
  ''' component number, and the units digit picks the field (0 label, 1-5 Comp, 6 Cscale, 7-9 Crit).
  ''' Controls numbered 100 and above are left alone.
  ''' </summary>
  Public Sub AssignValues()
    Dim ctrl As Control
    Dim i As Integer
    Dim j As Integer
    Dim id As Single
    Dim pComp As clsComponent

    txtTitle.Text = ComponentTitle
    txtFileName.Text = Header.ParticleFile

    For Each ctrl In pnlAll.Controls
      id = ctrl.TabIndex
      If id < 100 Then
        ' Example: TabIndex 37 gives Int(3.7) + 1 = 4 and 37 - 30 = 7, so the control shows
        ' Crit(1) of component 4.
        i = CType((Int(id / 10) + 1), Integer) 'component number
        j = CType(id - 10 * (i - 1), Integer)  'variable number
        If i <= Ncomponents Then
          pComp = Component(i)
          Select Case j
            Case 0
              ctrl.Text = pComp.Clab
            Case 1
              ctrl.Text = Cstr2(pComp.Comp(1))
            Case 2
              ctrl.Text = Cstr2(pComp.Comp(2))
            Case 3
              ctrl.Text = Cstr2(pComp.Comp(3))
            Case 4
              ctrl.Text = Cstr2(pComp.Comp(4))
            Case 5
              ctrl.Text = Cstr2(pComp.Comp(5))
            Case 6
              ctrl.Text = Cstr2(pComp.Cscale)
            Case 7
              ctrl.Text = Cstr2(pComp.Crit(1))
            Case 8
              ctrl.Text = Cstr2(pComp.Crit(2))
            Case 9
              ctrl.Text = Cstr2(pComp.Crit(3))
          End Select
          pComp = Nothing
        ElseIf i <= 10 Then
          ctrl.Text = ""
        End If
      End If
    Next
  End Sub

  ''' <summary>
  ''' Reads the same TabIndex layout as AssignValues, but writes into every one of the ten slots,
  ''' including blank rows past Ncomponents.
  ''' </summary>
  Public Sub SaveValues()
    Dim ctrl As Control
    Dim i As Integer
    Dim j As Integer
    Dim id As Single
    Dim N As Integer
    Dim pComp As clsComponent

    ComponentTitle = txtTitle.Text

    For Each ctrl In pnlAll.Controls
      id = ctrl.TabIndex
      If id < 100 Then
        i = CType((Int(id / 10) + 1), Integer) 'component number
        j = CType(id - 10 * (i - 1), Integer)  'variable number
        ' id is reused to hold the parsed number for the numeric fields; the label (j = 0) keeps
        ' the raw text.
        If j > 0 Then id = CType(ToVal(1, ctrl.Text), Single)
        pComp = Component(i)
        Select Case j
          Case 0
            pComp.Clab = ctrl.Text
          Case 1
            pComp.Comp(1) = id
          Case 2
            pComp.Comp(2) = id
          Case 3
            pComp.Comp(3) = id
          Case 4
            pComp.Comp(4) = id
          Case 5
            pComp.Comp(5) = id
          Case 6
            pComp.Cscale = id
          Case 7
            pComp.Crit(1) = id
          Case 8
            pComp.Crit(2) = id
          Case 9
            pComp.Crit(3) = id
        End Select
        pComp = Nothing
      End If
    Next

    ' Ier is reset here so that only CheckComponents below can set it for this save.
    Ier = False

    'compress list of components (shift those with non-blank names to top of list)
    N = Ncomponents
    Ncomponents = 0
    ' Packs named components upward. Example: slot 1 blank, slots 2 and 3 named: slot 1 is Init'd,
    ' slot 2 is copied to 1 and Init'd, slot 3 is copied to 2 and Init'd, leaving two components
    ' in slots 1 and 2.
    For i = 1 To 10
      If Component(i).Clab <> "" Then
        Ncomponents = Ncomponents + 1
        Component(Ncomponents).CopyFrom(Component(i))
      End If
      ' A component already in its packed position (i equals the count) is kept; every other
      ' visited slot has been either copied down or left blank, so it is reset.
      If i <> Ncomponents Then Component(i).Init()
    Next i

    NErrors = 0
    Call CheckComponents()

    'recheck results
    Call AssignValues()
  End Sub

#End Region

#Region "Menu Items"

  Private Sub mnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOK.Click
    Call SaveValues()
    HasRun = False
    ' Everything after the colon belongs to the inner If. When PostErrorCancel returns False, the
    ' form stays open with the saved values and no backup is restored.
    If NErrors = 0 And Not Ier Then Me.Close() Else If PostErrorCancel() Then CaseBackup(1) : Me.Close()
  End Sub

  ''' <summary>
  ''' CaseBackup(1) is the counterpart of the CaseBackup(0) call made on load, so Cancel does not
  ''' keep any SaveValues already done by an OK that left the form open.
  ''' </summary>
  Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
    CaseBackup(1)
    Me.Close()
  End Sub

  Private Sub mnuHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
    GetHelpTopic(Me, hlpTopic)
  End Sub

#End Region

#Region "Controls Changed"

  ''' <summary>
  ''' Walks the control tree recursively, recursing into any non-TextBox that has children, so text
  ''' boxes nested in inner panels are also hooked. Each call adds the handler again, so it is meant
  ''' to run once per form.
  ''' </summary>
  Private Sub HandleTextBoxes(ByVal container As Control)
    Dim ctl As Control
    For Each ctl In container.Controls
      If TypeOf ctl Is TextBox Then
        AddHandler DirectCast(ctl, TextBox).TextChanged, AddressOf OnTextboxChange
      ElseIf ctl.Controls.Count > 0 Then
        Call HandleTextBoxes(ctl)
      End If
    Next
  End Sub

#End Region

End Class
