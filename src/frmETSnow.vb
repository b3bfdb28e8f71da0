<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmETSnow
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents VF_3 As TextBox
    Friend WithEvents ET_3 As TextBox
    Friend WithEvents AT_3 As TextBox
    Friend WithEvents DL_3 As TextBox
    Friend WithEvents TextBox96 As TextBox
    Friend WithEvents TextBox97 As TextBox
    Friend WithEvents VF_2 As TextBox
    Friend WithEvents ET_2 As TextBox
    Friend WithEvents AT_2 As TextBox
    Friend WithEvents DL_2 As TextBox
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents VF_1 As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents ET_1 As TextBox
    Friend WithEvents AT_1 As TextBox
    Friend WithEvents DL_1 As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents mnuHelp As ToolStripButton
    Friend WithEvents mnuCancel As ToolStripButton
    ''' <summary>
    ''' Any Handles clause must use this exact spelling, mnOK rather than mnuOK.
    ''' </summary>
    Friend WithEvents mnOK As ToolStripButton
    Friend WithEvents Toolbar1 As ToolStrip
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents Label32 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents mnuCheck As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator

    ''' <summary>
    ''' Field initializers run when the form is constructed and before InitializeComponent, so each
    ''' dialog instance gets its own new clsEtSnow.
    ''' </summary>
    Dim ETSnowSelected As New clsEtSnow

    ''' <summary>
    ''' The debugger steps over this constructor. Every control field stays Nothing until
    ''' InitializeComponent has run, so no control may be touched before it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call. During finalization, managed
        ' objects such as the component container must not be touched.
        If Disposing Then
            ' The container stays Nothing when the designer added no components that need it.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the window handle and child controls are released
        ' whether or not Disposing is True.
        MyBase.Dispose(Disposing)
    End Sub
End Class

Partial Friend Class frmETSnow

    Dim StartingUp As Boolean

    Private hlpTopic As String = "et_snowmelt.htm"

    Private Sub frmETSnow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NErrors = 0
        Call CaseBackup(0)
        Call ETSnowSelected.CopyFrom(EtSnow)
        StartingUp = True
        Call AssignValues()
        ' As in frmGeneral, the checks are attached after the boxes are filled, and only to the
        ' text boxes inside Panel1.
        Call HandleTextBoxes(Me.Panel1)
        StartingUp = False
        Call SetTips(Me)
    End Sub

    ''' <summary>
    ''' The monthly boxes are named by column and month number: DL_1 to DL_12, AT_, ET_ and VF_.
    ''' </summary>
    Private Function MonthBox(ByVal col As String, ByVal i As Integer) As TextBox
        MonthBox = Me.Controls.Find(col & "_" & i, True)(0)
    End Function

    Public Sub AssignValues()
        Dim i As Integer
        With ETSnowSelected
            For i = 1 To 12
                MonthBox("AT", i).Text = (.Airt(i))
                MonthBox("DL", i).Text = (.Dhours(i))
                MonthBox("VF", i).Text = (.Cover(i))
                ' ETmon and ETyear are not copied by CopyFrom; they show what the last run's
                ' EtLoad computed, 0 before any run.
                MonthBox("ET", i).Text = (Math.Round(EtSnow.ETmon(i), 2))
            Next i
            ET_Y.Text = (Math.Round(EtSnow.ETyear, 2))
            txtMeltCoef.Text = (.Smcoef)
            txtAbstraction.Text = (.Absmelt)
            txtTSnow.Text = (.Tsnow)
            txtTMelt.Text = (.Tmelt)
            txtTFreeze.Text = (.Tamc3)
            txtGrowing1.Text = (.Igs(1))
            txtGrowing2.Text = (.Igs(2))
            ' Index 2 of Pcut1 and Pcut2 is the growing season, index 1 the rest of the year;
            ' Pcut1 is the AMC-II cutoff and Pcut2 the AMC-III cutoff.
            txtAMC2_GS.Text = (.Pcut1(2))
            txtAMC3_GS.Text = (.Pcut2(2))
            txtAMC2_NGS.Text = (.Pcut1(1))
            txtAMC3_NGS.Text = (.Pcut2(1))
            txtETCalib.Text = (.ETcal)
        End With
    End Sub

    ''' <summary>
    ''' Reads the boxes into ETSnowSelected and returns its IsValid. EtSnow is not touched here.
    ''' </summary>
    Public Function SaveValues() As Boolean
        Dim i As Integer
        With ETSnowSelected
            For i = 1 To 12
                ' Air temperatures may be below zero; the other monthly values may not.
                .Airt(i) = ToVal(0, MonthBox("AT", i).Text)
                .Dhours(i) = ToVal(1, MonthBox("DL", i).Text)
                .Cover(i) = ToVal(1, MonthBox("VF", i).Text)
            Next i
            .Smcoef = ToVal(1, txtMeltCoef.Text)
            .Absmelt = ToVal(1, txtAbstraction.Text)
            .Tsnow = ToVal(0, txtTSnow.Text)
            .Tmelt = ToVal(0, txtTMelt.Text)
            .Tamc3 = ToVal(0, txtTFreeze.Text)
            ' No clamping here, so a month outside 1 to 12 reaches IsValid as typed.
            .Igs(1) = CInt(ToVal(0, txtGrowing1.Text))
            .Igs(2) = CInt(ToVal(0, txtGrowing2.Text))
            .Pcut1(2) = ToVal(1, txtAMC2_GS.Text)
            .Pcut2(2) = ToVal(1, txtAMC3_GS.Text)
            .Pcut1(1) = ToVal(1, txtAMC2_NGS.Text)
            .Pcut2(1) = ToVal(1, txtAMC3_NGS.Text)
            .ETcal = ToVal(1, txtETCalib.Text)
            SaveValues = .IsValid
        End With
    End Function

    Private Sub mnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnOK.Click
        If SaveValues() Then
            EtSnow.CopyFrom(ETSnowSelected)
            HasRun = False
            Me.Close()
        Else
            ' EtSnow keeps its previous values; Cancel in the message box closes the form.
            If PostErrorCancel() = True Then Me.Close()
        End If
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        ' This restores from the backup that CaseBackup(0) made when the form loaded.
        Call CaseBackup(1)
        Me.Close()
    End Sub

    Private Sub mnuCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCheck.Click
        'Check only: the values stay in the form until OK
        If SaveValues() Then
            MsgBox("Input values seem OK")
        ElseIf PostErrorCancel() = True Then
            Me.Close()
        End If
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        Call GetHelpTopic(Me, hlpTopic)
    End Sub

    Private Sub HandleTextBoxes(ByVal container As Control)
        For Each ctrl As Control In container.Controls
            If TypeOf ctrl Is TextBox Then
                AddHandler CType(ctrl, TextBox).TextChanged, AddressOf OnTextboxChange
            ElseIf ctrl.Controls.Count > 0 Then
                HandleTextBoxes(ctrl)
            End If
        Next
    End Sub

    Public Sub OnTextboxChange(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Boxes tagged "txt" (the three critical temperatures) may be negative, and so may the
        ' monthly air temperatures; every other box must hold a positive number. The ET column is
        ' display only and is not checked.
        If (StartingUp Or sender.tag = "txt" Or sender.tag = "date") Then Exit Sub
        Dim nm As String = Mid(sender.Name, 1, 3)
        If nm = "ET_" Then Exit Sub
        Dim txt As String = sender.text
        Dim ok As Boolean
        If nm = "AT_" Then ok = VerifyNumber(txt) Else ok = VerifyPositive(txt)
        If Not ok Then
            sender.Text = ("")
        End If
    End Sub
End Class
