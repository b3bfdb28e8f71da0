<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnRun = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnQuit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbOutput = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDensity = New System.Windows.Forms.TextBox()
        Me.defDensity = New System.Windows.Forms.TextBox()
        Me.defContinuity = New System.Windows.Forms.TextBox()
        Me.txtContinuity = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.defEvents = New System.Windows.Forms.TextBox()
        Me.txtEvents = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.defSteps = New System.Windows.Forms.TextBox()
        Me.txtSteps = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmgReduc = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbInflow = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.defReduction = New System.Windows.Forms.TextBox()
        Me.defInflow = New System.Windows.Forms.TextBox()
        Me.defOutflow = New System.Windows.Forms.TextBox()
        Me.cmbOutflow = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRun, Me.ToolStripSeparator6, Me.btnHelp, Me.ToolStripSeparator1, Me.btnQuit, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(822, 25)
        Me.ToolStrip1.TabIndex = 33
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnRun
        '
        Me.btnRun.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnRun.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRun.Image = CType(resources.GetObject("btnRun.Image"), System.Drawing.Image)
        Me.btnRun.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(34, 22)
        Me.btnRun.Text = "Run"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnQuit
        '
        Me.btnQuit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnQuit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuit.Image = CType(resources.GetObject("btnQuit.Image"), System.Drawing.Image)
        Me.btnQuit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(35, 22)
        Me.btnQuit.Text = "Quit"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 16)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Output Destination"
        '
        'cmbOutput
        '
        Me.cmbOutput.FormattingEnabled = True
        Me.cmbOutput.Location = New System.Drawing.Point(223, 90)
        Me.cmbOutput.Name = "cmbOutput"
        Me.cmbOutput.Size = New System.Drawing.Size(88, 24)
        Me.cmbOutput.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 16)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Sediment Density ( tons / yd3)"
        '
        'txtDensity
        '
        Me.txtDensity.Location = New System.Drawing.Point(223, 134)
        Me.txtDensity.Name = "txtDensity"
        Me.txtDensity.Size = New System.Drawing.Size(88, 23)
        Me.txtDensity.TabIndex = 37
        '
        'defDensity
        '
        Me.defDensity.Location = New System.Drawing.Point(343, 134)
        Me.defDensity.Name = "defDensity"
        Me.defDensity.Size = New System.Drawing.Size(88, 23)
        Me.defDensity.TabIndex = 38
        '
        'defContinuity
        '
        Me.defContinuity.Location = New System.Drawing.Point(343, 182)
        Me.defContinuity.Name = "defContinuity"
        Me.defContinuity.Size = New System.Drawing.Size(88, 23)
        Me.defContinuity.TabIndex = 41
        '
        'txtContinuity
        '
        Me.txtContinuity.Location = New System.Drawing.Point(223, 182)
        Me.txtContinuity.Name = "txtContinuity"
        Me.txtContinuity.Size = New System.Drawing.Size(88, 23)
        Me.txtContinuity.TabIndex = 40
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 16)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Max Continuity Error %"
        '
        'defEvents
        '
        Me.defEvents.Location = New System.Drawing.Point(343, 230)
        Me.defEvents.Name = "defEvents"
        Me.defEvents.Size = New System.Drawing.Size(88, 23)
        Me.defEvents.TabIndex = 44
        '
        'txtEvents
        '
        Me.txtEvents.Location = New System.Drawing.Point(223, 230)
        Me.txtEvents.Name = "txtEvents"
        Me.txtEvents.Size = New System.Drawing.Size(88, 23)
        Me.txtEvents.TabIndex = 43
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 237)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(186, 16)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Maximim Interevent Time (hrs)"
        '
        'defSteps
        '
        Me.defSteps.Location = New System.Drawing.Point(343, 277)
        Me.defSteps.Name = "defSteps"
        Me.defSteps.Size = New System.Drawing.Size(88, 23)
        Me.defSteps.TabIndex = 47
        '
        'txtSteps
        '
        Me.txtSteps.Location = New System.Drawing.Point(223, 277)
        Me.txtSteps.Name = "txtSteps"
        Me.txtSteps.Size = New System.Drawing.Size(88, 23)
        Me.txtSteps.TabIndex = 46
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 284)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 16)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Time Steps Per Hour"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(343, 320)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(88, 23)
        Me.TextBox9.TabIndex = 50
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(223, 320)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(88, 23)
        Me.TextBox10.TabIndex = 49
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 327)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(182, 16)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Sediment Density ( tons / yd3)"
        '
        'cmgReduc
        '
        Me.cmgReduc.FormattingEnabled = True
        Me.cmgReduc.Location = New System.Drawing.Point(223, 392)
        Me.cmgReduc.Name = "cmgReduc"
        Me.cmgReduc.Size = New System.Drawing.Size(88, 24)
        Me.cmgReduc.TabIndex = 52
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 395)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 16)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Load Reduction"
        '
        'cmbInflow
        '
        Me.cmbInflow.FormattingEnabled = True
        Me.cmbInflow.Location = New System.Drawing.Point(223, 445)
        Me.cmbInflow.Name = "cmbInflow"
        Me.cmbInflow.Size = New System.Drawing.Size(88, 24)
        Me.cmbInflow.TabIndex = 54
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 448)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 16)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "Inflow Term"
        '
        'defReduction
        '
        Me.defReduction.Location = New System.Drawing.Point(343, 393)
        Me.defReduction.Name = "defReduction"
        Me.defReduction.Size = New System.Drawing.Size(88, 23)
        Me.defReduction.TabIndex = 55
        '
        'defInflow
        '
        Me.defInflow.Location = New System.Drawing.Point(343, 445)
        Me.defInflow.Name = "defInflow"
        Me.defInflow.Size = New System.Drawing.Size(88, 23)
        Me.defInflow.TabIndex = 56
        '
        'defOutflow
        '
        Me.defOutflow.Location = New System.Drawing.Point(343, 500)
        Me.defOutflow.Name = "defOutflow"
        Me.defOutflow.Size = New System.Drawing.Size(88, 23)
        Me.defOutflow.TabIndex = 59
        '
        'cmbOutflow
        '
        Me.cmbOutflow.FormattingEnabled = True
        Me.cmbOutflow.Location = New System.Drawing.Point(223, 500)
        Me.cmbOutflow.Name = "cmbOutflow"
        Me.cmbOutflow.Size = New System.Drawing.Size(88, 24)
        Me.cmbOutflow.TabIndex = 58
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(22, 503)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 16)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Outflow Term"
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 708)
        Me.Controls.Add(Me.defOutflow)
        Me.Controls.Add(Me.cmbOutflow)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.defInflow)
        Me.Controls.Add(Me.defReduction)
        Me.Controls.Add(Me.cmbInflow)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmgReduc)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.defSteps)
        Me.Controls.Add(Me.txtSteps)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.defEvents)
        Me.Controls.Add(Me.txtEvents)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.defContinuity)
        Me.Controls.Add(Me.txtContinuity)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.defDensity)
        Me.Controls.Add(Me.txtDensity)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbOutput)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmSettings"
        Me.Text = "Program Settings"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnRun As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnQuit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbOutput As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDensity As System.Windows.Forms.TextBox
    Friend WithEvents defDensity As System.Windows.Forms.TextBox
    Friend WithEvents defContinuity As System.Windows.Forms.TextBox
    Friend WithEvents txtContinuity As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents defEvents As System.Windows.Forms.TextBox
    Friend WithEvents txtEvents As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents defSteps As System.Windows.Forms.TextBox
    Friend WithEvents txtSteps As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmgReduc As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbInflow As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents defReduction As System.Windows.Forms.TextBox
    Friend WithEvents defInflow As System.Windows.Forms.TextBox
    Friend WithEvents defOutflow As System.Windows.Forms.TextBox
    Friend WithEvents cmbOutflow As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
