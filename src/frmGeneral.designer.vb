<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeneral
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
    Friend WithEvents P8Help As System.Windows.Forms.HelpProvider
    Public WithEvents _lblLabel_2 As System.Windows.Forms.Label
    Public WithEvents _lblLabel_1 As System.Windows.Forms.Label
    Public WithEvents txtPasses As System.Windows.Forms.TextBox
    Public WithEvents _lblLabel_0 As System.Windows.Forms.Label
    Public WithEvents txtPrecipScale As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtTitle As System.Windows.Forms.TextBox
    Public WithEvents TxtPrecipFile As System.Windows.Forms.TextBox
    Public WithEvents txtStartDate As System.Windows.Forms.TextBox
    Public WithEvents txtKeepDate As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtStopDate As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtTempFile As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtAirTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripButton
    Public WithEvents mnuCancel As System.Windows.Forms.ToolStripButton
    Public WithEvents mnOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents txtTimeStep As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents txtMIT As System.Windows.Forms.TextBox
    Public WithEvents txtContinuity As System.Windows.Forms.TextBox
    Friend WithEvents mnuCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents txtFile As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtParticleFile As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSelectPrecipFile As System.Windows.Forms.Button
    Friend WithEvents btnSelectTempFile As System.Windows.Forms.Button
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents txtBreakPoint As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGeneral))
        Me.P8Help = New System.Windows.Forms.HelpProvider()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.mnuHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCheck = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnOK = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtAirTemp = New System.Windows.Forms.TextBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me._lblLabel_2 = New System.Windows.Forms.Label()
        Me._lblLabel_1 = New System.Windows.Forms.Label()
        Me.txtPasses = New System.Windows.Forms.TextBox()
        Me._lblLabel_0 = New System.Windows.Forms.Label()
        Me.txtPrecipScale = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.TxtPrecipFile = New System.Windows.Forms.TextBox()
        Me.txtStartDate = New System.Windows.Forms.TextBox()
        Me.txtKeepDate = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtStopDate = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTempFile = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtTimeStep = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtMIT = New System.Windows.Forms.TextBox()
        Me.txtContinuity = New System.Windows.Forms.TextBox()
        Me.txtFile = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtParticleFile = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnSelectPrecipFile = New System.Windows.Forms.Button()
        Me.btnSelectTempFile = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBreakPoint = New System.Windows.Forms.TextBox()
        Me.Toolbar1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'P8Help
        '
        Me.P8Help.HelpNamespace = ""
        '
        'Toolbar1
        '
        Me.Toolbar1.AllowItemReorder = True
        Me.Toolbar1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P8Help.SetHelpKeyword(Me.Toolbar1, """1012""")
        Me.P8Help.SetHelpNavigator(Me.Toolbar1, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.ToolStripSeparator2, Me.mnuCheck, Me.ToolStripSeparator1, Me.mnuCancel, Me.ToolStripSeparator3, Me.mnOK, Me.ToolStripSeparator4})
        Me.Toolbar1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Padding = New System.Windows.Forms.Padding(2)
        Me.Toolbar1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Toolbar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P8Help.SetShowHelp(Me.Toolbar1, True)
        Me.Toolbar1.Size = New System.Drawing.Size(700, 27)
        Me.Toolbar1.TabIndex = 86
        '
        'mnuHelp
        '
        Me.mnuHelp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(37, 20)
        Me.mnuHelp.Text = "Help"
        Me.mnuHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnuHelp.ToolTipText = "Get help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'mnuCheck
        '
        Me.mnuCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuCheck.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCheck.Image = CType(resources.GetObject("mnuCheck.Image"), System.Drawing.Image)
        Me.mnuCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuCheck.Name = "mnuCheck"
        Me.mnuCheck.Size = New System.Drawing.Size(46, 20)
        Me.mnuCheck.Text = "Check"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'mnuCancel
        '
        Me.mnuCancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuCancel.Name = "mnuCancel"
        Me.mnuCancel.Size = New System.Drawing.Size(50, 20)
        Me.mnuCancel.Text = "Cancel"
        Me.mnuCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnuCancel.ToolTipText = "Ignore edits & return to program menu"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 23)
        '
        'mnOK
        '
        Me.mnOK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnOK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnOK.Name = "mnOK"
        Me.mnOK.Size = New System.Drawing.Size(28, 20)
        Me.mnOK.Text = "OK"
        Me.mnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnOK.ToolTipText = "Save edits & return to program menu"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 23)
        '
        'txtAirTemp
        '
        Me.txtAirTemp.AcceptsReturn = True
        Me.txtAirTemp.BackColor = System.Drawing.SystemColors.Window
        Me.txtAirTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAirTemp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAirTemp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.P8Help.SetHelpKeyword(Me.txtAirTemp, "61")
        Me.P8Help.SetHelpNavigator(Me.txtAirTemp, System.Windows.Forms.HelpNavigator.TopicId)
        Me.txtAirTemp.Location = New System.Drawing.Point(3, 16)
        Me.txtAirTemp.MaxLength = 0
        Me.txtAirTemp.Name = "txtAirTemp"
        Me.txtAirTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P8Help.SetShowHelp(Me.txtAirTemp, True)
        Me.txtAirTemp.Size = New System.Drawing.Size(87, 23)
        Me.txtAirTemp.TabIndex = 6
        Me.txtAirTemp.Tag = "txt"
        Me.txtAirTemp.Text = "Text1"
        Me.txtAirTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNotes
        '
        Me.txtNotes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P8Help.SetHelpKeyword(Me.txtNotes, "1012")
        Me.P8Help.SetHelpNavigator(Me.txtNotes, System.Windows.Forms.HelpNavigator.TopicId)
        Me.txtNotes.Location = New System.Drawing.Point(135, 461)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.P8Help.SetShowHelp(Me.txtNotes, True)
        Me.txtNotes.Size = New System.Drawing.Size(405, 117)
        Me.txtNotes.TabIndex = 16
        Me.txtNotes.Text = "hello" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "two per"
        '
        '_lblLabel_2
        '
        Me._lblLabel_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_2.Location = New System.Drawing.Point(30, 461)
        Me._lblLabel_2.Name = "_lblLabel_2"
        Me._lblLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_2.Size = New System.Drawing.Size(66, 24)
        Me._lblLabel_2.TabIndex = 14
        Me._lblLabel_2.Text = "Notes"
        Me._lblLabel_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_lblLabel_1
        '
        Me._lblLabel_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_1.Location = New System.Drawing.Point(28, 134)
        Me._lblLabel_1.Name = "_lblLabel_1"
        Me._lblLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_1.Size = New System.Drawing.Size(204, 21)
        Me._lblLabel_1.TabIndex = 9
        Me._lblLabel_1.Text = "Hourly Precip File"
        Me._lblLabel_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPasses
        '
        Me.txtPasses.AcceptsReturn = True
        Me.txtPasses.BackColor = System.Drawing.SystemColors.Window
        Me.txtPasses.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPasses.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPasses.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPasses.Location = New System.Drawing.Point(2, 47)
        Me.txtPasses.MaxLength = 0
        Me.txtPasses.Name = "txtPasses"
        Me.txtPasses.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPasses.Size = New System.Drawing.Size(87, 23)
        Me.txtPasses.TabIndex = 7
        Me.txtPasses.Text = "Text1"
        Me.txtPasses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_lblLabel_0
        '
        Me._lblLabel_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_0.Location = New System.Drawing.Point(57, 259)
        Me._lblLabel_0.Name = "_lblLabel_0"
        Me._lblLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_0.Size = New System.Drawing.Size(175, 24)
        Me._lblLabel_0.TabIndex = 6
        Me._lblLabel_0.Text = "Passes Thru Storm File"
        Me._lblLabel_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecipScale
        '
        Me.txtPrecipScale.AcceptsReturn = True
        Me.txtPrecipScale.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrecipScale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrecipScale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecipScale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrecipScale.Location = New System.Drawing.Point(3, 78)
        Me.txtPrecipScale.MaxLength = 0
        Me.txtPrecipScale.Name = "txtPrecipScale"
        Me.txtPrecipScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrecipScale.Size = New System.Drawing.Size(87, 23)
        Me.txtPrecipScale.TabIndex = 8
        Me.txtPrecipScale.Text = "Text1"
        Me.txtPrecipScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(57, 290)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(175, 24)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Precipitation Scale Factor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(57, 334)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(175, 24)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Start Date"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(57, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(175, 24)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "Case File Name"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(57, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(175, 24)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "Case Title"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitle
        '
        Me.txtTitle.AcceptsReturn = True
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Window
        Me.txtTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTitle.Location = New System.Drawing.Point(247, 74)
        Me.txtTitle.MaxLength = 0
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTitle.Size = New System.Drawing.Size(201, 23)
        Me.txtTitle.TabIndex = 2
        Me.txtTitle.Text = "Text1"
        '
        'TxtPrecipFile
        '
        Me.TxtPrecipFile.AcceptsReturn = True
        Me.TxtPrecipFile.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPrecipFile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPrecipFile.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrecipFile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPrecipFile.Location = New System.Drawing.Point(247, 134)
        Me.TxtPrecipFile.MaxLength = 0
        Me.TxtPrecipFile.Name = "TxtPrecipFile"
        Me.TxtPrecipFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPrecipFile.Size = New System.Drawing.Size(201, 23)
        Me.TxtPrecipFile.TabIndex = 4
        Me.TxtPrecipFile.Text = "Text1"
        Me.TxtPrecipFile.WordWrap = False
        '
        'txtStartDate
        '
        Me.txtStartDate.AcceptsReturn = True
        Me.txtStartDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtStartDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStartDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStartDate.Location = New System.Drawing.Point(3, 121)
        Me.txtStartDate.MaxLength = 0
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStartDate.Size = New System.Drawing.Size(87, 23)
        Me.txtStartDate.TabIndex = 9
        Me.txtStartDate.Tag = "date"
        Me.txtStartDate.Text = "Text1"
        Me.txtStartDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKeepDate
        '
        Me.txtKeepDate.AcceptsReturn = True
        Me.txtKeepDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtKeepDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKeepDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKeepDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKeepDate.Location = New System.Drawing.Point(3, 152)
        Me.txtKeepDate.MaxLength = 0
        Me.txtKeepDate.Name = "txtKeepDate"
        Me.txtKeepDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKeepDate.Size = New System.Drawing.Size(87, 23)
        Me.txtKeepDate.TabIndex = 10
        Me.txtKeepDate.Tag = "date"
        Me.txtKeepDate.Text = "Text1"
        Me.txtKeepDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(57, 365)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(175, 24)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Keep Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStopDate
        '
        Me.txtStopDate.AcceptsReturn = True
        Me.txtStopDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtStopDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStopDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStopDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStopDate.Location = New System.Drawing.Point(3, 183)
        Me.txtStopDate.MaxLength = 0
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStopDate.Size = New System.Drawing.Size(87, 23)
        Me.txtStopDate.TabIndex = 11
        Me.txtStopDate.Tag = "date"
        Me.txtStopDate.Text = "Text1"
        Me.txtStopDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(57, 395)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(175, 24)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "Stop Date"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTempFile
        '
        Me.txtTempFile.AcceptsReturn = True
        Me.txtTempFile.BackColor = System.Drawing.SystemColors.Window
        Me.txtTempFile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTempFile.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempFile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTempFile.Location = New System.Drawing.Point(247, 165)
        Me.txtTempFile.MaxLength = 0
        Me.txtTempFile.Name = "txtTempFile"
        Me.txtTempFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTempFile.Size = New System.Drawing.Size(201, 23)
        Me.txtTempFile.TabIndex = 5
        Me.txtTempFile.Text = "Text1"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(28, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(204, 21)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Daily Air Temperature File"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(30, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(202, 24)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Air Temperature Offset (Deg-F)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtAirTemp)
        Me.Panel1.Controls.Add(Me.txtPrecipScale)
        Me.Panel1.Controls.Add(Me.txtPasses)
        Me.Panel1.Controls.Add(Me.txtStartDate)
        Me.Panel1.Controls.Add(Me.txtKeepDate)
        Me.Panel1.Controls.Add(Me.txtStopDate)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(260, 216)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(98, 219)
        Me.Panel1.TabIndex = 87
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(371, 282)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(201, 24)
        Me.Label24.TabIndex = 93
        Me.Label24.Text = "Time Steps Per Hour (Integer)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTimeStep
        '
        Me.txtTimeStep.AcceptsReturn = True
        Me.txtTimeStep.BackColor = System.Drawing.SystemColors.Window
        Me.txtTimeStep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTimeStep.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeStep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTimeStep.Location = New System.Drawing.Point(589, 283)
        Me.txtTimeStep.MaxLength = 0
        Me.txtTimeStep.Name = "txtTimeStep"
        Me.txtTimeStep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTimeStep.Size = New System.Drawing.Size(46, 23)
        Me.txtTimeStep.TabIndex = 13
        Me.txtTimeStep.Text = "Text1"
        Me.txtTimeStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(371, 325)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(201, 24)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "Minimum Inter-Event Time (hrs)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(369, 365)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(203, 24)
        Me.Label20.TabIndex = 91
        Me.Label20.Text = "Maximum Continuity Error (%)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMIT
        '
        Me.txtMIT.AcceptsReturn = True
        Me.txtMIT.BackColor = System.Drawing.SystemColors.Window
        Me.txtMIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMIT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMIT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMIT.Location = New System.Drawing.Point(589, 325)
        Me.txtMIT.MaxLength = 0
        Me.txtMIT.Name = "txtMIT"
        Me.txtMIT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMIT.Size = New System.Drawing.Size(46, 23)
        Me.txtMIT.TabIndex = 14
        Me.txtMIT.Text = "Text1"
        Me.txtMIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtContinuity
        '
        Me.txtContinuity.AcceptsReturn = True
        Me.txtContinuity.BackColor = System.Drawing.SystemColors.Window
        Me.txtContinuity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtContinuity.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContinuity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtContinuity.Location = New System.Drawing.Point(589, 365)
        Me.txtContinuity.MaxLength = 0
        Me.txtContinuity.Name = "txtContinuity"
        Me.txtContinuity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtContinuity.Size = New System.Drawing.Size(46, 23)
        Me.txtContinuity.TabIndex = 15
        Me.txtContinuity.Text = "Text1"
        Me.txtContinuity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFile
        '
        Me.txtFile.AcceptsReturn = True
        Me.txtFile.BackColor = System.Drawing.SystemColors.Control
        Me.txtFile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFile.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFile.Location = New System.Drawing.Point(247, 43)
        Me.txtFile.MaxLength = 0
        Me.txtFile.Name = "txtFile"
        Me.txtFile.ReadOnly = True
        Me.txtFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFile.Size = New System.Drawing.Size(201, 23)
        Me.txtFile.TabIndex = 1
        Me.txtFile.TabStop = False
        Me.txtFile.Text = "Text1"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(57, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(175, 24)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "Particle File"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtParticleFile
        '
        Me.txtParticleFile.AcceptsReturn = True
        Me.txtParticleFile.BackColor = System.Drawing.SystemColors.Control
        Me.txtParticleFile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtParticleFile.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParticleFile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtParticleFile.Location = New System.Drawing.Point(247, 105)
        Me.txtParticleFile.MaxLength = 0
        Me.txtParticleFile.Name = "txtParticleFile"
        Me.txtParticleFile.ReadOnly = True
        Me.txtParticleFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtParticleFile.Size = New System.Drawing.Size(201, 23)
        Me.txtParticleFile.TabIndex = 3
        Me.txtParticleFile.TabStop = False
        Me.txtParticleFile.Text = "Text1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnSelectPrecipFile
        '
        Me.btnSelectPrecipFile.Location = New System.Drawing.Point(464, 134)
        Me.btnSelectPrecipFile.Name = "btnSelectPrecipFile"
        Me.btnSelectPrecipFile.Size = New System.Drawing.Size(76, 23)
        Me.btnSelectPrecipFile.TabIndex = 96
        Me.btnSelectPrecipFile.Text = "Select File"
        Me.btnSelectPrecipFile.UseVisualStyleBackColor = True
        '
        'btnSelectTempFile
        '
        Me.btnSelectTempFile.Location = New System.Drawing.Point(464, 165)
        Me.btnSelectTempFile.Name = "btnSelectTempFile"
        Me.btnSelectTempFile.Size = New System.Drawing.Size(76, 23)
        Me.btnSelectTempFile.TabIndex = 98
        Me.btnSelectTempFile.Text = "Select File"
        Me.btnSelectTempFile.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(371, 243)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(201, 24)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "Rainfall Breakpoint (inches)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBreakPoint
        '
        Me.txtBreakPoint.AcceptsReturn = True
        Me.txtBreakPoint.BackColor = System.Drawing.SystemColors.Window
        Me.txtBreakPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBreakPoint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBreakPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBreakPoint.Location = New System.Drawing.Point(589, 244)
        Me.txtBreakPoint.MaxLength = 0
        Me.txtBreakPoint.Name = "txtBreakPoint"
        Me.txtBreakPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBreakPoint.Size = New System.Drawing.Size(46, 23)
        Me.txtBreakPoint.TabIndex = 12
        Me.txtBreakPoint.Text = "Text1"
        Me.txtBreakPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(700, 618)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtBreakPoint)
        Me.Controls.Add(Me.btnSelectTempFile)
        Me.Controls.Add(Me.btnSelectPrecipFile)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtParticleFile)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtTimeStep)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtMIT)
        Me.Controls.Add(Me.txtContinuity)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTempFile)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtPrecipFile)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._lblLabel_0)
        Me.Controls.Add(Me._lblLabel_1)
        Me.Controls.Add(Me._lblLabel_2)
        Me.Controls.Add(Me.txtFile)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.P8Help.SetHelpKeyword(Me, "1012")
        Me.P8Help.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGeneral"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P8Help.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.Text = " General Case Specifications"
        Me.Toolbar1.ResumeLayout(false)
        Me.Toolbar1.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
#End Region 
End Class
