<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Me.lblRelease = New System.Windows.Forms.Label()
        Me.lblMe = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnDisclaimer = New System.Windows.Forms.Button()
        Me.btnWebSite = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblRelease
        '
        Me.lblRelease.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRelease.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblRelease.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRelease.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelease.ForeColor = System.Drawing.Color.Black
        Me.lblRelease.Location = New System.Drawing.Point(34, 61)
        Me.lblRelease.Name = "lblRelease"
        Me.lblRelease.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRelease.Size = New System.Drawing.Size(265, 28)
        Me.lblRelease.TabIndex = 13
        Me.lblRelease.Text = "Release"
        Me.lblRelease.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMe
        '
        Me.lblMe.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMe.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblMe.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMe.ForeColor = System.Drawing.Color.Black
        Me.lblMe.Location = New System.Drawing.Point(34, 177)
        Me.lblMe.Name = "lblMe"
        Me.lblMe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMe.Size = New System.Drawing.Size(277, 23)
        Me.lblMe.TabIndex = 12
        Me.lblMe.Text = "Alex Sample, Ph.D."
        Me.lblMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle2
        '
        Me.lblTitle2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblTitle2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle2.ForeColor = System.Drawing.Color.Black
        Me.lblTitle2.Location = New System.Drawing.Point(7, 105)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle2.Size = New System.Drawing.Size(331, 47)
        Me.lblTitle2.TabIndex = 11
        Me.lblTitle2.Text = "Program for Predicting Polluting Particle Passage thru Pits, Puddles, && Ponds"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Black
        Me.lblTitle.Location = New System.Drawing.Point(48, 23)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(238, 24)
        Me.lblTitle.TabIndex = 10
        Me.lblTitle.Text = "P8 - Version 3.0 "
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Controls.Add(Me.btnDisclaimer)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.btnWebSite)
        Me.Panel1.Controls.Add(Me.lblRelease)
        Me.Panel1.Controls.Add(Me.btnHelp)
        Me.Panel1.Controls.Add(Me.lblTitle2)
        Me.Panel1.Controls.Add(Me.lblMe)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(342, 261)
        Me.Panel1.TabIndex = 18
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOK.Location = New System.Drawing.Point(245, 228)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnDisclaimer
        '
        Me.btnDisclaimer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDisclaimer.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDisclaimer.Location = New System.Drawing.Point(174, 228)
        Me.btnDisclaimer.Name = "btnDisclaimer"
        Me.btnDisclaimer.Size = New System.Drawing.Size(65, 25)
        Me.btnDisclaimer.TabIndex = 2
        Me.btnDisclaimer.Text = "Disclaimer"
        Me.btnDisclaimer.UseVisualStyleBackColor = False
        '
        'btnWebSite
        '
        Me.btnWebSite.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnWebSite.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWebSite.Location = New System.Drawing.Point(103, 228)
        Me.btnWebSite.Name = "btnWebSite"
        Me.btnWebSite.Size = New System.Drawing.Size(65, 25)
        Me.btnWebSite.TabIndex = 1
        Me.btnWebSite.Text = "Web Site"
        Me.btnWebSite.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHelp.Location = New System.Drawing.Point(32, 228)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(65, 25)
        Me.btnHelp.TabIndex = 0
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(342, 261)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About P8"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents lblRelease As System.Windows.Forms.Label
    Public WithEvents lblMe As System.Windows.Forms.Label
    Private WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnDisclaimer As System.Windows.Forms.Button
    Friend WithEvents btnWebSite As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
