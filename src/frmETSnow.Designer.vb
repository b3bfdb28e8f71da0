Partial Class frmETSnow
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmETSnow))
		Me.P8Help = New System.Windows.Forms.HelpProvider
		Me.Toolbar1 = New System.Windows.Forms.ToolStrip
		Me.mnuHelp = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuCancel = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuCheck = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
		Me.mnOK = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
		Me._lblLabel_2 = New System.Windows.Forms.Label
		Me.txtGrowing1 = New System.Windows.Forms.TextBox
		Me.txtTSnow = New System.Windows.Forms.TextBox
		Me.txtMeltCoef = New System.Windows.Forms.TextBox
		Me.txtTMelt = New System.Windows.Forms.TextBox
		Me.txtGrowing2 = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.txtAbstraction = New System.Windows.Forms.TextBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.txtTFreeze = New System.Windows.Forms.TextBox
		Me.txtAMC3_GS = New System.Windows.Forms.TextBox
		Me.txtAMC2_GS = New System.Windows.Forms.TextBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.txtAMC3_NGS = New System.Windows.Forms.TextBox
		Me.txtAMC2_NGS = New System.Windows.Forms.TextBox
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.txtETCalib = New System.Windows.Forms.TextBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Label3 = New System.Windows.Forms.Label
		Me.AT_5 = New System.Windows.Forms.TextBox
		Me.Label60 = New System.Windows.Forms.Label
		Me.ET_Y = New System.Windows.Forms.TextBox
		Me.TextBox26 = New System.Windows.Forms.TextBox
		Me.VF_12 = New System.Windows.Forms.TextBox
		Me.ET_12 = New System.Windows.Forms.TextBox
		Me.AT_12 = New System.Windows.Forms.TextBox
		Me.DL_12 = New System.Windows.Forms.TextBox
		Me.TextBox32 = New System.Windows.Forms.TextBox
		Me.VF_11 = New System.Windows.Forms.TextBox
		Me.ET_11 = New System.Windows.Forms.TextBox
		Me.AT_11 = New System.Windows.Forms.TextBox
		Me.DL_11 = New System.Windows.Forms.TextBox
		Me.TextBox37 = New System.Windows.Forms.TextBox
		Me.VF_10 = New System.Windows.Forms.TextBox
		Me.ET_10 = New System.Windows.Forms.TextBox
		Me.AT_10 = New System.Windows.Forms.TextBox
		Me.DL_10 = New System.Windows.Forms.TextBox
		Me.TextBox44 = New System.Windows.Forms.TextBox
		Me.VF_9 = New System.Windows.Forms.TextBox
		Me.Label32 = New System.Windows.Forms.Label
		Me.TextBox47 = New System.Windows.Forms.TextBox
		Me.ET_9 = New System.Windows.Forms.TextBox
		Me.AT_9 = New System.Windows.Forms.TextBox
		Me.DL_9 = New System.Windows.Forms.TextBox
		Me.TextBox52 = New System.Windows.Forms.TextBox
		Me.VF_8 = New System.Windows.Forms.TextBox
		Me.TextBox55 = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.ET_8 = New System.Windows.Forms.TextBox
		Me.AT_8 = New System.Windows.Forms.TextBox
		Me.DL_8 = New System.Windows.Forms.TextBox
		Me.TextBox60 = New System.Windows.Forms.TextBox
		Me.VF_7 = New System.Windows.Forms.TextBox
		Me.TextBox63 = New System.Windows.Forms.TextBox
		Me.ET_7 = New System.Windows.Forms.TextBox
		Me.AT_7 = New System.Windows.Forms.TextBox
		Me.DL_7 = New System.Windows.Forms.TextBox
		Me.TextBox68 = New System.Windows.Forms.TextBox
		Me.VF_6 = New System.Windows.Forms.TextBox
		Me.TextBox70 = New System.Windows.Forms.TextBox
		Me.ET_6 = New System.Windows.Forms.TextBox
		Me.AT_6 = New System.Windows.Forms.TextBox
		Me.DL_6 = New System.Windows.Forms.TextBox
		Me.TextBox75 = New System.Windows.Forms.TextBox
		Me.VF_5 = New System.Windows.Forms.TextBox
		Me.TextBox78 = New System.Windows.Forms.TextBox
		Me.ET_5 = New System.Windows.Forms.TextBox
		Me.TextBox80 = New System.Windows.Forms.TextBox
		Me.DL_5 = New System.Windows.Forms.TextBox
		Me.TextBox83 = New System.Windows.Forms.TextBox
		Me.TextBox84 = New System.Windows.Forms.TextBox
		Me.VF_4 = New System.Windows.Forms.TextBox
		Me.ET_4 = New System.Windows.Forms.TextBox
		Me.AT_4 = New System.Windows.Forms.TextBox
		Me.DL_4 = New System.Windows.Forms.TextBox
		Me.TextBox90 = New System.Windows.Forms.TextBox
		Me.TextBox91 = New System.Windows.Forms.TextBox
		Me.VF_3 = New System.Windows.Forms.TextBox
		Me.ET_3 = New System.Windows.Forms.TextBox
		Me.AT_3 = New System.Windows.Forms.TextBox
		Me.DL_3 = New System.Windows.Forms.TextBox
		Me.TextBox96 = New System.Windows.Forms.TextBox
		Me.TextBox97 = New System.Windows.Forms.TextBox
		Me.VF_2 = New System.Windows.Forms.TextBox
		Me.ET_2 = New System.Windows.Forms.TextBox
		Me.AT_2 = New System.Windows.Forms.TextBox
		Me.DL_2 = New System.Windows.Forms.TextBox
		Me.TextBox102 = New System.Windows.Forms.TextBox
		Me.Label39 = New System.Windows.Forms.Label
		Me.VF_1 = New System.Windows.Forms.TextBox
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.TextBox104 = New System.Windows.Forms.TextBox
		Me.Label53 = New System.Windows.Forms.Label
		Me.ET_1 = New System.Windows.Forms.TextBox
		Me.AT_1 = New System.Windows.Forms.TextBox
		Me.DL_1 = New System.Windows.Forms.TextBox
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.Label59 = New System.Windows.Forms.Label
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
		Me.P8Help.SetHelpNavigator(Me.Toolbar1, System.Windows.Forms.HelpNavigator.TopicId)
		Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.ToolStripSeparator1, Me.mnuCancel, Me.ToolStripSeparator2, Me.mnuCheck, Me.ToolStripSeparator4, Me.mnOK, Me.ToolStripSeparator3})
		Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
		Me.Toolbar1.Name = "Toolbar1"
		Me.Toolbar1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
		Me.P8Help.SetShowHelp(Me.Toolbar1, True)
		Me.Toolbar1.Size = New System.Drawing.Size(833, 25)
		Me.Toolbar1.TabIndex = 151
		'
		'mnuHelp
		'
		Me.mnuHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(37, 22)
		Me.mnuHelp.Text = "Help"
		Me.mnuHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.mnuHelp.ToolTipText = "Get help"
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
		'
		'mnuCancel
		'
		Me.mnuCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.mnuCancel.Name = "mnuCancel"
		Me.mnuCancel.Size = New System.Drawing.Size(50, 22)
		Me.mnuCancel.Text = "Cancel"
		Me.mnuCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.mnuCancel.ToolTipText = "Ignore edits & return to program menu"
		'
		'ToolStripSeparator2
		'
		Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
		Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
		'
		'mnuCheck
		'
		Me.mnuCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.mnuCheck.Image = CType(resources.GetObject("mnuCheck.Image"), System.Drawing.Image)
		Me.mnuCheck.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.mnuCheck.Name = "mnuCheck"
		Me.mnuCheck.Size = New System.Drawing.Size(46, 22)
		Me.mnuCheck.Text = "Check"
		'
		'ToolStripSeparator4
		'
		Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
		Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
		'
		'mnOK
		'
		Me.mnOK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.mnOK.Name = "mnOK"
		Me.mnOK.Size = New System.Drawing.Size(28, 22)
		Me.mnOK.Text = "OK"
		Me.mnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.mnOK.ToolTipText = "Save edits & return to program menu"
		'
		'ToolStripSeparator3
		'
		Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
		Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
		'
		'_lblLabel_2
		'
		Me._lblLabel_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabel_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblLabel_2.Location = New System.Drawing.Point(40, 168)
		Me._lblLabel_2.Name = "_lblLabel_2"
		Me._lblLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLabel_2.Size = New System.Drawing.Size(141, 24)
		Me._lblLabel_2.TabIndex = 14
		Me._lblLabel_2.Text = "Critical Temp (Deg-F)"
		Me._lblLabel_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtGrowing1
		'
		Me.txtGrowing1.AcceptsReturn = True
		Me.txtGrowing1.BackColor = System.Drawing.SystemColors.Window
		Me.txtGrowing1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGrowing1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGrowing1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGrowing1.Location = New System.Drawing.Point(223, 253)
		Me.txtGrowing1.MaxLength = 0
		Me.txtGrowing1.Name = "txtGrowing1"
		Me.txtGrowing1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGrowing1.Size = New System.Drawing.Size(46, 23)
		Me.txtGrowing1.TabIndex = 42
		Me.txtGrowing1.Text = "Text1"
		Me.txtGrowing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTSnow
		'
		Me.txtTSnow.AcceptsReturn = True
		Me.txtTSnow.BackColor = System.Drawing.SystemColors.Window
		Me.txtTSnow.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTSnow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTSnow.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTSnow.Location = New System.Drawing.Point(196, 168)
		Me.txtTSnow.MaxLength = 0
		Me.txtTSnow.Name = "txtTSnow"
		Me.txtTSnow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTSnow.Size = New System.Drawing.Size(46, 23)
		Me.txtTSnow.TabIndex = 39
		Me.txtTSnow.Tag = "txt"
		Me.txtTSnow.Text = "Text1"
		Me.txtTSnow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtMeltCoef
		'
		Me.txtMeltCoef.AcceptsReturn = True
		Me.txtMeltCoef.BackColor = System.Drawing.SystemColors.Window
		Me.txtMeltCoef.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMeltCoef.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMeltCoef.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMeltCoef.Location = New System.Drawing.Point(258, 57)
		Me.txtMeltCoef.MaxLength = 0
		Me.txtMeltCoef.Name = "txtMeltCoef"
		Me.txtMeltCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMeltCoef.Size = New System.Drawing.Size(46, 23)
		Me.txtMeltCoef.TabIndex = 37
		Me.txtMeltCoef.Text = "Text1"
		Me.txtMeltCoef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtTMelt
		'
		Me.txtTMelt.AcceptsReturn = True
		Me.txtTMelt.BackColor = System.Drawing.SystemColors.Window
		Me.txtTMelt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTMelt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTMelt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTMelt.Location = New System.Drawing.Point(274, 168)
		Me.txtTMelt.MaxLength = 0
		Me.txtTMelt.Name = "txtTMelt"
		Me.txtTMelt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTMelt.Size = New System.Drawing.Size(46, 23)
		Me.txtTMelt.TabIndex = 40
		Me.txtTMelt.Tag = "txt"
		Me.txtTMelt.Text = "Text1"
		Me.txtTMelt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtGrowing2
		'
		Me.txtGrowing2.AcceptsReturn = True
		Me.txtGrowing2.BackColor = System.Drawing.SystemColors.Window
		Me.txtGrowing2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGrowing2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGrowing2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGrowing2.Location = New System.Drawing.Point(326, 252)
		Me.txtGrowing2.MaxLength = 0
		Me.txtGrowing2.Name = "txtGrowing2"
		Me.txtGrowing2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGrowing2.Size = New System.Drawing.Size(46, 23)
		Me.txtGrowing2.TabIndex = 43
		Me.txtGrowing2.Text = "Text1"
		Me.txtGrowing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(174, 141)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(87, 24)
		Me.Label8.TabIndex = 18
		Me.Label8.Text = "SnowFall"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(254, 142)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(87, 24)
		Me.Label9.TabIndex = 23
		Me.Label9.Text = "SnowMelt"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(40, 57)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(203, 24)
		Me.Label1.TabIndex = 75
		Me.Label1.Text = "Melt Coef (Inches/Day - Deg-F)"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(37, 95)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(203, 24)
		Me.Label2.TabIndex = 77
		Me.Label2.Text = "Scale Factor for Max Abstraction"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtAbstraction
		'
		Me.txtAbstraction.AcceptsReturn = True
		Me.txtAbstraction.BackColor = System.Drawing.SystemColors.Window
		Me.txtAbstraction.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAbstraction.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAbstraction.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAbstraction.Location = New System.Drawing.Point(258, 96)
		Me.txtAbstraction.MaxLength = 0
		Me.txtAbstraction.Name = "txtAbstraction"
		Me.txtAbstraction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAbstraction.Size = New System.Drawing.Size(46, 23)
		Me.txtAbstraction.TabIndex = 38
		Me.txtAbstraction.Text = "Text1"
		Me.txtAbstraction.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(335, 141)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(87, 24)
		Me.Label6.TabIndex = 79
		Me.Label6.Text = "Soil Freeze"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtTFreeze
		'
		Me.txtTFreeze.AcceptsReturn = True
		Me.txtTFreeze.BackColor = System.Drawing.SystemColors.Window
		Me.txtTFreeze.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTFreeze.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTFreeze.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTFreeze.Location = New System.Drawing.Point(357, 169)
		Me.txtTFreeze.MaxLength = 0
		Me.txtTFreeze.Name = "txtTFreeze"
		Me.txtTFreeze.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTFreeze.Size = New System.Drawing.Size(46, 23)
		Me.txtTFreeze.TabIndex = 41
		Me.txtTFreeze.Tag = "txt"
		Me.txtTFreeze.Text = "Text1"
		Me.txtTFreeze.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtAMC3_GS
		'
		Me.txtAMC3_GS.AcceptsReturn = True
		Me.txtAMC3_GS.BackColor = System.Drawing.SystemColors.Window
		Me.txtAMC3_GS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAMC3_GS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAMC3_GS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAMC3_GS.Location = New System.Drawing.Point(318, 367)
		Me.txtAMC3_GS.MaxLength = 0
		Me.txtAMC3_GS.Name = "txtAMC3_GS"
		Me.txtAMC3_GS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAMC3_GS.Size = New System.Drawing.Size(46, 23)
		Me.txtAMC3_GS.TabIndex = 45
		Me.txtAMC3_GS.Text = "Text1"
		Me.txtAMC3_GS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtAMC2_GS
		'
		Me.txtAMC2_GS.AcceptsReturn = True
		Me.txtAMC2_GS.BackColor = System.Drawing.SystemColors.Window
		Me.txtAMC2_GS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAMC2_GS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAMC2_GS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAMC2_GS.Location = New System.Drawing.Point(229, 366)
		Me.txtAMC2_GS.MaxLength = 0
		Me.txtAMC2_GS.Name = "txtAMC2_GS"
		Me.txtAMC2_GS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAMC2_GS.Size = New System.Drawing.Size(46, 23)
		Me.txtAMC2_GS.TabIndex = 44
		Me.txtAMC2_GS.Text = "Text1"
		Me.txtAMC2_GS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(40, 301)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(363, 16)
		Me.Label10.TabIndex = 86
		Me.Label10.Text = "5-Day Antecedent Rainfall + Snowmelt (inches)"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtAMC3_NGS
		'
		Me.txtAMC3_NGS.AcceptsReturn = True
		Me.txtAMC3_NGS.BackColor = System.Drawing.SystemColors.Window
		Me.txtAMC3_NGS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAMC3_NGS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAMC3_NGS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAMC3_NGS.Location = New System.Drawing.Point(318, 403)
		Me.txtAMC3_NGS.MaxLength = 0
		Me.txtAMC3_NGS.Name = "txtAMC3_NGS"
		Me.txtAMC3_NGS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAMC3_NGS.Size = New System.Drawing.Size(46, 23)
		Me.txtAMC3_NGS.TabIndex = 47
		Me.txtAMC3_NGS.Text = "Text1"
		Me.txtAMC3_NGS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtAMC2_NGS
		'
		Me.txtAMC2_NGS.AcceptsReturn = True
		Me.txtAMC2_NGS.BackColor = System.Drawing.SystemColors.Window
		Me.txtAMC2_NGS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAMC2_NGS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAMC2_NGS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAMC2_NGS.Location = New System.Drawing.Point(229, 403)
		Me.txtAMC2_NGS.MaxLength = 0
		Me.txtAMC2_NGS.Name = "txtAMC2_NGS"
		Me.txtAMC2_NGS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAMC2_NGS.Size = New System.Drawing.Size(46, 23)
		Me.txtAMC2_NGS.TabIndex = 46
		Me.txtAMC2_NGS.Text = "Text1"
		Me.txtAMC2_NGS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(14, 22)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(203, 24)
		Me.Label16.TabIndex = 92
		Me.Label16.Text = "Snowmelt Parameters"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(14, 208)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(203, 24)
		Me.Label17.TabIndex = 93
		Me.Label17.Text = "Pervious Area Runoff Parameters"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtETCalib
		'
		Me.txtETCalib.AcceptsReturn = True
		Me.txtETCalib.BackColor = System.Drawing.SystemColors.Window
		Me.txtETCalib.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtETCalib.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtETCalib.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtETCalib.Location = New System.Drawing.Point(229, 467)
		Me.txtETCalib.MaxLength = 0
		Me.txtETCalib.Name = "txtETCalib"
		Me.txtETCalib.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtETCalib.Size = New System.Drawing.Size(46, 23)
		Me.txtETCalib.TabIndex = 48
		Me.txtETCalib.Text = "Text1"
		Me.txtETCalib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(174, 141)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(87, 24)
		Me.Label22.TabIndex = 18
		Me.Label22.Text = "SnowFall"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(254, 141)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(87, 24)
		Me.Label23.TabIndex = 23
		Me.Label23.Text = "SnowMelt"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(335, 141)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(87, 24)
		Me.Label27.TabIndex = 79
		Me.Label27.Text = "Soil Freeze"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(60, 252)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(147, 25)
		Me.Label28.TabIndex = 80
		Me.Label28.Text = "Growing Season Months"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(277, 250)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(49, 26)
		Me.Label29.TabIndex = 81
		Me.Label29.Text = "thru"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(70, 401)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(147, 25)
		Me.Label30.TabIndex = 84
		Me.Label30.Text = "Non-Growing Season"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(302, 335)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(87, 24)
		Me.Label33.TabIndex = 87
		Me.Label33.Text = "AMC-III"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.Label3)
		Me.Panel1.Controls.Add(Me.AT_5)
		Me.Panel1.Controls.Add(Me.Label60)
		Me.Panel1.Controls.Add(Me.ET_Y)
		Me.Panel1.Controls.Add(Me.TextBox26)
		Me.Panel1.Controls.Add(Me.VF_12)
		Me.Panel1.Controls.Add(Me.txtETCalib)
		Me.Panel1.Controls.Add(Me.ET_12)
		Me.Panel1.Controls.Add(Me.AT_12)
		Me.Panel1.Controls.Add(Me.DL_12)
		Me.Panel1.Controls.Add(Me.TextBox32)
		Me.Panel1.Controls.Add(Me.Label17)
		Me.Panel1.Controls.Add(Me.VF_11)
		Me.Panel1.Controls.Add(Me.ET_11)
		Me.Panel1.Controls.Add(Me.Label16)
		Me.Panel1.Controls.Add(Me.AT_11)
		Me.Panel1.Controls.Add(Me.DL_11)
		Me.Panel1.Controls.Add(Me.TextBox37)
		Me.Panel1.Controls.Add(Me.VF_10)
		Me.Panel1.Controls.Add(Me.ET_10)
		Me.Panel1.Controls.Add(Me.AT_10)
		Me.Panel1.Controls.Add(Me.txtAMC3_NGS)
		Me.Panel1.Controls.Add(Me.DL_10)
		Me.Panel1.Controls.Add(Me.Label33)
		Me.Panel1.Controls.Add(Me.TextBox44)
		Me.Panel1.Controls.Add(Me.txtAMC2_NGS)
		Me.Panel1.Controls.Add(Me.VF_9)
		Me.Panel1.Controls.Add(Me.Label32)
		Me.Panel1.Controls.Add(Me.TextBox47)
		Me.Panel1.Controls.Add(Me.ET_9)
		Me.Panel1.Controls.Add(Me.AT_9)
		Me.Panel1.Controls.Add(Me.Label10)
		Me.Panel1.Controls.Add(Me.DL_9)
		Me.Panel1.Controls.Add(Me.Label30)
		Me.Panel1.Controls.Add(Me.TextBox52)
		Me.Panel1.Controls.Add(Me.VF_8)
		Me.Panel1.Controls.Add(Me.TextBox55)
		Me.Panel1.Controls.Add(Me.Label4)
		Me.Panel1.Controls.Add(Me.ET_8)
		Me.Panel1.Controls.Add(Me.AT_8)
		Me.Panel1.Controls.Add(Me.txtAMC3_GS)
		Me.Panel1.Controls.Add(Me.DL_8)
		Me.Panel1.Controls.Add(Me.Label29)
		Me.Panel1.Controls.Add(Me.TextBox60)
		Me.Panel1.Controls.Add(Me.txtAMC2_GS)
		Me.Panel1.Controls.Add(Me.VF_7)
		Me.Panel1.Controls.Add(Me.Label28)
		Me.Panel1.Controls.Add(Me.TextBox63)
		Me.Panel1.Controls.Add(Me.ET_7)
		Me.Panel1.Controls.Add(Me.Label27)
		Me.Panel1.Controls.Add(Me.AT_7)
		Me.Panel1.Controls.Add(Me.DL_7)
		Me.Panel1.Controls.Add(Me.TextBox68)
		Me.Panel1.Controls.Add(Me.Label6)
		Me.Panel1.Controls.Add(Me.VF_6)
		Me.Panel1.Controls.Add(Me.TextBox70)
		Me.Panel1.Controls.Add(Me.txtTFreeze)
		Me.Panel1.Controls.Add(Me.ET_6)
		Me.Panel1.Controls.Add(Me.AT_6)
		Me.Panel1.Controls.Add(Me.Label2)
		Me.Panel1.Controls.Add(Me.DL_6)
		Me.Panel1.Controls.Add(Me.TextBox75)
		Me.Panel1.Controls.Add(Me.txtAbstraction)
		Me.Panel1.Controls.Add(Me.VF_5)
		Me.Panel1.Controls.Add(Me.TextBox78)
		Me.Panel1.Controls.Add(Me.Label1)
		Me.Panel1.Controls.Add(Me.ET_5)
		Me.Panel1.Controls.Add(Me.TextBox80)
		Me.Panel1.Controls.Add(Me.DL_5)
		Me.Panel1.Controls.Add(Me.Label23)
		Me.Panel1.Controls.Add(Me.TextBox83)
		Me.Panel1.Controls.Add(Me.TextBox84)
		Me.Panel1.Controls.Add(Me.Label22)
		Me.Panel1.Controls.Add(Me.VF_4)
		Me.Panel1.Controls.Add(Me.Label9)
		Me.Panel1.Controls.Add(Me.ET_4)
		Me.Panel1.Controls.Add(Me.AT_4)
		Me.Panel1.Controls.Add(Me.Label8)
		Me.Panel1.Controls.Add(Me.DL_4)
		Me.Panel1.Controls.Add(Me.TextBox90)
		Me.Panel1.Controls.Add(Me.TextBox91)
		Me.Panel1.Controls.Add(Me.VF_3)
		Me.Panel1.Controls.Add(Me.txtGrowing2)
		Me.Panel1.Controls.Add(Me.ET_3)
		Me.Panel1.Controls.Add(Me.AT_3)
		Me.Panel1.Controls.Add(Me.txtTMelt)
		Me.Panel1.Controls.Add(Me.DL_3)
		Me.Panel1.Controls.Add(Me.TextBox96)
		Me.Panel1.Controls.Add(Me.TextBox97)
		Me.Panel1.Controls.Add(Me.VF_2)
		Me.Panel1.Controls.Add(Me._lblLabel_2)
		Me.Panel1.Controls.Add(Me.ET_2)
		Me.Panel1.Controls.Add(Me.AT_2)
		Me.Panel1.Controls.Add(Me.DL_2)
		Me.Panel1.Controls.Add(Me.txtGrowing1)
		Me.Panel1.Controls.Add(Me.TextBox102)
		Me.Panel1.Controls.Add(Me.Label39)
		Me.Panel1.Controls.Add(Me.txtTSnow)
		Me.Panel1.Controls.Add(Me.VF_1)
		Me.Panel1.Controls.Add(Me.Label40)
		Me.Panel1.Controls.Add(Me.Label52)
		Me.Panel1.Controls.Add(Me.txtMeltCoef)
		Me.Panel1.Controls.Add(Me.TextBox104)
		Me.Panel1.Controls.Add(Me.Label53)
		Me.Panel1.Controls.Add(Me.ET_1)
		Me.Panel1.Controls.Add(Me.AT_1)
		Me.Panel1.Controls.Add(Me.DL_1)
		Me.Panel1.Controls.Add(Me.Label54)
		Me.Panel1.Controls.Add(Me.Label55)
		Me.Panel1.Controls.Add(Me.Label56)
		Me.Panel1.Controls.Add(Me.Label57)
		Me.Panel1.Controls.Add(Me.Label58)
		Me.Panel1.Controls.Add(Me.Label59)
		Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Panel1.Location = New System.Drawing.Point(14, 47)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(804, 513)
		Me.Panel1.TabIndex = 148
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(17, 334)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(199, 25)
		Me.Label3.TabIndex = 211
		Me.Label3.Text = "Antecedent Moisture Condition"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'AT_5
		'
		Me.AT_5.AcceptsReturn = True
		Me.AT_5.BackColor = System.Drawing.SystemColors.Window
		Me.AT_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_5.Location = New System.Drawing.Point(575, 241)
		Me.AT_5.MaxLength = 0
		Me.AT_5.Name = "AT_5"
		Me.AT_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_5.Size = New System.Drawing.Size(66, 23)
		Me.AT_5.TabIndex = 17
		Me.AT_5.Text = "0"
		Me.AT_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label60
		'
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Location = New System.Drawing.Point(17, 467)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(199, 24)
		Me.Label60.TabIndex = 150
		Me.Label60.Text = "Evapo-Transpiration Calib Factor"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ET_Y
		'
		Me.ET_Y.AcceptsReturn = True
		Me.ET_Y.BackColor = System.Drawing.SystemColors.Control
		Me.ET_Y.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_Y.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_Y.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_Y.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_Y.Location = New System.Drawing.Point(722, 479)
		Me.ET_Y.MaxLength = 0
		Me.ET_Y.Name = "ET_Y"
		Me.ET_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_Y.Size = New System.Drawing.Size(66, 16)
		Me.ET_Y.TabIndex = 210
		Me.ET_Y.TabStop = False
		Me.ET_Y.Text = "0"
		Me.ET_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox26
		'
		Me.TextBox26.AcceptsReturn = True
		Me.TextBox26.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox26.Location = New System.Drawing.Point(433, 445)
		Me.TextBox26.MaxLength = 0
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox26.Size = New System.Drawing.Size(66, 16)
		Me.TextBox26.TabIndex = 209
		Me.TextBox26.Text = "Dec"
		Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_12
		'
		Me.VF_12.AcceptsReturn = True
		Me.VF_12.BackColor = System.Drawing.SystemColors.Window
		Me.VF_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_12.Location = New System.Drawing.Point(504, 449)
		Me.VF_12.MaxLength = 0
		Me.VF_12.Name = "VF_12"
		Me.VF_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_12.Size = New System.Drawing.Size(66, 23)
		Me.VF_12.TabIndex = 12
		Me.VF_12.Text = "0"
		Me.VF_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_12
		'
		Me.ET_12.AcceptsReturn = True
		Me.ET_12.BackColor = System.Drawing.SystemColors.Control
		Me.ET_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_12.Location = New System.Drawing.Point(722, 449)
		Me.ET_12.MaxLength = 0
		Me.ET_12.Name = "ET_12"
		Me.ET_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_12.Size = New System.Drawing.Size(66, 16)
		Me.ET_12.TabIndex = 207
		Me.ET_12.TabStop = False
		Me.ET_12.Text = "0"
		Me.ET_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_12
		'
		Me.AT_12.AcceptsReturn = True
		Me.AT_12.BackColor = System.Drawing.SystemColors.Window
		Me.AT_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_12.Location = New System.Drawing.Point(575, 449)
		Me.AT_12.MaxLength = 0
		Me.AT_12.Name = "AT_12"
		Me.AT_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_12.Size = New System.Drawing.Size(66, 23)
		Me.AT_12.TabIndex = 24
		Me.AT_12.Text = "0"
		Me.AT_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_12
		'
		Me.DL_12.AcceptsReturn = True
		Me.DL_12.BackColor = System.Drawing.SystemColors.Window
		Me.DL_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_12.Location = New System.Drawing.Point(646, 450)
		Me.DL_12.MaxLength = 0
		Me.DL_12.Name = "DL_12"
		Me.DL_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_12.Size = New System.Drawing.Size(66, 23)
		Me.DL_12.TabIndex = 36
		Me.DL_12.Text = "0"
		Me.DL_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox32
		'
		Me.TextBox32.AcceptsReturn = True
		Me.TextBox32.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox32.Location = New System.Drawing.Point(433, 414)
		Me.TextBox32.MaxLength = 0
		Me.TextBox32.Name = "TextBox32"
		Me.TextBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox32.Size = New System.Drawing.Size(66, 16)
		Me.TextBox32.TabIndex = 204
		Me.TextBox32.Text = "Nov"
		Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_11
		'
		Me.VF_11.AcceptsReturn = True
		Me.VF_11.BackColor = System.Drawing.SystemColors.Window
		Me.VF_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_11.Location = New System.Drawing.Point(504, 419)
		Me.VF_11.MaxLength = 0
		Me.VF_11.Name = "VF_11"
		Me.VF_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_11.Size = New System.Drawing.Size(66, 23)
		Me.VF_11.TabIndex = 11
		Me.VF_11.Text = "0"
		Me.VF_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_11
		'
		Me.ET_11.AcceptsReturn = True
		Me.ET_11.BackColor = System.Drawing.SystemColors.Control
		Me.ET_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_11.Location = New System.Drawing.Point(722, 419)
		Me.ET_11.MaxLength = 0
		Me.ET_11.Name = "ET_11"
		Me.ET_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_11.Size = New System.Drawing.Size(66, 16)
		Me.ET_11.TabIndex = 202
		Me.ET_11.TabStop = False
		Me.ET_11.Text = "0"
		Me.ET_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_11
		'
		Me.AT_11.AcceptsReturn = True
		Me.AT_11.BackColor = System.Drawing.SystemColors.Window
		Me.AT_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_11.Location = New System.Drawing.Point(575, 419)
		Me.AT_11.MaxLength = 0
		Me.AT_11.Name = "AT_11"
		Me.AT_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_11.Size = New System.Drawing.Size(66, 23)
		Me.AT_11.TabIndex = 23
		Me.AT_11.Text = "0"
		Me.AT_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_11
		'
		Me.DL_11.AcceptsReturn = True
		Me.DL_11.BackColor = System.Drawing.SystemColors.Window
		Me.DL_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_11.Location = New System.Drawing.Point(646, 419)
		Me.DL_11.MaxLength = 0
		Me.DL_11.Name = "DL_11"
		Me.DL_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_11.Size = New System.Drawing.Size(66, 23)
		Me.DL_11.TabIndex = 35
		Me.DL_11.Text = "0"
		Me.DL_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox37
		'
		Me.TextBox37.AcceptsReturn = True
		Me.TextBox37.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox37.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox37.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox37.Location = New System.Drawing.Point(434, 384)
		Me.TextBox37.MaxLength = 0
		Me.TextBox37.Name = "TextBox37"
		Me.TextBox37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox37.Size = New System.Drawing.Size(66, 16)
		Me.TextBox37.TabIndex = 199
		Me.TextBox37.Text = "Oct"
		Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_10
		'
		Me.VF_10.AcceptsReturn = True
		Me.VF_10.BackColor = System.Drawing.SystemColors.Window
		Me.VF_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_10.Location = New System.Drawing.Point(505, 390)
		Me.VF_10.MaxLength = 0
		Me.VF_10.Name = "VF_10"
		Me.VF_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_10.Size = New System.Drawing.Size(66, 23)
		Me.VF_10.TabIndex = 10
		Me.VF_10.Text = "0"
		Me.VF_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_10
		'
		Me.ET_10.AcceptsReturn = True
		Me.ET_10.BackColor = System.Drawing.SystemColors.Control
		Me.ET_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_10.Location = New System.Drawing.Point(722, 390)
		Me.ET_10.MaxLength = 0
		Me.ET_10.Name = "ET_10"
		Me.ET_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_10.Size = New System.Drawing.Size(66, 16)
		Me.ET_10.TabIndex = 197
		Me.ET_10.TabStop = False
		Me.ET_10.Text = "0"
		Me.ET_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_10
		'
		Me.AT_10.AcceptsReturn = True
		Me.AT_10.BackColor = System.Drawing.SystemColors.Window
		Me.AT_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_10.Location = New System.Drawing.Point(576, 390)
		Me.AT_10.MaxLength = 0
		Me.AT_10.Name = "AT_10"
		Me.AT_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_10.Size = New System.Drawing.Size(66, 23)
		Me.AT_10.TabIndex = 22
		Me.AT_10.Text = "0"
		Me.AT_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_10
		'
		Me.DL_10.AcceptsReturn = True
		Me.DL_10.BackColor = System.Drawing.SystemColors.Window
		Me.DL_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_10.Location = New System.Drawing.Point(647, 390)
		Me.DL_10.MaxLength = 0
		Me.DL_10.Name = "DL_10"
		Me.DL_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_10.Size = New System.Drawing.Size(66, 23)
		Me.DL_10.TabIndex = 34
		Me.DL_10.Text = "0"
		Me.DL_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox44
		'
		Me.TextBox44.AcceptsReturn = True
		Me.TextBox44.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox44.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox44.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox44.Location = New System.Drawing.Point(434, 354)
		Me.TextBox44.MaxLength = 0
		Me.TextBox44.Name = "TextBox44"
		Me.TextBox44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox44.Size = New System.Drawing.Size(66, 16)
		Me.TextBox44.TabIndex = 194
		Me.TextBox44.Text = "Sep"
		Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_9
		'
		Me.VF_9.AcceptsReturn = True
		Me.VF_9.BackColor = System.Drawing.SystemColors.Window
		Me.VF_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_9.Location = New System.Drawing.Point(505, 360)
		Me.VF_9.MaxLength = 0
		Me.VF_9.Name = "VF_9"
		Me.VF_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_9.Size = New System.Drawing.Size(66, 23)
		Me.VF_9.TabIndex = 9
		Me.VF_9.Text = "0"
		Me.VF_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(208, 335)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(87, 24)
		Me.Label32.TabIndex = 86
		Me.Label32.Text = "AMC-II"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TextBox47
		'
		Me.TextBox47.AcceptsReturn = True
		Me.TextBox47.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox47.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox47.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox47.Location = New System.Drawing.Point(720, 390)
		Me.TextBox47.MaxLength = 0
		Me.TextBox47.Name = "TextBox47"
		Me.TextBox47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox47.Size = New System.Drawing.Size(66, 16)
		Me.TextBox47.TabIndex = 192
		Me.TextBox47.Text = "0"
		Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_9
		'
		Me.ET_9.AcceptsReturn = True
		Me.ET_9.BackColor = System.Drawing.SystemColors.Control
		Me.ET_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_9.Location = New System.Drawing.Point(722, 360)
		Me.ET_9.MaxLength = 0
		Me.ET_9.Name = "ET_9"
		Me.ET_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_9.Size = New System.Drawing.Size(66, 16)
		Me.ET_9.TabIndex = 192
		Me.ET_9.TabStop = False
		Me.ET_9.Text = "0"
		Me.ET_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_9
		'
		Me.AT_9.AcceptsReturn = True
		Me.AT_9.BackColor = System.Drawing.SystemColors.Window
		Me.AT_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_9.Location = New System.Drawing.Point(576, 360)
		Me.AT_9.MaxLength = 0
		Me.AT_9.Name = "AT_9"
		Me.AT_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_9.Size = New System.Drawing.Size(66, 23)
		Me.AT_9.TabIndex = 21
		Me.AT_9.Text = "0"
		Me.AT_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_9
		'
		Me.DL_9.AcceptsReturn = True
		Me.DL_9.BackColor = System.Drawing.SystemColors.Window
		Me.DL_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_9.Location = New System.Drawing.Point(647, 360)
		Me.DL_9.MaxLength = 0
		Me.DL_9.Name = "DL_9"
		Me.DL_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_9.Size = New System.Drawing.Size(66, 23)
		Me.DL_9.TabIndex = 33
		Me.DL_9.Text = "0"
		Me.DL_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox52
		'
		Me.TextBox52.AcceptsReturn = True
		Me.TextBox52.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox52.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox52.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox52.Location = New System.Drawing.Point(434, 325)
		Me.TextBox52.MaxLength = 0
		Me.TextBox52.Name = "TextBox52"
		Me.TextBox52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox52.Size = New System.Drawing.Size(66, 16)
		Me.TextBox52.TabIndex = 189
		Me.TextBox52.Text = "Aug"
		Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_8
		'
		Me.VF_8.AcceptsReturn = True
		Me.VF_8.BackColor = System.Drawing.SystemColors.Window
		Me.VF_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_8.Location = New System.Drawing.Point(505, 330)
		Me.VF_8.MaxLength = 0
		Me.VF_8.Name = "VF_8"
		Me.VF_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_8.Size = New System.Drawing.Size(66, 23)
		Me.VF_8.TabIndex = 8
		Me.VF_8.Text = "0"
		Me.VF_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox55
		'
		Me.TextBox55.AcceptsReturn = True
		Me.TextBox55.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox55.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox55.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox55.Location = New System.Drawing.Point(720, 360)
		Me.TextBox55.MaxLength = 0
		Me.TextBox55.Name = "TextBox55"
		Me.TextBox55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox55.Size = New System.Drawing.Size(66, 16)
		Me.TextBox55.TabIndex = 187
		Me.TextBox55.Text = "0"
		Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(70, 366)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(147, 25)
		Me.Label4.TabIndex = 84
		Me.Label4.Text = "Growing Season"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ET_8
		'
		Me.ET_8.AcceptsReturn = True
		Me.ET_8.BackColor = System.Drawing.SystemColors.Control
		Me.ET_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_8.Location = New System.Drawing.Point(722, 330)
		Me.ET_8.MaxLength = 0
		Me.ET_8.Name = "ET_8"
		Me.ET_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_8.Size = New System.Drawing.Size(66, 16)
		Me.ET_8.TabIndex = 187
		Me.ET_8.TabStop = False
		Me.ET_8.Text = "0"
		Me.ET_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_8
		'
		Me.AT_8.AcceptsReturn = True
		Me.AT_8.BackColor = System.Drawing.SystemColors.Window
		Me.AT_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_8.Location = New System.Drawing.Point(576, 330)
		Me.AT_8.MaxLength = 0
		Me.AT_8.Name = "AT_8"
		Me.AT_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_8.Size = New System.Drawing.Size(66, 23)
		Me.AT_8.TabIndex = 20
		Me.AT_8.Text = "0"
		Me.AT_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_8
		'
		Me.DL_8.AcceptsReturn = True
		Me.DL_8.BackColor = System.Drawing.SystemColors.Window
		Me.DL_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_8.Location = New System.Drawing.Point(647, 330)
		Me.DL_8.MaxLength = 0
		Me.DL_8.Name = "DL_8"
		Me.DL_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_8.Size = New System.Drawing.Size(66, 23)
		Me.DL_8.TabIndex = 32
		Me.DL_8.Text = "0"
		Me.DL_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox60
		'
		Me.TextBox60.AcceptsReturn = True
		Me.TextBox60.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox60.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox60.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox60.Location = New System.Drawing.Point(435, 301)
		Me.TextBox60.MaxLength = 0
		Me.TextBox60.Name = "TextBox60"
		Me.TextBox60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox60.Size = New System.Drawing.Size(66, 16)
		Me.TextBox60.TabIndex = 184
		Me.TextBox60.Text = "Jul"
		Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_7
		'
		Me.VF_7.AcceptsReturn = True
		Me.VF_7.BackColor = System.Drawing.SystemColors.Window
		Me.VF_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_7.Location = New System.Drawing.Point(506, 301)
		Me.VF_7.MaxLength = 0
		Me.VF_7.Name = "VF_7"
		Me.VF_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_7.Size = New System.Drawing.Size(66, 23)
		Me.VF_7.TabIndex = 7
		Me.VF_7.Text = "0"
		Me.VF_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox63
		'
		Me.TextBox63.AcceptsReturn = True
		Me.TextBox63.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox63.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox63.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox63.Location = New System.Drawing.Point(721, 330)
		Me.TextBox63.MaxLength = 0
		Me.TextBox63.Name = "TextBox63"
		Me.TextBox63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox63.Size = New System.Drawing.Size(66, 16)
		Me.TextBox63.TabIndex = 182
		Me.TextBox63.Text = "0"
		Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_7
		'
		Me.ET_7.AcceptsReturn = True
		Me.ET_7.BackColor = System.Drawing.SystemColors.Control
		Me.ET_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_7.Location = New System.Drawing.Point(722, 301)
		Me.ET_7.MaxLength = 0
		Me.ET_7.Name = "ET_7"
		Me.ET_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_7.Size = New System.Drawing.Size(66, 16)
		Me.ET_7.TabIndex = 182
		Me.ET_7.TabStop = False
		Me.ET_7.Text = "0"
		Me.ET_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_7
		'
		Me.AT_7.AcceptsReturn = True
		Me.AT_7.BackColor = System.Drawing.SystemColors.Window
		Me.AT_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_7.Location = New System.Drawing.Point(577, 301)
		Me.AT_7.MaxLength = 0
		Me.AT_7.Name = "AT_7"
		Me.AT_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_7.Size = New System.Drawing.Size(66, 23)
		Me.AT_7.TabIndex = 19
		Me.AT_7.Text = "0"
		Me.AT_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_7
		'
		Me.DL_7.AcceptsReturn = True
		Me.DL_7.BackColor = System.Drawing.SystemColors.Window
		Me.DL_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_7.Location = New System.Drawing.Point(649, 301)
		Me.DL_7.MaxLength = 0
		Me.DL_7.Name = "DL_7"
		Me.DL_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_7.Size = New System.Drawing.Size(66, 23)
		Me.DL_7.TabIndex = 21
		Me.DL_7.Text = "0"
		Me.DL_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox68
		'
		Me.TextBox68.AcceptsReturn = True
		Me.TextBox68.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox68.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox68.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox68.Location = New System.Drawing.Point(435, 271)
		Me.TextBox68.MaxLength = 0
		Me.TextBox68.Name = "TextBox68"
		Me.TextBox68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox68.Size = New System.Drawing.Size(66, 16)
		Me.TextBox68.TabIndex = 179
		Me.TextBox68.Text = "Jun"
		Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_6
		'
		Me.VF_6.AcceptsReturn = True
		Me.VF_6.BackColor = System.Drawing.SystemColors.Window
		Me.VF_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_6.Location = New System.Drawing.Point(506, 271)
		Me.VF_6.MaxLength = 0
		Me.VF_6.Name = "VF_6"
		Me.VF_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_6.Size = New System.Drawing.Size(66, 23)
		Me.VF_6.TabIndex = 6
		Me.VF_6.Text = "0"
		Me.VF_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox70
		'
		Me.TextBox70.AcceptsReturn = True
		Me.TextBox70.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox70.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox70.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox70.Location = New System.Drawing.Point(721, 301)
		Me.TextBox70.MaxLength = 0
		Me.TextBox70.Name = "TextBox70"
		Me.TextBox70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox70.Size = New System.Drawing.Size(66, 16)
		Me.TextBox70.TabIndex = 177
		Me.TextBox70.Text = "0"
		Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_6
		'
		Me.ET_6.AcceptsReturn = True
		Me.ET_6.BackColor = System.Drawing.SystemColors.Control
		Me.ET_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_6.Location = New System.Drawing.Point(722, 271)
		Me.ET_6.MaxLength = 0
		Me.ET_6.Name = "ET_6"
		Me.ET_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_6.Size = New System.Drawing.Size(66, 16)
		Me.ET_6.TabIndex = 177
		Me.ET_6.TabStop = False
		Me.ET_6.Text = "0"
		Me.ET_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_6
		'
		Me.AT_6.AcceptsReturn = True
		Me.AT_6.BackColor = System.Drawing.SystemColors.Window
		Me.AT_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_6.Location = New System.Drawing.Point(577, 271)
		Me.AT_6.MaxLength = 0
		Me.AT_6.Name = "AT_6"
		Me.AT_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_6.Size = New System.Drawing.Size(66, 23)
		Me.AT_6.TabIndex = 18
		Me.AT_6.Text = "0"
		Me.AT_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_6
		'
		Me.DL_6.AcceptsReturn = True
		Me.DL_6.BackColor = System.Drawing.SystemColors.Window
		Me.DL_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_6.Location = New System.Drawing.Point(649, 271)
		Me.DL_6.MaxLength = 0
		Me.DL_6.Name = "DL_6"
		Me.DL_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_6.Size = New System.Drawing.Size(66, 23)
		Me.DL_6.TabIndex = 30
		Me.DL_6.Text = "0"
		Me.DL_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox75
		'
		Me.TextBox75.AcceptsReturn = True
		Me.TextBox75.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox75.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox75.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox75.Location = New System.Drawing.Point(435, 241)
		Me.TextBox75.MaxLength = 0
		Me.TextBox75.Name = "TextBox75"
		Me.TextBox75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox75.Size = New System.Drawing.Size(66, 16)
		Me.TextBox75.TabIndex = 174
		Me.TextBox75.Text = "May"
		Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_5
		'
		Me.VF_5.AcceptsReturn = True
		Me.VF_5.BackColor = System.Drawing.SystemColors.Window
		Me.VF_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_5.Location = New System.Drawing.Point(506, 241)
		Me.VF_5.MaxLength = 0
		Me.VF_5.Name = "VF_5"
		Me.VF_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_5.Size = New System.Drawing.Size(66, 23)
		Me.VF_5.TabIndex = 5
		Me.VF_5.Text = "0"
		Me.VF_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox78
		'
		Me.TextBox78.AcceptsReturn = True
		Me.TextBox78.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox78.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox78.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox78.Location = New System.Drawing.Point(721, 271)
		Me.TextBox78.MaxLength = 0
		Me.TextBox78.Name = "TextBox78"
		Me.TextBox78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox78.Size = New System.Drawing.Size(66, 16)
		Me.TextBox78.TabIndex = 172
		Me.TextBox78.Text = "0"
		Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_5
		'
		Me.ET_5.AcceptsReturn = True
		Me.ET_5.BackColor = System.Drawing.SystemColors.Control
		Me.ET_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_5.Location = New System.Drawing.Point(722, 241)
		Me.ET_5.MaxLength = 0
		Me.ET_5.Name = "ET_5"
		Me.ET_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_5.Size = New System.Drawing.Size(66, 16)
		Me.ET_5.TabIndex = 172
		Me.ET_5.TabStop = False
		Me.ET_5.Text = "0"
		Me.ET_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox80
		'
		Me.TextBox80.AcceptsReturn = True
		Me.TextBox80.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox80.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox80.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox80.Location = New System.Drawing.Point(433, 474)
		Me.TextBox80.MaxLength = 0
		Me.TextBox80.Name = "TextBox80"
		Me.TextBox80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox80.Size = New System.Drawing.Size(66, 16)
		Me.TextBox80.TabIndex = 171
		Me.TextBox80.Text = "Year"
		Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_5
		'
		Me.DL_5.AcceptsReturn = True
		Me.DL_5.BackColor = System.Drawing.SystemColors.Window
		Me.DL_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_5.Location = New System.Drawing.Point(649, 241)
		Me.DL_5.MaxLength = 0
		Me.DL_5.Name = "DL_5"
		Me.DL_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_5.Size = New System.Drawing.Size(66, 23)
		Me.DL_5.TabIndex = 29
		Me.DL_5.Text = "0"
		Me.DL_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox83
		'
		Me.TextBox83.AcceptsReturn = True
		Me.TextBox83.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox83.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox83.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox83.Location = New System.Drawing.Point(436, 211)
		Me.TextBox83.MaxLength = 0
		Me.TextBox83.Name = "TextBox83"
		Me.TextBox83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox83.Size = New System.Drawing.Size(66, 16)
		Me.TextBox83.TabIndex = 169
		Me.TextBox83.Text = "Apr"
		Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox84
		'
		Me.TextBox84.AcceptsReturn = True
		Me.TextBox84.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox84.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox84.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox84.Location = New System.Drawing.Point(722, 241)
		Me.TextBox84.MaxLength = 0
		Me.TextBox84.Name = "TextBox84"
		Me.TextBox84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox84.Size = New System.Drawing.Size(66, 16)
		Me.TextBox84.TabIndex = 167
		Me.TextBox84.Text = "0"
		Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_4
		'
		Me.VF_4.AcceptsReturn = True
		Me.VF_4.BackColor = System.Drawing.SystemColors.Window
		Me.VF_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_4.Location = New System.Drawing.Point(507, 211)
		Me.VF_4.MaxLength = 0
		Me.VF_4.Name = "VF_4"
		Me.VF_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_4.Size = New System.Drawing.Size(66, 23)
		Me.VF_4.TabIndex = 4
		Me.VF_4.Text = "0"
		Me.VF_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_4
		'
		Me.ET_4.AcceptsReturn = True
		Me.ET_4.BackColor = System.Drawing.SystemColors.Control
		Me.ET_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_4.Location = New System.Drawing.Point(722, 211)
		Me.ET_4.MaxLength = 0
		Me.ET_4.Name = "ET_4"
		Me.ET_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_4.Size = New System.Drawing.Size(66, 16)
		Me.ET_4.TabIndex = 167
		Me.ET_4.TabStop = False
		Me.ET_4.Text = "0"
		Me.ET_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_4
		'
		Me.AT_4.AcceptsReturn = True
		Me.AT_4.BackColor = System.Drawing.SystemColors.Window
		Me.AT_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_4.Location = New System.Drawing.Point(579, 211)
		Me.AT_4.MaxLength = 0
		Me.AT_4.Name = "AT_4"
		Me.AT_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_4.Size = New System.Drawing.Size(66, 23)
		Me.AT_4.TabIndex = 16
		Me.AT_4.Text = "0"
		Me.AT_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_4
		'
		Me.DL_4.AcceptsReturn = True
		Me.DL_4.BackColor = System.Drawing.SystemColors.Window
		Me.DL_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_4.Location = New System.Drawing.Point(650, 211)
		Me.DL_4.MaxLength = 0
		Me.DL_4.Name = "DL_4"
		Me.DL_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_4.Size = New System.Drawing.Size(66, 23)
		Me.DL_4.TabIndex = 28
		Me.DL_4.Text = "0"
		Me.DL_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox90
		'
		Me.TextBox90.AcceptsReturn = True
		Me.TextBox90.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox90.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox90.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox90.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox90.Location = New System.Drawing.Point(436, 184)
		Me.TextBox90.MaxLength = 0
		Me.TextBox90.Name = "TextBox90"
		Me.TextBox90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox90.Size = New System.Drawing.Size(66, 16)
		Me.TextBox90.TabIndex = 164
		Me.TextBox90.Text = "Mar"
		Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox91
		'
		Me.TextBox91.AcceptsReturn = True
		Me.TextBox91.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox91.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox91.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox91.Location = New System.Drawing.Point(722, 214)
		Me.TextBox91.MaxLength = 0
		Me.TextBox91.Name = "TextBox91"
		Me.TextBox91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox91.Size = New System.Drawing.Size(66, 16)
		Me.TextBox91.TabIndex = 162
		Me.TextBox91.Text = "0"
		Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_3
		'
		Me.VF_3.AcceptsReturn = True
		Me.VF_3.BackColor = System.Drawing.SystemColors.Window
		Me.VF_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_3.Location = New System.Drawing.Point(507, 184)
		Me.VF_3.MaxLength = 0
		Me.VF_3.Name = "VF_3"
		Me.VF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_3.Size = New System.Drawing.Size(66, 23)
		Me.VF_3.TabIndex = 3
		Me.VF_3.Text = "0"
		Me.VF_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_3
		'
		Me.ET_3.AcceptsReturn = True
		Me.ET_3.BackColor = System.Drawing.SystemColors.Control
		Me.ET_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_3.Location = New System.Drawing.Point(722, 184)
		Me.ET_3.MaxLength = 0
		Me.ET_3.Name = "ET_3"
		Me.ET_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_3.Size = New System.Drawing.Size(66, 16)
		Me.ET_3.TabIndex = 162
		Me.ET_3.TabStop = False
		Me.ET_3.Text = "0"
		Me.ET_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_3
		'
		Me.AT_3.AcceptsReturn = True
		Me.AT_3.BackColor = System.Drawing.SystemColors.Window
		Me.AT_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_3.Location = New System.Drawing.Point(579, 184)
		Me.AT_3.MaxLength = 0
		Me.AT_3.Name = "AT_3"
		Me.AT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_3.Size = New System.Drawing.Size(66, 23)
		Me.AT_3.TabIndex = 15
		Me.AT_3.Text = "0"
		Me.AT_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_3
		'
		Me.DL_3.AcceptsReturn = True
		Me.DL_3.BackColor = System.Drawing.SystemColors.Window
		Me.DL_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_3.Location = New System.Drawing.Point(650, 184)
		Me.DL_3.MaxLength = 0
		Me.DL_3.Name = "DL_3"
		Me.DL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_3.Size = New System.Drawing.Size(66, 23)
		Me.DL_3.TabIndex = 27
		Me.DL_3.Text = "0"
		Me.DL_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox96
		'
		Me.TextBox96.AcceptsReturn = True
		Me.TextBox96.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox96.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox96.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox96.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox96.Location = New System.Drawing.Point(436, 154)
		Me.TextBox96.MaxLength = 0
		Me.TextBox96.Name = "TextBox96"
		Me.TextBox96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox96.Size = New System.Drawing.Size(66, 16)
		Me.TextBox96.TabIndex = 159
		Me.TextBox96.Text = "Feb"
		Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox97
		'
		Me.TextBox97.AcceptsReturn = True
		Me.TextBox97.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox97.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox97.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox97.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox97.Location = New System.Drawing.Point(722, 184)
		Me.TextBox97.MaxLength = 0
		Me.TextBox97.Name = "TextBox97"
		Me.TextBox97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox97.Size = New System.Drawing.Size(66, 16)
		Me.TextBox97.TabIndex = 157
		Me.TextBox97.Text = "0"
		Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VF_2
		'
		Me.VF_2.AcceptsReturn = True
		Me.VF_2.BackColor = System.Drawing.SystemColors.Window
		Me.VF_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_2.Location = New System.Drawing.Point(507, 154)
		Me.VF_2.MaxLength = 0
		Me.VF_2.Name = "VF_2"
		Me.VF_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_2.Size = New System.Drawing.Size(66, 23)
		Me.VF_2.TabIndex = 2
		Me.VF_2.Text = "0"
		Me.VF_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ET_2
		'
		Me.ET_2.AcceptsReturn = True
		Me.ET_2.BackColor = System.Drawing.SystemColors.Control
		Me.ET_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_2.Location = New System.Drawing.Point(722, 154)
		Me.ET_2.MaxLength = 0
		Me.ET_2.Name = "ET_2"
		Me.ET_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_2.Size = New System.Drawing.Size(66, 16)
		Me.ET_2.TabIndex = 157
		Me.ET_2.TabStop = False
		Me.ET_2.Text = "0"
		Me.ET_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_2
		'
		Me.AT_2.AcceptsReturn = True
		Me.AT_2.BackColor = System.Drawing.SystemColors.Window
		Me.AT_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_2.Location = New System.Drawing.Point(579, 154)
		Me.AT_2.MaxLength = 0
		Me.AT_2.Name = "AT_2"
		Me.AT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_2.Size = New System.Drawing.Size(66, 23)
		Me.AT_2.TabIndex = 14
		Me.AT_2.Text = "0"
		Me.AT_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_2
		'
		Me.DL_2.AcceptsReturn = True
		Me.DL_2.BackColor = System.Drawing.SystemColors.Window
		Me.DL_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_2.Location = New System.Drawing.Point(650, 154)
		Me.DL_2.MaxLength = 0
		Me.DL_2.Name = "DL_2"
		Me.DL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_2.Size = New System.Drawing.Size(66, 23)
		Me.DL_2.TabIndex = 26
		Me.DL_2.Text = "0"
		Me.DL_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox102
		'
		Me.TextBox102.AcceptsReturn = True
		Me.TextBox102.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox102.CausesValidation = False
		Me.TextBox102.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox102.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox102.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox102.Location = New System.Drawing.Point(437, 125)
		Me.TextBox102.MaxLength = 0
		Me.TextBox102.Name = "TextBox102"
		Me.TextBox102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox102.Size = New System.Drawing.Size(66, 16)
		Me.TextBox102.TabIndex = 153
		Me.TextBox102.Text = "Jan"
		Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(437, 99)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(63, 22)
		Me.Label39.TabIndex = 152
		Me.Label39.Text = "Month"
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'VF_1
		'
		Me.VF_1.AcceptsReturn = True
		Me.VF_1.BackColor = System.Drawing.SystemColors.Window
		Me.VF_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VF_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VF_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VF_1.Location = New System.Drawing.Point(509, 125)
		Me.VF_1.MaxLength = 0
		Me.VF_1.Name = "VF_1"
		Me.VF_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VF_1.Size = New System.Drawing.Size(66, 23)
		Me.VF_1.TabIndex = 1
		Me.VF_1.Text = "0"
		Me.VF_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.SystemColors.Control
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(507, 99)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(63, 22)
		Me.Label40.TabIndex = 148
		Me.Label40.Text = "Factor"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label52
		'
		Me.Label52.BackColor = System.Drawing.SystemColors.Control
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.Location = New System.Drawing.Point(483, 79)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(91, 22)
		Me.Label52.TabIndex = 147
		Me.Label52.Text = "Veg. Cover"
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TextBox104
		'
		Me.TextBox104.AcceptsReturn = True
		Me.TextBox104.BackColor = System.Drawing.SystemColors.Control
		Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox104.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox104.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox104.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox104.Location = New System.Drawing.Point(723, 154)
		Me.TextBox104.MaxLength = 0
		Me.TextBox104.Name = "TextBox104"
		Me.TextBox104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox104.Size = New System.Drawing.Size(66, 16)
		Me.TextBox104.TabIndex = 142
		Me.TextBox104.Text = "0"
		Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label53
		'
		Me.Label53.BackColor = System.Drawing.SystemColors.Control
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(519, 31)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(197, 29)
		Me.Label53.TabIndex = 145
		Me.Label53.Text = "Monthly ET Coefficients"
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ET_1
		'
		Me.ET_1.AcceptsReturn = True
		Me.ET_1.BackColor = System.Drawing.SystemColors.Control
		Me.ET_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ET_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ET_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ET_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ET_1.Location = New System.Drawing.Point(722, 125)
		Me.ET_1.MaxLength = 0
		Me.ET_1.Name = "ET_1"
		Me.ET_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ET_1.Size = New System.Drawing.Size(66, 16)
		Me.ET_1.TabIndex = 142
		Me.ET_1.TabStop = False
		Me.ET_1.Text = "0"
		Me.ET_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AT_1
		'
		Me.AT_1.AcceptsReturn = True
		Me.AT_1.BackColor = System.Drawing.SystemColors.Window
		Me.AT_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AT_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AT_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AT_1.Location = New System.Drawing.Point(580, 125)
		Me.AT_1.MaxLength = 0
		Me.AT_1.Name = "AT_1"
		Me.AT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AT_1.Size = New System.Drawing.Size(66, 23)
		Me.AT_1.TabIndex = 13
		Me.AT_1.Text = "0"
		Me.AT_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'DL_1
		'
		Me.DL_1.AcceptsReturn = True
		Me.DL_1.BackColor = System.Drawing.SystemColors.Window
		Me.DL_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DL_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DL_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DL_1.Location = New System.Drawing.Point(651, 125)
		Me.DL_1.MaxLength = 0
		Me.DL_1.Name = "DL_1"
		Me.DL_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DL_1.Size = New System.Drawing.Size(66, 23)
		Me.DL_1.TabIndex = 25
		Me.DL_1.Text = "0"
		Me.DL_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label54
		'
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.Location = New System.Drawing.Point(724, 99)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(63, 22)
		Me.Label54.TabIndex = 138
		Me.Label54.Text = "Inches"
		Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label55
		'
		Me.Label55.BackColor = System.Drawing.SystemColors.Control
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.Location = New System.Drawing.Point(714, 78)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(75, 22)
		Me.Label55.TabIndex = 137
		Me.Label55.Text = "ET"
		Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label56
		'
		Me.Label56.BackColor = System.Drawing.SystemColors.Control
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.Location = New System.Drawing.Point(658, 99)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(63, 22)
		Me.Label56.TabIndex = 136
		Me.Label56.Text = "Hrs"
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label57
		'
		Me.Label57.BackColor = System.Drawing.SystemColors.Control
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label57.Location = New System.Drawing.Point(654, 78)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(66, 22)
		Me.Label57.TabIndex = 135
		Me.Label57.Text = "Daylength"
		Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label58
		'
		Me.Label58.BackColor = System.Drawing.SystemColors.Control
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label58.Location = New System.Drawing.Point(577, 99)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(63, 22)
		Me.Label58.TabIndex = 134
		Me.Label58.Text = "Deg-F"
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label59
		'
		Me.Label59.BackColor = System.Drawing.SystemColors.Control
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label59.Location = New System.Drawing.Point(577, 75)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(63, 22)
		Me.Label59.TabIndex = 132
		Me.Label59.Text = "Air Temp."
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'frmETSnow
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CausesValidation = False
		Me.ClientSize = New System.Drawing.Size(833, 581)
		Me.Controls.Add(Me.Toolbar1)
		Me.Controls.Add(Me.Panel1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MinimizeBox = False
		Me.Name = "frmETSnow"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "Time Step, Snowmelt, ET, &  Pervious Runoff Parameters"
		Me.Toolbar1.ResumeLayout(False)
		Me.Toolbar1.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
