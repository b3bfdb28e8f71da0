<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmWatersheds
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

    Public WithEvents btnList As System.Windows.Forms.ToolStripButton
    Public WithEvents btnAdd As System.Windows.Forms.ToolStripButton
    Public WithEvents btnHelp As System.Windows.Forms.ToolStripButton
    Public WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Public WithEvents btnDuplicate As System.Windows.Forms.ToolStripButton
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip

    Public WithEvents cmbOutletSurface As System.Windows.Forms.ComboBox
	Public WithEvents txtName As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim btnSSHCalib As System.Windows.Forms.ToolStripButton
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWatersheds))
        Me.cmbOutletSurface = New System.Windows.Forms.ComboBox()
        Me.cmbOutletPerc = New System.Windows.Forms.ComboBox()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.btnHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnList = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDuplicate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnOK = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.P8Help = New System.Windows.Forms.HelpProvider()
        Me._lblLabel_5 = New System.Windows.Forms.Label()
        Me._lblLabel_4 = New System.Windows.Forms.Label()
        Me._lblLabel_3 = New System.Windows.Forms.Label()
        Me._lblLabel_2 = New System.Windows.Forms.Label()
        Me._lblLabel_1 = New System.Windows.Forms.Label()
        Me.txtArea = New System.Windows.Forms.TextBox()
        Me.txtSweepFreq = New System.Windows.Forms.TextBox()
        Me.txtNotSweptPScale = New System.Windows.Forms.TextBox()
        Me.txtNotSweptRCoef = New System.Windows.Forms.TextBox()
        Me.txtNotSweptStorage = New System.Windows.Forms.TextBox()
        Me.txtNotSweptFimp = New System.Windows.Forms.TextBox()
        Me._lblLabel_0 = New System.Windows.Forms.Label()
        Me.txtCN = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSweptFimp = New System.Windows.Forms.TextBox()
        Me.txtSweptStorage = New System.Windows.Forms.TextBox()
        Me.txtSweptRCoef = New System.Windows.Forms.TextBox()
        Me.txtSweptPScale = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSweepStart = New System.Windows.Forms.TextBox()
        Me.txtSweepStop = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSweepEffic = New System.Windows.Forms.TextBox()
        Me.lstWatersheds = New System.Windows.Forms.ListBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPScale = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtIndirectImperv = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        btnSSHCalib = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSSHCalib
        '
        btnSSHCalib.BackColor = System.Drawing.SystemColors.Control
        btnSSHCalib.ForeColor = System.Drawing.SystemColors.ControlText
        btnSSHCalib.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        btnSSHCalib.Name = "btnSSHCalib"
        btnSSHCalib.Size = New System.Drawing.Size(86, 22)
        btnSSHCalib.Text = "SLAMM Calib"
        btnSSHCalib.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        btnSSHCalib.ToolTipText = "Help on Small-Storm Hydrology Coefficients"
        AddHandler btnSSHCalib.Click, AddressOf Me.btnSSHCalib_Click
        '
        'cmbOutletSurface
        '
        Me.cmbOutletSurface.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutletSurface.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutletSurface.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutletSurface.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOutletSurface.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutletSurface.Location = New System.Drawing.Point(456, 76)
        Me.cmbOutletSurface.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbOutletSurface.MaxDropDownItems = 20
        Me.cmbOutletSurface.Name = "cmbOutletSurface"
        Me.cmbOutletSurface.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutletSurface.Size = New System.Drawing.Size(201, 24)
        Me.cmbOutletSurface.TabIndex = 2
        '
        'cmbOutletPerc
        '
        Me.cmbOutletPerc.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutletPerc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutletPerc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutletPerc.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOutletPerc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutletPerc.Location = New System.Drawing.Point(457, 118)
        Me.cmbOutletPerc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbOutletPerc.MaxDropDownItems = 20
        Me.cmbOutletPerc.Name = "cmbOutletPerc"
        Me.cmbOutletPerc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutletPerc.Size = New System.Drawing.Size(201, 24)
        Me.cmbOutletPerc.TabIndex = 3
        '
        'Toolbar1
        '
        Me.Toolbar1.AllowItemReorder = True
        Me.Toolbar1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnHelp, Me.ToolStripSeparator7, btnSSHCalib, Me.ToolStripSeparator3, Me.btnList, Me.ToolStripSeparator1, Me.btnAdd, Me.ToolStripSeparator2, Me.btnDuplicate, Me.ToolStripSeparator12, Me.btnDelete, Me.ToolStripSeparator6, Me.ToolStripButton1, Me.ToolStripSeparator5, Me.btnClear, Me.ToolStripSeparator10, Me.btnCancel, Me.ToolStripSeparator8, Me.btnOK, Me.ToolStripSeparator4})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Toolbar1.Size = New System.Drawing.Size(702, 25)
        Me.Toolbar1.TabIndex = 51
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.SystemColors.Control
        Me.btnHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(37, 22)
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnHelp.ToolTipText = "Get help"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnList
        '
        Me.btnList.BackColor = System.Drawing.SystemColors.Control
        Me.btnList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(31, 22)
        Me.btnList.Text = "List"
        Me.btnList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnList.ToolTipText = "List segment & tributary network"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(34, 22)
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAdd.ToolTipText = "Add a new tributary at end of the current list"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnDuplicate
        '
        Me.btnDuplicate.BackColor = System.Drawing.SystemColors.Control
        Me.btnDuplicate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDuplicate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.Size = New System.Drawing.Size(64, 22)
        Me.btnDuplicate.Text = "Duplicate"
        Me.btnDuplicate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDuplicate.ToolTipText = "Save edits & return to program menu"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.SystemColors.Control
        Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(48, 22)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDelete.ToolTipText = "Delete the selected tributary"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripButton1.Text = "Clear"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton1.ToolTipText = "Assign default values to selected tributary"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.SystemColors.Control
        Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClear.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnClear.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(46, 22)
        Me.btnClear.Text = "Check"
        Me.btnClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnClear.ToolTipText = "Assign default values to selected tributary"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(50, 22)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCancel.ToolTipText = "Ignore edits & return to program menu"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(28, 22)
        Me.btnOK.Text = "OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOK.ToolTipText = "Save edits & return to program menu"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(455, 42)
        Me.txtName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtName.MaxLength = 0
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(201, 23)
        Me.txtName.TabIndex = 1
        Me.txtName.Tag = "txt"
        Me.txtName.Text = "Text1"
        '
        'P8Help
        '
        Me.P8Help.HelpNamespace = ""
        '
        '_lblLabel_5
        '
        Me._lblLabel_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_5.Location = New System.Drawing.Point(240, 492)
        Me._lblLabel_5.Name = "_lblLabel_5"
        Me._lblLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_5.Size = New System.Drawing.Size(197, 23)
        Me._lblLabel_5.TabIndex = 20
        Me._lblLabel_5.Text = "Scale Factor for Particle Loads"
        Me._lblLabel_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_lblLabel_4
        '
        Me._lblLabel_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_4.Location = New System.Drawing.Point(262, 450)
        Me._lblLabel_4.Name = "_lblLabel_4"
        Me._lblLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_4.Size = New System.Drawing.Size(175, 23)
        Me._lblLabel_4.TabIndex = 17
        Me._lblLabel_4.Text = "Impervious Runoff Coef"
        Me._lblLabel_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_lblLabel_3
        '
        Me._lblLabel_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_3.Location = New System.Drawing.Point(243, 410)
        Me._lblLabel_3.Name = "_lblLabel_3"
        Me._lblLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_3.Size = New System.Drawing.Size(194, 23)
        Me._lblLabel_3.TabIndex = 15
        Me._lblLabel_3.Text = "Depression Storage (inches)"
        Me._lblLabel_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_lblLabel_2
        '
        Me._lblLabel_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_2.Location = New System.Drawing.Point(224, 368)
        Me._lblLabel_2.Name = "_lblLabel_2"
        Me._lblLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_2.Size = New System.Drawing.Size(213, 23)
        Me._lblLabel_2.TabIndex = 14
        Me._lblLabel_2.Text = "Connected Impervious Fraction"
        Me._lblLabel_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_lblLabel_1
        '
        Me._lblLabel_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_1.Location = New System.Drawing.Point(208, 81)
        Me._lblLabel_1.Name = "_lblLabel_1"
        Me._lblLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_1.Size = New System.Drawing.Size(231, 20)
        Me._lblLabel_1.TabIndex = 9
        Me._lblLabel_1.Text = "Outflow Device for Surface Runoff"
        Me._lblLabel_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtArea
        '
        Me.txtArea.AcceptsReturn = True
        Me.txtArea.BackColor = System.Drawing.SystemColors.Window
        Me.txtArea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtArea.Location = New System.Drawing.Point(30, 12)
        Me.txtArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtArea.MaxLength = 0
        Me.txtArea.Name = "txtArea"
        Me.txtArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtArea.Size = New System.Drawing.Size(87, 23)
        Me.txtArea.TabIndex = 4
        Me.txtArea.Text = "Text1"
        Me.txtArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSweepFreq
        '
        Me.txtSweepFreq.AcceptsReturn = True
        Me.txtSweepFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtSweepFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSweepFreq.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweepFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSweepFreq.Location = New System.Drawing.Point(27, 364)
        Me.txtSweepFreq.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSweepFreq.MaxLength = 0
        Me.txtSweepFreq.Name = "txtSweepFreq"
        Me.txtSweepFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSweepFreq.Size = New System.Drawing.Size(87, 23)
        Me.txtSweepFreq.TabIndex = 16
        Me.txtSweepFreq.Text = "Text1"
        Me.txtSweepFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNotSweptPScale
        '
        Me.txtNotSweptPScale.AcceptsReturn = True
        Me.txtNotSweptPScale.BackColor = System.Drawing.SystemColors.Window
        Me.txtNotSweptPScale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNotSweptPScale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotSweptPScale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNotSweptPScale.Location = New System.Drawing.Point(139, 326)
        Me.txtNotSweptPScale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNotSweptPScale.MaxLength = 0
        Me.txtNotSweptPScale.Name = "txtNotSweptPScale"
        Me.txtNotSweptPScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNotSweptPScale.Size = New System.Drawing.Size(87, 23)
        Me.txtNotSweptPScale.TabIndex = 15
        Me.txtNotSweptPScale.Text = "Text1"
        Me.txtNotSweptPScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNotSweptRCoef
        '
        Me.txtNotSweptRCoef.AcceptsReturn = True
        Me.txtNotSweptRCoef.BackColor = System.Drawing.SystemColors.Window
        Me.txtNotSweptRCoef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNotSweptRCoef.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotSweptRCoef.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNotSweptRCoef.Location = New System.Drawing.Point(140, 284)
        Me.txtNotSweptRCoef.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNotSweptRCoef.MaxLength = 0
        Me.txtNotSweptRCoef.Name = "txtNotSweptRCoef"
        Me.txtNotSweptRCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNotSweptRCoef.Size = New System.Drawing.Size(87, 23)
        Me.txtNotSweptRCoef.TabIndex = 13
        Me.txtNotSweptRCoef.Text = "Text1"
        Me.txtNotSweptRCoef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNotSweptStorage
        '
        Me.txtNotSweptStorage.AcceptsReturn = True
        Me.txtNotSweptStorage.BackColor = System.Drawing.SystemColors.Window
        Me.txtNotSweptStorage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNotSweptStorage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotSweptStorage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNotSweptStorage.Location = New System.Drawing.Point(140, 244)
        Me.txtNotSweptStorage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNotSweptStorage.MaxLength = 0
        Me.txtNotSweptStorage.Name = "txtNotSweptStorage"
        Me.txtNotSweptStorage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNotSweptStorage.Size = New System.Drawing.Size(87, 23)
        Me.txtNotSweptStorage.TabIndex = 11
        Me.txtNotSweptStorage.Text = "Text1"
        Me.txtNotSweptStorage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNotSweptFimp
        '
        Me.txtNotSweptFimp.AcceptsReturn = True
        Me.txtNotSweptFimp.BackColor = System.Drawing.SystemColors.Window
        Me.txtNotSweptFimp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNotSweptFimp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotSweptFimp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNotSweptFimp.Location = New System.Drawing.Point(141, 202)
        Me.txtNotSweptFimp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNotSweptFimp.MaxLength = 0
        Me.txtNotSweptFimp.Name = "txtNotSweptFimp"
        Me.txtNotSweptFimp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNotSweptFimp.Size = New System.Drawing.Size(87, 23)
        Me.txtNotSweptFimp.TabIndex = 9
        Me.txtNotSweptFimp.Text = "Text1"
        Me.txtNotSweptFimp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_lblLabel_0
        '
        Me._lblLabel_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblLabel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabel_0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLabel_0.Location = New System.Drawing.Point(264, 177)
        Me._lblLabel_0.Name = "_lblLabel_0"
        Me._lblLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabel_0.Size = New System.Drawing.Size(175, 23)
        Me._lblLabel_0.TabIndex = 6
        Me._lblLabel_0.Text = "Total Area (acres)"
        Me._lblLabel_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCN
        '
        Me.txtCN.AcceptsReturn = True
        Me.txtCN.BackColor = System.Drawing.SystemColors.Window
        Me.txtCN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCN.Location = New System.Drawing.Point(30, 53)
        Me.txtCN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCN.MaxLength = 0
        Me.txtCN.Name = "txtCN"
        Me.txtCN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCN.Size = New System.Drawing.Size(87, 23)
        Me.txtCN.TabIndex = 5
        Me.txtCN.Text = "Text1"
        Me.txtCN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(239, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(201, 20)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Outflow Device for Percolation"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(227, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(212, 23)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Pervious Area Curve Number"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSweptFimp
        '
        Me.txtSweptFimp.AcceptsReturn = True
        Me.txtSweptFimp.BackColor = System.Drawing.SystemColors.Window
        Me.txtSweptFimp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSweptFimp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweptFimp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSweptFimp.Location = New System.Drawing.Point(27, 200)
        Me.txtSweptFimp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSweptFimp.MaxLength = 0
        Me.txtSweptFimp.Name = "txtSweptFimp"
        Me.txtSweptFimp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSweptFimp.Size = New System.Drawing.Size(87, 23)
        Me.txtSweptFimp.TabIndex = 8
        Me.txtSweptFimp.Text = "Text1"
        Me.txtSweptFimp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSweptStorage
        '
        Me.txtSweptStorage.AcceptsReturn = True
        Me.txtSweptStorage.BackColor = System.Drawing.SystemColors.Window
        Me.txtSweptStorage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSweptStorage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweptStorage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSweptStorage.Location = New System.Drawing.Point(27, 242)
        Me.txtSweptStorage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSweptStorage.MaxLength = 0
        Me.txtSweptStorage.Name = "txtSweptStorage"
        Me.txtSweptStorage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSweptStorage.Size = New System.Drawing.Size(87, 23)
        Me.txtSweptStorage.TabIndex = 10
        Me.txtSweptStorage.Text = "Text1"
        Me.txtSweptStorage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSweptRCoef
        '
        Me.txtSweptRCoef.AcceptsReturn = True
        Me.txtSweptRCoef.BackColor = System.Drawing.SystemColors.Window
        Me.txtSweptRCoef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSweptRCoef.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweptRCoef.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSweptRCoef.Location = New System.Drawing.Point(24, 284)
        Me.txtSweptRCoef.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSweptRCoef.MaxLength = 0
        Me.txtSweptRCoef.Name = "txtSweptRCoef"
        Me.txtSweptRCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSweptRCoef.Size = New System.Drawing.Size(87, 23)
        Me.txtSweptRCoef.TabIndex = 12
        Me.txtSweptRCoef.Text = "Text1"
        Me.txtSweptRCoef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSweptPScale
        '
        Me.txtSweptPScale.AcceptsReturn = True
        Me.txtSweptPScale.BackColor = System.Drawing.SystemColors.Window
        Me.txtSweptPScale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSweptPScale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweptPScale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSweptPScale.Location = New System.Drawing.Point(27, 324)
        Me.txtSweptPScale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSweptPScale.MaxLength = 0
        Me.txtSweptPScale.Name = "txtSweptPScale"
        Me.txtSweptPScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSweptPScale.Size = New System.Drawing.Size(87, 23)
        Me.txtSweptPScale.TabIndex = 14
        Me.txtSweptPScale.Text = "Text1"
        Me.txtSweptPScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 436)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(87, 23)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Start "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtSweepStart
        '
        Me.txtSweepStart.AcceptsReturn = True
        Me.txtSweepStart.BackColor = System.Drawing.SystemColors.Window
        Me.txtSweepStart.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSweepStart.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweepStart.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSweepStart.Location = New System.Drawing.Point(25, 463)
        Me.txtSweepStart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSweepStart.MaxLength = 0
        Me.txtSweepStart.Name = "txtSweepStart"
        Me.txtSweepStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSweepStart.Size = New System.Drawing.Size(87, 23)
        Me.txtSweepStart.TabIndex = 18
        Me.txtSweepStart.Text = "Text1"
        Me.txtSweepStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSweepStop
        '
        Me.txtSweepStop.AcceptsReturn = True
        Me.txtSweepStop.BackColor = System.Drawing.SystemColors.Window
        Me.txtSweepStop.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSweepStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweepStop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSweepStop.Location = New System.Drawing.Point(140, 463)
        Me.txtSweepStop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSweepStop.MaxLength = 0
        Me.txtSweepStop.Name = "txtSweepStop"
        Me.txtSweepStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSweepStop.Size = New System.Drawing.Size(87, 23)
        Me.txtSweepStop.TabIndex = 19
        Me.txtSweepStop.Text = "Text1"
        Me.txtSweepStop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(136, 436)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(87, 23)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Stop"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(262, 630)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(175, 23)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Vacuum Sweeping Season (mmdd)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(174, 327)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(263, 23)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Directly Connected Impervious Area Type"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(265, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(175, 23)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "Watershed Name"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(141, 162)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(87, 23)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Not Swept"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(22, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(108, 23)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Vacuum Swept"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(207, 532)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(230, 23)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "Impervious Sweep Frequency (1/wk)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(12, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(121, 23)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "Select Watershed"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(221, 574)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(217, 23)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "Sweeping Efficiency Scale Factor"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSweepEffic
        '
        Me.txtSweepEffic.AcceptsReturn = True
        Me.txtSweepEffic.BackColor = System.Drawing.SystemColors.Window
        Me.txtSweepEffic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSweepEffic.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweepEffic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSweepEffic.Location = New System.Drawing.Point(27, 407)
        Me.txtSweepEffic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSweepEffic.MaxLength = 0
        Me.txtSweepEffic.Name = "txtSweepEffic"
        Me.txtSweepEffic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSweepEffic.Size = New System.Drawing.Size(87, 23)
        Me.txtSweepEffic.TabIndex = 17
        Me.txtSweepEffic.Text = "Text1"
        Me.txtSweepEffic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lstWatersheds
        '
        Me.lstWatersheds.FormattingEnabled = True
        Me.lstWatersheds.ItemHeight = 16
        Me.lstWatersheds.Location = New System.Drawing.Point(12, 69)
        Me.lstWatersheds.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lstWatersheds.Name = "lstWatersheds"
        Me.lstWatersheds.Size = New System.Drawing.Size(164, 580)
        Me.lstWatersheds.TabIndex = 74
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(224, 289)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(213, 23)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "Scale Fractor for Particle Loads"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPScale
        '
        Me.txtPScale.AcceptsReturn = True
        Me.txtPScale.BackColor = System.Drawing.SystemColors.Window
        Me.txtPScale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPScale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPScale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPScale.Location = New System.Drawing.Point(27, 124)
        Me.txtPScale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPScale.MaxLength = 0
        Me.txtPScale.Name = "txtPScale"
        Me.txtPScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPScale.Size = New System.Drawing.Size(87, 23)
        Me.txtPScale.TabIndex = 7
        Me.txtPScale.Text = "Text1"
        Me.txtPScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtIndirectImperv)
        Me.Panel1.Controls.Add(Me.txtArea)
        Me.Panel1.Controls.Add(Me.txtCN)
        Me.Panel1.Controls.Add(Me.txtPScale)
        Me.Panel1.Controls.Add(Me.txtNotSweptFimp)
        Me.Panel1.Controls.Add(Me.txtNotSweptStorage)
        Me.Panel1.Controls.Add(Me.txtNotSweptRCoef)
        Me.Panel1.Controls.Add(Me.txtSweepEffic)
        Me.Panel1.Controls.Add(Me.txtNotSweptPScale)
        Me.Panel1.Controls.Add(Me.txtSweepFreq)
        Me.Panel1.Controls.Add(Me.txtSweptFimp)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtSweptStorage)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtSweptRCoef)
        Me.Panel1.Controls.Add(Me.txtSweptPScale)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtSweepStart)
        Me.Panel1.Controls.Add(Me.txtSweepStop)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(444, 165)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(245, 505)
        Me.Panel1.TabIndex = 77
        '
        'txtIndirectImperv
        '
        Me.txtIndirectImperv.AcceptsReturn = True
        Me.txtIndirectImperv.BackColor = System.Drawing.SystemColors.Window
        Me.txtIndirectImperv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIndirectImperv.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIndirectImperv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIndirectImperv.Location = New System.Drawing.Point(27, 89)
        Me.txtIndirectImperv.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIndirectImperv.MaxLength = 0
        Me.txtIndirectImperv.Name = "txtIndirectImperv"
        Me.txtIndirectImperv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIndirectImperv.Size = New System.Drawing.Size(87, 23)
        Me.txtIndirectImperv.TabIndex = 6
        Me.txtIndirectImperv.Text = "Text1"
        Me.txtIndirectImperv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(193, 254)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(244, 23)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "Indirectly Connected Imperv. Fraction"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmWatersheds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(702, 676)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lstWatersheds)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbOutletPerc)
        Me.Controls.Add(Me._lblLabel_0)
        Me.Controls.Add(Me._lblLabel_1)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me._lblLabel_2)
        Me.Controls.Add(Me._lblLabel_3)
        Me.Controls.Add(Me._lblLabel_4)
        Me.Controls.Add(Me._lblLabel_5)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.cmbOutletSurface)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWatersheds"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = " Watersheds"
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Friend WithEvents P8Help As System.Windows.Forms.HelpProvider
    Public WithEvents _lblLabel_5 As System.Windows.Forms.Label
    Public WithEvents _lblLabel_4 As System.Windows.Forms.Label
    Public WithEvents _lblLabel_3 As System.Windows.Forms.Label
    Public WithEvents _lblLabel_2 As System.Windows.Forms.Label
    Public WithEvents _lblLabel_1 As System.Windows.Forms.Label
    Public WithEvents txtArea As System.Windows.Forms.TextBox
    Public WithEvents txtSweepFreq As System.Windows.Forms.TextBox
    Public WithEvents txtNotSweptPScale As System.Windows.Forms.TextBox
    Public WithEvents txtNotSweptRCoef As System.Windows.Forms.TextBox
    Public WithEvents txtNotSweptStorage As System.Windows.Forms.TextBox
    Public WithEvents txtNotSweptFimp As System.Windows.Forms.TextBox
    Public WithEvents _lblLabel_0 As System.Windows.Forms.Label
    Public WithEvents txtCN As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmbOutletPerc As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtSweptFimp As System.Windows.Forms.TextBox
    Public WithEvents txtSweptStorage As System.Windows.Forms.TextBox
    Public WithEvents txtSweptRCoef As System.Windows.Forms.TextBox
    Public WithEvents txtSweptPScale As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtSweepStart As System.Windows.Forms.TextBox
    Public WithEvents txtSweepStop As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txtSweepEffic As System.Windows.Forms.TextBox
    Friend WithEvents lstWatersheds As System.Windows.Forms.ListBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents txtPScale As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator

#End Region
    Public WithEvents btnOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents btnClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents txtIndirectImperv As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
End Class
