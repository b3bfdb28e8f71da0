<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWindow2
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWindow2))
        Me.lbParticles = New System.Windows.Forms.ListBox()
        Me.lblParticles = New System.Windows.Forms.Label()
        Me.lblComponents = New System.Windows.Forms.Label()
        Me.lbComponents = New System.Windows.Forms.ListBox()
        Me.Devices = New System.Windows.Forms.Label()
        Me.lbDevices = New System.Windows.Forms.ListBox()
        Me.lbWatersheds = New System.Windows.Forms.ListBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnClearAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSelectAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnOK = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.P8Help = New System.Windows.Forms.HelpProvider()
        Me.lblSelect = New System.Windows.Forms.Label()
        Me.lbTerms = New System.Windows.Forms.ListBox()
        Me.lblTerms = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbParticles
        '
        Me.lbParticles.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbParticles.FormattingEnabled = True
        Me.lbParticles.ItemHeight = 16
        Me.lbParticles.Location = New System.Drawing.Point(23, 54)
        Me.lbParticles.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbParticles.Name = "lbParticles"
        Me.lbParticles.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lbParticles.Size = New System.Drawing.Size(74, 260)
        Me.lbParticles.TabIndex = 0
        '
        'lblParticles
        '
        Me.lblParticles.AutoSize = True
        Me.lblParticles.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParticles.Location = New System.Drawing.Point(31, 23)
        Me.lblParticles.Name = "lblParticles"
        Me.lblParticles.Size = New System.Drawing.Size(56, 16)
        Me.lblParticles.TabIndex = 2
        Me.lblParticles.Text = "Particles"
        Me.lblParticles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblComponents
        '
        Me.lblComponents.AutoSize = True
        Me.lblComponents.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComponents.Location = New System.Drawing.Point(118, 23)
        Me.lblComponents.Name = "lblComponents"
        Me.lblComponents.Size = New System.Drawing.Size(87, 16)
        Me.lblComponents.TabIndex = 4
        Me.lblComponents.Text = "  Components"
        Me.lblComponents.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbComponents
        '
        Me.lbComponents.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbComponents.FormattingEnabled = True
        Me.lbComponents.ItemHeight = 16
        Me.lbComponents.Location = New System.Drawing.Point(121, 54)
        Me.lbComponents.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbComponents.Name = "lbComponents"
        Me.lbComponents.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lbComponents.Size = New System.Drawing.Size(75, 260)
        Me.lbComponents.TabIndex = 3
        '
        'Devices
        '
        Me.Devices.AutoSize = True
        Me.Devices.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Devices.Location = New System.Drawing.Point(258, 23)
        Me.Devices.Name = "Devices"
        Me.Devices.Size = New System.Drawing.Size(51, 16)
        Me.Devices.TabIndex = 6
        Me.Devices.Text = "Devices"
        Me.Devices.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbDevices
        '
        Me.lbDevices.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDevices.FormattingEnabled = True
        Me.lbDevices.ItemHeight = 16
        Me.lbDevices.Location = New System.Drawing.Point(225, 54)
        Me.lbDevices.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbDevices.Name = "lbDevices"
        Me.lbDevices.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lbDevices.Size = New System.Drawing.Size(126, 260)
        Me.lbDevices.TabIndex = 5
        '
        'lbWatersheds
        '
        Me.lbWatersheds.Enabled = False
        Me.lbWatersheds.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbWatersheds.FormattingEnabled = True
        Me.lbWatersheds.ItemHeight = 16
        Me.lbWatersheds.Location = New System.Drawing.Point(13, 336)
        Me.lbWatersheds.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbWatersheds.Name = "lbWatersheds"
        Me.lbWatersheds.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lbWatersheds.Size = New System.Drawing.Size(118, 20)
        Me.lbWatersheds.TabIndex = 7
        Me.lbWatersheds.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnHelp, Me.ToolStripSeparator6, Me.btnClearAll, Me.ToolStripSeparator1, Me.btnSelectAll, Me.ToolStripSeparator5, Me.btnCancel, Me.ToolStripSeparator4, Me.btnOK, Me.ToolStripSeparator2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(533, 25)
        Me.ToolStrip1.TabIndex = 12
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnHelp
        '
        Me.btnHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnHelp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'btnClearAll
        '
        Me.btnClearAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnClearAll.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearAll.Image = CType(resources.GetObject("btnClearAll.Image"), System.Drawing.Image)
        Me.btnClearAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(60, 22)
        Me.btnClearAll.Text = "Clear All"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnSelectAll
        '
        Me.btnSelectAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSelectAll.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectAll.Image = CType(resources.GetObject("btnSelectAll.Image"), System.Drawing.Image)
        Me.btnSelectAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(65, 22)
        Me.btnSelectAll.Text = "Select All"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'btnCancel
        '
        Me.btnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(50, 22)
        Me.btnCancel.Text = "Cancel"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'btnOK
        '
        Me.btnOK.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(28, 22)
        Me.btnOK.Text = "OK"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'P8Help
        '
        Me.P8Help.HelpNamespace = ""
        '
        'lblSelect
        '
        Me.lblSelect.AutoSize = True
        Me.lblSelect.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelect.Location = New System.Drawing.Point(149, 336)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(227, 16)
        Me.lblSelect.TabIndex = 14
        Me.lblSelect.Text = "Press Ctrl Key to select multiple items "
        Me.lblSelect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTerms
        '
        Me.lbTerms.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTerms.FormattingEnabled = True
        Me.lbTerms.ItemHeight = 16
        Me.lbTerms.Location = New System.Drawing.Point(366, 54)
        Me.lbTerms.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbTerms.Name = "lbTerms"
        Me.lbTerms.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lbTerms.Size = New System.Drawing.Size(136, 260)
        Me.lbTerms.TabIndex = 15
        '
        'lblTerms
        '
        Me.lblTerms.AutoSize = True
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerms.Location = New System.Drawing.Point(363, 23)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.Size = New System.Drawing.Size(134, 16)
        Me.lblTerms.TabIndex = 16
        Me.lblTerms.Text = "  Mass Balance Terms"
        Me.lblTerms.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lblTerms)
        Me.Panel1.Controls.Add(Me.lbTerms)
        Me.Panel1.Controls.Add(Me.lbWatersheds)
        Me.Panel1.Controls.Add(Me.lblSelect)
        Me.Panel1.Controls.Add(Me.lbDevices)
        Me.Panel1.Controls.Add(Me.Devices)
        Me.Panel1.Controls.Add(Me.lbComponents)
        Me.Panel1.Controls.Add(Me.lblComponents)
        Me.Panel1.Controls.Add(Me.lbParticles)
        Me.Panel1.Controls.Add(Me.lblParticles)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(533, 380)
        Me.Panel1.TabIndex = 17
        '
        'frmWindow2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(533, 405)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmWindow2"
        Me.Text = " Select Items to be Included in Program Output"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbParticles As System.Windows.Forms.ListBox
    Friend WithEvents lblParticles As System.Windows.Forms.Label
    Friend WithEvents lblComponents As System.Windows.Forms.Label
    Friend WithEvents lbComponents As System.Windows.Forms.ListBox
    Friend WithEvents Devices As System.Windows.Forms.Label
    Friend WithEvents lbDevices As System.Windows.Forms.ListBox
    Friend WithEvents lbWatersheds As System.Windows.Forms.ListBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSelectAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClearAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents P8Help As System.Windows.Forms.HelpProvider
    Friend WithEvents lblSelect As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lbTerms As System.Windows.Forms.ListBox
    Friend WithEvents lblTerms As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
End Class
