Partial Class frmDevices
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDevices))
        Me.Panel_Device = New System.Windows.Forms.Panel()
        Me.txtParticleScale = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbOutflowInfilt = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbOutflowSpillway = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbOutflowNormal = New System.Windows.Forms.ComboBox()
        Me._lblSegment_7 = New System.Windows.Forms.Label()
        Me._lblSegment_0 = New System.Windows.Forms.Label()
        Me.txtDeviceName = New System.Windows.Forms.TextBox()
        Me.CmbDeviceType = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtOverflowElev = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtSplitTOC = New System.Windows.Forms.TextBox()
        Me.Panel_Infilt = New System.Windows.Forms.Panel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtVoidVolume = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtInfiltInfiltRate = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtInfiltBottomElev = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtStoragePoolArea = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtStoragePoolVolume = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtInfiltBottomArea = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel_Orifice = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtOrificeCoef = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtOrificeDiam = New System.Windows.Forms.TextBox()
        Me.Panel_Weir = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtWeirCoef = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtWeirLength = New System.Windows.Forms.TextBox()
        Me.Panel_Riser = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtRiserOrifCoef = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRiserHoleDiameter = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtRiserHoles = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtRiserHeight = New System.Windows.Forms.TextBox()
        Me.Panel_Drawdown = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtDrawdownTime = New System.Windows.Forms.TextBox()
        Me.Panel_Pond = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbOutletType = New System.Windows.Forms.ComboBox()
        Me.txtFloodInfilt = New System.Windows.Forms.TextBox()
        Me.txtFloodVolume = New System.Windows.Forms.TextBox()
        Me.txtPermInfilt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPermArea = New System.Windows.Forms.TextBox()
        Me.txtPermVolume = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtPondBottomArea = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtFloodArea = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtPondBottomElev = New System.Windows.Forms.TextBox()
        Me.Panel_General = New System.Windows.Forms.Panel()
        Me.E_12 = New System.Windows.Forms.TextBox()
        Me.A_12 = New System.Windows.Forms.TextBox()
        Me.S_12 = New System.Windows.Forms.TextBox()
        Me.I_12 = New System.Windows.Forms.TextBox()
        Me.N_12 = New System.Windows.Forms.TextBox()
        Me.E_11 = New System.Windows.Forms.TextBox()
        Me.A_11 = New System.Windows.Forms.TextBox()
        Me.S_11 = New System.Windows.Forms.TextBox()
        Me.I_11 = New System.Windows.Forms.TextBox()
        Me.N_11 = New System.Windows.Forms.TextBox()
        Me.E_10 = New System.Windows.Forms.TextBox()
        Me.A_10 = New System.Windows.Forms.TextBox()
        Me.S_10 = New System.Windows.Forms.TextBox()
        Me.I_10 = New System.Windows.Forms.TextBox()
        Me.N_10 = New System.Windows.Forms.TextBox()
        Me.E_9 = New System.Windows.Forms.TextBox()
        Me.A_9 = New System.Windows.Forms.TextBox()
        Me.S_9 = New System.Windows.Forms.TextBox()
        Me.I_9 = New System.Windows.Forms.TextBox()
        Me.N_9 = New System.Windows.Forms.TextBox()
        Me.E_8 = New System.Windows.Forms.TextBox()
        Me.A_8 = New System.Windows.Forms.TextBox()
        Me.S_8 = New System.Windows.Forms.TextBox()
        Me.I_8 = New System.Windows.Forms.TextBox()
        Me.N_8 = New System.Windows.Forms.TextBox()
        Me.E_7 = New System.Windows.Forms.TextBox()
        Me.A_7 = New System.Windows.Forms.TextBox()
        Me.S_7 = New System.Windows.Forms.TextBox()
        Me.I_7 = New System.Windows.Forms.TextBox()
        Me.N_7 = New System.Windows.Forms.TextBox()
        Me.E_6 = New System.Windows.Forms.TextBox()
        Me.A_6 = New System.Windows.Forms.TextBox()
        Me.S_6 = New System.Windows.Forms.TextBox()
        Me.I_6 = New System.Windows.Forms.TextBox()
        Me.N_6 = New System.Windows.Forms.TextBox()
        Me.E_5 = New System.Windows.Forms.TextBox()
        Me.A_5 = New System.Windows.Forms.TextBox()
        Me.S_5 = New System.Windows.Forms.TextBox()
        Me.I_5 = New System.Windows.Forms.TextBox()
        Me.N_5 = New System.Windows.Forms.TextBox()
        Me.E_4 = New System.Windows.Forms.TextBox()
        Me.A_4 = New System.Windows.Forms.TextBox()
        Me.S_4 = New System.Windows.Forms.TextBox()
        Me.I_4 = New System.Windows.Forms.TextBox()
        Me.N_4 = New System.Windows.Forms.TextBox()
        Me.E_3 = New System.Windows.Forms.TextBox()
        Me.A_3 = New System.Windows.Forms.TextBox()
        Me.S_3 = New System.Windows.Forms.TextBox()
        Me.I_3 = New System.Windows.Forms.TextBox()
        Me.N_3 = New System.Windows.Forms.TextBox()
        Me.E_2 = New System.Windows.Forms.TextBox()
        Me.A_2 = New System.Windows.Forms.TextBox()
        Me.S_2 = New System.Windows.Forms.TextBox()
        Me.I_2 = New System.Windows.Forms.TextBox()
        Me.N_2 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.E_1 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.A_1 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.S_1 = New System.Windows.Forms.TextBox()
        Me.I_1 = New System.Windows.Forms.TextBox()
        Me.N_1 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel_Pipe = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtPipeTOC = New System.Windows.Forms.TextBox()
        Me.Panel_Splitter = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel_Swale = New System.Windows.Forms.Panel()
        Me.cmbSwaleType = New System.Windows.Forms.ComboBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtSwaleInfiltRate = New System.Windows.Forms.TextBox()
        Me.lblManningsN = New System.Windows.Forms.Label()
        Me.txtManningsN = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtMaxDepth = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtSideSlope = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtSwaleBottomElev = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtFlowPathSlope = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtWidth = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtFlowPathLength = New System.Windows.Forms.TextBox()
        Me.Panel_Aquifer = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtAquiferTOC = New System.Windows.Forms.TextBox()
        Me.lstDeviceSelected = New System.Windows.Forms.ListBox()
        Me.P8Help = New System.Windows.Forms.HelpProvider()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAdd2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDuplicate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnCheck = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnOK = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label60 = New System.Windows.Forms.Label()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_Device.SuspendLayout()
        Me.Panel_Infilt.SuspendLayout()
        Me.Panel_Orifice.SuspendLayout()
        Me.Panel_Weir.SuspendLayout()
        Me.Panel_Riser.SuspendLayout()
        Me.Panel_Drawdown.SuspendLayout()
        Me.Panel_Pond.SuspendLayout()
        Me.Panel_General.SuspendLayout()
        Me.Panel_Pipe.SuspendLayout()
        Me.Panel_Splitter.SuspendLayout()
        Me.Panel_Swale.SuspendLayout()
        Me.Panel_Aquifer.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Device
        '
        Me.Panel_Device.Controls.Add(Me.txtParticleScale)
        Me.Panel_Device.Controls.Add(Me.Label6)
        Me.Panel_Device.Controls.Add(Me.Label5)
        Me.Panel_Device.Controls.Add(Me.Label4)
        Me.Panel_Device.Controls.Add(Me.cmbOutflowInfilt)
        Me.Panel_Device.Controls.Add(Me.Label2)
        Me.Panel_Device.Controls.Add(Me.cmbOutflowSpillway)
        Me.Panel_Device.Controls.Add(Me.Label1)
        Me.Panel_Device.Controls.Add(Me.cmbOutflowNormal)
        Me.Panel_Device.Controls.Add(Me._lblSegment_7)
        Me.Panel_Device.Controls.Add(Me._lblSegment_0)
        Me.Panel_Device.Controls.Add(Me.txtDeviceName)
        Me.Panel_Device.Controls.Add(Me.CmbDeviceType)
        Me.Panel_Device.Location = New System.Drawing.Point(163, 68)
        Me.Panel_Device.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Device.Name = "Panel_Device"
        Me.Panel_Device.Size = New System.Drawing.Size(316, 362)
        Me.Panel_Device.TabIndex = 0
        '
        'txtParticleScale
        '
        Me.txtParticleScale.AcceptsReturn = True
        Me.txtParticleScale.BackColor = System.Drawing.SystemColors.Window
        Me.txtParticleScale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtParticleScale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParticleScale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtParticleScale.Location = New System.Drawing.Point(230, 298)
        Me.txtParticleScale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtParticleScale.MaxLength = 0
        Me.txtParticleScale.Name = "txtParticleScale"
        Me.txtParticleScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtParticleScale.Size = New System.Drawing.Size(52, 23)
        Me.txtParticleScale.TabIndex = 5
        Me.txtParticleScale.Text = "1"
        Me.txtParticleScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(19, 291)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(198, 36)
        Me.Label6.TabIndex = 131
        Me.Label6.Text = "Particle Removal Scale Factor"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(14, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(56, 20)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "Type"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(11, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(79, 17)
        Me.Label4.TabIndex = 129
        Me.Label4.Text = "Infiltration"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbOutflowInfilt
        '
        Me.cmbOutflowInfilt.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutflowInfilt.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutflowInfilt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutflowInfilt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOutflowInfilt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutflowInfilt.Location = New System.Drawing.Point(123, 248)
        Me.cmbOutflowInfilt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbOutflowInfilt.MaxDropDownItems = 20
        Me.cmbOutflowInfilt.Name = "cmbOutflowInfilt"
        Me.cmbOutflowInfilt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutflowInfilt.Size = New System.Drawing.Size(172, 24)
        Me.cmbOutflowInfilt.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(17, 193)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(74, 25)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "Overflow"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbOutflowSpillway
        '
        Me.cmbOutflowSpillway.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutflowSpillway.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutflowSpillway.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutflowSpillway.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOutflowSpillway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutflowSpillway.Location = New System.Drawing.Point(123, 197)
        Me.cmbOutflowSpillway.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbOutflowSpillway.MaxDropDownItems = 20
        Me.cmbOutflowSpillway.Name = "cmbOutflowSpillway"
        Me.cmbOutflowSpillway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutflowSpillway.Size = New System.Drawing.Size(172, 24)
        Me.cmbOutflowSpillway.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(19, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(73, 18)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "Normal"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbOutflowNormal
        '
        Me.cmbOutflowNormal.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutflowNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutflowNormal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutflowNormal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOutflowNormal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutflowNormal.Location = New System.Drawing.Point(123, 148)
        Me.cmbOutflowNormal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbOutflowNormal.MaxDropDownItems = 20
        Me.cmbOutflowNormal.Name = "cmbOutflowNormal"
        Me.cmbOutflowNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutflowNormal.Size = New System.Drawing.Size(172, 24)
        Me.cmbOutflowNormal.TabIndex = 2
        '
        '_lblSegment_7
        '
        Me._lblSegment_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblSegment_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSegment_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSegment_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblSegment_7.Location = New System.Drawing.Point(1, 23)
        Me._lblSegment_7.Name = "_lblSegment_7"
        Me._lblSegment_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSegment_7.Size = New System.Drawing.Size(89, 22)
        Me._lblSegment_7.TabIndex = 122
        Me._lblSegment_7.Text = "Device Name"
        Me._lblSegment_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_lblSegment_0
        '
        Me._lblSegment_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblSegment_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSegment_0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSegment_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblSegment_0.Location = New System.Drawing.Point(127, 108)
        Me._lblSegment_0.Name = "_lblSegment_0"
        Me._lblSegment_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSegment_0.Size = New System.Drawing.Size(155, 36)
        Me._lblSegment_0.TabIndex = 3
        Me._lblSegment_0.Text = "Outflow Devices"
        Me._lblSegment_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDeviceName
        '
        Me.txtDeviceName.AcceptsReturn = True
        Me.txtDeviceName.BackColor = System.Drawing.SystemColors.Window
        Me.txtDeviceName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDeviceName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeviceName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDeviceName.Location = New System.Drawing.Point(97, 22)
        Me.txtDeviceName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDeviceName.MaxLength = 0
        Me.txtDeviceName.Name = "txtDeviceName"
        Me.txtDeviceName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDeviceName.Size = New System.Drawing.Size(198, 23)
        Me.txtDeviceName.TabIndex = 0
        Me.txtDeviceName.Tag = "txt"
        '
        'CmbDeviceType
        '
        Me.CmbDeviceType.BackColor = System.Drawing.SystemColors.Window
        Me.CmbDeviceType.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDeviceType.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDeviceType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbDeviceType.Location = New System.Drawing.Point(97, 62)
        Me.CmbDeviceType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbDeviceType.Name = "CmbDeviceType"
        Me.CmbDeviceType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbDeviceType.Size = New System.Drawing.Size(198, 24)
        Me.CmbDeviceType.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(1, 96)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(185, 30)
        Me.Label55.TabIndex = 147
        Me.Label55.Text = "Overflow Elevation (ft)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOverflowElev
        '
        Me.txtOverflowElev.AcceptsReturn = True
        Me.txtOverflowElev.BackColor = System.Drawing.SystemColors.Window
        Me.txtOverflowElev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOverflowElev.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOverflowElev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOverflowElev.Location = New System.Drawing.Point(203, 100)
        Me.txtOverflowElev.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtOverflowElev.MaxLength = 0
        Me.txtOverflowElev.Name = "txtOverflowElev"
        Me.txtOverflowElev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOverflowElev.Size = New System.Drawing.Size(66, 23)
        Me.txtOverflowElev.TabIndex = 146
        Me.txtOverflowElev.Text = "0"
        Me.txtOverflowElev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(1, 61)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(185, 30)
        Me.Label54.TabIndex = 122
        Me.Label54.Text = "Time of Concentration (hours)"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSplitTOC
        '
        Me.txtSplitTOC.AcceptsReturn = True
        Me.txtSplitTOC.BackColor = System.Drawing.SystemColors.Window
        Me.txtSplitTOC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSplitTOC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSplitTOC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSplitTOC.Location = New System.Drawing.Point(203, 64)
        Me.txtSplitTOC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSplitTOC.MaxLength = 0
        Me.txtSplitTOC.Name = "txtSplitTOC"
        Me.txtSplitTOC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSplitTOC.Size = New System.Drawing.Size(66, 23)
        Me.txtSplitTOC.TabIndex = 120
        Me.txtSplitTOC.Text = "0"
        Me.txtSplitTOC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Infilt
        '
        Me.Panel_Infilt.AutoSize = True
        Me.Panel_Infilt.Controls.Add(Me.Label61)
        Me.Panel_Infilt.Controls.Add(Me.txtVoidVolume)
        Me.Panel_Infilt.Controls.Add(Me.Label31)
        Me.Panel_Infilt.Controls.Add(Me.txtInfiltInfiltRate)
        Me.Panel_Infilt.Controls.Add(Me.Label32)
        Me.Panel_Infilt.Controls.Add(Me.txtInfiltBottomElev)
        Me.Panel_Infilt.Controls.Add(Me.Label33)
        Me.Panel_Infilt.Controls.Add(Me.txtStoragePoolArea)
        Me.Panel_Infilt.Controls.Add(Me.Label34)
        Me.Panel_Infilt.Controls.Add(Me.txtStoragePoolVolume)
        Me.Panel_Infilt.Controls.Add(Me.Label36)
        Me.Panel_Infilt.Controls.Add(Me.txtInfiltBottomArea)
        Me.Panel_Infilt.Controls.Add(Me.Label35)
        Me.Panel_Infilt.Location = New System.Drawing.Point(652, 620)
        Me.Panel_Infilt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Infilt.Name = "Panel_Infilt"
        Me.Panel_Infilt.Size = New System.Drawing.Size(300, 259)
        Me.Panel_Infilt.TabIndex = 154
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(20, 198)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(170, 33)
        Me.Label61.TabIndex = 155
        Me.Label61.Text = "Void Volume (%)"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVoidVolume
        '
        Me.txtVoidVolume.AcceptsReturn = True
        Me.txtVoidVolume.BackColor = System.Drawing.SystemColors.Window
        Me.txtVoidVolume.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVoidVolume.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVoidVolume.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVoidVolume.Location = New System.Drawing.Point(203, 194)
        Me.txtVoidVolume.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtVoidVolume.MaxLength = 0
        Me.txtVoidVolume.Name = "txtVoidVolume"
        Me.txtVoidVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVoidVolume.Size = New System.Drawing.Size(66, 23)
        Me.txtVoidVolume.TabIndex = 154
        Me.txtVoidVolume.Text = "0"
        Me.txtVoidVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(31, 231)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(159, 27)
        Me.Label31.TabIndex = 153
        Me.Label31.Text = "Infiltration Rate (in/hr)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtInfiltInfiltRate
        '
        Me.txtInfiltInfiltRate.AcceptsReturn = True
        Me.txtInfiltInfiltRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtInfiltInfiltRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInfiltInfiltRate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfiltInfiltRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInfiltInfiltRate.Location = New System.Drawing.Point(203, 228)
        Me.txtInfiltInfiltRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtInfiltInfiltRate.MaxLength = 0
        Me.txtInfiltInfiltRate.Name = "txtInfiltInfiltRate"
        Me.txtInfiltInfiltRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInfiltInfiltRate.Size = New System.Drawing.Size(66, 23)
        Me.txtInfiltInfiltRate.TabIndex = 155
        Me.txtInfiltInfiltRate.Text = "0"
        Me.txtInfiltInfiltRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(58, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(132, 21)
        Me.Label32.TabIndex = 151
        Me.Label32.Text = "Bottom Elev (feet)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtInfiltBottomElev
        '
        Me.txtInfiltBottomElev.AcceptsReturn = True
        Me.txtInfiltBottomElev.BackColor = System.Drawing.SystemColors.Window
        Me.txtInfiltBottomElev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInfiltBottomElev.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfiltBottomElev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInfiltBottomElev.Location = New System.Drawing.Point(203, 64)
        Me.txtInfiltBottomElev.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtInfiltBottomElev.MaxLength = 0
        Me.txtInfiltBottomElev.Name = "txtInfiltBottomElev"
        Me.txtInfiltBottomElev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInfiltBottomElev.Size = New System.Drawing.Size(66, 23)
        Me.txtInfiltBottomElev.TabIndex = 150
        Me.txtInfiltBottomElev.Text = "0"
        Me.txtInfiltBottomElev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(5, 134)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(185, 26)
        Me.Label33.TabIndex = 149
        Me.Label33.Text = "Storage Pool Area (acres)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStoragePoolArea
        '
        Me.txtStoragePoolArea.AcceptsReturn = True
        Me.txtStoragePoolArea.BackColor = System.Drawing.SystemColors.Window
        Me.txtStoragePoolArea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStoragePoolArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStoragePoolArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStoragePoolArea.Location = New System.Drawing.Point(203, 133)
        Me.txtStoragePoolArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtStoragePoolArea.MaxLength = 0
        Me.txtStoragePoolArea.Name = "txtStoragePoolArea"
        Me.txtStoragePoolArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStoragePoolArea.Size = New System.Drawing.Size(66, 23)
        Me.txtStoragePoolArea.TabIndex = 152
        Me.txtStoragePoolArea.Text = "0"
        Me.txtStoragePoolArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(8, 167)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(182, 31)
        Me.Label34.TabIndex = 147
        Me.Label34.Text = "Storage Pool Volume (acre-ft)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStoragePoolVolume
        '
        Me.txtStoragePoolVolume.AcceptsReturn = True
        Me.txtStoragePoolVolume.BackColor = System.Drawing.SystemColors.Window
        Me.txtStoragePoolVolume.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStoragePoolVolume.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStoragePoolVolume.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStoragePoolVolume.Location = New System.Drawing.Point(203, 164)
        Me.txtStoragePoolVolume.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtStoragePoolVolume.MaxLength = 0
        Me.txtStoragePoolVolume.Name = "txtStoragePoolVolume"
        Me.txtStoragePoolVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStoragePoolVolume.Size = New System.Drawing.Size(66, 23)
        Me.txtStoragePoolVolume.TabIndex = 153
        Me.txtStoragePoolVolume.Text = "0"
        Me.txtStoragePoolVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(31, 103)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(159, 17)
        Me.Label36.TabIndex = 122
        Me.Label36.Text = "Bottom area (acres)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtInfiltBottomArea
        '
        Me.txtInfiltBottomArea.AcceptsReturn = True
        Me.txtInfiltBottomArea.BackColor = System.Drawing.SystemColors.Window
        Me.txtInfiltBottomArea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInfiltBottomArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfiltBottomArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInfiltBottomArea.Location = New System.Drawing.Point(203, 98)
        Me.txtInfiltBottomArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtInfiltBottomArea.MaxLength = 0
        Me.txtInfiltBottomArea.Name = "txtInfiltBottomArea"
        Me.txtInfiltBottomArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInfiltBottomArea.Size = New System.Drawing.Size(66, 23)
        Me.txtInfiltBottomArea.TabIndex = 151
        Me.txtInfiltBottomArea.Text = "0"
        Me.txtInfiltBottomArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(31, 23)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(250, 31)
        Me.Label35.TabIndex = 145
        Me.Label35.Text = "Infiltration Basin Parameters"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Orifice
        '
        Me.Panel_Orifice.Controls.Add(Me.Label7)
        Me.Panel_Orifice.Controls.Add(Me.txtOrificeCoef)
        Me.Panel_Orifice.Controls.Add(Me.Label11)
        Me.Panel_Orifice.Controls.Add(Me.txtOrificeDiam)
        Me.Panel_Orifice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Orifice.Location = New System.Drawing.Point(29, 315)
        Me.Panel_Orifice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Orifice.Name = "Panel_Orifice"
        Me.Panel_Orifice.Size = New System.Drawing.Size(303, 81)
        Me.Panel_Orifice.TabIndex = 133
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(29, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(139, 23)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Orifice Discharge Coef"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOrificeCoef
        '
        Me.txtOrificeCoef.AcceptsReturn = True
        Me.txtOrificeCoef.BackColor = System.Drawing.SystemColors.Window
        Me.txtOrificeCoef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOrificeCoef.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrificeCoef.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOrificeCoef.Location = New System.Drawing.Point(184, 46)
        Me.txtOrificeCoef.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtOrificeCoef.MaxLength = 0
        Me.txtOrificeCoef.Name = "txtOrificeCoef"
        Me.txtOrificeCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOrificeCoef.Size = New System.Drawing.Size(66, 23)
        Me.txtOrificeCoef.TabIndex = 129
        Me.txtOrificeCoef.Text = "0"
        Me.txtOrificeCoef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(7, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(160, 23)
        Me.Label11.TabIndex = 122
        Me.Label11.Text = "Orifice Diameter (inches)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOrificeDiam
        '
        Me.txtOrificeDiam.AcceptsReturn = True
        Me.txtOrificeDiam.BackColor = System.Drawing.SystemColors.Window
        Me.txtOrificeDiam.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOrificeDiam.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrificeDiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOrificeDiam.Location = New System.Drawing.Point(184, 9)
        Me.txtOrificeDiam.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtOrificeDiam.MaxLength = 0
        Me.txtOrificeDiam.Name = "txtOrificeDiam"
        Me.txtOrificeDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOrificeDiam.Size = New System.Drawing.Size(66, 23)
        Me.txtOrificeDiam.TabIndex = 128
        Me.txtOrificeDiam.Text = "0"
        Me.txtOrificeDiam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Weir
        '
        Me.Panel_Weir.Controls.Add(Me.Label8)
        Me.Panel_Weir.Controls.Add(Me.txtWeirCoef)
        Me.Panel_Weir.Controls.Add(Me.Label9)
        Me.Panel_Weir.Controls.Add(Me.txtWeirLength)
        Me.Panel_Weir.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Weir.Location = New System.Drawing.Point(34, 564)
        Me.Panel_Weir.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Weir.Name = "Panel_Weir"
        Me.Panel_Weir.Size = New System.Drawing.Size(280, 94)
        Me.Panel_Weir.TabIndex = 146
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(133, 25)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Weir Discharge Coef"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWeirCoef
        '
        Me.txtWeirCoef.AcceptsReturn = True
        Me.txtWeirCoef.BackColor = System.Drawing.SystemColors.Window
        Me.txtWeirCoef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWeirCoef.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeirCoef.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWeirCoef.Location = New System.Drawing.Point(148, 52)
        Me.txtWeirCoef.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWeirCoef.MaxLength = 0
        Me.txtWeirCoef.Name = "txtWeirCoef"
        Me.txtWeirCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWeirCoef.Size = New System.Drawing.Size(66, 23)
        Me.txtWeirCoef.TabIndex = 129
        Me.txtWeirCoef.Text = "0"
        Me.txtWeirCoef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(17, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(124, 25)
        Me.Label9.TabIndex = 122
        Me.Label9.Text = "Weir Length (ft)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWeirLength
        '
        Me.txtWeirLength.AcceptsReturn = True
        Me.txtWeirLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtWeirLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWeirLength.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeirLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWeirLength.Location = New System.Drawing.Point(148, 16)
        Me.txtWeirLength.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWeirLength.MaxLength = 0
        Me.txtWeirLength.Name = "txtWeirLength"
        Me.txtWeirLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWeirLength.Size = New System.Drawing.Size(66, 23)
        Me.txtWeirLength.TabIndex = 128
        Me.txtWeirLength.Text = "0"
        Me.txtWeirLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Riser
        '
        Me.Panel_Riser.Controls.Add(Me.Label56)
        Me.Panel_Riser.Controls.Add(Me.txtRiserOrifCoef)
        Me.Panel_Riser.Controls.Add(Me.Label13)
        Me.Panel_Riser.Controls.Add(Me.txtRiserHoleDiameter)
        Me.Panel_Riser.Controls.Add(Me.Label10)
        Me.Panel_Riser.Controls.Add(Me.txtRiserHoles)
        Me.Panel_Riser.Controls.Add(Me.Label12)
        Me.Panel_Riser.Controls.Add(Me.txtRiserHeight)
        Me.Panel_Riser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Riser.Location = New System.Drawing.Point(34, 404)
        Me.Panel_Riser.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Riser.Name = "Panel_Riser"
        Me.Panel_Riser.Size = New System.Drawing.Size(286, 153)
        Me.Panel_Riser.TabIndex = 147
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(23, 116)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(128, 23)
        Me.Label56.TabIndex = 134
        Me.Label56.Text = "Orifice Coef"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRiserOrifCoef
        '
        Me.txtRiserOrifCoef.AcceptsReturn = True
        Me.txtRiserOrifCoef.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiserOrifCoef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiserOrifCoef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRiserOrifCoef.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiserOrifCoef.Location = New System.Drawing.Point(168, 113)
        Me.txtRiserOrifCoef.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRiserOrifCoef.MaxLength = 0
        Me.txtRiserOrifCoef.Name = "txtRiserOrifCoef"
        Me.txtRiserOrifCoef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiserOrifCoef.Size = New System.Drawing.Size(66, 21)
        Me.txtRiserOrifCoef.TabIndex = 131
        Me.txtRiserOrifCoef.Text = "0"
        Me.txtRiserOrifCoef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(143, 23)
        Me.Label13.TabIndex = 132
        Me.Label13.Text = "Hole Diameter (inches)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRiserHoleDiameter
        '
        Me.txtRiserHoleDiameter.AcceptsReturn = True
        Me.txtRiserHoleDiameter.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiserHoleDiameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiserHoleDiameter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRiserHoleDiameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiserHoleDiameter.Location = New System.Drawing.Point(168, 78)
        Me.txtRiserHoleDiameter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRiserHoleDiameter.MaxLength = 0
        Me.txtRiserHoleDiameter.Name = "txtRiserHoleDiameter"
        Me.txtRiserHoleDiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiserHoleDiameter.Size = New System.Drawing.Size(66, 23)
        Me.txtRiserHoleDiameter.TabIndex = 130
        Me.txtRiserHoleDiameter.Text = "0"
        Me.txtRiserHoleDiameter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(27, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(125, 23)
        Me.Label10.TabIndex = 130
        Me.Label10.Text = "Number of Holes"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRiserHoles
        '
        Me.txtRiserHoles.AcceptsReturn = True
        Me.txtRiserHoles.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiserHoles.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiserHoles.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRiserHoles.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiserHoles.Location = New System.Drawing.Point(168, 41)
        Me.txtRiserHoles.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRiserHoles.MaxLength = 0
        Me.txtRiserHoles.Name = "txtRiserHoles"
        Me.txtRiserHoles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiserHoles.Size = New System.Drawing.Size(66, 23)
        Me.txtRiserHoles.TabIndex = 129
        Me.txtRiserHoles.Text = "0"
        Me.txtRiserHoles.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(23, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(128, 23)
        Me.Label12.TabIndex = 122
        Me.Label12.Text = "Riser Height (ft)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRiserHeight
        '
        Me.txtRiserHeight.AcceptsReturn = True
        Me.txtRiserHeight.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiserHeight.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiserHeight.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRiserHeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiserHeight.Location = New System.Drawing.Point(168, 4)
        Me.txtRiserHeight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRiserHeight.MaxLength = 0
        Me.txtRiserHeight.Name = "txtRiserHeight"
        Me.txtRiserHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiserHeight.Size = New System.Drawing.Size(66, 23)
        Me.txtRiserHeight.TabIndex = 128
        Me.txtRiserHeight.Text = "0"
        Me.txtRiserHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Drawdown
        '
        Me.Panel_Drawdown.Controls.Add(Me.Label15)
        Me.Panel_Drawdown.Controls.Add(Me.txtDrawdownTime)
        Me.Panel_Drawdown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Drawdown.Location = New System.Drawing.Point(16, 679)
        Me.Panel_Drawdown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Drawdown.Name = "Panel_Drawdown"
        Me.Panel_Drawdown.Size = New System.Drawing.Size(316, 54)
        Me.Panel_Drawdown.TabIndex = 134
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(10, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(197, 25)
        Me.Label15.TabIndex = 122
        Me.Label15.Text = "Flood Pool Drawdown Time (hrs)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDrawdownTime
        '
        Me.txtDrawdownTime.AcceptsReturn = True
        Me.txtDrawdownTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtDrawdownTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDrawdownTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDrawdownTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDrawdownTime.Location = New System.Drawing.Point(212, 16)
        Me.txtDrawdownTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDrawdownTime.MaxLength = 0
        Me.txtDrawdownTime.Name = "txtDrawdownTime"
        Me.txtDrawdownTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDrawdownTime.Size = New System.Drawing.Size(66, 23)
        Me.txtDrawdownTime.TabIndex = 128
        Me.txtDrawdownTime.Text = "0"
        Me.txtDrawdownTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Pond
        '
        Me.Panel_Pond.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_Pond.Controls.Add(Me.Label14)
        Me.Panel_Pond.Controls.Add(Me.Label3)
        Me.Panel_Pond.Controls.Add(Me.cmbOutletType)
        Me.Panel_Pond.Controls.Add(Me.Panel_Drawdown)
        Me.Panel_Pond.Controls.Add(Me.txtFloodInfilt)
        Me.Panel_Pond.Controls.Add(Me.Panel_Orifice)
        Me.Panel_Pond.Controls.Add(Me.txtFloodVolume)
        Me.Panel_Pond.Controls.Add(Me.txtPermInfilt)
        Me.Panel_Pond.Controls.Add(Me.Label18)
        Me.Panel_Pond.Controls.Add(Me.txtPermArea)
        Me.Panel_Pond.Controls.Add(Me.txtPermVolume)
        Me.Panel_Pond.Controls.Add(Me.Label19)
        Me.Panel_Pond.Controls.Add(Me.Label20)
        Me.Panel_Pond.Controls.Add(Me.Panel_Riser)
        Me.Panel_Pond.Controls.Add(Me.Panel_Weir)
        Me.Panel_Pond.Controls.Add(Me.Label21)
        Me.Panel_Pond.Controls.Add(Me.Label22)
        Me.Panel_Pond.Controls.Add(Me.Label23)
        Me.Panel_Pond.Controls.Add(Me.Label24)
        Me.Panel_Pond.Controls.Add(Me.Label25)
        Me.Panel_Pond.Controls.Add(Me.txtPondBottomArea)
        Me.Panel_Pond.Controls.Add(Me.Label26)
        Me.Panel_Pond.Controls.Add(Me.txtFloodArea)
        Me.Panel_Pond.Controls.Add(Me.Label27)
        Me.Panel_Pond.Controls.Add(Me.txtPondBottomElev)
        Me.Panel_Pond.Location = New System.Drawing.Point(984, 56)
        Me.Panel_Pond.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Pond.Name = "Panel_Pond"
        Me.Panel_Pond.Size = New System.Drawing.Size(367, 757)
        Me.Panel_Pond.TabIndex = 145
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(35, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(280, 34)
        Me.Label14.TabIndex = 145
        Me.Label14.Text = "Detention Pond Parameters"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(13, 265)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(140, 25)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "Perm Pool Outlet Type"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbOutletType
        '
        Me.cmbOutletType.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutletType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutletType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutletType.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOutletType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutletType.Location = New System.Drawing.Point(182, 263)
        Me.cmbOutletType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbOutletType.Name = "cmbOutletType"
        Me.cmbOutletType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutletType.Size = New System.Drawing.Size(132, 24)
        Me.cmbOutletType.TabIndex = 133
        '
        'txtFloodInfilt
        '
        Me.txtFloodInfilt.AcceptsReturn = True
        Me.txtFloodInfilt.BackColor = System.Drawing.SystemColors.Window
        Me.txtFloodInfilt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFloodInfilt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFloodInfilt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFloodInfilt.Location = New System.Drawing.Point(280, 208)
        Me.txtFloodInfilt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFloodInfilt.MaxLength = 0
        Me.txtFloodInfilt.Name = "txtFloodInfilt"
        Me.txtFloodInfilt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFloodInfilt.Size = New System.Drawing.Size(66, 23)
        Me.txtFloodInfilt.TabIndex = 127
        Me.txtFloodInfilt.Text = "0"
        Me.txtFloodInfilt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFloodVolume
        '
        Me.txtFloodVolume.AcceptsReturn = True
        Me.txtFloodVolume.BackColor = System.Drawing.SystemColors.Window
        Me.txtFloodVolume.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFloodVolume.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFloodVolume.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFloodVolume.Location = New System.Drawing.Point(206, 208)
        Me.txtFloodVolume.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFloodVolume.MaxLength = 0
        Me.txtFloodVolume.Name = "txtFloodVolume"
        Me.txtFloodVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFloodVolume.Size = New System.Drawing.Size(66, 23)
        Me.txtFloodVolume.TabIndex = 126
        Me.txtFloodVolume.Text = "0"
        Me.txtFloodVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPermInfilt
        '
        Me.txtPermInfilt.AcceptsReturn = True
        Me.txtPermInfilt.BackColor = System.Drawing.SystemColors.Window
        Me.txtPermInfilt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPermInfilt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPermInfilt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPermInfilt.Location = New System.Drawing.Point(280, 174)
        Me.txtPermInfilt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPermInfilt.MaxLength = 0
        Me.txtPermInfilt.Name = "txtPermInfilt"
        Me.txtPermInfilt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPermInfilt.Size = New System.Drawing.Size(66, 23)
        Me.txtPermInfilt.TabIndex = 124
        Me.txtPermInfilt.Text = "0"
        Me.txtPermInfilt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(1, 177)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(107, 22)
        Me.Label18.TabIndex = 141
        Me.Label18.Text = "Permanent Pool"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPermArea
        '
        Me.txtPermArea.AcceptsReturn = True
        Me.txtPermArea.BackColor = System.Drawing.SystemColors.Window
        Me.txtPermArea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPermArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPermArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPermArea.Location = New System.Drawing.Point(133, 174)
        Me.txtPermArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPermArea.MaxLength = 0
        Me.txtPermArea.Name = "txtPermArea"
        Me.txtPermArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPermArea.Size = New System.Drawing.Size(66, 23)
        Me.txtPermArea.TabIndex = 122
        Me.txtPermArea.Text = "0"
        Me.txtPermArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPermVolume
        '
        Me.txtPermVolume.AcceptsReturn = True
        Me.txtPermVolume.BackColor = System.Drawing.SystemColors.Window
        Me.txtPermVolume.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPermVolume.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPermVolume.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPermVolume.Location = New System.Drawing.Point(206, 174)
        Me.txtPermVolume.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPermVolume.MaxLength = 0
        Me.txtPermVolume.Name = "txtPermVolume"
        Me.txtPermVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPermVolume.Size = New System.Drawing.Size(66, 23)
        Me.txtPermVolume.TabIndex = 123
        Me.txtPermVolume.Text = "0"
        Me.txtPermVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(276, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(70, 23)
        Me.Label19.TabIndex = 138
        Me.Label19.Text = "In/hr"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(277, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(70, 23)
        Me.Label20.TabIndex = 137
        Me.Label20.Text = "Infilt Rate"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(210, 106)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(63, 23)
        Me.Label21.TabIndex = 136
        Me.Label21.Text = "Ac-Ft"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(207, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(63, 23)
        Me.Label22.TabIndex = 135
        Me.Label22.Text = "Volume"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(129, 106)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(63, 23)
        Me.Label23.TabIndex = 134
        Me.Label23.Text = "Acres"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(130, 84)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(63, 23)
        Me.Label24.TabIndex = 132
        Me.Label24.Text = "Area"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(13, 140)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(96, 22)
        Me.Label25.TabIndex = 130
        Me.Label25.Text = "Bottom"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPondBottomArea
        '
        Me.txtPondBottomArea.AcceptsReturn = True
        Me.txtPondBottomArea.BackColor = System.Drawing.SystemColors.Window
        Me.txtPondBottomArea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPondBottomArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPondBottomArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPondBottomArea.Location = New System.Drawing.Point(133, 137)
        Me.txtPondBottomArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPondBottomArea.MaxLength = 0
        Me.txtPondBottomArea.Name = "txtPondBottomArea"
        Me.txtPondBottomArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPondBottomArea.Size = New System.Drawing.Size(66, 23)
        Me.txtPondBottomArea.TabIndex = 121
        Me.txtPondBottomArea.Text = "0"
        Me.txtPondBottomArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(13, 209)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(96, 25)
        Me.Label26.TabIndex = 126
        Me.Label26.Text = "Flood Pool"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFloodArea
        '
        Me.txtFloodArea.AcceptsReturn = True
        Me.txtFloodArea.BackColor = System.Drawing.SystemColors.Window
        Me.txtFloodArea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFloodArea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFloodArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFloodArea.Location = New System.Drawing.Point(133, 209)
        Me.txtFloodArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFloodArea.MaxLength = 0
        Me.txtFloodArea.Name = "txtFloodArea"
        Me.txtFloodArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFloodArea.Size = New System.Drawing.Size(66, 23)
        Me.txtFloodArea.TabIndex = 125
        Me.txtFloodArea.Text = "0"
        Me.txtFloodArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(12, 53)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(97, 22)
        Me.Label27.TabIndex = 122
        Me.Label27.Text = "Bottom Elev Ft"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPondBottomElev
        '
        Me.txtPondBottomElev.AcceptsReturn = True
        Me.txtPondBottomElev.BackColor = System.Drawing.SystemColors.Window
        Me.txtPondBottomElev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPondBottomElev.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPondBottomElev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPondBottomElev.Location = New System.Drawing.Point(133, 49)
        Me.txtPondBottomElev.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPondBottomElev.MaxLength = 0
        Me.txtPondBottomElev.Name = "txtPondBottomElev"
        Me.txtPondBottomElev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPondBottomElev.Size = New System.Drawing.Size(66, 23)
        Me.txtPondBottomElev.TabIndex = 120
        Me.txtPondBottomElev.Text = "0"
        Me.txtPondBottomElev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_General
        '
        Me.Panel_General.Controls.Add(Me.E_12)
        Me.Panel_General.Controls.Add(Me.A_12)
        Me.Panel_General.Controls.Add(Me.S_12)
        Me.Panel_General.Controls.Add(Me.I_12)
        Me.Panel_General.Controls.Add(Me.N_12)
        Me.Panel_General.Controls.Add(Me.E_11)
        Me.Panel_General.Controls.Add(Me.A_11)
        Me.Panel_General.Controls.Add(Me.S_11)
        Me.Panel_General.Controls.Add(Me.I_11)
        Me.Panel_General.Controls.Add(Me.N_11)
        Me.Panel_General.Controls.Add(Me.E_10)
        Me.Panel_General.Controls.Add(Me.A_10)
        Me.Panel_General.Controls.Add(Me.S_10)
        Me.Panel_General.Controls.Add(Me.I_10)
        Me.Panel_General.Controls.Add(Me.N_10)
        Me.Panel_General.Controls.Add(Me.E_9)
        Me.Panel_General.Controls.Add(Me.A_9)
        Me.Panel_General.Controls.Add(Me.S_9)
        Me.Panel_General.Controls.Add(Me.I_9)
        Me.Panel_General.Controls.Add(Me.N_9)
        Me.Panel_General.Controls.Add(Me.E_8)
        Me.Panel_General.Controls.Add(Me.A_8)
        Me.Panel_General.Controls.Add(Me.S_8)
        Me.Panel_General.Controls.Add(Me.I_8)
        Me.Panel_General.Controls.Add(Me.N_8)
        Me.Panel_General.Controls.Add(Me.E_7)
        Me.Panel_General.Controls.Add(Me.A_7)
        Me.Panel_General.Controls.Add(Me.S_7)
        Me.Panel_General.Controls.Add(Me.I_7)
        Me.Panel_General.Controls.Add(Me.N_7)
        Me.Panel_General.Controls.Add(Me.E_6)
        Me.Panel_General.Controls.Add(Me.A_6)
        Me.Panel_General.Controls.Add(Me.S_6)
        Me.Panel_General.Controls.Add(Me.I_6)
        Me.Panel_General.Controls.Add(Me.N_6)
        Me.Panel_General.Controls.Add(Me.E_5)
        Me.Panel_General.Controls.Add(Me.A_5)
        Me.Panel_General.Controls.Add(Me.S_5)
        Me.Panel_General.Controls.Add(Me.I_5)
        Me.Panel_General.Controls.Add(Me.N_5)
        Me.Panel_General.Controls.Add(Me.E_4)
        Me.Panel_General.Controls.Add(Me.A_4)
        Me.Panel_General.Controls.Add(Me.S_4)
        Me.Panel_General.Controls.Add(Me.I_4)
        Me.Panel_General.Controls.Add(Me.N_4)
        Me.Panel_General.Controls.Add(Me.E_3)
        Me.Panel_General.Controls.Add(Me.A_3)
        Me.Panel_General.Controls.Add(Me.S_3)
        Me.Panel_General.Controls.Add(Me.I_3)
        Me.Panel_General.Controls.Add(Me.N_3)
        Me.Panel_General.Controls.Add(Me.E_2)
        Me.Panel_General.Controls.Add(Me.A_2)
        Me.Panel_General.Controls.Add(Me.S_2)
        Me.Panel_General.Controls.Add(Me.I_2)
        Me.Panel_General.Controls.Add(Me.N_2)
        Me.Panel_General.Controls.Add(Me.Label42)
        Me.Panel_General.Controls.Add(Me.E_1)
        Me.Panel_General.Controls.Add(Me.Label51)
        Me.Panel_General.Controls.Add(Me.Label52)
        Me.Panel_General.Controls.Add(Me.A_1)
        Me.Panel_General.Controls.Add(Me.Label43)
        Me.Panel_General.Controls.Add(Me.Label50)
        Me.Panel_General.Controls.Add(Me.Label41)
        Me.Panel_General.Controls.Add(Me.S_1)
        Me.Panel_General.Controls.Add(Me.I_1)
        Me.Panel_General.Controls.Add(Me.N_1)
        Me.Panel_General.Controls.Add(Me.Label44)
        Me.Panel_General.Controls.Add(Me.Label45)
        Me.Panel_General.Controls.Add(Me.Label46)
        Me.Panel_General.Controls.Add(Me.Label47)
        Me.Panel_General.Controls.Add(Me.Label48)
        Me.Panel_General.Controls.Add(Me.Label49)
        Me.Panel_General.Location = New System.Drawing.Point(485, 60)
        Me.Panel_General.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_General.Name = "Panel_General"
        Me.Panel_General.Size = New System.Drawing.Size(388, 518)
        Me.Panel_General.TabIndex = 146
        '
        'E_12
        '
        Me.E_12.AcceptsReturn = True
        Me.E_12.BackColor = System.Drawing.SystemColors.Window
        Me.E_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_12.Location = New System.Drawing.Point(19, 479)
        Me.E_12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_12.MaxLength = 0
        Me.E_12.Name = "E_12"
        Me.E_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_12.Size = New System.Drawing.Size(66, 23)
        Me.E_12.TabIndex = 11
        Me.E_12.Text = "0"
        Me.E_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_12
        '
        Me.A_12.AcceptsReturn = True
        Me.A_12.BackColor = System.Drawing.SystemColors.Window
        Me.A_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_12.Location = New System.Drawing.Point(90, 479)
        Me.A_12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_12.MaxLength = 0
        Me.A_12.Name = "A_12"
        Me.A_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_12.Size = New System.Drawing.Size(66, 23)
        Me.A_12.TabIndex = 23
        Me.A_12.Text = "0"
        Me.A_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_12
        '
        Me.S_12.AcceptsReturn = True
        Me.S_12.BackColor = System.Drawing.SystemColors.Window
        Me.S_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_12.Location = New System.Drawing.Point(303, 479)
        Me.S_12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_12.MaxLength = 0
        Me.S_12.Name = "S_12"
        Me.S_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_12.Size = New System.Drawing.Size(66, 23)
        Me.S_12.TabIndex = 59
        Me.S_12.Text = "0"
        Me.S_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_12
        '
        Me.I_12.AcceptsReturn = True
        Me.I_12.BackColor = System.Drawing.SystemColors.Window
        Me.I_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_12.Location = New System.Drawing.Point(161, 479)
        Me.I_12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_12.MaxLength = 0
        Me.I_12.Name = "I_12"
        Me.I_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_12.Size = New System.Drawing.Size(66, 23)
        Me.I_12.TabIndex = 35
        Me.I_12.Text = "0"
        Me.I_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_12
        '
        Me.N_12.AcceptsReturn = True
        Me.N_12.BackColor = System.Drawing.SystemColors.Window
        Me.N_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_12.Location = New System.Drawing.Point(232, 479)
        Me.N_12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_12.MaxLength = 0
        Me.N_12.Name = "N_12"
        Me.N_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_12.Size = New System.Drawing.Size(66, 23)
        Me.N_12.TabIndex = 47
        Me.N_12.Text = "0"
        Me.N_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_11
        '
        Me.E_11.AcceptsReturn = True
        Me.E_11.BackColor = System.Drawing.SystemColors.Window
        Me.E_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_11.Location = New System.Drawing.Point(19, 447)
        Me.E_11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_11.MaxLength = 0
        Me.E_11.Name = "E_11"
        Me.E_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_11.Size = New System.Drawing.Size(66, 23)
        Me.E_11.TabIndex = 10
        Me.E_11.Text = "0"
        Me.E_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_11
        '
        Me.A_11.AcceptsReturn = True
        Me.A_11.BackColor = System.Drawing.SystemColors.Window
        Me.A_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_11.Location = New System.Drawing.Point(90, 447)
        Me.A_11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_11.MaxLength = 0
        Me.A_11.Name = "A_11"
        Me.A_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_11.Size = New System.Drawing.Size(66, 23)
        Me.A_11.TabIndex = 22
        Me.A_11.Text = "0"
        Me.A_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_11
        '
        Me.S_11.AcceptsReturn = True
        Me.S_11.BackColor = System.Drawing.SystemColors.Window
        Me.S_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_11.Location = New System.Drawing.Point(303, 447)
        Me.S_11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_11.MaxLength = 0
        Me.S_11.Name = "S_11"
        Me.S_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_11.Size = New System.Drawing.Size(66, 23)
        Me.S_11.TabIndex = 58
        Me.S_11.Text = "0"
        Me.S_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_11
        '
        Me.I_11.AcceptsReturn = True
        Me.I_11.BackColor = System.Drawing.SystemColors.Window
        Me.I_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_11.Location = New System.Drawing.Point(161, 447)
        Me.I_11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_11.MaxLength = 0
        Me.I_11.Name = "I_11"
        Me.I_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_11.Size = New System.Drawing.Size(66, 23)
        Me.I_11.TabIndex = 34
        Me.I_11.Text = "0"
        Me.I_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_11
        '
        Me.N_11.AcceptsReturn = True
        Me.N_11.BackColor = System.Drawing.SystemColors.Window
        Me.N_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_11.Location = New System.Drawing.Point(232, 447)
        Me.N_11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_11.MaxLength = 0
        Me.N_11.Name = "N_11"
        Me.N_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_11.Size = New System.Drawing.Size(66, 23)
        Me.N_11.TabIndex = 46
        Me.N_11.Text = "0"
        Me.N_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_10
        '
        Me.E_10.AcceptsReturn = True
        Me.E_10.BackColor = System.Drawing.SystemColors.Window
        Me.E_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_10.Location = New System.Drawing.Point(20, 415)
        Me.E_10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_10.MaxLength = 0
        Me.E_10.Name = "E_10"
        Me.E_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_10.Size = New System.Drawing.Size(66, 23)
        Me.E_10.TabIndex = 9
        Me.E_10.Text = "0"
        Me.E_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_10
        '
        Me.A_10.AcceptsReturn = True
        Me.A_10.BackColor = System.Drawing.SystemColors.Window
        Me.A_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_10.Location = New System.Drawing.Point(91, 415)
        Me.A_10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_10.MaxLength = 0
        Me.A_10.Name = "A_10"
        Me.A_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_10.Size = New System.Drawing.Size(66, 23)
        Me.A_10.TabIndex = 21
        Me.A_10.Text = "0"
        Me.A_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_10
        '
        Me.S_10.AcceptsReturn = True
        Me.S_10.BackColor = System.Drawing.SystemColors.Window
        Me.S_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_10.Location = New System.Drawing.Point(304, 415)
        Me.S_10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_10.MaxLength = 0
        Me.S_10.Name = "S_10"
        Me.S_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_10.Size = New System.Drawing.Size(66, 23)
        Me.S_10.TabIndex = 57
        Me.S_10.Text = "0"
        Me.S_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_10
        '
        Me.I_10.AcceptsReturn = True
        Me.I_10.BackColor = System.Drawing.SystemColors.Window
        Me.I_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_10.Location = New System.Drawing.Point(162, 415)
        Me.I_10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_10.MaxLength = 0
        Me.I_10.Name = "I_10"
        Me.I_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_10.Size = New System.Drawing.Size(66, 23)
        Me.I_10.TabIndex = 33
        Me.I_10.Text = "0"
        Me.I_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_10
        '
        Me.N_10.AcceptsReturn = True
        Me.N_10.BackColor = System.Drawing.SystemColors.Window
        Me.N_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_10.Location = New System.Drawing.Point(233, 415)
        Me.N_10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_10.MaxLength = 0
        Me.N_10.Name = "N_10"
        Me.N_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_10.Size = New System.Drawing.Size(66, 23)
        Me.N_10.TabIndex = 45
        Me.N_10.Text = "0"
        Me.N_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_9
        '
        Me.E_9.AcceptsReturn = True
        Me.E_9.BackColor = System.Drawing.SystemColors.Window
        Me.E_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_9.Location = New System.Drawing.Point(20, 383)
        Me.E_9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_9.MaxLength = 0
        Me.E_9.Name = "E_9"
        Me.E_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_9.Size = New System.Drawing.Size(66, 23)
        Me.E_9.TabIndex = 8
        Me.E_9.Text = "0"
        Me.E_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_9
        '
        Me.A_9.AcceptsReturn = True
        Me.A_9.BackColor = System.Drawing.SystemColors.Window
        Me.A_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_9.Location = New System.Drawing.Point(91, 383)
        Me.A_9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_9.MaxLength = 0
        Me.A_9.Name = "A_9"
        Me.A_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_9.Size = New System.Drawing.Size(66, 23)
        Me.A_9.TabIndex = 20
        Me.A_9.Text = "0"
        Me.A_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_9
        '
        Me.S_9.AcceptsReturn = True
        Me.S_9.BackColor = System.Drawing.SystemColors.Window
        Me.S_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_9.Location = New System.Drawing.Point(304, 383)
        Me.S_9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_9.MaxLength = 0
        Me.S_9.Name = "S_9"
        Me.S_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_9.Size = New System.Drawing.Size(66, 23)
        Me.S_9.TabIndex = 56
        Me.S_9.Text = "0"
        Me.S_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_9
        '
        Me.I_9.AcceptsReturn = True
        Me.I_9.BackColor = System.Drawing.SystemColors.Window
        Me.I_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_9.Location = New System.Drawing.Point(162, 383)
        Me.I_9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_9.MaxLength = 0
        Me.I_9.Name = "I_9"
        Me.I_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_9.Size = New System.Drawing.Size(66, 23)
        Me.I_9.TabIndex = 32
        Me.I_9.Text = "0"
        Me.I_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_9
        '
        Me.N_9.AcceptsReturn = True
        Me.N_9.BackColor = System.Drawing.SystemColors.Window
        Me.N_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_9.Location = New System.Drawing.Point(233, 383)
        Me.N_9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_9.MaxLength = 0
        Me.N_9.Name = "N_9"
        Me.N_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_9.Size = New System.Drawing.Size(66, 23)
        Me.N_9.TabIndex = 44
        Me.N_9.Text = "0"
        Me.N_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_8
        '
        Me.E_8.AcceptsReturn = True
        Me.E_8.BackColor = System.Drawing.SystemColors.Window
        Me.E_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_8.Location = New System.Drawing.Point(20, 351)
        Me.E_8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_8.MaxLength = 0
        Me.E_8.Name = "E_8"
        Me.E_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_8.Size = New System.Drawing.Size(66, 23)
        Me.E_8.TabIndex = 7
        Me.E_8.Text = "0"
        Me.E_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_8
        '
        Me.A_8.AcceptsReturn = True
        Me.A_8.BackColor = System.Drawing.SystemColors.Window
        Me.A_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_8.Location = New System.Drawing.Point(91, 351)
        Me.A_8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_8.MaxLength = 0
        Me.A_8.Name = "A_8"
        Me.A_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_8.Size = New System.Drawing.Size(66, 23)
        Me.A_8.TabIndex = 19
        Me.A_8.Text = "0"
        Me.A_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_8
        '
        Me.S_8.AcceptsReturn = True
        Me.S_8.BackColor = System.Drawing.SystemColors.Window
        Me.S_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_8.Location = New System.Drawing.Point(304, 351)
        Me.S_8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_8.MaxLength = 0
        Me.S_8.Name = "S_8"
        Me.S_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_8.Size = New System.Drawing.Size(66, 23)
        Me.S_8.TabIndex = 55
        Me.S_8.Text = "0"
        Me.S_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_8
        '
        Me.I_8.AcceptsReturn = True
        Me.I_8.BackColor = System.Drawing.SystemColors.Window
        Me.I_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_8.Location = New System.Drawing.Point(162, 351)
        Me.I_8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_8.MaxLength = 0
        Me.I_8.Name = "I_8"
        Me.I_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_8.Size = New System.Drawing.Size(66, 23)
        Me.I_8.TabIndex = 31
        Me.I_8.Text = "0"
        Me.I_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_8
        '
        Me.N_8.AcceptsReturn = True
        Me.N_8.BackColor = System.Drawing.SystemColors.Window
        Me.N_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_8.Location = New System.Drawing.Point(233, 351)
        Me.N_8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_8.MaxLength = 0
        Me.N_8.Name = "N_8"
        Me.N_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_8.Size = New System.Drawing.Size(66, 23)
        Me.N_8.TabIndex = 43
        Me.N_8.Text = "0"
        Me.N_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_7
        '
        Me.E_7.AcceptsReturn = True
        Me.E_7.BackColor = System.Drawing.SystemColors.Window
        Me.E_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_7.Location = New System.Drawing.Point(21, 319)
        Me.E_7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_7.MaxLength = 0
        Me.E_7.Name = "E_7"
        Me.E_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_7.Size = New System.Drawing.Size(66, 23)
        Me.E_7.TabIndex = 6
        Me.E_7.Text = "0"
        Me.E_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_7
        '
        Me.A_7.AcceptsReturn = True
        Me.A_7.BackColor = System.Drawing.SystemColors.Window
        Me.A_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_7.Location = New System.Drawing.Point(92, 319)
        Me.A_7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_7.MaxLength = 0
        Me.A_7.Name = "A_7"
        Me.A_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_7.Size = New System.Drawing.Size(66, 23)
        Me.A_7.TabIndex = 18
        Me.A_7.Text = "0"
        Me.A_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_7
        '
        Me.S_7.AcceptsReturn = True
        Me.S_7.BackColor = System.Drawing.SystemColors.Window
        Me.S_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_7.Location = New System.Drawing.Point(306, 319)
        Me.S_7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_7.MaxLength = 0
        Me.S_7.Name = "S_7"
        Me.S_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_7.Size = New System.Drawing.Size(66, 23)
        Me.S_7.TabIndex = 54
        Me.S_7.Text = "0"
        Me.S_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_7
        '
        Me.I_7.AcceptsReturn = True
        Me.I_7.BackColor = System.Drawing.SystemColors.Window
        Me.I_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_7.Location = New System.Drawing.Point(163, 319)
        Me.I_7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_7.MaxLength = 0
        Me.I_7.Name = "I_7"
        Me.I_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_7.Size = New System.Drawing.Size(66, 23)
        Me.I_7.TabIndex = 30
        Me.I_7.Text = "0"
        Me.I_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_7
        '
        Me.N_7.AcceptsReturn = True
        Me.N_7.BackColor = System.Drawing.SystemColors.Window
        Me.N_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_7.Location = New System.Drawing.Point(234, 319)
        Me.N_7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_7.MaxLength = 0
        Me.N_7.Name = "N_7"
        Me.N_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_7.Size = New System.Drawing.Size(66, 23)
        Me.N_7.TabIndex = 42
        Me.N_7.Text = "0"
        Me.N_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_6
        '
        Me.E_6.AcceptsReturn = True
        Me.E_6.BackColor = System.Drawing.SystemColors.Window
        Me.E_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_6.Location = New System.Drawing.Point(21, 287)
        Me.E_6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_6.MaxLength = 0
        Me.E_6.Name = "E_6"
        Me.E_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_6.Size = New System.Drawing.Size(66, 23)
        Me.E_6.TabIndex = 5
        Me.E_6.Text = "0"
        Me.E_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_6
        '
        Me.A_6.AcceptsReturn = True
        Me.A_6.BackColor = System.Drawing.SystemColors.Window
        Me.A_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_6.Location = New System.Drawing.Point(92, 287)
        Me.A_6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_6.MaxLength = 0
        Me.A_6.Name = "A_6"
        Me.A_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_6.Size = New System.Drawing.Size(66, 23)
        Me.A_6.TabIndex = 17
        Me.A_6.Text = "0"
        Me.A_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_6
        '
        Me.S_6.AcceptsReturn = True
        Me.S_6.BackColor = System.Drawing.SystemColors.Window
        Me.S_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_6.Location = New System.Drawing.Point(306, 287)
        Me.S_6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_6.MaxLength = 0
        Me.S_6.Name = "S_6"
        Me.S_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_6.Size = New System.Drawing.Size(66, 23)
        Me.S_6.TabIndex = 53
        Me.S_6.Text = "0"
        Me.S_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_6
        '
        Me.I_6.AcceptsReturn = True
        Me.I_6.BackColor = System.Drawing.SystemColors.Window
        Me.I_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_6.Location = New System.Drawing.Point(163, 287)
        Me.I_6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_6.MaxLength = 0
        Me.I_6.Name = "I_6"
        Me.I_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_6.Size = New System.Drawing.Size(66, 23)
        Me.I_6.TabIndex = 29
        Me.I_6.Text = "0"
        Me.I_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_6
        '
        Me.N_6.AcceptsReturn = True
        Me.N_6.BackColor = System.Drawing.SystemColors.Window
        Me.N_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_6.Location = New System.Drawing.Point(234, 287)
        Me.N_6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_6.MaxLength = 0
        Me.N_6.Name = "N_6"
        Me.N_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_6.Size = New System.Drawing.Size(66, 23)
        Me.N_6.TabIndex = 41
        Me.N_6.Text = "0"
        Me.N_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_5
        '
        Me.E_5.AcceptsReturn = True
        Me.E_5.BackColor = System.Drawing.SystemColors.Window
        Me.E_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_5.Location = New System.Drawing.Point(21, 255)
        Me.E_5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_5.MaxLength = 0
        Me.E_5.Name = "E_5"
        Me.E_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_5.Size = New System.Drawing.Size(66, 23)
        Me.E_5.TabIndex = 4
        Me.E_5.Text = "0"
        Me.E_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_5
        '
        Me.A_5.AcceptsReturn = True
        Me.A_5.BackColor = System.Drawing.SystemColors.Window
        Me.A_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_5.Location = New System.Drawing.Point(92, 255)
        Me.A_5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_5.MaxLength = 0
        Me.A_5.Name = "A_5"
        Me.A_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_5.Size = New System.Drawing.Size(66, 23)
        Me.A_5.TabIndex = 16
        Me.A_5.Text = "0"
        Me.A_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_5
        '
        Me.S_5.AcceptsReturn = True
        Me.S_5.BackColor = System.Drawing.SystemColors.Window
        Me.S_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_5.Location = New System.Drawing.Point(306, 255)
        Me.S_5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_5.MaxLength = 0
        Me.S_5.Name = "S_5"
        Me.S_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_5.Size = New System.Drawing.Size(66, 23)
        Me.S_5.TabIndex = 52
        Me.S_5.Text = "0"
        Me.S_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_5
        '
        Me.I_5.AcceptsReturn = True
        Me.I_5.BackColor = System.Drawing.SystemColors.Window
        Me.I_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_5.Location = New System.Drawing.Point(163, 255)
        Me.I_5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_5.MaxLength = 0
        Me.I_5.Name = "I_5"
        Me.I_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_5.Size = New System.Drawing.Size(66, 23)
        Me.I_5.TabIndex = 28
        Me.I_5.Text = "0"
        Me.I_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_5
        '
        Me.N_5.AcceptsReturn = True
        Me.N_5.BackColor = System.Drawing.SystemColors.Window
        Me.N_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_5.Location = New System.Drawing.Point(234, 255)
        Me.N_5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_5.MaxLength = 0
        Me.N_5.Name = "N_5"
        Me.N_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_5.Size = New System.Drawing.Size(66, 23)
        Me.N_5.TabIndex = 40
        Me.N_5.Text = "0"
        Me.N_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_4
        '
        Me.E_4.AcceptsReturn = True
        Me.E_4.BackColor = System.Drawing.SystemColors.Window
        Me.E_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_4.Location = New System.Drawing.Point(22, 223)
        Me.E_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_4.MaxLength = 0
        Me.E_4.Name = "E_4"
        Me.E_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_4.Size = New System.Drawing.Size(66, 23)
        Me.E_4.TabIndex = 3
        Me.E_4.Text = "0"
        Me.E_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_4
        '
        Me.A_4.AcceptsReturn = True
        Me.A_4.BackColor = System.Drawing.SystemColors.Window
        Me.A_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_4.Location = New System.Drawing.Point(93, 223)
        Me.A_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_4.MaxLength = 0
        Me.A_4.Name = "A_4"
        Me.A_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_4.Size = New System.Drawing.Size(66, 23)
        Me.A_4.TabIndex = 15
        Me.A_4.Text = "0"
        Me.A_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_4
        '
        Me.S_4.AcceptsReturn = True
        Me.S_4.BackColor = System.Drawing.SystemColors.Window
        Me.S_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_4.Location = New System.Drawing.Point(307, 223)
        Me.S_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_4.MaxLength = 0
        Me.S_4.Name = "S_4"
        Me.S_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_4.Size = New System.Drawing.Size(66, 23)
        Me.S_4.TabIndex = 51
        Me.S_4.Text = "0"
        Me.S_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_4
        '
        Me.I_4.AcceptsReturn = True
        Me.I_4.BackColor = System.Drawing.SystemColors.Window
        Me.I_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_4.Location = New System.Drawing.Point(164, 223)
        Me.I_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_4.MaxLength = 0
        Me.I_4.Name = "I_4"
        Me.I_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_4.Size = New System.Drawing.Size(66, 23)
        Me.I_4.TabIndex = 27
        Me.I_4.Text = "0"
        Me.I_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_4
        '
        Me.N_4.AcceptsReturn = True
        Me.N_4.BackColor = System.Drawing.SystemColors.Window
        Me.N_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_4.Location = New System.Drawing.Point(236, 223)
        Me.N_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_4.MaxLength = 0
        Me.N_4.Name = "N_4"
        Me.N_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_4.Size = New System.Drawing.Size(66, 23)
        Me.N_4.TabIndex = 39
        Me.N_4.Text = "0"
        Me.N_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_3
        '
        Me.E_3.AcceptsReturn = True
        Me.E_3.BackColor = System.Drawing.SystemColors.Window
        Me.E_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_3.Location = New System.Drawing.Point(22, 193)
        Me.E_3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_3.MaxLength = 0
        Me.E_3.Name = "E_3"
        Me.E_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_3.Size = New System.Drawing.Size(66, 23)
        Me.E_3.TabIndex = 2
        Me.E_3.Text = "0"
        Me.E_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_3
        '
        Me.A_3.AcceptsReturn = True
        Me.A_3.BackColor = System.Drawing.SystemColors.Window
        Me.A_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_3.Location = New System.Drawing.Point(93, 193)
        Me.A_3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_3.MaxLength = 0
        Me.A_3.Name = "A_3"
        Me.A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_3.Size = New System.Drawing.Size(66, 23)
        Me.A_3.TabIndex = 14
        Me.A_3.Text = "0"
        Me.A_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_3
        '
        Me.S_3.AcceptsReturn = True
        Me.S_3.BackColor = System.Drawing.SystemColors.Window
        Me.S_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_3.Location = New System.Drawing.Point(307, 193)
        Me.S_3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_3.MaxLength = 0
        Me.S_3.Name = "S_3"
        Me.S_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_3.Size = New System.Drawing.Size(66, 23)
        Me.S_3.TabIndex = 50
        Me.S_3.Text = "0"
        Me.S_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_3
        '
        Me.I_3.AcceptsReturn = True
        Me.I_3.BackColor = System.Drawing.SystemColors.Window
        Me.I_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_3.Location = New System.Drawing.Point(164, 193)
        Me.I_3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_3.MaxLength = 0
        Me.I_3.Name = "I_3"
        Me.I_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_3.Size = New System.Drawing.Size(66, 23)
        Me.I_3.TabIndex = 26
        Me.I_3.Text = "0"
        Me.I_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_3
        '
        Me.N_3.AcceptsReturn = True
        Me.N_3.BackColor = System.Drawing.SystemColors.Window
        Me.N_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_3.Location = New System.Drawing.Point(236, 193)
        Me.N_3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_3.MaxLength = 0
        Me.N_3.Name = "N_3"
        Me.N_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_3.Size = New System.Drawing.Size(66, 23)
        Me.N_3.TabIndex = 38
        Me.N_3.Text = "0"
        Me.N_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_2
        '
        Me.E_2.AcceptsReturn = True
        Me.E_2.BackColor = System.Drawing.SystemColors.Window
        Me.E_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_2.Location = New System.Drawing.Point(22, 161)
        Me.E_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_2.MaxLength = 0
        Me.E_2.Name = "E_2"
        Me.E_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_2.Size = New System.Drawing.Size(66, 23)
        Me.E_2.TabIndex = 1
        Me.E_2.Text = "0"
        Me.E_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_2
        '
        Me.A_2.AcceptsReturn = True
        Me.A_2.BackColor = System.Drawing.SystemColors.Window
        Me.A_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_2.Location = New System.Drawing.Point(93, 161)
        Me.A_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_2.MaxLength = 0
        Me.A_2.Name = "A_2"
        Me.A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_2.Size = New System.Drawing.Size(66, 23)
        Me.A_2.TabIndex = 13
        Me.A_2.Text = "0"
        Me.A_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_2
        '
        Me.S_2.AcceptsReturn = True
        Me.S_2.BackColor = System.Drawing.SystemColors.Window
        Me.S_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_2.Location = New System.Drawing.Point(307, 161)
        Me.S_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_2.MaxLength = 0
        Me.S_2.Name = "S_2"
        Me.S_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_2.Size = New System.Drawing.Size(66, 23)
        Me.S_2.TabIndex = 49
        Me.S_2.Text = "0"
        Me.S_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_2
        '
        Me.I_2.AcceptsReturn = True
        Me.I_2.BackColor = System.Drawing.SystemColors.Window
        Me.I_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_2.Location = New System.Drawing.Point(164, 161)
        Me.I_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_2.MaxLength = 0
        Me.I_2.Name = "I_2"
        Me.I_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_2.Size = New System.Drawing.Size(66, 23)
        Me.I_2.TabIndex = 25
        Me.I_2.Text = "0"
        Me.I_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_2
        '
        Me.N_2.AcceptsReturn = True
        Me.N_2.BackColor = System.Drawing.SystemColors.Window
        Me.N_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_2.Location = New System.Drawing.Point(236, 161)
        Me.N_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_2.MaxLength = 0
        Me.N_2.Name = "N_2"
        Me.N_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_2.Size = New System.Drawing.Size(66, 23)
        Me.N_2.TabIndex = 37
        Me.N_2.Text = "0"
        Me.N_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(166, 52)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(195, 23)
        Me.Label42.TabIndex = 71
        Me.Label42.Text = "----- Outflows -----"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E_1
        '
        Me.E_1.AcceptsReturn = True
        Me.E_1.BackColor = System.Drawing.SystemColors.Window
        Me.E_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.E_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.E_1.Location = New System.Drawing.Point(23, 129)
        Me.E_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.E_1.MaxLength = 0
        Me.E_1.Name = "E_1"
        Me.E_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E_1.Size = New System.Drawing.Size(66, 23)
        Me.E_1.TabIndex = 0
        Me.E_1.Text = "0"
        Me.E_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(23, 102)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(63, 23)
        Me.Label51.TabIndex = 61
        Me.Label51.Text = "feet"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(23, 79)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(63, 23)
        Me.Label52.TabIndex = 60
        Me.Label52.Text = "Elev"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A_1
        '
        Me.A_1.AcceptsReturn = True
        Me.A_1.BackColor = System.Drawing.SystemColors.Window
        Me.A_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.A_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.A_1.Location = New System.Drawing.Point(94, 129)
        Me.A_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.A_1.MaxLength = 0
        Me.A_1.Name = "A_1"
        Me.A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.A_1.Size = New System.Drawing.Size(66, 23)
        Me.A_1.TabIndex = 12
        Me.A_1.Text = "0"
        Me.A_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(93, 102)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(63, 23)
        Me.Label43.TabIndex = 63
        Me.Label43.Text = "acres"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(93, 79)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(63, 23)
        Me.Label50.TabIndex = 62
        Me.Label50.Text = "Area"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(64, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(280, 31)
        Me.Label41.TabIndex = 70
        Me.Label41.Text = "General Device Parameters"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S_1
        '
        Me.S_1.AcceptsReturn = True
        Me.S_1.BackColor = System.Drawing.SystemColors.Window
        Me.S_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.S_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.S_1.Location = New System.Drawing.Point(308, 129)
        Me.S_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.S_1.MaxLength = 0
        Me.S_1.Name = "S_1"
        Me.S_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_1.Size = New System.Drawing.Size(66, 23)
        Me.S_1.TabIndex = 48
        Me.S_1.Text = "0"
        Me.S_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I_1
        '
        Me.I_1.AcceptsReturn = True
        Me.I_1.BackColor = System.Drawing.SystemColors.Window
        Me.I_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.I_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.I_1.Location = New System.Drawing.Point(166, 129)
        Me.I_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.I_1.MaxLength = 0
        Me.I_1.Name = "I_1"
        Me.I_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I_1.Size = New System.Drawing.Size(66, 23)
        Me.I_1.TabIndex = 24
        Me.I_1.Text = "0"
        Me.I_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_1
        '
        Me.N_1.AcceptsReturn = True
        Me.N_1.BackColor = System.Drawing.SystemColors.Window
        Me.N_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.N_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.N_1.Location = New System.Drawing.Point(237, 129)
        Me.N_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.N_1.MaxLength = 0
        Me.N_1.Name = "N_1"
        Me.N_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_1.Size = New System.Drawing.Size(66, 23)
        Me.N_1.TabIndex = 36
        Me.N_1.Text = "0"
        Me.N_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(310, 102)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(63, 23)
        Me.Label44.TabIndex = 69
        Me.Label44.Text = "cfs"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(300, 79)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(75, 23)
        Me.Label45.TabIndex = 68
        Me.Label45.Text = "Spillway"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(244, 102)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(63, 23)
        Me.Label46.TabIndex = 67
        Me.Label46.Text = "cfs"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(240, 79)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(63, 23)
        Me.Label47.TabIndex = 66
        Me.Label47.Text = "Normal"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(163, 102)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(63, 23)
        Me.Label48.TabIndex = 65
        Me.Label48.Text = "cfs"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(162, 79)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(63, 23)
        Me.Label49.TabIndex = 64
        Me.Label49.Text = "Infilt."
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Pipe
        '
        Me.Panel_Pipe.Controls.Add(Me.Label57)
        Me.Panel_Pipe.Controls.Add(Me.Label58)
        Me.Panel_Pipe.Controls.Add(Me.txtPipeTOC)
        Me.Panel_Pipe.Location = New System.Drawing.Point(208, 576)
        Me.Panel_Pipe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Pipe.Name = "Panel_Pipe"
        Me.Panel_Pipe.Size = New System.Drawing.Size(296, 97)
        Me.Panel_Pipe.TabIndex = 155
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(33, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(232, 33)
        Me.Label57.TabIndex = 145
        Me.Label57.Text = "Pipe / Manhole Parameters"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(3, 53)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(186, 32)
        Me.Label58.TabIndex = 122
        Me.Label58.Text = "Time of Concentration (hrs)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPipeTOC
        '
        Me.txtPipeTOC.AcceptsReturn = True
        Me.txtPipeTOC.BackColor = System.Drawing.SystemColors.Window
        Me.txtPipeTOC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPipeTOC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPipeTOC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPipeTOC.Location = New System.Drawing.Point(205, 58)
        Me.txtPipeTOC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPipeTOC.MaxLength = 0
        Me.txtPipeTOC.Name = "txtPipeTOC"
        Me.txtPipeTOC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPipeTOC.Size = New System.Drawing.Size(66, 23)
        Me.txtPipeTOC.TabIndex = 120
        Me.txtPipeTOC.Text = "0"
        Me.txtPipeTOC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Splitter
        '
        Me.Panel_Splitter.Controls.Add(Me.Label55)
        Me.Panel_Splitter.Controls.Add(Me.Label53)
        Me.Panel_Splitter.Controls.Add(Me.Label54)
        Me.Panel_Splitter.Controls.Add(Me.txtOverflowElev)
        Me.Panel_Splitter.Controls.Add(Me.txtSplitTOC)
        Me.Panel_Splitter.Location = New System.Drawing.Point(218, 681)
        Me.Panel_Splitter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Splitter.Name = "Panel_Splitter"
        Me.Panel_Splitter.Size = New System.Drawing.Size(295, 136)
        Me.Panel_Splitter.TabIndex = 156
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(23, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(241, 37)
        Me.Label53.TabIndex = 145
        Me.Label53.Text = "Flow Splitter Parameters"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Swale
        '
        Me.Panel_Swale.Controls.Add(Me.cmbSwaleType)
        Me.Panel_Swale.Controls.Add(Me.Label63)
        Me.Panel_Swale.Controls.Add(Me.Label40)
        Me.Panel_Swale.Controls.Add(Me.txtSwaleInfiltRate)
        Me.Panel_Swale.Controls.Add(Me.lblManningsN)
        Me.Panel_Swale.Controls.Add(Me.txtManningsN)
        Me.Panel_Swale.Controls.Add(Me.Label38)
        Me.Panel_Swale.Controls.Add(Me.txtMaxDepth)
        Me.Panel_Swale.Controls.Add(Me.Label16)
        Me.Panel_Swale.Controls.Add(Me.txtSideSlope)
        Me.Panel_Swale.Controls.Add(Me.Label17)
        Me.Panel_Swale.Controls.Add(Me.txtSwaleBottomElev)
        Me.Panel_Swale.Controls.Add(Me.Label28)
        Me.Panel_Swale.Controls.Add(Me.txtFlowPathSlope)
        Me.Panel_Swale.Controls.Add(Me.Label29)
        Me.Panel_Swale.Controls.Add(Me.txtWidth)
        Me.Panel_Swale.Controls.Add(Me.Label30)
        Me.Panel_Swale.Controls.Add(Me.Label37)
        Me.Panel_Swale.Controls.Add(Me.txtFlowPathLength)
        Me.Panel_Swale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Swale.Location = New System.Drawing.Point(36, 576)
        Me.Panel_Swale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Swale.Name = "Panel_Swale"
        Me.Panel_Swale.Size = New System.Drawing.Size(290, 375)
        Me.Panel_Swale.TabIndex = 155
        '
        'cmbSwaleType
        '
        Me.cmbSwaleType.FormattingEnabled = True
        Me.cmbSwaleType.Location = New System.Drawing.Point(111, 317)
        Me.cmbSwaleType.MaxDropDownItems = 10
        Me.cmbSwaleType.Name = "cmbSwaleType"
        Me.cmbSwaleType.Size = New System.Drawing.Size(163, 24)
        Me.cmbSwaleType.TabIndex = 161
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(3, 313)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(102, 30)
        Me.Label63.TabIndex = 160
        Me.Label63.Text = "Hydraulic Model"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(55, 255)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(142, 26)
        Me.Label40.TabIndex = 159
        Me.Label40.Text = "Infiltration Rate (in/hr)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSwaleInfiltRate
        '
        Me.txtSwaleInfiltRate.AcceptsReturn = True
        Me.txtSwaleInfiltRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtSwaleInfiltRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSwaleInfiltRate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSwaleInfiltRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSwaleInfiltRate.Location = New System.Drawing.Point(208, 256)
        Me.txtSwaleInfiltRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSwaleInfiltRate.MaxLength = 0
        Me.txtSwaleInfiltRate.Name = "txtSwaleInfiltRate"
        Me.txtSwaleInfiltRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSwaleInfiltRate.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSwaleInfiltRate.Size = New System.Drawing.Size(66, 23)
        Me.txtSwaleInfiltRate.TabIndex = 156
        Me.txtSwaleInfiltRate.Text = "0"
        Me.txtSwaleInfiltRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblManningsN
        '
        Me.lblManningsN.BackColor = System.Drawing.SystemColors.Control
        Me.lblManningsN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblManningsN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblManningsN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblManningsN.Location = New System.Drawing.Point(66, 280)
        Me.lblManningsN.Name = "lblManningsN"
        Me.lblManningsN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblManningsN.Size = New System.Drawing.Size(128, 30)
        Me.lblManningsN.TabIndex = 157
        Me.lblManningsN.Text = "Manning's n"
        Me.lblManningsN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtManningsN
        '
        Me.txtManningsN.AcceptsReturn = True
        Me.txtManningsN.BackColor = System.Drawing.SystemColors.Window
        Me.txtManningsN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtManningsN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManningsN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtManningsN.Location = New System.Drawing.Point(208, 287)
        Me.txtManningsN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtManningsN.MaxLength = 0
        Me.txtManningsN.Name = "txtManningsN"
        Me.txtManningsN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtManningsN.Size = New System.Drawing.Size(66, 23)
        Me.txtManningsN.TabIndex = 157
        Me.txtManningsN.Text = "0"
        Me.txtManningsN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(48, 218)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(149, 27)
        Me.Label38.TabIndex = 155
        Me.Label38.Text = "Maximum Depth (feet)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMaxDepth
        '
        Me.txtMaxDepth.AcceptsReturn = True
        Me.txtMaxDepth.BackColor = System.Drawing.SystemColors.Window
        Me.txtMaxDepth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMaxDepth.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxDepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMaxDepth.Location = New System.Drawing.Point(208, 225)
        Me.txtMaxDepth.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMaxDepth.MaxLength = 0
        Me.txtMaxDepth.Name = "txtMaxDepth"
        Me.txtMaxDepth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMaxDepth.Size = New System.Drawing.Size(66, 23)
        Me.txtMaxDepth.TabIndex = 155
        Me.txtMaxDepth.Text = "0"
        Me.txtMaxDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(48, 185)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(149, 26)
        Me.Label16.TabIndex = 153
        Me.Label16.Text = "Side Slope (ft-h / ft-v)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSideSlope
        '
        Me.txtSideSlope.AcceptsReturn = True
        Me.txtSideSlope.BackColor = System.Drawing.SystemColors.Window
        Me.txtSideSlope.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSideSlope.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSideSlope.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSideSlope.Location = New System.Drawing.Point(208, 191)
        Me.txtSideSlope.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSideSlope.MaxLength = 0
        Me.txtSideSlope.Name = "txtSideSlope"
        Me.txtSideSlope.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSideSlope.Size = New System.Drawing.Size(66, 23)
        Me.txtSideSlope.TabIndex = 154
        Me.txtSideSlope.Text = "0"
        Me.txtSideSlope.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(66, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(132, 20)
        Me.Label17.TabIndex = 151
        Me.Label17.Text = "Bottom Elev (feet)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSwaleBottomElev
        '
        Me.txtSwaleBottomElev.AcceptsReturn = True
        Me.txtSwaleBottomElev.BackColor = System.Drawing.SystemColors.Window
        Me.txtSwaleBottomElev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSwaleBottomElev.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSwaleBottomElev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSwaleBottomElev.Location = New System.Drawing.Point(208, 55)
        Me.txtSwaleBottomElev.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSwaleBottomElev.MaxLength = 0
        Me.txtSwaleBottomElev.Name = "txtSwaleBottomElev"
        Me.txtSwaleBottomElev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSwaleBottomElev.Size = New System.Drawing.Size(66, 23)
        Me.txtSwaleBottomElev.TabIndex = 150
        Me.txtSwaleBottomElev.Text = "0"
        Me.txtSwaleBottomElev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(48, 115)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(149, 26)
        Me.Label28.TabIndex = 149
        Me.Label28.Text = "Flow Path Slope (%)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFlowPathSlope
        '
        Me.txtFlowPathSlope.AcceptsReturn = True
        Me.txtFlowPathSlope.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlowPathSlope.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlowPathSlope.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowPathSlope.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlowPathSlope.Location = New System.Drawing.Point(208, 123)
        Me.txtFlowPathSlope.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFlowPathSlope.MaxLength = 0
        Me.txtFlowPathSlope.Name = "txtFlowPathSlope"
        Me.txtFlowPathSlope.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlowPathSlope.Size = New System.Drawing.Size(66, 23)
        Me.txtFlowPathSlope.TabIndex = 152
        Me.txtFlowPathSlope.Text = "0"
        Me.txtFlowPathSlope.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(48, 148)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(149, 30)
        Me.Label29.TabIndex = 147
        Me.Label29.Text = "Bottom Width (feet)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWidth
        '
        Me.txtWidth.AcceptsReturn = True
        Me.txtWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWidth.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWidth.Location = New System.Drawing.Point(208, 157)
        Me.txtWidth.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWidth.MaxLength = 0
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWidth.Size = New System.Drawing.Size(66, 23)
        Me.txtWidth.TabIndex = 153
        Me.txtWidth.Text = "0"
        Me.txtWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(27, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(236, 28)
        Me.Label30.TabIndex = 145
        Me.Label30.Text = "Overland Flow Device Parameters"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(48, 85)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(149, 23)
        Me.Label37.TabIndex = 122
        Me.Label37.Text = "Flow Path Length (feet)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFlowPathLength
        '
        Me.txtFlowPathLength.AcceptsReturn = True
        Me.txtFlowPathLength.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlowPathLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlowPathLength.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowPathLength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlowPathLength.Location = New System.Drawing.Point(208, 89)
        Me.txtFlowPathLength.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFlowPathLength.MaxLength = 0
        Me.txtFlowPathLength.Name = "txtFlowPathLength"
        Me.txtFlowPathLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlowPathLength.Size = New System.Drawing.Size(66, 23)
        Me.txtFlowPathLength.TabIndex = 151
        Me.txtFlowPathLength.Text = "0"
        Me.txtFlowPathLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Aquifer
        '
        Me.Panel_Aquifer.Controls.Add(Me.Label59)
        Me.Panel_Aquifer.Controls.Add(Me.Label62)
        Me.Panel_Aquifer.Controls.Add(Me.txtAquiferTOC)
        Me.Panel_Aquifer.Location = New System.Drawing.Point(998, 852)
        Me.Panel_Aquifer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_Aquifer.Name = "Panel_Aquifer"
        Me.Panel_Aquifer.Size = New System.Drawing.Size(280, 86)
        Me.Panel_Aquifer.TabIndex = 157
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(30, 23)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(216, 27)
        Me.Label59.TabIndex = 145
        Me.Label59.Text = "Aquifer Parameters"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(8, 50)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(187, 30)
        Me.Label62.TabIndex = 122
        Me.Label62.Text = "Time of Concentration (hours)"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAquiferTOC
        '
        Me.txtAquiferTOC.AcceptsReturn = True
        Me.txtAquiferTOC.BackColor = System.Drawing.SystemColors.Window
        Me.txtAquiferTOC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAquiferTOC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAquiferTOC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAquiferTOC.Location = New System.Drawing.Point(209, 55)
        Me.txtAquiferTOC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAquiferTOC.MaxLength = 0
        Me.txtAquiferTOC.Name = "txtAquiferTOC"
        Me.txtAquiferTOC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAquiferTOC.Size = New System.Drawing.Size(66, 23)
        Me.txtAquiferTOC.TabIndex = 128
        Me.txtAquiferTOC.Text = "0"
        Me.txtAquiferTOC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lstDeviceSelected
        '
        Me.lstDeviceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDeviceSelected.FormattingEnabled = True
        Me.lstDeviceSelected.ItemHeight = 16
        Me.lstDeviceSelected.Location = New System.Drawing.Point(12, 64)
        Me.lstDeviceSelected.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lstDeviceSelected.Name = "lstDeviceSelected"
        Me.lstDeviceSelected.Size = New System.Drawing.Size(145, 484)
        Me.lstDeviceSelected.TabIndex = 164
        '
        'P8Help
        '
        Me.P8Help.HelpNamespace = "C:\Web\p8\index.htm"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnHelp, Me.ToolStripSeparator6, Me.btnAdd2, Me.ToolStripSeparator7, Me.btnDelete2, Me.ToolStripSeparator3, Me.btnDuplicate, Me.ToolStripSeparator2, Me.btnClear, Me.ToolStripSeparator8, Me.btnCheck, Me.ToolStripSeparator4, Me.btnCancel, Me.ToolStripSeparator1, Me.btnOK, Me.ToolStripSeparator5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(876, 25)
        Me.ToolStrip1.TabIndex = 165
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnHelp
        '
        Me.btnHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(37, 22)
        Me.btnHelp.Text = "Help"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'btnAdd2
        '
        Me.btnAdd2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnAdd2.Image = CType(resources.GetObject("btnAdd2.Image"), System.Drawing.Image)
        Me.btnAdd2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAdd2.Name = "btnAdd2"
        Me.btnAdd2.Size = New System.Drawing.Size(34, 22)
        Me.btnAdd2.Text = "Add"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'btnDelete2
        '
        Me.btnDelete2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnDelete2.Image = CType(resources.GetObject("btnDelete2.Image"), System.Drawing.Image)
        Me.btnDelete2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete2.Name = "btnDelete2"
        Me.btnDelete2.Size = New System.Drawing.Size(48, 22)
        Me.btnDelete2.Text = "Delete"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnDuplicate
        '
        Me.btnDuplicate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnDuplicate.Image = CType(resources.GetObject("btnDuplicate.Image"), System.Drawing.Image)
        Me.btnDuplicate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.Size = New System.Drawing.Size(64, 22)
        Me.btnDuplicate.Text = "Duplicate"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnClear
        '
        Me.btnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnClear.Image = CType(resources.GetObject("btnClear.Image"), System.Drawing.Image)
        Me.btnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(42, 22)
        Me.btnClear.Text = "Clear"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'btnCheck
        '
        Me.btnCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(46, 22)
        Me.btnCheck.Text = "Check"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'btnCancel
        '
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(50, 22)
        Me.btnCancel.Text = "Cancel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnOK
        '
        Me.btnOK.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(28, 22)
        Me.btnOK.Text = "OK"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(12, 37)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(121, 23)
        Me.Label60.TabIndex = 166
        Me.Label60.Text = "Select Device"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmDevices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(876, 579)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lstDeviceSelected)
        Me.Controls.Add(Me.Panel_Pond)
        Me.Controls.Add(Me.Panel_Swale)
        Me.Controls.Add(Me.Panel_Splitter)
        Me.Controls.Add(Me.Panel_Aquifer)
        Me.Controls.Add(Me.Panel_Pipe)
        Me.Controls.Add(Me.Panel_General)
        Me.Controls.Add(Me.Panel_Infilt)
        Me.Controls.Add(Me.Panel_Device)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmDevices"
        Me.Text = " Devices"
        Me.Panel_Device.ResumeLayout(False)
        Me.Panel_Device.PerformLayout()
        Me.Panel_Infilt.ResumeLayout(False)
        Me.Panel_Infilt.PerformLayout()
        Me.Panel_Orifice.ResumeLayout(False)
        Me.Panel_Orifice.PerformLayout()
        Me.Panel_Weir.ResumeLayout(False)
        Me.Panel_Weir.PerformLayout()
        Me.Panel_Riser.ResumeLayout(False)
        Me.Panel_Riser.PerformLayout()
        Me.Panel_Drawdown.ResumeLayout(False)
        Me.Panel_Drawdown.PerformLayout()
        Me.Panel_Pond.ResumeLayout(False)
        Me.Panel_Pond.PerformLayout()
        Me.Panel_General.ResumeLayout(False)
        Me.Panel_General.PerformLayout()
        Me.Panel_Pipe.ResumeLayout(False)
        Me.Panel_Pipe.PerformLayout()
        Me.Panel_Splitter.ResumeLayout(False)
        Me.Panel_Splitter.PerformLayout()
        Me.Panel_Swale.ResumeLayout(False)
        Me.Panel_Swale.PerformLayout()
        Me.Panel_Aquifer.ResumeLayout(False)
        Me.Panel_Aquifer.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
