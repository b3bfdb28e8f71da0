<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParticles
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.mnuHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRead = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCheck = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOK = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.pnlAll = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.lblParticle1 = New System.Windows.Forms.Label()
        Me.lblParticle2 = New System.Windows.Forms.Label()
        Me.lblParticle3 = New System.Windows.Forms.Label()
        Me.lblParticle4 = New System.Windows.Forms.Label()
        Me.lblParticle5 = New System.Windows.Forms.Label()
        Me.lblRow0 = New System.Windows.Forms.Label()
        Me.lblRow1 = New System.Windows.Forms.Label()
        Me.lblRow2 = New System.Windows.Forms.Label()
        Me.lblRow3 = New System.Windows.Forms.Label()
        Me.lblRow4 = New System.Windows.Forms.Label()
        Me.lblRow5 = New System.Windows.Forms.Label()
        Me.lblRow6 = New System.Windows.Forms.Label()
        Me.lblRow7 = New System.Windows.Forms.Label()
        Me.lblRow8 = New System.Windows.Forms.Label()
        Me.lblRow9 = New System.Windows.Forms.Label()
        Me.lblRow10 = New System.Windows.Forms.Label()
        Me.lblRow11 = New System.Windows.Forms.Label()
        Me.lblRow12 = New System.Windows.Forms.Label()
        Me.txtP1_0 = New System.Windows.Forms.TextBox()
        Me.txtP1_1 = New System.Windows.Forms.TextBox()
        Me.txtP1_2 = New System.Windows.Forms.TextBox()
        Me.txtP1_3 = New System.Windows.Forms.TextBox()
        Me.txtP1_4 = New System.Windows.Forms.TextBox()
        Me.txtP1_5 = New System.Windows.Forms.TextBox()
        Me.txtP1_6 = New System.Windows.Forms.TextBox()
        Me.txtP1_7 = New System.Windows.Forms.TextBox()
        Me.txtP1_8 = New System.Windows.Forms.TextBox()
        Me.txtP1_9 = New System.Windows.Forms.TextBox()
        Me.txtP1_10 = New System.Windows.Forms.TextBox()
        Me.txtP1_11 = New System.Windows.Forms.TextBox()
        Me.txtP1_12 = New System.Windows.Forms.TextBox()
        Me.txtP2_0 = New System.Windows.Forms.TextBox()
        Me.txtP2_1 = New System.Windows.Forms.TextBox()
        Me.txtP2_2 = New System.Windows.Forms.TextBox()
        Me.txtP2_3 = New System.Windows.Forms.TextBox()
        Me.txtP2_4 = New System.Windows.Forms.TextBox()
        Me.txtP2_5 = New System.Windows.Forms.TextBox()
        Me.txtP2_6 = New System.Windows.Forms.TextBox()
        Me.txtP2_7 = New System.Windows.Forms.TextBox()
        Me.txtP2_8 = New System.Windows.Forms.TextBox()
        Me.txtP2_9 = New System.Windows.Forms.TextBox()
        Me.txtP2_10 = New System.Windows.Forms.TextBox()
        Me.txtP2_11 = New System.Windows.Forms.TextBox()
        Me.txtP2_12 = New System.Windows.Forms.TextBox()
        Me.txtP3_0 = New System.Windows.Forms.TextBox()
        Me.txtP3_1 = New System.Windows.Forms.TextBox()
        Me.txtP3_2 = New System.Windows.Forms.TextBox()
        Me.txtP3_3 = New System.Windows.Forms.TextBox()
        Me.txtP3_4 = New System.Windows.Forms.TextBox()
        Me.txtP3_5 = New System.Windows.Forms.TextBox()
        Me.txtP3_6 = New System.Windows.Forms.TextBox()
        Me.txtP3_7 = New System.Windows.Forms.TextBox()
        Me.txtP3_8 = New System.Windows.Forms.TextBox()
        Me.txtP3_9 = New System.Windows.Forms.TextBox()
        Me.txtP3_10 = New System.Windows.Forms.TextBox()
        Me.txtP3_11 = New System.Windows.Forms.TextBox()
        Me.txtP3_12 = New System.Windows.Forms.TextBox()
        Me.txtP4_0 = New System.Windows.Forms.TextBox()
        Me.txtP4_1 = New System.Windows.Forms.TextBox()
        Me.txtP4_2 = New System.Windows.Forms.TextBox()
        Me.txtP4_3 = New System.Windows.Forms.TextBox()
        Me.txtP4_4 = New System.Windows.Forms.TextBox()
        Me.txtP4_5 = New System.Windows.Forms.TextBox()
        Me.txtP4_6 = New System.Windows.Forms.TextBox()
        Me.txtP4_7 = New System.Windows.Forms.TextBox()
        Me.txtP4_8 = New System.Windows.Forms.TextBox()
        Me.txtP4_9 = New System.Windows.Forms.TextBox()
        Me.txtP4_10 = New System.Windows.Forms.TextBox()
        Me.txtP4_11 = New System.Windows.Forms.TextBox()
        Me.txtP4_12 = New System.Windows.Forms.TextBox()
        Me.txtP5_0 = New System.Windows.Forms.TextBox()
        Me.txtP5_1 = New System.Windows.Forms.TextBox()
        Me.txtP5_2 = New System.Windows.Forms.TextBox()
        Me.txtP5_3 = New System.Windows.Forms.TextBox()
        Me.txtP5_4 = New System.Windows.Forms.TextBox()
        Me.txtP5_5 = New System.Windows.Forms.TextBox()
        Me.txtP5_6 = New System.Windows.Forms.TextBox()
        Me.txtP5_7 = New System.Windows.Forms.TextBox()
        Me.txtP5_8 = New System.Windows.Forms.TextBox()
        Me.txtP5_9 = New System.Windows.Forms.TextBox()
        Me.txtP5_10 = New System.Windows.Forms.TextBox()
        Me.txtP5_11 = New System.Windows.Forms.TextBox()
        Me.txtP5_12 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Toolbar1.SuspendLayout()
        Me.pnlAll.SuspendLayout()
        Me.SuspendLayout()
        '
        'Toolbar1
        '
        Me.Toolbar1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.ToolStripSeparator1, Me.mnuRead, Me.ToolStripSeparator2, Me.mnuSave, Me.ToolStripSeparator3, Me.mnuCheck, Me.ToolStripSeparator4, Me.mnuCancel, Me.ToolStripSeparator5, Me.mnuOK, Me.ToolStripSeparator6})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Toolbar1.Size = New System.Drawing.Size(760, 25)
        Me.Toolbar1.TabIndex = 200
        '
        'mnuHelp
        '
        Me.mnuHelp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Text = "Help"
        Me.mnuHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuHelp.ToolTipText = "Get help"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'mnuRead
        '
        Me.mnuRead.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuRead.Name = "mnuRead"
        Me.mnuRead.Text = "Read File"
        Me.mnuRead.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuRead.ToolTipText = "Read particles and components from a particle file"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'mnuSave
        '
        Me.mnuSave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.Text = "Save File"
        Me.mnuSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuSave.ToolTipText = "Save particles and components to a particle file"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'mnuCheck
        '
        Me.mnuCheck.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCheck.Name = "mnuCheck"
        Me.mnuCheck.Text = "Check"
        Me.mnuCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuCheck.ToolTipText = "Check the inputs"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'mnuCancel
        '
        Me.mnuCancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCancel.Name = "mnuCancel"
        Me.mnuCancel.Text = "Cancel"
        Me.mnuCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuCancel.ToolTipText = "Discard edits & return to program menu"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'mnuOK
        '
        Me.mnuOK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuOK.Name = "mnuOK"
        Me.mnuOK.Text = "OK"
        Me.mnuOK.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuOK.ToolTipText = "Save edits & return to program menu"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(10, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(250, 23)
        Me.lblTitle.TabIndex = 101
        Me.lblTitle.Text = "Description"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.Location = New System.Drawing.Point(270, 12)
        Me.txtTitle.MaxLength = 0
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(474, 23)
        Me.txtTitle.TabIndex = 102
        Me.txtTitle.Tag = "txt"
        '
        'lblFileName
        '
        Me.lblFileName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileName.Location = New System.Drawing.Point(10, 42)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(250, 23)
        Me.lblFileName.TabIndex = 103
        Me.lblFileName.Text = "Particle File"
        Me.lblFileName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFileName
        '
        Me.txtFileName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileName.Location = New System.Drawing.Point(270, 42)
        Me.txtFileName.MaxLength = 0
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.BackColor = System.Drawing.SystemColors.Control
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.TabStop = False
        Me.txtFileName.Size = New System.Drawing.Size(474, 23)
        Me.txtFileName.TabIndex = 104
        '
        'lblParticle1
        '
        Me.lblParticle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParticle1.Location = New System.Drawing.Point(270, 82)
        Me.lblParticle1.Name = "lblParticle1"
        Me.lblParticle1.Size = New System.Drawing.Size(90, 23)
        Me.lblParticle1.TabIndex = 111
        Me.lblParticle1.Text = "Particle 1"
        Me.lblParticle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParticle2
        '
        Me.lblParticle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParticle2.Location = New System.Drawing.Point(366, 82)
        Me.lblParticle2.Name = "lblParticle2"
        Me.lblParticle2.Size = New System.Drawing.Size(90, 23)
        Me.lblParticle2.TabIndex = 112
        Me.lblParticle2.Text = "Particle 2"
        Me.lblParticle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParticle3
        '
        Me.lblParticle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParticle3.Location = New System.Drawing.Point(462, 82)
        Me.lblParticle3.Name = "lblParticle3"
        Me.lblParticle3.Size = New System.Drawing.Size(90, 23)
        Me.lblParticle3.TabIndex = 113
        Me.lblParticle3.Text = "Particle 3"
        Me.lblParticle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParticle4
        '
        Me.lblParticle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParticle4.Location = New System.Drawing.Point(558, 82)
        Me.lblParticle4.Name = "lblParticle4"
        Me.lblParticle4.Size = New System.Drawing.Size(90, 23)
        Me.lblParticle4.TabIndex = 114
        Me.lblParticle4.Text = "Particle 4"
        Me.lblParticle4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParticle5
        '
        Me.lblParticle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParticle5.Location = New System.Drawing.Point(654, 82)
        Me.lblParticle5.Name = "lblParticle5"
        Me.lblParticle5.Size = New System.Drawing.Size(90, 23)
        Me.lblParticle5.TabIndex = 115
        Me.lblParticle5.Text = "Particle 5"
        Me.lblParticle5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRow0
        '
        Me.lblRow0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow0.Location = New System.Drawing.Point(10, 110)
        Me.lblRow0.Name = "lblRow0"
        Me.lblRow0.Size = New System.Drawing.Size(250, 23)
        Me.lblRow0.TabIndex = 120
        Me.lblRow0.Text = "Particle Label"
        Me.lblRow0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow1
        '
        Me.lblRow1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow1.Location = New System.Drawing.Point(10, 140)
        Me.lblRow1.Name = "lblRow1"
        Me.lblRow1.Size = New System.Drawing.Size(250, 23)
        Me.lblRow1.TabIndex = 121
        Me.lblRow1.Text = "Accumulation Rate (lbs/acre-day)"
        Me.lblRow1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow2
        '
        Me.lblRow2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow2.Location = New System.Drawing.Point(10, 170)
        Me.lblRow2.Name = "lblRow2"
        Me.lblRow2.Size = New System.Drawing.Size(250, 23)
        Me.lblRow2.TabIndex = 122
        Me.lblRow2.Text = "Accumulation Decay Rate (1/day)"
        Me.lblRow2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow3
        '
        Me.lblRow3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow3.Location = New System.Drawing.Point(10, 200)
        Me.lblRow3.Name = "lblRow3"
        Me.lblRow3.Size = New System.Drawing.Size(250, 23)
        Me.lblRow3.TabIndex = 123
        Me.lblRow3.Text = "Washoff Coefficient"
        Me.lblRow3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow4
        '
        Me.lblRow4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow4.Location = New System.Drawing.Point(10, 230)
        Me.lblRow4.Name = "lblRow4"
        Me.lblRow4.Size = New System.Drawing.Size(250, 23)
        Me.lblRow4.TabIndex = 124
        Me.lblRow4.Text = "Washoff Exponent"
        Me.lblRow4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow5
        '
        Me.lblRow5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow5.Location = New System.Drawing.Point(10, 260)
        Me.lblRow5.Name = "lblRow5"
        Me.lblRow5.Size = New System.Drawing.Size(250, 23)
        Me.lblRow5.TabIndex = 125
        Me.lblRow5.Text = "Impervious Runoff Conc (ppm)"
        Me.lblRow5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow6
        '
        Me.lblRow6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow6.Location = New System.Drawing.Point(10, 290)
        Me.lblRow6.Name = "lblRow6"
        Me.lblRow6.Size = New System.Drawing.Size(250, 23)
        Me.lblRow6.TabIndex = 126
        Me.lblRow6.Text = "Pervious Runoff Conc (ppm)"
        Me.lblRow6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow7
        '
        Me.lblRow7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow7.Location = New System.Drawing.Point(10, 320)
        Me.lblRow7.Name = "lblRow7"
        Me.lblRow7.Size = New System.Drawing.Size(250, 23)
        Me.lblRow7.TabIndex = 127
        Me.lblRow7.Text = "Pervious Runoff Exponent"
        Me.lblRow7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow8
        '
        Me.lblRow8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow8.Location = New System.Drawing.Point(10, 350)
        Me.lblRow8.Name = "lblRow8"
        Me.lblRow8.Size = New System.Drawing.Size(250, 23)
        Me.lblRow8.TabIndex = 128
        Me.lblRow8.Text = "Settling Velocity (ft/hr)"
        Me.lblRow8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow9
        '
        Me.lblRow9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow9.Location = New System.Drawing.Point(10, 380)
        Me.lblRow9.Name = "lblRow9"
        Me.lblRow9.Size = New System.Drawing.Size(250, 23)
        Me.lblRow9.TabIndex = 129
        Me.lblRow9.Text = "Sweeper Efficiency %"
        Me.lblRow9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow10
        '
        Me.lblRow10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow10.Location = New System.Drawing.Point(10, 410)
        Me.lblRow10.Name = "lblRow10"
        Me.lblRow10.Size = New System.Drawing.Size(250, 23)
        Me.lblRow10.TabIndex = 130
        Me.lblRow10.Text = "First-Order Decay Rate (1/hr)"
        Me.lblRow10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow11
        '
        Me.lblRow11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow11.Location = New System.Drawing.Point(10, 440)
        Me.lblRow11.Name = "lblRow11"
        Me.lblRow11.Size = New System.Drawing.Size(250, 23)
        Me.lblRow11.TabIndex = 131
        Me.lblRow11.Text = "2nd-Order Decay Rate (1/hr-ppm)"
        Me.lblRow11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRow12
        '
        Me.lblRow12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow12.Location = New System.Drawing.Point(10, 470)
        Me.lblRow12.Name = "lblRow12"
        Me.lblRow12.Size = New System.Drawing.Size(250, 23)
        Me.lblRow12.TabIndex = 132
        Me.lblRow12.Text = "Filtration Efficiency (%)"
        Me.lblRow12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtP1_0
        '
        Me.txtP1_0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_0.Location = New System.Drawing.Point(270, 110)
        Me.txtP1_0.MaxLength = 0
        Me.txtP1_0.Name = "txtP1_0"
        Me.txtP1_0.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_0.TabIndex = 0
        Me.txtP1_0.Tag = "txt"
        Me.txtP1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_1
        '
        Me.txtP1_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_1.Location = New System.Drawing.Point(270, 140)
        Me.txtP1_1.MaxLength = 0
        Me.txtP1_1.Name = "txtP1_1"
        Me.txtP1_1.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_1.TabIndex = 1
        Me.txtP1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_2
        '
        Me.txtP1_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_2.Location = New System.Drawing.Point(270, 170)
        Me.txtP1_2.MaxLength = 0
        Me.txtP1_2.Name = "txtP1_2"
        Me.txtP1_2.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_2.TabIndex = 2
        Me.txtP1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_3
        '
        Me.txtP1_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_3.Location = New System.Drawing.Point(270, 200)
        Me.txtP1_3.MaxLength = 0
        Me.txtP1_3.Name = "txtP1_3"
        Me.txtP1_3.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_3.TabIndex = 3
        Me.txtP1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_4
        '
        Me.txtP1_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_4.Location = New System.Drawing.Point(270, 230)
        Me.txtP1_4.MaxLength = 0
        Me.txtP1_4.Name = "txtP1_4"
        Me.txtP1_4.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_4.TabIndex = 4
        Me.txtP1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_5
        '
        Me.txtP1_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_5.Location = New System.Drawing.Point(270, 260)
        Me.txtP1_5.MaxLength = 0
        Me.txtP1_5.Name = "txtP1_5"
        Me.txtP1_5.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_5.TabIndex = 5
        Me.txtP1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_6
        '
        Me.txtP1_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_6.Location = New System.Drawing.Point(270, 290)
        Me.txtP1_6.MaxLength = 0
        Me.txtP1_6.Name = "txtP1_6"
        Me.txtP1_6.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_6.TabIndex = 6
        Me.txtP1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_7
        '
        Me.txtP1_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_7.Location = New System.Drawing.Point(270, 320)
        Me.txtP1_7.MaxLength = 0
        Me.txtP1_7.Name = "txtP1_7"
        Me.txtP1_7.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_7.TabIndex = 7
        Me.txtP1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_8
        '
        Me.txtP1_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_8.Location = New System.Drawing.Point(270, 350)
        Me.txtP1_8.MaxLength = 0
        Me.txtP1_8.Name = "txtP1_8"
        Me.txtP1_8.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_8.TabIndex = 8
        Me.txtP1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_9
        '
        Me.txtP1_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_9.Location = New System.Drawing.Point(270, 380)
        Me.txtP1_9.MaxLength = 0
        Me.txtP1_9.Name = "txtP1_9"
        Me.txtP1_9.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_9.TabIndex = 9
        Me.txtP1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_10
        '
        Me.txtP1_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_10.Location = New System.Drawing.Point(270, 410)
        Me.txtP1_10.MaxLength = 0
        Me.txtP1_10.Name = "txtP1_10"
        Me.txtP1_10.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_10.TabIndex = 10
        Me.txtP1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_11
        '
        Me.txtP1_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_11.Location = New System.Drawing.Point(270, 440)
        Me.txtP1_11.MaxLength = 0
        Me.txtP1_11.Name = "txtP1_11"
        Me.txtP1_11.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_11.TabIndex = 11
        Me.txtP1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1_12
        '
        Me.txtP1_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1_12.Location = New System.Drawing.Point(270, 470)
        Me.txtP1_12.MaxLength = 0
        Me.txtP1_12.Name = "txtP1_12"
        Me.txtP1_12.Size = New System.Drawing.Size(90, 23)
        Me.txtP1_12.TabIndex = 12
        Me.txtP1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_0
        '
        Me.txtP2_0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_0.Location = New System.Drawing.Point(366, 110)
        Me.txtP2_0.MaxLength = 0
        Me.txtP2_0.Name = "txtP2_0"
        Me.txtP2_0.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_0.TabIndex = 13
        Me.txtP2_0.Tag = "txt"
        Me.txtP2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_1
        '
        Me.txtP2_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_1.Location = New System.Drawing.Point(366, 140)
        Me.txtP2_1.MaxLength = 0
        Me.txtP2_1.Name = "txtP2_1"
        Me.txtP2_1.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_1.TabIndex = 14
        Me.txtP2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_2
        '
        Me.txtP2_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_2.Location = New System.Drawing.Point(366, 170)
        Me.txtP2_2.MaxLength = 0
        Me.txtP2_2.Name = "txtP2_2"
        Me.txtP2_2.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_2.TabIndex = 15
        Me.txtP2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_3
        '
        Me.txtP2_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_3.Location = New System.Drawing.Point(366, 200)
        Me.txtP2_3.MaxLength = 0
        Me.txtP2_3.Name = "txtP2_3"
        Me.txtP2_3.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_3.TabIndex = 16
        Me.txtP2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_4
        '
        Me.txtP2_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_4.Location = New System.Drawing.Point(366, 230)
        Me.txtP2_4.MaxLength = 0
        Me.txtP2_4.Name = "txtP2_4"
        Me.txtP2_4.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_4.TabIndex = 17
        Me.txtP2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_5
        '
        Me.txtP2_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_5.Location = New System.Drawing.Point(366, 260)
        Me.txtP2_5.MaxLength = 0
        Me.txtP2_5.Name = "txtP2_5"
        Me.txtP2_5.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_5.TabIndex = 18
        Me.txtP2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_6
        '
        Me.txtP2_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_6.Location = New System.Drawing.Point(366, 290)
        Me.txtP2_6.MaxLength = 0
        Me.txtP2_6.Name = "txtP2_6"
        Me.txtP2_6.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_6.TabIndex = 19
        Me.txtP2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_7
        '
        Me.txtP2_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_7.Location = New System.Drawing.Point(366, 320)
        Me.txtP2_7.MaxLength = 0
        Me.txtP2_7.Name = "txtP2_7"
        Me.txtP2_7.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_7.TabIndex = 20
        Me.txtP2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_8
        '
        Me.txtP2_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_8.Location = New System.Drawing.Point(366, 350)
        Me.txtP2_8.MaxLength = 0
        Me.txtP2_8.Name = "txtP2_8"
        Me.txtP2_8.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_8.TabIndex = 21
        Me.txtP2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_9
        '
        Me.txtP2_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_9.Location = New System.Drawing.Point(366, 380)
        Me.txtP2_9.MaxLength = 0
        Me.txtP2_9.Name = "txtP2_9"
        Me.txtP2_9.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_9.TabIndex = 22
        Me.txtP2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_10
        '
        Me.txtP2_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_10.Location = New System.Drawing.Point(366, 410)
        Me.txtP2_10.MaxLength = 0
        Me.txtP2_10.Name = "txtP2_10"
        Me.txtP2_10.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_10.TabIndex = 23
        Me.txtP2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_11
        '
        Me.txtP2_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_11.Location = New System.Drawing.Point(366, 440)
        Me.txtP2_11.MaxLength = 0
        Me.txtP2_11.Name = "txtP2_11"
        Me.txtP2_11.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_11.TabIndex = 24
        Me.txtP2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2_12
        '
        Me.txtP2_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2_12.Location = New System.Drawing.Point(366, 470)
        Me.txtP2_12.MaxLength = 0
        Me.txtP2_12.Name = "txtP2_12"
        Me.txtP2_12.Size = New System.Drawing.Size(90, 23)
        Me.txtP2_12.TabIndex = 25
        Me.txtP2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_0
        '
        Me.txtP3_0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_0.Location = New System.Drawing.Point(462, 110)
        Me.txtP3_0.MaxLength = 0
        Me.txtP3_0.Name = "txtP3_0"
        Me.txtP3_0.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_0.TabIndex = 26
        Me.txtP3_0.Tag = "txt"
        Me.txtP3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_1
        '
        Me.txtP3_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_1.Location = New System.Drawing.Point(462, 140)
        Me.txtP3_1.MaxLength = 0
        Me.txtP3_1.Name = "txtP3_1"
        Me.txtP3_1.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_1.TabIndex = 27
        Me.txtP3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_2
        '
        Me.txtP3_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_2.Location = New System.Drawing.Point(462, 170)
        Me.txtP3_2.MaxLength = 0
        Me.txtP3_2.Name = "txtP3_2"
        Me.txtP3_2.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_2.TabIndex = 28
        Me.txtP3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_3
        '
        Me.txtP3_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_3.Location = New System.Drawing.Point(462, 200)
        Me.txtP3_3.MaxLength = 0
        Me.txtP3_3.Name = "txtP3_3"
        Me.txtP3_3.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_3.TabIndex = 29
        Me.txtP3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_4
        '
        Me.txtP3_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_4.Location = New System.Drawing.Point(462, 230)
        Me.txtP3_4.MaxLength = 0
        Me.txtP3_4.Name = "txtP3_4"
        Me.txtP3_4.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_4.TabIndex = 30
        Me.txtP3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_5
        '
        Me.txtP3_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_5.Location = New System.Drawing.Point(462, 260)
        Me.txtP3_5.MaxLength = 0
        Me.txtP3_5.Name = "txtP3_5"
        Me.txtP3_5.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_5.TabIndex = 31
        Me.txtP3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_6
        '
        Me.txtP3_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_6.Location = New System.Drawing.Point(462, 290)
        Me.txtP3_6.MaxLength = 0
        Me.txtP3_6.Name = "txtP3_6"
        Me.txtP3_6.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_6.TabIndex = 32
        Me.txtP3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_7
        '
        Me.txtP3_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_7.Location = New System.Drawing.Point(462, 320)
        Me.txtP3_7.MaxLength = 0
        Me.txtP3_7.Name = "txtP3_7"
        Me.txtP3_7.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_7.TabIndex = 33
        Me.txtP3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_8
        '
        Me.txtP3_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_8.Location = New System.Drawing.Point(462, 350)
        Me.txtP3_8.MaxLength = 0
        Me.txtP3_8.Name = "txtP3_8"
        Me.txtP3_8.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_8.TabIndex = 34
        Me.txtP3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_9
        '
        Me.txtP3_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_9.Location = New System.Drawing.Point(462, 380)
        Me.txtP3_9.MaxLength = 0
        Me.txtP3_9.Name = "txtP3_9"
        Me.txtP3_9.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_9.TabIndex = 35
        Me.txtP3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_10
        '
        Me.txtP3_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_10.Location = New System.Drawing.Point(462, 410)
        Me.txtP3_10.MaxLength = 0
        Me.txtP3_10.Name = "txtP3_10"
        Me.txtP3_10.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_10.TabIndex = 36
        Me.txtP3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_11
        '
        Me.txtP3_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_11.Location = New System.Drawing.Point(462, 440)
        Me.txtP3_11.MaxLength = 0
        Me.txtP3_11.Name = "txtP3_11"
        Me.txtP3_11.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_11.TabIndex = 37
        Me.txtP3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3_12
        '
        Me.txtP3_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3_12.Location = New System.Drawing.Point(462, 470)
        Me.txtP3_12.MaxLength = 0
        Me.txtP3_12.Name = "txtP3_12"
        Me.txtP3_12.Size = New System.Drawing.Size(90, 23)
        Me.txtP3_12.TabIndex = 38
        Me.txtP3_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_0
        '
        Me.txtP4_0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_0.Location = New System.Drawing.Point(558, 110)
        Me.txtP4_0.MaxLength = 0
        Me.txtP4_0.Name = "txtP4_0"
        Me.txtP4_0.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_0.TabIndex = 39
        Me.txtP4_0.Tag = "txt"
        Me.txtP4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_1
        '
        Me.txtP4_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_1.Location = New System.Drawing.Point(558, 140)
        Me.txtP4_1.MaxLength = 0
        Me.txtP4_1.Name = "txtP4_1"
        Me.txtP4_1.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_1.TabIndex = 40
        Me.txtP4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_2
        '
        Me.txtP4_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_2.Location = New System.Drawing.Point(558, 170)
        Me.txtP4_2.MaxLength = 0
        Me.txtP4_2.Name = "txtP4_2"
        Me.txtP4_2.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_2.TabIndex = 41
        Me.txtP4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_3
        '
        Me.txtP4_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_3.Location = New System.Drawing.Point(558, 200)
        Me.txtP4_3.MaxLength = 0
        Me.txtP4_3.Name = "txtP4_3"
        Me.txtP4_3.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_3.TabIndex = 42
        Me.txtP4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_4
        '
        Me.txtP4_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_4.Location = New System.Drawing.Point(558, 230)
        Me.txtP4_4.MaxLength = 0
        Me.txtP4_4.Name = "txtP4_4"
        Me.txtP4_4.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_4.TabIndex = 43
        Me.txtP4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_5
        '
        Me.txtP4_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_5.Location = New System.Drawing.Point(558, 260)
        Me.txtP4_5.MaxLength = 0
        Me.txtP4_5.Name = "txtP4_5"
        Me.txtP4_5.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_5.TabIndex = 44
        Me.txtP4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_6
        '
        Me.txtP4_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_6.Location = New System.Drawing.Point(558, 290)
        Me.txtP4_6.MaxLength = 0
        Me.txtP4_6.Name = "txtP4_6"
        Me.txtP4_6.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_6.TabIndex = 45
        Me.txtP4_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_7
        '
        Me.txtP4_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_7.Location = New System.Drawing.Point(558, 320)
        Me.txtP4_7.MaxLength = 0
        Me.txtP4_7.Name = "txtP4_7"
        Me.txtP4_7.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_7.TabIndex = 46
        Me.txtP4_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_8
        '
        Me.txtP4_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_8.Location = New System.Drawing.Point(558, 350)
        Me.txtP4_8.MaxLength = 0
        Me.txtP4_8.Name = "txtP4_8"
        Me.txtP4_8.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_8.TabIndex = 47
        Me.txtP4_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_9
        '
        Me.txtP4_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_9.Location = New System.Drawing.Point(558, 380)
        Me.txtP4_9.MaxLength = 0
        Me.txtP4_9.Name = "txtP4_9"
        Me.txtP4_9.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_9.TabIndex = 48
        Me.txtP4_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_10
        '
        Me.txtP4_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_10.Location = New System.Drawing.Point(558, 410)
        Me.txtP4_10.MaxLength = 0
        Me.txtP4_10.Name = "txtP4_10"
        Me.txtP4_10.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_10.TabIndex = 49
        Me.txtP4_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_11
        '
        Me.txtP4_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_11.Location = New System.Drawing.Point(558, 440)
        Me.txtP4_11.MaxLength = 0
        Me.txtP4_11.Name = "txtP4_11"
        Me.txtP4_11.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_11.TabIndex = 50
        Me.txtP4_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4_12
        '
        Me.txtP4_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4_12.Location = New System.Drawing.Point(558, 470)
        Me.txtP4_12.MaxLength = 0
        Me.txtP4_12.Name = "txtP4_12"
        Me.txtP4_12.Size = New System.Drawing.Size(90, 23)
        Me.txtP4_12.TabIndex = 51
        Me.txtP4_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_0
        '
        Me.txtP5_0.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_0.Location = New System.Drawing.Point(654, 110)
        Me.txtP5_0.MaxLength = 0
        Me.txtP5_0.Name = "txtP5_0"
        Me.txtP5_0.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_0.TabIndex = 52
        Me.txtP5_0.Tag = "txt"
        Me.txtP5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_1
        '
        Me.txtP5_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_1.Location = New System.Drawing.Point(654, 140)
        Me.txtP5_1.MaxLength = 0
        Me.txtP5_1.Name = "txtP5_1"
        Me.txtP5_1.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_1.TabIndex = 53
        Me.txtP5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_2
        '
        Me.txtP5_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_2.Location = New System.Drawing.Point(654, 170)
        Me.txtP5_2.MaxLength = 0
        Me.txtP5_2.Name = "txtP5_2"
        Me.txtP5_2.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_2.TabIndex = 54
        Me.txtP5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_3
        '
        Me.txtP5_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_3.Location = New System.Drawing.Point(654, 200)
        Me.txtP5_3.MaxLength = 0
        Me.txtP5_3.Name = "txtP5_3"
        Me.txtP5_3.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_3.TabIndex = 55
        Me.txtP5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_4
        '
        Me.txtP5_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_4.Location = New System.Drawing.Point(654, 230)
        Me.txtP5_4.MaxLength = 0
        Me.txtP5_4.Name = "txtP5_4"
        Me.txtP5_4.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_4.TabIndex = 56
        Me.txtP5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_5
        '
        Me.txtP5_5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_5.Location = New System.Drawing.Point(654, 260)
        Me.txtP5_5.MaxLength = 0
        Me.txtP5_5.Name = "txtP5_5"
        Me.txtP5_5.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_5.TabIndex = 57
        Me.txtP5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_6
        '
        Me.txtP5_6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_6.Location = New System.Drawing.Point(654, 290)
        Me.txtP5_6.MaxLength = 0
        Me.txtP5_6.Name = "txtP5_6"
        Me.txtP5_6.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_6.TabIndex = 58
        Me.txtP5_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_7
        '
        Me.txtP5_7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_7.Location = New System.Drawing.Point(654, 320)
        Me.txtP5_7.MaxLength = 0
        Me.txtP5_7.Name = "txtP5_7"
        Me.txtP5_7.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_7.TabIndex = 59
        Me.txtP5_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_8
        '
        Me.txtP5_8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_8.Location = New System.Drawing.Point(654, 350)
        Me.txtP5_8.MaxLength = 0
        Me.txtP5_8.Name = "txtP5_8"
        Me.txtP5_8.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_8.TabIndex = 60
        Me.txtP5_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_9
        '
        Me.txtP5_9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_9.Location = New System.Drawing.Point(654, 380)
        Me.txtP5_9.MaxLength = 0
        Me.txtP5_9.Name = "txtP5_9"
        Me.txtP5_9.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_9.TabIndex = 61
        Me.txtP5_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_10
        '
        Me.txtP5_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_10.Location = New System.Drawing.Point(654, 410)
        Me.txtP5_10.MaxLength = 0
        Me.txtP5_10.Name = "txtP5_10"
        Me.txtP5_10.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_10.TabIndex = 62
        Me.txtP5_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_11
        '
        Me.txtP5_11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_11.Location = New System.Drawing.Point(654, 440)
        Me.txtP5_11.MaxLength = 0
        Me.txtP5_11.Name = "txtP5_11"
        Me.txtP5_11.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_11.TabIndex = 63
        Me.txtP5_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5_12
        '
        Me.txtP5_12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5_12.Location = New System.Drawing.Point(654, 470)
        Me.txtP5_12.MaxLength = 0
        Me.txtP5_12.Name = "txtP5_12"
        Me.txtP5_12.Size = New System.Drawing.Size(90, 23)
        Me.txtP5_12.TabIndex = 64
        Me.txtP5_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnlAll
        '
        Me.pnlAll.AutoScroll = True
        Me.pnlAll.Controls.Add(Me.lblTitle)
        Me.pnlAll.Controls.Add(Me.txtTitle)
        Me.pnlAll.Controls.Add(Me.lblFileName)
        Me.pnlAll.Controls.Add(Me.txtFileName)
        Me.pnlAll.Controls.Add(Me.lblParticle1)
        Me.pnlAll.Controls.Add(Me.lblParticle2)
        Me.pnlAll.Controls.Add(Me.lblParticle3)
        Me.pnlAll.Controls.Add(Me.lblParticle4)
        Me.pnlAll.Controls.Add(Me.lblParticle5)
        Me.pnlAll.Controls.Add(Me.lblRow0)
        Me.pnlAll.Controls.Add(Me.lblRow1)
        Me.pnlAll.Controls.Add(Me.lblRow2)
        Me.pnlAll.Controls.Add(Me.lblRow3)
        Me.pnlAll.Controls.Add(Me.lblRow4)
        Me.pnlAll.Controls.Add(Me.lblRow5)
        Me.pnlAll.Controls.Add(Me.lblRow6)
        Me.pnlAll.Controls.Add(Me.lblRow7)
        Me.pnlAll.Controls.Add(Me.lblRow8)
        Me.pnlAll.Controls.Add(Me.lblRow9)
        Me.pnlAll.Controls.Add(Me.lblRow10)
        Me.pnlAll.Controls.Add(Me.lblRow11)
        Me.pnlAll.Controls.Add(Me.lblRow12)
        Me.pnlAll.Controls.Add(Me.txtP1_0)
        Me.pnlAll.Controls.Add(Me.txtP1_1)
        Me.pnlAll.Controls.Add(Me.txtP1_2)
        Me.pnlAll.Controls.Add(Me.txtP1_3)
        Me.pnlAll.Controls.Add(Me.txtP1_4)
        Me.pnlAll.Controls.Add(Me.txtP1_5)
        Me.pnlAll.Controls.Add(Me.txtP1_6)
        Me.pnlAll.Controls.Add(Me.txtP1_7)
        Me.pnlAll.Controls.Add(Me.txtP1_8)
        Me.pnlAll.Controls.Add(Me.txtP1_9)
        Me.pnlAll.Controls.Add(Me.txtP1_10)
        Me.pnlAll.Controls.Add(Me.txtP1_11)
        Me.pnlAll.Controls.Add(Me.txtP1_12)
        Me.pnlAll.Controls.Add(Me.txtP2_0)
        Me.pnlAll.Controls.Add(Me.txtP2_1)
        Me.pnlAll.Controls.Add(Me.txtP2_2)
        Me.pnlAll.Controls.Add(Me.txtP2_3)
        Me.pnlAll.Controls.Add(Me.txtP2_4)
        Me.pnlAll.Controls.Add(Me.txtP2_5)
        Me.pnlAll.Controls.Add(Me.txtP2_6)
        Me.pnlAll.Controls.Add(Me.txtP2_7)
        Me.pnlAll.Controls.Add(Me.txtP2_8)
        Me.pnlAll.Controls.Add(Me.txtP2_9)
        Me.pnlAll.Controls.Add(Me.txtP2_10)
        Me.pnlAll.Controls.Add(Me.txtP2_11)
        Me.pnlAll.Controls.Add(Me.txtP2_12)
        Me.pnlAll.Controls.Add(Me.txtP3_0)
        Me.pnlAll.Controls.Add(Me.txtP3_1)
        Me.pnlAll.Controls.Add(Me.txtP3_2)
        Me.pnlAll.Controls.Add(Me.txtP3_3)
        Me.pnlAll.Controls.Add(Me.txtP3_4)
        Me.pnlAll.Controls.Add(Me.txtP3_5)
        Me.pnlAll.Controls.Add(Me.txtP3_6)
        Me.pnlAll.Controls.Add(Me.txtP3_7)
        Me.pnlAll.Controls.Add(Me.txtP3_8)
        Me.pnlAll.Controls.Add(Me.txtP3_9)
        Me.pnlAll.Controls.Add(Me.txtP3_10)
        Me.pnlAll.Controls.Add(Me.txtP3_11)
        Me.pnlAll.Controls.Add(Me.txtP3_12)
        Me.pnlAll.Controls.Add(Me.txtP4_0)
        Me.pnlAll.Controls.Add(Me.txtP4_1)
        Me.pnlAll.Controls.Add(Me.txtP4_2)
        Me.pnlAll.Controls.Add(Me.txtP4_3)
        Me.pnlAll.Controls.Add(Me.txtP4_4)
        Me.pnlAll.Controls.Add(Me.txtP4_5)
        Me.pnlAll.Controls.Add(Me.txtP4_6)
        Me.pnlAll.Controls.Add(Me.txtP4_7)
        Me.pnlAll.Controls.Add(Me.txtP4_8)
        Me.pnlAll.Controls.Add(Me.txtP4_9)
        Me.pnlAll.Controls.Add(Me.txtP4_10)
        Me.pnlAll.Controls.Add(Me.txtP4_11)
        Me.pnlAll.Controls.Add(Me.txtP4_12)
        Me.pnlAll.Controls.Add(Me.txtP5_0)
        Me.pnlAll.Controls.Add(Me.txtP5_1)
        Me.pnlAll.Controls.Add(Me.txtP5_2)
        Me.pnlAll.Controls.Add(Me.txtP5_3)
        Me.pnlAll.Controls.Add(Me.txtP5_4)
        Me.pnlAll.Controls.Add(Me.txtP5_5)
        Me.pnlAll.Controls.Add(Me.txtP5_6)
        Me.pnlAll.Controls.Add(Me.txtP5_7)
        Me.pnlAll.Controls.Add(Me.txtP5_8)
        Me.pnlAll.Controls.Add(Me.txtP5_9)
        Me.pnlAll.Controls.Add(Me.txtP5_10)
        Me.pnlAll.Controls.Add(Me.txtP5_11)
        Me.pnlAll.Controls.Add(Me.txtP5_12)
        Me.pnlAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAll.Location = New System.Drawing.Point(0, 25)
        Me.pnlAll.Name = "pnlAll"
        Me.pnlAll.Size = New System.Drawing.Size(760, 510)
        Me.pnlAll.TabIndex = 0
        '
        'frmParticles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 535)
        Me.Controls.Add(Me.pnlAll)
        Me.Controls.Add(Me.Toolbar1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmParticles"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Particles"
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.pnlAll.ResumeLayout(False)
        Me.pnlAll.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuRead As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnlAll As System.Windows.Forms.Panel
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents txtTitle As System.Windows.Forms.TextBox
    Public WithEvents lblFileName As System.Windows.Forms.Label
    Public WithEvents txtFileName As System.Windows.Forms.TextBox
    Public WithEvents lblParticle1 As System.Windows.Forms.Label
    Public WithEvents lblParticle2 As System.Windows.Forms.Label
    Public WithEvents lblParticle3 As System.Windows.Forms.Label
    Public WithEvents lblParticle4 As System.Windows.Forms.Label
    Public WithEvents lblParticle5 As System.Windows.Forms.Label
    Public WithEvents lblRow0 As System.Windows.Forms.Label
    Public WithEvents lblRow1 As System.Windows.Forms.Label
    Public WithEvents lblRow2 As System.Windows.Forms.Label
    Public WithEvents lblRow3 As System.Windows.Forms.Label
    Public WithEvents lblRow4 As System.Windows.Forms.Label
    Public WithEvents lblRow5 As System.Windows.Forms.Label
    Public WithEvents lblRow6 As System.Windows.Forms.Label
    Public WithEvents lblRow7 As System.Windows.Forms.Label
    Public WithEvents lblRow8 As System.Windows.Forms.Label
    Public WithEvents lblRow9 As System.Windows.Forms.Label
    Public WithEvents lblRow10 As System.Windows.Forms.Label
    Public WithEvents lblRow11 As System.Windows.Forms.Label
    Public WithEvents lblRow12 As System.Windows.Forms.Label
    Public WithEvents txtP1_0 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_1 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_2 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_3 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_4 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_5 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_6 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_7 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_8 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_9 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_10 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_11 As System.Windows.Forms.TextBox
    Public WithEvents txtP1_12 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_0 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_1 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_2 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_3 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_4 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_5 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_6 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_7 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_8 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_9 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_10 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_11 As System.Windows.Forms.TextBox
    Public WithEvents txtP2_12 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_0 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_1 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_2 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_3 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_4 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_5 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_6 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_7 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_8 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_9 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_10 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_11 As System.Windows.Forms.TextBox
    Public WithEvents txtP3_12 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_0 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_1 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_2 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_3 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_4 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_5 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_6 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_7 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_8 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_9 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_10 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_11 As System.Windows.Forms.TextBox
    Public WithEvents txtP4_12 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_0 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_1 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_2 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_3 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_4 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_5 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_6 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_7 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_8 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_9 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_10 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_11 As System.Windows.Forms.TextBox
    Public WithEvents txtP5_12 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
