' Partial form that declares a toolbar of web-navigation buttons with separators, an embedded web
' browser, a panel, and private state: a fixed array of statistic labels, five integer indices and
' a Boolean flag; the constructor builds the controls through InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmParent
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can bind to their Click events.
    ''' </summary>
    Friend WithEvents btnWebGoBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnWebGoForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnWebRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnP8Home As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnP8Help As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents webSplash As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    ''' <summary>
    ''' The order is fixed, so an index picks a label: 0 gives "Zip" and 11 gives "Mass Balance
    ''' Error %".
    ''' </summary>
    Dim Statlab() As String = {"Zip", "Load Reduction %", "Mass Balance", "Hydraulics", _
                               "Conc Stats vs Device", "Conc Stats vs Variable", "Terms", "Flow ac-ft", _
                               "Load lbs", "Conc ppm", "Load lbs/yr", "Mass Balance Error %"}
    ''' <summary>
    ''' These integers start at 0 by default, and IsPop starts False.
    ''' </summary>
    Dim Jdec As Integer
    Dim Jvar As Integer
    Dim Jdev As Integer
    Dim Jstat As Integer
    Dim Jterm As Integer
    Dim IsPop As Boolean

    ''' <summary>
    ''' Calling InitializeComponent first assigns the WithEvents controls before any other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
