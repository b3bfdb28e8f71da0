<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWQComponents
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWQComponents))
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.TextBox162 = New System.Windows.Forms.TextBox
        Me.TextBox163 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.TextBox164 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip
        Me.mnuHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRead = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCheck = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuOK = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.pnlAll = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.P8Help = New System.Windows.Forms.HelpProvider
        Me.Toolbar1.SuspendLayout()
        Me.pnlAll.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox132
        '
        Me.TextBox132.AcceptsReturn = True
        Me.TextBox132.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox132.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox132.Location = New System.Drawing.Point(120, 533)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox132.MaxLength = 0
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox132.Size = New System.Drawing.Size(66, 23)
        Me.TextBox132.TabIndex = 9
        Me.TextBox132.Text = "0"
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133
        '
        Me.TextBox133.AcceptsReturn = True
        Me.TextBox133.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox133.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox133.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox133.Location = New System.Drawing.Point(334, 533)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox133.MaxLength = 0
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox133.Size = New System.Drawing.Size(66, 23)
        Me.TextBox133.TabIndex = 39
        Me.TextBox133.Text = "0"
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134
        '
        Me.TextBox134.AcceptsReturn = True
        Me.TextBox134.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox134.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox134.Location = New System.Drawing.Point(191, 533)
        Me.TextBox134.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox134.MaxLength = 0
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox134.Size = New System.Drawing.Size(66, 23)
        Me.TextBox134.TabIndex = 19
        Me.TextBox134.Text = "0"
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135
        '
        Me.TextBox135.AcceptsReturn = True
        Me.TextBox135.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox135.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox135.Location = New System.Drawing.Point(262, 533)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox135.MaxLength = 0
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox135.Size = New System.Drawing.Size(66, 23)
        Me.TextBox135.TabIndex = 29
        Me.TextBox135.Text = "0"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.AcceptsReturn = True
        Me.TextBox137.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox137.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox137.Location = New System.Drawing.Point(120, 501)
        Me.TextBox137.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox137.MaxLength = 0
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox137.Size = New System.Drawing.Size(66, 23)
        Me.TextBox137.TabIndex = 8
        Me.TextBox137.Text = "0"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.AcceptsReturn = True
        Me.TextBox138.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox138.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox138.Location = New System.Drawing.Point(334, 501)
        Me.TextBox138.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox138.MaxLength = 0
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox138.Size = New System.Drawing.Size(66, 23)
        Me.TextBox138.TabIndex = 38
        Me.TextBox138.Text = "0"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139
        '
        Me.TextBox139.AcceptsReturn = True
        Me.TextBox139.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox139.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox139.Location = New System.Drawing.Point(191, 501)
        Me.TextBox139.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox139.MaxLength = 0
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox139.Size = New System.Drawing.Size(66, 23)
        Me.TextBox139.TabIndex = 18
        Me.TextBox139.Text = "0"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140
        '
        Me.TextBox140.AcceptsReturn = True
        Me.TextBox140.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox140.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox140.Location = New System.Drawing.Point(262, 501)
        Me.TextBox140.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox140.MaxLength = 0
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox140.Size = New System.Drawing.Size(66, 23)
        Me.TextBox140.TabIndex = 28
        Me.TextBox140.Text = "0"
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147
        '
        Me.TextBox147.AcceptsReturn = True
        Me.TextBox147.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox147.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox147.Location = New System.Drawing.Point(122, 388)
        Me.TextBox147.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox147.MaxLength = 0
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox147.Size = New System.Drawing.Size(66, 23)
        Me.TextBox147.TabIndex = 6
        Me.TextBox147.Text = "0"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.AcceptsReturn = True
        Me.TextBox148.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox148.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox148.Location = New System.Drawing.Point(336, 388)
        Me.TextBox148.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox148.MaxLength = 0
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox148.Size = New System.Drawing.Size(66, 23)
        Me.TextBox148.TabIndex = 36
        Me.TextBox148.Text = "0"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox149
        '
        Me.TextBox149.AcceptsReturn = True
        Me.TextBox149.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox149.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox149.Location = New System.Drawing.Point(194, 388)
        Me.TextBox149.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox149.MaxLength = 0
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox149.Size = New System.Drawing.Size(66, 23)
        Me.TextBox149.TabIndex = 16
        Me.TextBox149.Text = "0"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.AcceptsReturn = True
        Me.TextBox150.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox150.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox150.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox150.Location = New System.Drawing.Point(265, 388)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox150.MaxLength = 0
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox150.Size = New System.Drawing.Size(66, 23)
        Me.TextBox150.TabIndex = 26
        Me.TextBox150.Text = "0"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox152
        '
        Me.TextBox152.AcceptsReturn = True
        Me.TextBox152.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox152.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox152.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox152.Location = New System.Drawing.Point(122, 356)
        Me.TextBox152.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox152.MaxLength = 0
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox152.Size = New System.Drawing.Size(66, 23)
        Me.TextBox152.TabIndex = 5
        Me.TextBox152.Text = "0"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153
        '
        Me.TextBox153.AcceptsReturn = True
        Me.TextBox153.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox153.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox153.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox153.Location = New System.Drawing.Point(336, 356)
        Me.TextBox153.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox153.MaxLength = 0
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox153.Size = New System.Drawing.Size(66, 23)
        Me.TextBox153.TabIndex = 35
        Me.TextBox153.Text = "0"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154
        '
        Me.TextBox154.AcceptsReturn = True
        Me.TextBox154.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox154.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox154.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox154.Location = New System.Drawing.Point(194, 356)
        Me.TextBox154.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox154.MaxLength = 0
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox154.Size = New System.Drawing.Size(66, 23)
        Me.TextBox154.TabIndex = 15
        Me.TextBox154.Text = "0"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155
        '
        Me.TextBox155.AcceptsReturn = True
        Me.TextBox155.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox155.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox155.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox155.Location = New System.Drawing.Point(265, 356)
        Me.TextBox155.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox155.MaxLength = 0
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox155.Size = New System.Drawing.Size(66, 23)
        Me.TextBox155.TabIndex = 25
        Me.TextBox155.Text = "0"
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox157
        '
        Me.TextBox157.AcceptsReturn = True
        Me.TextBox157.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox157.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox157.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox157.Location = New System.Drawing.Point(122, 324)
        Me.TextBox157.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox157.MaxLength = 0
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox157.Size = New System.Drawing.Size(66, 23)
        Me.TextBox157.TabIndex = 4
        Me.TextBox157.Text = "0"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158
        '
        Me.TextBox158.AcceptsReturn = True
        Me.TextBox158.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox158.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox158.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox158.Location = New System.Drawing.Point(336, 324)
        Me.TextBox158.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox158.MaxLength = 0
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox158.Size = New System.Drawing.Size(66, 23)
        Me.TextBox158.TabIndex = 34
        Me.TextBox158.Text = "0"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox159
        '
        Me.TextBox159.AcceptsReturn = True
        Me.TextBox159.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox159.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox159.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox159.Location = New System.Drawing.Point(194, 324)
        Me.TextBox159.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox159.MaxLength = 0
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox159.Size = New System.Drawing.Size(66, 23)
        Me.TextBox159.TabIndex = 14
        Me.TextBox159.Text = "0"
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox160
        '
        Me.TextBox160.AcceptsReturn = True
        Me.TextBox160.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox160.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox160.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox160.Location = New System.Drawing.Point(265, 324)
        Me.TextBox160.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox160.MaxLength = 0
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox160.Size = New System.Drawing.Size(66, 23)
        Me.TextBox160.TabIndex = 24
        Me.TextBox160.Text = "0"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162
        '
        Me.TextBox162.AcceptsReturn = True
        Me.TextBox162.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox162.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox162.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox162.Location = New System.Drawing.Point(124, 292)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox162.MaxLength = 0
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox162.Size = New System.Drawing.Size(66, 23)
        Me.TextBox162.TabIndex = 3
        Me.TextBox162.Text = "0"
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox163
        '
        Me.TextBox163.AcceptsReturn = True
        Me.TextBox163.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox163.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox163.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox163.Location = New System.Drawing.Point(337, 292)
        Me.TextBox163.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox163.MaxLength = 0
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox163.Size = New System.Drawing.Size(66, 23)
        Me.TextBox163.TabIndex = 33
        Me.TextBox163.Text = "0"
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.AcceptsReturn = True
        Me.TextBox165.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox165.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox165.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox165.Location = New System.Drawing.Point(266, 292)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox165.MaxLength = 0
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox165.Size = New System.Drawing.Size(66, 23)
        Me.TextBox165.TabIndex = 23
        Me.TextBox165.Text = "0"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox168
        '
        Me.TextBox168.AcceptsReturn = True
        Me.TextBox168.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox168.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox168.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox168.Location = New System.Drawing.Point(337, 262)
        Me.TextBox168.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox168.MaxLength = 0
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox168.Size = New System.Drawing.Size(66, 23)
        Me.TextBox168.TabIndex = 32
        Me.TextBox168.Text = "0"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox169
        '
        Me.TextBox169.AcceptsReturn = True
        Me.TextBox169.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox169.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox169.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox169.Location = New System.Drawing.Point(195, 262)
        Me.TextBox169.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox169.MaxLength = 0
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox169.Size = New System.Drawing.Size(66, 23)
        Me.TextBox169.TabIndex = 12
        Me.TextBox169.Text = "0"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox170
        '
        Me.TextBox170.AcceptsReturn = True
        Me.TextBox170.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox170.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox170.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox170.Location = New System.Drawing.Point(266, 262)
        Me.TextBox170.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox170.MaxLength = 0
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox170.Size = New System.Drawing.Size(66, 23)
        Me.TextBox170.TabIndex = 22
        Me.TextBox170.Text = "0"
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        Me.TextBox172.AcceptsReturn = True
        Me.TextBox172.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox172.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox172.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox172.Location = New System.Drawing.Point(124, 230)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox172.MaxLength = 0
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox172.Size = New System.Drawing.Size(66, 23)
        Me.TextBox172.TabIndex = 1
        Me.TextBox172.Text = "0"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.AcceptsReturn = True
        Me.TextBox173.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox173.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox173.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox173.Location = New System.Drawing.Point(337, 230)
        Me.TextBox173.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox173.MaxLength = 0
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox173.Size = New System.Drawing.Size(66, 23)
        Me.TextBox173.TabIndex = 31
        Me.TextBox173.Text = "0"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        Me.TextBox174.AcceptsReturn = True
        Me.TextBox174.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox174.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox174.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox174.Location = New System.Drawing.Point(195, 230)
        Me.TextBox174.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox174.MaxLength = 0
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox174.Size = New System.Drawing.Size(66, 23)
        Me.TextBox174.TabIndex = 11
        Me.TextBox174.Text = "0"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.AcceptsReturn = True
        Me.TextBox175.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox175.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox175.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox175.Location = New System.Drawing.Point(266, 230)
        Me.TextBox175.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox175.MaxLength = 0
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox175.Size = New System.Drawing.Size(66, 23)
        Me.TextBox175.TabIndex = 21
        Me.TextBox175.Text = "0"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(30, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(86, 23)
        Me.Label14.TabIndex = 224
        Me.Label14.Text = "WQ Variable"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox177
        '
        Me.TextBox177.AcceptsReturn = True
        Me.TextBox177.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox177.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox177.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox177.Location = New System.Drawing.Point(124, 124)
        Me.TextBox177.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox177.MaxLength = 0
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ReadOnly = True
        Me.TextBox177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox177.Size = New System.Drawing.Size(66, 16)
        Me.TextBox177.TabIndex = 114
        Me.TextBox177.Text = "1"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178
        '
        Me.TextBox178.AcceptsReturn = True
        Me.TextBox178.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox178.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox178.Location = New System.Drawing.Point(337, 124)
        Me.TextBox178.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox178.MaxLength = 0
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.ReadOnly = True
        Me.TextBox178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox178.Size = New System.Drawing.Size(66, 16)
        Me.TextBox178.TabIndex = 218
        Me.TextBox178.Text = "4"
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179
        '
        Me.TextBox179.AcceptsReturn = True
        Me.TextBox179.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox179.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox179.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox179.Location = New System.Drawing.Point(195, 124)
        Me.TextBox179.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox179.MaxLength = 0
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.ReadOnly = True
        Me.TextBox179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox179.Size = New System.Drawing.Size(66, 16)
        Me.TextBox179.TabIndex = 114
        Me.TextBox179.Text = "2"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox180
        '
        Me.TextBox180.AcceptsReturn = True
        Me.TextBox180.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox180.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox180.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox180.Location = New System.Drawing.Point(266, 124)
        Me.TextBox180.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox180.MaxLength = 0
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.ReadOnly = True
        Me.TextBox180.Size = New System.Drawing.Size(66, 16)
        Me.TextBox180.TabIndex = 216
        Me.TextBox180.Text = "3"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox164
        '
        Me.TextBox164.AcceptsReturn = True
        Me.TextBox164.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox164.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox164.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox164.Location = New System.Drawing.Point(195, 292)
        Me.TextBox164.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox164.MaxLength = 0
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox164.Size = New System.Drawing.Size(66, 23)
        Me.TextBox164.TabIndex = 13
        Me.TextBox164.Text = "0"
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(35, 225)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(82, 32)
        Me.Label1.TabIndex = 281
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(27, 257)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(90, 32)
        Me.Label2.TabIndex = 298
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(30, 292)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(86, 32)
        Me.Label3.TabIndex = 299
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(34, 324)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(82, 32)
        Me.Label4.TabIndex = 300
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(30, 356)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(85, 32)
        Me.Label5.TabIndex = 301
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(17, 388)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(99, 32)
        Me.Label6.TabIndex = 302
        Me.Label6.Text = "Scale Factor"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(49, 438)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(66, 32)
        Me.Label7.TabIndex = 303
        Me.Label7.Text = "Level"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(52, 501)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(64, 32)
        Me.Label8.TabIndex = 304
        Me.Label8.Text = "B"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(45, 533)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(70, 32)
        Me.Label9.TabIndex = 305
        Me.Label9.Text = "C"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox4
        '
        Me.TextBox4.AcceptsReturn = True
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.Location = New System.Drawing.Point(407, 533)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox4.MaxLength = 0
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(66, 23)
        Me.TextBox4.TabIndex = 49
        Me.TextBox4.Text = "0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.AcceptsReturn = True
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox5.Location = New System.Drawing.Point(407, 501)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox5.MaxLength = 0
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.Size = New System.Drawing.Size(66, 23)
        Me.TextBox5.TabIndex = 48
        Me.TextBox5.Text = "0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.AcceptsReturn = True
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox7.Location = New System.Drawing.Point(409, 388)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox7.MaxLength = 0
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox7.Size = New System.Drawing.Size(66, 23)
        Me.TextBox7.TabIndex = 46
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.AcceptsReturn = True
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox8.Location = New System.Drawing.Point(409, 356)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox8.MaxLength = 0
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox8.Size = New System.Drawing.Size(66, 23)
        Me.TextBox8.TabIndex = 45
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.AcceptsReturn = True
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox9.Location = New System.Drawing.Point(409, 324)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox9.MaxLength = 0
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox9.Size = New System.Drawing.Size(66, 23)
        Me.TextBox9.TabIndex = 44
        Me.TextBox9.Text = "0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.AcceptsReturn = True
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox10.Location = New System.Drawing.Point(411, 292)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox10.MaxLength = 0
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox10.Size = New System.Drawing.Size(66, 23)
        Me.TextBox10.TabIndex = 43
        Me.TextBox10.Text = "0"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.AcceptsReturn = True
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox11.Location = New System.Drawing.Point(411, 262)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox11.MaxLength = 0
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox11.Size = New System.Drawing.Size(66, 23)
        Me.TextBox11.TabIndex = 42
        Me.TextBox11.Text = "0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.AcceptsReturn = True
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox12.Location = New System.Drawing.Point(411, 230)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox12.MaxLength = 0
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox12.Size = New System.Drawing.Size(66, 23)
        Me.TextBox12.TabIndex = 41
        Me.TextBox12.Text = "0"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.AcceptsReturn = True
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox13.Location = New System.Drawing.Point(411, 124)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox13.MaxLength = 0
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox13.Size = New System.Drawing.Size(66, 16)
        Me.TextBox13.TabIndex = 307
        Me.TextBox13.Text = "5"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.AcceptsReturn = True
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox14.Location = New System.Drawing.Point(124, 260)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox14.MaxLength = 0
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox14.Size = New System.Drawing.Size(66, 23)
        Me.TextBox14.TabIndex = 2
        Me.TextBox14.Text = "0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.AcceptsReturn = True
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox15.Location = New System.Drawing.Point(411, 148)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox15.MaxLength = 0
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox15.Size = New System.Drawing.Size(66, 23)
        Me.TextBox15.TabIndex = 40
        Me.TextBox15.Tag = "txt"
        Me.TextBox15.Text = "0"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(17, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(96, 32)
        Me.Label11.TabIndex = 324
        Me.Label11.Text = "Name"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox16
        '
        Me.TextBox16.AcceptsReturn = True
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox16.Location = New System.Drawing.Point(124, 148)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox16.MaxLength = 0
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox16.Size = New System.Drawing.Size(66, 23)
        Me.TextBox16.TabIndex = 0
        Me.TextBox16.Tag = "txt"
        Me.TextBox16.Text = "0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.AcceptsReturn = True
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox17.Location = New System.Drawing.Point(337, 148)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox17.MaxLength = 0
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox17.Size = New System.Drawing.Size(66, 23)
        Me.TextBox17.TabIndex = 30
        Me.TextBox17.Tag = "txt"
        Me.TextBox17.Text = "0"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.AcceptsReturn = True
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox18.Location = New System.Drawing.Point(195, 148)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox18.MaxLength = 0
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox18.Size = New System.Drawing.Size(66, 23)
        Me.TextBox18.TabIndex = 10
        Me.TextBox18.Tag = "txt"
        Me.TextBox18.Text = "0"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.AcceptsReturn = True
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox19.Location = New System.Drawing.Point(266, 148)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox19.MaxLength = 0
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox19.Size = New System.Drawing.Size(66, 23)
        Me.TextBox19.TabIndex = 20
        Me.TextBox19.Tag = "txt"
        Me.TextBox19.Text = "0"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.AcceptsReturn = True
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox20.Location = New System.Drawing.Point(406, 470)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox20.MaxLength = 0
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox20.Size = New System.Drawing.Size(66, 23)
        Me.TextBox20.TabIndex = 47
        Me.TextBox20.Text = "0"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(40, 469)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(77, 32)
        Me.Label15.TabIndex = 331
        Me.Label15.Text = "A"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox21
        '
        Me.TextBox21.AcceptsReturn = True
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox21.Location = New System.Drawing.Point(119, 470)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox21.MaxLength = 0
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox21.Size = New System.Drawing.Size(66, 23)
        Me.TextBox21.TabIndex = 7
        Me.TextBox21.Text = "0"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.AcceptsReturn = True
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox22.Location = New System.Drawing.Point(332, 470)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox22.MaxLength = 0
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox22.Size = New System.Drawing.Size(66, 23)
        Me.TextBox22.TabIndex = 37
        Me.TextBox22.Text = "0"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.AcceptsReturn = True
        Me.TextBox23.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox23.Location = New System.Drawing.Point(190, 470)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox23.MaxLength = 0
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox23.Size = New System.Drawing.Size(66, 23)
        Me.TextBox23.TabIndex = 17
        Me.TextBox23.Text = "0"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.AcceptsReturn = True
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox24.Location = New System.Drawing.Point(261, 470)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox24.MaxLength = 0
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox24.Size = New System.Drawing.Size(66, 23)
        Me.TextBox24.TabIndex = 27
        Me.TextBox24.Text = "0"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(258, 434)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(358, 32)
        Me.Label13.TabIndex = 333
        Me.Label13.Text = "Water Quality Criteria (ppm)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Toolbar1
        '
        Me.Toolbar1.AllowItemReorder = True
        Me.Toolbar1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.ToolStripSeparator1, Me.mnuRead, Me.ToolStripSeparator6, Me.mnuSave, Me.ToolStripSeparator2, Me.mnuCheck, Me.ToolStripSeparator4, Me.mnuCancel, Me.ToolStripSeparator3, Me.mnuOK, Me.ToolStripSeparator5})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Toolbar1.Size = New System.Drawing.Size(876, 25)
        Me.Toolbar1.TabIndex = 335
        '
        'mnuHelp
        '
        Me.mnuHelp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'mnuRead
        '
        Me.mnuRead.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuRead.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuRead.Name = "mnuRead"
        Me.mnuRead.Size = New System.Drawing.Size(65, 22)
        Me.mnuRead.Text = "Read File"
        Me.mnuRead.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnuRead.ToolTipText = "Save edits & return to program menu"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'mnuSave
        '
        Me.mnuSave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.Size = New System.Drawing.Size(64, 22)
        Me.mnuSave.Text = "Save File"
        Me.mnuSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnuSave.ToolTipText = "Save edits & return to program menu"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'mnuCheck
        '
        Me.mnuCheck.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuCheck.Name = "mnuCheck"
        Me.mnuCheck.Size = New System.Drawing.Size(46, 22)
        Me.mnuCheck.Text = "Check"
        Me.mnuCheck.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnuCheck.ToolTipText = "Save edits & return to program menu"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'mnuCancel
        '
        Me.mnuCancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuCancel.Name = "mnuCancel"
        Me.mnuCancel.Size = New System.Drawing.Size(50, 22)
        Me.mnuCancel.Text = "Cancel"
        Me.mnuCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnuCancel.ToolTipText = "Ignore edits & return to program menu"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'mnuOK
        '
        Me.mnuOK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuOK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuOK.Name = "mnuOK"
        Me.mnuOK.Size = New System.Drawing.Size(28, 22)
        Me.mnuOK.Text = "OK"
        Me.mnuOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnuOK.ToolTipText = "Save edits & return to program menu"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'pnlAll
        '
        Me.pnlAll.Controls.Add(Me.Label10)
        Me.pnlAll.Controls.Add(Me.txtFileName)
        Me.pnlAll.Controls.Add(Me.TextBox65)
        Me.pnlAll.Controls.Add(Me.TextBox66)
        Me.pnlAll.Controls.Add(Me.TextBox67)
        Me.pnlAll.Controls.Add(Me.TextBox68)
        Me.pnlAll.Controls.Add(Me.TextBox69)
        Me.pnlAll.Controls.Add(Me.TextBox70)
        Me.pnlAll.Controls.Add(Me.TextBox71)
        Me.pnlAll.Controls.Add(Me.TextBox72)
        Me.pnlAll.Controls.Add(Me.TextBox73)
        Me.pnlAll.Controls.Add(Me.TextBox74)
        Me.pnlAll.Controls.Add(Me.TextBox75)
        Me.pnlAll.Controls.Add(Me.TextBox54)
        Me.pnlAll.Controls.Add(Me.TextBox55)
        Me.pnlAll.Controls.Add(Me.TextBox56)
        Me.pnlAll.Controls.Add(Me.TextBox57)
        Me.pnlAll.Controls.Add(Me.TextBox58)
        Me.pnlAll.Controls.Add(Me.TextBox59)
        Me.pnlAll.Controls.Add(Me.TextBox60)
        Me.pnlAll.Controls.Add(Me.TextBox61)
        Me.pnlAll.Controls.Add(Me.TextBox62)
        Me.pnlAll.Controls.Add(Me.TextBox63)
        Me.pnlAll.Controls.Add(Me.TextBox64)
        Me.pnlAll.Controls.Add(Me.TextBox43)
        Me.pnlAll.Controls.Add(Me.TextBox44)
        Me.pnlAll.Controls.Add(Me.TextBox45)
        Me.pnlAll.Controls.Add(Me.TextBox46)
        Me.pnlAll.Controls.Add(Me.TextBox47)
        Me.pnlAll.Controls.Add(Me.TextBox48)
        Me.pnlAll.Controls.Add(Me.TextBox49)
        Me.pnlAll.Controls.Add(Me.TextBox50)
        Me.pnlAll.Controls.Add(Me.TextBox51)
        Me.pnlAll.Controls.Add(Me.TextBox52)
        Me.pnlAll.Controls.Add(Me.TextBox53)
        Me.pnlAll.Controls.Add(Me.TextBox32)
        Me.pnlAll.Controls.Add(Me.TextBox33)
        Me.pnlAll.Controls.Add(Me.TextBox34)
        Me.pnlAll.Controls.Add(Me.TextBox35)
        Me.pnlAll.Controls.Add(Me.TextBox36)
        Me.pnlAll.Controls.Add(Me.TextBox37)
        Me.pnlAll.Controls.Add(Me.TextBox38)
        Me.pnlAll.Controls.Add(Me.TextBox39)
        Me.pnlAll.Controls.Add(Me.TextBox40)
        Me.pnlAll.Controls.Add(Me.TextBox41)
        Me.pnlAll.Controls.Add(Me.TextBox42)
        Me.pnlAll.Controls.Add(Me.Label17)
        Me.pnlAll.Controls.Add(Me.TextBox1)
        Me.pnlAll.Controls.Add(Me.TextBox2)
        Me.pnlAll.Controls.Add(Me.TextBox3)
        Me.pnlAll.Controls.Add(Me.TextBox6)
        Me.pnlAll.Controls.Add(Me.TextBox25)
        Me.pnlAll.Controls.Add(Me.TextBox26)
        Me.pnlAll.Controls.Add(Me.TextBox27)
        Me.pnlAll.Controls.Add(Me.TextBox28)
        Me.pnlAll.Controls.Add(Me.TextBox29)
        Me.pnlAll.Controls.Add(Me.TextBox30)
        Me.pnlAll.Controls.Add(Me.TextBox31)
        Me.pnlAll.Controls.Add(Me.Label16)
        Me.pnlAll.Controls.Add(Me.txtTitle)
        Me.pnlAll.Controls.Add(Me.Label12)
        Me.pnlAll.Controls.Add(Me.TextBox16)
        Me.pnlAll.Controls.Add(Me.TextBox180)
        Me.pnlAll.Controls.Add(Me.TextBox179)
        Me.pnlAll.Controls.Add(Me.Label13)
        Me.pnlAll.Controls.Add(Me.TextBox178)
        Me.pnlAll.Controls.Add(Me.TextBox20)
        Me.pnlAll.Controls.Add(Me.Label15)
        Me.pnlAll.Controls.Add(Me.TextBox177)
        Me.pnlAll.Controls.Add(Me.TextBox21)
        Me.pnlAll.Controls.Add(Me.Label14)
        Me.pnlAll.Controls.Add(Me.TextBox22)
        Me.pnlAll.Controls.Add(Me.TextBox175)
        Me.pnlAll.Controls.Add(Me.TextBox23)
        Me.pnlAll.Controls.Add(Me.TextBox174)
        Me.pnlAll.Controls.Add(Me.TextBox24)
        Me.pnlAll.Controls.Add(Me.TextBox173)
        Me.pnlAll.Controls.Add(Me.TextBox15)
        Me.pnlAll.Controls.Add(Me.TextBox172)
        Me.pnlAll.Controls.Add(Me.Label11)
        Me.pnlAll.Controls.Add(Me.TextBox170)
        Me.pnlAll.Controls.Add(Me.TextBox169)
        Me.pnlAll.Controls.Add(Me.TextBox17)
        Me.pnlAll.Controls.Add(Me.TextBox168)
        Me.pnlAll.Controls.Add(Me.TextBox18)
        Me.pnlAll.Controls.Add(Me.TextBox165)
        Me.pnlAll.Controls.Add(Me.TextBox19)
        Me.pnlAll.Controls.Add(Me.TextBox164)
        Me.pnlAll.Controls.Add(Me.TextBox14)
        Me.pnlAll.Controls.Add(Me.TextBox163)
        Me.pnlAll.Controls.Add(Me.TextBox4)
        Me.pnlAll.Controls.Add(Me.TextBox162)
        Me.pnlAll.Controls.Add(Me.TextBox5)
        Me.pnlAll.Controls.Add(Me.TextBox160)
        Me.pnlAll.Controls.Add(Me.TextBox7)
        Me.pnlAll.Controls.Add(Me.TextBox159)
        Me.pnlAll.Controls.Add(Me.TextBox8)
        Me.pnlAll.Controls.Add(Me.TextBox158)
        Me.pnlAll.Controls.Add(Me.TextBox9)
        Me.pnlAll.Controls.Add(Me.TextBox157)
        Me.pnlAll.Controls.Add(Me.TextBox10)
        Me.pnlAll.Controls.Add(Me.TextBox155)
        Me.pnlAll.Controls.Add(Me.TextBox11)
        Me.pnlAll.Controls.Add(Me.TextBox154)
        Me.pnlAll.Controls.Add(Me.TextBox12)
        Me.pnlAll.Controls.Add(Me.TextBox153)
        Me.pnlAll.Controls.Add(Me.TextBox13)
        Me.pnlAll.Controls.Add(Me.TextBox152)
        Me.pnlAll.Controls.Add(Me.Label9)
        Me.pnlAll.Controls.Add(Me.TextBox150)
        Me.pnlAll.Controls.Add(Me.Label8)
        Me.pnlAll.Controls.Add(Me.TextBox149)
        Me.pnlAll.Controls.Add(Me.Label7)
        Me.pnlAll.Controls.Add(Me.TextBox148)
        Me.pnlAll.Controls.Add(Me.Label6)
        Me.pnlAll.Controls.Add(Me.TextBox147)
        Me.pnlAll.Controls.Add(Me.Label5)
        Me.pnlAll.Controls.Add(Me.TextBox140)
        Me.pnlAll.Controls.Add(Me.Label4)
        Me.pnlAll.Controls.Add(Me.TextBox139)
        Me.pnlAll.Controls.Add(Me.Label3)
        Me.pnlAll.Controls.Add(Me.TextBox138)
        Me.pnlAll.Controls.Add(Me.Label2)
        Me.pnlAll.Controls.Add(Me.TextBox137)
        Me.pnlAll.Controls.Add(Me.Label1)
        Me.pnlAll.Controls.Add(Me.TextBox135)
        Me.pnlAll.Controls.Add(Me.TextBox132)
        Me.pnlAll.Controls.Add(Me.TextBox134)
        Me.pnlAll.Controls.Add(Me.TextBox133)
        Me.pnlAll.Location = New System.Drawing.Point(0, 53)
        Me.pnlAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlAll.Name = "pnlAll"
        Me.pnlAll.Size = New System.Drawing.Size(862, 586)
        Me.pnlAll.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(29, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(86, 23)
        Me.Label10.TabIndex = 399
        Me.Label10.Text = "Particle File"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFileName
        '
        Me.txtFileName.AcceptsReturn = True
        Me.txtFileName.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtFileName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFileName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFileName.Location = New System.Drawing.Point(134, 22)
        Me.txtFileName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFileName.MaxLength = 0
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFileName.Size = New System.Drawing.Size(220, 23)
        Me.txtFileName.TabIndex = 398
        Me.txtFileName.Tag = "txt"
        Me.txtFileName.Text = "Just Something"
        '
        'TextBox65
        '
        Me.TextBox65.AcceptsReturn = True
        Me.TextBox65.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox65.Location = New System.Drawing.Point(773, 470)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox65.MaxLength = 0
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox65.Size = New System.Drawing.Size(66, 23)
        Me.TextBox65.TabIndex = 97
        Me.TextBox65.Text = "0"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.AcceptsReturn = True
        Me.TextBox66.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox66.Location = New System.Drawing.Point(778, 148)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox66.MaxLength = 0
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox66.Size = New System.Drawing.Size(66, 23)
        Me.TextBox66.TabIndex = 90
        Me.TextBox66.Tag = "txt"
        Me.TextBox66.Text = "0"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.AcceptsReturn = True
        Me.TextBox67.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox67.Location = New System.Drawing.Point(775, 533)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox67.MaxLength = 0
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox67.Size = New System.Drawing.Size(66, 23)
        Me.TextBox67.TabIndex = 99
        Me.TextBox67.Text = "0"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.AcceptsReturn = True
        Me.TextBox68.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox68.Location = New System.Drawing.Point(775, 501)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox68.MaxLength = 0
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox68.Size = New System.Drawing.Size(66, 23)
        Me.TextBox68.TabIndex = 98
        Me.TextBox68.Text = "0"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.AcceptsReturn = True
        Me.TextBox69.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox69.Location = New System.Drawing.Point(777, 388)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox69.MaxLength = 0
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox69.Size = New System.Drawing.Size(66, 23)
        Me.TextBox69.TabIndex = 96
        Me.TextBox69.Text = "0"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70
        '
        Me.TextBox70.AcceptsReturn = True
        Me.TextBox70.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox70.Location = New System.Drawing.Point(777, 356)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox70.MaxLength = 0
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox70.Size = New System.Drawing.Size(66, 23)
        Me.TextBox70.TabIndex = 95
        Me.TextBox70.Text = "0"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.AcceptsReturn = True
        Me.TextBox71.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox71.Location = New System.Drawing.Point(777, 324)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox71.MaxLength = 0
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox71.Size = New System.Drawing.Size(66, 23)
        Me.TextBox71.TabIndex = 94
        Me.TextBox71.Text = "0"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.AcceptsReturn = True
        Me.TextBox72.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox72.Location = New System.Drawing.Point(778, 292)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox72.MaxLength = 0
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox72.Size = New System.Drawing.Size(66, 23)
        Me.TextBox72.TabIndex = 93
        Me.TextBox72.Text = "0"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.AcceptsReturn = True
        Me.TextBox73.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox73.Location = New System.Drawing.Point(778, 262)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox73.MaxLength = 0
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox73.Size = New System.Drawing.Size(66, 23)
        Me.TextBox73.TabIndex = 92
        Me.TextBox73.Text = "0"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.AcceptsReturn = True
        Me.TextBox74.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox74.Location = New System.Drawing.Point(778, 230)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox74.MaxLength = 0
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox74.Size = New System.Drawing.Size(66, 23)
        Me.TextBox74.TabIndex = 91
        Me.TextBox74.Text = "0"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.AcceptsReturn = True
        Me.TextBox75.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox75.Location = New System.Drawing.Point(778, 124)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox75.MaxLength = 0
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox75.Size = New System.Drawing.Size(66, 16)
        Me.TextBox75.TabIndex = 397
        Me.TextBox75.Text = "10"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.AcceptsReturn = True
        Me.TextBox54.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox54.Location = New System.Drawing.Point(700, 471)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox54.MaxLength = 0
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox54.Size = New System.Drawing.Size(66, 23)
        Me.TextBox54.TabIndex = 87
        Me.TextBox54.Text = "0"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.AcceptsReturn = True
        Me.TextBox55.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox55.Location = New System.Drawing.Point(705, 149)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox55.MaxLength = 0
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox55.Size = New System.Drawing.Size(66, 23)
        Me.TextBox55.TabIndex = 80
        Me.TextBox55.Tag = "txt"
        Me.TextBox55.Text = "0"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.AcceptsReturn = True
        Me.TextBox56.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox56.Location = New System.Drawing.Point(701, 534)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox56.MaxLength = 0
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox56.Size = New System.Drawing.Size(66, 23)
        Me.TextBox56.TabIndex = 89
        Me.TextBox56.Text = "0"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.AcceptsReturn = True
        Me.TextBox57.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox57.Location = New System.Drawing.Point(701, 502)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox57.MaxLength = 0
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox57.Size = New System.Drawing.Size(66, 23)
        Me.TextBox57.TabIndex = 88
        Me.TextBox57.Text = "0"
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox58
        '
        Me.TextBox58.AcceptsReturn = True
        Me.TextBox58.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox58.Location = New System.Drawing.Point(703, 389)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox58.MaxLength = 0
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox58.Size = New System.Drawing.Size(66, 23)
        Me.TextBox58.TabIndex = 86
        Me.TextBox58.Text = "0"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.AcceptsReturn = True
        Me.TextBox59.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox59.Location = New System.Drawing.Point(703, 357)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox59.MaxLength = 0
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox59.Size = New System.Drawing.Size(66, 23)
        Me.TextBox59.TabIndex = 85
        Me.TextBox59.Text = "0"
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.AcceptsReturn = True
        Me.TextBox60.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox60.Location = New System.Drawing.Point(703, 325)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox60.MaxLength = 0
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox60.Size = New System.Drawing.Size(66, 23)
        Me.TextBox60.TabIndex = 84
        Me.TextBox60.Text = "0"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.AcceptsReturn = True
        Me.TextBox61.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox61.Location = New System.Drawing.Point(705, 293)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox61.MaxLength = 0
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox61.Size = New System.Drawing.Size(66, 23)
        Me.TextBox61.TabIndex = 83
        Me.TextBox61.Text = "0"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62
        '
        Me.TextBox62.AcceptsReturn = True
        Me.TextBox62.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox62.Location = New System.Drawing.Point(705, 263)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox62.MaxLength = 0
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox62.Size = New System.Drawing.Size(66, 23)
        Me.TextBox62.TabIndex = 82
        Me.TextBox62.Text = "0"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.AcceptsReturn = True
        Me.TextBox63.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox63.Location = New System.Drawing.Point(705, 231)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox63.MaxLength = 0
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox63.Size = New System.Drawing.Size(66, 23)
        Me.TextBox63.TabIndex = 81
        Me.TextBox63.Text = "0"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.AcceptsReturn = True
        Me.TextBox64.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox64.Location = New System.Drawing.Point(705, 126)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox64.MaxLength = 0
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox64.Size = New System.Drawing.Size(66, 16)
        Me.TextBox64.TabIndex = 386
        Me.TextBox64.Text = "9"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.AcceptsReturn = True
        Me.TextBox43.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox43.Location = New System.Drawing.Point(626, 471)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox43.MaxLength = 0
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox43.Size = New System.Drawing.Size(66, 23)
        Me.TextBox43.TabIndex = 77
        Me.TextBox43.Text = "0"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.AcceptsReturn = True
        Me.TextBox44.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox44.Location = New System.Drawing.Point(631, 149)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox44.MaxLength = 0
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox44.Size = New System.Drawing.Size(66, 23)
        Me.TextBox44.TabIndex = 70
        Me.TextBox44.Tag = "txt"
        Me.TextBox44.Text = "0"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.AcceptsReturn = True
        Me.TextBox45.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox45.Location = New System.Drawing.Point(628, 534)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox45.MaxLength = 0
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox45.Size = New System.Drawing.Size(66, 23)
        Me.TextBox45.TabIndex = 79
        Me.TextBox45.Text = "0"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.AcceptsReturn = True
        Me.TextBox46.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox46.Location = New System.Drawing.Point(628, 502)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox46.MaxLength = 0
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox46.Size = New System.Drawing.Size(66, 23)
        Me.TextBox46.TabIndex = 78
        Me.TextBox46.Text = "0"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.AcceptsReturn = True
        Me.TextBox47.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox47.Location = New System.Drawing.Point(630, 389)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox47.MaxLength = 0
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox47.Size = New System.Drawing.Size(66, 23)
        Me.TextBox47.TabIndex = 76
        Me.TextBox47.Text = "0"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.AcceptsReturn = True
        Me.TextBox48.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox48.Location = New System.Drawing.Point(630, 357)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox48.MaxLength = 0
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox48.Size = New System.Drawing.Size(66, 23)
        Me.TextBox48.TabIndex = 75
        Me.TextBox48.Text = "0"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.AcceptsReturn = True
        Me.TextBox49.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox49.Location = New System.Drawing.Point(630, 325)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox49.MaxLength = 0
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox49.Size = New System.Drawing.Size(66, 23)
        Me.TextBox49.TabIndex = 74
        Me.TextBox49.Text = "0"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.AcceptsReturn = True
        Me.TextBox50.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox50.Location = New System.Drawing.Point(631, 293)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox50.MaxLength = 0
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox50.Size = New System.Drawing.Size(66, 23)
        Me.TextBox50.TabIndex = 73
        Me.TextBox50.Text = "0"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.AcceptsReturn = True
        Me.TextBox51.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox51.Location = New System.Drawing.Point(631, 263)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox51.MaxLength = 0
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox51.Size = New System.Drawing.Size(66, 23)
        Me.TextBox51.TabIndex = 72
        Me.TextBox51.Text = "0"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.AcceptsReturn = True
        Me.TextBox52.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox52.Location = New System.Drawing.Point(631, 231)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox52.MaxLength = 0
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox52.Size = New System.Drawing.Size(66, 23)
        Me.TextBox52.TabIndex = 71
        Me.TextBox52.Text = "0"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.AcceptsReturn = True
        Me.TextBox53.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox53.Location = New System.Drawing.Point(631, 126)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox53.MaxLength = 0
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox53.Size = New System.Drawing.Size(66, 16)
        Me.TextBox53.TabIndex = 375
        Me.TextBox53.Text = "8"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.AcceptsReturn = True
        Me.TextBox32.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox32.Location = New System.Drawing.Point(553, 471)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox32.MaxLength = 0
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox32.Size = New System.Drawing.Size(66, 23)
        Me.TextBox32.TabIndex = 67
        Me.TextBox32.Text = "0"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.AcceptsReturn = True
        Me.TextBox33.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox33.Location = New System.Drawing.Point(558, 149)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox33.MaxLength = 0
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox33.Size = New System.Drawing.Size(66, 23)
        Me.TextBox33.TabIndex = 60
        Me.TextBox33.Tag = "txt"
        Me.TextBox33.Text = "0"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.AcceptsReturn = True
        Me.TextBox34.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox34.Location = New System.Drawing.Point(554, 534)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox34.MaxLength = 0
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox34.Size = New System.Drawing.Size(66, 23)
        Me.TextBox34.TabIndex = 69
        Me.TextBox34.Text = "0"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.AcceptsReturn = True
        Me.TextBox35.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox35.Location = New System.Drawing.Point(554, 502)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox35.MaxLength = 0
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox35.Size = New System.Drawing.Size(66, 23)
        Me.TextBox35.TabIndex = 68
        Me.TextBox35.Text = "0"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.AcceptsReturn = True
        Me.TextBox36.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox36.Location = New System.Drawing.Point(556, 389)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox36.MaxLength = 0
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox36.Size = New System.Drawing.Size(66, 23)
        Me.TextBox36.TabIndex = 66
        Me.TextBox36.Text = "0"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.AcceptsReturn = True
        Me.TextBox37.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox37.Location = New System.Drawing.Point(556, 357)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox37.MaxLength = 0
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox37.Size = New System.Drawing.Size(66, 23)
        Me.TextBox37.TabIndex = 65
        Me.TextBox37.Text = "0"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.AcceptsReturn = True
        Me.TextBox38.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox38.Location = New System.Drawing.Point(556, 325)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox38.MaxLength = 0
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox38.Size = New System.Drawing.Size(66, 23)
        Me.TextBox38.TabIndex = 64
        Me.TextBox38.Text = "0"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.AcceptsReturn = True
        Me.TextBox39.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox39.Location = New System.Drawing.Point(558, 293)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox39.MaxLength = 0
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox39.Size = New System.Drawing.Size(66, 23)
        Me.TextBox39.TabIndex = 63
        Me.TextBox39.Text = "0"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.AcceptsReturn = True
        Me.TextBox40.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox40.Location = New System.Drawing.Point(558, 263)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox40.MaxLength = 0
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox40.Size = New System.Drawing.Size(66, 23)
        Me.TextBox40.TabIndex = 62
        Me.TextBox40.Text = "0"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.AcceptsReturn = True
        Me.TextBox41.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox41.Location = New System.Drawing.Point(558, 231)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox41.MaxLength = 0
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox41.Size = New System.Drawing.Size(66, 23)
        Me.TextBox41.TabIndex = 61
        Me.TextBox41.Text = "0"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.AcceptsReturn = True
        Me.TextBox42.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox42.Location = New System.Drawing.Point(558, 126)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox42.MaxLength = 0
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox42.Size = New System.Drawing.Size(66, 16)
        Me.TextBox42.TabIndex = 362
        Me.TextBox42.Text = "7"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(266, 193)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(358, 32)
        Me.Label17.TabIndex = 338
        Me.Label17.Text = "Particle Composition (mg/kg)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(479, 470)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.MaxLength = 0
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(66, 23)
        Me.TextBox1.TabIndex = 57
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(484, 148)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox2.MaxLength = 0
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(66, 23)
        Me.TextBox2.TabIndex = 50
        Me.TextBox2.Tag = "txt"
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(481, 533)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox3.MaxLength = 0
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(66, 23)
        Me.TextBox3.TabIndex = 59
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.AcceptsReturn = True
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox6.Location = New System.Drawing.Point(481, 501)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox6.MaxLength = 0
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.Size = New System.Drawing.Size(66, 23)
        Me.TextBox6.TabIndex = 58
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.AcceptsReturn = True
        Me.TextBox25.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox25.Location = New System.Drawing.Point(483, 388)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox25.MaxLength = 0
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox25.Size = New System.Drawing.Size(66, 23)
        Me.TextBox25.TabIndex = 56
        Me.TextBox25.Text = "0"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.AcceptsReturn = True
        Me.TextBox26.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox26.Location = New System.Drawing.Point(483, 356)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox26.MaxLength = 0
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox26.Size = New System.Drawing.Size(66, 23)
        Me.TextBox26.TabIndex = 55
        Me.TextBox26.Text = "0"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.AcceptsReturn = True
        Me.TextBox27.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox27.Location = New System.Drawing.Point(483, 324)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox27.MaxLength = 0
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox27.Size = New System.Drawing.Size(66, 23)
        Me.TextBox27.TabIndex = 54
        Me.TextBox27.Text = "0"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.AcceptsReturn = True
        Me.TextBox28.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox28.Location = New System.Drawing.Point(484, 292)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox28.MaxLength = 0
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox28.Size = New System.Drawing.Size(66, 23)
        Me.TextBox28.TabIndex = 53
        Me.TextBox28.Text = "0"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.AcceptsReturn = True
        Me.TextBox29.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox29.Location = New System.Drawing.Point(484, 262)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox29.MaxLength = 0
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox29.Size = New System.Drawing.Size(66, 23)
        Me.TextBox29.TabIndex = 52
        Me.TextBox29.Text = "0"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.AcceptsReturn = True
        Me.TextBox30.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox30.Location = New System.Drawing.Point(484, 230)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox30.MaxLength = 0
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox30.Size = New System.Drawing.Size(66, 23)
        Me.TextBox30.TabIndex = 51
        Me.TextBox30.Text = "0"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.AcceptsReturn = True
        Me.TextBox31.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox31.Location = New System.Drawing.Point(484, 124)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox31.MaxLength = 0
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox31.Size = New System.Drawing.Size(66, 16)
        Me.TextBox31.TabIndex = 349
        Me.TextBox31.Text = "6"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(29, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(86, 23)
        Me.Label16.TabIndex = 337
        Me.Label16.Text = "Description"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitle
        '
        Me.txtTitle.AcceptsReturn = True
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Window
        Me.txtTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTitle.Location = New System.Drawing.Point(134, 73)
        Me.txtTitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTitle.MaxLength = 0
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTitle.Size = New System.Drawing.Size(532, 23)
        Me.txtTitle.TabIndex = 336
        Me.txtTitle.Tag = "txt"
        Me.txtTitle.Text = "Just Something"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(10, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(106, 23)
        Me.Label12.TabIndex = 335
        Me.Label12.Text = "Particle Fraction"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P8Help
        '
        Me.P8Help.HelpNamespace = ""
        '
        'frmWQComponents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(876, 654)
        Me.Controls.Add(Me.pnlAll)
        Me.Controls.Add(Me.Toolbar1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmWQComponents"
        Me.Text = " Water Quality Components"
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.pnlAll.ResumeLayout(False)
        Me.pnlAll.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
