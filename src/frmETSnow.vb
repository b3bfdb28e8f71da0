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
